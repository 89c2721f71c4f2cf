' Tells the user that no product matched the barcode or name entered.
Public Class frmCustomDialog19
End Class
