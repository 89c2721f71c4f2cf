''' <summary>
''' Product sales summary, with the invoice discount total in X1.
''' </summary>
Public Class rptSales1
  Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

  Public Overrides Property ResourceName() As String
    Get
      Return "rptSales1.rpt"
    End Get
    Set(ByVal value As String)
      ' Do nothing
    End Set
  End Property

  Public Overrides Property NewGenerator() As Boolean
    Get
      Return True
    End Get
    Set(ByVal Value As Boolean)

    End Set
  End Property
  Public Overrides Property FullResourceName() As String
    Get
      Return "RetailPOS.rptSales1.rpt"
    End Get
    Set(ByVal value As String)
      ' Do nothing
    End Set
  End Property
End Class
