' Binds a Crystal Reports report class to the embedded rptCreditCustomerLedger.rpt and pairs it
' with a component that builds instances of it for a caching report source.
' rptCreditCustomerLedger exposes the report's sections and parameter fields as typed properties
' that index into ReportDefinition.Sections and DataDefinition.ParameterFields by position. Those
' properties stay correct only while the .rpt keeps that order. CachedrptCreditCustomerLedger
' implements ICachedReport: CreateReport yields a fresh report and the other members return fixed
' cache settings.
Imports System.ComponentModel

Public Class rptCreditCustomerLedger
  Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

  Public Overrides Property ResourceName() As String
    Get
      ' Bare report file name; FullResourceName below carries the same name behind the RetailPOS
      ' namespace prefix, so renaming the .rpt means changing both strings.
      Return "rptCreditCustomerLedger.rpt"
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
      Return "RetailPOS.rptCreditCustomerLedger.rpt"
    End Get
    Set(ByVal value As String)
      ' Do nothing
    End Set
  End Property
  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      ' Each read looks the section up by position without caching it, so adding or reordering
      ' sections in the .rpt changes what Section1 through Section5 and DetailSection2 return.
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

  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(2)
    End Get
  End Property

  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      ' DetailSection2 sits at index 3, between Section3 and Section4, so the digits in these
      ' names do not follow index order.
      Return Me.ReportDefinition.Sections(3)
    End Get
  End Property

  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(4)
    End Get
  End Property

  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(5)
    End Get
  End Property

  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_p2() As CrystalDecisions.Shared.IParameterField
    Get
      ' Names do not follow position: Parameter_p2 is field 0 and Parameter_p1 is field 1, so code
      ' setting values by index must not assume p1 comes first.
      Return Me.DataDefinition.ParameterFields(0)
    End Get
  End Property

  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_p1() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(1)
    End Get
  End Property

  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_p3() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(2)
    End Get
  End Property

  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_OBB() As CrystalDecisions.Shared.IParameterField
    Get
      ' Parameter_OBB and Parameter_OBC take indexes 3 and 4, after the three p-numbered fields.
      Return Me.DataDefinition.ParameterFields(3)
    End Get
  End Property

  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_OBC() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(4)
    End Get
  End Property

  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_P4() As CrystalDecisions.Shared.IParameterField
    Get
      ' Parameter_P4 is field 5 and the last one exposed here; it is the one parameter property
      ' that rptCreditCustomerLedger1 does not have.
      Return Me.DataDefinition.ParameterFields(5)
    End Get
  End Property

End Class

''' <summary>
''' Each CreateReport call builds a new rptCreditCustomerLedger rather than handing back a kept
''' instance, so any reuse is left to the caching source.
''' </summary>
<Global.System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptCreditCustomerLedger
  Inherits Component
  Implements CrystalDecisions.ReportSource.ICachedReport
#Region " ICachedReport Members "

  Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
    Get
      Return True
    End Get
    Set(ByVal Value As Boolean)

    End Set
  End Property

  Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
    Get
      Return False
    End Get
    Set(ByVal Value As Boolean)

    End Set
  End Property

  Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
    Get
      ' Uses the library's default timeout constant instead of a report-specific span.
      Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
    End Get
    Set(ByVal Value As TimeSpan)

    End Set
  End Property

  Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
    Dim rpt As rptCreditCustomerLedger = New rptCreditCustomerLedger
    rpt.Site = Me.Site
    Return rpt
  End Function

  Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
    ' The request is never read and the key is always Nothing, so no request-specific cache key is
    ' supplied.
    Dim key As String = Nothing

    Return key
  End Function

#End Region
End Class
