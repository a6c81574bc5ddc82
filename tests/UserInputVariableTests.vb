Public Class UserInputVariableTests

    <Fact>
    Sub RepeatEchoesNameAndInteger()
        Using form As New UserInputVariable.Form1
            form.Show()
            Ctl(form, "txtName").Text = "Ada"
            Ctl(form, "txtNumber").Text = "42"
            Ctl(form, "btnRepeat").PerformClick()
            Assert.Equal("Hello, Ada!", Ctl(form, "lblOutName").Text)
            Assert.Equal("The integer you entered is: 42", Ctl(form, "lblNumber").Text)
        End Using
    End Sub

End Class
