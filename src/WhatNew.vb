''' <summary>
''' Shows this version's changelog, kept in the project's resources.
''' </summary>
Public Class WhatNew
    Inherits Form

    Friend WithEvents ChangelogText As TextBox

    Public Sub New()
        ' Docked to fill and read-only, the box shows the whole changelog resource and scrolls
        ' vertically.
        ChangelogText = New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill, .Text = My.Resources.Changelog}
        Controls.Add(ChangelogText)
        ClientSize = New Size(420, 260)
        ' A fixed border and no maximize box keep the 420 by 260 size.
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        StartPosition = FormStartPosition.CenterParent
        Text = "Changelog"
    End Sub
End Class
