Public Class Form1

    'This calculator is using a design that uses group buttons and individual radio buttons that are part of the group.
    'No event handlers are needed for this design because the selected radio button will be evaluated inside of the Calculate button.
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' Val reads only the leading number, so "12abc" gives 12, and blank or non-numeric text
        ' gives 0.
        Dim NumOne As Double = Val(txtInputOne.Text)
        Dim NumTwo As Double = Val(txtInputTwo.Text)
        ' Result stays 0 when no operation is checked or division is refused, and that 0 is still
        ' displayed.
        Dim Result As Double

        'radPlus check.
        If radPlus.Checked = True Then
            Result = NumOne + NumTwo
        End If

        'radMinus check.
        If radMinus.Checked = True Then
            Result = NumOne - NumTwo
        End If

        'radMultiply check.
        If radMultiply.Checked = True Then
            Result = NumOne * NumTwo
        End If

        'radDivide check.
        If radDivide.Checked = True Then
            'Making sure that the user does not divide by 0.
            If NumTwo = 0 Then
                MessageBox.Show("The second number is 0. Unable to perform division.")
            Else
                Result = NumOne / NumTwo
            End If

        End If

        lblResult.Text = "The result is " & Result & "."

    End Sub

End Class
