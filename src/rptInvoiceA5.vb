''' <summary>
''' Sales invoice on A5 paper: the invoice with its lines and products, its payments, the company.
''' </summary>
Public Class rptInvoiceA5
  Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

  Public Overrides Property ResourceName() As String
    Get
      Return "rptInvoiceA5.rpt"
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
      Return "RetailPOS.rptInvoiceA5.rpt"
    End Get
    Set(ByVal value As String)
      ' Do nothing
    End Set
  End Property
End Class
