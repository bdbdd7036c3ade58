' Stand-in for Syncfusion's SfButton and SfScrollFrame (Syncfusion.WinForms.Controls): not the vendor's
' code; written from the program's own calls.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Syncfusion.WinForms.Controls

    ''' <summary>
    ''' A Button that paints itself in the colours of its Style: Disabled when not enabled, else Pressed,
    ''' Hover or Focused by state, else BackColor/ForeColor (Style.BackColor/ForeColor are the same two).
    ''' A state colour left Empty falls back to the plain one.
    ''' </summary>
    Public Class SfButton
        Inherits Button

        Public Class ButtonVisualStyle
            Private ReadOnly owner As SfButton

            Friend Sub New(button As SfButton)
                owner = button
            End Sub

            Public Property BackColor As Color
                Get
                    Return owner.BackColor
                End Get
                Set(value As Color)
                    owner.BackColor = value
                End Set
            End Property

            Public Property ForeColor As Color
                Get
                    Return owner.ForeColor
                End Get
                Set(value As Color)
                    owner.ForeColor = value
                End Set
            End Property

            Public Property DisabledBackColor As Color
            Public Property DisabledForeColor As Color
            Public Property FocusedBackColor As Color
            Public Property FocusedForeColor As Color
            Public Property HoverBackColor As Color
            Public Property HoverForeColor As Color
            Public Property PressedBackColor As Color
            Public Property PressedForeColor As Color
        End Class

        Private hovered, pressed As Boolean

        Public ReadOnly Property Style As ButtonVisualStyle
        Public Property TextMargin As Padding

        Public Sub New()
            Style = New ButtonVisualStyle(Me)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim back As Color = BackColor, fore As Color = ForeColor
            If Not Enabled Then
                back = Pick(Style.DisabledBackColor, back)
                fore = Pick(Style.DisabledForeColor, SystemColors.GrayText)
            ElseIf pressed Then
                back = Pick(Style.PressedBackColor, back)
                fore = Pick(Style.PressedForeColor, fore)
            ElseIf hovered Then
                back = Pick(Style.HoverBackColor, back)
                fore = Pick(Style.HoverForeColor, fore)
            ElseIf Focused Then
                back = Pick(Style.FocusedBackColor, back)
                fore = Pick(Style.FocusedForeColor, fore)
            End If
            Using b As New SolidBrush(back)
                e.Graphics.FillRectangle(b, ClientRectangle)
            End Using
            If FlatAppearance.BorderSize > 0 AndAlso Not FlatAppearance.BorderColor.IsEmpty Then
                ControlPaint.DrawBorder(e.Graphics, ClientRectangle, FlatAppearance.BorderColor, ButtonBorderStyle.Solid)
            End If
            Dim r As Rectangle = Rectangle.Inflate(ClientRectangle, -2, -2)
            r = New Rectangle(r.X + Padding.Left + TextMargin.Left, r.Y + Padding.Top + TextMargin.Top,
                              r.Width - Padding.Horizontal - TextMargin.Horizontal, r.Height - Padding.Vertical - TextMargin.Vertical)
            If Image IsNot Nothing Then
                Dim p As Point = Place(Image.Size, r, ImageAlign)
                e.Graphics.DrawImage(Image, p.X, p.Y, Image.Width, Image.Height)
                If ImageAlign = ContentAlignment.MiddleLeft Then r = New Rectangle(r.X + Image.Width + 4, r.Y, r.Width - Image.Width - 4, r.Height)
            End If
            Dim flags As TextFormatFlags = TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis
            Select Case TextAlign
                Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft : flags = flags Or TextFormatFlags.Left
                Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight : flags = flags Or TextFormatFlags.Right
                Case Else : flags = flags Or TextFormatFlags.HorizontalCenter
            End Select
            Select Case TextAlign
                Case ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight : flags = flags Or TextFormatFlags.Top
                Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight : flags = flags Or TextFormatFlags.Bottom
                Case Else : flags = flags Or TextFormatFlags.VerticalCenter
            End Select
            TextRenderer.DrawText(e.Graphics, Text, Font, r, fore, flags)
        End Sub

        Private Shared Function Pick(stateColor As Color, plain As Color) As Color
            Return If(stateColor.IsEmpty, plain, stateColor)
        End Function

        Private Shared Function Place(size As Size, r As Rectangle, align As ContentAlignment) As Point
            Dim x As Integer = r.X + (r.Width - size.Width) \ 2, y As Integer = r.Y + (r.Height - size.Height) \ 2
            If (align And (ContentAlignment.TopLeft Or ContentAlignment.MiddleLeft Or ContentAlignment.BottomLeft)) <> 0 Then x = r.X
            If (align And (ContentAlignment.TopRight Or ContentAlignment.MiddleRight Or ContentAlignment.BottomRight)) <> 0 Then x = r.Right - size.Width
            If (align And (ContentAlignment.TopLeft Or ContentAlignment.TopCenter Or ContentAlignment.TopRight)) <> 0 Then y = r.Y
            If (align And (ContentAlignment.BottomLeft Or ContentAlignment.BottomCenter Or ContentAlignment.BottomRight)) <> 0 Then y = r.Bottom - size.Height
            Return New Point(x, y)
        End Function

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            hovered = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            hovered = False
            pressed = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            pressed = True
            Invalidate()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            pressed = False
            Invalidate()
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            Invalidate()
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            Invalidate()
            MyBase.OnLostFocus(e)
        End Sub
    End Class

    ''' <summary>The designer only creates it; nothing uses it.</summary>
    Public Class SfScrollFrame
        Inherits Component
    End Class

End Namespace
