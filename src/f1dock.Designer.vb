<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f1dock
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f1dock))
        Me.resChecker = New System.Windows.Forms.Timer(Me.components)
        Me.batman = New System.Windows.Forms.Timer(Me.components)
        Me.clockhost = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CoreGUIDockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DockSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoUpdateCheck = New System.Windows.Forms.Timer(Me.components)
        Me.AppMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.netchecker = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.applauncher = New System.Windows.Forms.ToolStripDropDownButton()
        Me.FileExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkAdaptersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenSMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoreGUIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AceyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivateProcessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoreSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadToolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.F1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FmgrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModularityMenu_TaskManager = New System.Windows.Forms.ToolStripMenuItem()
        Me.TasklistzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackMangToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackageInstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfflinePackageManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DevBuildToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DevAppHostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KprocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SprocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskzchooseactToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RpgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModularityTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoreGUISettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TermianlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoIdeaCLIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.crtm = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.curscrnres = New System.Windows.Forms.ToolStripLabel()
        Me.updatenotif = New System.Windows.Forms.ToolStripLabel()
        Me.curnet = New System.Windows.Forms.ToolStripLabel()
        Me.batmon = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.AppMenu.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.SuspendLayout()
        '
        'resChecker
        '
        Me.resChecker.Interval = 2000
        '
        'batman
        '
        Me.batman.Enabled = True
        Me.batman.Interval = 1000
        '
        'clockhost
        '
        Me.clockhost.Interval = 1000
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoreGUIDockToolStripMenuItem, Me.ToolStripMenuItem15, Me.ToolStripMenuItem10, Me.DockSettingsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(155, 92)
        '
        'CoreGUIDockToolStripMenuItem
        '
        Me.CoreGUIDockToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreGUIDockToolStripMenuItem.Enabled = False
        Me.CoreGUIDockToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.CoreGUIDockToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreGUIDockToolStripMenuItem.Name = "CoreGUIDockToolStripMenuItem"
        Me.CoreGUIDockToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.CoreGUIDockToolStripMenuItem.Text = "CoreGUI Dock"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem15.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ToolStripMenuItem15.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItem15.Text = "Use PrivTB"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem10.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ToolStripMenuItem10.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItem10.Text = "Task Manager"
        '
        'DockSettingsToolStripMenuItem
        '
        Me.DockSettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DockSettingsToolStripMenuItem.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.DockSettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DockSettingsToolStripMenuItem.Name = "DockSettingsToolStripMenuItem"
        Me.DockSettingsToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.DockSettingsToolStripMenuItem.Text = "Dock Settings"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem14.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ToolStripMenuItem14.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(144, 22)
        Me.ToolStripMenuItem14.Text = "Terminate"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem13.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ToolStripMenuItem13.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(144, 22)
        Me.ToolStripMenuItem13.Text = "Launch New"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem12.Enabled = False
        Me.ToolStripMenuItem12.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ToolStripMenuItem12.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(144, 22)
        Me.ToolStripMenuItem12.Text = "{Undefined}"
        '
        'AutoUpdateCheck
        '
        Me.AutoUpdateCheck.Interval = 4000
        '
        'AppMenu
        '
        Me.AppMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14})
        Me.AppMenu.Name = "ContextMenuStrip1"
        Me.AppMenu.Size = New System.Drawing.Size(145, 70)
        '
        'netchecker
        '
        Me.netchecker.Enabled = True
        Me.netchecker.Interval = 10000
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackgroundImage = My.Resources.Resources.PrivTB
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip3, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip4, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1280, 43)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton5})
        Me.ToolStrip2.Location = New System.Drawing.Point(83, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(26, 39)
        Me.ToolStrip2.TabIndex = 3
        Me.ToolStrip2.Text = "COREGUI"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = My.Resources.Resources.spacer3210
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 36)
        Me.ToolStripButton1.Text = "TaskbarHelper"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(74, 36)
        Me.ToolStripButton5.Text = "Default App"
        Me.ToolStripButton5.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.applauncher})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(83, 39)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "COREGUI"
        '
        'applauncher
        '
        Me.applauncher.BackgroundImage = My.Resources.Resources.PrivTB
        Me.applauncher.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileExplorerToolStripMenuItem, Me.RunProgramToolStripMenuItem, Me.TaskManagerToolStripMenuItem, Me.NetworkToolStripMenuItem, Me.SystemToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.TermianlToolStripMenuItem, Me.ToolStripMenuItem5, Me.ExitToolStripMenuItem})
        Me.applauncher.Font = New System.Drawing.Font("Consolas", 9.0!)
        Me.applauncher.Image = My.Resources.Resources.APPlauncherglows
        Me.applauncher.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.applauncher.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.applauncher.Name = "applauncher"
        Me.applauncher.Size = New System.Drawing.Size(80, 36)
        Me.applauncher.Text = "Apps"
        '
        'FileExplorerToolStripMenuItem
        '
        Me.FileExplorerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.FileExplorerToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.FileExplorerToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FileExplorerToolStripMenuItem.Image = My.Resources.Resources.windowsOSdrive
        Me.FileExplorerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FileExplorerToolStripMenuItem.Name = "FileExplorerToolStripMenuItem"
        Me.FileExplorerToolStripMenuItem.Size = New System.Drawing.Size(291, 38)
        Me.FileExplorerToolStripMenuItem.Text = "File Explorer"
        '
        'RunProgramToolStripMenuItem
        '
        Me.RunProgramToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.RunProgramToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.RunProgramToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RunProgramToolStripMenuItem.Image = CType(resources.GetObject("RunProgramToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RunProgramToolStripMenuItem.Name = "RunProgramToolStripMenuItem"
        Me.RunProgramToolStripMenuItem.Size = New System.Drawing.Size(291, 38)
        Me.RunProgramToolStripMenuItem.Text = "Run Program"
        '
        'TaskManagerToolStripMenuItem
        '
        Me.TaskManagerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TaskManagerToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.TaskManagerToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TaskManagerToolStripMenuItem.Image = My.Resources.Resources.taskmgr32
        Me.TaskManagerToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TaskManagerToolStripMenuItem.Name = "TaskManagerToolStripMenuItem"
        Me.TaskManagerToolStripMenuItem.Size = New System.Drawing.Size(291, 38)
        Me.TaskManagerToolStripMenuItem.Text = "Task Manager"
        '
        'NetworkToolStripMenuItem
        '
        Me.NetworkToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NetworkToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DownloadToolStripMenuItem, Me.NetworkSettingsToolStripMenuItem, Me.NetworkAdaptersToolStripMenuItem, Me.OpenSMToolStripMenuItem})
        Me.NetworkToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.NetworkToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.NetworkToolStripMenuItem.Image = CType(resources.GetObject("NetworkToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NetworkToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NetworkToolStripMenuItem.Name = "NetworkToolStripMenuItem"
        Me.NetworkToolStripMenuItem.Size = New System.Drawing.Size(291, 38)
        Me.NetworkToolStripMenuItem.Text = "Network"
        '
        'DownloadToolStripMenuItem
        '
        Me.DownloadToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DownloadToolStripMenuItem.BackgroundImage = CType(resources.GetObject("DownloadToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.DownloadToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DownloadToolStripMenuItem.Name = "DownloadToolStripMenuItem"
        Me.DownloadToolStripMenuItem.Size = New System.Drawing.Size(256, 28)
        Me.DownloadToolStripMenuItem.Text = "Download"
        '
        'NetworkSettingsToolStripMenuItem
        '
        Me.NetworkSettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NetworkSettingsToolStripMenuItem.BackgroundImage = CType(resources.GetObject("NetworkSettingsToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.NetworkSettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NetworkSettingsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NetworkSettingsToolStripMenuItem.Name = "NetworkSettingsToolStripMenuItem"
        Me.NetworkSettingsToolStripMenuItem.Size = New System.Drawing.Size(256, 28)
        Me.NetworkSettingsToolStripMenuItem.Text = "Network Settings"
        '
        'NetworkAdaptersToolStripMenuItem
        '
        Me.NetworkAdaptersToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NetworkAdaptersToolStripMenuItem.BackgroundImage = CType(resources.GetObject("NetworkAdaptersToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.NetworkAdaptersToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NetworkAdaptersToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NetworkAdaptersToolStripMenuItem.Name = "NetworkAdaptersToolStripMenuItem"
        Me.NetworkAdaptersToolStripMenuItem.Size = New System.Drawing.Size(256, 28)
        Me.NetworkAdaptersToolStripMenuItem.Text = "Network Adapters"
        '
        'OpenSMToolStripMenuItem
        '
        Me.OpenSMToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.OpenSMToolStripMenuItem.BackgroundImage = CType(resources.GetObject("OpenSMToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.OpenSMToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.OpenSMToolStripMenuItem.Name = "OpenSMToolStripMenuItem"
        Me.OpenSMToolStripMenuItem.Size = New System.Drawing.Size(256, 28)
        Me.OpenSMToolStripMenuItem.Text = "OpenSM"
        Me.OpenSMToolStripMenuItem.Visible = False
        '
        'SystemToolStripMenuItem
        '
        Me.SystemToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.SystemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoreGUIToolStripMenuItem, Me.ToolStripMenuItem9, Me.ToolStripMenuItem17, Me.ToolStripMenuItem29, Me.SystemLogToolStripMenuItem})
        Me.SystemToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.SystemToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SystemToolStripMenuItem.Image = CType(resources.GetObject("SystemToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SystemToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SystemToolStripMenuItem.Name = "SystemToolStripMenuItem"
        Me.SystemToolStripMenuItem.Size = New System.Drawing.Size(291, 38)
        Me.SystemToolStripMenuItem.Text = "Core-GUI Utilities"
        '
        'CoreGUIToolStripMenuItem
        '
        Me.CoreGUIToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreGUIToolStripMenuItem.BackgroundImage = CType(resources.GetObject("CoreGUIToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.CoreGUIToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CoreGUIToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AceyToolStripMenuItem, Me.ActivateProcessToolStripMenuItem, Me.CoreSettingsToolStripMenuItem, Me.ToolStripMenuItem8, Me.ToolStripMenuItem6, Me.DownloadToolToolStripMenuItem, Me.F1ToolStripMenuItem, Me.FmgrToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripMenuItem2, Me.ModularityMenu_TaskManager, Me.TasklistzToolStripMenuItem, Me.PackMangToolStripMenuItem, Me.PackageInstToolStripMenuItem, Me.OfflinePackageManagerToolStripMenuItem, Me.ToolStripMenuItem3, Me.DevBuildToolStripMenuItem, Me.DevAppHostToolStripMenuItem, Me.KprocToolStripMenuItem, Me.SprocToolStripMenuItem, Me.TaskzchooseactToolStripMenuItem, Me.RpgToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem16, Me.ToolStripMenuItem7, Me.ModularityTestToolStripMenuItem})
        Me.CoreGUIToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreGUIToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CoreGUIToolStripMenuItem.Name = "CoreGUIToolStripMenuItem"
        Me.CoreGUIToolStripMenuItem.Size = New System.Drawing.Size(223, 28)
        Me.CoreGUIToolStripMenuItem.Text = "CoreGUI"
        Me.CoreGUIToolStripMenuItem.Visible = False
        '
        'AceyToolStripMenuItem
        '
        Me.AceyToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.AceyToolStripMenuItem.BackgroundImage = CType(resources.GetObject("AceyToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.AceyToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AceyToolStripMenuItem.Name = "AceyToolStripMenuItem"
        Me.AceyToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.AceyToolStripMenuItem.Text = "Acey NT Authority Power Management"
        Me.AceyToolStripMenuItem.Visible = False
        '
        'ActivateProcessToolStripMenuItem
        '
        Me.ActivateProcessToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ActivateProcessToolStripMenuItem.BackgroundImage = CType(resources.GetObject("ActivateProcessToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.ActivateProcessToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ActivateProcessToolStripMenuItem.Name = "ActivateProcessToolStripMenuItem"
        Me.ActivateProcessToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.ActivateProcessToolStripMenuItem.Text = "Apply Dock Policy"
        '
        'CoreSettingsToolStripMenuItem
        '
        Me.CoreSettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreSettingsToolStripMenuItem.BackgroundImage = CType(resources.GetObject("CoreSettingsToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.CoreSettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreSettingsToolStripMenuItem.Name = "CoreSettingsToolStripMenuItem"
        Me.CoreSettingsToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.CoreSettingsToolStripMenuItem.Text = "CoreSettings"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem8.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem8.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem8.Text = "CoreSettings V2"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem6.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem6.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem6.Text = "Configuration Editor"
        '
        'DownloadToolToolStripMenuItem
        '
        Me.DownloadToolToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DownloadToolToolStripMenuItem.BackgroundImage = CType(resources.GetObject("DownloadToolToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.DownloadToolToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DownloadToolToolStripMenuItem.Name = "DownloadToolToolStripMenuItem"
        Me.DownloadToolToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.DownloadToolToolStripMenuItem.Text = "Download-Tool"
        '
        'F1ToolStripMenuItem
        '
        Me.F1ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.F1ToolStripMenuItem.BackgroundImage = CType(resources.GetObject("F1ToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.F1ToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.F1ToolStripMenuItem.Name = "F1ToolStripMenuItem"
        Me.F1ToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.F1ToolStripMenuItem.Text = "F1-Taskbar"
        '
        'FmgrToolStripMenuItem
        '
        Me.FmgrToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.FmgrToolStripMenuItem.BackgroundImage = CType(resources.GetObject("FmgrToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.FmgrToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.FmgrToolStripMenuItem.Name = "FmgrToolStripMenuItem"
        Me.FmgrToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.FmgrToolStripMenuItem.Text = "File Manager V1"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem4.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem4.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem4.Text = "File Manager V2"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem2.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem2.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem2.Text = "File Manager based Application Launcher Utility"
        '
        'ModularityMenu_TaskManager
        '
        Me.ModularityMenu_TaskManager.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ModularityMenu_TaskManager.BackgroundImage = CType(resources.GetObject("ModularityMenu_TaskManager.BackgroundImage"), System.Drawing.Image)
        Me.ModularityMenu_TaskManager.ForeColor = System.Drawing.Color.White
        Me.ModularityMenu_TaskManager.Name = "ModularityMenu_TaskManager"
        Me.ModularityMenu_TaskManager.Size = New System.Drawing.Size(597, 28)
        Me.ModularityMenu_TaskManager.Text = "Task Manager (Modularity)"
        '
        'TasklistzToolStripMenuItem
        '
        Me.TasklistzToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TasklistzToolStripMenuItem.BackgroundImage = CType(resources.GetObject("TasklistzToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.TasklistzToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TasklistzToolStripMenuItem.Name = "TasklistzToolStripMenuItem"
        Me.TasklistzToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.TasklistzToolStripMenuItem.Text = "Task Manager"
        '
        'PackMangToolStripMenuItem
        '
        Me.PackMangToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PackMangToolStripMenuItem.BackgroundImage = CType(resources.GetObject("PackMangToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.PackMangToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.PackMangToolStripMenuItem.Name = "PackMangToolStripMenuItem"
        Me.PackMangToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.PackMangToolStripMenuItem.Text = "Online Package Manager"
        '
        'PackageInstToolStripMenuItem
        '
        Me.PackageInstToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PackageInstToolStripMenuItem.BackgroundImage = CType(resources.GetObject("PackageInstToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.PackageInstToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.PackageInstToolStripMenuItem.Name = "PackageInstToolStripMenuItem"
        Me.PackageInstToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.PackageInstToolStripMenuItem.Text = "Package Installation Tool"
        '
        'OfflinePackageManagerToolStripMenuItem
        '
        Me.OfflinePackageManagerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.OfflinePackageManagerToolStripMenuItem.BackgroundImage = CType(resources.GetObject("OfflinePackageManagerToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.OfflinePackageManagerToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.OfflinePackageManagerToolStripMenuItem.Name = "OfflinePackageManagerToolStripMenuItem"
        Me.OfflinePackageManagerToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.OfflinePackageManagerToolStripMenuItem.Text = "Offline Package Manager"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem3.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem3.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem3.Text = "Virtual Machine Detection Tool (32 bit)"
        '
        'DevBuildToolStripMenuItem
        '
        Me.DevBuildToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DevBuildToolStripMenuItem.BackgroundImage = CType(resources.GetObject("DevBuildToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.DevBuildToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DevBuildToolStripMenuItem.Name = "DevBuildToolStripMenuItem"
        Me.DevBuildToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.DevBuildToolStripMenuItem.Text = "DevBuild"
        '
        'DevAppHostToolStripMenuItem
        '
        Me.DevAppHostToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.DevAppHostToolStripMenuItem.BackgroundImage = CType(resources.GetObject("DevAppHostToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.DevAppHostToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DevAppHostToolStripMenuItem.Name = "DevAppHostToolStripMenuItem"
        Me.DevAppHostToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.DevAppHostToolStripMenuItem.Text = "DevAppHost"
        '
        'KprocToolStripMenuItem
        '
        Me.KprocToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.KprocToolStripMenuItem.BackgroundImage = CType(resources.GetObject("KprocToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.KprocToolStripMenuItem.Enabled = False
        Me.KprocToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.KprocToolStripMenuItem.Name = "KprocToolStripMenuItem"
        Me.KprocToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.KprocToolStripMenuItem.Text = "kproc"
        '
        'SprocToolStripMenuItem
        '
        Me.SprocToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.SprocToolStripMenuItem.BackgroundImage = CType(resources.GetObject("SprocToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.SprocToolStripMenuItem.Enabled = False
        Me.SprocToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SprocToolStripMenuItem.Name = "SprocToolStripMenuItem"
        Me.SprocToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.SprocToolStripMenuItem.Text = "sproc"
        '
        'TaskzchooseactToolStripMenuItem
        '
        Me.TaskzchooseactToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TaskzchooseactToolStripMenuItem.BackgroundImage = CType(resources.GetObject("TaskzchooseactToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.TaskzchooseactToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TaskzchooseactToolStripMenuItem.Name = "TaskzchooseactToolStripMenuItem"
        Me.TaskzchooseactToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.TaskzchooseactToolStripMenuItem.Text = "TaskZ Choose Action"
        '
        'RpgToolStripMenuItem
        '
        Me.RpgToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.RpgToolStripMenuItem.BackgroundImage = CType(resources.GetObject("RpgToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.RpgToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.RpgToolStripMenuItem.Name = "RpgToolStripMenuItem"
        Me.RpgToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.RpgToolStripMenuItem.Text = "rpg"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem1.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem1.Text = "Event Viewer"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem16.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem16.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem16.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem16.Text = "Wine Environment Detection Tool"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem7.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem7.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(597, 28)
        Me.ToolStripMenuItem7.Text = "Open With Runtime Application"
        '
        'ModularityTestToolStripMenuItem
        '
        Me.ModularityTestToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ModularityTestToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ModularityTestToolStripMenuItem.Name = "ModularityTestToolStripMenuItem"
        Me.ModularityTestToolStripMenuItem.Size = New System.Drawing.Size(597, 28)
        Me.ModularityTestToolStripMenuItem.Text = "ModularityTest"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem9.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(223, 28)
        Me.ToolStripMenuItem9.Text = "AutomaticaUPD"
        Me.ToolStripMenuItem9.Visible = False
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem17.BackgroundImage = CType(resources.GetObject("ToolStripMenuItem17.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripMenuItem17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem17.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem17.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(223, 28)
        Me.ToolStripMenuItem17.Text = "F2"
        Me.ToolStripMenuItem17.Visible = False
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem29.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem29.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(223, 28)
        Me.ToolStripMenuItem29.Text = "MD5-This"
        '
        'SystemLogToolStripMenuItem
        '
        Me.SystemLogToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SystemLogToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SystemLogToolStripMenuItem.Name = "SystemLogToolStripMenuItem"
        Me.SystemLogToolStripMenuItem.Size = New System.Drawing.Size(223, 28)
        Me.SystemLogToolStripMenuItem.Text = "System Log"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoreGUISettingsToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.SettingsToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SettingsToolStripMenuItem.Image = My.Resources.Resources.gear24
        Me.SettingsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(291, 38)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'CoreGUISettingsToolStripMenuItem
        '
        Me.CoreGUISettingsToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CoreGUISettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CoreGUISettingsToolStripMenuItem.Image = My.Resources.Resources.coreguiicon
        Me.CoreGUISettingsToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CoreGUISettingsToolStripMenuItem.Name = "CoreGUISettingsToolStripMenuItem"
        Me.CoreGUISettingsToolStripMenuItem.Size = New System.Drawing.Size(272, 38)
        Me.CoreGUISettingsToolStripMenuItem.Text = "CoreGUI Settings"
        '
        'TermianlToolStripMenuItem
        '
        Me.TermianlToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TermianlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdToolStripMenuItem, Me.NoIdeaCLIToolStripMenuItem})
        Me.TermianlToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.TermianlToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TermianlToolStripMenuItem.Image = CType(resources.GetObject("TermianlToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TermianlToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TermianlToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TermianlToolStripMenuItem.Name = "TermianlToolStripMenuItem"
        Me.TermianlToolStripMenuItem.Size = New System.Drawing.Size(291, 38)
        Me.TermianlToolStripMenuItem.Text = "Terminal"
        '
        'CmdToolStripMenuItem
        '
        Me.CmdToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.CmdToolStripMenuItem.BackgroundImage = CType(resources.GetObject("CmdToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.CmdToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CmdToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdToolStripMenuItem.Name = "CmdToolStripMenuItem"
        Me.CmdToolStripMenuItem.Size = New System.Drawing.Size(234, 28)
        Me.CmdToolStripMenuItem.Text = "Command Prompt"
        '
        'NoIdeaCLIToolStripMenuItem
        '
        Me.NoIdeaCLIToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.NoIdeaCLIToolStripMenuItem.BackgroundImage = CType(resources.GetObject("NoIdeaCLIToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.NoIdeaCLIToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NoIdeaCLIToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NoIdeaCLIToolStripMenuItem.Name = "NoIdeaCLIToolStripMenuItem"
        Me.NoIdeaCLIToolStripMenuItem.Size = New System.Drawing.Size(234, 28)
        Me.NoIdeaCLIToolStripMenuItem.Text = "Powershell"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ToolStripMenuItem5.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(291, 38)
        Me.ToolStripMenuItem5.Text = "Restart CoreGUI"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ExitToolStripMenuItem.Font = New System.Drawing.Font("Consolas", 15.0!)
        Me.ExitToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.power
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(291, 38)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolStrip3
        '
        Me.ToolStrip3.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStrip3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.crtm, Me.ToolStripSeparator6, Me.curscrnres, Me.updatenotif, Me.curnet, Me.batmon, Me.ToolStripSeparator9})
        Me.ToolStrip3.Location = New System.Drawing.Point(227, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStrip3.Size = New System.Drawing.Size(1053, 39)
        Me.ToolStrip3.TabIndex = 3
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'crtm
        '
        Me.crtm.Font = New System.Drawing.Font("Consolas", 9.0!)
        Me.crtm.Name = "crtm"
        Me.crtm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.crtm.Size = New System.Drawing.Size(63, 36)
        Me.crtm.Text = "00:00:00"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 39)
        '
        'curscrnres
        '
        Me.curscrnres.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.curscrnres.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.curscrnres.Name = "curscrnres"
        Me.curscrnres.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.curscrnres.Size = New System.Drawing.Size(0, 36)
        Me.curscrnres.Text = "1920x1080"
        '
        'updatenotif
        '
        Me.updatenotif.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.updatenotif.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.updatenotif.Name = "updatenotif"
        Me.updatenotif.Size = New System.Drawing.Size(0, 36)
        Me.updatenotif.Text = "Checking for updates"
        '
        'curnet
        '
        Me.curnet.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.curnet.Image = My.Resources.Resources.LocalNetworkConnection1
        Me.curnet.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.curnet.Name = "curnet"
        Me.curnet.Size = New System.Drawing.Size(24, 36)
        Me.curnet.Text = "No Internet"
        '
        'batmon
        '
        Me.batmon.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.batmon.Image = My.Resources.Resources.batred
        Me.batmon.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.batmon.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.batmon.Name = "batmon"
        Me.batmon.Size = New System.Drawing.Size(36, 36)
        Me.batmon.Text = "batman"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStrip4
        '
        Me.ToolStrip4.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStrip4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip4.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ToolStrip4.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton3})
        Me.ToolStrip4.Location = New System.Drawing.Point(109, 0)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(118, 39)
        Me.ToolStrip4.TabIndex = 5
        Me.ToolStrip4.Text = "COREGUI"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStripButton4.Font = New System.Drawing.Font("Consolas", 9.0!)
        Me.ToolStripButton4.Image = My.Resources.Resources.iconframework
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(92, 36)
        Me.ToolStripButton4.Text = "CoreGUI"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.BackgroundImage = My.Resources.Resources.PrivTB
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 36)
        Me.ToolStripButton3.Text = "TaskbarHelper"
        '
        'f1dock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1280, 66)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "f1dock"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CoreGUI Installation Environment"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.AppMenu.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoIdeaCLIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CmdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TermianlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoreGUISettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModularityTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents batman As System.Windows.Forms.Timer
    Friend WithEvents clockhost As System.Windows.Forms.Timer
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip4 As System.Windows.Forms.ToolStrip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CoreGUIDockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DockSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents batmon As System.Windows.Forms.ToolStripButton
    Friend WithEvents curnet As System.Windows.Forms.ToolStripLabel
    Friend WithEvents updatenotif As System.Windows.Forms.ToolStripLabel
    Friend WithEvents curscrnres As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents crtm As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents applauncher As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents FileExplorerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaskManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetworkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetworkSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetworkAdaptersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenSMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoreGUIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AceyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateProcessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoreSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadToolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents F1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FmgrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModularityMenu_TaskManager As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TasklistzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PackMangToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PackageInstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfflinePackageManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DevBuildToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DevAppHostToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KprocToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SprocToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaskzchooseactToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RpgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoUpdateCheck As System.Windows.Forms.Timer
    Friend WithEvents AppMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents netchecker As System.Windows.Forms.Timer
    Public WithEvents resChecker As System.Windows.Forms.Timer
End Class
