''' <summary>
''' Printed copy of the POS summary without sold items, with five subreports.
''' </summary>
Public Class rptRPOSX2
  Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

  Public Overrides Property ResourceName() As String
    Get
      Return "rptRPOSX2.rpt"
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
      Return "RetailPOS.rptRPOSX2.rpt"
    End Get
    Set(ByVal value As String)
      ' Do nothing
    End Set
  End Property
End Class
