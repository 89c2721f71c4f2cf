''' <summary>
''' Sales ledger of one payment mode, titled by p3.
''' </summary>
Public Class rptSalesByPaymentMode
  Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

  Public Overrides Property ResourceName() As String
    Get
      Return "rptSalesByPaymentMode.rpt"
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
      Return "RetailPOS.rptSalesByPaymentMode.rpt"
    End Get
    Set(ByVal value As String)
      ' Do nothing
    End Set
  End Property
End Class
