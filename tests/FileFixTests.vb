Imports System.ComponentModel
Imports System.Reflection
Imports System.Text.RegularExpressions

''' <summary>
''' Tests fixes that create, run or delete files, checking the files left behind and, where commands
''' run, the log.
''' </summary>
Public Class FileFixTests
    <Fact>
    Public Sub ResetThumbnailCacheRunsItsBatchFileThroughCmdAndDeletesIt()
        WithMainForm(Sub(form)
                         Assert.Empty(Click(form, form.ResetThumbnailCache))
                         Dim lines As String() = StandInLines()
                         ' The first log line runs a .bat file through cmd; the group captures its
                         ' path, so cmd.exe /c C:\t\a.bat gives C:\t\a.bat.
                         Dim batchFile As String = Regex.Match(lines(0), "^cmd\.exe /c (.*\.bat)$").Groups(1).Value
                         ' Every later log line must equal, in order, a line of the batch text
                         ' that BatchFileProvider returns.
                         Assert.Equal(New BatchFileProvider().GetThumbnailClearFile().Split({Environment.NewLine}, StringSplitOptions.None), lines.Skip(1))
                         ' The batch file must be gone once the fix has run it.
                         Assert.False(File.Exists(batchFile))
                     End Sub)
    End Sub

    <Fact>
    Public Sub FixCorruptedDesktopIconsDeletesOnlyTheCacheFiles()
        Dim localAppData As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        Dim explorer As String = Directory.CreateDirectory(Path.Combine(localAppData, "Microsoft", "Windows", "Explorer")).FullName
        ' Set up before WithMainForm: cache files in LocalApplicationData and its Explorer folder,
        ' plus one non-cache file beside them.
        Dim caches = {Path.Combine(localAppData, "IconCache.db"), Path.Combine(explorer, "iconcache_32.db"), Path.Combine(explorer, "thumbcache_256.db")}
        Dim other As String = Path.Combine(explorer, "ExplorerStartupLog.etl")
        For Each file As String In caches.Append(other)
            IO.File.WriteAllText(file, "")
        Next
        WithMainForm(Sub(form) Assert.Equal({Success}, Click(form, form.FixCorruptedDesktopIcons)))
        Assert.DoesNotContain(caches, AddressOf File.Exists)
        Assert.True(File.Exists(other))
        File.Delete(other)
    End Sub

    <Fact>
    Public Sub TaskbarJumplistDeletesBothDestinationFolders()
        WithMainForm(Sub(form)
                         Dim recent As String = Path.Combine("C:", "Users", Environment.UserName, "AppData", "Roaming", "Microsoft", "Windows", "Recent")
                         Dim folders = {Path.Combine(recent, "AutomaticDestinations"), Path.Combine(recent, "CustomDestinations")}
                         For Each folder As String In folders
                             ' Each folder gets a file, so the fix must remove folders that are
                             ' not empty.
                             File.WriteAllText(Path.Combine(Directory.CreateDirectory(folder).FullName, "list"), "")
                         Next
                         Assert.Equal({Success}, Click(form, form.TaskbarJumplist))
                         Assert.DoesNotContain(folders, AddressOf Directory.Exists)
                     End Sub)
    End Sub

    <Fact>
    Public Sub RepairWindowsDefenderReRegistersItsDllsAndWritesTheRegFile()
        ' The .reg file is written to the program's startup folder and read only after the form
        ' has closed.
        Dim regFile As String = Path.Combine(Application.StartupPath, "WinDef.reg")
        WithMainForm(Sub(form)
                         Click(form, form.RepairWindowsDefender)
                         ' Once at least nine lines exist, exactly nine of the logged lines must
                         ' be regsvr32 calls.
                         Assert.Equal(9, StandInLines(9).Count(Function(line) line.StartsWith("regsvr32 ")))
                     End Sub)
        Dim text As String = File.ReadAllText(regFile)
        File.Delete(regFile)
        Assert.StartsWith("Windows Registry Editor Version 5.00", text)
        ' The lines are joined by a bare line feed, and =- is the .reg syntax that deletes the
        ' value.
        Assert.Contains("[HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows Defender]" & vbLf & """DisableAntiSpyware""=-", text)
    End Sub
End Class

''' <summary>
''' Tests the question buttons that fill the Description window, and a home-page link.
''' </summary>
Public Class DescriptionAndLinkTests
    <Fact>
    Public Sub QuestionButtonsFillTheDescriptionWindow()
        WithMainForm(Sub(form)
                         Click(form, form.Button2)
                         Dim window As Description = OpenForm(Of Description)()
                         Assert.StartsWith("此修复将恢复桌面上被某些程序或病毒删除的回收站图标。", window.DescriptionText.Text)
                         Assert.StartsWith("删除值：{645FF040-5081-101B-9F08-00AA002F954E}", window.CauseText.Text)
                         Click(form, form.Button81)
                         ' window still refers to the first Description, so this passes only if
                         ' Button81 refills that same window rather than opening another.
                         Assert.EndsWith("for %%f in (*.dll) do regsvr32 /s %%f", window.CauseText.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub QuickFixQuestionButtonShowsTheMainFixDescription()
        WithMainForm(Sub(form)
                         Click(form, form.Button24)
                         Dim expected = {OpenForm(Of Description)().DescriptionText.Text, OpenForm(Of Description)().CauseText.Text}
                         ' Closing it lets the Single call in OpenForm find only the window that
                         ' Button74 opens.
                         OpenForm(Of Description)().Close()
                         Click(form, form.Button74)
                         Assert.Equal(expected, {OpenForm(Of Description)().DescriptionText.Text, OpenForm(Of Description)().CauseText.Text})
                     End Sub)
    End Sub

    <Fact>
    Public Sub HomePageLinkAsksForTheBrowser()
        WithMainForm(Sub(form)
                         ' ClickLink only raises the event, so the link's page is reached first.
                         Reach(form, form.LinkLabel6)
                         ' MethodBase.Invoke wraps the handler's exception in
                         ' TargetInvocationException; the test requires the inner one to be a
                         ' Win32Exception.
                         Dim failure = Assert.Throws(Of TargetInvocationException)(Sub() ClickLink(form.LinkLabel6))
                         Assert.IsType(Of Win32Exception)(failure.InnerException)
                     End Sub)
    End Sub
End Class
