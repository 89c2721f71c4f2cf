' Stand-in for the GelButtons control library, which no package registry here serves.
' GelButtons.GelButton is a Button painted with a vertical gradient, GradientTop to
' GradientBottom, behind its image and text. Everything else (Click, PerformClick,
' DialogResult, Enabled, Font, TextAlign, ImageAlign, FlatAppearance...) is Button's own.

Public Class GelButton
    Inherits Button

    Private _gradientTop As Color = Color.CornflowerBlue
    Private _gradientBottom As Color = Color.SteelBlue
    Private _pressed As Boolean

    ''' <summary>Colour at the top edge of the gradient.</summary>
    <DefaultValue(GetType(Color), "CornflowerBlue")>
    Public Property GradientTop As Color
        Get
            Return _gradientTop
        End Get
        Set(value As Color)
            _gradientTop = value
            Invalidate()
        End Set
    End Property

    ''' <summary>Colour at the bottom edge of the gradient.</summary>
    <DefaultValue(GetType(Color), "SteelBlue")>
    Public Property GradientBottom As Color
        Get
            Return _gradientBottom
        End Get
        Set(value As Color)
            _gradientBottom = value
            Invalidate()
        End Set
    End Property

    ''' <summary>Paints the gradient; darker while pressed, paler while disabled.</summary>
    Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
        ' Unlike Button, this never calls MyBase.OnPaintBackground, so BackColor and
        ' BackgroundImage are never painted.
        Dim r As Rectangle = ClientRectangle
        If r.Width <= 0 OrElse r.Height <= 0 Then Return
        Using br As New LinearGradientBrush(r, _gradientTop, _gradientBottom, LinearGradientMode.Vertical)
            e.Graphics.FillRectangle(br, r)
        End Using
        Dim overlay As Color = Color.Empty
        If Not Enabled Then
            overlay = Color.FromArgb(90, Color.White)
        ElseIf _pressed Then
            overlay = Color.FromArgb(50, Color.Black)
        End If
        If Not overlay.IsEmpty Then
            Using b As New SolidBrush(overlay)
                e.Graphics.FillRectangle(b, r)
            End Using
        End If
    End Sub

    ''' <summary>Gradient, border, image, text and focus cue; Button's own painting is not used.</summary>
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        ' Unlike Button, this override never calls MyBase.OnPaint, so handlers attached to the
        ' Paint event are never raised for this control.
        Dim g As Graphics = e.Graphics
        Dim r As Rectangle = ClientRectangle
        If r.Width <= 0 OrElse r.Height <= 0 Then Return
        OnPaintBackground(e)

        Dim border As Integer = If(FlatStyle = FlatStyle.Flat, FlatAppearance.BorderSize, 1)
        If border > 0 Then
            Dim bc As Color = If(FlatStyle = FlatStyle.Flat AndAlso Not FlatAppearance.BorderColor.IsEmpty,
                                 FlatAppearance.BorderColor, ControlPaint.Dark(_gradientBottom))
            ControlPaint.DrawBorder(g, r, bc, border, ButtonBorderStyle.Solid, bc, border, ButtonBorderStyle.Solid,
                                    bc, border, ButtonBorderStyle.Solid, bc, border, ButtonBorderStyle.Solid)
        End If

        Dim area As Rectangle = Rectangle.Inflate(r, -(border + 2), -(border + 2))
        area = New Rectangle(area.X + Padding.Left, area.Y + Padding.Top,
                             area.Width - Padding.Horizontal, area.Height - Padding.Vertical)

        Dim img As Image = Image
        If img IsNot Nothing Then
            ' The image and the text are placed independently in the same area and
            ' TextImageRelation is ignored, so unlike Button they can overlap.
            Dim ir As Rectangle = Place(area, img.Size, ImageAlign)
            If Enabled Then
                g.DrawImage(img, ir)
            Else
                ControlPaint.DrawImageDisabled(g, img, ir.X, ir.Y, Color.Transparent)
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
