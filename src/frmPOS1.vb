''' <summary>
''' The second POS billing screen: the same members as frmPOS.
''' </summary>
Public Class frmPOS1
End Class
