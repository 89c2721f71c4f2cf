Imports System.ComponentModel

''' <summary>
''' Quotation report with five sections, filled from the DataSet that frmQuotation.Print gives it.
''' </summary>
Public Class rptQuotation
  Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

  ''' <summary>
  ''' The setter discards its value, so the report always resolves to this bare file name.
  ''' </summary>
  Public Overrides Property ResourceName() As String
    Get
      Return "rptQuotation.rpt"
    End Get
    Set(ByVal value As String)
      ' Do nothing
    End Set
  End Property

  ''' <summary>
  ''' NewGenerator is fixed at True; assignments are ignored.
  ''' </summary>
  Public Overrides Property NewGenerator() As Boolean
    Get
      Return True
    End Get
    Set(ByVal Value As Boolean)

    End Set
  End Property
  ''' <summary>
  ''' The RetailPOS prefix is the namespace part, and the remainder must equal what ResourceName
  ''' returns.
  ''' </summary>
  Public Overrides Property FullResourceName() As String
    Get
      ' This full name must match the embedded resource, or loading fails.
      Return "RetailPOS.rptQuotation.rpt"
    End Get
    Set(ByVal value As String)
      ' Do nothing
    End Set
  End Property
  ''' <summary>
  ''' Section1 to Section5 return Sections(0) to Sections(4) by position, so the report must keep at
  ''' least five sections. They are hidden from the property grid and from designer serialization.
  ''' </summary>
  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(0)
    End Get
  End Property

  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(1)
    End Get
  End Property

  ''' <summary>
  ''' Third section, index 2.
  ''' </summary>
  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(2)
    End Get
  End Property

  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(3)
    End Get
  End Property

  ''' <summary>
  ''' Fifth and last section, index 4; it fails if the report has fewer than five sections.
  ''' </summary>
  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(4)
    End Get
  End Property

End Class
