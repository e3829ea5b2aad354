''' <summary>
''' Computes 13 percent of a typed amount when Calculate is clicked and shows the amount plus that
''' share as currency.
''' </summary>
Public Class Form1

    Private Sub cmdCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalculate.Click
        If Not IsNumeric(txtInput.Text) Then
            txtHSTOut.Text = ""
            lblDisplay.Text = "Enter an amount"
            Exit Sub
        End If
        ' 100 gives 13.
        txtHSTOut.Text = txtInput.Text * 0.13
        ' Re-reads the result from its text box before adding, so 100 shows 113 formatted as
        ' currency.
        lblDisplay.Text = Format(CDbl(txtHSTOut.Text) + CDbl(txtInput.Text), "Currency")
    End Sub
End Class
