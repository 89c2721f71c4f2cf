''' <summary>
''' Works out VAT both ways from one amount and rate: it backs VAT out of the amount as if it
''' included VAT, then adds VAT on top, showing four currency results; Reset clears every box.
''' </summary>
Public Class frmVATCalc

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        Dim Amount, VATPer, AmtIncVAT, AmtExclVAT, VATInc, VATExcl As Double

        ' Val gives 0 for empty or non-numeric text, so blank input shows zero results instead of
        ' raising an error.
        Amount = Val(txtAmount.Text)
        VATPer = Val(txtVATPer.Text)

        ' For example, 115 at 15% gives 115*100/115 = 100 and VAT of 15.
        AmtIncVAT = Amount * 100 / (100 + VATPer)
        txtAmtIncVAT.Text = AmtIncVAT

        txtAmtIncVAT.Text = Math.Round(Val(txtAmtIncVAT.Text), 2)
        txtAmtIncVAT.Text = FormatCurrency(AmtIncVAT, 2)

        VATInc = Amount - AmtIncVAT
        txtVATInc.Text = VATInc

        txtVATInc.Text = Math.Round(Val(txtVATInc.Text), 2)
        txtVATInc.Text = FormatCurrency(VATInc, 2)

        ' For example, 115 at 15% gives 132.25 and VAT of 17.25.
        AmtExclVAT = Amount + Amount * VATPer / 100
        txtAmtExclVAT.Text = AmtExclVAT

        txtAmtExclVAT.Text = Math.Round(Val(txtAmtExclVAT.Text), 2)
        txtAmtExclVAT.Text = FormatCurrency(AmtExclVAT, 2)

        VATExcl = AmtExclVAT - Amount
        txtVATExcl.Text = VATExcl

        txtVATExcl.Text = Math.Round(Val(txtVATExcl.Text), 2)
        txtVATExcl.Text = FormatCurrency(VATExcl, 2)

    End Sub
    Public Sub Reset()
        txtAmount.Text = ""
        txtVATPer.Text = ""
        txtAmtIncVAT.Text = ""
        txtVATInc.Text = ""
        txtAmtExclVAT.Text = ""
        txtVATExcl.Text = ""

        txtAmount.Focus()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Reset()
    End Sub
End Class
