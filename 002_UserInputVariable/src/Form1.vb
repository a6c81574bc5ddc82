Public Class Form1

    Private Sub btnRepeat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepeat.Click

        'Declare Variable Name and Number as String type variable to store String type data entered by the user

        Dim Name As String
        Dim Number As String

        'Use the String type variable to store the name entered by the user during Runtime

        Name = txtName.Text
        ' An empty name box still produces "Hello, !".
        lblOutName.Text = "Hello, " & Name & "!"

        'Use the String type variable to store the number data entered by the user during Runtime

        Number = txtNumber.Text
        ' The number text is shown without parsing, so any input, even empty or non-numeric, is
        ' echoed exactly as typed.
        lblNumber.Text = "The integer you entered is: " & Number

    End Sub

End Class
