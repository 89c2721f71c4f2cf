''' <summary>
''' Customer display on the second monitor: the sale lines (item, qty, amount) and the total.
''' </summary>
Public Class frmSecondaryDisplay
End Class
