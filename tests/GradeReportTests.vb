Public Class GradeReportTests

    <Theory>
    <InlineData("90", "A")>
    <InlineData("80", "B")>
    <InlineData("70", "C")>
    <InlineData("60", "D")>
    <InlineData("59", "F")>
    Sub ConvertGivesLetterFromItsLowerBound(ByVal score As String, ByVal letter As String)
        Using form As New gradeReport.Form1
            form.Show()
            FindControl(form, "txtScore").Text = score
            FindControl(form, "btnConvert").PerformClick()
            Assert.Equal(letter, FindControl(form, "lblLetter").Text)
        End Using
    End Sub

End Class
