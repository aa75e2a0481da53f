Imports System.IO

Public Class FileHandler
    ''' <summary>
    ''' Writes the text to a new temporary .bat file, runs it with cmd.exe /c and waits for it to
    ''' end, then deletes the file.
    ''' </summary>
    Public Sub WriteToFileRunAndDelete(text As String)
        Dim batchFile As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".bat")
        File.WriteAllText(batchFile, text)
        Try
            Shell("cmd.exe /c """ & batchFile & """", AppWinStyle.Hide, True)
        Finally
            File.Delete(batchFile)
        End Try
    End Sub
End Class
