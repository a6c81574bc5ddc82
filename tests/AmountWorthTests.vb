Imports System.Globalization

Public Class AmountWorthTests

    <Fact>
    Sub LoadShowsMessageThenCalculateListsCompoundedYears()
        ' Pinned to en-US so that currency formatting gives the dollar sign and comma grouping
        ' expected below.
        CultureInfo.CurrentCulture = CultureInfo.GetCultureInfo("en-US")
        Using form As New AmountWorth.Form1
            ' Load is expected to show a message box, so Show is wrapped: the helper closes the
            ' box rather than leaving the test blocked.
            Assert.True(ShowsMessageBox(Sub() form.Show()))
            FindControl(form, "txtAmount").Text = "1000"
            FindControl(form, "txtRate").Text = "5"
            FindControl(form, "nudYears").Value = 2
            FindControl(form, "btnCalculate").PerformClick()
            Dim list As ListBox = FindControl(form, "lstOutput")
            ' Each year compounds on the one before it: 1000 × 1.05 = 1050.00, then 1050 × 1.05 =
            ' 1102.50.
            Assert.Equal({"Years      Amount Worth",
                          "========================",
                          "Year 1: $1,050.00",
                          "Year 2: $1,102.50"}, list.Items.Cast(Of String)())
        End Using
    End Sub

    <Theory>
    <InlineData("", "5")>
    <InlineData("1000", "five")>
    Sub CalculateReportsNonNumericAmountOrRate(ByVal amount As String, ByVal rate As String)
        Using form As New AmountWorth.Form1
            ' The result is ignored here, and the wrapper only dismisses the box that Load shows.
            ShowsMessageBox(Sub() form.Show())
            FindControl(form, "txtAmount").Text = amount
            FindControl(form, "txtRate").Text = rate
            ' An empty amount or a word as the rate must each raise a message and add no items to
            ' the list.
            Assert.True(ShowsMessageBox(Sub() FindControl(form, "btnCalculate").PerformClick()))
            Assert.Empty(FindControl(form, "lstOutput").Items)
        End Using
    End Sub

End Class
