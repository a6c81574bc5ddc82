''' <summary>
''' On each button click, reads the two spinner values as whole numbers and passes copies to two
''' routines that show their sum and product.
''' </summary>
Public Class Form1

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Dim intOne As Integer = Convert.ToInt32(nudFirst.Value)
        Dim intTwo As Integer = Convert.ToInt32(nudSecond.Value)
        Add(intOne, intTwo)
        Multiply(intOne, intTwo)
    End Sub

    Private Sub Add(ByVal intOne As Integer, ByVal intTwo As Integer)
        Dim addResult As Integer
        addResult = intOne + intTwo
        txtAddResult.Text = addResult
    End Sub

    Private Sub Multiply(ByVal intOne As Integer, ByVal intTwo As Integer)
        Dim mulResult As Integer
        ' Integer products past about 2.1 billion, such as 50000 * 50000, raise an
        ' OverflowException.
        mulResult = intOne * intTwo
        txtMulResult.Text = mulResult
    End Sub
End Class
