''' <summary>
''' Checks that one click fills both result boxes from the two spinners: 3 and 4 give a sum of 7 and
''' a product of 12.
''' </summary>
Public Class SubParametersTests

    <Fact>
    Sub CalculateShowsSumAndProduct()
        Using form As New SubParameters.Form1
            form.Show()
            FindControl(form, "nudFirst").Value = 3
            FindControl(form, "nudSecond").Value = 4
            FindControl(form, "btnCalculate").PerformClick()
            Assert.Equal("7", FindControl(form, "txtAddResult").Text)
            Assert.Equal("12", FindControl(form, "txtMulResult").Text)
        End Using
    End Sub

End Class
