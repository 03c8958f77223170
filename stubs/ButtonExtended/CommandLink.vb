' Stand-in for the outside ButtonExtended control library: a command-link button that shows its
' text in bold with the supplemental explanation below it, and an optional image at its left.
Namespace Global.ButtonExtended
    Public Class CommandLink
        Inherits Button

        Private _supplementalExplaination As String = ""
        Private _image As Image

        Public Property SupplementalExplaination As String
            Get
                Return _supplementalExplaination
            End Get
            Set(value As String)
                _supplementalExplaination = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Shadows Property image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(If(Enabled, BackColor, SystemColors.Control))
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            Dim left As Integer = 8
            If _image IsNot Nothing Then
                e.Graphics.DrawImage(_image, 8, 8, 24, 24)
                left = 40
            End If
            Dim foreColor As Color = If(Enabled, SystemColors.HotTrack, SystemColors.GrayText)
            Using bold As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Text, bold, New Rectangle(left, 6, Width - left - 6, bold.Height + 2), foreColor, TextFormatFlags.Left)
                TextRenderer.DrawText(e.Graphics, _supplementalExplaination, Font, New Rectangle(left, 8 + bold.Height, Width - left - 6, Height - bold.Height - 12), foreColor, TextFormatFlags.Left Or TextFormatFlags.WordBreak)
            End Using
        End Sub
    End Class
End Namespace
