' Stand-in for the MetroFramework control library, which no package registry here serves.
' MetroFramework.Controls.MetroTextBox is a TextBox that draws a watermark (WaterMark, or
' PromptText) in WaterMarkColor and WaterMarkFont while it is empty, sizes its font by
' FontSize, and carries a hidden CustomButton. Text, TextChanged, KeyDown, ReadOnly,
' MaxLength, Lines, selection and the rest are TextBox's own.

Namespace Controls

    Public Class MetroTextBox
        Inherits TextBox

        Private Const WM_PAINT As Integer = &HF

        Private ReadOnly _customButton As MetroTextButton
        Private _promptText As String = ""
        Private _waterMark As String = ""
        Private _waterMarkColor As Color = Color.Gray
        Private _waterMarkFont As Font
        Private _fontSize As MetroTextBoxSize = MetroTextBoxSize.Small

        Public Sub New()
            _customButton = New MetroTextButton() With {.Visible = False}
            Controls.Add(_customButton)
        End Sub

        ''' <summary>A button inside the box, hidden unless made visible.</summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property CustomButton As MetroTextButton
            Get
                Return _customButton
            End Get
        End Property

        ''' <summary>Shown while empty when WaterMark is empty.</summary>
        <DefaultValue("")>
        Public Property PromptText As String
            Get
                Return _promptText
            End Get
            Set(value As String)
                _promptText = If(value, "")
                Invalidate()
            End Set
        End Property

        ''' <summary>Shown while empty.</summary>
        <DefaultValue("")>
        Public Property WaterMark As String
            Get
                Return _waterMark
            End Get
            Set(value As String)
                _waterMark = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Property WaterMarkColor As Color
            Get
                Return _waterMarkColor
            End Get
            Set(value As Color)
                _waterMarkColor = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Font of the watermark; the box's own Font when not set.</summary>
        Public Property WaterMarkFont As Font
            Get
                Return If(_waterMarkFont, Font)
            End Get
            Set(value As Font)
                _waterMarkFont = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Sets the size of the box's Font (Small 8.25, Medium 9.75, Tall 12 points).</summary>
        <DefaultValue(MetroTextBoxSize.Small)>
        Public Property FontSize As MetroTextBoxSize
            Get
                Return _fontSize
            End Get
            Set(value As MetroTextBoxSize)
                _fontSize = value
                Dim points As Single = If(value = MetroTextBoxSize.Tall, 12.0F,
                                       If(value = MetroTextBoxSize.Medium, 9.75F, 8.25F))
                Font = New Font(Font.FontFamily, points, Font.Style)
            End Set
        End Property

        ''' <summary>
        ''' Kept only: no clear button is drawn. The program's boxes that set it are read-only,
        ''' where none would show.
        ''' </summary>
        <DefaultValue(False)>
        Public Property ShowClearButton As Boolean

        ''' <summary>Whether the box can take the focus.</summary>
        <DefaultValue(True)>
        Public Property UseSelectable As Boolean
            Get
                Return GetStyle(ControlStyles.Selectable)
            End Get
            Set(value As Boolean)
                SetStyle(ControlStyles.Selectable, value)
            End Set
        End Property

        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            If m.Msg = WM_PAINT AndAlso TextLength = 0 AndAlso IsHandleCreated Then
                Using g As Graphics = CreateGraphics()
                    DrawWaterMark(g)
                End Using
            End If
        End Sub

        Private Sub DrawWaterMark(g As Graphics)
            Dim mark As String = If(_waterMark <> "", _waterMark, _promptText)
            If mark = "" Then Return
            Dim flags As TextFormatFlags = TextFormatFlags.NoPrefix Or TextFormatFlags.EndEllipsis Or
                If(Multiline, TextFormatFlags.Top Or TextFormatFlags.WordBreak,
                   TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
            Select Case TextAlign
                Case HorizontalAlignment.Center : flags = flags Or TextFormatFlags.HorizontalCenter
                Case HorizontalAlignment.Right : flags = flags Or TextFormatFlags.Right
            End Select
            TextRenderer.DrawText(g, mark, WaterMarkFont, Rectangle.Inflate(ClientRectangle, -1, -1),
                                  _waterMarkColor, flags)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            Invalidate()
            MyBase.OnTextChanged(e)
        End Sub

        ''' <summary>The type of CustomButton: a Button with the Metro style settings.</summary>
        Public Class MetroTextButton
            Inherits Button

            <DefaultValue(MetroColorStyle.Default)>
            Public Property Style As MetroColorStyle

            <DefaultValue(MetroThemeStyle.Default)>
            Public Property Theme As MetroThemeStyle

            ''' <summary>Whether the button can take the focus.</summary>
            <DefaultValue(True)>
            Public Property UseSelectable As Boolean
                Get
                    Return GetStyle(ControlStyles.Selectable)
                End Get
                Set(value As Boolean)
                    SetStyle(ControlStyles.Selectable, value)
                End Set
            End Property

        End Class

    End Class

End Namespace
