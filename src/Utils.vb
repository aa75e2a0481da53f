Imports System.IO

Public Class Utils
    ''' <summary>
    ''' Deletes IconCache.db from the local application-data folder, and the iconcache_*.db and
    ''' thumbcache_*.db files from its Microsoft\Windows\Explorer folder.
    ''' </summary>
    Public Shared Sub DeleteThumbnailAndIconCacheFiles()
        Dim localAppData As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        File.Delete(Path.Combine(localAppData, "IconCache.db"))
        Dim explorerFolder As String = Path.Combine(localAppData, "Microsoft", "Windows", "Explorer")
        If Not Directory.Exists(explorerFolder) Then Return
        For Each pattern As String In {"iconcache_*.db", "thumbcache_*.db"}
            For Each cacheFile As String In Directory.GetFiles(explorerFolder, pattern)
                File.Delete(cacheFile)
            Next
        Next
    End Sub
End Class
