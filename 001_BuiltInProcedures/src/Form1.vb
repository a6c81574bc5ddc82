''' <summary>
''' Rejects words of six or fewer characters, otherwise clears the list box and fills it with string
''' facts, math on the two number boxes and ten random integers; a rejected word leaves earlier
''' output in place.
''' </summary>
Public Class Form1

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click

        Dim dblNumber1 As Double
        Dim dblNumber2 As Double
        Dim intStringLength As Integer

        intStringLength = Len(txtString.Text)

        ' An empty box also fails here, so nothing below runs.
        If intStringLength <= 6 Then
            MessageBox.Show("You must enter a word longer than 6 characters.")
        Else

            lstOutput.Items.Clear()

            lstOutput.Items.Add("Your word has " & Len(txtString.Text) & " characters.")
            lstOutput.Items.Add("Your word shown in upper case: " & UCase(txtString.Text))
            lstOutput.Items.Add("Your word shown in lower case: " & LCase(txtString.Text))
            ' Mid is 1-based: "example" gives "ample".
            lstOutput.Items.Add("The substring starting from the 3rd character is: " & Mid(txtString.Text, 3))

            ' Val reads the leading numeric text and gives 0 when there is none, so blank boxes
            ' raise no error.
            dblNumber1 = Val(txtNumber1.Text)
            dblNumber2 = Val(txtNumber2.Text)

            lstOutput.Items.Add("The square root of your first number is: " & Math.Sqrt(dblNumber1))
            lstOutput.Items.Add("The first number to the power of the second number is: " & Math.Pow(dblNumber1, dblNumber2))
            lstOutput.Items.Add("The larger number is: " & Math.Max(dblNumber1, dblNumber2))
            lstOutput.Items.Add("The smaller number is: " & Math.Min(dblNumber1, dblNumber2))
            ' Ties go to even: 2.5 gives 2, 3.5 gives 4.
            lstOutput.Items.Add("Round up the first number: " & Math.Round(dblNumber1))

            Dim randomGenerator As New Random
            Dim intRandom As Integer

            For intRandom = 1 To 10

                ' Next(100) returns 0 through 99.
                lstOutput.Items.Add("Random Number " & intRandom & ": " & randomGenerator.Next(100))
            Next


        End If

    End Sub
End Class
