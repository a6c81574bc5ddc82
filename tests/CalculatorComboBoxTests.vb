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
            Ctl(form, "txtInputOne").Text = "8"
            Ctl(form, "txtInputTwo").Text = second
            Ctl(form, "cmbOperation").SelectedIndex = operation
            Assert.Equal(message, ShowsMessageBox(Sub() Ctl(form, "btnCalculate").PerformClick()))
            Assert.Equal(expected, Ctl(form, "lblResult").Text)
        End Using
    End Sub

End Class
