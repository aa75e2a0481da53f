''' <summary>
''' Checks that command-running fix buttons log the expected command lines and show the expected
''' message boxes. WithMainForm opens a fresh Main_Form and empties the command log after showing
''' it, so only the clicked fixes' lines appear. Click reaches the button's page, clicks it and
''' returns the text of every message box it answered. StandInLines waits, up to ten seconds, for
''' the given number of lines and then returns the whole log.
''' </summary>
Public Class CommandFixTests
    <Fact>
    Public Sub ResetInternetProtocolRunsNetshThenShowsSuccess()
        WithMainForm(Sub(form)
                         ' A one-element array requires exactly one message box, and that box must
                         ' carry the success text.
                         Assert.Equal({Success}, Click(form, form.ResetInternetProtocol))
                         ' StandInLines() waits for one line yet returns the whole log, so any
                         ' extra command fails this equality.
                         Assert.Equal({"netsh int ip reset"}, StandInLines())
                     End Sub)
    End Sub

    <Fact>
    Public Sub WelcomePageCommandLinksRunTheirPrograms()
        WithMainForm(Sub(form)
                         Assert.Single(Click(form, form.SystemFileChecker))
                         Click(form, form.CreateRestorePoint)
                         Click(form, form.CommandLink1)
                         Dim expected = {"sfc /scannow", "SystemPropertiesProtection", "cmd.exe /k Dism /Online /Cleanup-Image /RestoreHealth"}
                         ' The three programs may log in any order, so both sides are trimmed and
                         ' sorted before comparing.
                         Assert.Equal(expected.OrderBy(Function(line) line), StandInLines(3).Select(Function(line) line.Trim()).OrderBy(Function(line) line))
                     End Sub)
    End Sub

    <Fact>
    Public Sub QuickFixForwardsToTheMainFix()
        WithMainForm(Sub(form)
                         Assert.Equal({Success}, Click(form, form.ResetDNSQF))
                         Assert.Equal({"ipconfig /flushdns", "net stop dnscache", "net start dnscache"}, StandInLines())
                     End Sub)
    End Sub

    <Fact>
    Public Sub TroubleshooterStartsItsMsdtDiagnostic()
        WithMainForm(Sub(form)
                         Assert.Empty(Click(form, form.PlayingAudio))
                         Assert.Equal({"cmd.exe /c %systemroot%\system32\msdt.exe -id AudioPlaybackDiagnostic"}, StandInLines())
                     End Sub)
    End Sub

    <Fact>
    Public Sub ResetRecycleBinEmptiesEveryDriveOnlyWhenTheAnswerIsYes()
        WithMainForm(Sub(form)
                         ' Answering No leaves the question as the only box; StandInLines(0)
                         ' returns at once, so the log must already be empty.
                         Assert.Single(Click(form, form.ResetRecycleBin, DialogResult.No))
                         Assert.Empty(StandInLines(0))
                         Assert.Equal(2, Click(form, form.ResetRecycleBin, DialogResult.Yes).Count)
                         ' Each drive name, such as C:\, is joined directly to $RECYCLE.BIN,
                         ' giving cmd.exe /c rd /s /q C:\$RECYCLE.BIN.
                         Dim expected = My.Computer.FileSystem.Drives.Select(Function(drive) "cmd.exe /c rd /s /q " & drive.Name & "$RECYCLE.BIN")
                         Assert.Equal(expected.OrderBy(Function(line) line), StandInLines(expected.Count).OrderBy(Function(line) line))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ActionCenterAndRunsItsFiveCommands()
        WithMainForm(Sub(form)
                         Assert.Equal({Success}, Click(form, form.ActionCenterAnd))
                         ' Both services stop before the repository folder is removed, and they
                         ' restart in reverse order.
                         Assert.Equal({"net stop winmgmt", "net stop wscsvc", "cmd.exe /c Rd /s /q %windir%\System32\wbem\Repository", "net start wscsvc", "net start winmgmt"}, StandInLines(5))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ResetSoftwareDistributionRenamesTheFolderOnlyOnceTheServiceHasStopped()
        WithMainForm(Sub(form)
                         Assert.Equal({Success}, Click(form, form.ResetSoftwareDistribution))
                         Assert.Equal({"net stop wuauserv", "cmd.exe /c cmd.exe /c ren C:\Windows\SoftwareDistribution SoftwareDistribution.bck", "net start wuauserv"}, StandInLines(3))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ClearWindowsUpdateHistoryStopsBothServicesBeforeItGoesOn()
        WithMainForm(Sub(form)
                         ' Path.Combine with "C:" yields a relative path, resolved against the
                         ' current directory that the Ui module sets.
                         Dim logs = Directory.CreateDirectory(Path.Combine("C:", "Windows", "SoftwareDistribution", "DataStore", "Logs")).FullName
                         File.WriteAllText(Path.Combine(logs, "edb.log"), "")
                         File.WriteAllText(Path.Combine(logs, "edb.chk"), "")
                         Assert.Equal({Success}, Click(form, form.ClearWindowsUpdateHistory))
                         ' Four lines are awaited, but only the two service stops, in this order,
                         ' are pinned.
                         Assert.Equal({"net stop wuauserv", "net stop AeLookupSvc"}, StandInLines(4).Take(2))
                         Assert.False(File.Exists(Path.Combine(logs, "edb.log")))
                         ' The checkpoint file must survive, so a fix that emptied the whole Logs
                         ' folder would fail this test.
                         Assert.True(File.Exists(Path.Combine(logs, "edb.chk")))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ResetDataUsageStopsTheDiagnosticPolicyServiceAroundTheRename()
        WithMainForm(Sub(form)
                         Assert.Equal({Success}, Click(form, form.ResetDataUsage))
                         Assert.Equal({"net stop DPS", "cmd.exe /c takeown /F C:\Windows\System32\sru", "cmd.exe /c ren C:\Windows\System32\sru sru.old", "net start DPS"}, StandInLines(4))
                     End Sub)
    End Sub

    <Fact>
    Public Sub SomethingHappenedWritesTheReRegisterScripts()
        WithMainForm(Sub(form) Click(form, form.SomethingHappened))
        ' In this literal each doubled quote is one quote character, so the text must hold two
        ' quote characters on each side of the script path.
        Assert.Contains("-File """"C:\UWT\Script1.ps1""""' -Verb RunAs", File.ReadAllText(Path.Combine("C:", "UWT", "script.bat")))
        Assert.StartsWith("Get-AppXPackage | Foreach {Add-AppxPackage", File.ReadAllText(Path.Combine("C:", "UWT", "script1.ps1")))
    End Sub
End Class
