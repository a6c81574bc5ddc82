''' <summary>
''' Reads two numbers from text boxes, applies the operation picked by combo box index (0 add, 1
''' subtract, 2 multiply, 3 divide) and shows the result in a label.
''' </summary>
Public Class Form1
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Dim numOne, numTwo, resultOfOperation As Double
        ' Val reads only the leading numeric part, so "12abc" gives 12 and non-numeric text gives
        ' 0.
        numOne = Val(txtInputOne.Text)
        numTwo = Val(txtInputTwo.Text)

        If cmbOperation.SelectedIndex = 0 Then
            resultOfOperation = numOne + numTwo
        End If

        If cmbOperation.SelectedIndex = 1 Then
            resultOfOperation = numOne - numTwo
        End If

        If cmbOperation.SelectedIndex = 2 Then
            resultOfOperation = numOne * numTwo
        End If

        If cmbOperation.SelectedIndex = 3 Then
            If numTwo = 0 Then
                MessageBox.Show("The second number is 0. Unable to perform division.")
            Else
                resultOfOperation = numOne / numTwo
            End If
        End If
        ' With no selection (index -1) or a zero divisor, resultOfOperation keeps its default 0,
        ' so the label reads "The result is 0."
        lblResult.Text = "The result is " & resultOfOperation & "."
    End Sub
End Class
