Imports System.Windows.Forms.VisualStyles

Namespace Global.ButtonExtended
    ''' <summary>
    ''' A button drawn as a command link: its Text on the first line and the
    ''' SupplementalExplaination as a smaller note beneath it.
    ''' </summary>
    Public Class CommandLink
        Inherits Button

        Private note As String = String.Empty

        ''' <summary>
        ''' UserPaint makes the control run the OnPaint below instead of the system's own button
        ''' drawing, so the title and note layout there is what appears.
        ''' </summary>
        Public Sub New()
            SetStyle(ControlStyles.UserPaint, True)
        End Sub

        Public Property SupplementalExplaination As String
            Get
                Return note
            End Get
            Set(value As String)
                ' Invalidate queues a repaint, so a changed note shows at once instead of waiting
                ' for some other redraw.
                note = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            ' Only the Normal and Disabled states are passed, so hover and pressed looks are never
            ' drawn.
            ButtonRenderer.DrawButton(e.Graphics, ClientRectangle, If(Enabled, PushButtonState.Normal, PushButtonState.Disabled))
            Dim textHeight As Integer = TextRenderer.MeasureText(Text, Font).Height
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(10, 8, Width - 20, textHeight), ForeColor, TextFormatFlags.Left)
            ' The note font is 85% of the button font, for example 9pt becomes 7.65pt. Using
            ' disposes it after each paint.
            Using small As New Font(Font.FontFamily, Font.Size * 0.85F)
                ' The note box starts 4px below the title line and has height Height - 16 -
                ' textHeight, so it ends 4px above the bottom edge. WordBreak wraps the note
                ' inside the 10px side margins.
                TextRenderer.DrawText(e.Graphics, note, small, New Rectangle(10, 12 + textHeight, Width - 20, Height - 16 - textHeight), SystemColors.GrayText, TextFormatFlags.Left Or TextFormatFlags.WordBreak)
            End Using
        End Sub
    End Class
End Namespace
