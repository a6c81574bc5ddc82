Imports System.Globalization

Public Class AmountWorthTests

    <Fact>
    Sub LoadShowsMessageThenCalculateListsCompoundedYears()
        CultureInfo.CurrentCulture = CultureInfo.GetCultureInfo("en-US")
        Using form As New AmountWorth.Form1
            Assert.True(ShowsMessageBox(Sub() form.Show()))
            Ctl(form, "txtAmount").Text = "1000"
            Ctl(form, "txtRate").Text = "5"
            Ctl(form, "nudYears").Value = 2
            Ctl(form, "btnCalculate").PerformClick()
            Dim list As ListBox = Ctl(form, "lstOutput")
            Assert.Equal({"Years      Amount Worth",
                          "========================",
                          "Year 1: $1,050.00",
                          "Year 2: $1,102.50"}, list.Items.Cast(Of String)())
        End Using
    End Sub

End Class
