Imports RetailPOS

Public Class VATCalcTests

    <Fact>
    Public Sub CalcGivesVATInsideAndOnTopAndResetClears()
        ' A new instance rather than the default one, so nothing is shared with other tests.
        Dim f As New frmVATCalc
        f.Show()
        f.txtAmount.Text = "115"
        f.txtVATPer.Text = "15"
        f.btnCalc.PerformClick()
        ' Both calculations start from 115 at 15%. Inside: 115 / 1.15 = 100 with VAT 15. On top:
        ' 115 × 1.15 = 132.25 with VAT 17.25. FormatCurrency makes the expected strings follow the
        ' current culture.
        Assert.Equal(FormatCurrency(100, 2), f.txtAmtIncVAT.Text)
        Assert.Equal(FormatCurrency(15, 2), f.txtVATInc.Text)
        Assert.Equal(FormatCurrency(132.25, 2), f.txtAmtExclVAT.Text)
        Assert.Equal(FormatCurrency(17.25, 2), f.txtVATExcl.Text)

        f.btnReset.PerformClick()
        Assert.Equal("", f.txtAmount.Text)
        Assert.Equal("", f.txtVATExcl.Text)
        f.Close()
    End Sub
End Class
