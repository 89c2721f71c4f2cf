''' <summary>
''' Sales history, one line per business day and source.
''' </summary>
Public Class rptSalesHistory
  Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

  Public Overrides Property ResourceName() As String
    Get
      Return "rptSalesHistory.rpt"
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
      Return "RetailPOS.rptSalesHistory.rpt"
    End Get
    Set(ByVal value As String)
      ' Do nothing
    End Set
  End Property
End Class
