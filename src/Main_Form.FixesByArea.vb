' Click handlers on the main form that each try to repair one Windows area, in one of four ways:
' running shell commands, editing registry values under HKCU or HKLM, deleting cache or log files,
' or opening a built-in troubleshooter. Each handler runs its steps in a fixed order and usually
' ends by calling Balloon. Two error styles are mixed. Under On Error Resume Next, failed steps
' are skipped silently and the handler carries on. Under Try/Catch, the first failure stops the
' handler and shows a message box. A Shell call with True as its third argument blocks until the
' command exits, so later steps can depend on its result; other Shell calls return at once.
' Microsoft.Win32 is imported for RegistryValueKind.
Imports Microsoft.Win32

Partial Public Class Main_Form
    Inherits System.Windows.Forms.Form

#Region " Operating System "
    Public Sub ClearWindowsUpdateHistory_Click(sender As Object, e As EventArgs) Handles ClearWindowsUpdateHistory.Click
        On Error Resume Next
        ' Both stops are waited on, so the log is deleted only once the services have let it go.
        ' Under On Error Resume Next, every step runs even if an earlier one fails, and Balloon is
        ' always shown.
        Shell("net stop wuauserv", vbHide, True)
        Shell("net stop AeLookupSvc", vbHide, True)
        ' UIOption.OnlyErrorDialogs shows a dialog only when the delete fails, and
        ' DeletePermanently bypasses the Recycle Bin. If the services still hold the file, the
        ' delete fails and the restarts below still run.
        FileIO.FileSystem.DeleteFile("C:\Windows\SoftwareDistribution\DataStore\Logs\edb.log", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
        ' The restarts are not waited on, so Balloon can run before either service is running
        ' again.
        Shell("net start wuauserv", vbHide)
        Shell("net start AeLookupSvc", vbHide)
        Balloon()
    End Sub
    Public Sub ResetWindowsFirewall_Click(sender As Object, e As EventArgs) Handles ResetWindowsFirewall.Click
        Try
            ' Shell throws only if netsh cannot be launched. Its exit code is never read, so
            ' Balloon runs whatever the reset did.
            Shell("netsh advfirewall reset", vbHide, True)
            Balloon()
        Catch ex As Exception
            ' The message joins the exception text and its stack trace, each followed by a blank
            ' line, then a fixed request to report the problem.
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
    Public Sub ClearStoreCache_Click(sender As Object, e As EventArgs) Handles ClearStoreCache.Click
        On Error Resume Next
        ' WSReset.exe is started without waiting, so Balloon runs while the cache reset is still
        ' in progress.
        Process.Start("WSReset.exe")
        Balloon()
    End Sub
    Public Sub TheApplicationsWasNotInstalled_Click(sender As Object, e As EventArgs) Handles TheApplicationsWasNotInstalled.Click
        ' There is no error handler here, so an exception from any step leaves the click handler
        ' without calling Balloon. The stop is waited on so the folder is no longer in use when it
        ' is renamed.
        Shell("net stop wuauserv", vbMinimizedFocus, True)
        ' The rename is waited on before the service is restarted, so the service comes up without
        ' its old folder. If SoftwareDistribution.bck already exists, ren fails and the original
        ' folder stays in place, but the restart below still runs.
        RunInCMD("cmd.exe /c ren C:\Windows\SoftwareDistribution SoftwareDistribution.bck", vbHide, True)
        Shell("net start wuauserv", vbMinimizedFocus)
        Balloon()
    End Sub
    ''' <summary>
    ''' This handler is wired to three buttons, so all three write and launch the same two files.
    ''' </summary>
    Public Sub SomethingHappened_Click(sender As Object, e As EventArgs) Handles StartMenuDoesNTOpen.Click, reregisterapps.Click, SomethingHappened.Click
        Try
            ' CreateDirectory does nothing if C:\UWT already exists, so repeated clicks do not
            ' fail here.
            My.Computer.FileSystem.CreateDirectory("C:\UWT")
            ' batchText becomes a batch file that starts a second, elevated PowerShell with RunAs,
            ' which runs the re-registration script. In a VB literal "" stands for one quote, so
            ' """" writes two quote characters into the batch line. Those two keep the script path
            ' quoted inside the outer quoted -Command argument.
            Dim batchText As String = "@ECHO OFF" & Environment.NewLine & "PowerShell.exe -NoProfile -Command " & Chr(34) & "& {Start-Process PowerShell.exe -ArgumentList '-NoProfile -ExecutionPolicy Bypass -File """"C:\UWT\Script1.ps1""""' -Verb RunAs}" & Chr(34)
            ' The script loops over every installed AppX package and re-registers it from its own
            ' AppXManifest.xml. $($_.InstallLocation) stays literal text in VB and is expanded by
            ' PowerShell for each package when the script runs.
            Dim scriptText As String = "Get-AppXPackage | Foreach {Add-AppxPackage -DisableDevelopmentMode -Register " & Chr(34) & "$($_.InstallLocation)\AppXManifest.xml" & Chr(34) & "}"
            ' Passing False overwrites both files on every click instead of appending to them.
            My.Computer.FileSystem.WriteAllText("C:\UWT\script.bat", batchText, False)
            My.Computer.FileSystem.WriteAllText("C:\UWT\script1.ps1", scriptText, False)
            ' The batch file is launched without waiting, so this handler returns before the
            ' elevated re-registration finishes. The elevation prompt comes from -Verb RunAs
            ' inside the batch file, not from this call.
            Process.Start("C:\UWT\Script.bat")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the .log files directly inside the AppRepository folder; subfolders are not
    ''' searched. GetFiles sits outside the Try, so a missing or unreadable folder throws to the
    ''' caller. Each delete has its own Try, so one locked file shows a message and the loop moves
    ''' on to the next file.
    ''' </summary>
    Public Sub WEI1()
        For Each foundFile As String In IO.Directory.GetFiles("C:\ProgramData\Microsoft\Windows\AppRepository", "*.log", IO.SearchOption.TopDirectoryOnly)
            Try
                My.Computer.FileSystem.DeleteFile(foundFile, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
            Catch ex As Exception
                MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
            End Try
        Next
    End Sub
    Public Sub SomethingHappenedAndWindows_Click(sender As Object, e As EventArgs)
        On Error Resume Next
    End Sub
    Public Sub ThisAppCouldntBeInstalled_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Each link handler passes an address to Process.Start, which relies on shell execution to
    ''' open it in the default browser.
    ''' </summary>
    Public Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.mivaren.com")
    End Sub
    Public Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("http://www.belnevel.com")
    End Sub
    Public Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Process.Start("https://www.mivaren.com/fixwin-11-for-windows")
    End Sub
    Public Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Process.Start("http://forum.mivaren.com/selrefen-windows-freeware/37455-feedback-support-fixwin-10-windows-10-a.html")
    End Sub
    Public Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        ' RunWorkerAsync runs BackgroundWorker2's DoWork handler on a pool thread. It throws
        ' InvalidOperationException if the worker is still busy from an earlier click.
        BackgroundWorker2.RunWorkerAsync()
    End Sub

#End Region

#Region " System Policy Change "
    Public Sub TaskManagerHasBeen_Click(sender As Object, e As EventArgs) Handles TaskManagerHasBeen.Click
        ' task manager has been disabled
        ' Replace DisableTaskMgr
        ' HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\System
        On Error Resume Next
        ' OpenSubKey with True opens the Policies key as writable. CreateSubKey opens System, or
        ' creates it if it is absent, so DeleteValue always has a key to work on. With False,
        ' DeleteValue does not throw when DisableTaskMgr is absent. If Policies itself is missing,
        ' OpenSubKey returns Nothing, the chained call fails, and On Error Resume Next still lets
        ' Balloon run.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").DeleteValue("DisableTaskMgr", False)
        Balloon()
    End Sub
    Public Sub CommandPromptHasBeen_Click(sender As Object, e As EventArgs) Handles CommandPromptHasBeen.Click
        ' command prompt has been disabled by your administrator
        ' Replace DisableCMD
        ' HKEY_CURRENT_USER\Software\Policies\Microsoft\Windows\System
        On Error Resume Next
        ' The same open, create and delete chain as the Task Manager fix, but under the
        ' Software\Policies tree, removing DisableCMD.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("System").DeleteValue("DisableCMD", False)
        Balloon()
    End Sub
    Public Sub RegistryEditorHasBeen_Click(sender As Object, e As EventArgs) Handles RegistryEditorHasBeen.Click
        'registry editing has been disabled by your administrator
        ' Hkey_Current_User\Software\Microsoft\Windows\CurrentVersion\Policies\System\DisableRegistryTools
        On Error Resume Next
        ' The same chain again under the CurrentVersion\Policies tree, removing
        ' DisableRegistryTools.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").DeleteValue("DisableRegistryTools", False)
        Balloon()
    End Sub
    Public Sub EnableMMCSnap_Click(sender As Object, e As EventArgs) Handles EnableMMCSnap.Click
        On Error Resume Next
        ' DeleteSubKeyTree removes MMC together with all its subkeys and values. False makes an
        ' absent MMC key a no-op instead of an error.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft", True).DeleteSubKeyTree("MMC", False)
        Balloon()
    End Sub

#End Region

#Region " Windows Search "
    Public Sub ResetWindowsSearch_Click(sender As Object, e As EventArgs) Handles ResetWindowsSearch.Click
        Try
            ' /Y answers yes to stopping dependent services, so net stop does not wait for input
            ' in the hidden window. The stop is waited on before the service keys are changed.
            Shell("net stop WSearch /Y", vbHide, True)
            ' Start with Automatic trigger
            ' HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\WSearch
            ' Value Start - 2
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\WSearch", True).SetValue("Start", &H2, RegistryValueKind.DWord)
            ' But not really tell the Registry entry. Else Windows Search  Repopulation Process would not start on Start-up.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows Search", True).SetValue("SetupCompletedSuccessfully", &H0, RegistryValueKind.DWord)
            ' This line is reached only if both HKLM writes above succeed, which needs
            ' administrator rights. If either write fails, the Catch shows the error and WSearch
            ' is left stopped.
            Shell("net start WSearch", vbHide, True)
            Balloon()
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

#Region " System Restore "
    Public Sub SystemRestoreHasBeen_Click(sender As Object, e As EventArgs) Handles SystemRestoreHasBeen.Click
        ' Replace DisableConfig
        ' HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows NT\SystemRestore
        ' Replace DisableSR
        ' HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows NT\SystemRestore
        On Error Resume Next
        ' Each line reopens the same policy key. Under On Error Resume Next, the DisableSR removal
        ' below still runs if this one fails.
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows NT", True).CreateSubKey("SystemRestore").DeleteValue("DisableConfig", False)
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows NT", True).CreateSubKey("SystemRestore").DeleteValue("DisableSR", False)
        Balloon()
    End Sub
#End Region

#Region " Plug & Play "
    Public Sub DeviceManagerIsNot_Click(sender As Object, e As EventArgs) Handles DeviceManagerIsNot.Click
        On Error Resume Next
        ' The service start is not waited on, and the Start value below is written straight after
        ' it is launched.
        Shell("net Start PlugPlay", vbHide)
        ' Replace Start with Automatic
        ' HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Services\PlugPlay
        ' Value Start - Automatic = 2, Manual = 3
        My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\PlugPlay", True).SetValue("Start", &H2, RegistryValueKind.DWord)
        Balloon()
    End Sub
#End Region

#Region " Windows Defender (Not used in Windows 10) "
    Public Sub RepairWindowsDefender_Click(sender As Object, e As EventArgs) Handles RepairWindowsDefender.Click
        Try
            ' None of the nine registrations is waited on, so they run at the same time and the
            ' .reg import below can start before they finish.
            Shell("regsvr32 wuaueng.dll", vbHide)
            Shell("regsvr32 wucltui.dll", vbHide)
            Shell("regsvr32 softpub.dll", vbHide)
            Shell("regsvr32 wintrust.dll", vbHide)
            Shell("regsvr32 initpki.dll", vbHide)
            Shell("regsvr32 wups.dll", vbHide)
            Shell("regsvr32 wuweb.dll", vbHide)
            Shell("regsvr32 atl.dll", vbHide)
            Shell("regsvr32 mssip32.dll", vbHide)
            ' The resource text is written beside the executable, overwriting any earlier copy. It
            ' is then opened through its file association for .reg files. If the write fails, for
            ' example because the folder is read-only, the Catch reports it and nothing is
            ' imported.
            IO.File.WriteAllText(Application.StartupPath & "\WinDef.reg", My.Resources.TextFile1)
            Process.Start(Application.StartupPath & "\WinDef.reg")
            Balloon()
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region
#Region "Hibernate"
    Public Sub EnableHibernate_Click(sender As Object, e As EventArgs) Handles EnableHibernate.Click
        On Error Resume Next
        ' powercfg runs in a visible window and is not waited on. The flyout value below is
        ' written whether or not it succeeded.
        Shell("cmd.exe /c powercfg -h on", vbNormalFocus)
        ' CreateSubKey opens or creates FlyoutMenuSettings, then ShowHibernateOption is set to
        ' DWORD 1.
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("FlyoutMenuSettings").SetValue("ShowHibernateOption", &H1, RegistryValueKind.DWord)
        Balloon()
    End Sub
#End Region

#Region " Sticky Notes "
    Public Sub RestoreStickyNotes_Click(sender As Object, e As EventArgs) Handles RestoreStickyNotes.Click
        Try
            ' A single CreateSubKey call with the nested path Applets\StickyNotes creates each
            ' missing level, then PROMPT_ON_DELETE is set to DWORD 1.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Applets\StickyNotes").SetValue("PROMPT_ON_DELETE", &H1, RegistryValueKind.DWord)
            Balloon()
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

#Region " Aero "
    Public Sub AeroNotWorking_Click(sender As Object, e As EventArgs) Handles AeroNotWorking.Click
        On Error Resume Next
        ' WindowArrangementActive is set to DWORD 1. The DeleteValue below uses False, so an
        ' absent DisablePreviewDesktop is not an error.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).SetValue("WindowArrangementActive", &H1, RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).DeleteValue("DisablePreviewDesktop", False)
        Balloon()
    End Sub
#End Region

#Region " Desktop "
    Public Sub FixCorruptedDesktopIcons_Click(sender As Object, e As EventArgs) Handles FixCorruptedDesktopIcons.Click
        Try
            ' Any exception from the cache deletion skips Balloon and lands in the Catch.
            Utils.DeleteThumbnailAndIconCacheFiles()
            Balloon()
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
    Public Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub
#End Region

#Region " Recycle Bin "
    Public Sub ResetRecycleBin_Click(sender As Object, e As EventArgs) Handles ResetRecycleBin.Click
        On Error Resume Next
        ' Only a Yes answer proceeds; No or closing the box leaves the bins untouched and shows no
        ' Balloon.
        If MsgBox("它将删除您的所有回收站项目。 你想继续吗？", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo) = vbYes Then
            For Each drive As System.IO.DriveInfo In My.Computer.FileSystem.Drives
                ' drive.Name already ends in a backslash, so for drive C the command becomes rd /s
                ' /q C:\$RECYCLE.BIN. Every drive is tried, including empty or optical ones, where
                ' rd fails unseen in the hidden window. The calls are not waited on, so Balloon
                ' can appear before the deletions finish.
                Shell("cmd.exe /c rd /s /q " & drive.Name & "$RECYCLE.BIN", vbHide)
            Next
            Balloon()
        End If
    End Sub
#End Region

#Region " PC Reset "
    Public Sub ResetPCSettings_Click(sender As Object, e As EventArgs) Handles ResetPCSettings.Click
        ' No error handler here; a launch failure leaves the click handler. $Env:SystemRoot is
        ' expanded by PowerShell, not VB. The call is waited on, so Balloon runs after the
        ' Settings app has been re-registered.
        Shell("powershell -ExecutionPolicy Unrestricted Add-AppxPackage -DisableDevelopmentMode -Register $Env:SystemRoot\ImmersiveControlPanel\AppxManifest.xml", vbHide, True)
        Balloon()
    End Sub
#End Region

#Region " OneDrive "
    Public Sub DisableOnedrive_Click(sender As Object, e As EventArgs) Handles DisableOnedrive.Click
        On Error Resume Next
        ' Disable
        ' HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows\OneDrive
        ' Value DisableFileSync - Enabled = 1, Disable = 0
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("OneDrive").SetValue("DisableFileSync", &H1, RegistryValueKind.DWord)
        Balloon()
    End Sub
    Public Sub Revert_Click(sender As Object, e As EventArgs) Handles Revert.Click
        On Error Resume Next
        ' Replace DisableFileSync
        ' HKEY_LOCAL_MACHINE\SOFTWARE\Policies\Microsoft\Windows\OneDrive
        ' Value DisableFileSync - Enabled = 1, Disable = 0
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("OneDrive").DeleteValue("DisableFileSync", False)
        Balloon()
    End Sub
#End Region

#Region " CD "
    Public Sub CDDriveOrDVD_Click(sender As Object, e As EventArgs) Handles CDDriveOrDVD.Click
        On Error Resume Next
        ' Both filter values are removed from the device class key named by the GUID. Each line
        ' reopens the key, and the LowerFilters removal still runs if this one fails.
        My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Class\{4D36E965-E325-11CE-BFC1-08002BE10318}", True).DeleteValue("UpperFilters", False)
        My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Class\{4D36E965-E325-11CE-BFC1-08002BE10318}", True).DeleteValue("LowerFilters", False)
        Balloon()
    End Sub
#End Region

#Region " Internet Explorer "
    ''' <summary>
    ''' Only this handler in the file ends without calling Balloon; the reset runs hidden and is not
    ''' waited on.
    ''' </summary>
    Public Sub ResetIE_Click(sender As Object, e As EventArgs) Handles ResetIE.Click
        On Error Resume Next
        ' Reset IE settings
        ' Rundll32.exe inetcpl.cpl,ResetIEtoDefaults
        Shell("rundll32.exe inetcpl.cpl,ResetIEtoDefaults", vbHide)
    End Sub
    Public Sub RuntimeErrors_Click(sender As Object, e As EventArgs) Handles RuntimeErrors.Click
        On Error Resume Next
        ' Display a Notification about every Script error= no
        ' HKEY_CURRENT_USER\Software\Microsoft\Internet Explorer\Main
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Disable Script Debugger", "yes")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("DisableScriptDebuggerIE", "yes")
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Error Dlg Displayed On Every Error", "no")
        Balloon()
    End Sub
    Public Sub OptimizeIE_Click(sender As Object, e As EventArgs) Handles OptimizeIE.Click
        On Error Resume Next
        ' MaxConnectionsPer1_0Server - 10
        ' MaxConnectionsPerServer - 10
        ' HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).SetValue("MaxConnectionsPer1_0Server", 10, RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).SetValue("MaxConnectionsPerServer", 10, RegistryValueKind.DWord)
        Balloon()
    End Sub
#End Region

#Region " Audio "
    Public Sub PlayingAudio_Click(sender As Object, e As EventArgs) Handles PlayingAudio.Click
        Try
            ' The command goes through cmd.exe /c because Shell does not expand %systemroot% and
            ' cmd does. msdt -id opens the troubleshooter with that identifier. The call is not
            ' waited on and shows no Balloon, so the Catch fires only if cmd.exe itself cannot be
            ' started.
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id AudioPlaybackDiagnostic", vbHide)
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
    Public Sub RecordingAudio_Click(sender As Object, e As EventArgs) Handles RecordingAudio.Click
        Try
            ' The same msdt launch as the playback fix, with the recording diagnostic identifier.
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id AudioRecordingDiagnostic", vbHide)
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

#Region " Hardware and Devices "
    Public Sub HardwareAndDevices_Click(sender As Object, e As EventArgs) Handles HardwareAndDevices.Click
        Try
            ' The same hidden cmd.exe and msdt launch, with the device diagnostic identifier.
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id DeviceDiagnostic", vbHide)
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub

#End Region

#Region " Internet and Network "
    Public Sub InternetConnections_Click(sender As Object, e As EventArgs) Handles InternetConnections.Click
        Try
            ' The same launch pattern, opening the web connection network diagnostic.
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id NetworkDiagnosticsWeb", vbHide)
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

#Region " Power "
    Public Sub Power_Click(sender As Object, e As EventArgs) Handles Power.Click
        Try
            ' The same launch pattern, opening the power diagnostic.
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id PowerDiagnostic", vbHide)
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

#Region " Printer "
    Public Sub Printer_Click(sender As Object, e As EventArgs) Handles Printer.Click
        Try
            ' The same launch pattern, opening the printer diagnostic.
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id PrinterDiagnostic", vbHide)
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

#Region " Shared Folders "
    Public Sub SharedFolders_Click(sender As Object, e As EventArgs) Handles SharedFolders.Click
        Try
            ' The same launch pattern, opening the file share network diagnostic.
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id NetworkDiagnosticsFileShare", vbHide)
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

#Region " Homegroup "
    Public Sub Homegroup_Click(sender As Object, e As EventArgs) Handles Homegroup.Click
        Try
            ' The same launch pattern, opening the homegroup diagnostic.
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id HomeGroupDiagnostic", vbHide)
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

#Region " Internet Explorer "
    Public Sub IEPerformance_Click(sender As Object, e As EventArgs) Handles IEPerformance.Click
        Try
            ' The same launch pattern, opening the browsing diagnostic.
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id IEBrowseWebDiagnostic", vbHide)
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
    Public Sub IESafety_Click(sender As Object, e As EventArgs) Handles IESafety.Click
        Try
            ' The same launch pattern, opening the security diagnostic.
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id IESecurityDiagnostic", vbHide)
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

#Region " Windows Media Player "
    Public Sub WMPSettings_Click(sender As Object, e As EventArgs) Handles WMPSettings.Click
        Try
            ' The same launch pattern, opening the player configuration diagnostic.
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id WindowsMediaPlayerConfigurationDiagnostic", vbHide)
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
    Public Sub WMPLibrary_Click(sender As Object, e As EventArgs) Handles WMPLibrary.Click
        Try
            ' The same launch pattern, opening the player library diagnostic. The Catch below
            ' handles only a failed launch, not the diagnostic's outcome.
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id WindowsMediaPlayerLibraryDiagnostic", vbHide)
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

End Class
