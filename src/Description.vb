''' <summary>
''' The window that the "?" buttons fill: what a fix does above, and how it does it below.
''' </summary>
Public Class Description
    Inherits Form

    Friend WithEvents DescriptionText As TextBox
    Friend WithEvents CauseText As TextBox

    Public Sub New()
        DescriptionText = New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Location = New Point(12, 12), .Size = New Size(460, 120)}
        CauseText = New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Location = New Point(12, 144), .Size = New Size(460, 120)}
        Controls.Add(DescriptionText)
        Controls.Add(CauseText)
        ClientSize = New Size(484, 276)
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        StartPosition = FormStartPosition.CenterParent
        Text = "Description"
    End Sub
End Class
