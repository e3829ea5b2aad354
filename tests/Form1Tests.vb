''' <summary>
''' Drives Form1 through its controls: entering 100 and clicking calculate should give 13 HST and a
''' 113 currency total, then entering non-numeric text should blank the HST field and show a prompt.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub CalculateShowsHSTAndTotal()
        Using form As New Form1
            form.Show()
            form.Controls("txtInput").Text = "100"
            CType(form.Controls("cmdCalculate"), Button).PerformClick()
            Assert.Equal("13", form.Controls("txtHSTOut").Text)
            ' Formatting the expected 113 with the same "Currency" format makes the check follow
            ' the current culture's currency symbol and separators.
            Assert.Equal(Format(113, "Currency"), form.Controls("lblDisplay").Text)
            form.Controls("txtInput").Text = "abc"
            CType(form.Controls("cmdCalculate"), Button).PerformClick()
            Assert.Equal("", form.Controls("txtHSTOut").Text)
            Assert.Equal("Enter an amount", form.Controls("lblDisplay").Text)
        End Using
    End Sub
End Class
