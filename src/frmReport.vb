' Shows a report (the report classes) in its viewer.
Public Class frmReport
End Class
