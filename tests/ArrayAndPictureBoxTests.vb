''' <summary>
''' Drives the viewer's next and previous buttons and checks which image ends up shown. It covers
''' wrap-around: four next clicks return to the first image, and one previous click from the start
''' goes to the last. The shown bitmap is matched to the expected file by one pixel, which works
''' because each file is one flat colour.
''' </summary>
Public Class ArrayAndPictureBoxTests

    <Theory>
    <InlineData(0, 0, "BlueHills.jpg")>
    <InlineData(1, 0, "Sunset.jpg")>
    <InlineData(4, 0, "BlueHills.jpg")>
    <InlineData(0, 1, "Winter.jpg")>
    Sub ArrowsStepThroughImagesWrappingAtBothEnds(ByVal nextClicks As Integer, ByVal previousClicks As Integer, ByVal expected As String)
        Using form As New ArrayAndPictureBox.Form1
            form.Show()
            For click As Integer = 1 To nextClicks
                FindControl(form, "btnNext").PerformClick()
            Next
            For click As Integer = 1 To previousClicks
                FindControl(form, "btnPrevious").PerformClick()
            Next
            ' Each placeholder image is one flat colour of its own.
            Dim shown As Bitmap = FindControl(form, "picSamples").Image
            Using image As New Bitmap(expected)
                Assert.Equal(image.GetPixel(10, 10), shown.GetPixel(10, 10))
            End Using
        End Using
    End Sub

End Class
