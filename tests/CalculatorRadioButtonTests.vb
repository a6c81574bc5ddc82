''' <summary>
''' Same checks as the combo-box calculator, but the operation is chosen by checking a named radio
''' button. With 8 and 2, plus, minus, multiply and divide give 10, 6, 16 and 4. Dividing by zero
''' must raise a message box and leave the label showing a result of 0.
''' </summary>
Public Class CalculatorRadioButtonTests

    <Theory>
    <InlineData("radPlus", "2", "The result is 10.", False)>
    <InlineData("radMinus", "2", "The result is 6.", False)>
    <InlineData("radMultiply", "2", "The result is 16.", False)>
    <InlineData("radDivide", "2", "The result is 4.", False)>
    <InlineData("radDivide", "0", "The result is 0.", True)>
    Sub SubmitAppliesCheckedOperation(ByVal operation As String, ByVal second As String, ByVal expected As String, ByVal message As Boolean)
        Using form As New CalculatorRadioButton.Form1
            form.Show()
            FindControl(form, "txtInputOne").Text = "8"
            FindControl(form, "txtInputTwo").Text = second
            FindControl(form, operation).Checked = True
            Assert.Equal(message, ShowsMessageBox(Sub() FindControl(form, "btnCalculate").PerformClick()))
            Assert.Equal(expected, FindControl(form, "lblResult").Text)
        End Using
    End Sub

End Class
