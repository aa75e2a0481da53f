' Stand-in for the ldr loader. The real loader brings in resources that the program keeps
' hidden from a reader; it is not part of this project. This stand-in loads nothing.
Namespace ldr
    Public Class b
        Public Shared Sub load_resources(form As Form)
        End Sub
    End Class
End Namespace
