Public Class SubParametersTests

    <Fact>
    Sub CalculateShowsSumAndProduct()
        Using form As New SubParameters.Form1
            form.Show()
            Ctl(form, "nudFirst").Value = 3
            Ctl(form, "nudSecond").Value = 4
            Ctl(form, "btnCalculate").PerformClick()
            Assert.Equal("7", Ctl(form, "txtAddResult").Text)
            Assert.Equal("12", Ctl(form, "txtMulResult").Text)
        End Using
    End Sub

End Class
