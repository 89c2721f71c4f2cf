' Stand-in for the CButtonLib control library, which no package registry here serves.
' CButtonLib.CButton is a Button drawn as a rounded rectangle (radii in Corners) filled with
' a vertical colour blend (ColorFillBlend), with its image scaled to ImageSize and its text on
' top. Everything else (Click, PerformClick, DialogResult, Enabled, Font, TextAlign,
' ImageAlign...) is Button's own.

Public Class CButton
    Inherits Button

    Private ReadOnly _corners As CornersProperty
    Private _blend As cBlendItems
    Private _imageSize As Size = Size.Empty
    Private _imageIndex As Integer = -1
    Private _pressed As Boolean

    Public Sub New()
        _corners = New CornersProperty(Me)
        _blend = New cBlendItems() With {
            .iColor = New Color() {Color.White, Color.LightSteelBlue},
            .iPoint = New Single() {0.0F, 1.0F}}
    End Sub

    ''' <summary>Radius of each corner, in pixels.</summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Corners As CornersProperty
        Get
            Return _corners
        End Get
    End Property

    ''' <summary>The vertical colour blend the button is filled with.</summary>
    Public Property ColorFillBlend As cBlendItems
        Get
            Return _blend
        End Get
        Set(value As cBlendItems)
            _blend = value
            Invalidate()
        End Set
    End Property

    ''' <summary>Size the image is drawn at; Size.Empty draws it at its own size.</summary>
    Public Property ImageSize As Size
        Get
            Return _imageSize
        End Get
        Set(value As Size)
            _imageSize = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Kept only. It shadows Button.ImageIndex, whose setter would drop the Image the designer
    ''' set just before it.
    ''' </summary>
    <DefaultValue(-1)>
    Public Shadows Property ImageIndex As Integer
        Get
            Return _imageIndex
        End Get
        Set(value As Integer)
            _imageIndex = value
        End Set
    End Property

    ''' <summary>Design-time selection flag; kept only.</summary>
    <DefaultValue(False)>
    Public Property DesignerSelected As Boolean

    ''' <summary>Parent's or BackColor's background outside the corners, then the blend.</summary>
    Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
        MyBase.OnPaintBackground(e)
        Dim r As Rectangle = ClientRectangle
        If r.Width < 2 OrElse r.Height < 2 Then Return
        Dim g As Graphics = e.Graphics
        Dim oldMode As SmoothingMode = g.SmoothingMode
        g.SmoothingMode = SmoothingMode.AntiAlias
        Using path As GraphicsPath = RoundedPath(r)
            FillBlend(g, path, r)
            Dim overlay As Color = Color.Empty
            If Not Enabled Then
                overlay = Color.FromArgb(90, Color.White)
            ElseIf _pressed Then
                overlay = Color.FromArgb(50, Color.Black)
            End If
            If Not overlay.IsEmpty Then
                Using b As New SolidBrush(overlay)
                    g.FillPath(b, path)
                End Using
            End If
            Using p As New Pen(Color.FromArgb(110, Color.Black))
                g.DrawPath(p, path)
            End Using
        End Using
        g.SmoothingMode = oldMode
    End Sub

    ''' <summary>Background and blend, image, text and focus cue; Button's own painting is not used.</summary>
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        Dim r As Rectangle = ClientRectangle
        If r.Width <= 0 OrElse r.Height <= 0 Then Return
        OnPaintBackground(e)

        Dim area As Rectangle = Rectangle.Inflate(r, -3, -3)
        area = New Rectangle(area.X + Padding.Left, area.Y + Padding.Top,
                             area.Width - Padding.Horizontal, area.Height - Padding.Vertical)

        Dim img As Image = Image
        If img IsNot Nothing Then
            Dim sz As Size = If(_imageSize.IsEmpty, img.Size, _imageSize)
            Dim ir As Rectangle = Place(area, sz, ImageAlign)
            If Enabled Then
                g.DrawImage(img, ir)
            Else
                Using small As New Bitmap(img, sz)
                    ControlPaint.DrawImageDisabled(g, small, ir.X, ir.Y, Color.Transparent)
                End Using
            End If
        End If

        If Not String.IsNullOrEmpty(Text) Then
            Dim flags As TextFormatFlags = TextFlags(TextAlign) Or TextFormatFlags.WordBreak
            If Not UseMnemonic Then
                flags = flags Or TextFormatFlags.NoPrefix
            ElseIf Not ShowKeyboardCues Then
                flags = flags Or TextFormatFlags.HidePrefix
            End If
            TextRenderer.DrawText(g, Text, Font, area, If(Enabled, ForeColor, SystemColors.GrayText), flags)
        End If

        If Focused AndAlso ShowFocusCues Then
            ControlPaint.DrawFocusRectangle(g, Rectangle.Inflate(r, -3, -3))
        End If
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            _pressed = True
            Invalidate()
        End If
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        _pressed = False
        Invalidate()
        MyBase.OnMouseUp(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        _pressed = False
        Invalidate()
        MyBase.OnMouseLeave(e)
    End Sub

    ''' <summary>
    ''' Fills with the blend. One colour fills flat; positions that do not match the colours
    ''' one for one, from 0 to 1, are replaced by evenly spaced ones; no colour leaves it unfilled.
    ''' </summary>
    Private Sub FillBlend(g As Graphics, path As GraphicsPath, r As Rectangle)
        Dim colors As Color() = If(_blend?.iColor, New Color() {})
        If colors.Length = 0 Then Return
        If colors.Length = 1 Then
            Using b As New SolidBrush(colors(0))
                g.FillPath(b, path)
            End Using
            Return
        End If
        Dim last As Integer = colors.Length - 1
        Dim pos As Single() = _blend.iPoint
        If pos Is Nothing OrElse pos.Length <> colors.Length OrElse pos(0) <> 0.0F OrElse pos(last) <> 1.0F Then
            pos = New Single(last) {}
            For i As Integer = 0 To last
                pos(i) = CSng(i / last)
            Next
        End If
        ' One pixel more each way keeps GDI+ from wrapping the last colour onto the first row.
        Dim gr As Rectangle = Rectangle.Inflate(r, 0, 1)
        Using br As New LinearGradientBrush(gr, colors(0), colors(last), LinearGradientMode.Vertical)
            br.InterpolationColors = New ColorBlend() With {.Colors = colors, .Positions = pos}
            g.FillPath(br, path)
        End Using
    End Sub

    ''' <summary>The outline of r with each corner rounded by its radius, clamped to fit.</summary>
    Private Function RoundedPath(r As Rectangle) As GraphicsPath
        Dim box As New Rectangle(r.X, r.Y, r.Width - 1, r.Height - 1)
        Dim maxD As Integer = Math.Min(box.Width, box.Height)
        Dim p As New GraphicsPath()
        AddCorner(p, box.X, box.Y, 0, 0, Diameter(_corners.UpperLeft, maxD), 180)
        AddCorner(p, box.Right, box.Y, -1, 0, Diameter(_corners.UpperRight, maxD), 270)
        AddCorner(p, box.Right, box.Bottom, -1, -1, Diameter(_corners.LowerRight, maxD), 0)
        AddCorner(p, box.X, box.Bottom, 0, -1, Diameter(_corners.LowerLeft, maxD), 90)
        p.CloseFigure()
        Return p
    End Function

    Private Shared Function Diameter(radius As Short, maxD As Integer) As Integer
        Return Math.Max(0, Math.Min(2 * CInt(radius), maxD))
    End Function

    ' (x, y) is the corner point; dx, dy (0 or -1) say which way the arc's square lies from it.
    Private Shared Sub AddCorner(p As GraphicsPath, x As Integer, y As Integer, dx As Integer, dy As Integer,
                                 d As Integer, startAngle As Single)
        If d <= 0 Then
            p.AddLine(x, y, x, y)
        Else
            p.AddArc(x + dx * d, y + dy * d, d, d, startAngle, 90)
        End If
    End Sub

    ' ContentAlignment bits: Top* = &H7, Middle* = &H70, Bottom* = &H700;
    ' *Left = &H111, *Center = &H222, *Right = &H444.
    Private Shared Function TextFlags(align As ContentAlignment) As TextFormatFlags
        Dim a As Integer = CInt(align)
        Dim f As TextFormatFlags = If((a And &H7) <> 0, TextFormatFlags.Top,
                                   If((a And &H70) <> 0, TextFormatFlags.VerticalCenter, TextFormatFlags.Bottom))
        Return f Or If((a And &H111) <> 0, TextFormatFlags.Left,
                    If((a And &H222) <> 0, TextFormatFlags.HorizontalCenter, TextFormatFlags.Right))
    End Function

    Private Shared Function Place(area As Rectangle, size As Size, align As ContentAlignment) As Rectangle
        Dim a As Integer = CInt(align)
        Dim x As Integer = If((a And &H111) <> 0, area.Left,
                           If((a And &H222) <> 0, area.Left + (area.Width - size.Width) \ 2, area.Right - size.Width))
        Dim y As Integer = If((a And &H7) <> 0, area.Top,
                           If((a And &H70) <> 0, area.Top + (area.Height - size.Height) \ 2, area.Bottom - size.Height))
        Return New Rectangle(x, y, size.Width, size.Height)
    End Function

End Class
