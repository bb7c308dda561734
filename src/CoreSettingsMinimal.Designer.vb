Partial Class CoreSettingsMinimal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CoreSettingsMinimal))
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.AdvancedAppDGV = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TabUpdates = New System.Windows.Forms.TabPage()
        Me.TabControl5 = New System.Windows.Forms.TabControl()
        Me.TabPage28 = New System.Windows.Forms.TabPage()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TabPage29 = New System.Windows.Forms.TabPage()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabDiagnostics = New System.Windows.Forms.TabPage()
        Me.TabControl8 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabControl9 = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button13 = New System.Windows.Forms.Button()
        Me.TabDrivers = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.produinfo = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabConnectivity2 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.connectionstatus = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabSpecs = New System.Windows.Forms.TabPage()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cachewarning = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.PCSpecs = New System.Windows.Forms.TextBox()
        Me.pctype = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.branchversion = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabMainMenu = New System.Windows.Forms.TabPage()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TabMainMenu2 = New System.Windows.Forms.TabPage()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.TabAbout = New System.Windows.Forms.TabPage()
        Me.TabDisplay = New System.Windows.Forms.TabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.disapt = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.curres = New System.Windows.Forms.Label()
        Me.TabStorage = New System.Windows.Forms.TabPage()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.driview = New System.Windows.Forms.DataGridView()
        Me.DiskNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FriendlyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FreeSpace = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalSpace = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dtype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TabPersonalisation = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.TabActivation = New System.Windows.Forms.TabPage()
        Me.TabControl7 = New System.Windows.Forms.TabControl()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.icon_network = New System.Windows.Forms.PictureBox()
        Me.icon_internet = New System.Windows.Forms.PictureBox()
        Me.icon_ypc = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.TabControl4.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        CType(Me.AdvancedAppDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TabUpdates.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.TabDiagnostics.SuspendLayout()
        Me.TabControl8.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabControl9.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabDrivers.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabConnectivity2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabSpecs.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabMainMenu.SuspendLayout()
        Me.TabMainMenu2.SuspendLayout()
        Me.TabAbout.SuspendLayout()
        Me.TabDisplay.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabStorage.SuspendLayout()
        CType(Me.driview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPersonalisation.SuspendLayout()
        Me.TabActivation.SuspendLayout()
        Me.TabControl7.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icon_network, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icon_internet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icon_ypc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'TabControl4
        Me.TabControl4.Controls.Add(Me.TabPage20)
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(4, 50)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(722, 400)
        Me.TabControl4.TabIndex = 10
        'TabPage20
        Me.TabPage20.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage20.Controls.Add(Me.GroupBox9)
        Me.TabPage20.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabPage20.Location = New System.Drawing.Point(4, 24)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(714, 372)
        Me.TabPage20.TabIndex = 1
        Me.TabPage20.Text = "Diagnostics Panel"
        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.Button40)
        Me.GroupBox9.Controls.Add(Me.Button38)
        Me.GroupBox9.Controls.Add(Me.Button37)
        Me.GroupBox9.Controls.Add(Me.Button23)
        Me.GroupBox9.Controls.Add(Me.Button22)
        Me.GroupBox9.Controls.Add(Me.Button29)
        Me.GroupBox9.Controls.Add(Me.Button28)
        Me.GroupBox9.Controls.Add(Me.Button27)
        Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox9.Font = New System.Drawing.Font("Calibri", 8.0!)
        Me.GroupBox9.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox9.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(708, 366)
        Me.GroupBox9.TabIndex = 13
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "System Applications"
        'Button40
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Location = New System.Drawing.Point(6, 284)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(147, 38)
        Me.Button40.TabIndex = 21
        Me.Button40.Text = "MD5 This"
        Me.Button40.UseVisualStyleBackColor = True
        'Button38
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Location = New System.Drawing.Point(6, 240)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(147, 38)
        Me.Button38.TabIndex = 20
        Me.Button38.Text = "PATST"
        Me.Button38.UseVisualStyleBackColor = True
        'Button37
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Location = New System.Drawing.Point(6, 64)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(147, 38)
        Me.Button37.TabIndex = 19
        Me.Button37.Text = "CTE"
        Me.Button37.UseVisualStyleBackColor = True
        'Button23
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Location = New System.Drawing.Point(6, 196)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(147, 38)
        Me.Button23.TabIndex = 11
        Me.Button23.Text = "Reload CoreGUI"
        Me.Button23.UseVisualStyleBackColor = True
        'Button22
        Me.Button22.Enabled = False
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Location = New System.Drawing.Point(159, 20)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(147, 38)
        Me.Button22.TabIndex = 10
        Me.Button22.Text = "Reload CoreGUI Wallpaper Application (fixes flashes)"
        Me.Button22.UseVisualStyleBackColor = True
        'Button29
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Location = New System.Drawing.Point(6, 152)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(147, 38)
        Me.Button29.TabIndex = 16
        Me.Button29.Text = "Reset TasklistZ"
        Me.Button29.UseVisualStyleBackColor = True
        'Button28
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Location = New System.Drawing.Point(6, 20)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(147, 38)
        Me.Button28.TabIndex = 15
        Me.Button28.Text = "Reset RecSnm"
        Me.Button28.UseVisualStyleBackColor = True
        'Button27
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Location = New System.Drawing.Point(6, 108)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(147, 38)
        Me.Button27.TabIndex = 14
        Me.Button27.Text = "Reset RecSap"
        Me.Button27.UseVisualStyleBackColor = True
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 22.0!)
        Me.Label29.Location = New System.Drawing.Point(4, 1)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(154, 37)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "diagnostics"
        'TabPage13
        Me.TabPage13.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage13.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage13.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabPage13.ForeColor = System.Drawing.Color.White
        Me.TabPage13.Location = New System.Drawing.Point(4, 40)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(736, 460)
        Me.TabPage13.TabIndex = 14
        Me.TabPage13.Text = "Advanced"
        'TableLayoutPanel1
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 730.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.900677!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 92.09932!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(730, 454)
        Me.TableLayoutPanel1.TabIndex = 3
        'TabControl3
        Me.TabControl3.Controls.Add(Me.TabPage19)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(3, 38)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(724, 413)
        Me.TabControl3.TabIndex = 2
        'TabPage19
        Me.TabPage19.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage19.Controls.Add(Me.AdvancedAppDGV)
        Me.TabPage19.Location = New System.Drawing.Point(4, 24)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(716, 385)
        Me.TabPage19.TabIndex = 3
        Me.TabPage19.Text = "Advanced Applications"
        'AdvancedAppDGV
        Me.AdvancedAppDGV.AllowUserToAddRows = False
        Me.AdvancedAppDGV.AllowUserToDeleteRows = False
        Me.AdvancedAppDGV.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.AdvancedAppDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AdvancedAppDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.AdvancedAppDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdvancedAppDGV.Location = New System.Drawing.Point(3, 3)
        Me.AdvancedAppDGV.Name = "AdvancedAppDGV"
        Me.AdvancedAppDGV.ReadOnly = True
        Me.AdvancedAppDGV.RowHeadersVisible = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Goldenrod
        Me.AdvancedAppDGV.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.AdvancedAppDGV.Size = New System.Drawing.Size(710, 379)
        Me.AdvancedAppDGV.TabIndex = 0
        'Column1
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Goldenrod
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column1.FillWeight = 600.0!
        Me.Column1.HeaderText = "Application"
        Me.Column1.MinimumWidth = 100
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 600
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.Label33.Location = New System.Drawing.Point(3, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(189, 29)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "advanced settings"
        'TableLayoutPanel2
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label29, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TabControl4, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(730, 454)
        Me.TableLayoutPanel2.TabIndex = 14
        'Button12
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(-8, -3)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(49, 44)
        Me.Button12.TabIndex = 5
        Me.Button12.Text = "<"
        Me.Button12.UseVisualStyleBackColor = True
        'Button35
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Location = New System.Drawing.Point(445, 346)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(271, 70)
        Me.Button35.TabIndex = 6
        Me.Button35.Text = "Install RWEverything"
        Me.Button35.UseVisualStyleBackColor = True
        'Button10
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Location = New System.Drawing.Point(168, 346)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(271, 70)
        Me.Button10.TabIndex = 5
        Me.Button10.Text = "Powershell Method"
        Me.Button10.UseVisualStyleBackColor = True
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label13.Location = New System.Drawing.Point(5, -3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(200, 41)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Key Recovery"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calibri", 13.0!)
        Me.Label25.Location = New System.Drawing.Point(8, 44)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(677, 286)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = resources.GetString("Label25.Text")
        'TabUpdates
        Me.TabUpdates.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabUpdates.Controls.Add(Me.TabControl5)
        Me.TabUpdates.Controls.Add(Me.Label20)
        Me.TabUpdates.Controls.Add(Me.Label21)
        Me.TabUpdates.ForeColor = System.Drawing.Color.White
        Me.TabUpdates.Location = New System.Drawing.Point(4, 40)
        Me.TabUpdates.Name = "TabUpdates"
        Me.TabUpdates.Padding = New System.Windows.Forms.Padding(3)
        Me.TabUpdates.Size = New System.Drawing.Size(736, 460)
        Me.TabUpdates.TabIndex = 8
        Me.TabUpdates.Text = "Updates"
        'TabControl5
        Me.TabControl5.Controls.Add(Me.TabPage28)
        Me.TabControl5.Controls.Add(Me.TabPage29)
        Me.TabControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl5.Location = New System.Drawing.Point(3, 85)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(730, 372)
        Me.TabControl5.TabIndex = 10
        'TabPage28
        Me.TabPage28.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage28.Controls.Add(Me.PictureBox12)
        Me.TabPage28.Controls.Add(Me.Label46)
        Me.TabPage28.Controls.Add(Me.ProgressBar1)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Size = New System.Drawing.Size(722, 346)
        Me.TabPage28.TabIndex = 0
        Me.TabPage28.Text = "CoreGUI Updates"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.Label46.Location = New System.Drawing.Point(50, 11)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(423, 23)
        Me.Label46.TabIndex = 10
        Me.Label46.Text = "CoreGUI Installation Environment cannot be updated."
        'ProgressBar1
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(3, 320)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(716, 23)
        Me.ProgressBar1.TabIndex = 9
        Me.ProgressBar1.Visible = False
        'TabPage29
        Me.TabPage29.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage29.Controls.Add(Me.Button11)
        Me.TabPage29.Controls.Add(Me.Button17)
        Me.TabPage29.Controls.Add(Me.Button36)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage29.Size = New System.Drawing.Size(722, 346)
        Me.TabPage29.TabIndex = 1
        Me.TabPage29.Text = "Windows Updates"
        'Button11
        Me.Button11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button11.Location = New System.Drawing.Point(3, 172)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(716, 57)
        Me.Button11.TabIndex = 8
        Me.Button11.Text = "Windows Update (Win 7)"
        Me.Button11.UseVisualStyleBackColor = True
        'Button17
        Me.Button17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button17.Location = New System.Drawing.Point(3, 229)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(716, 57)
        Me.Button17.TabIndex = 0
        Me.Button17.Text = "Launch sconfig"
        Me.Button17.UseVisualStyleBackColor = True
        'Button36
        Me.Button36.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button36.Location = New System.Drawing.Point(3, 286)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(716, 57)
        Me.Button36.TabIndex = 6
        Me.Button36.Text = "Windows Update (Win 10)"
        Me.Button36.UseVisualStyleBackColor = True
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label20.Location = New System.Drawing.Point(15, 44)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(381, 38)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "The following tools can be used to update your version of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CoreGUI and Windows."
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label21.Location = New System.Drawing.Point(7, 3)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(283, 41)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Updates && Security"
        'TabDiagnostics
        Me.TabDiagnostics.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabDiagnostics.Controls.Add(Me.TableLayoutPanel2)
        Me.TabDiagnostics.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabDiagnostics.ForeColor = System.Drawing.Color.White
        Me.TabDiagnostics.Location = New System.Drawing.Point(4, 40)
        Me.TabDiagnostics.Name = "TabDiagnostics"
        Me.TabDiagnostics.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDiagnostics.Size = New System.Drawing.Size(736, 460)
        Me.TabDiagnostics.TabIndex = 12
        Me.TabDiagnostics.Text = "Diagnostics"
        'TabControl8
        Me.TabControl8.Controls.Add(Me.TabPage5)
        Me.TabControl8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl8.Location = New System.Drawing.Point(3, 86)
        Me.TabControl8.Name = "TabControl8"
        Me.TabControl8.SelectedIndex = 0
        Me.TabControl8.Size = New System.Drawing.Size(730, 371)
        Me.TabControl8.TabIndex = 12
        'TabPage5
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.TabControl9)
        Me.TabPage5.Location = New System.Drawing.Point(4, 28)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(722, 339)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Device Manager and Control Panels"
        'TabControl9
        Me.TabControl9.Controls.Add(Me.TabPage6)
        Me.TabControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl9.Location = New System.Drawing.Point(3, 3)
        Me.TabControl9.Name = "TabControl9"
        Me.TabControl9.SelectedIndex = 0
        Me.TabControl9.Size = New System.Drawing.Size(716, 333)
        Me.TabControl9.TabIndex = 11
        'TabPage6
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.Button39)
        Me.TabPage6.Location = New System.Drawing.Point(4, 28)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(708, 301)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "Device Manager"
        'Button39
        Me.Button39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Location = New System.Drawing.Point(3, 3)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(702, 295)
        Me.Button39.TabIndex = 11
        Me.Button39.Text = "Launch Device Manager"
        Me.Button39.UseVisualStyleBackColor = True
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(324, 38)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "View installed and install drivers. You can also" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "launch control panels for sup" &
    "ported drivers here."
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 24.0!)
        Me.Label1.Location = New System.Drawing.Point(7, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 39)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Drivers"
        'ImageList1
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "rtr64.png")
        Me.ImageList1.Images.SetKeyName(1, "upmate32.png")
        'Button13
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(-12, -3)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(757, 44)
        Me.Button13.TabIndex = 7
        Me.Button13.Text = "CoreGUI Settings"
        Me.Button13.UseVisualStyleBackColor = True
        'TabDrivers
        Me.TabDrivers.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabDrivers.Controls.Add(Me.TabControl8)
        Me.TabDrivers.Controls.Add(Me.Label2)
        Me.TabDrivers.Controls.Add(Me.Label1)
        Me.TabDrivers.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TabDrivers.ForeColor = System.Drawing.Color.White
        Me.TabDrivers.Location = New System.Drawing.Point(4, 40)
        Me.TabDrivers.Name = "TabDrivers"
        Me.TabDrivers.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDrivers.Size = New System.Drawing.Size(736, 460)
        Me.TabDrivers.TabIndex = 17
        Me.TabDrivers.Text = "Drivers"
        'TabPage2
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Button35)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(722, 422)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Key Recovery"
        'produinfo
        Me.produinfo.AutoSize = True
        Me.produinfo.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.produinfo.Location = New System.Drawing.Point(132, 17)
        Me.produinfo.Name = "produinfo"
        Me.produinfo.Size = New System.Drawing.Size(193, 33)
        Me.produinfo.TabIndex = 0
        Me.produinfo.Text = "Core-GUI v0.0.0"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label8.Location = New System.Drawing.Point(133, 99)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(233, 38)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "cloud Renmetec Platform © 2018-2021" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All rights reserved"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TabConnectivity2
        Me.TabConnectivity2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabConnectivity2.Controls.Add(Me.GroupBox8)
        Me.TabConnectivity2.Controls.Add(Me.Label9)
        Me.TabConnectivity2.Controls.Add(Me.Button8)
        Me.TabConnectivity2.Controls.Add(Me.Label7)
        Me.TabConnectivity2.Controls.Add(Me.Label6)
        Me.TabConnectivity2.Controls.Add(Me.Button2)
        Me.TabConnectivity2.Controls.Add(Me.icon_network)
        Me.TabConnectivity2.Controls.Add(Me.icon_internet)
        Me.TabConnectivity2.Controls.Add(Me.icon_ypc)
        Me.TabConnectivity2.ForeColor = System.Drawing.Color.White
        Me.TabConnectivity2.Location = New System.Drawing.Point(4, 40)
        Me.TabConnectivity2.Name = "TabConnectivity2"
        Me.TabConnectivity2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabConnectivity2.Size = New System.Drawing.Size(736, 460)
        Me.TabConnectivity2.TabIndex = 2
        Me.TabConnectivity2.Text = "Connectivity"
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.connectionstatus)
        Me.GroupBox8.Controls.Add(Me.PictureBox3)
        Me.GroupBox8.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox8.Location = New System.Drawing.Point(301, 17)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(262, 197)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Current Status"
        'connectionstatus
        Me.connectionstatus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.connectionstatus.AutoSize = True
        Me.connectionstatus.BackColor = System.Drawing.Color.Black
        Me.connectionstatus.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.connectionstatus.ForeColor = System.Drawing.Color.White
        Me.connectionstatus.Location = New System.Drawing.Point(59, 87)
        Me.connectionstatus.Name = "connectionstatus"
        Me.connectionstatus.Size = New System.Drawing.Size(131, 30)
        Me.connectionstatus.TabIndex = 1
        Me.connectionstatus.Text = "Not connected"
        Me.connectionstatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.connectionstatus.UseCompatibleTextRendering = True
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(265, 420)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Internet"
        'Button8
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(-4, 17)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(205, 44)
        Me.Button8.TabIndex = 12
        Me.Button8.Text = "Check Connectivity"
        Me.Button8.UseVisualStyleBackColor = True
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(261, 355)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Network"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(261, 295)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Your Computer"
        'Button2
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(-4, -31)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(205, 502)
        Me.Button2.TabIndex = 13
        Me.Button2.UseVisualStyleBackColor = True
        'TabSpecs
        Me.TabSpecs.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabSpecs.Controls.Add(Me.Label32)
        Me.TabSpecs.Controls.Add(Me.cachewarning)
        Me.TabSpecs.Controls.Add(Me.Button16)
        Me.TabSpecs.Controls.Add(Me.PCSpecs)
        Me.TabSpecs.Controls.Add(Me.pctype)
        Me.TabSpecs.Controls.Add(Me.Label14)
        Me.TabSpecs.Controls.Add(Me.PictureBox14)
        Me.TabSpecs.Controls.Add(Me.PictureBox13)
        Me.TabSpecs.ForeColor = System.Drawing.Color.White
        Me.TabSpecs.Location = New System.Drawing.Point(4, 40)
        Me.TabSpecs.Name = "TabSpecs"
        Me.TabSpecs.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSpecs.Size = New System.Drawing.Size(736, 460)
        Me.TabSpecs.TabIndex = 7
        Me.TabSpecs.Text = "Specs"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label32.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label32.Location = New System.Drawing.Point(133, 82)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(237, 19)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "[?] Are you using WINE? Click here."
        Me.Label32.Visible = False
        'cachewarning
        Me.cachewarning.AutoSize = True
        Me.cachewarning.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.cachewarning.ForeColor = System.Drawing.Color.Goldenrod
        Me.cachewarning.Location = New System.Drawing.Point(133, 105)
        Me.cachewarning.Name = "cachewarning"
        Me.cachewarning.Size = New System.Drawing.Size(287, 19)
        Me.cachewarning.TabIndex = 10
        Me.cachewarning.Text = "/!\ Warning: Failed to cache specifications."
        Me.cachewarning.Visible = False
        'Button16
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Button16.Location = New System.Drawing.Point(519, 82)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(210, 45)
        Me.Button16.TabIndex = 9
        Me.Button16.Text = "Get Specs"
        Me.Button16.UseVisualStyleBackColor = True
        'PCSpecs
        Me.PCSpecs.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PCSpecs.Font = New System.Drawing.Font("Consolas", 12.0!)
        Me.PCSpecs.ForeColor = System.Drawing.Color.White
        Me.PCSpecs.Location = New System.Drawing.Point(7, 133)
        Me.PCSpecs.Multiline = True
        Me.PCSpecs.Name = "PCSpecs"
        Me.PCSpecs.ReadOnly = True
        Me.PCSpecs.Size = New System.Drawing.Size(722, 310)
        Me.PCSpecs.TabIndex = 7
        Me.PCSpecs.Text = "Push Get Specs to continue."
        'pctype
        Me.pctype.AutoSize = True
        Me.pctype.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.pctype.Location = New System.Drawing.Point(134, 41)
        Me.pctype.Name = "pctype"
        Me.pctype.Size = New System.Drawing.Size(238, 29)
        Me.pctype.TabIndex = 6
        Me.pctype.Text = "Server/Workstation/PC"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(132, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(172, 37)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Windows PC"
        'branchversion
        Me.branchversion.AutoSize = True
        Me.branchversion.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.branchversion.Location = New System.Drawing.Point(134, 54)
        Me.branchversion.Name = "branchversion"
        Me.branchversion.Size = New System.Drawing.Size(180, 29)
        Me.branchversion.TabIndex = 1
        Me.branchversion.Text = "unknown branch"
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabMainMenu)
        Me.TabControl1.Controls.Add(Me.TabMainMenu2)
        Me.TabControl1.Controls.Add(Me.TabAbout)
        Me.TabControl1.Controls.Add(Me.TabSpecs)
        Me.TabControl1.Controls.Add(Me.TabConnectivity2)
        Me.TabControl1.Controls.Add(Me.TabDisplay)
        Me.TabControl1.Controls.Add(Me.TabStorage)
        Me.TabControl1.Controls.Add(Me.TabPersonalisation)
        Me.TabControl1.Controls.Add(Me.TabActivation)
        Me.TabControl1.Controls.Add(Me.TabUpdates)
        Me.TabControl1.Controls.Add(Me.TabDiagnostics)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabDrivers)
        Me.TabControl1.Location = New System.Drawing.Point(1, -1)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(744, 504)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 6
        'TabMainMenu
        Me.TabMainMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabMainMenu.Controls.Add(Me.Button59)
        Me.TabMainMenu.Controls.Add(Me.Button51)
        Me.TabMainMenu.Controls.Add(Me.Button52)
        Me.TabMainMenu.Controls.Add(Me.Button53)
        Me.TabMainMenu.Controls.Add(Me.Button54)
        Me.TabMainMenu.Controls.Add(Me.Button50)
        Me.TabMainMenu.Controls.Add(Me.Button49)
        Me.TabMainMenu.Controls.Add(Me.Button15)
        Me.TabMainMenu.Controls.Add(Me.Button14)
        Me.TabMainMenu.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabMainMenu.ForeColor = System.Drawing.Color.White
        Me.TabMainMenu.Location = New System.Drawing.Point(4, 40)
        Me.TabMainMenu.Name = "TabMainMenu"
        Me.TabMainMenu.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMainMenu.Size = New System.Drawing.Size(736, 460)
        Me.TabMainMenu.TabIndex = 18
        Me.TabMainMenu.Text = "Main Menu"
        'Button59
        Me.Button59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button59.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button59.Location = New System.Drawing.Point(24, 383)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(690, 62)
        Me.Button59.TabIndex = 17
        Me.Button59.Text = "V"
        Me.Button59.UseVisualStyleBackColor = True
        'Button51
        Me.Button51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button51.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button51.Location = New System.Drawing.Point(542, 211)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(172, 173)
        Me.Button51.TabIndex = 7
        Me.Button51.Text = "Additional Dependancies"
        Me.Button51.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button51.UseVisualStyleBackColor = True
        'Button52
        Me.Button52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button52.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button52.Location = New System.Drawing.Point(371, 211)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(172, 173)
        Me.Button52.TabIndex = 6
        Me.Button52.Text = "Updates"
        Me.Button52.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button52.UseVisualStyleBackColor = True
        'Button53
        Me.Button53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button53.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button53.Location = New System.Drawing.Point(200, 211)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(172, 173)
        Me.Button53.TabIndex = 5
        Me.Button53.Text = "Activation"
        Me.Button53.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button53.UseVisualStyleBackColor = True
        'Button54
        Me.Button54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button54.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button54.Location = New System.Drawing.Point(24, 211)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(182, 173)
        Me.Button54.TabIndex = 4
        Me.Button54.Text = "Dock"
        Me.Button54.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button54.UseVisualStyleBackColor = True
        'Button50
        Me.Button50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button50.Location = New System.Drawing.Point(542, 25)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(172, 187)
        Me.Button50.TabIndex = 3
        Me.Button50.Text = "Storage"
        Me.Button50.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button50.UseVisualStyleBackColor = True
        'Button49
        Me.Button49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button49.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button49.Location = New System.Drawing.Point(371, 25)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(172, 187)
        Me.Button49.TabIndex = 2
        Me.Button49.Text = "Display"
        Me.Button49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button49.UseVisualStyleBackColor = True
        'Button15
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button15.Location = New System.Drawing.Point(200, 25)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(172, 191)
        Me.Button15.TabIndex = 1
        Me.Button15.Text = "Connectivity"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button15.UseVisualStyleBackColor = True
        'Button14
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button14.Location = New System.Drawing.Point(24, 25)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(182, 191)
        Me.Button14.TabIndex = 0
        Me.Button14.Text = "About"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button14.UseVisualStyleBackColor = True
        'TabMainMenu2
        Me.TabMainMenu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabMainMenu2.Controls.Add(Me.Button56)
        Me.TabMainMenu2.Controls.Add(Me.Button31)
        Me.TabMainMenu2.Controls.Add(Me.Button55)
        Me.TabMainMenu2.Controls.Add(Me.Button6)
        Me.TabMainMenu2.Controls.Add(Me.Button58)
        Me.TabMainMenu2.Controls.Add(Me.Button57)
        Me.TabMainMenu2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabMainMenu2.ForeColor = System.Drawing.Color.White
        Me.TabMainMenu2.Location = New System.Drawing.Point(4, 40)
        Me.TabMainMenu2.Name = "TabMainMenu2"
        Me.TabMainMenu2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMainMenu2.Size = New System.Drawing.Size(736, 460)
        Me.TabMainMenu2.TabIndex = 19
        Me.TabMainMenu2.Text = "Main Menu 2"
        'Button56
        Me.Button56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button56.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button56.Location = New System.Drawing.Point(200, 25)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(172, 187)
        Me.Button56.TabIndex = 13
        Me.Button56.Text = "Drivers"
        Me.Button56.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button56.UseVisualStyleBackColor = True
        'Button31
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button31.Location = New System.Drawing.Point(24, 211)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(178, 173)
        Me.Button31.TabIndex = 19
        Me.Button31.Text = "Time && Date"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button31.UseVisualStyleBackColor = True
        'Button55
        Me.Button55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button55.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button55.Location = New System.Drawing.Point(24, 24)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(178, 189)
        Me.Button55.TabIndex = 12
        Me.Button55.Text = "Diagnostics"
        Me.Button55.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button55.UseVisualStyleBackColor = True
        'Button6
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button6.Location = New System.Drawing.Point(24, 383)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(690, 62)
        Me.Button6.TabIndex = 18
        Me.Button6.Text = "V"
        Me.Button6.UseVisualStyleBackColor = True
        'Button58
        Me.Button58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button58.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button58.Location = New System.Drawing.Point(542, 25)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(172, 187)
        Me.Button58.TabIndex = 15
        Me.Button58.Text = "Advanced Settings"
        Me.Button58.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button58.UseVisualStyleBackColor = True
        'Button57
        Me.Button57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button57.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.Button57.Location = New System.Drawing.Point(371, 25)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(172, 187)
        Me.Button57.TabIndex = 14
        Me.Button57.Text = "PC Specs"
        Me.Button57.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button57.UseVisualStyleBackColor = True
        'TabAbout
        Me.TabAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabAbout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabAbout.Controls.Add(Me.produinfo)
        Me.TabAbout.Controls.Add(Me.Label8)
        Me.TabAbout.Controls.Add(Me.branchversion)
        Me.TabAbout.Controls.Add(Me.PictureBox4)
        Me.TabAbout.Controls.Add(Me.PictureBox6)
        Me.TabAbout.ForeColor = System.Drawing.Color.White
        Me.TabAbout.Location = New System.Drawing.Point(4, 40)
        Me.TabAbout.Name = "TabAbout"
        Me.TabAbout.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAbout.Size = New System.Drawing.Size(736, 460)
        Me.TabAbout.TabIndex = 0
        Me.TabAbout.Text = "About"
        'TabDisplay
        Me.TabDisplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabDisplay.Controls.Add(Me.Label16)
        Me.TabDisplay.Controls.Add(Me.GroupBox2)
        Me.TabDisplay.Controls.Add(Me.GroupBox1)
        Me.TabDisplay.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabDisplay.ForeColor = System.Drawing.Color.White
        Me.TabDisplay.Location = New System.Drawing.Point(4, 40)
        Me.TabDisplay.Name = "TabDisplay"
        Me.TabDisplay.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDisplay.Size = New System.Drawing.Size(736, 460)
        Me.TabDisplay.TabIndex = 1
        Me.TabDisplay.Text = "Display"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label16.Location = New System.Drawing.Point(7, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(227, 41)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "display settings"
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.PictureBox5)
        Me.GroupBox2.Controls.Add(Me.disapt)
        Me.GroupBox2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Location = New System.Drawing.Point(11, 305)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(722, 149)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Display Adapters"
        'disapt
        Me.disapt.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.disapt.ForeColor = System.Drawing.Color.Orange
        Me.disapt.Location = New System.Drawing.Point(41, 16)
        Me.disapt.Multiline = True
        Me.disapt.Name = "disapt"
        Me.disapt.ReadOnly = True
        Me.disapt.Size = New System.Drawing.Size(675, 130)
        Me.disapt.TabIndex = 0
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.curres)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Location = New System.Drawing.Point(231, 97)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(291, 191)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Current Primary Display Resolution"
        'curres
        Me.curres.AutoSize = True
        Me.curres.BackColor = System.Drawing.Color.Black
        Me.curres.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.curres.ForeColor = System.Drawing.Color.White
        Me.curres.Location = New System.Drawing.Point(93, 89)
        Me.curres.Name = "curres"
        Me.curres.Size = New System.Drawing.Size(99, 24)
        Me.curres.TabIndex = 1
        Me.curres.Text = "1920x1080"
        'TabStorage
        Me.TabStorage.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabStorage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabStorage.Controls.Add(Me.Button45)
        Me.TabStorage.Controls.Add(Me.driview)
        Me.TabStorage.Controls.Add(Me.Button33)
        Me.TabStorage.Controls.Add(Me.Button32)
        Me.TabStorage.Controls.Add(Me.Label22)
        Me.TabStorage.Controls.Add(Me.Label23)
        Me.TabStorage.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.TabStorage.ForeColor = System.Drawing.Color.White
        Me.TabStorage.Location = New System.Drawing.Point(4, 40)
        Me.TabStorage.Name = "TabStorage"
        Me.TabStorage.Padding = New System.Windows.Forms.Padding(3)
        Me.TabStorage.Size = New System.Drawing.Size(736, 460)
        Me.TabStorage.TabIndex = 10
        Me.TabStorage.Text = "Disk/Storage"
        'Button45
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.Location = New System.Drawing.Point(556, 3)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(175, 41)
        Me.Button45.TabIndex = 13
        Me.Button45.Text = "Scan Disk Info"
        Me.Button45.UseVisualStyleBackColor = True
        'driview
        Me.driview.AllowUserToAddRows = False
        Me.driview.AllowUserToDeleteRows = False
        Me.driview.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.driview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.driview.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DiskNo, Me.DataGridViewTextBoxColumn2, Me.FriendlyName, Me.FreeSpace, Me.TotalSpace, Me.Dtype})
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Calibri", 10.0!)
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.driview.DefaultCellStyle = DataGridViewCellStyle17
        Me.driview.Location = New System.Drawing.Point(6, 126)
        Me.driview.Name = "driview"
        Me.driview.ReadOnly = True
        Me.driview.RowHeadersVisible = False
        Me.driview.Size = New System.Drawing.Size(725, 324)
        Me.driview.TabIndex = 12
        'DiskNo
        Me.DiskNo.HeaderText = "Disk Number"
        Me.DiskNo.Name = "DiskNo"
        Me.DiskNo.ReadOnly = True
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.HeaderText = "Drive"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 135
        'FriendlyName
        Me.FriendlyName.HeaderText = "Friendly Name"
        Me.FriendlyName.Name = "FriendlyName"
        Me.FriendlyName.ReadOnly = True
        Me.FriendlyName.Width = 120
        'FreeSpace
        Me.FreeSpace.HeaderText = "Free space"
        Me.FreeSpace.Name = "FreeSpace"
        Me.FreeSpace.ReadOnly = True
        'TotalSpace
        Me.TotalSpace.HeaderText = "Total Space"
        Me.TotalSpace.Name = "TotalSpace"
        Me.TotalSpace.ReadOnly = True
        'Dtype
        Me.Dtype.HeaderText = "Drive Type"
        Me.Dtype.Name = "Dtype"
        Me.Dtype.ReadOnly = True
        'Button33
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Location = New System.Drawing.Point(556, 44)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(175, 34)
        Me.Button33.TabIndex = 10
        Me.Button33.Text = "Diskpart (CLI)"
        Me.Button33.UseVisualStyleBackColor = True
        'Button32
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Location = New System.Drawing.Point(556, 75)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(178, 61)
        Me.Button32.TabIndex = 9
        Me.Button32.Text = "Disk Management"
        Me.Button32.UseVisualStyleBackColor = True
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(11, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(315, 68)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "Here you can find a list of available drives, and run disk" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "utilities such a" &
    "s defragmentation, diskpart, etc." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "More St" &
    "orage options are available in Server Manager."
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label23.Location = New System.Drawing.Point(7, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(226, 41)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "disks && storage"
        'TabPersonalisation
        Me.TabPersonalisation.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabPersonalisation.Controls.Add(Me.Label15)
        Me.TabPersonalisation.Controls.Add(Me.CheckBox1)
        Me.TabPersonalisation.Controls.Add(Me.CheckBox8)
        Me.TabPersonalisation.Controls.Add(Me.CheckBox7)
        Me.TabPersonalisation.ForeColor = System.Drawing.Color.White
        Me.TabPersonalisation.Location = New System.Drawing.Point(4, 40)
        Me.TabPersonalisation.Name = "TabPersonalisation"
        Me.TabPersonalisation.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPersonalisation.Size = New System.Drawing.Size(736, 460)
        Me.TabPersonalisation.TabIndex = 5
        Me.TabPersonalisation.Text = "Dock"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 25.0!)
        Me.Label15.Location = New System.Drawing.Point(7, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(197, 41)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "dock settings"
        'CheckBox1
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.CheckBox1.Location = New System.Drawing.Point(17, 125)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(176, 33)
        Me.CheckBox1.TabIndex = 4
        Me.CheckBox1.Text = "Always On Top"
        Me.CheckBox1.UseVisualStyleBackColor = True
        'CheckBox8
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.CheckBox8.Location = New System.Drawing.Point(17, 86)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(368, 33)
        Me.CheckBox8.TabIndex = 1
        Me.CheckBox8.Text = "Show Network Connectivity status"
        Me.CheckBox8.UseVisualStyleBackColor = True
        'CheckBox7
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.CheckBox7.Location = New System.Drawing.Point(17, 47)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(271, 33)
        Me.CheckBox7.TabIndex = 0
        Me.CheckBox7.Text = "show the Date and Time"
        Me.CheckBox7.UseVisualStyleBackColor = True
        'TabActivation
        Me.TabActivation.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.TabActivation.Controls.Add(Me.TabControl7)
        Me.TabActivation.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TabActivation.ForeColor = System.Drawing.Color.White
        Me.TabActivation.Location = New System.Drawing.Point(4, 40)
        Me.TabActivation.Name = "TabActivation"
        Me.TabActivation.Padding = New System.Windows.Forms.Padding(3)
        Me.TabActivation.Size = New System.Drawing.Size(736, 460)
        Me.TabActivation.TabIndex = 6
        Me.TabActivation.Text = "Windows Activation"
        'TabControl7
        Me.TabControl7.Controls.Add(Me.TabPage2)
        Me.TabControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl7.Location = New System.Drawing.Point(3, 3)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(730, 454)
        Me.TabControl7.TabIndex = 3
        'PictureBox4
        Me.PictureBox4.Image = My.Resources.Resources.coregui
        Me.PictureBox4.Location = New System.Drawing.Point(549, 42)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(210, 70)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 6
        Me.PictureBox4.TabStop = False
        'PictureBox6
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Image = My.Resources.Resources.pet300redone
        Me.PictureBox6.Location = New System.Drawing.Point(7, 17)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox6.TabIndex = 3
        Me.PictureBox6.TabStop = False
        'PictureBox14
        Me.PictureBox14.Image = My.Resources.Resources.coregui
        Me.PictureBox14.Location = New System.Drawing.Point(509, 6)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(210, 70)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 8
        Me.PictureBox14.TabStop = False
        'PictureBox13
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Image = My.Resources.Resources.pet300redone
        Me.PictureBox13.Location = New System.Drawing.Point(7, 4)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(120, 120)
        Me.PictureBox13.TabIndex = 5
        Me.PictureBox13.TabStop = False
        'PictureBox3
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Location = New System.Drawing.Point(3, 16)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(256, 178)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        'icon_network
        Me.icon_network.BackColor = System.Drawing.Color.Crimson
        Me.icon_network.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.icon_network.Location = New System.Drawing.Point(207, 339)
        Me.icon_network.Name = "icon_network"
        Me.icon_network.Size = New System.Drawing.Size(48, 48)
        Me.icon_network.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.icon_network.TabIndex = 7
        Me.icon_network.TabStop = False
        'icon_internet
        Me.icon_internet.BackColor = System.Drawing.Color.Crimson
        Me.icon_internet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.icon_internet.Location = New System.Drawing.Point(207, 403)
        Me.icon_internet.Name = "icon_internet"
        Me.icon_internet.Size = New System.Drawing.Size(48, 48)
        Me.icon_internet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.icon_internet.TabIndex = 8
        Me.icon_internet.TabStop = False
        'icon_ypc
        Me.icon_ypc.BackColor = System.Drawing.Color.Crimson
        Me.icon_ypc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.icon_ypc.Location = New System.Drawing.Point(207, 276)
        Me.icon_ypc.Name = "icon_ypc"
        Me.icon_ypc.Size = New System.Drawing.Size(48, 48)
        Me.icon_ypc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.icon_ypc.TabIndex = 6
        Me.icon_ypc.TabStop = False
        'PictureBox5
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PictureBox5.Image = My.Resources.Resources.iconframework
        Me.PictureBox5.Location = New System.Drawing.Point(3, 16)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 1
        Me.PictureBox5.TabStop = False
        'PictureBox1
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(3, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(285, 168)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        'PictureBox12
        Me.PictureBox12.Image = My.Resources.Resources.noentry
        Me.PictureBox12.Location = New System.Drawing.Point(12, 11)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 11
        Me.PictureBox12.TabStop = False
        'CoreSettingsMinimal
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(746, 501)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button13)
        Me.Font = New System.Drawing.Font("Consolas", 8.0!)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(6, 4, 6, 4)
        Me.Name = "CoreSettingsMinimal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CoreSettings"
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        CType(Me.AdvancedAppDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TabUpdates.ResumeLayout(False)
        Me.TabUpdates.PerformLayout()
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage28.ResumeLayout(False)
        Me.TabPage28.PerformLayout()
        Me.TabPage29.ResumeLayout(False)
        Me.TabDiagnostics.ResumeLayout(False)
        Me.TabControl8.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabControl9.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabDrivers.ResumeLayout(False)
        Me.TabDrivers.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabConnectivity2.ResumeLayout(False)
        Me.TabConnectivity2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabSpecs.ResumeLayout(False)
        Me.TabSpecs.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabMainMenu.ResumeLayout(False)
        Me.TabMainMenu2.ResumeLayout(False)
        Me.TabAbout.ResumeLayout(False)
        Me.TabAbout.PerformLayout()
        Me.TabDisplay.ResumeLayout(False)
        Me.TabDisplay.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabStorage.ResumeLayout(False)
        Me.TabStorage.PerformLayout()
        CType(Me.driview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPersonalisation.ResumeLayout(False)
        Me.TabPersonalisation.PerformLayout()
        Me.TabActivation.ResumeLayout(False)
        Me.TabControl7.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icon_network, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icon_internet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icon_ypc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
