Imports System.Globalization

Public Class BuiltInProceduresTests

    <Fact>
    Sub SubmitListsWordAndNumberResultsThenTenRandomNumbers()
        ' en-US keeps the decimal point in 6.25 and in the expected square-root and power lines.
        CultureInfo.CurrentCulture = CultureInfo.GetCultureInfo("en-US")
        Using form As New BuiltInProcedures.Form1
            form.Show()
            FindControl(form, "txtString").Text = "ExAmPle"
            FindControl(form, "txtNumber1").Text = "6.25"
            FindControl(form, "txtNumber2").Text = "2"
            ' Valid input must produce no message box.
            Assert.False(ShowsMessageBox(Sub() FindControl(form, "btnSubmit").PerformClick()))

            Dim list As ListBox = FindControl(form, "lstOutput")
            Dim lines As List(Of String) = list.Items.Cast(Of String)().ToList()
            ' Worked values: √6.25 = 2.5, 6.25² = 39.0625, and rounding 6.25 gives 6. From the 3rd
            ' character on, ExAmPle reads AmPle.
            Assert.Equal({"Your word has 7 characters.",
                          "Your word shown in upper case: EXAMPLE",
                          "Your word shown in lower case: example",
                          "The substring starting from the 3rd character is: AmPle",
                          "The square root of your first number is: 2.5",
                          "The first number to the power of the second number is: 39.0625",
                          "The larger number is: 6.25",
                          "The smaller number is: 2",
                          "Round up the first number: 6"}, lines.Take(9))
            ' The nine fixed lines plus ten random ones give 19 items.
            Assert.Equal(19, lines.Count)
            For intRandom As Integer = 1 To 10
                Dim prefix As String = "Random Number " & intRandom & ": "
                ' Random line n sits at index 8 + n, just after the fixed lines at indices 0 to 8.
                Assert.StartsWith(prefix, lines(8 + intRandom))
                ' Its value varies, so the number after the prefix is only checked to fall between
                ' 0 and 99.
                Assert.InRange(CInt(lines(8 + intRandom).Substring(prefix.Length)), 0, 99)
            Next
        End Using
    End Sub

    <Fact>
    Sub WordOfSixCharactersShowsMessageAndLeavesList()
        Using form As New BuiltInProcedures.Form1
            form.Show()
            Dim list As ListBox = FindControl(form, "lstOutput")
            ' This item is already in the list, so the test can show that a rejected word leaves
            ' the list untouched rather than cleared.
            list.Items.Add("earlier")
            ' A six-character word is the case expected to be rejected with a message.
            FindControl(form, "txtString").Text = "sixsix"
            Assert.True(ShowsMessageBox(Sub() FindControl(form, "btnSubmit").PerformClick()))
            Assert.Equal({"earlier"}, list.Items.Cast(Of String)())
        End Using
    End Sub

End Class
