''' <summary>
''' Checks score-to-letter conversion at the lowest score of each grade (90, 80, 70 and 60), plus 59
''' for F. An empty score must raise a message and leave the letter label empty.
''' </summary>
Public Class GradeReportTests

    <Theory>
    <InlineData("90", "A", False)>
    <InlineData("80", "B", False)>
    <InlineData("70", "C", False)>
    <InlineData("60", "D", False)>
    <InlineData("59", "F", False)>
    <InlineData("", "", True)>
    Sub ConvertGivesLetterFromItsLowerBound(ByVal score As String, ByVal letter As String, ByVal message As Boolean)
        Using form As New gradeReport.Form1
            form.Show()
            FindControl(form, "txtScore").Text = score
            Assert.Equal(message, ShowsMessageBox(Sub() FindControl(form, "btnConvert").PerformClick()))
            Assert.Equal(letter, FindControl(form, "lblLetter").Text)
        End Using
    End Sub

End Class
