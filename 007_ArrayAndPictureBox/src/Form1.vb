Public Class Form1
    Dim strImageNames(3) As String ' create an array that will store 4 strings
    Dim intCurrentImage As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Populate array with names of image files.
        strImageNames(0) = "BlueHills.jpg" ' assign name of file to array element 0
        strImageNames(1) = "Sunset.jpg"
        strImageNames(2) = "WaterLilies.jpg"
        strImageNames(3) = "Winter.jpg"

        ' Display image file for picture box.
        intCurrentImage = 0 ' sets the first element to be displayed first
        DisplayImage() ' This calls the procedure that displays the image
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        intCurrentImage += 1
        ' 3 is the last index of strImageNames, so stepping past it wraps to 0.
        If intCurrentImage > 3 Then intCurrentImage = 0
        DisplayImage()
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        intCurrentImage -= 1
        ' Stepping back from 0 wraps to the last index, 3.
        If intCurrentImage < 0 Then intCurrentImage = 3
        DisplayImage()
    End Sub

    ''' <summary>
    ''' Relative file names resolve against the current working directory, and a missing file makes
    ''' Image.FromFile throw.
    ''' </summary>
    Private Sub DisplayImage()
        Dim imgPrevious As Image = picSamples.Image
        picSamples.Image = Image.FromFile(strImageNames(intCurrentImage))
        ' The replaced image is released so it holds no memory or file lock.
        If imgPrevious IsNot Nothing Then imgPrevious.Dispose()
    End Sub
End Class
