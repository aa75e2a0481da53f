''' <summary>
''' The text of the batch files that the batch fixes run, each with the commands that its "?"
''' button names.
''' </summary>
Public Class BatchFileProvider
    Public Function GetThumbnailClearFile() As String
        Return "@ECHO OFF" & Environment.NewLine &
               "DEL /F /S /Q /A %LocalAppData%\Microsoft\Windows\Explorer\thumbcache_*.db"
    End Function

    Public Function GetResetDllFile() As String
        Return "@ECHO OFF" & Environment.NewLine &
               "CD /D %windir%\System32" & Environment.NewLine &
               "for %%f in (*.dll) do regsvr32 /s %%f"
    End Function

    Public Function GetRebuildTokensFile() As String
        Return "@ECHO OFF" & Environment.NewLine &
               "DEL /F /Q %windir%\System32\spp\store\2.0\tokens.dat" & Environment.NewLine &
               "DEL /F /Q %windir%\System32\spp\store\2.0\tokens.bar" & Environment.NewLine &
               "cscript.exe %windir%\system32\slmgr.vbs /rilc"
    End Function
End Class
