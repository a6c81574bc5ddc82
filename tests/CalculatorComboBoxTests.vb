''' <summary>
''' Checks that the calculator applies the operation picked by combo index to 8 and the second
''' input: indices 0 to 3 give 10, 6, 16 and 4 with 2. Dividing by zero must show a message and
''' leave the label reporting a result of 0.
''' </summary>
Public Class CalculatorComboBoxTests

    <Theory>
    <InlineData(0, "2", "The result is 10.", False)>
    <InlineData(1, "2", "The result is 6.", False)>
    <InlineData(2, "2", "The result is 16.", False)>
    <InlineData(3, "2", "The result is 4.", False)>
    <InlineData(3, "0", "The result is 0.", True)>
    Sub SubmitAppliesPickedOperation(ByVal operation As Integer, ByVal second As String, ByVal expected As String, ByVal message As Boolean)
        Using form As New CalculatorComboBox.Form1
            form.Show()
            FindControl(form, "txtInputOne").Text = "8"
            FindControl(form, "txtInputTwo").Text = second
            FindControl(form, "cmbOperation").SelectedIndex = operation
            Assert.Equal(message, ShowsMessageBox(Sub() FindControl(form, "btnCalculate").PerformClick()))
            Assert.Equal(expected, FindControl(form, "lblResult").Text)
        End Using
    End Sub

End Class
