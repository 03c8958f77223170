''' <summary>
''' The hint window: TipLabel shows the hint of the control that has the focus in the main window
''' while this window is open.
''' </summary>
Public Class TooltipF
    Inherits Form

    Friend WithEvents TipLabel As New Label With {.Dock = DockStyle.Fill, .Padding = New Padding(8)}

    Public Sub New()
        Text = "Hint"
        FormBorderStyle = FormBorderStyle.SizableToolWindow
        ClientSize = New Size(320, 120)
        Controls.Add(TipLabel)
    End Sub
End Class
