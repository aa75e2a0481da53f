Partial Class Main_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Form))
        Me.MyPanel = New System.Windows.Forms.Panel()
        Me.SELREFEN_Logo = New System.Windows.Forms.PictureBox()
        Me.Side_About = New System.Windows.Forms.LinkLabel()
        Me.SELREFEN = New System.Windows.Forms.LinkLabel()
        Me.Side_Additional = New System.Windows.Forms.LinkLabel()
        Me.Side_Troubleshooting = New System.Windows.Forms.LinkLabel()
        Me.Side_SystemTools = New System.Windows.Forms.LinkLabel()
        Me.Side_ModernUI = New System.Windows.Forms.LinkLabel()
        Me.Side_Internet = New System.Windows.Forms.LinkLabel()
        Me.Side_FileExplorer = New System.Windows.Forms.LinkLabel()
        Me.Side_Welcome = New System.Windows.Forms.LinkLabel()
        Me.TabControlFixWin = New System.Windows.Forms.TabControl()
        Me.Welcome = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CommandLink1 = New ButtonExtended.CommandLink()
        Me.username = New System.Windows.Forms.Label()
        Me.ram = New System.Windows.Forms.Label()
        Me.bit1 = New System.Windows.Forms.Label()
        Me.processor = New System.Windows.Forms.Label()
        Me.os = New System.Windows.Forms.Label()
        Me.CreateRestorePoint = New ButtonExtended.CommandLink()
        Me.reregisterapps = New ButtonExtended.CommandLink()
        Me.SystemFileChecker = New ButtonExtended.CommandLink()
        Me.FileExplorer = New System.Windows.Forms.TabPage()
        Me.RecycleBinIsGreyedOut = New System.Windows.Forms.Button()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.showhiddenfiles = New System.Windows.Forms.Button()
        Me.ClassNotRegistred = New System.Windows.Forms.Button()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.CDDriveOrDVD = New System.Windows.Forms.Button()
        Me.ResetRecycleBin = New System.Windows.Forms.Button()
        Me.ThumbnailsNotShowing = New System.Windows.Forms.Button()
        Me.ExplorerDoesNTStart = New System.Windows.Forms.Button()
        Me.FixRecycleBinIcon = New System.Windows.Forms.Button()
        Me.FixFolderOptions = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.WerMgrorWerFault2 = New System.Windows.Forms.Button()
        Me.WerMgrorWerFault = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.RecycleBinIconMissing = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.InternetConnectivity = New System.Windows.Forms.TabPage()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.TelnetIsNotRecognised = New System.Windows.Forms.Button()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.winsock = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.internetoptionsmissing = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.OptimizeIE = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.RuntimeErrors = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.ResetIE = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.ResetWindowsFirewall = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.ClearWindowsUpdateHistory = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.FixDNSResolverCache = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ResetInternetProtocol = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.RightClickMenuIEDisabled = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Windows11 = New System.Windows.Forms.TabPage()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.BatteryRemainingTime = New System.Windows.Forms.Button()
        Me.WslRegisterDistributionFailed = New System.Windows.Forms.Button()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.WindowsUpdateSpecialError = New System.Windows.Forms.Button()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.WindowsSandboxFailedToStart = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.MultipleEntriesFix2 = New System.Windows.Forms.Button()
        Me.MultipleEntriesFix1 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.dism = New System.Windows.Forms.Button()
        Me.WinUpdatesStuck = New System.Windows.Forms.Button()
        Me.Wifidoesntwork = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.StartMenuDoesNTOpen = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Revert = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.DisableOnedrive = New System.Windows.Forms.Button()
        Me.ResetPCSettings = New System.Windows.Forms.Button()
        Me.WindowsStore = New System.Windows.Forms.TabPage()
        Me.WindowsSavingJPGsDownloadedAsJFIFs = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.IssuesWithWindowsActivation = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.ReRegisterAllDLLFiles = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.ResetThumbnailCache = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Labelxyz = New System.Windows.Forms.Label()
        Me.SomethingHappened = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.TheApplicationsWasNotInstalled = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ClearStoreCache = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.SystemTools = New System.Windows.Forms.TabPage()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.ResetWindowsSecurity = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.ActionCenterAnd = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.RepairWindowsDefender = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.DeviceManagerIsNot = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.SystemRestoreHasBeen = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.ResetWindowsSearch = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.EnableMMCSnap = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.RegistryEditorHasBeen = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.CommandPromptHasBeen = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TaskManagerHasBeen = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.QuickFixes = New System.Windows.Forms.TabPage()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.ResetSoftwareDistribution = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.ResetWinUpdateQF = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.ResetSettingsQF = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.ResetFirewallQF = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.ResetDefenderQF = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.ResetTCPQF = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.ResetDNSQF = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.ResetStoreCache = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.ResetWinsockQF = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.ResetRBQF = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.ResetWMIRepository = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.ResetDataUsage = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.ResetNotepad = New System.Windows.Forms.Button()
        Me.ResetCatroot2Folder = New System.Windows.Forms.Button()
        Me.ResetGroupPolicy = New System.Windows.Forms.Button()
        Me.Evaluation = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Display_monitortype = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.MaxRefreshRate = New System.Windows.Forms.TextBox()
        Me.display_resolution = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Display_Graphicscard = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.processor_Maxclockspeed = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.processor_LogicalProcessors = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.processor_Currentclockspeed = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.memory_Speed = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.memory_availableRAM = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.memory_totalram = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.processor_Thread = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.processor_cores = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.processor_name = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Troubleshooting = New System.Windows.Forms.TabPage()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.WinUpdTro = New System.Windows.Forms.Button()
        Me.SearchTroubleshoo = New System.Windows.Forms.Button()
        Me.WMPDVD = New System.Windows.Forms.Button()
        Me.WMPLibrary = New System.Windows.Forms.Button()
        Me.WMPSettings = New System.Windows.Forms.Button()
        Me.Printer = New System.Windows.Forms.Button()
        Me.Power = New System.Windows.Forms.Button()
        Me.SystemMaintenence = New System.Windows.Forms.Button()
        Me.IESafety = New System.Windows.Forms.Button()
        Me.IEPerformance = New System.Windows.Forms.Button()
        Me.IncomingConnections = New System.Windows.Forms.Button()
        Me.NetworkAdapter = New System.Windows.Forms.Button()
        Me.Homegroup = New System.Windows.Forms.Button()
        Me.SharedFolders = New System.Windows.Forms.Button()
        Me.InternetConnections = New System.Windows.Forms.Button()
        Me.HardwareAndDevices = New System.Windows.Forms.Button()
        Me.RecordingAudio = New System.Windows.Forms.Button()
        Me.PlayingAudio = New System.Windows.Forms.Button()
        Me.Additional = New System.Windows.Forms.TabPage()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.wmp = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.recoveryimagecant = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.officedocsdonotopen = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.WindowsScriptHost = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.balloontips = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.TaskbarJumplist = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.FixCorruptedDesktopIcons = New System.Windows.Forms.Button()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.AeroNotWorking = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.RestoreStickyNotes = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.EnableHibernate = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.About = New System.Windows.Forms.TabPage()
        Me.Changelog = New System.Windows.Forms.LinkLabel()
        Me.VersionAbout = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker3 = New System.ComponentModel.BackgroundWorker()
        Me.MyPanel.SuspendLayout()
        CType(Me.SELREFEN_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlFixWin.SuspendLayout()
        Me.Welcome.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FileExplorer.SuspendLayout()
        Me.InternetConnectivity.SuspendLayout()
        Me.Windows11.SuspendLayout()
        Me.WindowsStore.SuspendLayout()
        Me.SystemTools.SuspendLayout()
        Me.QuickFixes.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Evaluation.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Troubleshooting.SuspendLayout()
        Me.Additional.SuspendLayout()
        Me.About.SuspendLayout()
        Me.SuspendLayout()
        '
        'MyPanel
        '
        Me.MyPanel.BackColor = System.Drawing.Color.Gainsboro
        Me.MyPanel.Controls.Add(Me.SELREFEN_Logo)
        Me.MyPanel.Controls.Add(Me.Side_About)
        Me.MyPanel.Controls.Add(Me.SELREFEN)
        Me.MyPanel.Controls.Add(Me.Side_Additional)
        Me.MyPanel.Controls.Add(Me.Side_Troubleshooting)
        Me.MyPanel.Controls.Add(Me.Side_SystemTools)
        Me.MyPanel.Controls.Add(Me.Side_ModernUI)
        Me.MyPanel.Controls.Add(Me.Side_Internet)
        Me.MyPanel.Controls.Add(Me.Side_FileExplorer)
        Me.MyPanel.Controls.Add(Me.Side_Welcome)
        Me.MyPanel.Location = New System.Drawing.Point(-18, -1)
        Me.MyPanel.Name = "MyPanel"
        Me.MyPanel.Size = New System.Drawing.Size(213, 597)
        Me.MyPanel.TabIndex = 0
        '
        'SELREFEN_Logo
        '
        Me.SELREFEN_Logo.BackColor = System.Drawing.Color.Transparent
        Me.SELREFEN_Logo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SELREFEN_Logo.Image = CType(resources.GetObject("SELREFEN_Logo.Image"), System.Drawing.Image)
        Me.SELREFEN_Logo.Location = New System.Drawing.Point(46, 361)
        Me.SELREFEN_Logo.Name = "SELREFEN_Logo"
        Me.SELREFEN_Logo.Size = New System.Drawing.Size(138, 136)
        Me.SELREFEN_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SELREFEN_Logo.TabIndex = 4
        Me.SELREFEN_Logo.TabStop = False
        '
        'Side_About
        '
        Me.Side_About.ActiveLinkColor = System.Drawing.Color.Black
        Me.Side_About.AutoSize = True
        Me.Side_About.BackColor = System.Drawing.Color.Transparent
        Me.Side_About.Font = New System.Drawing.Font("Segoe UI", 11.8!)
        Me.Side_About.ForeColor = System.Drawing.Color.Black
        Me.Side_About.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Side_About.LinkColor = System.Drawing.Color.Black
        Me.Side_About.Location = New System.Drawing.Point(30, 307)
        Me.Side_About.Name = "Side_About"
        Me.Side_About.Size = New System.Drawing.Size(52, 21)
        Me.Side_About.TabIndex = 1
        Me.Side_About.TabStop = True
        Me.Side_About.Text = "About"
        '
        'SELREFEN
        '
        Me.SELREFEN.ActiveLinkColor = System.Drawing.Color.Black
        Me.SELREFEN.AutoSize = True
        Me.SELREFEN.BackColor = System.Drawing.Color.Transparent
        Me.SELREFEN.Font = New System.Drawing.Font("Segoe UI", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.SELREFEN.ForeColor = System.Drawing.Color.Black
        Me.SELREFEN.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.SELREFEN.LinkColor = System.Drawing.Color.Black
        Me.SELREFEN.Location = New System.Drawing.Point(39, 519)
        Me.SELREFEN.Name = "SELREFEN"
        Me.SELREFEN.Size = New System.Drawing.Size(152, 23)
        Me.SELREFEN.TabIndex = 1
        Me.SELREFEN.TabStop = True
        Me.SELREFEN.Text = "Northwind Media"
        '
        'Side_Additional
        '
        Me.Side_Additional.ActiveLinkColor = System.Drawing.Color.Black
        Me.Side_Additional.AutoSize = True
        Me.Side_Additional.BackColor = System.Drawing.Color.Transparent
        Me.Side_Additional.Font = New System.Drawing.Font("Segoe UI", 11.8!)
        Me.Side_Additional.ForeColor = System.Drawing.Color.Black
        Me.Side_Additional.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Side_Additional.LinkColor = System.Drawing.Color.Black
        Me.Side_Additional.Location = New System.Drawing.Point(30, 266)
        Me.Side_Additional.Name = "Side_Additional"
        Me.Side_Additional.Size = New System.Drawing.Size(119, 21)
        Me.Side_Additional.TabIndex = 1
        Me.Side_Additional.TabStop = True
        Me.Side_Additional.Text = "Additional Fixes"
        '
        'Side_Troubleshooting
        '
        Me.Side_Troubleshooting.ActiveLinkColor = System.Drawing.Color.Black
        Me.Side_Troubleshooting.AutoSize = True
        Me.Side_Troubleshooting.BackColor = System.Drawing.Color.Transparent
        Me.Side_Troubleshooting.Font = New System.Drawing.Font("Segoe UI", 11.8!)
        Me.Side_Troubleshooting.ForeColor = System.Drawing.Color.Black
        Me.Side_Troubleshooting.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Side_Troubleshooting.LinkColor = System.Drawing.Color.Black
        Me.Side_Troubleshooting.Location = New System.Drawing.Point(30, 225)
        Me.Side_Troubleshooting.Name = "Side_Troubleshooting"
        Me.Side_Troubleshooting.Size = New System.Drawing.Size(122, 21)
        Me.Side_Troubleshooting.TabIndex = 1
        Me.Side_Troubleshooting.TabStop = True
        Me.Side_Troubleshooting.Text = "Troubleshooters"
        '
        'Side_SystemTools
        '
        Me.Side_SystemTools.ActiveLinkColor = System.Drawing.Color.Black
        Me.Side_SystemTools.AutoSize = True
        Me.Side_SystemTools.BackColor = System.Drawing.Color.Transparent
        Me.Side_SystemTools.Font = New System.Drawing.Font("Segoe UI", 11.8!)
        Me.Side_SystemTools.ForeColor = System.Drawing.Color.Black
        Me.Side_SystemTools.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Side_SystemTools.LinkColor = System.Drawing.Color.Black
        Me.Side_SystemTools.Location = New System.Drawing.Point(30, 184)
        Me.Side_SystemTools.Name = "Side_SystemTools"
        Me.Side_SystemTools.Size = New System.Drawing.Size(100, 21)
        Me.Side_SystemTools.TabIndex = 1
        Me.Side_SystemTools.TabStop = True
        Me.Side_SystemTools.Text = "System Tools"
        '
        'Side_ModernUI
        '
        Me.Side_ModernUI.ActiveLinkColor = System.Drawing.Color.Black
        Me.Side_ModernUI.AutoSize = True
        Me.Side_ModernUI.BackColor = System.Drawing.Color.Transparent
        Me.Side_ModernUI.Font = New System.Drawing.Font("Segoe UI", 11.8!)
        Me.Side_ModernUI.ForeColor = System.Drawing.Color.Black
        Me.Side_ModernUI.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Side_ModernUI.LinkColor = System.Drawing.Color.Black
        Me.Side_ModernUI.Location = New System.Drawing.Point(30, 143)
        Me.Side_ModernUI.Name = "Side_ModernUI"
        Me.Side_ModernUI.Size = New System.Drawing.Size(99, 21)
        Me.Side_ModernUI.TabIndex = 1
        Me.Side_ModernUI.TabStop = True
        Me.Side_ModernUI.Text = "System Fixes"
        '
        'Side_Internet
        '
        Me.Side_Internet.ActiveLinkColor = System.Drawing.Color.Black
        Me.Side_Internet.AutoSize = True
        Me.Side_Internet.BackColor = System.Drawing.Color.Transparent
        Me.Side_Internet.Font = New System.Drawing.Font("Segoe UI", 11.8!)
        Me.Side_Internet.ForeColor = System.Drawing.Color.Black
        Me.Side_Internet.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Side_Internet.LinkColor = System.Drawing.Color.Black
        Me.Side_Internet.Location = New System.Drawing.Point(30, 102)
        Me.Side_Internet.Name = "Side_Internet"
        Me.Side_Internet.Size = New System.Drawing.Size(171, 21)
        Me.Side_Internet.TabIndex = 1
        Me.Side_Internet.TabStop = True
        Me.Side_Internet.Text = "Internet && Connectivity"
        '
        'Side_FileExplorer
        '
        Me.Side_FileExplorer.ActiveLinkColor = System.Drawing.Color.Black
        Me.Side_FileExplorer.AutoSize = True
        Me.Side_FileExplorer.BackColor = System.Drawing.Color.Transparent
        Me.Side_FileExplorer.Font = New System.Drawing.Font("Segoe UI", 11.8!)
        Me.Side_FileExplorer.ForeColor = System.Drawing.Color.Black
        Me.Side_FileExplorer.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Side_FileExplorer.LinkColor = System.Drawing.Color.Black
        Me.Side_FileExplorer.Location = New System.Drawing.Point(30, 61)
        Me.Side_FileExplorer.Name = "Side_FileExplorer"
        Me.Side_FileExplorer.Size = New System.Drawing.Size(95, 21)
        Me.Side_FileExplorer.TabIndex = 1
        Me.Side_FileExplorer.TabStop = True
        Me.Side_FileExplorer.Text = "File Explorer"
        '
        'Side_Welcome
        '
        Me.Side_Welcome.ActiveLinkColor = System.Drawing.Color.Black
        Me.Side_Welcome.AutoSize = True
        Me.Side_Welcome.BackColor = System.Drawing.Color.Transparent
        Me.Side_Welcome.Font = New System.Drawing.Font("Segoe UI", 11.8!)
        Me.Side_Welcome.ForeColor = System.Drawing.Color.Black
        Me.Side_Welcome.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Side_Welcome.LinkColor = System.Drawing.Color.Black
        Me.Side_Welcome.Location = New System.Drawing.Point(30, 20)
        Me.Side_Welcome.Name = "Side_Welcome"
        Me.Side_Welcome.Size = New System.Drawing.Size(74, 21)
        Me.Side_Welcome.TabIndex = 1
        Me.Side_Welcome.TabStop = True
        Me.Side_Welcome.Text = "Welcome"
        '
        'TabControlFixWin
        '
        Me.TabControlFixWin.Controls.Add(Me.Welcome)
        Me.TabControlFixWin.Controls.Add(Me.FileExplorer)
        Me.TabControlFixWin.Controls.Add(Me.InternetConnectivity)
        Me.TabControlFixWin.Controls.Add(Me.Windows11)
        Me.TabControlFixWin.Controls.Add(Me.WindowsStore)
        Me.TabControlFixWin.Controls.Add(Me.SystemTools)
        Me.TabControlFixWin.Controls.Add(Me.QuickFixes)
        Me.TabControlFixWin.Controls.Add(Me.Evaluation)
        Me.TabControlFixWin.Controls.Add(Me.Troubleshooting)
        Me.TabControlFixWin.Controls.Add(Me.Additional)
        Me.TabControlFixWin.Controls.Add(Me.About)
        Me.TabControlFixWin.Location = New System.Drawing.Point(199, 5)
        Me.TabControlFixWin.Name = "TabControlFixWin"
        Me.TabControlFixWin.SelectedIndex = 0
        Me.TabControlFixWin.Size = New System.Drawing.Size(613, 553)
        Me.TabControlFixWin.TabIndex = 3
        '
        'Welcome
        '
        Me.Welcome.BackColor = System.Drawing.Color.White
        Me.Welcome.Controls.Add(Me.PictureBox1)
        Me.Welcome.Controls.Add(Me.Button1)
        Me.Welcome.Controls.Add(Me.CommandLink1)
        Me.Welcome.Controls.Add(Me.username)
        Me.Welcome.Controls.Add(Me.ram)
        Me.Welcome.Controls.Add(Me.bit1)
        Me.Welcome.Controls.Add(Me.processor)
        Me.Welcome.Controls.Add(Me.os)
        Me.Welcome.Controls.Add(Me.CreateRestorePoint)
        Me.Welcome.Controls.Add(Me.reregisterapps)
        Me.Welcome.Controls.Add(Me.SystemFileChecker)
        Me.Welcome.Location = New System.Drawing.Point(4, 26)
        Me.Welcome.Name = "Welcome"
        Me.Welcome.Padding = New System.Windows.Forms.Padding(3)
        Me.Welcome.Size = New System.Drawing.Size(605, 523)
        Me.Welcome.TabIndex = 0
        Me.Welcome.Text = "Welcome"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(410, 81)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(181, 181)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(226, 476)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(172, 32)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Search For More Fixes"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CommandLink1
        '
        Me.CommandLink1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CommandLink1.image = Nothing
        Me.CommandLink1.Location = New System.Drawing.Point(313, 395)
        Me.CommandLink1.Name = "CommandLink1"
        Me.CommandLink1.Size = New System.Drawing.Size(286, 74)
        Me.CommandLink1.SupplementalExplaination = "使用 DISM，修复损坏的 Windows 组件存储。"
        Me.CommandLink1.TabIndex = 13
        Me.CommandLink1.Text = "Repair Windows System Image"
        Me.CommandLink1.UseVisualStyleBackColor = True
        '
        'username
        '
        Me.username.AutoSize = True
        Me.username.Font = New System.Drawing.Font("Segoe UI Light", 16.25!)
        Me.username.Location = New System.Drawing.Point(9, 185)
        Me.username.Name = "username"
        Me.username.Size = New System.Drawing.Size(106, 30)
        Me.username.TabIndex = 11
        Me.username.Text = "Username"
        '
        'ram
        '
        Me.ram.AutoSize = True
        Me.ram.Font = New System.Drawing.Font("Segoe UI Light", 16.25!)
        Me.ram.Location = New System.Drawing.Point(9, 142)
        Me.ram.Name = "ram"
        Me.ram.Size = New System.Drawing.Size(41, 30)
        Me.ram.TabIndex = 11
        Me.ram.Text = "OS"
        '
        'bit1
        '
        Me.bit1.AutoSize = True
        Me.bit1.Font = New System.Drawing.Font("Segoe UI Light", 16.25!)
        Me.bit1.Location = New System.Drawing.Point(9, 99)
        Me.bit1.Name = "bit1"
        Me.bit1.Size = New System.Drawing.Size(41, 30)
        Me.bit1.TabIndex = 11
        Me.bit1.Text = "OS"
        '
        'processor
        '
        Me.processor.AutoSize = True
        Me.processor.Font = New System.Drawing.Font("Segoe UI Light", 16.25!)
        Me.processor.Location = New System.Drawing.Point(9, 56)
        Me.processor.Name = "processor"
        Me.processor.Size = New System.Drawing.Size(41, 30)
        Me.processor.TabIndex = 11
        Me.processor.Text = "OS"
        '
        'os
        '
        Me.os.AutoSize = True
        Me.os.Font = New System.Drawing.Font("Segoe UI Light", 16.25!)
        Me.os.Location = New System.Drawing.Point(9, 13)
        Me.os.Name = "os"
        Me.os.Size = New System.Drawing.Size(41, 30)
        Me.os.TabIndex = 11
        Me.os.Text = "OS"
        '
        'CreateRestorePoint
        '
        Me.CreateRestorePoint.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CreateRestorePoint.image = Nothing
        Me.CreateRestorePoint.Location = New System.Drawing.Point(15, 395)
        Me.CreateRestorePoint.Name = "CreateRestorePoint"
        Me.CreateRestorePoint.Size = New System.Drawing.Size(286, 74)
        Me.CreateRestorePoint.SupplementalExplaination = "在继续之前，我们强烈建议您创建一个系统还原点。"
        Me.CreateRestorePoint.TabIndex = 10
        Me.CreateRestorePoint.Text = "Create Restore Point"
        Me.CreateRestorePoint.UseVisualStyleBackColor = True
        '
        'reregisterapps
        '
        Me.reregisterapps.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.reregisterapps.image = Nothing
        Me.reregisterapps.Location = New System.Drawing.Point(313, 295)
        Me.reregisterapps.Name = "reregisterapps"
        Me.reregisterapps.Size = New System.Drawing.Size(286, 74)
        Me.reregisterapps.SupplementalExplaination = "如果某些商店应用程序损坏且无法启动，请通过 PowerShell 重新注册它们。"
        Me.reregisterapps.TabIndex = 9
        Me.reregisterapps.Text = "Re-Register Store Apps"
        Me.reregisterapps.UseVisualStyleBackColor = True
        '
        'SystemFileChecker
        '
        Me.SystemFileChecker.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SystemFileChecker.image = Nothing
        Me.SystemFileChecker.Location = New System.Drawing.Point(15, 295)
        Me.SystemFileChecker.Name = "SystemFileChecker"
        Me.SystemFileChecker.Size = New System.Drawing.Size(286, 74)
        Me.SystemFileChecker.SupplementalExplaination = "我们建议您首先运行系统文件检查器来修复损坏的系统文件（如果有）"
        Me.SystemFileChecker.TabIndex = 9
        Me.SystemFileChecker.Text = "System File Checker Utility"
        Me.SystemFileChecker.UseVisualStyleBackColor = True
        '
        'FileExplorer
        '
        Me.FileExplorer.BackColor = System.Drawing.Color.White
        Me.FileExplorer.Controls.Add(Me.RecycleBinIsGreyedOut)
        Me.FileExplorer.Controls.Add(Me.Label76)
        Me.FileExplorer.Controls.Add(Me.Button77)
        Me.FileExplorer.Controls.Add(Me.showhiddenfiles)
        Me.FileExplorer.Controls.Add(Me.ClassNotRegistred)
        Me.FileExplorer.Controls.Add(Me.Label55)
        Me.FileExplorer.Controls.Add(Me.CDDriveOrDVD)
        Me.FileExplorer.Controls.Add(Me.ResetRecycleBin)
        Me.FileExplorer.Controls.Add(Me.ThumbnailsNotShowing)
        Me.FileExplorer.Controls.Add(Me.ExplorerDoesNTStart)
        Me.FileExplorer.Controls.Add(Me.FixRecycleBinIcon)
        Me.FileExplorer.Controls.Add(Me.FixFolderOptions)
        Me.FileExplorer.Controls.Add(Me.Label51)
        Me.FileExplorer.Controls.Add(Me.WerMgrorWerFault2)
        Me.FileExplorer.Controls.Add(Me.WerMgrorWerFault)
        Me.FileExplorer.Controls.Add(Me.Label40)
        Me.FileExplorer.Controls.Add(Me.Button11)
        Me.FileExplorer.Controls.Add(Me.Button10)
        Me.FileExplorer.Controls.Add(Me.Button9)
        Me.FileExplorer.Controls.Add(Me.Button8)
        Me.FileExplorer.Controls.Add(Me.Button7)
        Me.FileExplorer.Controls.Add(Me.Button6)
        Me.FileExplorer.Controls.Add(Me.Button5)
        Me.FileExplorer.Controls.Add(Me.Button4)
        Me.FileExplorer.Controls.Add(Me.Button3)
        Me.FileExplorer.Controls.Add(Me.Button2)
        Me.FileExplorer.Controls.Add(Me.RecycleBinIconMissing)
        Me.FileExplorer.Controls.Add(Me.Label36)
        Me.FileExplorer.Controls.Add(Me.Label4)
        Me.FileExplorer.Controls.Add(Me.Label9)
        Me.FileExplorer.Controls.Add(Me.Label8)
        Me.FileExplorer.Controls.Add(Me.Label7)
        Me.FileExplorer.Controls.Add(Me.Label6)
        Me.FileExplorer.Controls.Add(Me.Label5)
        Me.FileExplorer.Location = New System.Drawing.Point(4, 22)
        Me.FileExplorer.Name = "FileExplorer"
        Me.FileExplorer.Size = New System.Drawing.Size(605, 527)
        Me.FileExplorer.TabIndex = 1
        Me.FileExplorer.Text = "File Explorer"
        '
        'RecycleBinIsGreyedOut
        '
        Me.RecycleBinIsGreyedOut.Location = New System.Drawing.Point(509, 485)
        Me.RecycleBinIsGreyedOut.Name = "RecycleBinIsGreyedOut"
        Me.RecycleBinIsGreyedOut.Size = New System.Drawing.Size(60, 26)
        Me.RecycleBinIsGreyedOut.TabIndex = 21
        Me.RecycleBinIsGreyedOut.Text = "Fix"
        Me.RecycleBinIsGreyedOut.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(20, 489)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(391, 17)
        Me.Label76.TabIndex = 20
        Me.Label76.Text = "Windows 11 桌面图标设置中的回收站显示为灰色"
        '
        'Button77
        '
        Me.Button77.Location = New System.Drawing.Point(574, 485)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(22, 26)
        Me.Button77.TabIndex = 19
        Me.Button77.Text = "?"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'showhiddenfiles
        '
        Me.showhiddenfiles.Location = New System.Drawing.Point(509, 444)
        Me.showhiddenfiles.Name = "showhiddenfiles"
        Me.showhiddenfiles.Size = New System.Drawing.Size(60, 26)
        Me.showhiddenfiles.TabIndex = 15
        Me.showhiddenfiles.Text = "Fix"
        Me.showhiddenfiles.UseVisualStyleBackColor = True
        '
        'ClassNotRegistred
        '
        Me.ClassNotRegistred.Location = New System.Drawing.Point(508, 399)
        Me.ClassNotRegistred.Name = "ClassNotRegistred"
        Me.ClassNotRegistred.Size = New System.Drawing.Size(60, 26)
        Me.ClassNotRegistred.TabIndex = 5
        Me.ClassNotRegistred.Text = "Fix"
        Me.ClassNotRegistred.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(20, 448)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(448, 17)
        Me.Label55.TabIndex = 14
        Me.Label55.Text = "文件夹选项中未显示““显示隐藏的文件、文件夹和驱动器””选项"
        '
        'CDDriveOrDVD
        '
        Me.CDDriveOrDVD.Location = New System.Drawing.Point(508, 356)
        Me.CDDriveOrDVD.Name = "CDDriveOrDVD"
        Me.CDDriveOrDVD.Size = New System.Drawing.Size(60, 26)
        Me.CDDriveOrDVD.TabIndex = 5
        Me.CDDriveOrDVD.Text = "Fix"
        Me.CDDriveOrDVD.UseVisualStyleBackColor = True
        '
        'ResetRecycleBin
        '
        Me.ResetRecycleBin.Location = New System.Drawing.Point(508, 312)
        Me.ResetRecycleBin.Name = "ResetRecycleBin"
        Me.ResetRecycleBin.Size = New System.Drawing.Size(60, 26)
        Me.ResetRecycleBin.TabIndex = 5
        Me.ResetRecycleBin.Text = "Fix"
        Me.ResetRecycleBin.UseVisualStyleBackColor = True
        '
        'ThumbnailsNotShowing
        '
        Me.ThumbnailsNotShowing.Location = New System.Drawing.Point(508, 267)
        Me.ThumbnailsNotShowing.Name = "ThumbnailsNotShowing"
        Me.ThumbnailsNotShowing.Size = New System.Drawing.Size(60, 26)
        Me.ThumbnailsNotShowing.TabIndex = 5
        Me.ThumbnailsNotShowing.Text = "Fix"
        Me.ThumbnailsNotShowing.UseVisualStyleBackColor = True
        '
        'ExplorerDoesNTStart
        '
        Me.ExplorerDoesNTStart.Location = New System.Drawing.Point(508, 220)
        Me.ExplorerDoesNTStart.Name = "ExplorerDoesNTStart"
        Me.ExplorerDoesNTStart.Size = New System.Drawing.Size(60, 26)
        Me.ExplorerDoesNTStart.TabIndex = 5
        Me.ExplorerDoesNTStart.Text = "Fix"
        Me.ExplorerDoesNTStart.UseVisualStyleBackColor = True
        '
        'FixRecycleBinIcon
        '
        Me.FixRecycleBinIcon.Location = New System.Drawing.Point(508, 174)
        Me.FixRecycleBinIcon.Name = "FixRecycleBinIcon"
        Me.FixRecycleBinIcon.Size = New System.Drawing.Size(60, 26)
        Me.FixRecycleBinIcon.TabIndex = 5
        Me.FixRecycleBinIcon.Text = "Fix"
        Me.FixRecycleBinIcon.UseVisualStyleBackColor = True
        '
        'FixFolderOptions
        '
        Me.FixFolderOptions.Location = New System.Drawing.Point(508, 126)
        Me.FixFolderOptions.Name = "FixFolderOptions"
        Me.FixFolderOptions.Size = New System.Drawing.Size(60, 26)
        Me.FixFolderOptions.TabIndex = 5
        Me.FixFolderOptions.Text = "Fix"
        Me.FixFolderOptions.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(20, 404)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(427, 22)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "文件资源管理器或 Internet Explorer 中出现““类未注册””错误"
        '
        'WerMgrorWerFault2
        '
        Me.WerMgrorWerFault2.Location = New System.Drawing.Point(509, 83)
        Me.WerMgrorWerFault2.Name = "WerMgrorWerFault2"
        Me.WerMgrorWerFault2.Size = New System.Drawing.Size(60, 26)
        Me.WerMgrorWerFault2.TabIndex = 5
        Me.WerMgrorWerFault2.Text = "Fix 2"
        Me.WerMgrorWerFault2.UseVisualStyleBackColor = True
        '
        'WerMgrorWerFault
        '
        Me.WerMgrorWerFault.Location = New System.Drawing.Point(508, 53)
        Me.WerMgrorWerFault.Name = "WerMgrorWerFault"
        Me.WerMgrorWerFault.Size = New System.Drawing.Size(60, 26)
        Me.WerMgrorWerFault.TabIndex = 5
        Me.WerMgrorWerFault.Text = "Fix 1"
        Me.WerMgrorWerFault.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(20, 361)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(427, 22)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "Windows 或其他程序无法识别 CD 驱动器或 DVD 驱动器"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(574, 444)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(22, 26)
        Me.Button11.TabIndex = 5
        Me.Button11.Text = "?"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(574, 399)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(22, 26)
        Me.Button10.TabIndex = 5
        Me.Button10.Text = "?"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(574, 356)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(22, 26)
        Me.Button9.TabIndex = 5
        Me.Button9.Text = "?"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(574, 312)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(22, 26)
        Me.Button8.TabIndex = 5
        Me.Button8.Text = "?"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(574, 267)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(22, 26)
        Me.Button7.TabIndex = 5
        Me.Button7.Text = "?"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(574, 220)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(22, 26)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "?"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(574, 174)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(22, 26)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "?"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(574, 126)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(22, 26)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "?"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(574, 68)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(22, 26)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "?"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(574, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(22, 26)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "?"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RecycleBinIconMissing
        '
        Me.RecycleBinIconMissing.Location = New System.Drawing.Point(508, 17)
        Me.RecycleBinIconMissing.Name = "RecycleBinIconMissing"
        Me.RecycleBinIconMissing.Size = New System.Drawing.Size(60, 26)
        Me.RecycleBinIconMissing.TabIndex = 5
        Me.RecycleBinIconMissing.Text = "Fix"
        Me.RecycleBinIconMissing.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(20, 315)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(427, 22)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "重置回收站。 回收站已损坏。"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(245, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "桌面上缺少回收站图标"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(20, 270)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(427, 23)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "文件资源管理器中不显示缩略图"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(20, 224)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(427, 23)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "在 Windows 中启动时资源管理器不会启动"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(20, 179)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(427, 23)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "修复回收站图标不自动刷新的问题"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(20, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(465, 40)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "控制面板中缺少文件资源管理器选项或已被管理员或恶意软件禁用"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(20, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(465, 40)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "WerMgr.exe 或 WerFault.exe 应用程序错误。 无法读取引用内存中的指令。 单击““确定””终止程序"
        '
        'InternetConnectivity
        '
        Me.InternetConnectivity.BackColor = System.Drawing.Color.White
        Me.InternetConnectivity.Controls.Add(Me.Button73)
        Me.InternetConnectivity.Controls.Add(Me.TelnetIsNotRecognised)
        Me.InternetConnectivity.Controls.Add(Me.Label74)
        Me.InternetConnectivity.Controls.Add(Me.Button12)
        Me.InternetConnectivity.Controls.Add(Me.winsock)
        Me.InternetConnectivity.Controls.Add(Me.Button13)
        Me.InternetConnectivity.Controls.Add(Me.internetoptionsmissing)
        Me.InternetConnectivity.Controls.Add(Me.Button14)
        Me.InternetConnectivity.Controls.Add(Me.OptimizeIE)
        Me.InternetConnectivity.Controls.Add(Me.Button15)
        Me.InternetConnectivity.Controls.Add(Me.RuntimeErrors)
        Me.InternetConnectivity.Controls.Add(Me.Button16)
        Me.InternetConnectivity.Controls.Add(Me.ResetIE)
        Me.InternetConnectivity.Controls.Add(Me.Button17)
        Me.InternetConnectivity.Controls.Add(Me.Label58)
        Me.InternetConnectivity.Controls.Add(Me.Button18)
        Me.InternetConnectivity.Controls.Add(Me.ResetWindowsFirewall)
        Me.InternetConnectivity.Controls.Add(Me.Button19)
        Me.InternetConnectivity.Controls.Add(Me.Label56)
        Me.InternetConnectivity.Controls.Add(Me.Button20)
        Me.InternetConnectivity.Controls.Add(Me.ClearWindowsUpdateHistory)
        Me.InternetConnectivity.Controls.Add(Me.Button21)
        Me.InternetConnectivity.Controls.Add(Me.Label45)
        Me.InternetConnectivity.Controls.Add(Me.FixDNSResolverCache)
        Me.InternetConnectivity.Controls.Add(Me.Label44)
        Me.InternetConnectivity.Controls.Add(Me.ResetInternetProtocol)
        Me.InternetConnectivity.Controls.Add(Me.Label41)
        Me.InternetConnectivity.Controls.Add(Me.RightClickMenuIEDisabled)
        Me.InternetConnectivity.Controls.Add(Me.Label14)
        Me.InternetConnectivity.Controls.Add(Me.Label13)
        Me.InternetConnectivity.Controls.Add(Me.Label12)
        Me.InternetConnectivity.Controls.Add(Me.Label11)
        Me.InternetConnectivity.Controls.Add(Me.Label10)
        Me.InternetConnectivity.Location = New System.Drawing.Point(4, 22)
        Me.InternetConnectivity.Name = "InternetConnectivity"
        Me.InternetConnectivity.Size = New System.Drawing.Size(605, 527)
        Me.InternetConnectivity.TabIndex = 2
        Me.InternetConnectivity.Text = "Internet && Connectivity"
        '
        'Button73
        '
        Me.Button73.Location = New System.Drawing.Point(573, 485)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(22, 26)
        Me.Button73.TabIndex = 18
        Me.Button73.Text = "?"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'TelnetIsNotRecognised
        '
        Me.TelnetIsNotRecognised.Location = New System.Drawing.Point(507, 485)
        Me.TelnetIsNotRecognised.Name = "TelnetIsNotRecognised"
        Me.TelnetIsNotRecognised.Size = New System.Drawing.Size(60, 26)
        Me.TelnetIsNotRecognised.TabIndex = 17
        Me.TelnetIsNotRecognised.Text = "Fix"
        Me.TelnetIsNotRecognised.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(20, 489)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(454, 22)
        Me.Label74.TabIndex = 16
        Me.Label74.Text = "Telnet 不被识别为内部或外部命令"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(573, 447)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(22, 26)
        Me.Button12.TabIndex = 6
        Me.Button12.Text = "?"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'winsock
        '
        Me.winsock.Location = New System.Drawing.Point(507, 447)
        Me.winsock.Name = "winsock"
        Me.winsock.Size = New System.Drawing.Size(60, 26)
        Me.winsock.TabIndex = 6
        Me.winsock.Text = "Fix"
        Me.winsock.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(573, 401)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(22, 26)
        Me.Button13.TabIndex = 7
        Me.Button13.Text = "?"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'internetoptionsmissing
        '
        Me.internetoptionsmissing.Location = New System.Drawing.Point(507, 401)
        Me.internetoptionsmissing.Name = "internetoptionsmissing"
        Me.internetoptionsmissing.Size = New System.Drawing.Size(60, 26)
        Me.internetoptionsmissing.TabIndex = 6
        Me.internetoptionsmissing.Text = "Fix"
        Me.internetoptionsmissing.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(573, 353)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(22, 26)
        Me.Button14.TabIndex = 8
        Me.Button14.Text = "?"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'OptimizeIE
        '
        Me.OptimizeIE.Location = New System.Drawing.Point(507, 353)
        Me.OptimizeIE.Name = "OptimizeIE"
        Me.OptimizeIE.Size = New System.Drawing.Size(60, 26)
        Me.OptimizeIE.TabIndex = 6
        Me.OptimizeIE.Text = "Fix"
        Me.OptimizeIE.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(573, 305)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(22, 26)
        Me.Button15.TabIndex = 9
        Me.Button15.Text = "?"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'RuntimeErrors
        '
        Me.RuntimeErrors.Location = New System.Drawing.Point(507, 305)
        Me.RuntimeErrors.Name = "RuntimeErrors"
        Me.RuntimeErrors.Size = New System.Drawing.Size(60, 26)
        Me.RuntimeErrors.TabIndex = 6
        Me.RuntimeErrors.Text = "Fix"
        Me.RuntimeErrors.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(573, 257)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(22, 26)
        Me.Button16.TabIndex = 10
        Me.Button16.Text = "?"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'ResetIE
        '
        Me.ResetIE.Location = New System.Drawing.Point(507, 257)
        Me.ResetIE.Name = "ResetIE"
        Me.ResetIE.Size = New System.Drawing.Size(60, 26)
        Me.ResetIE.TabIndex = 6
        Me.ResetIE.Text = "Fix"
        Me.ResetIE.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(573, 208)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(22, 26)
        Me.Button17.TabIndex = 11
        Me.Button17.Text = "?"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(20, 451)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(427, 22)
        Me.Label58.TabIndex = 5
        Me.Label58.Text = "连接互联网困难？ 修复 Winsock（重置目录）"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(573, 161)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(22, 26)
        Me.Button18.TabIndex = 12
        Me.Button18.Text = "?"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'ResetWindowsFirewall
        '
        Me.ResetWindowsFirewall.Location = New System.Drawing.Point(507, 209)
        Me.ResetWindowsFirewall.Name = "ResetWindowsFirewall"
        Me.ResetWindowsFirewall.Size = New System.Drawing.Size(60, 26)
        Me.ResetWindowsFirewall.TabIndex = 6
        Me.ResetWindowsFirewall.Text = "Fix"
        Me.ResetWindowsFirewall.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(573, 113)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(22, 26)
        Me.Button19.TabIndex = 13
        Me.Button19.Text = "?"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(20, 396)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(427, 37)
        Me.Label56.TabIndex = 5
        Me.Label56.Text = "Internet Options are missing in Settings under ""Advanced"" tab of ""Internet Option" &
    "s"" dialog box"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(573, 64)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(22, 26)
        Me.Button20.TabIndex = 14
        Me.Button20.Text = "?"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'ClearWindowsUpdateHistory
        '
        Me.ClearWindowsUpdateHistory.Location = New System.Drawing.Point(507, 161)
        Me.ClearWindowsUpdateHistory.Name = "ClearWindowsUpdateHistory"
        Me.ClearWindowsUpdateHistory.Size = New System.Drawing.Size(60, 26)
        Me.ClearWindowsUpdateHistory.TabIndex = 6
        Me.ClearWindowsUpdateHistory.Text = "Fix"
        Me.ClearWindowsUpdateHistory.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(573, 17)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(22, 26)
        Me.Button21.TabIndex = 15
        Me.Button21.Text = "?"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(20, 350)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(427, 34)
        Me.Label45.TabIndex = 5
        Me.Label45.Text = "Optimize Internet Explorer maximum connections per server to download more than tw" &
    "o files at the same time"
        '
        'FixDNSResolverCache
        '
        Me.FixDNSResolverCache.Location = New System.Drawing.Point(507, 113)
        Me.FixDNSResolverCache.Name = "FixDNSResolverCache"
        Me.FixDNSResolverCache.Size = New System.Drawing.Size(60, 26)
        Me.FixDNSResolverCache.TabIndex = 6
        Me.FixDNSResolverCache.Text = "Fix"
        Me.FixDNSResolverCache.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(20, 305)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(427, 34)
        Me.Label44.TabIndex = 5
        Me.Label44.Text = "Runtime errors are appearing in Internet Explorer while surfing"
        '
        'ResetInternetProtocol
        '
        Me.ResetInternetProtocol.Location = New System.Drawing.Point(507, 65)
        Me.ResetInternetProtocol.Name = "ResetInternetProtocol"
        Me.ResetInternetProtocol.Size = New System.Drawing.Size(60, 26)
        Me.ResetInternetProtocol.TabIndex = 6
        Me.ResetInternetProtocol.Text = "Fix"
        Me.ResetInternetProtocol.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(20, 258)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(427, 34)
        Me.Label41.TabIndex = 5
        Me.Label41.Text = "Reset Internet Explorer To Default Configuration."
        '
        'RightClickMenuIEDisabled
        '
        Me.RightClickMenuIEDisabled.Location = New System.Drawing.Point(507, 17)
        Me.RightClickMenuIEDisabled.Name = "RightClickMenuIEDisabled"
        Me.RightClickMenuIEDisabled.Size = New System.Drawing.Size(60, 26)
        Me.RightClickMenuIEDisabled.TabIndex = 6
        Me.RightClickMenuIEDisabled.Text = "Fix"
        Me.RightClickMenuIEDisabled.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(20, 199)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(427, 35)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Problem with Windows Firewall settings. Reset Windows Firewall Configuration"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(20, 163)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(427, 35)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Long list of failed and installed updates. Clear Windows Update History"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(20, 110)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(427, 36)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Problem regarding DNS resolution. Fix it by clearing DNS resolver cache"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(20, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(427, 42)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Cannot connect to internet. There's some problem in Internet Protocol (TCP/IP)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(337, 17)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Right Click Context Menu of Internet Explorer is disabled"
        '
        'Windows11
        '
        Me.Windows11.BackColor = System.Drawing.Color.White
        Me.Windows11.Controls.Add(Me.Button78)
        Me.Windows11.Controls.Add(Me.Button75)
        Me.Windows11.Controls.Add(Me.BatteryRemainingTime)
        Me.Windows11.Controls.Add(Me.WslRegisterDistributionFailed)
        Me.Windows11.Controls.Add(Me.Label77)
        Me.Windows11.Controls.Add(Me.Label75)
        Me.Windows11.Controls.Add(Me.Button70)
        Me.Windows11.Controls.Add(Me.WindowsUpdateSpecialError)
        Me.Windows11.Controls.Add(Me.Label73)
        Me.Windows11.Controls.Add(Me.Button66)
        Me.Windows11.Controls.Add(Me.WindowsSandboxFailedToStart)
        Me.Windows11.Controls.Add(Me.Label43)
        Me.Windows11.Controls.Add(Me.Button46)
        Me.Windows11.Controls.Add(Me.MultipleEntriesFix2)
        Me.Windows11.Controls.Add(Me.MultipleEntriesFix1)
        Me.Windows11.Controls.Add(Me.Label20)
        Me.Windows11.Controls.Add(Me.Button53)
        Me.Windows11.Controls.Add(Me.Button52)
        Me.Windows11.Controls.Add(Me.Button42)
        Me.Windows11.Controls.Add(Me.Button43)
        Me.Windows11.Controls.Add(Me.dism)
        Me.Windows11.Controls.Add(Me.WinUpdatesStuck)
        Me.Windows11.Controls.Add(Me.Wifidoesntwork)
        Me.Windows11.Controls.Add(Me.Button44)
        Me.Windows11.Controls.Add(Me.StartMenuDoesNTOpen)
        Me.Windows11.Controls.Add(Me.Label46)
        Me.Windows11.Controls.Add(Me.Button45)
        Me.Windows11.Controls.Add(Me.Label1)
        Me.Windows11.Controls.Add(Me.Label60)
        Me.Windows11.Controls.Add(Me.Label39)
        Me.Windows11.Controls.Add(Me.Label37)
        Me.Windows11.Controls.Add(Me.Revert)
        Me.Windows11.Controls.Add(Me.Label38)
        Me.Windows11.Controls.Add(Me.DisableOnedrive)
        Me.Windows11.Controls.Add(Me.ResetPCSettings)
        Me.Windows11.Location = New System.Drawing.Point(4, 22)
        Me.Windows11.Name = "Windows11"
        Me.Windows11.Size = New System.Drawing.Size(605, 527)
        Me.Windows11.TabIndex = 8
        Me.Windows11.Text = "Page 1"
        '
        'Button78
        '
        Me.Button78.Location = New System.Drawing.Point(575, 483)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(22, 26)
        Me.Button78.TabIndex = 35
        Me.Button78.Text = "?"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(574, 446)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(22, 26)
        Me.Button75.TabIndex = 41
        Me.Button75.Text = "?"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'BatteryRemainingTime
        '
        Me.BatteryRemainingTime.Location = New System.Drawing.Point(508, 483)
        Me.BatteryRemainingTime.Name = "BatteryRemainingTime"
        Me.BatteryRemainingTime.Size = New System.Drawing.Size(60, 26)
        Me.BatteryRemainingTime.TabIndex = 34
        Me.BatteryRemainingTime.Text = "Fix"
        Me.BatteryRemainingTime.UseVisualStyleBackColor = True
        '
        'WslRegisterDistributionFailed
        '
        Me.WslRegisterDistributionFailed.Location = New System.Drawing.Point(507, 446)
        Me.WslRegisterDistributionFailed.Name = "WslRegisterDistributionFailed"
        Me.WslRegisterDistributionFailed.Size = New System.Drawing.Size(60, 26)
        Me.WslRegisterDistributionFailed.TabIndex = 40
        Me.WslRegisterDistributionFailed.Text = "Fix"
        Me.WslRegisterDistributionFailed.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(21, 487)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(432, 22)
        Me.Label77.TabIndex = 33
        Me.Label77.Text = "Battery Remaining Time Not Visible in Battery Layout"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(20, 450)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(432, 22)
        Me.Label75.TabIndex = 39
        Me.Label75.Text = "WslRegisterDistribution failed with error: 0x8007019e && 0x8000000d"
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(574, 404)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(22, 26)
        Me.Button70.TabIndex = 38
        Me.Button70.Text = "?"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'WindowsUpdateSpecialError
        '
        Me.WindowsUpdateSpecialError.Location = New System.Drawing.Point(507, 404)
        Me.WindowsUpdateSpecialError.Name = "WindowsUpdateSpecialError"
        Me.WindowsUpdateSpecialError.Size = New System.Drawing.Size(60, 26)
        Me.WindowsUpdateSpecialError.TabIndex = 37
        Me.WindowsUpdateSpecialError.Text = "Fix"
        Me.WindowsUpdateSpecialError.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(20, 408)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(432, 22)
        Me.Label73.TabIndex = 36
        Me.Label73.Text = "Windows Update Error 0x80070057"
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(574, 362)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(22, 26)
        Me.Button66.TabIndex = 35
        Me.Button66.Text = "?"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'WindowsSandboxFailedToStart
        '
        Me.WindowsSandboxFailedToStart.Location = New System.Drawing.Point(507, 362)
        Me.WindowsSandboxFailedToStart.Name = "WindowsSandboxFailedToStart"
        Me.WindowsSandboxFailedToStart.Size = New System.Drawing.Size(60, 26)
        Me.WindowsSandboxFailedToStart.TabIndex = 34
        Me.WindowsSandboxFailedToStart.Text = "Fix"
        Me.WindowsSandboxFailedToStart.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(20, 355)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(432, 36)
        Me.Label43.TabIndex = 33
        Me.Label43.Text = "Windows Sandbox启动失败，错误0x80070057，参数不正确"
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(574, 311)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(22, 26)
        Me.Button46.TabIndex = 32
        Me.Button46.Text = "?"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'MultipleEntriesFix2
        '
        Me.MultipleEntriesFix2.Location = New System.Drawing.Point(507, 310)
        Me.MultipleEntriesFix2.Name = "MultipleEntriesFix2"
        Me.MultipleEntriesFix2.Size = New System.Drawing.Size(60, 26)
        Me.MultipleEntriesFix2.TabIndex = 31
        Me.MultipleEntriesFix2.Text = "Fix 2"
        Me.MultipleEntriesFix2.UseVisualStyleBackColor = True
        '
        'MultipleEntriesFix1
        '
        Me.MultipleEntriesFix1.Location = New System.Drawing.Point(431, 310)
        Me.MultipleEntriesFix1.Name = "MultipleEntriesFix1"
        Me.MultipleEntriesFix1.Size = New System.Drawing.Size(60, 26)
        Me.MultipleEntriesFix1.TabIndex = 31
        Me.MultipleEntriesFix1.Text = "Fix 1"
        Me.MultipleEntriesFix1.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(20, 315)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(405, 22)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "文件资源管理器中有多个 OneDrive 条目"
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(574, 266)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(22, 26)
        Me.Button53.TabIndex = 26
        Me.Button53.Text = "?"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(574, 219)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(22, 26)
        Me.Button52.TabIndex = 26
        Me.Button52.Text = "?"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(574, 176)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(22, 26)
        Me.Button42.TabIndex = 26
        Me.Button42.Text = "?"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(574, 108)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(22, 26)
        Me.Button43.TabIndex = 27
        Me.Button43.Text = "?"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'dism
        '
        Me.dism.Location = New System.Drawing.Point(508, 17)
        Me.dism.Name = "dism"
        Me.dism.Size = New System.Drawing.Size(60, 26)
        Me.dism.TabIndex = 11
        Me.dism.Text = "Fix"
        Me.dism.UseVisualStyleBackColor = True
        '
        'WinUpdatesStuck
        '
        Me.WinUpdatesStuck.Location = New System.Drawing.Point(507, 266)
        Me.WinUpdatesStuck.Name = "WinUpdatesStuck"
        Me.WinUpdatesStuck.Size = New System.Drawing.Size(60, 26)
        Me.WinUpdatesStuck.TabIndex = 19
        Me.WinUpdatesStuck.Text = "Fix"
        Me.WinUpdatesStuck.UseVisualStyleBackColor = True
        '
        'Wifidoesntwork
        '
        Me.Wifidoesntwork.Location = New System.Drawing.Point(507, 219)
        Me.Wifidoesntwork.Name = "Wifidoesntwork"
        Me.Wifidoesntwork.Size = New System.Drawing.Size(60, 26)
        Me.Wifidoesntwork.TabIndex = 19
        Me.Wifidoesntwork.Text = "Fix"
        Me.Wifidoesntwork.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(574, 63)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(22, 26)
        Me.Button44.TabIndex = 28
        Me.Button44.Text = "?"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'StartMenuDoesNTOpen
        '
        Me.StartMenuDoesNTOpen.Location = New System.Drawing.Point(507, 176)
        Me.StartMenuDoesNTOpen.Name = "StartMenuDoesNTOpen"
        Me.StartMenuDoesNTOpen.Size = New System.Drawing.Size(60, 26)
        Me.StartMenuDoesNTOpen.TabIndex = 19
        Me.StartMenuDoesNTOpen.Text = "Fix"
        Me.StartMenuDoesNTOpen.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(20, 270)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(432, 22)
        Me.Label46.TabIndex = 18
        Me.Label46.Text = "Windows 更新在升级后无法下载更新。"
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(574, 17)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(22, 26)
        Me.Button45.TabIndex = 29
        Me.Button45.Text = "?"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 223)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(432, 22)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "升级到 Windows 11 后 Wi-Fi 无法使用。"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(20, 16)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(432, 40)
        Me.Label60.TabIndex = 10
        Me.Label60.Text = "Windows 组件存储已损坏。 使用部署映像和服务管理 (DISM) 修复它"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(20, 180)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(432, 22)
        Me.Label39.TabIndex = 18
        Me.Label39.Text = "““开始””菜单在 Windows 11 中打不开或不起作用。"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(20, 68)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(363, 17)
        Me.Label37.TabIndex = 14
        Me.Label37.Text = "Reset Settings app. Settings doesn't launch or exit with error."
        '
        'Revert
        '
        Me.Revert.Location = New System.Drawing.Point(508, 141)
        Me.Revert.Name = "Revert"
        Me.Revert.Size = New System.Drawing.Size(60, 26)
        Me.Revert.TabIndex = 15
        Me.Revert.Text = "Revert"
        Me.Revert.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(20, 112)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(432, 39)
        Me.Label38.TabIndex = 13
        Me.Label38.Text = "Disable OneDrive. OneDrive runs in background and may sync large amount of files."
        '
        'DisableOnedrive
        '
        Me.DisableOnedrive.Location = New System.Drawing.Point(508, 109)
        Me.DisableOnedrive.Name = "DisableOnedrive"
        Me.DisableOnedrive.Size = New System.Drawing.Size(60, 26)
        Me.DisableOnedrive.TabIndex = 16
        Me.DisableOnedrive.Text = "Fix"
        Me.DisableOnedrive.UseVisualStyleBackColor = True
        '
        'ResetPCSettings
        '
        Me.ResetPCSettings.Location = New System.Drawing.Point(508, 62)
        Me.ResetPCSettings.Name = "ResetPCSettings"
        Me.ResetPCSettings.Size = New System.Drawing.Size(60, 26)
        Me.ResetPCSettings.TabIndex = 17
        Me.ResetPCSettings.Text = "Fix"
        Me.ResetPCSettings.UseVisualStyleBackColor = True
        '
        'WindowsStore
        '
        Me.WindowsStore.BackColor = System.Drawing.Color.White
        Me.WindowsStore.Controls.Add(Me.WindowsSavingJPGsDownloadedAsJFIFs)
        Me.WindowsStore.Controls.Add(Me.Button83)
        Me.WindowsStore.Controls.Add(Me.Label48)
        Me.WindowsStore.Controls.Add(Me.IssuesWithWindowsActivation)
        Me.WindowsStore.Controls.Add(Me.Button82)
        Me.WindowsStore.Controls.Add(Me.Label79)
        Me.WindowsStore.Controls.Add(Me.ReRegisterAllDLLFiles)
        Me.WindowsStore.Controls.Add(Me.Button81)
        Me.WindowsStore.Controls.Add(Me.Label78)
        Me.WindowsStore.Controls.Add(Me.ResetThumbnailCache)
        Me.WindowsStore.Controls.Add(Me.Button80)
        Me.WindowsStore.Controls.Add(Me.Labelxyz)
        Me.WindowsStore.Controls.Add(Me.SomethingHappened)
        Me.WindowsStore.Controls.Add(Me.Label15)
        Me.WindowsStore.Controls.Add(Me.Button47)
        Me.WindowsStore.Controls.Add(Me.TheApplicationsWasNotInstalled)
        Me.WindowsStore.Controls.Add(Me.Button49)
        Me.WindowsStore.Controls.Add(Me.Label16)
        Me.WindowsStore.Controls.Add(Me.ClearStoreCache)
        Me.WindowsStore.Controls.Add(Me.Button48)
        Me.WindowsStore.Controls.Add(Me.Label17)
        Me.WindowsStore.Location = New System.Drawing.Point(4, 26)
        Me.WindowsStore.Name = "WindowsStore"
        Me.WindowsStore.Size = New System.Drawing.Size(605, 523)
        Me.WindowsStore.TabIndex = 10
        Me.WindowsStore.Text = "Page 2"
        '
        'WindowsSavingJPGsDownloadedAsJFIFs
        '
        Me.WindowsSavingJPGsDownloadedAsJFIFs.Location = New System.Drawing.Point(508, 311)
        Me.WindowsSavingJPGsDownloadedAsJFIFs.Name = "WindowsSavingJPGsDownloadedAsJFIFs"
        Me.WindowsSavingJPGsDownloadedAsJFIFs.Size = New System.Drawing.Size(60, 26)
        Me.WindowsSavingJPGsDownloadedAsJFIFs.TabIndex = 49
        Me.WindowsSavingJPGsDownloadedAsJFIFs.Text = "Fix"
        Me.WindowsSavingJPGsDownloadedAsJFIFs.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(574, 311)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(22, 26)
        Me.Button83.TabIndex = 50
        Me.Button83.Text = "?"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(19, 313)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(433, 38)
        Me.Label48.TabIndex = 48
        Me.Label48.Text = "Windows saving JPGs downloaded from the internet as JFIFs"
        '
        'IssuesWithWindowsActivation
        '
        Me.IssuesWithWindowsActivation.Location = New System.Drawing.Point(508, 262)
        Me.IssuesWithWindowsActivation.Name = "IssuesWithWindowsActivation"
        Me.IssuesWithWindowsActivation.Size = New System.Drawing.Size(60, 26)
        Me.IssuesWithWindowsActivation.TabIndex = 46
        Me.IssuesWithWindowsActivation.Text = "Fix"
        Me.IssuesWithWindowsActivation.UseVisualStyleBackColor = True
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(574, 262)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(22, 26)
        Me.Button82.TabIndex = 47
        Me.Button82.Text = "?"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(19, 265)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(433, 38)
        Me.Label79.TabIndex = 45
        Me.Label79.Text = "Issues with Windows Activation"
        '
        'ReRegisterAllDLLFiles
        '
        Me.ReRegisterAllDLLFiles.Location = New System.Drawing.Point(508, 213)
        Me.ReRegisterAllDLLFiles.Name = "ReRegisterAllDLLFiles"
        Me.ReRegisterAllDLLFiles.Size = New System.Drawing.Size(60, 26)
        Me.ReRegisterAllDLLFiles.TabIndex = 43
        Me.ReRegisterAllDLLFiles.Text = "Fix"
        Me.ReRegisterAllDLLFiles.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.Location = New System.Drawing.Point(574, 213)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(22, 26)
        Me.Button81.TabIndex = 44
        Me.Button81.Text = "?"
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(19, 217)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(433, 38)
        Me.Label78.TabIndex = 42
        Me.Label78.Text = "Re-register all system DLL files"
        '
        'ResetThumbnailCache
        '
        Me.ResetThumbnailCache.Location = New System.Drawing.Point(508, 164)
        Me.ResetThumbnailCache.Name = "ResetThumbnailCache"
        Me.ResetThumbnailCache.Size = New System.Drawing.Size(60, 26)
        Me.ResetThumbnailCache.TabIndex = 40
        Me.ResetThumbnailCache.Text = "Fix"
        Me.ResetThumbnailCache.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(574, 164)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(22, 26)
        Me.Button80.TabIndex = 41
        Me.Button80.Text = "?"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Labelxyz
        '
        Me.Labelxyz.Location = New System.Drawing.Point(19, 169)
        Me.Labelxyz.Name = "Labelxyz"
        Me.Labelxyz.Size = New System.Drawing.Size(433, 38)
        Me.Labelxyz.TabIndex = 39
        Me.Labelxyz.Text = "Thumbnails do not load or not working. Reset Thumbnail cache."
        '
        'SomethingHappened
        '
        Me.SomethingHappened.Location = New System.Drawing.Point(508, 115)
        Me.SomethingHappened.Name = "SomethingHappened"
        Me.SomethingHappened.Size = New System.Drawing.Size(60, 26)
        Me.SomethingHappened.TabIndex = 33
        Me.SomethingHappened.Text = "Fix"
        Me.SomethingHappened.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(19, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(433, 40)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "Having problem downloading Apps from Store. Clear and reset Store cache"
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(574, 115)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(22, 26)
        Me.Button47.TabIndex = 36
        Me.Button47.Text = "?"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'TheApplicationsWasNotInstalled
        '
        Me.TheApplicationsWasNotInstalled.Location = New System.Drawing.Point(508, 66)
        Me.TheApplicationsWasNotInstalled.Name = "TheApplicationsWasNotInstalled"
        Me.TheApplicationsWasNotInstalled.Size = New System.Drawing.Size(60, 26)
        Me.TheApplicationsWasNotInstalled.TabIndex = 35
        Me.TheApplicationsWasNotInstalled.Text = "Fix"
        Me.TheApplicationsWasNotInstalled.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(574, 17)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(22, 26)
        Me.Button49.TabIndex = 38
        Me.Button49.Text = "?"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(19, 70)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(433, 41)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "The Application wasn't installed from Windows Store. Error Code: 0x8024001e"
        '
        'ClearStoreCache
        '
        Me.ClearStoreCache.Location = New System.Drawing.Point(508, 17)
        Me.ClearStoreCache.Name = "ClearStoreCache"
        Me.ClearStoreCache.Size = New System.Drawing.Size(60, 26)
        Me.ClearStoreCache.TabIndex = 34
        Me.ClearStoreCache.Text = "Fix"
        Me.ClearStoreCache.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(574, 66)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(22, 26)
        Me.Button48.TabIndex = 37
        Me.Button48.Text = "?"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(19, 121)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(433, 38)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Windows Store apps not opening. Re-register all apps."
        '
        'SystemTools
        '
        Me.SystemTools.BackColor = System.Drawing.Color.White
        Me.SystemTools.Controls.Add(Me.Button22)
        Me.SystemTools.Controls.Add(Me.ResetWindowsSecurity)
        Me.SystemTools.Controls.Add(Me.Button23)
        Me.SystemTools.Controls.Add(Me.ActionCenterAnd)
        Me.SystemTools.Controls.Add(Me.Button24)
        Me.SystemTools.Controls.Add(Me.RepairWindowsDefender)
        Me.SystemTools.Controls.Add(Me.Button25)
        Me.SystemTools.Controls.Add(Me.DeviceManagerIsNot)
        Me.SystemTools.Controls.Add(Me.Button26)
        Me.SystemTools.Controls.Add(Me.SystemRestoreHasBeen)
        Me.SystemTools.Controls.Add(Me.Button27)
        Me.SystemTools.Controls.Add(Me.ResetWindowsSearch)
        Me.SystemTools.Controls.Add(Me.Button28)
        Me.SystemTools.Controls.Add(Me.EnableMMCSnap)
        Me.SystemTools.Controls.Add(Me.Button29)
        Me.SystemTools.Controls.Add(Me.RegistryEditorHasBeen)
        Me.SystemTools.Controls.Add(Me.Button30)
        Me.SystemTools.Controls.Add(Me.Label59)
        Me.SystemTools.Controls.Add(Me.Button31)
        Me.SystemTools.Controls.Add(Me.CommandPromptHasBeen)
        Me.SystemTools.Controls.Add(Me.Label50)
        Me.SystemTools.Controls.Add(Me.TaskManagerHasBeen)
        Me.SystemTools.Controls.Add(Me.Label30)
        Me.SystemTools.Controls.Add(Me.Label27)
        Me.SystemTools.Controls.Add(Me.Label26)
        Me.SystemTools.Controls.Add(Me.Label25)
        Me.SystemTools.Controls.Add(Me.Label24)
        Me.SystemTools.Controls.Add(Me.Label23)
        Me.SystemTools.Controls.Add(Me.Label22)
        Me.SystemTools.Controls.Add(Me.Label21)
        Me.SystemTools.Location = New System.Drawing.Point(4, 22)
        Me.SystemTools.Name = "SystemTools"
        Me.SystemTools.Size = New System.Drawing.Size(605, 527)
        Me.SystemTools.TabIndex = 4
        Me.SystemTools.Text = "System Tools"
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(574, 457)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(22, 26)
        Me.Button22.TabIndex = 16
        Me.Button22.Text = "?"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'ResetWindowsSecurity
        '
        Me.ResetWindowsSecurity.Location = New System.Drawing.Point(508, 458)
        Me.ResetWindowsSecurity.Name = "ResetWindowsSecurity"
        Me.ResetWindowsSecurity.Size = New System.Drawing.Size(60, 26)
        Me.ResetWindowsSecurity.TabIndex = 11
        Me.ResetWindowsSecurity.Text = "Fix"
        Me.ResetWindowsSecurity.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(574, 410)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(22, 26)
        Me.Button23.TabIndex = 17
        Me.Button23.Text = "?"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'ActionCenterAnd
        '
        Me.ActionCenterAnd.Location = New System.Drawing.Point(508, 409)
        Me.ActionCenterAnd.Name = "ActionCenterAnd"
        Me.ActionCenterAnd.Size = New System.Drawing.Size(60, 26)
        Me.ActionCenterAnd.TabIndex = 11
        Me.ActionCenterAnd.Text = "Fix"
        Me.ActionCenterAnd.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(574, 360)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(22, 26)
        Me.Button24.TabIndex = 18
        Me.Button24.Text = "?"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'RepairWindowsDefender
        '
        Me.RepairWindowsDefender.Location = New System.Drawing.Point(508, 360)
        Me.RepairWindowsDefender.Name = "RepairWindowsDefender"
        Me.RepairWindowsDefender.Size = New System.Drawing.Size(60, 26)
        Me.RepairWindowsDefender.TabIndex = 11
        Me.RepairWindowsDefender.Text = "Fix"
        Me.RepairWindowsDefender.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(574, 311)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(22, 26)
        Me.Button25.TabIndex = 19
        Me.Button25.Text = "?"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'DeviceManagerIsNot
        '
        Me.DeviceManagerIsNot.Location = New System.Drawing.Point(508, 311)
        Me.DeviceManagerIsNot.Name = "DeviceManagerIsNot"
        Me.DeviceManagerIsNot.Size = New System.Drawing.Size(60, 26)
        Me.DeviceManagerIsNot.TabIndex = 11
        Me.DeviceManagerIsNot.Text = "Fix"
        Me.DeviceManagerIsNot.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(574, 262)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(22, 26)
        Me.Button26.TabIndex = 20
        Me.Button26.Text = "?"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'SystemRestoreHasBeen
        '
        Me.SystemRestoreHasBeen.Location = New System.Drawing.Point(508, 262)
        Me.SystemRestoreHasBeen.Name = "SystemRestoreHasBeen"
        Me.SystemRestoreHasBeen.Size = New System.Drawing.Size(60, 26)
        Me.SystemRestoreHasBeen.TabIndex = 11
        Me.SystemRestoreHasBeen.Text = "Fix"
        Me.SystemRestoreHasBeen.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(574, 211)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(22, 26)
        Me.Button27.TabIndex = 21
        Me.Button27.Text = "?"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'ResetWindowsSearch
        '
        Me.ResetWindowsSearch.Location = New System.Drawing.Point(508, 213)
        Me.ResetWindowsSearch.Name = "ResetWindowsSearch"
        Me.ResetWindowsSearch.Size = New System.Drawing.Size(60, 26)
        Me.ResetWindowsSearch.TabIndex = 11
        Me.ResetWindowsSearch.Text = "Fix"
        Me.ResetWindowsSearch.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(574, 164)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(22, 26)
        Me.Button28.TabIndex = 22
        Me.Button28.Text = "?"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'EnableMMCSnap
        '
        Me.EnableMMCSnap.Location = New System.Drawing.Point(508, 164)
        Me.EnableMMCSnap.Name = "EnableMMCSnap"
        Me.EnableMMCSnap.Size = New System.Drawing.Size(60, 26)
        Me.EnableMMCSnap.TabIndex = 11
        Me.EnableMMCSnap.Text = "Fix"
        Me.EnableMMCSnap.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(574, 115)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(22, 26)
        Me.Button29.TabIndex = 23
        Me.Button29.Text = "?"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'RegistryEditorHasBeen
        '
        Me.RegistryEditorHasBeen.Location = New System.Drawing.Point(508, 115)
        Me.RegistryEditorHasBeen.Name = "RegistryEditorHasBeen"
        Me.RegistryEditorHasBeen.Size = New System.Drawing.Size(60, 26)
        Me.RegistryEditorHasBeen.TabIndex = 11
        Me.RegistryEditorHasBeen.Text = "Fix"
        Me.RegistryEditorHasBeen.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(574, 66)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(22, 26)
        Me.Button30.TabIndex = 24
        Me.Button30.Text = "?"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(19, 460)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(429, 21)
        Me.Label59.TabIndex = 9
        Me.Label59.Text = "Reset Windows Security Settings to defaults"
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(574, 17)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(22, 26)
        Me.Button31.TabIndex = 25
        Me.Button31.Text = "?"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'CommandPromptHasBeen
        '
        Me.CommandPromptHasBeen.Location = New System.Drawing.Point(508, 66)
        Me.CommandPromptHasBeen.Name = "CommandPromptHasBeen"
        Me.CommandPromptHasBeen.Size = New System.Drawing.Size(60, 26)
        Me.CommandPromptHasBeen.TabIndex = 11
        Me.CommandPromptHasBeen.Text = "Fix"
        Me.CommandPromptHasBeen.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(19, 406)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(429, 35)
        Me.Label50.TabIndex = 9
        Me.Label50.Text = "Action Center and Windows Security Center don't recognise installed AntiVirus or " &
    "Firewall or still identifies old AV as installed."
        '
        'TaskManagerHasBeen
        '
        Me.TaskManagerHasBeen.Location = New System.Drawing.Point(508, 17)
        Me.TaskManagerHasBeen.Name = "TaskManagerHasBeen"
        Me.TaskManagerHasBeen.Size = New System.Drawing.Size(60, 26)
        Me.TaskManagerHasBeen.TabIndex = 11
        Me.TaskManagerHasBeen.Text = "Fix"
        Me.TaskManagerHasBeen.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(19, 357)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(429, 35)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "Repair Windows Defender. Reset all Windows Defender settings to default."
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(20, 311)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(429, 35)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "Device Manager isn't working properly and not showing any devices."
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(19, 260)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(429, 35)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = """System Restore has been disabled by your administrator. Please contact your syste" &
    "m administrator."""
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(19, 210)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(429, 35)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "Reset Windows Search to defaults. This will fix issues related to Windows Search"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(19, 159)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(429, 35)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Enable MMC Snap-ins. Some viruses disable Snap-ins which prevents Group Policy (g" &
    "pedit.msc) and similar services to run"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(19, 115)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(429, 30)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = """Registry Editor has been disabled by your administrator"""
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(19, 63)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(429, 48)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = """Command Prompt has been disabled by your administrator"" and can't run any cmd or" &
    " batch file"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(19, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(429, 43)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = """Task Manager has been disabled by your administrator"" or Task Manager option is " &
    "disabled"
        '
        'QuickFixes
        '
        Me.QuickFixes.BackColor = System.Drawing.Color.White
        Me.QuickFixes.Controls.Add(Me.Button76)
        Me.QuickFixes.Controls.Add(Me.ResetSoftwareDistribution)
        Me.QuickFixes.Controls.Add(Me.Button64)
        Me.QuickFixes.Controls.Add(Me.ResetWinUpdateQF)
        Me.QuickFixes.Controls.Add(Me.Button68)
        Me.QuickFixes.Controls.Add(Me.ResetSettingsQF)
        Me.QuickFixes.Controls.Add(Me.Button72)
        Me.QuickFixes.Controls.Add(Me.ResetFirewallQF)
        Me.QuickFixes.Controls.Add(Me.Button74)
        Me.QuickFixes.Controls.Add(Me.ResetDefenderQF)
        Me.QuickFixes.Controls.Add(Me.Button69)
        Me.QuickFixes.Controls.Add(Me.ResetTCPQF)
        Me.QuickFixes.Controls.Add(Me.Button71)
        Me.QuickFixes.Controls.Add(Me.ResetDNSQF)
        Me.QuickFixes.Controls.Add(Me.Button65)
        Me.QuickFixes.Controls.Add(Me.ResetStoreCache)
        Me.QuickFixes.Controls.Add(Me.Button67)
        Me.QuickFixes.Controls.Add(Me.ResetWinsockQF)
        Me.QuickFixes.Controls.Add(Me.Button63)
        Me.QuickFixes.Controls.Add(Me.ResetRBQF)
        Me.QuickFixes.Controls.Add(Me.Button61)
        Me.QuickFixes.Controls.Add(Me.ResetWMIRepository)
        Me.QuickFixes.Controls.Add(Me.Button60)
        Me.QuickFixes.Controls.Add(Me.ResetDataUsage)
        Me.QuickFixes.Controls.Add(Me.GroupBox3)
        Me.QuickFixes.Controls.Add(Me.Button54)
        Me.QuickFixes.Controls.Add(Me.Button55)
        Me.QuickFixes.Controls.Add(Me.Button51)
        Me.QuickFixes.Controls.Add(Me.ResetNotepad)
        Me.QuickFixes.Controls.Add(Me.ResetCatroot2Folder)
        Me.QuickFixes.Controls.Add(Me.ResetGroupPolicy)
        Me.QuickFixes.Location = New System.Drawing.Point(4, 22)
        Me.QuickFixes.Name = "QuickFixes"
        Me.QuickFixes.Size = New System.Drawing.Size(605, 527)
        Me.QuickFixes.TabIndex = 11
        Me.QuickFixes.Text = "Quick Fixes"
        '
        'Button76
        '
        Me.Button76.Location = New System.Drawing.Point(257, 306)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(22, 31)
        Me.Button76.TabIndex = 53
        Me.Button76.Text = "?"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'ResetSoftwareDistribution
        '
        Me.ResetSoftwareDistribution.Location = New System.Drawing.Point(10, 306)
        Me.ResetSoftwareDistribution.Name = "ResetSoftwareDistribution"
        Me.ResetSoftwareDistribution.Size = New System.Drawing.Size(241, 31)
        Me.ResetSoftwareDistribution.TabIndex = 52
        Me.ResetSoftwareDistribution.Text = "Reset Software Distribution Folder"
        Me.ResetSoftwareDistribution.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(573, 266)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(22, 31)
        Me.Button64.TabIndex = 51
        Me.Button64.Text = "?"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'ResetWinUpdateQF
        '
        Me.ResetWinUpdateQF.Location = New System.Drawing.Point(326, 266)
        Me.ResetWinUpdateQF.Name = "ResetWinUpdateQF"
        Me.ResetWinUpdateQF.Size = New System.Drawing.Size(241, 31)
        Me.ResetWinUpdateQF.TabIndex = 50
        Me.ResetWinUpdateQF.Text = "Reset Windows Update History"
        Me.ResetWinUpdateQF.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(256, 266)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(22, 31)
        Me.Button68.TabIndex = 49
        Me.Button68.Text = "?"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'ResetSettingsQF
        '
        Me.ResetSettingsQF.Location = New System.Drawing.Point(9, 266)
        Me.ResetSettingsQF.Name = "ResetSettingsQF"
        Me.ResetSettingsQF.Size = New System.Drawing.Size(241, 31)
        Me.ResetSettingsQF.TabIndex = 48
        Me.ResetSettingsQF.Text = "Reset Settings App"
        Me.ResetSettingsQF.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(573, 225)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(22, 31)
        Me.Button72.TabIndex = 47
        Me.Button72.Text = "?"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'ResetFirewallQF
        '
        Me.ResetFirewallQF.Location = New System.Drawing.Point(326, 225)
        Me.ResetFirewallQF.Name = "ResetFirewallQF"
        Me.ResetFirewallQF.Size = New System.Drawing.Size(241, 31)
        Me.ResetFirewallQF.TabIndex = 46
        Me.ResetFirewallQF.Text = "Reset Windows Firewall Settings"
        Me.ResetFirewallQF.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(256, 225)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(22, 31)
        Me.Button74.TabIndex = 45
        Me.Button74.Text = "?"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'ResetDefenderQF
        '
        Me.ResetDefenderQF.Location = New System.Drawing.Point(9, 225)
        Me.ResetDefenderQF.Name = "ResetDefenderQF"
        Me.ResetDefenderQF.Size = New System.Drawing.Size(241, 31)
        Me.ResetDefenderQF.TabIndex = 44
        Me.ResetDefenderQF.Text = "Reset Windows Defender Settings"
        Me.ResetDefenderQF.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(573, 183)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(22, 31)
        Me.Button69.TabIndex = 43
        Me.Button69.Text = "?"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'ResetTCPQF
        '
        Me.ResetTCPQF.Location = New System.Drawing.Point(326, 183)
        Me.ResetTCPQF.Name = "ResetTCPQF"
        Me.ResetTCPQF.Size = New System.Drawing.Size(241, 31)
        Me.ResetTCPQF.TabIndex = 42
        Me.ResetTCPQF.Text = "Reset TCP/IP"
        Me.ResetTCPQF.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(256, 183)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(22, 31)
        Me.Button71.TabIndex = 41
        Me.Button71.Text = "?"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'ResetDNSQF
        '
        Me.ResetDNSQF.Location = New System.Drawing.Point(9, 183)
        Me.ResetDNSQF.Name = "ResetDNSQF"
        Me.ResetDNSQF.Size = New System.Drawing.Size(241, 31)
        Me.ResetDNSQF.TabIndex = 40
        Me.ResetDNSQF.Text = "Reset DNS Cache"
        Me.ResetDNSQF.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(573, 142)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(22, 31)
        Me.Button65.TabIndex = 39
        Me.Button65.Text = "?"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'ResetStoreCache
        '
        Me.ResetStoreCache.Location = New System.Drawing.Point(326, 142)
        Me.ResetStoreCache.Name = "ResetStoreCache"
        Me.ResetStoreCache.Size = New System.Drawing.Size(241, 31)
        Me.ResetStoreCache.TabIndex = 38
        Me.ResetStoreCache.Text = "Reset Windows Store Cache"
        Me.ResetStoreCache.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(256, 142)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(22, 31)
        Me.Button67.TabIndex = 37
        Me.Button67.Text = "?"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'ResetWinsockQF
        '
        Me.ResetWinsockQF.Location = New System.Drawing.Point(9, 142)
        Me.ResetWinsockQF.Name = "ResetWinsockQF"
        Me.ResetWinsockQF.Size = New System.Drawing.Size(241, 31)
        Me.ResetWinsockQF.TabIndex = 36
        Me.ResetWinsockQF.Text = "Reset Winsock"
        Me.ResetWinsockQF.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(574, 101)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(22, 31)
        Me.Button63.TabIndex = 35
        Me.Button63.Text = "?"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'ResetRBQF
        '
        Me.ResetRBQF.Location = New System.Drawing.Point(327, 101)
        Me.ResetRBQF.Name = "ResetRBQF"
        Me.ResetRBQF.Size = New System.Drawing.Size(241, 31)
        Me.ResetRBQF.TabIndex = 34
        Me.ResetRBQF.Text = "Reset Recycle Bin"
        Me.ResetRBQF.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(257, 101)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(22, 31)
        Me.Button61.TabIndex = 33
        Me.Button61.Text = "?"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'ResetWMIRepository
        '
        Me.ResetWMIRepository.Location = New System.Drawing.Point(10, 101)
        Me.ResetWMIRepository.Name = "ResetWMIRepository"
        Me.ResetWMIRepository.Size = New System.Drawing.Size(241, 31)
        Me.ResetWMIRepository.TabIndex = 32
        Me.ResetWMIRepository.Text = "Reset WMI Repository"
        Me.ResetWMIRepository.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(574, 60)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(22, 31)
        Me.Button60.TabIndex = 31
        Me.Button60.Text = "?"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'ResetDataUsage
        '
        Me.ResetDataUsage.Location = New System.Drawing.Point(329, 60)
        Me.ResetDataUsage.Name = "ResetDataUsage"
        Me.ResetDataUsage.Size = New System.Drawing.Size(241, 31)
        Me.ResetDataUsage.TabIndex = 30
        Me.ResetDataUsage.Text = "Reset Data Usage"
        Me.ResetDataUsage.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button59)
        Me.GroupBox3.Controls.Add(Me.Button62)
        Me.GroupBox3.Controls.Add(Me.Button58)
        Me.GroupBox3.Controls.Add(Me.Button57)
        Me.GroupBox3.Controls.Add(Me.Button50)
        Me.GroupBox3.Controls.Add(Me.Button56)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 367)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(586, 146)
        Me.GroupBox3.TabIndex = 28
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Manual Fixes"
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(12, 99)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(241, 31)
        Me.Button59.TabIndex = 29
        Me.Button59.Text = "Reset WinHTTP Proxy Server Settings"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(319, 99)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(241, 31)
        Me.Button62.TabIndex = 29
        Me.Button62.Text = "Reset and Rebuild Font Cache"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(319, 61)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(241, 31)
        Me.Button58.TabIndex = 29
        Me.Button58.Text = "Reset Edge Browser Settings"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(12, 61)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(241, 31)
        Me.Button57.TabIndex = 29
        Me.Button57.Text = "Reset Keyboard Settings"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(12, 24)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(241, 31)
        Me.Button50.TabIndex = 29
        Me.Button50.Text = "Reset Touchpad Settings"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(319, 24)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(241, 31)
        Me.Button56.TabIndex = 29
        Me.Button56.Text = "Reset Windows Password Settings"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(574, 16)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(22, 31)
        Me.Button54.TabIndex = 27
        Me.Button54.Text = "?"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(257, 60)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(22, 31)
        Me.Button55.TabIndex = 26
        Me.Button55.Text = "?"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(257, 16)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(22, 31)
        Me.Button51.TabIndex = 26
        Me.Button51.Text = "?"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'ResetNotepad
        '
        Me.ResetNotepad.Location = New System.Drawing.Point(10, 60)
        Me.ResetNotepad.Name = "ResetNotepad"
        Me.ResetNotepad.Size = New System.Drawing.Size(241, 31)
        Me.ResetNotepad.TabIndex = 5
        Me.ResetNotepad.Text = "Reset Notepad To Defaults"
        Me.ResetNotepad.UseVisualStyleBackColor = True
        '
        'ResetCatroot2Folder
        '
        Me.ResetCatroot2Folder.Location = New System.Drawing.Point(329, 16)
        Me.ResetCatroot2Folder.Name = "ResetCatroot2Folder"
        Me.ResetCatroot2Folder.Size = New System.Drawing.Size(241, 31)
        Me.ResetCatroot2Folder.TabIndex = 4
        Me.ResetCatroot2Folder.Text = "Reset catroot2 Folder"
        Me.ResetCatroot2Folder.UseVisualStyleBackColor = True
        '
        'ResetGroupPolicy
        '
        Me.ResetGroupPolicy.Location = New System.Drawing.Point(10, 16)
        Me.ResetGroupPolicy.Name = "ResetGroupPolicy"
        Me.ResetGroupPolicy.Size = New System.Drawing.Size(241, 31)
        Me.ResetGroupPolicy.TabIndex = 5
        Me.ResetGroupPolicy.Text = "Reset Group Policy Settings"
        Me.ResetGroupPolicy.UseVisualStyleBackColor = True
        '
        'Evaluation
        '
        Me.Evaluation.BackColor = System.Drawing.Color.White
        Me.Evaluation.Controls.Add(Me.GroupBox2)
        Me.Evaluation.Controls.Add(Me.GroupBox1)
        Me.Evaluation.Font = New System.Drawing.Font("Segoe UI", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.Evaluation.Location = New System.Drawing.Point(4, 22)
        Me.Evaluation.Name = "Evaluation"
        Me.Evaluation.Size = New System.Drawing.Size(605, 527)
        Me.Evaluation.TabIndex = 9
        Me.Evaluation.Text = "Advanced System Information"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label72)
        Me.GroupBox2.Controls.Add(Me.Display_monitortype)
        Me.GroupBox2.Controls.Add(Me.Label71)
        Me.GroupBox2.Controls.Add(Me.MaxRefreshRate)
        Me.GroupBox2.Controls.Add(Me.display_resolution)
        Me.GroupBox2.Controls.Add(Me.Label68)
        Me.GroupBox2.Controls.Add(Me.Display_Graphicscard)
        Me.GroupBox2.Controls.Add(Me.Label70)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 193)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(580, 137)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Display"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(336, 87)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(130, 15)
        Me.Label72.TabIndex = 2
        Me.Label72.Text = "Maximum Refresh Rate"
        '
        'Display_monitortype
        '
        Me.Display_monitortype.Location = New System.Drawing.Point(112, 53)
        Me.Display_monitortype.Name = "Display_monitortype"
        Me.Display_monitortype.ReadOnly = True
        Me.Display_monitortype.Size = New System.Drawing.Size(303, 23)
        Me.Display_monitortype.TabIndex = 1
        Me.Display_monitortype.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(18, 59)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(77, 15)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "Monitor Type"
        '
        'MaxRefreshRate
        '
        Me.MaxRefreshRate.Location = New System.Drawing.Point(476, 82)
        Me.MaxRefreshRate.Name = "MaxRefreshRate"
        Me.MaxRefreshRate.ReadOnly = True
        Me.MaxRefreshRate.Size = New System.Drawing.Size(67, 23)
        Me.MaxRefreshRate.TabIndex = 1
        Me.MaxRefreshRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'display_resolution
        '
        Me.display_resolution.Location = New System.Drawing.Point(144, 82)
        Me.display_resolution.Name = "display_resolution"
        Me.display_resolution.ReadOnly = True
        Me.display_resolution.Size = New System.Drawing.Size(132, 23)
        Me.display_resolution.TabIndex = 1
        Me.display_resolution.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(18, 87)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(121, 15)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "Maximum Resolution"
        '
        'Display_Graphicscard
        '
        Me.Display_Graphicscard.Location = New System.Drawing.Point(112, 24)
        Me.Display_Graphicscard.Name = "Display_Graphicscard"
        Me.Display_Graphicscard.ReadOnly = True
        Me.Display_Graphicscard.Size = New System.Drawing.Size(431, 23)
        Me.Display_Graphicscard.TabIndex = 1
        Me.Display_Graphicscard.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(16, 29)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(81, 15)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "Graphics Card"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.processor_Maxclockspeed)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.Controls.Add(Me.processor_LogicalProcessors)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.processor_Currentclockspeed)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.memory_Speed)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.memory_availableRAM)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.memory_totalram)
        Me.GroupBox1.Controls.Add(Me.Label65)
        Me.GroupBox1.Controls.Add(Me.processor_Thread)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.processor_cores)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.processor_name)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(580, 167)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Processor && Memory"
        '
        'processor_Maxclockspeed
        '
        Me.processor_Maxclockspeed.Location = New System.Drawing.Point(496, 53)
        Me.processor_Maxclockspeed.Name = "processor_Maxclockspeed"
        Me.processor_Maxclockspeed.ReadOnly = True
        Me.processor_Maxclockspeed.Size = New System.Drawing.Size(65, 23)
        Me.processor_Maxclockspeed.TabIndex = 1
        Me.processor_Maxclockspeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(368, 58)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(98, 15)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "Max Clock Speed"
        '
        'processor_LogicalProcessors
        '
        Me.processor_LogicalProcessors.Location = New System.Drawing.Point(289, 82)
        Me.processor_LogicalProcessors.Name = "processor_LogicalProcessors"
        Me.processor_LogicalProcessors.ReadOnly = True
        Me.processor_LogicalProcessors.Size = New System.Drawing.Size(65, 23)
        Me.processor_LogicalProcessors.TabIndex = 1
        Me.processor_LogicalProcessors.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(161, 87)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(104, 15)
        Me.Label69.TabIndex = 0
        Me.Label69.Text = "Logical Processors"
        '
        'processor_Currentclockspeed
        '
        Me.processor_Currentclockspeed.Location = New System.Drawing.Point(289, 53)
        Me.processor_Currentclockspeed.Name = "processor_Currentclockspeed"
        Me.processor_Currentclockspeed.ReadOnly = True
        Me.processor_Currentclockspeed.Size = New System.Drawing.Size(65, 23)
        Me.processor_Currentclockspeed.TabIndex = 1
        Me.processor_Currentclockspeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(161, 58)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(115, 15)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "Current Clock Speed"
        '
        'memory_Speed
        '
        Me.memory_Speed.Location = New System.Drawing.Point(289, 122)
        Me.memory_Speed.Name = "memory_Speed"
        Me.memory_Speed.ReadOnly = True
        Me.memory_Speed.Size = New System.Drawing.Size(67, 23)
        Me.memory_Speed.TabIndex = 1
        Me.memory_Speed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(237, 127)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(39, 15)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "Speed"
        '
        'memory_availableRAM
        '
        Me.memory_availableRAM.Location = New System.Drawing.Point(485, 122)
        Me.memory_availableRAM.Name = "memory_availableRAM"
        Me.memory_availableRAM.ReadOnly = True
        Me.memory_availableRAM.Size = New System.Drawing.Size(75, 23)
        Me.memory_availableRAM.TabIndex = 1
        Me.memory_availableRAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(407, 127)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(58, 15)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "Free RAM"
        '
        'memory_totalram
        '
        Me.memory_totalram.Location = New System.Drawing.Point(94, 122)
        Me.memory_totalram.Name = "memory_totalram"
        Me.memory_totalram.ReadOnly = True
        Me.memory_totalram.Size = New System.Drawing.Size(75, 23)
        Me.memory_totalram.TabIndex = 1
        Me.memory_totalram.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(16, 127)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(61, 15)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "Total RAM"
        '
        'processor_Thread
        '
        Me.processor_Thread.Location = New System.Drawing.Point(94, 82)
        Me.processor_Thread.Name = "processor_Thread"
        Me.processor_Thread.ReadOnly = True
        Me.processor_Thread.Size = New System.Drawing.Size(50, 23)
        Me.processor_Thread.TabIndex = 1
        Me.processor_Thread.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(16, 87)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(48, 15)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "Threads"
        '
        'processor_cores
        '
        Me.processor_cores.Location = New System.Drawing.Point(94, 53)
        Me.processor_cores.Name = "processor_cores"
        Me.processor_cores.ReadOnly = True
        Me.processor_cores.Size = New System.Drawing.Size(50, 23)
        Me.processor_cores.TabIndex = 1
        Me.processor_cores.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(16, 58)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(37, 15)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "Cores"
        '
        'processor_name
        '
        Me.processor_name.Location = New System.Drawing.Point(94, 24)
        Me.processor_name.Name = "processor_name"
        Me.processor_name.ReadOnly = True
        Me.processor_name.Size = New System.Drawing.Size(467, 23)
        Me.processor_name.TabIndex = 1
        Me.processor_name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(16, 29)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(39, 15)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Name"
        '
        'Troubleshooting
        '
        Me.Troubleshooting.BackColor = System.Drawing.Color.White
        Me.Troubleshooting.Controls.Add(Me.LinkLabel9)
        Me.Troubleshooting.Controls.Add(Me.LinkLabel8)
        Me.Troubleshooting.Controls.Add(Me.LinkLabel7)
        Me.Troubleshooting.Controls.Add(Me.Label19)
        Me.Troubleshooting.Controls.Add(Me.LinkLabel5)
        Me.Troubleshooting.Controls.Add(Me.Label18)
        Me.Troubleshooting.Controls.Add(Me.Label3)
        Me.Troubleshooting.Controls.Add(Me.Label2)
        Me.Troubleshooting.Controls.Add(Me.WinUpdTro)
        Me.Troubleshooting.Controls.Add(Me.SearchTroubleshoo)
        Me.Troubleshooting.Controls.Add(Me.WMPDVD)
        Me.Troubleshooting.Controls.Add(Me.WMPLibrary)
        Me.Troubleshooting.Controls.Add(Me.WMPSettings)
        Me.Troubleshooting.Controls.Add(Me.Printer)
        Me.Troubleshooting.Controls.Add(Me.Power)
        Me.Troubleshooting.Controls.Add(Me.SystemMaintenence)
        Me.Troubleshooting.Controls.Add(Me.IESafety)
        Me.Troubleshooting.Controls.Add(Me.IEPerformance)
        Me.Troubleshooting.Controls.Add(Me.IncomingConnections)
        Me.Troubleshooting.Controls.Add(Me.NetworkAdapter)
        Me.Troubleshooting.Controls.Add(Me.Homegroup)
        Me.Troubleshooting.Controls.Add(Me.SharedFolders)
        Me.Troubleshooting.Controls.Add(Me.InternetConnections)
        Me.Troubleshooting.Controls.Add(Me.HardwareAndDevices)
        Me.Troubleshooting.Controls.Add(Me.RecordingAudio)
        Me.Troubleshooting.Controls.Add(Me.PlayingAudio)
        Me.Troubleshooting.Location = New System.Drawing.Point(4, 22)
        Me.Troubleshooting.Name = "Troubleshooting"
        Me.Troubleshooting.Size = New System.Drawing.Size(605, 527)
        Me.Troubleshooting.TabIndex = 7
        Me.Troubleshooting.Text = "Troubleshooters"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel9.Location = New System.Drawing.Point(431, 472)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(160, 17)
        Me.LinkLabel9.TabIndex = 3
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "Download Troubleshooter"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel8.Location = New System.Drawing.Point(431, 445)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(160, 17)
        Me.LinkLabel8.TabIndex = 3
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Download Troubleshooter"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel7.Location = New System.Drawing.Point(431, 418)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(160, 17)
        Me.LinkLabel7.TabIndex = 3
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Download Troubleshooter"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(18, 472)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(373, 17)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Windows Store Apps Troubleshooter for those who upgraded."
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel5.Location = New System.Drawing.Point(431, 391)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(160, 17)
        Me.LinkLabel5.TabIndex = 3
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Download Troubleshooter"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(18, 445)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(325, 17)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Printer Troubleshooter to fix specific printer problems."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 418)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(337, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Settings app doesn't launch or opens Store app instead."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 391)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(226, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Mail or Calender app(s) are crashing."
        '
        'WinUpdTro
        '
        Me.WinUpdTro.Location = New System.Drawing.Point(18, 335)
        Me.WinUpdTro.Name = "WinUpdTro"
        Me.WinUpdTro.Size = New System.Drawing.Size(261, 31)
        Me.WinUpdTro.TabIndex = 1
        Me.WinUpdTro.Text = "Windows Update Troubleshooter"
        Me.WinUpdTro.UseVisualStyleBackColor = True
        '
        'SearchTroubleshoo
        '
        Me.SearchTroubleshoo.Location = New System.Drawing.Point(337, 335)
        Me.SearchTroubleshoo.Name = "SearchTroubleshoo"
        Me.SearchTroubleshoo.Size = New System.Drawing.Size(254, 31)
        Me.SearchTroubleshoo.TabIndex = 1
        Me.SearchTroubleshoo.Text = "Search && Indexing Troubleshooter"
        Me.SearchTroubleshoo.UseVisualStyleBackColor = True
        '
        'WMPDVD
        '
        Me.WMPDVD.Location = New System.Drawing.Point(337, 295)
        Me.WMPDVD.Name = "WMPDVD"
        Me.WMPDVD.Size = New System.Drawing.Size(254, 31)
        Me.WMPDVD.TabIndex = 0
        Me.WMPDVD.Text = "WMP DVD Troubleshooter"
        Me.WMPDVD.UseVisualStyleBackColor = True
        '
        'WMPLibrary
        '
        Me.WMPLibrary.Location = New System.Drawing.Point(337, 255)
        Me.WMPLibrary.Name = "WMPLibrary"
        Me.WMPLibrary.Size = New System.Drawing.Size(254, 31)
        Me.WMPLibrary.TabIndex = 0
        Me.WMPLibrary.Text = "WMP Library Troubleshooter"
        Me.WMPLibrary.UseVisualStyleBackColor = True
        '
        'WMPSettings
        '
        Me.WMPSettings.Location = New System.Drawing.Point(337, 215)
        Me.WMPSettings.Name = "WMPSettings"
        Me.WMPSettings.Size = New System.Drawing.Size(254, 31)
        Me.WMPSettings.TabIndex = 0
        Me.WMPSettings.Text = "WMP Settings Troubleshooter"
        Me.WMPSettings.UseVisualStyleBackColor = True
        '
        'Printer
        '
        Me.Printer.Location = New System.Drawing.Point(18, 134)
        Me.Printer.Name = "Printer"
        Me.Printer.Size = New System.Drawing.Size(261, 31)
        Me.Printer.TabIndex = 0
        Me.Printer.Text = "Printer Troubleshooter"
        Me.Printer.UseVisualStyleBackColor = True
        '
        'Power
        '
        Me.Power.Location = New System.Drawing.Point(18, 94)
        Me.Power.Name = "Power"
        Me.Power.Size = New System.Drawing.Size(261, 31)
        Me.Power.TabIndex = 0
        Me.Power.Text = "Power Troubleshooter"
        Me.Power.UseVisualStyleBackColor = True
        '
        'SystemMaintenence
        '
        Me.SystemMaintenence.Location = New System.Drawing.Point(337, 135)
        Me.SystemMaintenence.Name = "SystemMaintenence"
        Me.SystemMaintenence.Size = New System.Drawing.Size(254, 31)
        Me.SystemMaintenence.TabIndex = 0
        Me.SystemMaintenence.Text = "System Maintenence Troubleshooter"
        Me.SystemMaintenence.UseVisualStyleBackColor = True
        '
        'IESafety
        '
        Me.IESafety.Location = New System.Drawing.Point(18, 294)
        Me.IESafety.Name = "IESafety"
        Me.IESafety.Size = New System.Drawing.Size(261, 31)
        Me.IESafety.TabIndex = 0
        Me.IESafety.Text = "IE Safety Troubleshooter"
        Me.IESafety.UseVisualStyleBackColor = True
        '
        'IEPerformance
        '
        Me.IEPerformance.Location = New System.Drawing.Point(18, 254)
        Me.IEPerformance.Name = "IEPerformance"
        Me.IEPerformance.Size = New System.Drawing.Size(261, 31)
        Me.IEPerformance.TabIndex = 0
        Me.IEPerformance.Text = "IE Performance Troubleshooter"
        Me.IEPerformance.UseVisualStyleBackColor = True
        '
        'IncomingConnections
        '
        Me.IncomingConnections.Location = New System.Drawing.Point(337, 95)
        Me.IncomingConnections.Name = "IncomingConnections"
        Me.IncomingConnections.Size = New System.Drawing.Size(254, 31)
        Me.IncomingConnections.TabIndex = 0
        Me.IncomingConnections.Text = "Incoming Connections Troubleshooter"
        Me.IncomingConnections.UseVisualStyleBackColor = True
        '
        'NetworkAdapter
        '
        Me.NetworkAdapter.Location = New System.Drawing.Point(337, 175)
        Me.NetworkAdapter.Name = "NetworkAdapter"
        Me.NetworkAdapter.Size = New System.Drawing.Size(254, 31)
        Me.NetworkAdapter.TabIndex = 0
        Me.NetworkAdapter.Text = "Network Adapter Troubleshooter"
        Me.NetworkAdapter.UseVisualStyleBackColor = True
        '
        'Homegroup
        '
        Me.Homegroup.Location = New System.Drawing.Point(18, 214)
        Me.Homegroup.Name = "Homegroup"
        Me.Homegroup.Size = New System.Drawing.Size(261, 31)
        Me.Homegroup.TabIndex = 0
        Me.Homegroup.Text = "Homegroup Troubleshooter"
        Me.Homegroup.UseVisualStyleBackColor = True
        '
        'SharedFolders
        '
        Me.SharedFolders.Location = New System.Drawing.Point(18, 174)
        Me.SharedFolders.Name = "SharedFolders"
        Me.SharedFolders.Size = New System.Drawing.Size(261, 31)
        Me.SharedFolders.TabIndex = 0
        Me.SharedFolders.Text = "Shared Folders Troubleshooter"
        Me.SharedFolders.UseVisualStyleBackColor = True
        '
        'InternetConnections
        '
        Me.InternetConnections.Location = New System.Drawing.Point(337, 15)
        Me.InternetConnections.Name = "InternetConnections"
        Me.InternetConnections.Size = New System.Drawing.Size(254, 31)
        Me.InternetConnections.TabIndex = 0
        Me.InternetConnections.Text = "Internet Connections Troubleshooter"
        Me.InternetConnections.UseVisualStyleBackColor = True
        '
        'HardwareAndDevices
        '
        Me.HardwareAndDevices.Location = New System.Drawing.Point(337, 55)
        Me.HardwareAndDevices.Name = "HardwareAndDevices"
        Me.HardwareAndDevices.Size = New System.Drawing.Size(254, 31)
        Me.HardwareAndDevices.TabIndex = 0
        Me.HardwareAndDevices.Text = "Hardware And Devices Troubleshooter"
        Me.HardwareAndDevices.UseVisualStyleBackColor = True
        '
        'RecordingAudio
        '
        Me.RecordingAudio.Location = New System.Drawing.Point(18, 54)
        Me.RecordingAudio.Name = "RecordingAudio"
        Me.RecordingAudio.Size = New System.Drawing.Size(261, 31)
        Me.RecordingAudio.TabIndex = 0
        Me.RecordingAudio.Text = "Recording Audio Troubleshooter"
        Me.RecordingAudio.UseVisualStyleBackColor = True
        '
        'PlayingAudio
        '
        Me.PlayingAudio.Location = New System.Drawing.Point(18, 14)
        Me.PlayingAudio.Name = "PlayingAudio"
        Me.PlayingAudio.Size = New System.Drawing.Size(261, 31)
        Me.PlayingAudio.TabIndex = 0
        Me.PlayingAudio.Text = "Playing Audio Troubleshooter"
        Me.PlayingAudio.UseVisualStyleBackColor = True
        '
        'Additional
        '
        Me.Additional.BackColor = System.Drawing.Color.White
        Me.Additional.Controls.Add(Me.Button32)
        Me.Additional.Controls.Add(Me.wmp)
        Me.Additional.Controls.Add(Me.Button33)
        Me.Additional.Controls.Add(Me.recoveryimagecant)
        Me.Additional.Controls.Add(Me.Button34)
        Me.Additional.Controls.Add(Me.officedocsdonotopen)
        Me.Additional.Controls.Add(Me.Button35)
        Me.Additional.Controls.Add(Me.WindowsScriptHost)
        Me.Additional.Controls.Add(Me.Button36)
        Me.Additional.Controls.Add(Me.Label57)
        Me.Additional.Controls.Add(Me.Button37)
        Me.Additional.Controls.Add(Me.balloontips)
        Me.Additional.Controls.Add(Me.Button38)
        Me.Additional.Controls.Add(Me.Label54)
        Me.Additional.Controls.Add(Me.Button39)
        Me.Additional.Controls.Add(Me.TaskbarJumplist)
        Me.Additional.Controls.Add(Me.Button40)
        Me.Additional.Controls.Add(Me.Label53)
        Me.Additional.Controls.Add(Me.Button41)
        Me.Additional.Controls.Add(Me.FixCorruptedDesktopIcons)
        Me.Additional.Controls.Add(Me.Label52)
        Me.Additional.Controls.Add(Me.AeroNotWorking)
        Me.Additional.Controls.Add(Me.Label47)
        Me.Additional.Controls.Add(Me.Label35)
        Me.Additional.Controls.Add(Me.RestoreStickyNotes)
        Me.Additional.Controls.Add(Me.Label34)
        Me.Additional.Controls.Add(Me.EnableHibernate)
        Me.Additional.Controls.Add(Me.Label33)
        Me.Additional.Controls.Add(Me.Label32)
        Me.Additional.Controls.Add(Me.Label31)
        Me.Additional.Location = New System.Drawing.Point(4, 22)
        Me.Additional.Name = "Additional"
        Me.Additional.Size = New System.Drawing.Size(605, 527)
        Me.Additional.TabIndex = 5
        Me.Additional.Text = "Additional"
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(574, 451)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(22, 26)
        Me.Button32.TabIndex = 16
        Me.Button32.Text = "?"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'wmp
        '
        Me.wmp.Location = New System.Drawing.Point(508, 452)
        Me.wmp.Name = "wmp"
        Me.wmp.Size = New System.Drawing.Size(60, 26)
        Me.wmp.TabIndex = 13
        Me.wmp.Text = "Fix"
        Me.wmp.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(574, 405)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(22, 26)
        Me.Button33.TabIndex = 17
        Me.Button33.Text = "?"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'recoveryimagecant
        '
        Me.recoveryimagecant.Location = New System.Drawing.Point(508, 406)
        Me.recoveryimagecant.Name = "recoveryimagecant"
        Me.recoveryimagecant.Size = New System.Drawing.Size(60, 26)
        Me.recoveryimagecant.TabIndex = 13
        Me.recoveryimagecant.Text = "Fix"
        Me.recoveryimagecant.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(574, 358)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(22, 26)
        Me.Button34.TabIndex = 18
        Me.Button34.Text = "?"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'officedocsdonotopen
        '
        Me.officedocsdonotopen.Location = New System.Drawing.Point(508, 359)
        Me.officedocsdonotopen.Name = "officedocsdonotopen"
        Me.officedocsdonotopen.Size = New System.Drawing.Size(60, 26)
        Me.officedocsdonotopen.TabIndex = 13
        Me.officedocsdonotopen.Text = "Fix"
        Me.officedocsdonotopen.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(574, 311)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(22, 26)
        Me.Button35.TabIndex = 19
        Me.Button35.Text = "?"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'WindowsScriptHost
        '
        Me.WindowsScriptHost.Location = New System.Drawing.Point(508, 312)
        Me.WindowsScriptHost.Name = "WindowsScriptHost"
        Me.WindowsScriptHost.Size = New System.Drawing.Size(60, 26)
        Me.WindowsScriptHost.TabIndex = 13
        Me.WindowsScriptHost.Text = "Fix"
        Me.WindowsScriptHost.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(574, 263)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(22, 26)
        Me.Button36.TabIndex = 20
        Me.Button36.Text = "?"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(19, 444)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(437, 37)
        Me.Label57.TabIndex = 11
        Me.Label57.Text = "Windows Media Player shows following error: ""An internal application error has oc" &
    "cured."""
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(574, 214)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(22, 26)
        Me.Button37.TabIndex = 21
        Me.Button37.Text = "?"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'balloontips
        '
        Me.balloontips.Location = New System.Drawing.Point(508, 262)
        Me.balloontips.Name = "balloontips"
        Me.balloontips.Size = New System.Drawing.Size(60, 26)
        Me.balloontips.TabIndex = 13
        Me.balloontips.Text = "Fix"
        Me.balloontips.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(574, 162)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(22, 26)
        Me.Button38.TabIndex = 22
        Me.Button38.Text = "?"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(19, 406)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(381, 17)
        Me.Label54.TabIndex = 11
        Me.Label54.Text = "The recovery image cannot be written. Error code – 0x8004230c"
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(574, 113)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(22, 26)
        Me.Button39.TabIndex = 23
        Me.Button39.Text = "?"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'TaskbarJumplist
        '
        Me.TaskbarJumplist.Location = New System.Drawing.Point(508, 214)
        Me.TaskbarJumplist.Name = "TaskbarJumplist"
        Me.TaskbarJumplist.Size = New System.Drawing.Size(60, 26)
        Me.TaskbarJumplist.TabIndex = 13
        Me.TaskbarJumplist.Text = "Fix"
        Me.TaskbarJumplist.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(574, 64)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(22, 26)
        Me.Button40.TabIndex = 24
        Me.Button40.Text = "?"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(19, 361)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(375, 17)
        Me.Label53.TabIndex = 11
        Me.Label53.Text = "Office Documents do not open after upgrading to Windows 11"
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(574, 17)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(22, 26)
        Me.Button41.TabIndex = 25
        Me.Button41.Text = "?"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'FixCorruptedDesktopIcons
        '
        Me.FixCorruptedDesktopIcons.Location = New System.Drawing.Point(508, 162)
        Me.FixCorruptedDesktopIcons.Name = "FixCorruptedDesktopIcons"
        Me.FixCorruptedDesktopIcons.Size = New System.Drawing.Size(60, 26)
        Me.FixCorruptedDesktopIcons.TabIndex = 13
        Me.FixCorruptedDesktopIcons.Text = "Fix"
        Me.FixCorruptedDesktopIcons.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(19, 314)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(333, 17)
        Me.Label52.TabIndex = 11
        Me.Label52.Text = "Windows Script Host access is disabled on this machine"
        '
        'AeroNotWorking
        '
        Me.AeroNotWorking.Location = New System.Drawing.Point(508, 112)
        Me.AeroNotWorking.Name = "AeroNotWorking"
        Me.AeroNotWorking.Size = New System.Drawing.Size(60, 26)
        Me.AeroNotWorking.TabIndex = 13
        Me.AeroNotWorking.Text = "Fix"
        Me.AeroNotWorking.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(19, 264)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(199, 17)
        Me.Label47.TabIndex = 11
        Me.Label47.Text = "Notifications have been disabled"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(19, 219)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(335, 17)
        Me.Label35.TabIndex = 11
        Me.Label35.Text = "Taskbar jumplist is missing or doesn't store MRU file list"
        '
        'RestoreStickyNotes
        '
        Me.RestoreStickyNotes.Location = New System.Drawing.Point(508, 65)
        Me.RestoreStickyNotes.Name = "RestoreStickyNotes"
        Me.RestoreStickyNotes.Size = New System.Drawing.Size(60, 26)
        Me.RestoreStickyNotes.TabIndex = 13
        Me.RestoreStickyNotes.Text = "Fix"
        Me.RestoreStickyNotes.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(19, 169)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(346, 17)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "Icons are corrupted. Fix and rebuild corrupted icon cache."
        '
        'EnableHibernate
        '
        Me.EnableHibernate.Location = New System.Drawing.Point(508, 17)
        Me.EnableHibernate.Name = "EnableHibernate"
        Me.EnableHibernate.Size = New System.Drawing.Size(60, 26)
        Me.EnableHibernate.TabIndex = 13
        Me.EnableHibernate.Text = "Fix"
        Me.EnableHibernate.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(19, 119)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(299, 17)
        Me.Label33.TabIndex = 11
        Me.Label33.Text = "Aero Snap, Aero Peek or Aero Shake isn't working"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(19, 70)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(307, 17)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "Restore the Sticky Notes delete warning dialog box"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(19, 23)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(416, 17)
        Me.Label31.TabIndex = 11
        Me.Label31.Text = "Enable Hibernate. Hibernate option is missing from Shutdown options"
        '
        'About
        '
        Me.About.BackColor = System.Drawing.Color.White
        Me.About.Controls.Add(Me.Changelog)
        Me.About.Controls.Add(Me.VersionAbout)
        Me.About.Controls.Add(Me.RichTextBox1)
        Me.About.Controls.Add(Me.Label28)
        Me.About.Controls.Add(Me.LinkLabel6)
        Me.About.Controls.Add(Me.Label29)
        Me.About.Controls.Add(Me.LinkLabel2)
        Me.About.Controls.Add(Me.Label42)
        Me.About.Controls.Add(Me.LinkLabel1)
        Me.About.Location = New System.Drawing.Point(4, 22)
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(605, 527)
        Me.About.TabIndex = 6
        Me.About.Text = "About"
        '
        'Changelog
        '
        Me.Changelog.AutoSize = True
        Me.Changelog.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Changelog.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Changelog.Location = New System.Drawing.Point(508, 8)
        Me.Changelog.Name = "Changelog"
        Me.Changelog.Size = New System.Drawing.Size(85, 21)
        Me.Changelog.TabIndex = 4
        Me.Changelog.TabStop = True
        Me.Changelog.Text = "Changelog"
        '
        'VersionAbout
        '
        Me.VersionAbout.AutoSize = True
        Me.VersionAbout.Font = New System.Drawing.Font("Segoe UI Semilight", 12.11215!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionAbout.Location = New System.Drawing.Point(13, 8)
        Me.VersionAbout.Name = "VersionAbout"
        Me.VersionAbout.Size = New System.Drawing.Size(88, 23)
        Me.VersionAbout.TabIndex = 1
        Me.VersionAbout.Text = "FixWin 11.0"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RichTextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RichTextBox1.Location = New System.Drawing.Point(13, 39)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(580, 372)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(14, 426)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 17)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "Publisher:"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel6.Location = New System.Drawing.Point(150, 483)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(76, 17)
        Me.LinkLabel6.TabIndex = 13
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Home Page"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(14, 455)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(71, 17)
        Me.Label29.TabIndex = 8
        Me.Label29.Text = "Developer:"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.Location = New System.Drawing.Point(83, 455)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(76, 17)
        Me.LinkLabel2.TabIndex = 14
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Sam Carter"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(13, 483)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(131, 17)
        Me.Label42.TabIndex = 7
        Me.Label42.Text = "Feedback && Support:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(83, 426)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(116, 17)
        Me.LinkLabel1.TabIndex = 15
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Northwind Media"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Location = New System.Drawing.Point(654, 560)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 4)
        Me.ListBox1.TabIndex = 3
        Me.ListBox1.Visible = False
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "FixWin 10"
        Me.NotifyIcon1.Visible = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1500
        '
        'Main_Form
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(819, 570)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TabControlFixWin)
        Me.Controls.Add(Me.MyPanel)
        Me.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Main_Form"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FixWin 11.1"
        Me.MyPanel.ResumeLayout(False)
        Me.MyPanel.PerformLayout()
        CType(Me.SELREFEN_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlFixWin.ResumeLayout(False)
        Me.Welcome.ResumeLayout(False)
        Me.Welcome.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FileExplorer.ResumeLayout(False)
        Me.FileExplorer.PerformLayout()
        Me.InternetConnectivity.ResumeLayout(False)
        Me.InternetConnectivity.PerformLayout()
        Me.Windows11.ResumeLayout(False)
        Me.Windows11.PerformLayout()
        Me.WindowsStore.ResumeLayout(False)
        Me.SystemTools.ResumeLayout(False)
        Me.QuickFixes.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.Evaluation.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Troubleshooting.ResumeLayout(False)
        Me.Troubleshooting.PerformLayout()
        Me.Additional.ResumeLayout(False)
        Me.Additional.PerformLayout()
        Me.About.ResumeLayout(False)
        Me.About.PerformLayout()
        Me.ResumeLayout(False)
        Call ldr.b.load_resources(Me)
    End Sub

End Class
