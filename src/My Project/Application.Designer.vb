Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.FixWin.Main_Form
        End Sub
    End Class
End Namespace
