Public Class Form1

    ''' <summary>
    ''' Empty or non-numeric text is reported; CInt rounds halves to even, so "89.5" becomes 90, an
    ''' A.
    ''' </summary>
    Private Sub btnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvert.Click

        If Not IsNumeric(txtScore.Text) Then
            MessageBox.Show("You must enter a numeric score.")
            Exit Sub
        End If

        ' save variable
        Dim intScore As Integer = CInt(txtScore.Text)

        ' create grade variable
        Dim StrGrade As String

        ' assign grades
        If intScore >= 90 Then

            ' Bounds are checked from highest down and the first match wins, so 90 itself earns A.
            StrGrade = "A"

        ElseIf intScore >= 80 Then

            StrGrade = "B"

        ElseIf intScore >= 70 Then

            StrGrade = "C"

        ElseIf intScore >= 60 Then

            StrGrade = "D"

        Else

            StrGrade = "F"

        End If

        If intScore >= 90 Then

            StrGrade = "A"

        ElseIf intScore >= 80 Then

            StrGrade = "B"

        ElseIf intScore >= 70 Then

            StrGrade = "C"

        ElseIf intScore >= 60 Then

            StrGrade = "D"

        Else

            StrGrade = "F"

        End If

        lblLetter.Text = StrGrade

    End Sub

End Class
