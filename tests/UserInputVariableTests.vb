''' <summary>
''' Checks that clicking Repeat puts the typed name into a greeting and the typed number into a
''' sentence, each on its own label.
''' </summary>
Public Class UserInputVariableTests

    <Fact>
    Sub RepeatEchoesNameAndInteger()
        Using form As New UserInputVariable.Form1
            form.Show()
            FindControl(form, "txtName").Text = "Ada"
            FindControl(form, "txtNumber").Text = "42"
            FindControl(form, "btnRepeat").PerformClick()
            Assert.Equal("Hello, Ada!", FindControl(form, "lblOutName").Text)
            Assert.Equal("The integer you entered is: 42", FindControl(form, "lblNumber").Text)
        End Using
    End Sub

End Class
