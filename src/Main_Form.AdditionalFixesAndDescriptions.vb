' Handles clicks on the main form in two groups: repair actions that change Windows settings, and
' descriptions that explain a repair in a second form. A repair handler launches a system tool
' through Shell, deletes folders or edits registry values, and most then call Balloon. Shell calls
' that pass True as the third argument block until the launched process exits, so later steps see
' its result; the others return at once. Description handlers show the Description form and fill
' its DescriptionText and CauseText boxes with Chinese text naming the cause and the change. A
' BackgroundWorker handler runs CheckForUpdates away from the UI thread.
Imports System.ComponentModel

Partial Public Class Main_Form
    Inherits Form

    Public Sub WMPDVD_Click(sender As Object, e As EventArgs) Handles WMPDVD.Click
        Try
            ' The command goes through cmd.exe so that %systemroot% is expanded before msdt.exe is
            ' looked up, because Shell starts the process directly and does not expand environment
            ' variables itself. With no wait flag, Shell returns as soon as cmd.exe starts, so the
            ' Catch sees only a failure to launch cmd.exe, not a failure inside the
            ' troubleshooter.
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id WindowsMediaPlayerDVDDiagnostic", AppWinStyle.Hide)
        Catch Ex As Exception
            ' The message joins the exception text and stack trace with blank lines and asks the
            ' user to report it; nothing is retried.
            MsgBox(Ex.Message & Environment.NewLine & Environment.NewLine & Ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub

    Public Sub IncomingConnections_Click(sender As Object, e As EventArgs) Handles IncomingConnections.Click
        Try
            ' Same pattern as the DVD handler; only the -id value changes, and it picks which
            ' troubleshooter package msdt opens.
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id NetworkDiagnosticsInbound", AppWinStyle.Hide)
        Catch Ex As Exception
            MsgBox(Ex.Message & Environment.NewLine & Environment.NewLine & Ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub

    Public Sub SystemMaintenence_Click(sender As Object, e As EventArgs) Handles SystemMaintenence.Click
        Try
            ' Also fire-and-forget, so no Balloon follows; the troubleshooter window reports its
            ' own outcome.
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id MaintenanceDiagnostic", AppWinStyle.Hide)
        Catch Ex As Exception
            MsgBox(Ex.Message & Environment.NewLine & Environment.NewLine & Ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub

    Public Sub NetworkAdapter_Click(sender As Object, e As EventArgs) Handles NetworkAdapter.Click
        Try
            Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id NetworkDiagnosticsNetworkAdapter", AppWinStyle.Hide)
        Catch Ex As Exception
            MsgBox(Ex.Message & Environment.NewLine & Environment.NewLine & Ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub

    Public Sub TaskbarJumplist_Click(sender As Object, e As EventArgs) Handles TaskbarJumplist.Click
        Try
            ' The path is built as C:\Users\ plus the current user name, then the roaming Recent
            ' folder. DeleteAllContents removes the folder together with every file and subfolder
            ' in it.
            My.Computer.FileSystem.DeleteDirectory("C:\Users\" & Environment.UserName & "\AppData\Roaming\Microsoft\Windows\Recent\AutomaticDestinations", FileIO.DeleteDirectoryOption.DeleteAllContents)
            ' If the first folder is missing, DeleteDirectory throws, so this second delete and
            ' Balloon are skipped and the Catch shows the error instead.
            My.Computer.FileSystem.DeleteDirectory("C:\Users\" & Environment.UserName & "\AppData\Roaming\Microsoft\Windows\Recent\CustomDestinations", FileIO.DeleteDirectoryOption.DeleteAllContents)
            ' Reached only when both deletions succeed.
            Balloon()
        Catch Ex As Exception
            MsgBox(Ex.Message & Environment.NewLine & Environment.NewLine & Ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 MivaRen 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub

    Public Sub ActionCenterAnd_Click(sender As Object, e As EventArgs) Handles ActionCenterAnd.Click
        ' On Error Resume Next lets each later step run even if an earlier one raises, for example
        ' when a program cannot be started. Balloon therefore runs even after a failed step.
        On Error Resume Next
        ' Every call here passes True to wait, so both services are stopped before the repository
        ' folder is removed, and the restarts begin only after the removal has finished.
        Shell("net stop winmgmt", AppWinStyle.Hide, True)
        Shell("net stop wscsvc", AppWinStyle.Hide, True)
        ' Rd is a cmd built-in and %windir% needs expanding, so this step alone goes through
        ' cmd.exe. /s removes the whole tree and /q suppresses the confirmation prompt. The
        ' doubled quotes keep the path as one argument.
        Shell("cmd.exe /c Rd /s /q ""%windir%\System32\wbem\Repository""", AppWinStyle.Hide, True)
        ' Services are started again in the reverse of the order they were stopped.
        Shell("net start wscsvc", AppWinStyle.Hide, True)
        Shell("net start winmgmt", AppWinStyle.Hide, True)
        Balloon()
    End Sub

    Public Sub ClassNotRegistred_Click(sender As Object, e As EventArgs) Handles ClassNotRegistred.Click
        ' There is no wait flag, so Balloon runs while regsvr32 may still be working. /s
        ' suppresses regsvr32's own result dialog.
        Shell("Regsvr32 /s ExplorerFrame.dll", AppWinStyle.NormalFocus)
        Balloon()
    End Sub

    Public Sub balloontips_Click(sender As Object, e As EventArgs) Handles balloontips.Click
        On Error Resume Next
        ' The key is opened for writing. DeleteValue with False does nothing when the value is
        ' absent. If the key itself is missing, OpenSubKey returns Nothing, the chained call
        ' raises, and On Error Resume Next moves on to Balloon.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True).DeleteValue("TaskbarNoNotification", False)
        Balloon()
    End Sub

    Public Sub WindowsScriptHost_Click(sender As Object, e As EventArgs) Handles WindowsScriptHost.Click
        On Error Resume Next
        ' CreateSubKey opens each level if it exists or creates it, so only the SOFTWARE\Microsoft
        ' open can yield Nothing. Writing under LocalMachine needs administrator rights; a refusal
        ' is skipped by On Error Resume Next.
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft", True).CreateSubKey("Windows Script Host").CreateSubKey("Settings").DeleteValue("Enabled", False)
        Balloon()
    End Sub

    Public Sub officedocsdonotopen_Click(sender As Object, e As EventArgs) Handles officedocsdonotopen.Click
        On Error Resume Next
        ' Both Office folders get the same grant. icacls reads the leading asterisk as a SID
        ' rather than an account name, and (OI)(CI) makes the read-and-execute right inherit to
        ' files and subfolders. Neither call waits, so they may still be running when Balloon
        ' appears.
        Shell("cmd.exe /c icacls ""%programfiles%\Microsoft Office 15"" /grant *S-1-15-2-1:(OI)(CI)RX", AppWinStyle.Hide)
        Shell("cmd.exe /c icacls ""%programfiles%\Microsoft Office"" /grant *S-1-15-2-1:(OI)(CI)RX", AppWinStyle.Hide)
        Balloon()
    End Sub

    Public Sub recoveryimagecant_Click(sender As Object, e As EventArgs) Handles recoveryimagecant.Click
        On Error Resume Next
        ' SetValue with an Integer writes a DWORD; 2 is the automatic start type in the services
        ' registry scheme. net start then starts the service right away instead of waiting for the
        ' next boot, again without waiting for the result.
        My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\VSS", True).SetValue("Start", 2)
        Shell("net start vss", AppWinStyle.Hide)
        Balloon()
    End Sub

    Public Sub showhiddenfiles_Click(sender As Object, e As EventArgs) Handles showhiddenfiles.Click
        On Error Resume Next
        ' Writes DWORD 1 to CheckedValue under HKLM. A missing key or denied write is skipped, and
        ' Balloon still runs.
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Advanced\Folder\Hidden\SHOWALL", True).SetValue("CheckedValue", 1)
        Balloon()
    End Sub

    Public Sub internetoptionsmissing_Click(sender As Object, e As EventArgs) Handles internetoptionsmissing.Click
        ' /n skips the normal registration entry point and /i calls the install entry point
        ' instead. The call waits, so Balloon appears only after regsvr32 exits.
        Shell("cmd.exe /c regsvr32 /n /i /s inetcpl.cpl", AppWinStyle.NormalFocus, True)
        Balloon()
    End Sub

    Public Sub wmp_Click(sender As Object, e As EventArgs) Handles wmp.Click
        ' The two script engines are registered one after the other, each call waiting for the
        ' previous one to exit.
        Shell("regsvr32 /s jscript.dll", AppWinStyle.Hide, True)
        Shell("regsvr32 /s vbscript.dll", AppWinStyle.Hide, True)
        Balloon()
    End Sub

    Public Sub winsock_Click(sender As Object, e As EventArgs) Handles winsock.Click
        ' Waits for netsh to finish, and the visible window lets the user read its output before
        ' Balloon.
        Shell("netsh winsock reset", AppWinStyle.NormalFocus, True)
        Balloon()
    End Sub

    Public Sub ResetWindowsSecurity_Click(sender As Object, e As EventArgs) Handles ResetWindowsSecurity.Click
        ' cmd.exe is needed to expand %windir% for the default template path. /db is given a bare
        ' file name, so secedit creates or opens it relative to the working directory of cmd.exe.
        Shell("cmd.exe /c secedit /configure /cfg %windir%\inf\defltbase.inf /db defltbase.sdb /verbose", AppWinStyle.NormalFocus, True)
        Balloon()
    End Sub

    Public Sub BackgroundWorker2_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        ' DoWork runs on a thread-pool thread once BackgroundWorker2 is started, so the form stays
        ' responsive while CheckForUpdates runs.
        CheckForUpdates()
    End Sub

    Public Sub SELREFEN_Logo_Click_1(sender As Object, e As EventArgs) Handles SELREFEN_Logo.Click
        ' Process.Start receives an address rather than a program path, so opening it depends on
        ' the shell handler for web addresses.
        Process.Start("Http://www.mivaren.com")
    End Sub

    Public Sub dism_Click(sender As Object, e As EventArgs) Handles dism.Click
        ' MsgBox is modal, so the DISM window appears only after the user closes this notice.
        MsgBox("此过程已启动，现在将显示一个 CMD 窗口。", MsgBoxStyle.Information)
        ' /k keeps the console open after DISM ends so its result stays readable. There is no wait
        ' flag, so the handler returns while DISM is still running.
        Shell("cmd.exe /k Dism /Online /Cleanup-Image /RestoreHealth", AppWinStyle.NormalFocus)
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this runs only if it is attached with AddHandler.
    ''' </summary>
    Public Sub Button1_Click(sender As Object, e As EventArgs)
        Scan.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Every description handler has this shape: show the form's default instance, then
        ' overwrite its two text boxes, so the most recent click decides what is shown. No repair
        ' runs from these handlers.
        Description.Show()
        Description.DescriptionText.Text = "此修复将恢复桌面上被某些程序或病毒删除的回收站图标。 它将进行一些注册表更改。"
        ' CauseText gives the exact value or command, and Environment.NewLine puts the registry
        ' location on its own line.
        Description.CauseText.Text = "删除值：{645FF040-5081-101B-9F08-00AA002F954E}" & Environment.NewLine & "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Policies\NonEnum"
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Description.Show()
        Description.DescriptionText.Text = "此错误可能是由于 Windows 错误报告问题造成的。 修复 1 将启动 Windows 内存诊断，修复 2 将修改注册表并禁用 WerSvc 服务。"
        ' VB accepts the curly quote characters as string quotes, so each doubled pair inside the
        ' literal is an escape that yields one quote mark in the text rather than ending the
        ' string.
        Description.CauseText.Text = "修复 1：启动““Windows 内存诊断””。" & Environment.NewLine & "修复 2：将““Start””值设置为 4：HKEY_LOCAL_MACHINE\System\CurrentControlSet\Services\WerSvc."
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Description.Show()
        Description.DescriptionText.Text = "文件资源管理器选项可能在控制面板中不可用，或者您可能已收到该选项已被管理员禁用的消息。"
        ' The literal ends with three curly quotes: one escaped pair, then the quote that closes
        ' the string.
        Description.CauseText.Text = "从““HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\Explorer””中删除值““DisallowCpl””和““NoFolderOptions”””
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Description.Show()
        Description.DescriptionText.Text = "如果回收站为空或有一项或多项，则其图标会根据情况发生变化。 如果为空，其图标将显示空框。 如果它有任意数量的项目，其图标会有所不同。 如果未观察到此行为，此修复将为您提供帮助。"
        Description.CauseText.Text = "转到 HKCU\Software\Microsoft\Windows\CurrentVersion\Explorer\CLSID\{645FF040-5081-101B-9F08-00AA002F954E}\DefaultIcon" & Environment.NewLine & "设置 (Default) 到 C:\Windows\System32\imageres.dll,-54" & Environment.NewLine & "设置 empty 到 C:\Windows\System32\imageres.dll,-55" & Environment.NewLine & "设置 full 到 C:\Windows\System32\imageres.dll,-54"
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Description.Show()
        Description.DescriptionText.Text = "此修复程序将在以下情况下为您提供帮助： 每当您启动计算机时，除了壁纸之外什么也看不到。 任务栏和其他 Windows 组件不可见。"
        Description.CauseText.Text = "将值““Shell””设置为““explorer.exe””：HKLM\Software\Microsoft\Windows NT\CurrentVersion\Winlogon"
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Description.Show()
        Description.DescriptionText.Text = "在文件资源管理器中，不显示图像的缩略图，而是显示预定义的徽标。"
        Description.CauseText.Text = "将““Icons Only””值设置为 0：HKCU\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced"
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Description.Show()
        Description.DescriptionText.Text = "这将解决所有与回收站相关的问题。 但是，所有已删除的项目也将从回收站中删除。"
        ' The $ in the path is plain text; the literal has no leading $, so no interpolation
        ' happens.
        Description.CauseText.Text = "运行以下 CMD 命令：" & Environment.NewLine & "rd /s /q C:\$RECYCLE.BIN" & Environment.NewLine & Environment.NewLine & "其中 C:\ 是驱动器号。 FixWin 对每个驱动器执行此命令。"
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Description.Show()
        Description.DescriptionText.Text = "插入 CD/DVD 但无法识别？ 您可以尝试使用此修复程序，之后 Windows 以及第 3 方程序也将识别它们。"
        Description.CauseText.Text = "从以下位置删除值““UpperFilters””和““LowerFilters””：" & Environment.NewLine & Environment.NewLine & "HKLM\SYSTEM\CurrentControlSet\Control\Class\{4D36E965-E325-11CE-BFC1-08002BE10318}"
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Description.Show()
        Description.DescriptionText.Text = "当缓存增加或与 Windows 的集成中断时，通常会出现此类错误。"
        Description.CauseText.Text = "使用 CMD 命令重新注册 ExplorerFrame.dll：" & Environment.NewLine & Environment.NewLine & "Regsvr32 /s ExplorerFrame.dll"
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Description.Show()
        Description.DescriptionText.Text = "如果““文件夹选项””中没有显示/隐藏隐藏文件、文件夹的选项，则可能有人搞乱了 Windows 注册表。"
        Description.CauseText.Text = "将值 'CheckedValue' 设置为 1：" & Environment.NewLine & Environment.NewLine & "HKLM\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Advanced\Folder\Hidden\SHOWALL"
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Description.Show()
        Description.DescriptionText.Text = "想要在窗口中打开新选项卡或像在 Internet Explorer 中一样使用上下文菜单保存链接，但它无法打开？ 此修复将为您提供帮助。"
        Description.CauseText.Text = "从以下位置删除值““NoBrowserContextMenu””：" & Environment.NewLine & Environment.NewLine & "HKLM\SOFTWARE\Policies\Microsoft\Internet Explorer\Restrictions"
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Description.Show()
        Description.DescriptionText.Text = "如果您在连接互联网时遇到问题，请尝试重置互联网协议。 此修复将执行 cmd 命令，该命令将修改注册表以重置 TCP/IP。"
        Description.CauseText.Text = "运行以下 CMD 命令：" & Environment.NewLine & Environment.NewLine & "netsh int ip reset"
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Description.Show()
        Description.DescriptionText.Text = "DNS 缓存存储包含最近访问的页面的网络服务器的 IP 地址。 如果 Web 服务器的位置在 DNS 缓存中的条目之前发生更改，您将无法访问该站点。 因此，此修复将通过清除缓存来帮助您。"
        ' space is not defined in this file. It joins the lead-in to ipconfig /flushdns, while
        ' NewLine puts net stop dnscache and net start dnscache on lines of their own.
        Description.CauseText.Text = "运行以下 CMD 命令：" & space & "ipconfig /flushdns" & Environment.NewLine & "net stop dnscache" & Environment.NewLine & "net start dnscache"
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Description.Show()
        Description.DescriptionText.Text = "Windows Update 显示已安装和失败的更新的历史记录。 如果列表对您来说太长并且您想清除它，此修复将为您提供帮助。"
        ' Each command gets its own line and the steps are numbered, so the stop, delete and start
        ' order reads the same as the repair.
        Description.CauseText.Text = "1. 运行以下 CMD 命令：" & Environment.NewLine & "net stop wuauserv" & Environment.NewLine & "net stop AeLookupSvc" & Environment.NewLine & "2. 删除文件C:\Windows\SoftwareDistribution\DataStore\Logs\edb.log" & Environment.NewLine & "3. 运行以下命令：" & Environment.NewLine & "net start wuauserv" & Environment.NewLine & "net start AeLookupSvc"
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Description.Show()
        Description.DescriptionText.Text = "如果您更改了 Windows 防火墙的某些设置和配置并遇到一些问题，您可以尝试重置它们。 此修复程序将允许您这样做。"
        Description.CauseText.Text = "运行 CMD 命令：netsh advfirewall 重置。"
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Description.Show()
        Description.DescriptionText.Text = "如果您更改了 Internet Explorer 的某些设置和配置并遇到一些问题，您可以尝试重置它们。 此修复程序将允许您这样做。"
        Description.CauseText.Text = "运行 CMD 命令：rundll32.exe inetcpl.cpl，ResetIEtoDefaults。"
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Description.Show()
        Description.DescriptionText.Text = "运行时错误是阻止 Internet Explorer 正常工作的问题。 如果网站使用与网络浏览器不兼容的 HTML 代码，则可能会导致这些错误。"
        ' Doubled ASCII quotes inside a literal yield one quote, so """Disable Script Debugger"" 到
        ' ""yes""" displays "Disable Script Debugger" 到 "yes".
        Description.CauseText.Text = "导航到““HKCU\Software\Microsoft\Internet Explorer\Main””并设置值：" & space & """Disable Script Debugger"" 到 ""yes""" & Environment.NewLine & """DisableScriptDebuggerIE"" 到 ""yes""" & Environment.NewLine & """Error Dlg Displayed On Every Error"" 到 ""no"""
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Description.Show()
        Description.DescriptionText.Text = "默认情况下，Internet Explorer 限制一次下载数量。 此修复将通过增加编号来加快 IE 的速度。 一次下载次数。"
        ' Both connection limits are listed with the same target of 10, the second after a
        ' NewLine.
        Description.CauseText.Text = "导航到““HKCU\Software\Microsoft\Windows\CurrentVersion\Internet Settings””并设置值：" & space & "MaxConnectionsPer1_0Server 到 10" & Environment.NewLine & "MaxConnectionsPerServer 到  10"
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Description.Show()
        Description.DescriptionText.Text = "Internet 选项使您能够调整 Internet Explorer 的安全级别、主页、连接和各种其他设置。 如果您发现启动 Internet 选项的选项丢失，此修复将为您提供帮助。"
        Description.CauseText.Text = "运行 CMD 命令：regsvr32 /n /i /s inetcpl.cpl"
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Description.Show()
        Description.DescriptionText.Text = "Winsock 是一项技术规范，定义了 Windows 网络软件应如何访问网络服务，尤其是 TCP/IP。 Windows 附带了一个 DLL，它实现 API 并协调 Windows 程序和 TCP/IP 连接。 但有时它会被损坏。 因此，您可能无法连接到互联网。 此修复将对您有所帮助！"
        Description.CauseText.Text = "运行以下 CMD 命令：netsh Winsock Reset"
    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        Description.Show()
        Description.DescriptionText.Text = "如果您尝试从 Windows 应用商店下载某些应用程序，但它无法启动或者您遇到任何其他问题，此修复将通过重置缓存来帮助您。"
        Description.CauseText.Text = "运行以下命令：" & space & "WSReset.exe"
    End Sub

    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        Description.Show()
        Description.DescriptionText.Text = "在从 Windows 应用商店安装应用程序的过程中，您可能会遇到此错误，代码为：““0x8024001e””。"
        ' The three numbered steps are joined with space instead of NewLine, so where they break
        ' depends on that value and on how the text box wraps.
        Description.CauseText.Text = "1、运行 CMD 命令：net stop wuauserv" & space & "2、将目录““C:\Windows\SoftwareDistribution””重命名为““SoftwareDistribution.bck””。" & space & "3、运行CMD命令：net start wuauserv"
    End Sub

    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click
        Description.Show()
        Description.DescriptionText.Text = "当开始从 Windows 应用商店下载时，如果您收到错误消息““发生了一些情况，您的购买无法完成””，此修复程序适合您！"
        ' The doubled ASCII quotes show the PowerShell path in quotes. $($_.InstallLocation) is
        ' literal text for the user and is not evaluated by VB.
        Description.CauseText.Text = "运行以下 PowerShell 命令：" & space & "Get-AppXPackage | Foreach {Add-AppxPackage -DisableDevelopmentMode -Register ""$($_.InstallLocation)\AppXManifest.xml""}"
    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        Description.Show()
        Description.DescriptionText.Text = "组件存储是Windows的一个功能，它存储所有的系统文件。 当操作系统更新时，此功能可能会损坏。 为了修复组件存储，使用 DISM。"
        Description.CauseText.Text = "运行 CMD 命令：" & space & "Dism /Online /Cleanup-Image /RestoreHealth"
    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        Description.Show()
        Description.DescriptionText.Text = "如果““设置””应用程序未打开，则该应用程序已损坏。 此修复将重新安装它，因此您将能够再次打开““设置””。"
        Description.CauseText.Text = "运行以下 PowerShell 命令：" & space & "-ExecutionPolicy Unrestricted Add-AppxPackage -DisableDevelopmentMode -Register $Env:SystemRoot\ImmersiveControlPanel\AppxManifest.xml"
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        Description.Show()
        Description.DescriptionText.Text = "默认情况下，在 Windows 11 中，OneDrive 处于启用状态。 它可能会不时同步您的相机胶卷（如果启用设置），并且可能会消耗数据和电量。"
        Description.CauseText.Text = "将注册表值““DisableFileSync””设置为 1：HKLM\SOFTWARE\Policies\Microsoft\Windows\OneDrive"
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        Description.Show()
        Description.DescriptionText.Text = "在 Windows 11 中，由于系统文件损坏，开始菜单可能无法打开。 如果您在开始菜单中遇到此类问题，此修复将为您提供帮助。"
        ' Same command text as Button47, shown under a different description.
        Description.CauseText.Text = "运行以下 PowerShell 命令：" & space & "Get-AppXPackage | Foreach {Add-AppxPackage -DisableDevelopmentMode -Register ""$($_.InstallLocation)\AppXManifest.xml""}"
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        Description.Show()
        Description.DescriptionText.Text = "如果您在启动任务管理器时收到消息称任务管理器已被管理员禁用，则此修复将为您提供帮助。"
        Description.CauseText.Text = "删除值““DisableTaskMgr””：HKCU\Software\Microsoft\Windows\CurrentVersion\Policies\System。"
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        Description.Show()
        Description.DescriptionText.Text = "如果您在启动命令提示符时收到消息称它已被管理员禁用，则此修复将为您提供帮助。"
        Description.CauseText.Text = "删除值““DisableCMD””：HKCU\Software\Microsoft\Windows\System。"
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        Description.Show()
        Description.DescriptionText.Text = "如果您在启动注册表编辑器时收到消息说注册表编辑器已被管理员禁用，则此修复将为您提供帮助。"
        Description.CauseText.Text = "删除值““DisableRegistryTools””：HKCU\Software\Microsoft\Windows\CurrentVersion\Policies\System。"
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        Description.Show()
        Description.DescriptionText.Text = "如果您在启动 MMC 管理单元时收到消息称 MMC 管理单元已被管理员禁用，则此修复将为您提供帮助。"
        ' Unlike the neighbouring handlers, this text names a whole key to delete rather than a
        ' single value.
        Description.CauseText.Text = "删除键““MMC””：HKCU\Software\Policies\Microsoft。"
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        Description.Show()
        Description.DescriptionText.Text = "如果搜索未初始化或需要一些时间或任何设置已更改，此修复会将 Windows 搜索恢复为默认设置。"
        ' Steps 1 and 3 are followed by NewLine, but step 2 is followed by space, so step 3 may
        ' share a line with step 2.
        Description.CauseText.Text = "1. 运行以下 CMD 命令：net stop WSearch /Y" & Environment.NewLine & "2. 将值““Start””设置为““2””：HKLM\SYSTEM\CurrentControlSet\Services\WSearch" & space & "3. 将值““SetupCompletedSuccessively””设置为““0””：HKLM\SOFTWARE\Microsoft\Windows Search" & Environment.NewLine & "4. 运行以下 CMD 命令：net start WSearch"
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        Description.Show()
        Description.DescriptionText.Text = "如果您在启动系统还原时收到消息称系统还原已被管理员禁用，则此修复将为您提供帮助。"
        Description.CauseText.Text = "删除值““DisableConfig””和““DisableSR””：HKLM\SOFTWARE\Policies\Microsoft\Windows NT\SystemRestore"
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        Description.Show()
        Description.DescriptionText.Text = "将任何新硬件设备连接到您的计算机，但设备管理器没有显示它？ 即插即用 Windows 服务可能存在一些问题。 这个修复可能会对您有所帮助！"
        ' The two steps are joined with space, and the cause text is the last thing this form
        ' receives for this button.
        Description.CauseText.Text = "1. 运行以下 CMD 命令：net Start PlugPlay" & space & "2. 将值““Start””设置为 2：HKLM\SYSTEM\CurrentControlSet\Services\PlugPlay"
    End Sub
End Class
