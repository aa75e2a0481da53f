' Event handlers for the main form's troubleshooting pages, in four kinds. Description buttons
' open the shared Description form and fill its two text boxes with the problem and the steps a
' fix takes. Fix buttons change the registry or run console commands through Shell or RunInCMD,
' and many of them then call Balloon. Guide buttons and links open web pages with Process.Start,
' and quick-fix buttons call another handler of the form directly so both run the same code.
' GetWmiValue reads one WMI property, and BackgroundWorker3_DoWork uses it to fill the hardware
' labels on the UI thread.
Imports System.ComponentModel
Imports System.Runtime.InteropServices.ComTypes
Imports System.Security.Cryptography
Imports System.Security.Principal
Imports Microsoft.Win32
Imports System.Media
Imports System.Drawing.Imaging
Imports System.Management

Partial Public Class Main_Form
    Inherits Form

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click

        ' Description is a shared help form. Each description handler shows it, then overwrites
        ' DescriptionText with the problem and CauseText with the steps the matching fix takes, so
        ' the button clicked last decides what it displays. The text is only shown; nothing here
        ' executes the commands it lists.
        Description.Show()
        Description.DescriptionText.Text = "此修复将重置 Windows Defender（Windows 默认防病毒软件）的设置。"
        Description.CauseText.Text = "1. regsvr32 wuaueng.dll 2. regsvr32 wucltui.dll 3. regsvr32 softpub.dll 4. regsvr32 wintrust.dll 5. regsvr32 initpki.dll 6. regsvr32 wups.dll 7. regsvr32 wuweb.dll 8. regsvr32 atl.dll 9. regsvr32 mssip32.dll " + space + "然后它设置一些注册表项。"

    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click

        Description.Show()
        Description.DescriptionText.Text = "有时 Windows 可能无法检测到当前已安装的防病毒软件。 这是因为卸载以前的防病毒软件后，会留下一些痕迹。 由于它们，Windows 可能无法识别当前安装的防病毒软件。"
        Description.CauseText.Text = "1. net stop winmgmt" + Environment.NewLine + "2. net stop wscsvc" + Environment.NewLine + "3. Rd /s /q ""%windir%\System32\wbem\Repository""" + Environment.NewLine + "4. net start wscsvc" + Environment.NewLine + "5. net start winmgmt"

    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click

        Description.Show()
        Description.DescriptionText.Text = "此修复会将您的 Windows 安全设置完全重置为默认值。"
        Description.CauseText.Text = "运行命令：secedit /configure /cfg %windir%\inf\defltbase.inf /db defltbase.sdb /verbose"


    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click

        Description.Show()
        Description.DescriptionText.Text = "在""关机""、""重新启动""、""睡眠""选项列表中，如果缺少""休眠""，此修复可能会对您有所帮助。"
        Description.CauseText.Text = "1. 运行 CMD 命令：powercfg -h on" + Environment.NewLine + "2. 将值""ShowHibernateOption""设置为 1：HKLM\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\FlyoutMenuSettings"

    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click

        Description.Show()
        Description.DescriptionText.Text = "用过便利贴吗？ 当您单击""关闭""按钮时，您会收到确认消息。 如果您选中一个复选框，不再提示您，但现在想要返回确认对话框，则此修复适合您。"
        Description.CauseText.Text = "将值""PROMPT_ON_DELETE""设置为 1：HKCU\Software\Microsoft\Windows\CurrentVersion\Applets\StickyNotes"

    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click

        Description.Show()
        Description.DescriptionText.Text = "可以在注册表中进行一些修改来禁用它们。"
        Description.CauseText.Text = "1. 将""WindowArrangementActive""值设置为 1：HKCU\Control Panel\Desktop" + Environment.NewLine + "2. 删除值""DisablePreviewDesktop""：HKCU\Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced"

    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click

        Description.Show()
        Description.DescriptionText.Text = "如果某些桌面图标是空白页面图标而不是应显示的内容，则它们可能已损坏。 立即重建它们！"
        Description.CauseText.Text = "删除文件""C:\Users\<用户名>\AppData\Local\IconCache.db""。"

    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click

        Description.Show()
        Description.DescriptionText.Text = "如果任务栏跳转列表未显示或未存储""最近""列表，您应该立即采取行动！"
        Description.CauseText.Text = "从""C:\Users\<用户名>\AppData\Roaming\Microsoft\Windows\Recent""中删除文件夹""AutomaticDestinations""和""CustomDestinations"""

    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click

        Description.Show()
        Description.DescriptionText.Text = "通知是一些小消息，例如""您的防病毒定义已过时""或""新的 Windows 更新可用...""。 如果您已禁用它们，此修复将为您启用它们。"
        Description.CauseText.Text = "删除值""TaskbarNoNotification""：HKCU\Software\Microsoft\Windows\CurrentVersion\Policies\Explorer"

    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click

        Description.Show()
        Description.DescriptionText.Text = "Windows 脚本宿主负责运行扩展名为 .bat 的批处理文件。 如果您在运行批处理文件时收到错误消息，请使用此修复程序。"
        Description.CauseText.Text = "删除值""启用""：HKLM\SOFTWARE\Microsoft\Windows Script Host\Settings"

    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click

        Description.Show()
        Description.DescriptionText.Text = "Office 文档在打开时可能会出现错误，例如：" + space + "- Word 尝试打开文件时遇到错误" + Environment.NewLine + "- 此 Excel 文件已损坏且无法打开"
        Description.CauseText.Text = "运行以下命令：" + space + "icacls ""%programfiles%\Microsoft Office 15"" /grant *S-1-15-2-1:(OI)(CI)RX"

    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click

        Description.Show()
        Description.DescriptionText.Text = "如果您在创建系统映像时遇到此错误，则卷影复制服务可能存在问题。 这个修复来拯救！"
        Description.CauseText.Text = "1. 将值""Start""设置为""2""：HKLM\SYSTEM\CurrentControlSet\Services\VSS。" + space + "2. 运行以下 CMD 命令：net start vss。"

    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click

        Description.Show()
        Description.DescriptionText.Text = "Windows Media Player 可能存在 DLL 问题。 立即重新注册！"
        Description.CauseText.Text = "1. 运行以下 CMD 命令：regsvr32 /s jscript.dll。" + space + "2. 运行以下 CMD 命令：regsvr32 /s vbscript.dll。"

    End Sub

    '-------------------------------------------------------------------------------------------------------

    Private Sub SearchTroubleshoo_Click(sender As Object, e As EventArgs) Handles SearchTroubleshoo.Click


        ' msdt.exe -id starts the named built-in troubleshooter package, and cmd.exe /c is used so
        ' %systemroot% is expanded. The cmd window is hidden while the troubleshooter shows its
        ' own window, and Shell returns at once without waiting.
        Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id SearchDiagnostic", AppWinStyle.Hide)

    End Sub

    Private Sub WinUpdTro_Click(sender As Object, e As EventArgs) Handles WinUpdTro.Click


        ' Same pattern as the search troubleshooter, using the Windows Update diagnostic package.
        Shell("cmd.exe /c %systemroot%\system32\msdt.exe -id WindowsUpdateDiagnostic", AppWinStyle.Hide)

    End Sub

    Private Sub WerMgrorWerFault2_Click(sender As Object, e As EventArgs) Handles WerMgrorWerFault2.Click

        ' With On Error Resume Next, a failure to open or write the key is skipped and Balloon
        ' still runs, so the balloon appears whether or not the value changed.
        On Error Resume Next

        ' OpenSubKey with True opens the service key for writing. A Start value of 4 marks a
        ' Windows service as disabled (2 is automatic, 3 is manual). The key is under HKLM, so the
        ' write needs administrator rights.
        My.Computer.Registry.LocalMachine.OpenSubKey("System\CurrentControlSet\Services\WerSvc", True).SetValue("Start", 4)


        Balloon()
    End Sub


    Private Sub Wifidoesntwork_Click(sender As Object, e As EventArgs) Handles Wifidoesntwork.Click
        On Error Resume Next

        ' reg delete /va removes every value under that CLSID key and /f skips the prompt, while
        ' netcfg -v -u uninstalls the network component dni_dne with verbose output. Neither Shell
        ' call waits, so both commands and Balloon can overlap. These are the same two commands
        ' Button52 describes.
        Shell("cmd.exe /c reg delete HKCR\CLSID\{988248f3-a1ad-49bf-9170-676cbbc36ba3} /va /f")
        Shell("cmd.exe /c netcfg -v -u dni_dne")


        Balloon()
    End Sub
    Private Sub WinUpdatesStuck_Click(sender As Object, e As EventArgs) Handles WinUpdatesStuck.Click
        On Error Resume Next

        ' The omitted window style falls back to Shell's default of minimized with focus, and True
        ' waits for net to finish. Both services are stopped and waited for before the folder is
        ' touched.
        Shell("net stop wuauserv",,true)

        Shell("net stop bits",,true)


        ' For example, with Windows in C:\Windows this gives C:\Windows\SoftwareDistribution.
        Dim FolderName as String = Environment.GetFolderPath(Environment.SpecialFolder.Windows) + "\SoftwareDistribution"

        ' The doubled quotes keep a path with spaces as one argument for takeown and icacls. &&
        ' runs icacls only if takeown succeeded. Taking ownership and granting administrators full
        ' control is what lets DeleteDirectory remove the folder.
        Shell("cmd.exe /c takeown /f """ + FolderName + """ &&icacls """ + FolderName + """ /grant administrators:F", , True)

        ' DeleteAllContents removes the folder with everything in it. If this throws, On Error
        ' Resume Next moves on, so the services are restarted either way.
        My.Computer.FileSystem.DeleteDirectory(FolderName, FileIO.DeleteDirectoryOption.DeleteAllContents)

        ' Each start is waited for, so Balloon appears only after both services have been asked to
        ' run again.
        Shell("net start wuauserv",,true)

        Shell("net start bits",,true)

        Balloon()
    End Sub
    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked

        ' Process.Start with a web address hands it to the shell, which opens it in the default
        ' browser. Every link and guide button below works the same way with a different page.
        Process.Start("http://www.pchelpguides.example/windows-10-mail-calendar-freezes-windows-10")
    End Sub
    Private Sub LinkLabel7_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked

        Process.Start("http://www.pchelpguides.example/windows-10-settings-app-does-not-launch")

    End Sub
    Private Sub LinkLabel8_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked

        Process.Start("http://www.pchelpguides.example/windows-10-printer-problems-troubleshooter")

    End Sub
    Private Sub LinkLabel9_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked

        Process.Start("http://www.pchelpguides.example/windows-store-apps-troubleshooter-for-windows-10")

    End Sub

    Private Sub LinkLabel10_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        ' An empty clock speed fails to convert; that label then keeps its text.
        On Error Resume Next

        Dim wmi As New EvaluationKind

        ' CurrentClockSpeed is in MHz, and the returned string is converted to a number for the
        ' division. For example, "3400" / 1000 = 3.4, shown as "3.4 GHz".
        processor_Currentclockspeed.Text = wmi.GetWmiValue("Win32_Processor", "CurrentClockSpeed") / 1000 & " GHz"

        ' Free physical memory in bytes, rounded to whole MB: 6442450944 / 1048576 = 6144 MB.
        memory_availableRAM.Text = Math.Round(My.Computer.Info.AvailablePhysicalMemory / 1048576, 0) & " MB"
    End Sub

    Private Sub CommandLink1_Click(sender As Object, e As EventArgs) Handles CommandLink1.Click

        ' /k keeps the console open after DISM ends so its result stays readable. Shell is not
        ' told to wait, so the form stays responsive while the repair runs.
        Shell("cmd.exe /k Dism /Online /Cleanup-Image /RestoreHealth", AppWinStyle.NormalFocus)


    End Sub

    '-----------------------------------
    Public Sub Info()

    End Sub
    ''' <summary>
    ''' Returns the named property from the first instance of wmiClass whose value converts to a
    ''' non-empty string. The class name is joined straight into a WQL query, so it must be a plain
    ''' class name. Example: with two Win32_PhysicalMemory modules reporting 3200 and 2666, Speed
    ''' gives "3200".
    ''' </summary>
    Public Function GetWmiValue(wmiClass As String, propertyName As String) As String


        ' Starting from an empty string means a class with no instances, or a property that is
        ' empty on every instance, returns "".
        Dim value As String = ""

        Try


            ' The Using block disposes both the searcher and the collection it returns, even when
            ' the loop exits early.
            Using searcher As New ManagementObjectSearcher("SELECT * FROM " & wmiClass), results As ManagementObjectCollection = searcher.Get

                For Each obj In results
                    ' Each management object is disposed as soon as its property has been read.
                    Using obj

                        ' Convert.ToString turns a null property into an empty string, so a
                        ' missing value counts as empty rather than failing. Numbers come back in
                        ' string form, e.g. 8 becomes "8".
                        value = Convert.ToString(obj.GetPropertyValue(propertyName))

                        If (Not String.IsNullOrEmpty(value)) Then
                            ' Stops at the first non-empty value, so later instances (other
                            ' processors, modules or monitors) are never read.
                            Exit For
                        End If
                    End Using
                Next
            End Using


        Catch excpt As ManagementException

            ' WMI errors, such as an unknown class or property name, are shown in a message box
            ' and the method then returns the empty string. Exceptions of other types are not
            ' caught here.
            MessageBox.Show(excpt.Message)

        End Try

        Return value

    End Function

    Private Sub BackgroundWorker3_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker3.DoWork
        ' The labels belong to the UI thread, so the work is handed to it.
        If InvokeRequired Then
            ' Invoke runs this same handler again on the UI thread with the same arguments and
            ' blocks the worker until it returns. The Return keeps the worker thread from touching
            ' the labels itself.
            Invoke(New DoWorkEventHandler(AddressOf BackgroundWorker3_DoWork), sender, e)
            Return
        End If
        ' As in CHI_OperationCompleted, a label whose value fails to convert keeps its text.
        On Error Resume Next

        ' Each label makes its own WMI query, so Win32_Processor is queried six times, and every
        ' value comes from the first processor that reports one.
        processor_name.Text = GetWmiValue("Win32_Processor", "Name")
        processor_cores.Text = GetWmiValue("Win32_Processor", "NumberOfCores")
        processor_Currentclockspeed.Text = GetWmiValue("Win32_Processor", "CurrentClockSpeed") / 1000 & " GHz"
        ' Same MHz-to-GHz step as the line above: a MaxClockSpeed of "4200" is shown as "4.2 GHz".
        ' The current speed is read at the moment of the query, so it can be lower than this
        ' maximum.
        processor_Maxclockspeed.Text = GetWmiValue("Win32_Processor", "MaxClockSpeed") / 1000 & " GHz"
        processor_Thread.Text = GetWmiValue("Win32_Processor", "ThreadCount")
        processor_LogicalProcessors.Text = GetWmiValue("Win32_Processor", "NumberOfLogicalProcessors")
        ' The total of all modules, in bytes; dividing by 1048576 (1024 × 1024) gives MB. For
        ' example, 8589934592 / 1048576 = 8192 MB.
        memory_totalram.Text = Math.Round(My.Computer.Info.TotalPhysicalMemory / 1048576, 0) & " MB"
        ' The speed is kept as text, so an empty result still gets " MHz" appended rather than
        ' being skipped.
        memory_Speed.Text = GetWmiValue("Win32_PhysicalMemory", "Speed") & " MHz"
        ' Unlike the total, available memory changes over time, so this label is a snapshot taken
        ' when the worker runs.
        memory_availableRAM.Text = Math.Round(My.Computer.Info.AvailablePhysicalMemory / 1048576, 0) & " MB"
        ' The graphics card, monitor and refresh rate each come from a different WMI class, and
        ' each label shows only the first device that has a value.
        Display_Graphicscard.Text = GetWmiValue("Win32_DisplayControllerConfiguration", "Caption")
        Display_monitortype.Text = GetWmiValue("Win32_DesktopMonitor", "Caption")
        MaxRefreshRate.Text = GetWmiValue("Win32_VideoController", "MaxRefreshRate")

    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click

        Description.Show()
        Description.DescriptionText.Text = "升级到 Windows 11 可能会弄乱一些 Wi-fi 相关的驱动程序和系统文件。 此修复将修复 Windows 10 的 Wi-Fi 问题。"
        ' CauseText lists the same two commands that Wifidoesntwork runs.
        Description.CauseText.Text = "运行以下 CMD 命令：" + space + "reg delete HKCR\CLSID\{988248f3-a1ad-49bf-9170-676cbbc36ba3} /va /f" + space + "netcfg -v -u dni_dne"

    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click



        Description.Show()
        Description.DescriptionText.Text = "如果 Windows 更新卡在""检查更新""上，您应该尝试此修复方法。"
        ' Lists the steps WinUpdatesStuck performs. That handler also takes ownership of the
        ' folder before deleting it, which this text does not mention.
        Description.CauseText.Text = "1. 运行以下命令：" + Environment.NewLine + "net stop wuauserv" + Environment.NewLine + "net stop bits" + Environment.NewLine + "2、删除目录：C:\Windows\SoftwareDistribution" + Environment.NewLine + "3. 运行以下命令：" + Environment.NewLine + "net start wuauserv" + Environment.NewLine + "net start bits"

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click


        Process.Start("http://www.pchelpguides.example/site-search-results")

    End Sub

    Private Sub Changelog_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Changelog.LinkClicked

        ' WhatNew is opened through its default instance, so repeated clicks show the same form
        ' again.
        WhatNew.Show()

    End Sub

    ''' <summary>
    ''' The cmd.exe /c prefix lets callers use shell built-ins such as ren, RD and start, and have
    ''' %variables% expanded, which Shell alone does not do. WindowStyle is the Shell window
    ''' style: vbHide hides the window and vbNormalFocus shows it with focus. ShouldStop makes the
    ''' call wait until cmd exits.
    ''' </summary>
    Private Sub RunInCMD(Command As String, WindowStyle As AppWinStyle, ShouldStop As Boolean)


        ' For example, RunInCMD("gpupdate /force", vbNormalFocus, True) runs Shell("cmd.exe /c
        ' gpupdate /force", vbNormalFocus, True).
        Shell("cmd.exe /c " + Command, WindowStyle, ShouldStop)

    End Sub
    Private Sub MultipleEntriesFix1_Click(sender As Object, e As EventArgs) Handles MultipleEntriesFix1.Click

        ' start /d sets the working folder to the OneDrive directory and launches onedrive.exe
        ' /reset from there. start returns without waiting for the program, so the wait on cmd
        ' ends almost at once and Balloon can appear before the reset has finished.
        RunInCMD("start /max /d ""%localappdata%\Microsoft\OneDrive"" onedrive.exe /reset", vbHide, True)

        Balloon()

    End Sub
    Private Sub MultipleEntriesFix2_Click(sender As Object, e As EventArgs) Handles MultipleEntriesFix2.Click

        ' CreateSubKey opens the key for writing and creates it if it is missing. The Integer 0 is
        ' stored as a DWORD.
        Locations.CLSID.CreateSubKey("{018D5C66-4533-4307-9B53-224DE2ED1FE6}").SetValue("System.IsPinnedToNameSpaceTree", 0)

        Balloon()

    End Sub
    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click

        Description.Show()
        Description.DescriptionText.Text = "有时，文件资源管理器的导航窗格中可能会显示多个 OneDrive 条目。 这将解决这个问题。"
        Description.CauseText.Text = "修复 1：运行 CMD 命令：" + space + "%localappdata%\Microsoft\OneDrive\onedrive.exe /reset" + space + "修复 2：将注册表值""System.IsPinnedToNameSpaceTree""设置为 0" + space + "HKEY_CLASSES_ROOT\CLSID\{018D5C66-4533-4307-9B53-224DE2ED1FE6}"

    End Sub
    Private Sub ResetGroupPolicy_Click(sender As Object, e As EventArgs) Handles ResetGroupPolicy.Click

        ' Each RD /S /Q removes a policy folder and its contents without asking. Waiting on every
        ' step keeps the order, so gpupdate /force runs only after both removals. If a folder does
        ' not exist, RD prints an error and the next step still runs, because exit codes are not
        ' checked.
        RunInCMD("RD /S /Q ""%WinDir%\System32\GroupPolicyUsers""", vbNormalFocus, True)

        RunInCMD("RD /S /Q ""%WinDir%\System32\GroupPolicy""", vbNormalFocus, True)

        RunInCMD("gpupdate /force", vbNormalFocus, True)

        Balloon()

    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        Process.Start("https://www.pchelpguides.example/reset-all-group-policy-settings-to-default")

    End Sub

    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        Process.Start("https://www.pchelpguides.example/catroot-catroot2-folder-reset-windows")

    End Sub

    Private Sub ResetCatroot2Folder_Click(sender As Object, e As EventArgs) Handles ResetCatroot2Folder.Click

        ' cryptsvc is stopped and waited for before the rename. ren keeps the old contents as
        ' oldcatroot2. A folder of that name left from an earlier run makes the rename fail, and
        ' the service is still restarted afterwards.
        RunInCMD("net stop cryptsvc", vbNormalFocus, True)

        RunInCMD("ren %systemroot%\System32\Catroot2 oldcatroot2", vbNormalFocus, True)

        RunInCMD("net start cryptsvc", vbNormalFocus, True)

        Balloon()

    End Sub

    Private Sub ResetNotepad_Click(sender As Object, e As EventArgs) Handles ResetNotepad.Click
        ' Removes HKCU\Software\Microsoft\Notepad with all its subkeys. False means no error is
        ' raised when that key is already missing.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft", True).DeleteSubKeyTree("Notepad", False)

        Balloon()

    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click
        Process.Start("https://www.pchelpguides.example/reset-notepad-to-default-settings")

    End Sub

    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        Process.Start("https://www.pchelpguides.example/reset-touchpad-settings-default-windows-10")

    End Sub

    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click
        Process.Start("https://www.pchelpguides.example/how-to-recover-lost-or-forgotton-windows-login-password")

    End Sub

    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click
        Process.Start("https://www.pchelpguides.example/reset-keyboard-settings-default-windows")

    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        Process.Start("https://www.pchelpguides.example/reset-microsoft-edge-browser-to-default-settings-in-windows-10")

    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        Process.Start("https://www.pchelpguides.example/reset-winhttp-proxy-settings-windows")

    End Sub

    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click
        Process.Start("https://www.pchelpguides.example/clear-data-usage-in-windows-10")

    End Sub

    Private Sub ResetDataUsage_Click(sender As Object, e As EventArgs) Handles ResetDataUsage.Click
        ' The Diagnostic Policy Service keeps the database in sru open, so it stops meanwhile.
        ' Ownership is taken first so the rename is allowed. A sru.old left from an earlier run
        ' makes the rename fail.
        Shell("net stop DPS", AppWinStyle.Hide, True)
        RunInCMD("takeown /F C:\Windows\System32\sru", vbHide, True)

        RunInCMD("ren C:\Windows\System32\sru sru.old", vbHide, True)
        ' DPS is started again whether or not the rename worked, since nothing here checks the
        ' result.
        Shell("net start DPS", AppWinStyle.Hide, True)

        Balloon()

    End Sub

    Private Sub ResetWMIRepository_Click(sender As Object, e As EventArgs) Handles ResetWMIRepository.Click
        ' winmgmt /resetrepository runs hidden and is waited for, so Balloon appears only once the
        ' command has returned.
        RunInCMD("winmgmt /resetrepository", vbHide, True)

        Balloon()
    End Sub

    Private Sub Button61_Click(sender As Object, e As EventArgs) Handles Button61.Click
        Process.Start("https://www.pchelpguides.example/how-to-repair-or-rebuild-the-wmi-repository-on-windows-10")

    End Sub

    Private Sub Button62_Click(sender As Object, e As EventArgs) Handles Button62.Click
        Process.Start("https://www.pchelpguides.example/rebuild-font-cache-in-windows")

    End Sub

    Private Sub MyPanel_Paint(sender As Object, e As PaintEventArgs) Handles MyPanel.Paint


        ' Both gradient ends are the same color, so the brush paints one flat color. The rectangle
        ' comes from the form's ClientRectangle, which covers the whole panel as long as the panel
        ' is no larger than the form.
        Dim top As Color = ColorTranslator.FromHtml("#e8eff5")
        Dim bottom As Color = ColorTranslator.FromHtml("#e8eff5")
        Using brush As New Drawing2D.LinearGradientBrush(Me.ClientRectangle, top, bottom, Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(brush, Me.ClientRectangle)
        End Using

    End Sub

    Private Sub ResetRBQF_Click(sender As Object, e As EventArgs) Handles ResetRBQF.Click
        ' Calling the main button's handler keeps the fix logic in one place, so this button always
        ' does the same as the main one. PerformClick would do nothing while the main button's
        ' page is not shown.
        ResetRecycleBin_Click(sender, e)

    End Sub

    Private Sub Button63_Click(sender As Object, e As EventArgs) Handles Button63.Click
        Process.Start("https://www.pchelpguides.example/recycle-bin-is-corrupted-windows")

    End Sub

    Private Sub ResetWinsockQF_Click(sender As Object, e As EventArgs) Handles ResetWinsockQF.Click
        ' Like ResetRBQF above, each quick-fix handler below passes its sender and arguments
        ' straight to another handler of the form, so the two buttons share one implementation.
        winsock_Click(sender, e)

    End Sub

    Private Sub Button67_Click(sender As Object, e As EventArgs) Handles Button67.Click
        Process.Start("https://www.pchelpguides.example/reset-winsock-in-windows-10")

    End Sub

    Private Sub ResetStoreCache_Click(sender As Object, e As EventArgs) Handles ResetStoreCache.Click
        ClearStoreCache_Click(sender, e)

    End Sub

    Private Sub Button65_Click(sender As Object, e As EventArgs) Handles Button65.Click
        Process.Start("https://www.pchelpguides.example/reset-windows-store-apps-windows-10")

    End Sub

    Private Sub ResetDNSQF_Click(sender As Object, e As EventArgs) Handles ResetDNSQF.Click
        FixDNSResolverCache_Click(sender, e)

    End Sub

    Private Sub ResetTCPQF_Click(sender As Object, e As EventArgs) Handles ResetTCPQF.Click
        ResetInternetProtocol_Click(sender, e)

    End Sub

    Private Sub Button71_Click(sender As Object, e As EventArgs) Handles Button71.Click
        Process.Start("https://www.pchelpguides.example/flush-windows-dns-cache")

    End Sub

    Private Sub Button69_Click(sender As Object, e As EventArgs) Handles Button69.Click
        Process.Start("https://www.pchelpguides.example/reset-tcp-ip-internet-protocol")

    End Sub

    Private Sub ResetDefenderQF_Click(sender As Object, e As EventArgs) Handles ResetDefenderQF.Click
        RepairWindowsDefender_Click(sender, e)

    End Sub

    Private Sub Button74_Click(sender As Object, e As EventArgs) Handles Button74.Click
        ' Shows the same Windows Defender description text as Button24.
        Button24_Click(sender, e)

    End Sub

    Private Sub ResetFirewallQF_Click(sender As Object, e As EventArgs) Handles ResetFirewallQF.Click
        ResetWindowsFirewall_Click(sender, e)

    End Sub

    Private Sub Button72_Click(sender As Object, e As EventArgs) Handles Button72.Click
        Process.Start("https://www.pchelpguides.example/reset-windows-firewall-settings")

    End Sub

    Private Sub ResetSettingsQF_Click(sender As Object, e As EventArgs) Handles ResetSettingsQF.Click
        ResetPCSettings_Click(sender, e)

    End Sub

    Private Sub Button68_Click(sender As Object, e As EventArgs) Handles Button68.Click
        Button44_Click(sender, e)

    End Sub

    Private Sub ResetWinUpdateQF_Click(sender As Object, e As EventArgs) Handles ResetWinUpdateQF.Click
        ClearWindowsUpdateHistory_Click(sender, e)

    End Sub

    Private Sub Button64_Click(sender As Object, e As EventArgs) Handles Button64.Click
        Button18_Click(sender, e)

    End Sub

    Private Sub WindowsSandboxFailedToStart_Click(sender As Object, e As EventArgs) Handles WindowsSandboxFailedToStart.Click

        ' The dialog lists four possible causes, and only enabling Hyper-V is automated; choosing
        ' No ends the handler without changes. /k leaves the console open and True makes Shell
        ' wait, so the form stays blocked until the user closes that console window.
        If (MsgBox("要解决此问题，有 4 个选项：" + space + "- 确保安装了最新的 Windows 更新" + Environment.NewLine + "- BIOS 中启用虚拟化" + Environment.NewLine + "- Hyper-V 已启用" + Environment.NewLine + "- CPU 支持 SLAT" + space + "其中，只有启用 Hyper-V 才是自动修复。 您想要启用 Hyper-V 吗？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then

            Shell("cmd.exe /k DISM /online /enable-feature /featurename:Microsoft-Hyper-V-All", AppWinStyle.NormalFocus, True)

        End If

    End Sub

    Private Sub Button66_Click(sender As Object, e As EventArgs) Handles Button66.Click
        Process.Start("https://www.pchelpguides.example/windows-sandbox-error-0x8007005")

    End Sub

    Private Sub WindowsUpdateSpecialError_Click(sender As Object, e As EventArgs) Handles WindowsUpdateSpecialError.Click

        ' CreateSubKey opens the UX key for writing or creates it. Both values are written as
        ' DWORD 0, the second in the Settings subkey, and the Using blocks close both keys before
        ' the next step runs.
        Using key As RegistryKey = My.Computer.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\WindowsUpdate\UX")


            key.SetValue("IsConvergedUpdateStackEnabled", 0)

            Using settings As RegistryKey = key.CreateSubKey("Settings")
                settings.SetValue("UxOption", 0)
            End Using
        End Using

        ' The next step is handed to TheApplicationsWasNotInstalled_Click, which receives Nothing
        ' for both sender and e.
        TheApplicationsWasNotInstalled_Click(Nothing, Nothing)


    End Sub

    Private Sub Button70_Click(sender As Object, e As EventArgs) Handles Button70.Click
        Description.Show()
        Description.DescriptionText.Text = "这是最常见的 Windows 更新错误 0x80070057 之一。"
        Description.CauseText.Text = "1. 将注册表值""IsConvergedUpdateStackEnabled""设置为 0：" + space + "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\WindowsUpdate\UX" + space + "2. 将注册表值""UxOption""设置为 0：" + space + "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\WindowsUpdate\UX\Settings" + space + "3. 将""%SystemRoot%\SoftwareDistribution""重命名为""SoftwareDistribution.bck"""

    End Sub

    Private Sub TelnetIsNotRecognised_Click(sender As Object, e As EventArgs) Handles TelnetIsNotRecognised.Click

        ' /k keeps the console open so DISM's result can be read. Unlike the Hyper-V handler,
        ' Shell does not wait here.
        Shell("cmd.exe /k DISM /online /enable-feature /featurename:TelnetClient", AppWinStyle.NormalFocus)

    End Sub

    Private Sub Button73_Click(sender As Object, e As EventArgs) Handles Button73.Click
        Description.Show()
        Description.DescriptionText.Text = "Telnet（电传打字机网络的缩写）是一种用于互联网或 LAN 通信的协议。 它主要用于轻松控制其他计算机。"
        Description.CauseText.Text = "从 Windows 功能选项启用 Telnet 客户端，相当于运行 CMD 命令：" + space + "dism /online /Enable-Feature /FeatureName:TelnetClient"

    End Sub

    Private Sub WslRegisterDistributionFailed_Click(sender As Object, e As EventArgs) Handles WslRegisterDistributionFailed.Click

        ' Same pattern as the Telnet handler, for the Windows Subsystem for Linux feature.
        Shell("cmd.exe /k DISM /online /enable-feature /featurename:Microsoft-Windows-Subsystem-Linux", AppWinStyle.NormalFocus)

    End Sub

    Private Sub Button75_Click(sender As Object, e As EventArgs) Handles Button75.Click
        Description.Show()
        Description.DescriptionText.Text = "对于开发人员来说，WSL 或 Windows Subsystem for Linux for Windows 11 是一个出色的工具。 但有时在命令行启动时，它会抛出错误代码 0x8007019e 或 0x8000000d。"
        Description.CauseText.Text = "从 Windows 功能选项启用 Windows 子系统 Linux，相当于运行 CMD 命令：" + space + "dism /online /Enable-Feature /FeatureName:Microsoft-Windows-Subsystem-Linux"

    End Sub

    Private Sub ResetSoftwareDistribution_Click(sender As Object, e As EventArgs) Handles ResetSoftwareDistribution.Click


        ' The Windows Update service is stopped and waited for before the folder is renamed.
        Shell("net stop wuauserv", AppWinStyle.MinimizedFocus, True)

        ' The command already starts with cmd.exe /c and RunInCMD adds its own prefix, so the
        ' final string is "cmd.exe /c cmd.exe /c ren ...": the outer console runs an inner one
        ' that performs the rename. The rename fails if SoftwareDistribution.bck already exists.
        RunInCMD("cmd.exe /c ren C:\Windows\SoftwareDistribution SoftwareDistribution.bck", vbHide, True)
        ' This start is not waited for, so Balloon can appear before the service is running again.
        Shell("net start wuauserv", AppWinStyle.MinimizedFocus)


        Balloon()
    End Sub

    Private Sub Button76_Click(sender As Object, e As EventArgs) Handles Button76.Click
        Process.Start("https://www.pchelpguides.example/software-distribution-folder-in-windows")

    End Sub

    Private Sub RecycleBinIsGreyedOut_Click(sender As Object, e As EventArgs) Handles RecycleBinIsGreyedOut.Click
        ' The NonEnum policy key must already exist, because OpenSubKey returns Nothing for a
        ' missing key and this handler has no error handling. It writes 0 as a DWORD under the
        ' CLSID-named value, which is the registry change Button77 describes.
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\NonEnum", True).SetValue("{645FF040-5081-101B-9F08-00AA002F954E}", 0)

        Balloon()


    End Sub

    Private Sub Button77_Click(sender As Object, e As EventArgs) Handles Button77.Click
        Description.Show()
        Description.DescriptionText.Text = "如果 Windows 11 中""桌面图标设置""窗口中的""回收站""选项呈灰色，您可以使用此选项来解决该问题。 它将帮助您恢复桌面图标设置面板中的回收站选项，以便您可以在桌面上显示或隐藏回收站。"
        Description.CauseText.Text = "1. 导航至：""HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Policies\NonEnum""" + Environment.NewLine + Environment.NewLine + "2. 将值 {645FF040-5081-101B-9F08-00AA002F954E} 设置为 0"

    End Sub


End Class
