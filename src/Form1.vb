''' <summary>
''' Computes compound future value from three textboxes and keeps two running figures across clicks.
''' Calculate stores the latest result in futurevaluedecimal and bumps the transaction count. The
''' total-value button folds that result into totalvaluedecimal and zeroes it, so each result is
''' counted once. The count and the total are shown only when their buttons are clicked, and Clear
''' empties the fields without resetting either figure.
''' </summary>
Public Class Form1
    Private totalvaluedecimal As Decimal
    Private futurevaluedecimal As Decimal
    Private totaltransinteger As Integer

    Private Sub Exitbutton_Click(sender As Object, e As EventArgs) Handles Exitbutton.Click
        Close()
    End Sub
    Private Sub Printbutton_Click(sender As Object, e As EventArgs) Handles Printbutton.Click
        PrintForm1.PrintAction = Printing.PrintAction.PrintToPreview
        PrintForm1.Print()
    End Sub

    ''' <summary>
    ''' The textboxes and the last future value are emptied; the running totals keep their values.
    ''' </summary>
    Private Sub Clearbutton_Click(sender As Object, e As EventArgs) Handles Clearbutton.Click
        investmenttextbox.Clear()
        termtextbox.Clear()
        ratetextbox.Clear()
        totalvaluetextbox.Clear()
        totaltranstextbox.Clear()
        futurevaluetextbox.Clear()
        futurevaluedecimal = 0
    End Sub

    Private Sub Calculatebutton_Click(sender As Object, e As EventArgs) Handles Calculatebutton.Click
        Try
            Dim investment As Decimal
            investment = Decimal.Parse(investmenttextbox.Text)
            Try
                Dim rateofinvestment As Decimal
                rateofinvestment = Decimal.Parse(ratetextbox.Text)
                Try
                    Dim timeperiod As Integer
                    timeperiod = Integer.Parse(termtextbox.Text)
                    ' Math.Pow works in Double, so the rate is a per-period fraction: 1000 at 0.05
                    ' over 2 gives 1000 × 1.1025 = 1102.5. A result too large for Decimal throws
                    ' here and is reported by the middle handler with the same message.
                    futurevaluedecimal = investment * Math.Pow((1 + rateofinvestment), timeperiod)
                    futurevaluetextbox.Text = futurevaluedecimal.ToString("C")
                    ' Reached only after a successful calculation, so the count tallies completed
                    ' results, not clicks.
                    totaltransinteger = totaltransinteger + 1
                Catch ex As FormatException
                    MessageBox.Show("Please Enter Numeric Values.", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End Try
            Catch ex As Exception
                MessageBox.Show("Please Enter Numeric Values.", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        Catch ex As Exception
            MessageBox.Show("Please Enter Numeric Values.", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
    Private Sub totalvaluebutton_Click(sender As Object, e As EventArgs) Handles totalvaluebutton.Click
        ' A calculated value is added once; a second click adds nothing until the next calculation.
        totalvaluedecimal = totalvaluedecimal + futurevaluedecimal
        futurevaluedecimal = 0
        totalvaluetextbox.Text = totalvaluedecimal.ToString("C")
    End Sub
    Private Sub totaltransbutton_Click(sender As Object, e As EventArgs) Handles totaltransbutton.Click
        ' D prints the count as a plain integer with no group separators.
        totaltranstextbox.Text = totaltransinteger.ToString("D")
    End Sub
End Class
