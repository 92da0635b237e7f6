''' <summary>
''' This class allows groupboxes to display a custom border color and 
''' wrap that border around groupbox text.
''' </summary>
Public Class GroupBoxSpecial
    Inherits GroupBox
    Private m_borderColor As Color = Color.Black

    Public Property BorderColor() As Color
        Get
            Return m_borderColor
        End Get
        Set(ByVal value As Color)
            m_borderColor = value
        End Set
    End Property

    Public Sub New()

    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim tSize As Size = TextRenderer.MeasureText(Text, Font)
        Dim borderRect As Rectangle = Me.ClientRectangle
        ' Moving the top down by half the caption height, and shrinking the height by the same
        ' amount, runs the top edge through the caption's middle; a 14-pixel caption puts it 7
        ' pixels down.
        borderRect.Y = CInt(borderRect.Y + (tSize.Height / 2))
        borderRect.Height = CInt(borderRect.Height - (tSize.Height / 2))
        ControlPaint.DrawBorder(e.Graphics, borderRect, m_borderColor, ButtonBorderStyle.Solid)
        Dim textRect As Rectangle = Me.ClientRectangle
        textRect.X += 6
        textRect.Width = tSize.Width
        textRect.Height = tSize.Height
        Using backBrush As New SolidBrush(Me.BackColor), foreBrush As New SolidBrush(ForeColor)
            ' Painting the back color first blanks the border under the caption, so the text sits
            ' in a gap 6 pixels from the left.
            e.Graphics.FillRectangle(backBrush, textRect)
            e.Graphics.DrawString(Text, Font, foreBrush, textRect)
        End Using
    End Sub

End Class
