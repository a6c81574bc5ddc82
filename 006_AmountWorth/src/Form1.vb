''' <summary>
''' Compounds an entered amount once per year at an entered percentage rate, and lists the running
''' balance for each year chosen in the spinner.
''' </summary>
Public Class Form1

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Dim intYear As Integer
        Dim dblAmount As Double
        Dim dblInterest As Double
        Dim dblInterestRate As Double

        lstOutput.Items.Clear()

        ' Both boxes are checked before any conversion; on failure the list stays empty.
        If Not IsNumeric(txtAmount.Text) OrElse Not IsNumeric(txtRate.Text) Then
            MessageBox.Show("You must enter a numeric amount and rate.")
            Exit Sub
        End If

        dblAmount = txtAmount.Text
        ' The rate is typed as a percentage, so 5 becomes 0.05.
        dblInterestRate = txtRate.Text / 100

        lstOutput.Items.Add("Years      Amount Worth")
        lstOutput.Items.Add("========================")

        For intYear = 1 To Convert.ToInt32(nudYears.Value) Step +1
            dblInterest = dblAmount * dblInterestRate
            ' Interest is added back each year, so 1000 at 5% shows 1050.00, then 1102.50.
            dblAmount += dblInterest
            lstOutput.Items.Add("Year " & intYear & ": " & FormatCurrency(dblAmount))
        Next intYear

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MessageBox.Show("This program will tell you how much your initial investment will be worth after a given number of years and a given interest rate.")
    End Sub
End Class
