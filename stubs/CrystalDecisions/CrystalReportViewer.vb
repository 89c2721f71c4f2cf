' Stand-in for Crystal Reports: the WinForms report viewer. It shows the report's plain-text
' rendering (ReportDocument.ToString) in a read-only text box filling the control, refreshed when
' ReportSource is set. The other properties are kept but change nothing.
Namespace Windows.Forms

    Public Enum ToolPanelViewType
        None
    End Enum

    Public Class CrystalReportViewer
        Inherits Control

        Private ReadOnly _view As New TextBox() With {
            .Multiline = True, .ReadOnly = True, .WordWrap = False, .ScrollBars = ScrollBars.Both,
            .BackColor = SystemColors.Window,
            .Font = New Font(FontFamily.GenericMonospace, 9.0F)}
        Private _reportSource As Object

        Public Sub New()
            Controls.Add(_view)
        End Sub

        ' Sized here rather than docked: Mono's TextBox takes back a docked height when its handle is made.
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            _view.Bounds = ClientRectangle
        End Sub

        ''' <summary>The report shown (a ReportDocument); Nothing clears the view.</summary>
        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(value As Object)
                _reportSource = value
                _view.Text = If(value Is Nothing, "", value.ToString())
                _view.Select(0, 0)
            End Set
        End Property

        Public Property BorderStyle As BorderStyle
            Get
                Return _view.BorderStyle
            End Get
            Set(value As BorderStyle)
                _view.BorderStyle = value
            End Set
        End Property

        Public Property ShowLogo As Boolean = True
        Public Property ShowPrintButton As Boolean = True
        Public Property ToolPanelView As ToolPanelViewType
        Public Property ActiveViewIndex As Integer = -1
    End Class

End Namespace
