''' <summary>
''' Ends the program when the main window closes: every other window that the fixes opened
''' (Description, WhatNew) is closed with it. The main window is left to finish its own
''' closing, so its FormClosing is not raised again.
''' </summary>
Public Class FixWinFormEventHandler
    Public Sub FixWinClosing()
        For Each openForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not TypeOf openForm Is Main_Form Then openForm.Close()
        Next
    End Sub
End Class
