' Binds a Crystal Reports report class to the embedded rptSupplierLedger.rpt and pairs it with an
' ICachedReport component that produces it. The report class gives six sections and nine parameter
' fields named properties, each reading a fixed index of ReportDefinition.Sections or
' DataDefinition.ParameterFields on every access. Because the mapping is positional, reordering
' sections or parameters in the .rpt silently shifts which item each property returns.
' CachedrptSupplierLedger hands a caching report source a new rptSupplierLedger per CreateReport
' call, with fixed cache settings.
Imports System.ComponentModel

Public Class rptSupplierLedger
  Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

  Public Overrides Property ResourceName() As String
    Get
      Return "rptSupplierLedger.rpt"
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
      ' Namespace-qualified resource name built from the RetailPOS prefix and the ResourceName
      ' file name; the two must stay in step.
      Return "RetailPOS.rptSupplierLedger.rpt"
    End Get
    Set(ByVal value As String)
      ' Do nothing
    End Set
  End Property
  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      ' Looks the section up by position each time rather than holding a reference, so it follows
      ' the current report definition.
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
      ' DetailSection2 is index 3, placed between Section3 and Section4.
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
      ' Parameter_p2 is field 0 while Parameter_p1 is field 1, so the numeric suffixes do not give
      ' the position.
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
  Public ReadOnly Property Parameter_P7() As CrystalDecisions.Shared.IParameterField
    Get
      ' Parameter_P7 comes at index 5, ahead of Parameter_P4, P5 and P6 at indexes 6, 7 and 8; for
      ' example, setting field 6 by index fills P4, not P7.
      Return Me.DataDefinition.ParameterFields(5)
    End Get
  End Property

  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_P4() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(6)
    End Get
  End Property

  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_P5() As CrystalDecisions.Shared.IParameterField
    Get
      Return Me.DataDefinition.ParameterFields(7)
    End Get
  End Property

  <Browsable(False)> _
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property Parameter_P6() As CrystalDecisions.Shared.IParameterField
    Get
      ' Index 8 is the ninth and last parameter field this class exposes.
      Return Me.DataDefinition.ParameterFields(8)
    End Get
  End Property

End Class

''' <summary>
''' Each CreateReport call returns a new rptSupplierLedger rather than a shared one; every setter on
''' this component discards its value.
''' </summary>
<Global.System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptSupplierLedger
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
      ' Fixed at False; an assigned value is thrown away.
      Return False
    End Get
    Set(ByVal Value As Boolean)

    End Set
  End Property

  Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
    Get
      Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
    End Get
    Set(ByVal Value As TimeSpan)

    End Set
  End Property

  Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
    Dim rpt As rptSupplierLedger = New rptSupplierLedger
    ' The new report takes this component's Site, which is Nothing when the component is unsited.
    rpt.Site = Me.Site
    Return rpt
  End Function

  Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
    ' The request argument is never used, so the returned key is always Nothing.
    Dim key As String = Nothing

    Return key
  End Function

#End Region
End Class
