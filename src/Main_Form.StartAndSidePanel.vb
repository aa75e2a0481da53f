' Runs the main window's start-up, its side-panel navigation and a first set of repair actions. On
' load the form refuses older Windows releases by name, fills system labels from the registry,
' My.Computer and the hardware helper, and shows only the Welcome page. The hardware helper's
' OperationCompleted event later fills the remaining processor, memory and display labels. Each
' side link makes itself bold, sets the other links to regular, clears every page through
' RemoveTab and adds back its own one or two pages, so only the chosen section's pages remain.
' Repair buttons edit registry values or run system commands and then call Balloon for a success
' notice; some of them end Explorer first through RestartExplorer.
Imports ButtonExtended
Imports System.IO
Imports System.Reflection
Imports System.Management
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32

Partial Public Class Main_Form
    Inherits Form

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
#Region "Custom Variables"
    Dim eventHandler As FixWinFormEventHandler = New FixWinFormEventHandler
    ''' <summary>
    ''' Declared WithEvents so the Handles clause on CHI_OperationCompleted attaches by itself once
    ''' Main_Form_Load assigns an instance; until then it is Nothing.
    ''' </summary>
    Private WithEvents CHI As ComputerHardwareInfo
    ''' <summary>
    ''' Two line breaks in a row, giving a blank-line gap when text is joined.
    ''' </summary>
    Dim space As String = Environment.NewLine & Environment.NewLine


#End Region
    Dim Locations As New Locations
    Private batchFileProvider As New BatchFileProvider
    Private fileHandler As New FileHandler
    ''' <summary>
    ''' Helper instances created with the form; SupportedScrnSizes supplies the resolution list and
    ''' label filled in Main_Form_Load.
    ''' </summary>
    Dim SupportedScrnSizes As New SupportedScreenSizes
#Region "Call Methods"
    ''' <summary>
    ''' Copies the first embedded manifest resource whose name contains resourceName to the file
    ''' fileName, then stops searching whether or not anything was written.
    ''' </summary>
    Sub SaveToDisk(ByVal resourceName As String, ByVal fileName As String)

        Dim currentAssembly As Assembly = Assembly.GetExecutingAssembly
        For Each name As String In currentAssembly.GetManifestResourceNames()

            ' The match is a case-insensitive substring test, so "fix.reg" matches
            ' "FixWin.Resources.Fix.reg"; the first match in manifest order wins.
            If name.ToLower.IndexOf(resourceName.ToLower) <> -1 Then

                Using resourceStream As Stream = currentAssembly.GetManifestResourceStream(name)

                    ' Verify the stream is valid
                    If resourceStream IsNot Nothing Then
                        Using binaryReader As New BinaryReader(resourceStream)
                            ' Reads the whole resource into memory in one call, with its length
                            ' cast to Integer.
                            Dim fileContents As Byte() = binaryReader.ReadBytes(CInt(resourceStream.Length))

                            ' Stream the data from the resource into a file
                            Using Stream As New FileStream(fileName, FileMode.Create)
                                Using sw As New BinaryWriter(Stream)
                                    sw.Write(fileContents)
                                    ' Leaving the loop from inside the Using blocks still disposes
                                    ' the writer, file, reader and resource stream, innermost
                                    ' first.
                                    Exit For
                                End Using
                            End Using
                        End Using

                    End If

                End Using
                ' Reached when the stream was Nothing: the search still ends at the first matching
                ' name, and no file is written.
                Exit For

            End If

        Next

    End Sub


    Sub PaintGradient1()

    End Sub
    ''' <summary>
    ''' Opens the system protection dialog, where the user creates the point; the call returns at
    ''' once without waiting for the dialog.
    ''' </summary>
    Sub CreateSystemRestorePoint()
        Process.Start("SystemPropertiesProtection")
    End Sub
    ''' <summary>
    ''' Ends every running process named EXPLORER, one at a time, and waits for each to exit before
    ''' moving to the next.
    ''' </summary>
    Sub RestartExplorer()
        Dim ExplorerProcesses() As Process = Process.GetProcessesByName("EXPLORER")
        For Each Proc As Process In ExplorerProcesses
            Proc.Kill()
            ' Kill does not wait for the process to end, so this loop polls HasExited; DoEvents
            ' keeps the form repainting and answering input meanwhile.
            While Proc.HasExited = False
                Application.DoEvents()
            End While
        Next
    End Sub
    ''' <summary>
    ''' Shared success notice telling the user the fix was applied and that a restart may be needed
    ''' to see the change.
    ''' </summary>
    Sub Balloon()
        MsgBox("您已成功应用此修复！ 可能需要重新启动才能看到更改。", MsgBoxStyle.Information)
    End Sub
    ''' <summary>
    ''' Downloads a small text file holding the latest version number to a fixed path, compares it
    ''' with this assembly's version and offers the download page when they differ.
    ''' </summary>
    Sub CheckForUpdates()

        ' Any failing step below is skipped silently and the next one runs; only a failed download
        ' is reported.
        On Error Resume Next

        If My.Computer.Network.IsAvailable Then
            MsgBox("在我们检查更新之前，您可以继续使用 FixWin。", MsgBoxStyle.Information)
            My.Computer.Network.DownloadFile("http://www.utilityhub.example/downloads/Fixwin.txt", "C:\fw.txt")
            If Err.Number <> 0 Then
                MsgBox(Err.Description, MsgBoxStyle.Critical)
            ElseIf My.Computer.FileSystem.ReadAllText("C:\fw.txt") = My.Application.Info.Version.ToString() Then
                MsgBox("您已经使用的是最新版本！", MsgBoxStyle.Information)
            Else
                Select Case MsgBox("FixWin " & My.Computer.FileSystem.ReadAllText("C:\fw.txt") & " 可供下载！" & Environment.NewLine & Environment.NewLine & "你想更新吗？", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
                    Case MsgBoxResult.Yes
                        System.Diagnostics.Process.Start("http://www.utilityhub.example/fixwin-windows-8")
                End Select
            End If
            ' Runs after every branch, including a failed download, so the temporary file is
            ' removed whenever it exists.
            My.Computer.FileSystem.DeleteFile("C:\fw.txt")
        Else
            MsgBox("互联网连接不可用！", MsgBoxStyle.Critical)
        End If
    End Sub
    ''' <summary>
    ''' Takes all eleven section pages out of the tab control, so each caller can add back only the
    ''' pages it wants shown.
    ''' </summary>
    Sub RemoveTab()

        TabControlFixWin.TabPages.Remove(Welcome)
        TabControlFixWin.TabPages.Remove(FileExplorer)
        TabControlFixWin.TabPages.Remove(InternetConnectivity)
        TabControlFixWin.TabPages.Remove(Windows11)
        TabControlFixWin.TabPages.Remove(WindowsStore)
        TabControlFixWin.TabPages.Remove(SystemTools)
        TabControlFixWin.TabPages.Remove(QuickFixes)
        TabControlFixWin.TabPages.Remove(Troubleshooting)
        TabControlFixWin.TabPages.Remove(Additional)
        TabControlFixWin.TabPages.Remove(About)
        TabControlFixWin.TabPages.Remove(Evaluation)

    End Sub

    ''' <summary>
    ''' Asks WMI for every resolution the video controllers report and returns the largest one, or
    ''' Nothing when none are reported.
    ''' </summary>
    Function GetMaximumResolution() As ManagementObject
        ' WMI query.
        Dim [class] As String = "CIM_VideoControllerResolution"
        Dim computerName As String = "."

        ' Get WMI object.
        Dim scope As ManagementScope
        ' With computerName "." this builds \\.\root\cimv2:CIM_VideoControllerResolution, a path
        ' on the local machine.
        scope = New ManagementScope(New ManagementPath("\\" & computerName & "\root\cimv2:" & [class]))

        Dim resolutions As ManagementObjectCollection
        Using searcher As New ManagementObjectSearcher("select * from " & [class])
            searcher.Scope = scope
            resolutions = searcher.Get()
        End Using
        Dim vidSettings As New List(Of ManagementObject)
        ' Copies the results into a typed list so the LINQ query below can sort them.
        For Each singleVidSetting In resolutions
            vidSettings.Add(DirectCast(singleVidSetting, ManagementObject))
        Next singleVidSetting


        ' Sorts ascending by width, then height, then colour count, and takes the last item. With
        ' 1920x1080 and 2560x1440 it returns 2560x1440, and on equal sizes the higher colour count
        ' wins.
        Dim maxResolution =
            (From vidSetting In vidSettings
             Order By vidSetting("HorizontalResolution"),
                      vidSetting("VerticalResolution"),
                      vidSetting("NumberOfColors")).LastOrDefault()
        Return maxResolution

    End Function


#End Region
#Region "Extras"
    ''' <summary>
    ''' Start-up: rejects unsupported systems, fills the summary labels, shows the Welcome page and
    ''' starts the hardware query.
    ''' </summary>
    Public Sub Main_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A name counts as unsupported if it contains XP, Vista, 7 or 8 anywhere; End then closes
        ' the whole application straight away.
        If My.Computer.Info.OSFullName.Contains("XP") = True Or My.Computer.Info.OSFullName.Contains("Vista") = True Or My.Computer.Info.OSFullName.Contains("7") = True Or My.Computer.Info.OSFullName.Contains("8") = True Then
            MsgBox("该程序不支持该操作系统！ 对于 Windows 7 和 Vista，请使用 FixWin 1.2！", MsgBoxStyle.Critical)
            End
        Else
            ' This setting stays in force for the rest of the handler, including the lines after
            ' End If. A failing registry read, a failing hardware query or an empty size list
            ' therefore skips that one step and does not stop the load.
            On Error Resume Next
            ' Reads the name of the first processor; if the key is missing, calling GetValue on
            ' Nothing raises an error that is skipped, and the label is left as it was.
            processor.Text = My.Computer.Registry.LocalMachine.OpenSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0").GetValue("ProcessorNameString")
            VersionAbout.Text = "FixWin " & My.Application.Info.Version.ToString()
            If (Environment.Is64BitOperatingSystem) Then

                bit1.Text = "64-bit"
            Else
                bit1.Text = "32-bit"
            End If
            ' 17179869184 bytes gives 16384 MB and 16 GB, shown as "16384 MB/16 GB"; both parts
            ' are rounded to whole numbers.
            ram.Text = (Math.Round(My.Computer.Info.TotalPhysicalMemory / (1024 ^ 2), 0) & " MB" & "/" & Math.Round(My.Computer.Info.TotalPhysicalMemory / (1024 ^ 3), 0) & " GB")
            Side_Welcome.Font = New Font(Side_Welcome.Font, FontStyle.Bold)
            RemoveTab()
            TabControlFixWin.TabPages.Add(Welcome)

        End If
        os.Text = BrandingFormatString("%WINDOWS_LONG%")
        username.Text = Environment.UserName
        CHI = New ComputerHardwareInfo
        ' The results come back through OperationCompleted, which fills the detailed hardware
        ' labels.
        CHI.GetHardwareInfo()

        ListBox1.Items.AddRange(SupportedScrnSizes.GetSizesAsStrings(""))
        Dim screenSizes As String() = SupportedScrnSizes.GetSizesAsStrings("")
        ' Shows the last entry of the size list; an empty list makes this index -1, which raises
        ' an error that is skipped.
        display_resolution.Text = screenSizes(screenSizes.Length - 1)

    End Sub
    ''' <summary>
    ''' Copies the fields of the hardware result into the labels; On Error lets one bad field leave
    ''' its label unchanged while the rest are still filled.
    ''' </summary>
    Private Sub CHI_OperationCompleted(ByVal sender As Object, ByVal e As ComputerHardwareInfo.OperationCompletedEventArgs) Handles CHI.OperationCompleted
        On Error Resume Next
        processor_name.Text = e.ProcessorName
        processor_cores.Text = e.ProcessorCores
        ' Treats the value as MHz: 3600 becomes 3.6 Ghz, rounded to one decimal place.
        processor_Currentclockspeed.Text = Math.Round(e.ProcessorCurrentClockSpeed / (1000), 1) & " Ghz"
        processor_Maxclockspeed.Text = Math.Round(e.ProcessorMaxClockSpeed / (1000), 1) & " Ghz"
        processor_Thread.Text = e.ProcessorThread
        processor_LogicalProcessors.Text = e.ProcessorLogicalProcessors
        memory_totalram.Text = (Math.Round(My.Computer.Info.TotalPhysicalMemory / (1024 ^ 2), 0) & " MB")
        ' Available memory is read again from My.Computer when the event arrives, not taken from
        ' the event arguments.
        memory_availableRAM.Text = (Math.Round(My.Computer.Info.AvailablePhysicalMemory / (1024 ^ 2), 0) & " MB")
        memory_Speed.Text = (e.SpeedOfRAM & " MHz")
        MaxRefreshRate.Text = e.MaxRefreshRate
        Display_monitortype.Text = e.MonitorType
        Display_Graphicscard.Text = e.GraphicsCard
    End Sub
#End Region
#Region "Call of Sub from Main_Form_Designer"

    ''' <summary>
    ''' All eight side-link handlers follow one pattern: bold the clicked link, set the other seven
    ''' to regular, clear the tabs and add this section's pages.
    ''' </summary>
    Sub Side_Welcome_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Side_Welcome.LinkClicked
        ' Each New Font copies Side_Welcome's family and size and sets only the style, so the
        ' order of these lines does not change the result.
        Side_Welcome.Font = New Font(Side_Welcome.Font, FontStyle.Bold)
        Side_FileExplorer.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Internet.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_ModernUI.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_SystemTools.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Troubleshooting.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Additional.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_About.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        ' Clearing first and then adding means the tab order is the order of the Add calls below.
        RemoveTab()
        TabControlFixWin.TabPages.Add(Welcome)

    End Sub
    ''' <summary>
    ''' Shows only the FileExplorer page.
    ''' </summary>
    Sub Side_FileExplorer_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Side_FileExplorer.LinkClicked

        Side_Welcome.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_FileExplorer.Font = New Font(Side_Welcome.Font, FontStyle.Bold)
        Side_Internet.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_ModernUI.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_SystemTools.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Troubleshooting.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Additional.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_About.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        RemoveTab()
        TabControlFixWin.TabPages.Add(FileExplorer)


    End Sub
    ''' <summary>
    ''' Shows only the InternetConnectivity page.
    ''' </summary>
    Sub Side_Internet_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Side_Internet.LinkClicked

        Side_Welcome.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_FileExplorer.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Internet.Font = New Font(Side_Welcome.Font, FontStyle.Bold)
        Side_ModernUI.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_SystemTools.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Troubleshooting.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Additional.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_About.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        RemoveTab()
        TabControlFixWin.TabPages.Add(InternetConnectivity)


    End Sub
    Sub Side_ModernUI_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Side_ModernUI.LinkClicked

        Side_Welcome.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_FileExplorer.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Internet.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_ModernUI.Font = New Font(Side_Welcome.Font, FontStyle.Bold)
        Side_SystemTools.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Troubleshooting.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Additional.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_About.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        RemoveTab()

        ' This section shows two pages, with Windows11 first and WindowsStore second.
        TabControlFixWin.TabPages.Add(Windows11)
        TabControlFixWin.TabPages.Add(WindowsStore)


    End Sub
    Sub Side_SystemTools_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Side_SystemTools.LinkClicked

        Side_Welcome.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_FileExplorer.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Internet.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_ModernUI.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_SystemTools.Font = New Font(Side_Welcome.Font, FontStyle.Bold)
        Side_Troubleshooting.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Additional.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_About.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        RemoveTab()
        ' SystemTools comes first, followed by Evaluation.
        TabControlFixWin.TabPages.Add(SystemTools)
        TabControlFixWin.TabPages.Add(Evaluation)

    End Sub
    ''' <summary>
    ''' Shows only the Troubleshooting page.
    ''' </summary>
    Sub Side_Troubleshooting_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Side_Troubleshooting.LinkClicked

        Side_Welcome.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_FileExplorer.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Internet.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_ModernUI.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_SystemTools.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Troubleshooting.Font = New Font(Side_Welcome.Font, FontStyle.Bold)
        Side_Additional.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_About.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        RemoveTab()
        TabControlFixWin.TabPages.Add(Troubleshooting)

    End Sub
    Sub Side_Additional_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Side_Additional.LinkClicked

        Side_Welcome.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_FileExplorer.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Internet.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_ModernUI.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_SystemTools.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Troubleshooting.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Additional.Font = New Font(Side_Welcome.Font, FontStyle.Bold)
        Side_About.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        RemoveTab()
        ' Additional comes first, followed by QuickFixes.
        TabControlFixWin.TabPages.Add(Additional)
        TabControlFixWin.TabPages.Add(QuickFixes)

    End Sub
    ''' <summary>
    ''' Shows only the About page.
    ''' </summary>
    Sub Side_About_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Side_About.LinkClicked

        Side_Welcome.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_FileExplorer.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Internet.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_ModernUI.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_SystemTools.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Troubleshooting.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_Additional.Font = New Font(Side_Welcome.Font, FontStyle.Regular)
        Side_About.Font = New Font(Side_Welcome.Font, FontStyle.Bold)
        RemoveTab()
        TabControlFixWin.TabPages.Add(About)


    End Sub
    Public Sub SELREFEN_Logo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SELREFEN.Click
        ' Passing a web address to Process.Start lets the shell open it in the default browser.
        Process.Start("Http://www.utilityhub.example")
    End Sub
    Public Sub CreateRestorePoint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateRestorePoint.Click
        CreateSystemRestorePoint()
    End Sub
    ''' <summary>
    ''' The notice comes before the scan starts; Shell is called without waiting, so the handler
    ''' returns while sfc runs in its own focused window.
    ''' </summary>
    Public Sub SystemFileChecker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemFileChecker.Click
        MsgBox("扫描已开始。 需要几分钟才能完成。 在此之前您可以继续使用 FixWin", MsgBoxStyle.Information)
        Shell("sfc /scannow", AppWinStyle.NormalFocus)
    End Sub
    Public Sub RecycleBinIconMissing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecycleBinIconMissing.Click
        Try
            ' OpenSubKey needs write access for CreateSubKey, which opens or creates the key.
            ' DeleteValue with False ignores a value that is already gone. A missing parent key
            ' makes OpenSubKey return Nothing, and the error jumps to Catch, skipping every later
            ' step.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("NonEnum").DeleteValue("{645FF040-5081-101B-9F08-00AA002F954E}", False)
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("HideDesktopIcons\NewStartPanel").DeleteValue("{645FF040-5081-101B-9F08-00AA002F954E}", False)
            ' Explorer is ended only after both values have been removed.
            RestartExplorer()
            Balloon()
        Catch ex As Exception
            ' Shows the error text and stack trace with a request to report the problem; none of
            ' the steps already done are undone.
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 Contoso Support 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
    Public Sub WerMgrorWerFault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WerMgrorWerFault.Click
        ' Starts mdsched through the shell and returns without waiting.
        Process.Start("mdsched")
    End Sub
    Public Sub FixFolderOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FixFolderOptions.Click
        ' With On Error each of the four registry edits stands alone: the LocalMachine edit may
        ' fail without administrator rights while the CurrentUser ones still apply, and Balloon is
        ' shown either way.
        On Error Resume Next
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("Explorer").DeleteValue("DisallowCpl", False)
        ' Removes a subkey named DisallowCpl together with everything under it; False means no
        ' error when there is no such subkey.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("Explorer").DeleteSubKeyTree("DisallowCpl", False)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("Explorer").DeleteValue("NoFolderOptions", False)
        My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("Explorer").DeleteValue("NoFolderOptions", False)
        RestartExplorer()
        Balloon()
    End Sub
    ''' <summary>
    ''' Writes three string values under DefaultIcon of the CLSID key in CurrentUser: the unnamed
    ''' default, "empty" and "full". Unlike RecycleBinIconMissing, it does not end Explorer
    ''' afterwards.
    ''' </summary>
    Public Sub FixRecycleBinIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FixRecycleBinIcon.Click
        Try
            ' An empty value name writes the key's default value.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\CLSID", True).CreateSubKey("{645FF040-5081-101B-9F08-00AA002F954E}").CreateSubKey("DefaultIcon").SetValue("", "C:\Windows\System32\imageres.dll,-54", RegistryValueKind.String)
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\CLSID", True).CreateSubKey("{645FF040-5081-101B-9F08-00AA002F954E}").CreateSubKey("DefaultIcon").SetValue("empty", "C:\Windows\System32\imageres.dll,-55", RegistryValueKind.String)
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\CLSID", True).CreateSubKey("{645FF040-5081-101B-9F08-00AA002F954E}").CreateSubKey("DefaultIcon").SetValue("full", "C:\Windows\System32\imageres.dll,-54", RegistryValueKind.String)
            Balloon()
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 Contoso Support 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
    Public Sub ExplorerDoesNTStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExplorerDoesNTStart.Click
        On Error Resume Next
        ' Writes to LocalMachine, which needs administrator rights; a failed write is skipped, and
        ' Balloon still reports success.
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\Winlogon", True).SetValue("Shell", "explorer.exe", RegistryValueKind.String)
        Balloon()
    End Sub
    Public Sub ThumbnailsNotShowing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThumbnailsNotShowing.Click
        On Error Resume Next
        ' Sets IconsOnly to 0 as a DWord, creating the value if it does not exist.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("IconsOnly", 0, RegistryValueKind.DWord)
        Balloon()
    End Sub
    Public Sub RightClickMenuIEDisabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightClickMenuIEDisabled.Click
        On Error Resume Next
        ' The policy keys are created when missing, so only a missing SOFTWARE\Policies\Microsoft
        ' key, or no write access, makes this step fail.
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft", True).CreateSubKey("Internet Explorer").CreateSubKey("Restrictions").DeleteValue("NoBrowserContextMenu", False)
        Balloon()
    End Sub
    Public Sub ResetInternetProtocol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetInternetProtocol.Click
        Try
            ' With Wait set to True the form is blocked until netsh finishes, so Balloon appears
            ' only afterwards; only a failure to start the command reaches Catch.
            Shell("netsh int ip reset", AppWinStyle.Hide, True)
            Balloon()
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 Contoso Support 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub
    Public Sub FixDNSResolverCache_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FixDNSResolverCache.Click
        Try
            ' The three commands run one after another, each finishing before the next starts:
            ' flush the cache, stop the DNS client service, then start it again.
            Shell("ipconfig /flushdns", AppWinStyle.Hide, True)
            Shell("net stop dnscache", AppWinStyle.Hide, True)
            Shell("net start dnscache", AppWinStyle.Hide, True)
            Balloon()
        Catch ex As Exception
            MsgBox(ex.Message & Environment.NewLine & Environment.NewLine & ex.StackTrace & Environment.NewLine & Environment.NewLine & "请向 Contoso Support 报告此情况！", MsgBoxStyle.Critical)
        End Try
    End Sub

#End Region

End Class
