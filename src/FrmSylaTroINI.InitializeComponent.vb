Partial Public Class FrmSylaTroINI
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmSylaTroINI))
        Me.Btn_Close = New System.Windows.Forms.Button
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.LabTop = New System.Windows.Forms.Label
        Me.PicTop = New System.Windows.Forms.PictureBox
        Me.GroupTop = New System.Windows.Forms.GroupBox
        Me.TV = New System.Windows.Forms.TreeView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel_TV = New System.Windows.Forms.Panel
        Me.Panel_Main = New System.Windows.Forms.Panel
        Me.incomplete_ = New System.Windows.Forms.TextBox
        Me.incomplete_min_size = New System.Windows.Forms.TextBox
        Me.autosave_time = New System.Windows.Forms.TextBox
        Me.err_dump_period = New System.Windows.Forms.TextBox
        Me.Btn_StreamrReder = New System.Windows.Forms.Button
        Me.nntp = New System.Windows.Forms.CheckBox
        Me.http = New System.Windows.Forms.CheckBox
        Me.processor = New System.Windows.Forms.CheckBox
        Me.save_segments = New System.Windows.Forms.CheckBox
        Me.Lab_incomplete_ = New System.Windows.Forms.Label
        Me.Lab_incomplete_min = New System.Windows.Forms.Label
        Me.Lab_autosave_time = New System.Windows.Forms.Label
        Me.Lab_err_dump = New System.Windows.Forms.Label
        Me.streamreader = New System.Windows.Forms.TextBox
        Me.Lab_streamreader = New System.Windows.Forms.Label
        Me.LabTitle1 = New System.Windows.Forms.Label
        Me.GroupInfo = New System.Windows.Forms.GroupBox
        Me.LabInfo = New System.Windows.Forms.Label
        Me.Picinfo = New System.Windows.Forms.PictureBox
        Me.Panel_TimeOut = New System.Windows.Forms.Panel
        Me.line_0 = New System.Windows.Forms.GroupBox
        Me.timeout_500m = New System.Windows.Forms.TextBox
        Me.timeout_100m = New System.Windows.Forms.TextBox
        Me.timeout_5m = New System.Windows.Forms.TextBox
        Me.timeout_1m = New System.Windows.Forms.TextBox
        Me.timeout_500k = New System.Windows.Forms.TextBox
        Me.Lab_timeout_100m = New System.Windows.Forms.Label
        Me.Lab_timeout_1m = New System.Windows.Forms.Label
        Me.Lab_timeout_100k = New System.Windows.Forms.Label
        Me.timeout_100k = New System.Windows.Forms.TextBox
        Me.Lab_rep_timeout = New System.Windows.Forms.Label
        Me.rep_timeout = New System.Windows.Forms.TextBox
        Me.Lab_tcp_timeout = New System.Windows.Forms.Label
        Me.tcp_timeout = New System.Windows.Forms.TextBox
        Me.LabTitle2 = New System.Windows.Forms.Label
        Me.LabTimeOut = New System.Windows.Forms.Label
        Me.Lab_timeout_500m = New System.Windows.Forms.Label
        Me.Lab_timeout_5m = New System.Windows.Forms.Label
        Me.Lab_timeout_500k = New System.Windows.Forms.Label
        Me.Panel_Appearance = New System.Windows.Forms.Panel
        Me.font_size = New System.Windows.Forms.NumericUpDown
        Me.font_type = New System.Windows.Forms.ComboBox
        Me.Lab_font_size = New System.Windows.Forms.Label
        Me.Lab_font = New System.Windows.Forms.Label
        Me.w_refresh = New System.Windows.Forms.TextBox
        Me.Lab_refresh = New System.Windows.Forms.Label
        Me.line_2 = New System.Windows.Forms.GroupBox
        Me.line_1 = New System.Windows.Forms.GroupBox
        Me.wh = New System.Windows.Forms.TextBox
        Me.ww = New System.Windows.Forms.TextBox
        Me.Lab_wh = New System.Windows.Forms.Label
        Me.Lab_ww = New System.Windows.Forms.Label
        Me.LabTitle3 = New System.Windows.Forms.Label
        Me.Panel_Colors = New System.Windows.Forms.Panel
        Me.LabTitle4 = New System.Windows.Forms.Label
        Me.c_keep = New System.Windows.Forms.Label
        Me.fade_t1 = New System.Windows.Forms.Label
        Me.fade_step = New System.Windows.Forms.Label
        Me.fade_max = New System.Windows.Forms.Label
        Me.c_fade = New System.Windows.Forms.Label
        Me.Lab_c_keep = New System.Windows.Forms.Label
        Me.Lab_fade_t1 = New System.Windows.Forms.Label
        Me.Lab_fade_step = New System.Windows.Forms.Label
        Me.Lab_fade_max = New System.Windows.Forms.Label
        Me.Lab_c_fade = New System.Windows.Forms.Label
        Me.PanelBody = New System.Windows.Forms.Panel
        Me.c_cat_text2 = New System.Windows.Forms.Label
        Me.c_cat_cursor2 = New System.Windows.Forms.Label
        Me.c_file_cursor = New System.Windows.Forms.Label
        Me.c_sort_eq = New System.Windows.Forms.Label
        Me.c_bar1_2 = New System.Windows.Forms.Label
        Me.c_bar2_2 = New System.Windows.Forms.Label
        Me.c_cat_cursor1 = New System.Windows.Forms.Label
        Me.c_bar1_3 = New System.Windows.Forms.Label
        Me.c_bar2_3 = New System.Windows.Forms.Label
        Me.c_bar1_1 = New System.Windows.Forms.Label
        Me.c_bar2_1 = New System.Windows.Forms.Label
        Me.c_bar1 = New System.Windows.Forms.Label
        Me.c_bar2 = New System.Windows.Forms.Label
        Me.c_cat_text2_0 = New System.Windows.Forms.Label
        Me.c_cat_text1 = New System.Windows.Forms.Label
        Me.c_cat_bg = New System.Windows.Forms.Label
        Me.c_stat_text = New System.Windows.Forms.Label
        Me.c_stat_bg = New System.Windows.Forms.Label
        Me.c_bg = New System.Windows.Forms.Label
        Me.Panel_Tuner = New System.Windows.Forms.Panel
        Me.WideBand = New System.Windows.Forms.TextBox
        Me.HighBand = New System.Windows.Forms.TextBox
        Me.LowBand = New System.Windows.Forms.TextBox
        Me.Lab_WideBand = New System.Windows.Forms.Label
        Me.Lab_HighBand = New System.Windows.Forms.Label
        Me.Lab_LowBand = New System.Windows.Forms.Label
        Me.LabTitle5 = New System.Windows.Forms.Label
        Me.Panel_Provider = New System.Windows.Forms.Panel
        Me.Btn_ProvSave = New System.Windows.Forms.Button
        Me.Lab_ProvSave = New System.Windows.Forms.Label
        Me.LabTitle6 = New System.Windows.Forms.Label
        Me.Prov_PidCount = New System.Windows.Forms.Label
        Me.line_3 = New System.Windows.Forms.GroupBox
        Me.Line_5 = New System.Windows.Forms.GroupBox
        Me.line_4 = New System.Windows.Forms.GroupBox
        Me.Prov_Diseqc_Pol = New System.Windows.Forms.ComboBox
        Me.Prov_Diseqc_Option = New System.Windows.Forms.ComboBox
        Me.Prov_Diseqc_Band = New System.Windows.Forms.ComboBox
        Me.Prov_Diseqc_Position = New System.Windows.Forms.ComboBox
        Me.Lab_Prov_Diseqc_Band = New System.Windows.Forms.Label
        Me.Lab_Prov_Diseqc_Position = New System.Windows.Forms.Label
        Me.Prov_FEC = New System.Windows.Forms.ComboBox
        Me.Prov_Pol = New System.Windows.Forms.ComboBox
        Me.Prov_SR = New System.Windows.Forms.TextBox
        Me.Prov_Freq = New System.Windows.Forms.TextBox
        Me.Lab_Prov_Pol = New System.Windows.Forms.Label
        Me.Lab_Prov_Freq = New System.Windows.Forms.Label
        Me.Btn_Prov_DelPid = New System.Windows.Forms.Button
        Me.Prov_ListPid = New System.Windows.Forms.ListBox
        Me.Btn_Prov_AddPid = New System.Windows.Forms.Button
        Me.Prov_AddPid = New System.Windows.Forms.TextBox
        Me.Lab_Prov_AddPid = New System.Windows.Forms.Label
        Me.ProviderList = New System.Windows.Forms.ComboBox
        Me.Lab_ProviderList = New System.Windows.Forms.Label
        Me.AddProvider = New System.Windows.Forms.TextBox
        Me.Lab_AddProvider = New System.Windows.Forms.Label
        Me.Lab_Prov_Diseqc_Pol = New System.Windows.Forms.Label
        Me.Lab_Prov_Diseqc_Option = New System.Windows.Forms.Label
        Me.Lab_Prov_FEC = New System.Windows.Forms.Label
        Me.Lab_Prov_SR = New System.Windows.Forms.Label
        Me.Panel_Transponder = New System.Windows.Forms.Panel
        Me.Lab_Diseqc = New System.Windows.Forms.Label
        Me.Line_6 = New System.Windows.Forms.GroupBox
        Me.Line_7 = New System.Windows.Forms.GroupBox
        Me.Diseqc_Pol = New System.Windows.Forms.ComboBox
        Me.Diseqc_Option = New System.Windows.Forms.ComboBox
        Me.Diseqc_Band = New System.Windows.Forms.ComboBox
        Me.Diseqc_Position = New System.Windows.Forms.ComboBox
        Me.Lab_Diseqc_Pol = New System.Windows.Forms.Label
        Me.Lab_Diseqc_Option = New System.Windows.Forms.Label
        Me.Lab_Diseqc_Band = New System.Windows.Forms.Label
        Me.Lab_Diseqc_Position = New System.Windows.Forms.Label
        Me.Fec = New System.Windows.Forms.ComboBox
        Me.Lab_FEC = New System.Windows.Forms.Label
        Me.Pol = New System.Windows.Forms.ComboBox
        Me.Lab_Pol = New System.Windows.Forms.Label
        Me.SR = New System.Windows.Forms.TextBox
        Me.Lab_SR = New System.Windows.Forms.Label
        Me.Provider = New System.Windows.Forms.ComboBox
        Me.Lab_Provider = New System.Windows.Forms.Label
        Me.Freq = New System.Windows.Forms.TextBox
        Me.Lab_Freq = New System.Windows.Forms.Label
        Me.LabTitle7 = New System.Windows.Forms.Label
        Me.Panel_PID = New System.Windows.Forms.Panel
        Me.Lab_AddNewPid = New System.Windows.Forms.Label
        Me.Btn_SearchPid = New System.Windows.Forms.Button
        Me.PidCount = New System.Windows.Forms.Label
        Me.Lab_Count = New System.Windows.Forms.Label
        Me.AddPid = New System.Windows.Forms.TextBox
        Me.Btn_DelPid = New System.Windows.Forms.Button
        Me.Btn_AddPid = New System.Windows.Forms.Button
        Me.ListPid = New System.Windows.Forms.ListBox
        Me.LabTitle8 = New System.Windows.Forms.Label
        Me.Panel_Disk = New System.Windows.Forms.Panel
        Me.Btn_incomplete = New System.Windows.Forms.Button
        Me.Btn_out = New System.Windows.Forms.Button
        Me.Btn_temp = New System.Windows.Forms.Button
        Me.incomplete = New System.Windows.Forms.TextBox
        Me.Labincomplete = New System.Windows.Forms.Label
        Me.ok = New System.Windows.Forms.TextBox
        Me.Labok = New System.Windows.Forms.Label
        Me.temp = New System.Windows.Forms.TextBox
        Me.LabTemp = New System.Windows.Forms.Label
        Me.LabTitle9 = New System.Windows.Forms.Label
        Me.Btn_Apply = New System.Windows.Forms.Button
        Me.Btn_OK = New System.Windows.Forms.Button
        Me.FileDLG = New System.Windows.Forms.OpenFileDialog
        Me.FontDLG = New System.Windows.Forms.FontDialog
        Me.ColorDLG = New System.Windows.Forms.ColorDialog
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog
        Me.Menu_FileName = New System.Windows.Forms.ContextMenu
        Me.Menu_1 = New System.Windows.Forms.MenuItem
        Me.Menu_2 = New System.Windows.Forms.MenuItem
        Me.Menu_Spr_2 = New System.Windows.Forms.MenuItem
        Me.Menu_3 = New System.Windows.Forms.MenuItem
        Me.Menu_4 = New System.Windows.Forms.MenuItem
        Me.Menu_Spr_3 = New System.Windows.Forms.MenuItem
        Me.Menu_5 = New System.Windows.Forms.MenuItem
        Me.Menu_6 = New System.Windows.Forms.MenuItem
        Me.Menu_Spr_4 = New System.Windows.Forms.MenuItem
        Me.Menu_7 = New System.Windows.Forms.MenuItem
        Me.Menu_8 = New System.Windows.Forms.MenuItem
        Me.Menu_Spr_5 = New System.Windows.Forms.MenuItem
        Me.Menu_9 = New System.Windows.Forms.MenuItem
        Me.Menu_10 = New System.Windows.Forms.MenuItem
        Me.Menu_Spr_6 = New System.Windows.Forms.MenuItem
        Me.Menu_11 = New System.Windows.Forms.MenuItem
        Me.Menu_12 = New System.Windows.Forms.MenuItem
        Me.Menu_13 = New System.Windows.Forms.MenuItem
        Me.Menu_Spr_7 = New System.Windows.Forms.MenuItem
        Me.Menu_14 = New System.Windows.Forms.MenuItem
        Me.Menu_15 = New System.Windows.Forms.MenuItem
        Me.Menu_16 = New System.Windows.Forms.MenuItem
        Me.Btn_Reset = New System.Windows.Forms.Button
        Me.Btn_Undo = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabDefaultFN = New System.Windows.Forms.Label
        Me.Btn_FileName = New System.Windows.Forms.Button
        Me.name_format = New System.Windows.Forms.TextBox
        Me.LabFileName = New System.Windows.Forms.Label
        Me.LabTitle10 = New System.Windows.Forms.Label
        Me.Panel_FileName = New System.Windows.Forms.Panel
        Me.PanelTop.SuspendLayout()
        Me.Panel_TV.SuspendLayout()
        Me.Panel_Main.SuspendLayout()
        Me.GroupInfo.SuspendLayout()
        Me.Panel_TimeOut.SuspendLayout()
        Me.Panel_Appearance.SuspendLayout()
        CType(Me.font_size, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Colors.SuspendLayout()
        Me.PanelBody.SuspendLayout()
        Me.Panel_Tuner.SuspendLayout()
        Me.Panel_Provider.SuspendLayout()
        Me.Panel_Transponder.SuspendLayout()
        Me.Panel_PID.SuspendLayout()
        Me.Panel_Disk.SuspendLayout()
        Me.Panel_FileName.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_Close
        '
        Me.Btn_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Btn_Close.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Close.Location = New System.Drawing.Point(352, 568)
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.Size = New System.Drawing.Size(75, 25)
        Me.Btn_Close.TabIndex = 0
        Me.Btn_Close.Text = "&Close"
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.White
        Me.PanelTop.Controls.Add(Me.LabTop)
        Me.PanelTop.Controls.Add(Me.PicTop)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(514, 50)
        Me.PanelTop.TabIndex = 1
        '
        'LabTop
        '
        Me.LabTop.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabTop.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.LabTop.Location = New System.Drawing.Point(10, 10)
        Me.LabTop.Name = "LabTop"
        Me.LabTop.Size = New System.Drawing.Size(192, 32)
        Me.LabTop.TabIndex = 1
        Me.LabTop.Text = "Edit SylaTro.INI"
        Me.LabTop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicTop
        '
        Me.PicTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicTop.Image = CType(resources.GetObject("PicTop.Image"), System.Drawing.Image)
        Me.PicTop.Location = New System.Drawing.Point(467, 8)
        Me.PicTop.Name = "PicTop"
        Me.PicTop.Size = New System.Drawing.Size(32, 32)
        Me.PicTop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicTop.TabIndex = 0
        Me.PicTop.TabStop = False
        '
        'GroupTop
        '
        Me.GroupTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupTop.Location = New System.Drawing.Point(0, 50)
        Me.GroupTop.Name = "GroupTop"
        Me.GroupTop.Size = New System.Drawing.Size(530, 3)
        Me.GroupTop.TabIndex = 0
        Me.GroupTop.TabStop = False
        '
        'TV
        '
        Me.TV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TV.ImageList = Me.ImageList1
        Me.TV.Indent = 19
        Me.TV.ItemHeight = 20
        Me.TV.Location = New System.Drawing.Point(1, 10)
        Me.TV.Name = "TV"
        Me.TV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Main", 0, 0, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Time Out", 1, 1)}), New System.Windows.Forms.TreeNode("Appearance", 2, 2, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Colors", 3, 3)}), New System.Windows.Forms.TreeNode("Tuner", 4, 4, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Provider", 5, 5), New System.Windows.Forms.TreeNode("Transponder", 6, 6), New System.Windows.Forms.TreeNode("PID", 7, 7)}), New System.Windows.Forms.TreeNode("Disk", 8, 8, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("File Name", 9, 9)})})
        Me.TV.Scrollable = False
        Me.TV.Size = New System.Drawing.Size(126, 248)
        Me.TV.TabIndex = 0
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Panel_TV
        '
        Me.Panel_TV.BackgroundImage = CType(resources.GetObject("Panel_TV.BackgroundImage"), System.Drawing.Image)
        Me.Panel_TV.Controls.Add(Me.TV)
        Me.Panel_TV.Location = New System.Drawing.Point(8, 65)
        Me.Panel_TV.Name = "Panel_TV"
        Me.Panel_TV.Size = New System.Drawing.Size(129, 272)
        Me.Panel_TV.TabIndex = 0
        '
        'Panel_Main
        '
        Me.Panel_Main.BackgroundImage = CType(resources.GetObject("Panel_Main.BackgroundImage"), System.Drawing.Image)
        Me.Panel_Main.Controls.Add(Me.incomplete_)
        Me.Panel_Main.Controls.Add(Me.incomplete_min_size)
        Me.Panel_Main.Controls.Add(Me.autosave_time)
        Me.Panel_Main.Controls.Add(Me.err_dump_period)
        Me.Panel_Main.Controls.Add(Me.Btn_StreamrReder)
        Me.Panel_Main.Controls.Add(Me.nntp)
        Me.Panel_Main.Controls.Add(Me.http)
        Me.Panel_Main.Controls.Add(Me.processor)
        Me.Panel_Main.Controls.Add(Me.save_segments)
        Me.Panel_Main.Controls.Add(Me.Lab_incomplete_)
        Me.Panel_Main.Controls.Add(Me.Lab_incomplete_min)
        Me.Panel_Main.Controls.Add(Me.Lab_autosave_time)
        Me.Panel_Main.Controls.Add(Me.Lab_err_dump)
        Me.Panel_Main.Controls.Add(Me.streamreader)
        Me.Panel_Main.Controls.Add(Me.Lab_streamreader)
        Me.Panel_Main.Controls.Add(Me.LabTitle1)
        Me.Panel_Main.Location = New System.Drawing.Point(144, 65)
        Me.Panel_Main.Name = "Panel_Main"
        Me.Panel_Main.Size = New System.Drawing.Size(289, 273)
        Me.Panel_Main.TabIndex = 1
        '
        'incomplete_
        '
        Me.incomplete_.Location = New System.Drawing.Point(112, 136)
        Me.incomplete_.MaxLength = 4
        Me.incomplete_.Name = "incomplete_"
        Me.incomplete_.Size = New System.Drawing.Size(168, 20)
        Me.incomplete_.TabIndex = 15
        Me.incomplete_.Text = ""
        '
        'incomplete_min_size
        '
        Me.incomplete_min_size.Location = New System.Drawing.Point(112, 112)
        Me.incomplete_min_size.Name = "incomplete_min_size"
        Me.incomplete_min_size.Size = New System.Drawing.Size(168, 20)
        Me.incomplete_min_size.TabIndex = 14
        Me.incomplete_min_size.Text = ""
        '
        'autosave_time
        '
        Me.autosave_time.Location = New System.Drawing.Point(112, 88)
        Me.autosave_time.Name = "autosave_time"
        Me.autosave_time.Size = New System.Drawing.Size(168, 20)
        Me.autosave_time.TabIndex = 13
        Me.autosave_time.Text = ""
        '
        'err_dump_period
        '
        Me.err_dump_period.Location = New System.Drawing.Point(112, 64)
        Me.err_dump_period.Name = "err_dump_period"
        Me.err_dump_period.Size = New System.Drawing.Size(168, 20)
        Me.err_dump_period.TabIndex = 12
        Me.err_dump_period.Text = ""
        '
        'Btn_StreamrReder
        '
        Me.Btn_StreamrReder.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Btn_StreamrReder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_StreamrReder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_StreamrReder.ForeColor = System.Drawing.Color.SlateGray
        Me.Btn_StreamrReder.Image = CType(resources.GetObject("Btn_StreamrReder.Image"), System.Drawing.Image)
        Me.Btn_StreamrReder.Location = New System.Drawing.Point(260, 39)
        Me.Btn_StreamrReder.Name = "Btn_StreamrReder"
        Me.Btn_StreamrReder.Size = New System.Drawing.Size(20, 20)
        Me.Btn_StreamrReder.TabIndex = 11
        '
        'nntp
        '
        Me.nntp.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.nntp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.nntp.Location = New System.Drawing.Point(232, 168)
        Me.nntp.Name = "nntp"
        Me.nntp.Size = New System.Drawing.Size(52, 16)
        Me.nntp.TabIndex = 10
        Me.nntp.Text = "NNTP"
        '
        'http
        '
        Me.http.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.http.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.http.Location = New System.Drawing.Point(232, 192)
        Me.http.Name = "http"
        Me.http.Size = New System.Drawing.Size(52, 16)
        Me.http.TabIndex = 9
        Me.http.Text = "HTTP"
        '
        'processor
        '
        Me.processor.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.processor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.processor.Location = New System.Drawing.Point(112, 192)
        Me.processor.Name = "processor"
        Me.processor.Size = New System.Drawing.Size(72, 16)
        Me.processor.TabIndex = 8
        Me.processor.Text = "Processor"
        '
        'save_segments
        '
        Me.save_segments.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.save_segments.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.save_segments.Location = New System.Drawing.Point(112, 168)
        Me.save_segments.Name = "save_segments"
        Me.save_segments.Size = New System.Drawing.Size(96, 16)
        Me.save_segments.TabIndex = 7
        Me.save_segments.Text = "Save Segments"
        '
        'Lab_incomplete_
        '
        Me.Lab_incomplete_.BackColor = System.Drawing.Color.Transparent
        Me.Lab_incomplete_.Location = New System.Drawing.Point(-4, 136)
        Me.Lab_incomplete_.Name = "Lab_incomplete_"
        Me.Lab_incomplete_.Size = New System.Drawing.Size(112, 19)
        Me.Lab_incomplete_.TabIndex = 6
        Me.Lab_incomplete_.Text = "InComplete ( % ) :"
        Me.Lab_incomplete_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_incomplete_min
        '
        Me.Lab_incomplete_min.BackColor = System.Drawing.Color.Transparent
        Me.Lab_incomplete_min.Location = New System.Drawing.Point(-8, 112)
        Me.Lab_incomplete_min.Name = "Lab_incomplete_min"
        Me.Lab_incomplete_min.Size = New System.Drawing.Size(115, 19)
        Me.Lab_incomplete_min.TabIndex = 5
        Me.Lab_incomplete_min.Text = "InComplete MinSize :"
        Me.Lab_incomplete_min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_autosave_time
        '
        Me.Lab_autosave_time.BackColor = System.Drawing.Color.Transparent
        Me.Lab_autosave_time.Location = New System.Drawing.Point(-4, 88)
        Me.Lab_autosave_time.Name = "Lab_autosave_time"
        Me.Lab_autosave_time.Size = New System.Drawing.Size(112, 19)
        Me.Lab_autosave_time.TabIndex = 4
        Me.Lab_autosave_time.Text = "Auto Save Time :"
        Me.Lab_autosave_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_err_dump
        '
        Me.Lab_err_dump.BackColor = System.Drawing.Color.Transparent
        Me.Lab_err_dump.Location = New System.Drawing.Point(-4, 64)
        Me.Lab_err_dump.Name = "Lab_err_dump"
        Me.Lab_err_dump.Size = New System.Drawing.Size(112, 19)
        Me.Lab_err_dump.TabIndex = 3
        Me.Lab_err_dump.Text = "Error Dump Period :"
        Me.Lab_err_dump.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'streamreader
        '
        Me.streamreader.Location = New System.Drawing.Point(112, 40)
        Me.streamreader.Name = "streamreader"
        Me.streamreader.Size = New System.Drawing.Size(144, 20)
        Me.streamreader.TabIndex = 2
        Me.streamreader.Text = ""
        '
        'Lab_streamreader
        '
        Me.Lab_streamreader.BackColor = System.Drawing.Color.Transparent
        Me.Lab_streamreader.Location = New System.Drawing.Point(-4, 40)
        Me.Lab_streamreader.Name = "Lab_streamreader"
        Me.Lab_streamreader.Size = New System.Drawing.Size(112, 19)
        Me.Lab_streamreader.TabIndex = 1
        Me.Lab_streamreader.Text = "StreemReader Path :"
        Me.Lab_streamreader.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabTitle1
        '
        Me.LabTitle1.BackColor = System.Drawing.Color.Transparent
        Me.LabTitle1.ForeColor = System.Drawing.Color.Brown
        Me.LabTitle1.Image = CType(resources.GetObject("LabTitle1.Image"), System.Drawing.Image)
        Me.LabTitle1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabTitle1.Location = New System.Drawing.Point(8, 5)
        Me.LabTitle1.Name = "LabTitle1"
        Me.LabTitle1.Size = New System.Drawing.Size(192, 16)
        Me.LabTitle1.TabIndex = 0
        Me.LabTitle1.Text = "       Main"
        Me.LabTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupInfo
        '
        Me.GroupInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.GroupInfo.Controls.Add(Me.LabInfo)
        Me.GroupInfo.Controls.Add(Me.Picinfo)
        Me.GroupInfo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupInfo.Location = New System.Drawing.Point(152, 288)
        Me.GroupInfo.Name = "GroupInfo"
        Me.GroupInfo.Size = New System.Drawing.Size(272, 41)
        Me.GroupInfo.TabIndex = 100
        Me.GroupInfo.TabStop = False
        '
        'LabInfo
        '
        Me.LabInfo.ForeColor = System.Drawing.Color.SlateGray
        Me.LabInfo.Location = New System.Drawing.Point(30, 11)
        Me.LabInfo.Name = "LabInfo"
        Me.LabInfo.Size = New System.Drawing.Size(232, 26)
        Me.LabInfo.TabIndex = 1
        '
        'Picinfo
        '
        Me.Picinfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Picinfo.Image = CType(resources.GetObject("Picinfo.Image"), System.Drawing.Image)
        Me.Picinfo.Location = New System.Drawing.Point(8, 11)
        Me.Picinfo.Name = "Picinfo"
        Me.Picinfo.Size = New System.Drawing.Size(16, 16)
        Me.Picinfo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picinfo.TabIndex = 0
        Me.Picinfo.TabStop = False
        '
        'Panel_TimeOut
        '
        Me.Panel_TimeOut.Controls.Add(Me.line_0)
        Me.Panel_TimeOut.Controls.Add(Me.timeout_500m)
        Me.Panel_TimeOut.Controls.Add(Me.timeout_100m)
        Me.Panel_TimeOut.Controls.Add(Me.timeout_5m)
        Me.Panel_TimeOut.Controls.Add(Me.timeout_1m)
        Me.Panel_TimeOut.Controls.Add(Me.timeout_500k)
        Me.Panel_TimeOut.Controls.Add(Me.Lab_timeout_100m)
        Me.Panel_TimeOut.Controls.Add(Me.Lab_timeout_1m)
        Me.Panel_TimeOut.Controls.Add(Me.Lab_timeout_100k)
        Me.Panel_TimeOut.Controls.Add(Me.timeout_100k)
        Me.Panel_TimeOut.Controls.Add(Me.Lab_rep_timeout)
        Me.Panel_TimeOut.Controls.Add(Me.rep_timeout)
        Me.Panel_TimeOut.Controls.Add(Me.Lab_tcp_timeout)
        Me.Panel_TimeOut.Controls.Add(Me.tcp_timeout)
        Me.Panel_TimeOut.Controls.Add(Me.LabTitle2)
        Me.Panel_TimeOut.Controls.Add(Me.LabTimeOut)
        Me.Panel_TimeOut.Controls.Add(Me.Lab_timeout_500m)
        Me.Panel_TimeOut.Controls.Add(Me.Lab_timeout_5m)
        Me.Panel_TimeOut.Controls.Add(Me.Lab_timeout_500k)
        Me.Panel_TimeOut.Location = New System.Drawing.Point(152, 88)
        Me.Panel_TimeOut.Name = "Panel_TimeOut"
        Me.Panel_TimeOut.Size = New System.Drawing.Size(289, 273)
        Me.Panel_TimeOut.TabIndex = 2
        '
        'line_0
        '
        Me.line_0.BackColor = System.Drawing.Color.Transparent
        Me.line_0.Location = New System.Drawing.Point(8, 100)
        Me.line_0.Name = "line_0"
        Me.line_0.Size = New System.Drawing.Size(272, 3)
        Me.line_0.TabIndex = 17
        Me.line_0.TabStop = False
        '
        'timeout_500m
        '
        Me.timeout_500m.Location = New System.Drawing.Point(208, 184)
        Me.timeout_500m.Name = "timeout_500m"
        Me.timeout_500m.Size = New System.Drawing.Size(72, 20)
        Me.timeout_500m.TabIndex = 16
        Me.timeout_500m.Text = ""
        '
        'timeout_100m
        '
        Me.timeout_100m.Location = New System.Drawing.Point(88, 184)
        Me.timeout_100m.Name = "timeout_100m"
        Me.timeout_100m.Size = New System.Drawing.Size(72, 20)
        Me.timeout_100m.TabIndex = 15
        Me.timeout_100m.Text = ""
        '
        'timeout_5m
        '
        Me.timeout_5m.Location = New System.Drawing.Point(208, 160)
        Me.timeout_5m.Name = "timeout_5m"
        Me.timeout_5m.Size = New System.Drawing.Size(72, 20)
        Me.timeout_5m.TabIndex = 14
        Me.timeout_5m.Text = ""
        '
        'timeout_1m
        '
        Me.timeout_1m.Location = New System.Drawing.Point(88, 160)
        Me.timeout_1m.Name = "timeout_1m"
        Me.timeout_1m.Size = New System.Drawing.Size(72, 20)
        Me.timeout_1m.TabIndex = 13
        Me.timeout_1m.Text = ""
        '
        'timeout_500k
        '
        Me.timeout_500k.Location = New System.Drawing.Point(208, 136)
        Me.timeout_500k.Name = "timeout_500k"
        Me.timeout_500k.Size = New System.Drawing.Size(72, 20)
        Me.timeout_500k.TabIndex = 12
        Me.timeout_500k.Text = ""
        '
        'Lab_timeout_100m
        '
        Me.Lab_timeout_100m.BackColor = System.Drawing.Color.Transparent
        Me.Lab_timeout_100m.Location = New System.Drawing.Point(0, 184)
        Me.Lab_timeout_100m.Name = "Lab_timeout_100m"
        Me.Lab_timeout_100m.Size = New System.Drawing.Size(82, 19)
        Me.Lab_timeout_100m.TabIndex = 10
        Me.Lab_timeout_100m.Text = "100 M :"
        Me.Lab_timeout_100m.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_timeout_1m
        '
        Me.Lab_timeout_1m.BackColor = System.Drawing.Color.Transparent
        Me.Lab_timeout_1m.Location = New System.Drawing.Point(0, 160)
        Me.Lab_timeout_1m.Name = "Lab_timeout_1m"
        Me.Lab_timeout_1m.Size = New System.Drawing.Size(82, 19)
        Me.Lab_timeout_1m.TabIndex = 8
        Me.Lab_timeout_1m.Text = "1 M :"
        Me.Lab_timeout_1m.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_timeout_100k
        '
        Me.Lab_timeout_100k.BackColor = System.Drawing.Color.Transparent
        Me.Lab_timeout_100k.Location = New System.Drawing.Point(0, 136)
        Me.Lab_timeout_100k.Name = "Lab_timeout_100k"
        Me.Lab_timeout_100k.Size = New System.Drawing.Size(82, 19)
        Me.Lab_timeout_100k.TabIndex = 6
        Me.Lab_timeout_100k.Text = "100 K :"
        Me.Lab_timeout_100k.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'timeout_100k
        '
        Me.timeout_100k.Location = New System.Drawing.Point(88, 136)
        Me.timeout_100k.Name = "timeout_100k"
        Me.timeout_100k.Size = New System.Drawing.Size(72, 20)
        Me.timeout_100k.TabIndex = 5
        Me.timeout_100k.Text = ""
        '
        'Lab_rep_timeout
        '
        Me.Lab_rep_timeout.BackColor = System.Drawing.Color.Transparent
        Me.Lab_rep_timeout.Location = New System.Drawing.Point(0, 64)
        Me.Lab_rep_timeout.Name = "Lab_rep_timeout"
        Me.Lab_rep_timeout.Size = New System.Drawing.Size(82, 19)
        Me.Lab_rep_timeout.TabIndex = 4
        Me.Lab_rep_timeout.Text = "Rep Time Out :"
        Me.Lab_rep_timeout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rep_timeout
        '
        Me.rep_timeout.Location = New System.Drawing.Point(88, 64)
        Me.rep_timeout.Name = "rep_timeout"
        Me.rep_timeout.Size = New System.Drawing.Size(192, 20)
        Me.rep_timeout.TabIndex = 3
        Me.rep_timeout.Text = ""
        '
        'Lab_tcp_timeout
        '
        Me.Lab_tcp_timeout.BackColor = System.Drawing.Color.Transparent
        Me.Lab_tcp_timeout.Location = New System.Drawing.Point(0, 40)
        Me.Lab_tcp_timeout.Name = "Lab_tcp_timeout"
        Me.Lab_tcp_timeout.Size = New System.Drawing.Size(82, 19)
        Me.Lab_tcp_timeout.TabIndex = 2
        Me.Lab_tcp_timeout.Text = "TCP Time Out :"
        Me.Lab_tcp_timeout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tcp_timeout
        '
        Me.tcp_timeout.Location = New System.Drawing.Point(88, 40)
        Me.tcp_timeout.Name = "tcp_timeout"
        Me.tcp_timeout.Size = New System.Drawing.Size(192, 20)
        Me.tcp_timeout.TabIndex = 1
        Me.tcp_timeout.Text = ""
        '
        'LabTitle2
        '
        Me.LabTitle2.BackColor = System.Drawing.Color.Transparent
        Me.LabTitle2.ForeColor = System.Drawing.Color.Brown
        Me.LabTitle2.Image = CType(resources.GetObject("LabTitle2.Image"), System.Drawing.Image)
        Me.LabTitle2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabTitle2.Location = New System.Drawing.Point(8, 5)
        Me.LabTitle2.Name = "LabTitle2"
        Me.LabTitle2.Size = New System.Drawing.Size(192, 16)
        Me.LabTitle2.TabIndex = 0
        Me.LabTitle2.Text = "       Time Out"
        Me.LabTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabTimeOut
        '
        Me.LabTimeOut.BackColor = System.Drawing.Color.Transparent
        Me.LabTimeOut.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LabTimeOut.Location = New System.Drawing.Point(8, 110)
        Me.LabTimeOut.Name = "LabTimeOut"
        Me.LabTimeOut.Size = New System.Drawing.Size(144, 16)
        Me.LabTimeOut.TabIndex = 18
        Me.LabTimeOut.Text = "Time Out File Size"
        '
        'Lab_timeout_500m
        '
        Me.Lab_timeout_500m.BackColor = System.Drawing.Color.Transparent
        Me.Lab_timeout_500m.Location = New System.Drawing.Point(155, 184)
        Me.Lab_timeout_500m.Name = "Lab_timeout_500m"
        Me.Lab_timeout_500m.Size = New System.Drawing.Size(48, 19)
        Me.Lab_timeout_500m.TabIndex = 11
        Me.Lab_timeout_500m.Text = "500 M :"
        Me.Lab_timeout_500m.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_timeout_5m
        '
        Me.Lab_timeout_5m.BackColor = System.Drawing.Color.Transparent
        Me.Lab_timeout_5m.Location = New System.Drawing.Point(155, 160)
        Me.Lab_timeout_5m.Name = "Lab_timeout_5m"
        Me.Lab_timeout_5m.Size = New System.Drawing.Size(48, 19)
        Me.Lab_timeout_5m.TabIndex = 9
        Me.Lab_timeout_5m.Text = "5 M :"
        Me.Lab_timeout_5m.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_timeout_500k
        '
        Me.Lab_timeout_500k.BackColor = System.Drawing.Color.Transparent
        Me.Lab_timeout_500k.Location = New System.Drawing.Point(155, 136)
        Me.Lab_timeout_500k.Name = "Lab_timeout_500k"
        Me.Lab_timeout_500k.Size = New System.Drawing.Size(48, 19)
        Me.Lab_timeout_500k.TabIndex = 7
        Me.Lab_timeout_500k.Text = "500 K :"
        Me.Lab_timeout_500k.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Appearance
        '
        Me.Panel_Appearance.Controls.Add(Me.font_size)
        Me.Panel_Appearance.Controls.Add(Me.font_type)
        Me.Panel_Appearance.Controls.Add(Me.Lab_font_size)
        Me.Panel_Appearance.Controls.Add(Me.Lab_font)
        Me.Panel_Appearance.Controls.Add(Me.w_refresh)
        Me.Panel_Appearance.Controls.Add(Me.Lab_refresh)
        Me.Panel_Appearance.Controls.Add(Me.line_2)
        Me.Panel_Appearance.Controls.Add(Me.line_1)
        Me.Panel_Appearance.Controls.Add(Me.wh)
        Me.Panel_Appearance.Controls.Add(Me.ww)
        Me.Panel_Appearance.Controls.Add(Me.Lab_wh)
        Me.Panel_Appearance.Controls.Add(Me.Lab_ww)
        Me.Panel_Appearance.Controls.Add(Me.LabTitle3)
        Me.Panel_Appearance.Location = New System.Drawing.Point(160, 112)
        Me.Panel_Appearance.Name = "Panel_Appearance"
        Me.Panel_Appearance.Size = New System.Drawing.Size(289, 273)
        Me.Panel_Appearance.TabIndex = 101
        '
        'font_size
        '
        Me.font_size.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.font_size.Location = New System.Drawing.Point(128, 136)
        Me.font_size.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.font_size.Name = "font_size"
        Me.font_size.Size = New System.Drawing.Size(152, 20)
        Me.font_size.TabIndex = 28
        Me.font_size.ThousandsSeparator = True
        Me.ToolTip.SetToolTip(Me.font_size, "Enter New Font Size,  Key Name ( font_size )")
        Me.font_size.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'font_type
        '
        Me.font_type.Items.AddRange(New Object() {"Arial", "Black", "Courier", "Tahoma", "Verdana", "Comic Sans MS", "Times New Roman"})
        Me.font_type.Location = New System.Drawing.Point(128, 112)
        Me.font_type.Name = "font_type"
        Me.font_type.Size = New System.Drawing.Size(152, 21)
        Me.font_type.TabIndex = 26
        '
        'Lab_font_size
        '
        Me.Lab_font_size.BackColor = System.Drawing.Color.Transparent
        Me.Lab_font_size.Image = CType(resources.GetObject("Lab_font_size.Image"), System.Drawing.Image)
        Me.Lab_font_size.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lab_font_size.Location = New System.Drawing.Point(8, 136)
        Me.Lab_font_size.Name = "Lab_font_size"
        Me.Lab_font_size.Size = New System.Drawing.Size(112, 19)
        Me.Lab_font_size.TabIndex = 23
        Me.Lab_font_size.Text = "Font Size"
        Me.Lab_font_size.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_font
        '
        Me.Lab_font.BackColor = System.Drawing.Color.Transparent
        Me.Lab_font.Image = CType(resources.GetObject("Lab_font.Image"), System.Drawing.Image)
        Me.Lab_font.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lab_font.Location = New System.Drawing.Point(8, 112)
        Me.Lab_font.Name = "Lab_font"
        Me.Lab_font.Size = New System.Drawing.Size(112, 19)
        Me.Lab_font.TabIndex = 22
        Me.Lab_font.Text = "Font Name"
        Me.Lab_font.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'w_refresh
        '
        Me.w_refresh.Location = New System.Drawing.Point(128, 184)
        Me.w_refresh.MaxLength = 5
        Me.w_refresh.Name = "w_refresh"
        Me.w_refresh.Size = New System.Drawing.Size(152, 20)
        Me.w_refresh.TabIndex = 21
        Me.w_refresh.Text = ""
        '
        'Lab_refresh
        '
        Me.Lab_refresh.BackColor = System.Drawing.Color.Transparent
        Me.Lab_refresh.Image = CType(resources.GetObject("Lab_refresh.Image"), System.Drawing.Image)
        Me.Lab_refresh.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lab_refresh.Location = New System.Drawing.Point(8, 184)
        Me.Lab_refresh.Name = "Lab_refresh"
        Me.Lab_refresh.Size = New System.Drawing.Size(112, 19)
        Me.Lab_refresh.TabIndex = 20
        Me.Lab_refresh.Text = "Refresh Every"
        Me.Lab_refresh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'line_2
        '
        Me.line_2.BackColor = System.Drawing.Color.Transparent
        Me.line_2.Location = New System.Drawing.Point(8, 168)
        Me.line_2.Name = "line_2"
        Me.line_2.Size = New System.Drawing.Size(272, 3)
        Me.line_2.TabIndex = 19
        Me.line_2.TabStop = False
        '
        'line_1
        '
        Me.line_1.BackColor = System.Drawing.Color.Transparent
        Me.line_1.Location = New System.Drawing.Point(8, 96)
        Me.line_1.Name = "line_1"
        Me.line_1.Size = New System.Drawing.Size(272, 3)
        Me.line_1.TabIndex = 18
        Me.line_1.TabStop = False
        '
        'wh
        '
        Me.wh.Location = New System.Drawing.Point(128, 64)
        Me.wh.MaxLength = 5
        Me.wh.Name = "wh"
        Me.wh.Size = New System.Drawing.Size(152, 20)
        Me.wh.TabIndex = 5
        Me.wh.Text = ""
        '
        'ww
        '
        Me.ww.Location = New System.Drawing.Point(128, 40)
        Me.ww.MaxLength = 5
        Me.ww.Name = "ww"
        Me.ww.Size = New System.Drawing.Size(152, 20)
        Me.ww.TabIndex = 4
        Me.ww.Text = ""
        '
        'Lab_wh
        '
        Me.Lab_wh.BackColor = System.Drawing.Color.Transparent
        Me.Lab_wh.Image = CType(resources.GetObject("Lab_wh.Image"), System.Drawing.Image)
        Me.Lab_wh.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lab_wh.Location = New System.Drawing.Point(8, 64)
        Me.Lab_wh.Name = "Lab_wh"
        Me.Lab_wh.Size = New System.Drawing.Size(112, 19)
        Me.Lab_wh.TabIndex = 3
        Me.Lab_wh.Text = "Window Height"
        Me.Lab_wh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_ww
        '
        Me.Lab_ww.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ww.Image = CType(resources.GetObject("Lab_ww.Image"), System.Drawing.Image)
        Me.Lab_ww.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lab_ww.Location = New System.Drawing.Point(8, 40)
        Me.Lab_ww.Name = "Lab_ww"
        Me.Lab_ww.Size = New System.Drawing.Size(112, 19)
        Me.Lab_ww.TabIndex = 2
        Me.Lab_ww.Text = "Window Width"
        Me.Lab_ww.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabTitle3
        '
        Me.LabTitle3.BackColor = System.Drawing.Color.Transparent
        Me.LabTitle3.ForeColor = System.Drawing.Color.Brown
        Me.LabTitle3.Image = CType(resources.GetObject("LabTitle3.Image"), System.Drawing.Image)
        Me.LabTitle3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabTitle3.Location = New System.Drawing.Point(8, 5)
        Me.LabTitle3.Name = "LabTitle3"
        Me.LabTitle3.Size = New System.Drawing.Size(192, 16)
        Me.LabTitle3.TabIndex = 0
        Me.LabTitle3.Text = "       Appearance"
        Me.LabTitle3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Colors
        '
        Me.Panel_Colors.Controls.Add(Me.LabTitle4)
        Me.Panel_Colors.Controls.Add(Me.c_keep)
        Me.Panel_Colors.Controls.Add(Me.fade_t1)
        Me.Panel_Colors.Controls.Add(Me.fade_step)
        Me.Panel_Colors.Controls.Add(Me.fade_max)
        Me.Panel_Colors.Controls.Add(Me.c_fade)
        Me.Panel_Colors.Controls.Add(Me.Lab_c_keep)
        Me.Panel_Colors.Controls.Add(Me.Lab_fade_t1)
        Me.Panel_Colors.Controls.Add(Me.Lab_fade_step)
        Me.Panel_Colors.Controls.Add(Me.Lab_fade_max)
        Me.Panel_Colors.Controls.Add(Me.Lab_c_fade)
        Me.Panel_Colors.Controls.Add(Me.PanelBody)
        Me.Panel_Colors.Location = New System.Drawing.Point(168, 136)
        Me.Panel_Colors.Name = "Panel_Colors"
        Me.Panel_Colors.Size = New System.Drawing.Size(289, 273)
        Me.Panel_Colors.TabIndex = 102
        '
        'LabTitle4
        '
        Me.LabTitle4.BackColor = System.Drawing.Color.Transparent
        Me.LabTitle4.ForeColor = System.Drawing.Color.Brown
        Me.LabTitle4.Image = CType(resources.GetObject("LabTitle4.Image"), System.Drawing.Image)
        Me.LabTitle4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabTitle4.Location = New System.Drawing.Point(8, 5)
        Me.LabTitle4.Name = "LabTitle4"
        Me.LabTitle4.Size = New System.Drawing.Size(192, 16)
        Me.LabTitle4.TabIndex = 0
        Me.LabTitle4.Text = "       Colors"
        Me.LabTitle4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'c_keep
        '
        Me.c_keep.BackColor = System.Drawing.Color.Gainsboro
        Me.c_keep.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c_keep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c_keep.Location = New System.Drawing.Point(240, 208)
        Me.c_keep.Name = "c_keep"
        Me.c_keep.Size = New System.Drawing.Size(40, 13)
        Me.c_keep.TabIndex = 11
        Me.c_keep.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fade_t1
        '
        Me.fade_t1.BackColor = System.Drawing.Color.Gray
        Me.fade_t1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fade_t1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fade_t1.Location = New System.Drawing.Point(184, 208)
        Me.fade_t1.Name = "fade_t1"
        Me.fade_t1.Size = New System.Drawing.Size(40, 13)
        Me.fade_t1.TabIndex = 10
        Me.fade_t1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fade_step
        '
        Me.fade_step.BackColor = System.Drawing.Color.DimGray
        Me.fade_step.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fade_step.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fade_step.Location = New System.Drawing.Point(72, 208)
        Me.fade_step.Name = "fade_step"
        Me.fade_step.Size = New System.Drawing.Size(40, 13)
        Me.fade_step.TabIndex = 9
        Me.fade_step.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fade_max
        '
        Me.fade_max.BackColor = System.Drawing.Color.Silver
        Me.fade_max.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fade_max.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fade_max.Location = New System.Drawing.Point(184, 184)
        Me.fade_max.Name = "fade_max"
        Me.fade_max.Size = New System.Drawing.Size(40, 12)
        Me.fade_max.TabIndex = 8
        Me.fade_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'c_fade
        '
        Me.c_fade.BackColor = System.Drawing.Color.Silver
        Me.c_fade.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c_fade.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c_fade.Location = New System.Drawing.Point(72, 184)
        Me.c_fade.Name = "c_fade"
        Me.c_fade.Size = New System.Drawing.Size(40, 12)
        Me.c_fade.TabIndex = 7
        Me.c_fade.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.c_fade, "Fade From Time Out")
        '
        'Lab_c_keep
        '
        Me.Lab_c_keep.BackColor = System.Drawing.Color.Transparent
        Me.Lab_c_keep.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lab_c_keep.Location = New System.Drawing.Point(240, 180)
        Me.Lab_c_keep.Name = "Lab_c_keep"
        Me.Lab_c_keep.Size = New System.Drawing.Size(40, 20)
        Me.Lab_c_keep.TabIndex = 6
        Me.Lab_c_keep.Text = "Keep :"
        Me.Lab_c_keep.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_fade_t1
        '
        Me.Lab_fade_t1.BackColor = System.Drawing.Color.Transparent
        Me.Lab_fade_t1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lab_fade_t1.Location = New System.Drawing.Point(120, 203)
        Me.Lab_fade_t1.Name = "Lab_fade_t1"
        Me.Lab_fade_t1.Size = New System.Drawing.Size(60, 19)
        Me.Lab_fade_t1.TabIndex = 5
        Me.Lab_fade_t1.Text = "Fade T1:"
        Me.Lab_fade_t1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_fade_step
        '
        Me.Lab_fade_step.BackColor = System.Drawing.Color.Transparent
        Me.Lab_fade_step.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lab_fade_step.Location = New System.Drawing.Point(8, 203)
        Me.Lab_fade_step.Name = "Lab_fade_step"
        Me.Lab_fade_step.Size = New System.Drawing.Size(60, 19)
        Me.Lab_fade_step.TabIndex = 4
        Me.Lab_fade_step.Text = "Fade Step:"
        Me.Lab_fade_step.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_fade_max
        '
        Me.Lab_fade_max.BackColor = System.Drawing.Color.Transparent
        Me.Lab_fade_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lab_fade_max.Location = New System.Drawing.Point(120, 180)
        Me.Lab_fade_max.Name = "Lab_fade_max"
        Me.Lab_fade_max.Size = New System.Drawing.Size(60, 19)
        Me.Lab_fade_max.TabIndex = 3
        Me.Lab_fade_max.Text = "Fade Max:"
        Me.Lab_fade_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_c_fade
        '
        Me.Lab_c_fade.BackColor = System.Drawing.Color.Transparent
        Me.Lab_c_fade.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lab_c_fade.Location = New System.Drawing.Point(8, 180)
        Me.Lab_c_fade.Name = "Lab_c_fade"
        Me.Lab_c_fade.Size = New System.Drawing.Size(60, 19)
        Me.Lab_c_fade.TabIndex = 2
        Me.Lab_c_fade.Text = "Fade :"
        Me.Lab_c_fade.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelBody
        '
        Me.PanelBody.BackColor = System.Drawing.Color.Black
        Me.PanelBody.BackgroundImage = CType(resources.GetObject("PanelBody.BackgroundImage"), System.Drawing.Image)
        Me.PanelBody.Controls.Add(Me.c_cat_text2)
        Me.PanelBody.Controls.Add(Me.c_cat_cursor2)
        Me.PanelBody.Controls.Add(Me.c_file_cursor)
        Me.PanelBody.Controls.Add(Me.c_sort_eq)
        Me.PanelBody.Controls.Add(Me.c_bar1_2)
        Me.PanelBody.Controls.Add(Me.c_bar2_2)
        Me.PanelBody.Controls.Add(Me.c_cat_cursor1)
        Me.PanelBody.Controls.Add(Me.c_bar1_3)
        Me.PanelBody.Controls.Add(Me.c_bar2_3)
        Me.PanelBody.Controls.Add(Me.c_bar1_1)
        Me.PanelBody.Controls.Add(Me.c_bar2_1)
        Me.PanelBody.Controls.Add(Me.c_bar1)
        Me.PanelBody.Controls.Add(Me.c_bar2)
        Me.PanelBody.Controls.Add(Me.c_cat_text2_0)
        Me.PanelBody.Controls.Add(Me.c_cat_text1)
        Me.PanelBody.Controls.Add(Me.c_cat_bg)
        Me.PanelBody.Controls.Add(Me.c_stat_text)
        Me.PanelBody.Controls.Add(Me.c_stat_bg)
        Me.PanelBody.Controls.Add(Me.c_bg)
        Me.PanelBody.Cursor = System.Windows.Forms.Cursors.Default
        Me.PanelBody.Location = New System.Drawing.Point(8, 30)
        Me.PanelBody.Name = "PanelBody"
        Me.PanelBody.Size = New System.Drawing.Size(272, 144)
        Me.PanelBody.TabIndex = 1
        '
        'c_cat_text2
        '
        Me.c_cat_text2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.c_cat_text2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c_cat_text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.c_cat_text2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.c_cat_text2.Location = New System.Drawing.Point(167, 38)
        Me.c_cat_text2.Name = "c_cat_text2"
        Me.c_cat_text2.Size = New System.Drawing.Size(102, 16)
        Me.c_cat_text2.TabIndex = 20
        Me.c_cat_text2.Text = "BLOCK"
        Me.c_cat_text2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.c_cat_text2, "Group   Bar [ Font Color ]")
        '
        'c_cat_cursor2
        '
        Me.c_cat_cursor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c_cat_cursor2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c_cat_cursor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.c_cat_cursor2.ForeColor = System.Drawing.Color.White
        Me.c_cat_cursor2.Location = New System.Drawing.Point(167, 56)
        Me.c_cat_cursor2.Name = "c_cat_cursor2"
        Me.c_cat_cursor2.Size = New System.Drawing.Size(34, 16)
        Me.c_cat_cursor2.TabIndex = 19
        Me.c_cat_cursor2.Text = "+   zip"
        Me.c_cat_cursor2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.c_cat_cursor2, "Active Extension  Bar [ Color ]")
        '
        'c_file_cursor
        '
        Me.c_file_cursor.BackColor = System.Drawing.Color.White
        Me.c_file_cursor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c_file_cursor.Location = New System.Drawing.Point(3, 56)
        Me.c_file_cursor.Name = "c_file_cursor"
        Me.c_file_cursor.Size = New System.Drawing.Size(7, 7)
        Me.c_file_cursor.TabIndex = 18
        Me.ToolTip.SetToolTip(Me.c_file_cursor, "File Cursor Bar [ Color ]")
        '
        'c_sort_eq
        '
        Me.c_sort_eq.BackColor = System.Drawing.Color.GreenYellow
        Me.c_sort_eq.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c_sort_eq.Location = New System.Drawing.Point(11, 76)
        Me.c_sort_eq.Name = "c_sort_eq"
        Me.c_sort_eq.Size = New System.Drawing.Size(3, 18)
        Me.c_sort_eq.TabIndex = 17
        Me.ToolTip.SetToolTip(Me.c_sort_eq, " Sort Bar [ Color ]")
        '
        'c_bar1_2
        '
        Me.c_bar1_2.BackColor = System.Drawing.Color.White
        Me.c_bar1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.c_bar1_2.Location = New System.Drawing.Point(16, 76)
        Me.c_bar1_2.Name = "c_bar1_2"
        Me.c_bar1_2.Size = New System.Drawing.Size(104, 7)
        Me.c_bar1_2.TabIndex = 13
        '
        'c_bar2_2
        '
        Me.c_bar2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c_bar2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.c_bar2_2.Location = New System.Drawing.Point(104, 76)
        Me.c_bar2_2.Name = "c_bar2_2"
        Me.c_bar2_2.Size = New System.Drawing.Size(32, 7)
        Me.c_bar2_2.TabIndex = 14
        '
        'c_cat_cursor1
        '
        Me.c_cat_cursor1.BackColor = System.Drawing.Color.DarkGray
        Me.c_cat_cursor1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c_cat_cursor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.c_cat_cursor1.ForeColor = System.Drawing.Color.White
        Me.c_cat_cursor1.Location = New System.Drawing.Point(167, 56)
        Me.c_cat_cursor1.Name = "c_cat_cursor1"
        Me.c_cat_cursor1.Size = New System.Drawing.Size(102, 16)
        Me.c_cat_cursor1.TabIndex = 2
        Me.c_cat_cursor1.Text = "              10.00K   1.00G"
        Me.c_cat_cursor1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.c_cat_cursor1, "Select Extension  Bar [ Color ]")
        '
        'c_bar1_3
        '
        Me.c_bar1_3.BackColor = System.Drawing.Color.White
        Me.c_bar1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.c_bar1_3.Location = New System.Drawing.Point(16, 86)
        Me.c_bar1_3.Name = "c_bar1_3"
        Me.c_bar1_3.Size = New System.Drawing.Size(16, 7)
        Me.c_bar1_3.TabIndex = 11
        '
        'c_bar2_3
        '
        Me.c_bar2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.c_bar2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.c_bar2_3.Location = New System.Drawing.Point(24, 86)
        Me.c_bar2_3.Name = "c_bar2_3"
        Me.c_bar2_3.Size = New System.Drawing.Size(64, 7)
        Me.c_bar2_3.TabIndex = 12
        '
        'c_bar1_1
        '
        Me.c_bar1_1.BackColor = System.Drawing.Color.White
        Me.c_bar1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.c_bar1_1.Location = New System.Drawing.Point(16, 66)
        Me.c_bar1_1.Name = "c_bar1_1"
        Me.c_bar1_1.Size = New System.Drawing.Size(40, 7)
        Me.c_bar1_1.TabIndex = 9
        '
        'c_bar2_1
        '
        Me.c_bar2_1.BackColor = System.Drawing.Color.Silver
        Me.c_bar2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.c_bar2_1.Location = New System.Drawing.Point(48, 66)
        Me.c_bar2_1.Name = "c_bar2_1"
        Me.c_bar2_1.Size = New System.Drawing.Size(56, 7)
        Me.c_bar2_1.TabIndex = 10
        '
        'c_bar1
        '
        Me.c_bar1.BackColor = System.Drawing.Color.White
        Me.c_bar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c_bar1.Location = New System.Drawing.Point(16, 56)
        Me.c_bar1.Name = "c_bar1"
        Me.c_bar1.Size = New System.Drawing.Size(72, 7)
        Me.c_bar1.TabIndex = 7
        Me.ToolTip.SetToolTip(Me.c_bar1, "Segment Complete Bar [ Color ]")
        '
        'c_bar2
        '
        Me.c_bar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c_bar2.Location = New System.Drawing.Point(80, 56)
        Me.c_bar2.Name = "c_bar2"
        Me.c_bar2.Size = New System.Drawing.Size(72, 7)
        Me.c_bar2.TabIndex = 8
        Me.ToolTip.SetToolTip(Me.c_bar2, "Segment Default Bar [ Color ]")
        '
        'c_cat_text2_0
        '
        Me.c_cat_text2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.c_cat_text2_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c_cat_text2_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.c_cat_text2_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.c_cat_text2_0.Location = New System.Drawing.Point(167, 22)
        Me.c_cat_text2_0.Name = "c_cat_text2_0"
        Me.c_cat_text2_0.Size = New System.Drawing.Size(102, 16)
        Me.c_cat_text2_0.TabIndex = 4
        Me.c_cat_text2_0.Text = "ALL"
        Me.c_cat_text2_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'c_cat_text1
        '
        Me.c_cat_text1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.c_cat_text1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c_cat_text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.c_cat_text1.ForeColor = System.Drawing.Color.White
        Me.c_cat_text1.Location = New System.Drawing.Point(167, 72)
        Me.c_cat_text1.Name = "c_cat_text1"
        Me.c_cat_text1.Size = New System.Drawing.Size(102, 16)
        Me.c_cat_text1.TabIndex = 3
        Me.c_cat_text1.Text = "+   exe    10.00M 1.00G"
        Me.c_cat_text1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.c_cat_text1, "Extension Bar [ Font Color ]")
        '
        'c_cat_bg
        '
        Me.c_cat_bg.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.c_cat_bg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c_cat_bg.Location = New System.Drawing.Point(167, 22)
        Me.c_cat_bg.Name = "c_cat_bg"
        Me.c_cat_bg.Size = New System.Drawing.Size(102, 119)
        Me.c_cat_bg.TabIndex = 1
        Me.ToolTip.SetToolTip(Me.c_cat_bg, "Group & Extension   Bar [ Color ]")
        '
        'c_stat_text
        '
        Me.c_stat_text.BackColor = System.Drawing.Color.Gray
        Me.c_stat_text.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c_stat_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.c_stat_text.ForeColor = System.Drawing.Color.White
        Me.c_stat_text.Location = New System.Drawing.Point(3, 104)
        Me.c_stat_text.Name = "c_stat_text"
        Me.c_stat_text.Size = New System.Drawing.Size(165, 37)
        Me.c_stat_text.TabIndex = 5
        Me.c_stat_text.Text = "1589 30:6a:80:c0:90 203.0.113.19/69.   Mon, 21 Jun 2004 19:11:03 GMT    306a80c90" & _
        "_195.152.25K.zip"
        Me.ToolTip.SetToolTip(Me.c_stat_text, "Info Bar [ Font Color ]")
        '
        'c_stat_bg
        '
        Me.c_stat_bg.BackColor = System.Drawing.Color.Gray
        Me.c_stat_bg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c_stat_bg.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.c_stat_bg.ForeColor = System.Drawing.Color.White
        Me.c_stat_bg.Location = New System.Drawing.Point(3, 22)
        Me.c_stat_bg.Name = "c_stat_bg"
        Me.c_stat_bg.Size = New System.Drawing.Size(168, 26)
        Me.c_stat_bg.TabIndex = 6
        Me.c_stat_bg.Text = "in: 7.96 discontinuity: 0 tcp threa   zoom: 111.80M cashe: 637 (written:"
        Me.ToolTip.SetToolTip(Me.c_stat_bg, "Info Bar [ Color ]")
        '
        'c_bg
        '
        Me.c_bg.BackColor = System.Drawing.Color.DimGray
        Me.c_bg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.c_bg.Location = New System.Drawing.Point(3, 48)
        Me.c_bg.Name = "c_bg"
        Me.c_bg.Size = New System.Drawing.Size(165, 56)
        Me.c_bg.TabIndex = 0
        Me.ToolTip.SetToolTip(Me.c_bg, "Body [ Color ]")
        '
        'Panel_Tuner
        '
        Me.Panel_Tuner.Controls.Add(Me.WideBand)
        Me.Panel_Tuner.Controls.Add(Me.HighBand)
        Me.Panel_Tuner.Controls.Add(Me.LowBand)
        Me.Panel_Tuner.Controls.Add(Me.Lab_WideBand)
        Me.Panel_Tuner.Controls.Add(Me.Lab_HighBand)
        Me.Panel_Tuner.Controls.Add(Me.Lab_LowBand)
        Me.Panel_Tuner.Controls.Add(Me.LabTitle5)
        Me.Panel_Tuner.Location = New System.Drawing.Point(176, 160)
        Me.Panel_Tuner.Name = "Panel_Tuner"
        Me.Panel_Tuner.Size = New System.Drawing.Size(289, 273)
        Me.Panel_Tuner.TabIndex = 103
        '
        'WideBand
        '
        Me.WideBand.Location = New System.Drawing.Point(104, 104)
        Me.WideBand.Name = "WideBand"
        Me.WideBand.Size = New System.Drawing.Size(176, 20)
        Me.WideBand.TabIndex = 10
        Me.WideBand.Text = ""
        '
        'HighBand
        '
        Me.HighBand.Location = New System.Drawing.Point(104, 72)
        Me.HighBand.Name = "HighBand"
        Me.HighBand.Size = New System.Drawing.Size(176, 20)
        Me.HighBand.TabIndex = 9
        Me.HighBand.Text = ""
        '
        'LowBand
        '
        Me.LowBand.Location = New System.Drawing.Point(104, 40)
        Me.LowBand.Name = "LowBand"
        Me.LowBand.Size = New System.Drawing.Size(176, 20)
        Me.LowBand.TabIndex = 8
        Me.LowBand.Text = ""
        '
        'Lab_WideBand
        '
        Me.Lab_WideBand.BackColor = System.Drawing.Color.Transparent
        Me.Lab_WideBand.Location = New System.Drawing.Point(8, 104)
        Me.Lab_WideBand.Name = "Lab_WideBand"
        Me.Lab_WideBand.Size = New System.Drawing.Size(88, 19)
        Me.Lab_WideBand.TabIndex = 7
        Me.Lab_WideBand.Text = "Wide Band :"
        Me.Lab_WideBand.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_HighBand
        '
        Me.Lab_HighBand.BackColor = System.Drawing.Color.Transparent
        Me.Lab_HighBand.Location = New System.Drawing.Point(8, 72)
        Me.Lab_HighBand.Name = "Lab_HighBand"
        Me.Lab_HighBand.Size = New System.Drawing.Size(88, 19)
        Me.Lab_HighBand.TabIndex = 6
        Me.Lab_HighBand.Text = "High Band :"
        Me.Lab_HighBand.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_LowBand
        '
        Me.Lab_LowBand.BackColor = System.Drawing.Color.Transparent
        Me.Lab_LowBand.Location = New System.Drawing.Point(8, 40)
        Me.Lab_LowBand.Name = "Lab_LowBand"
        Me.Lab_LowBand.Size = New System.Drawing.Size(88, 19)
        Me.Lab_LowBand.TabIndex = 5
        Me.Lab_LowBand.Text = "Low Band :"
        Me.Lab_LowBand.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabTitle5
        '
        Me.LabTitle5.BackColor = System.Drawing.Color.Transparent
        Me.LabTitle5.ForeColor = System.Drawing.Color.Brown
        Me.LabTitle5.Image = CType(resources.GetObject("LabTitle5.Image"), System.Drawing.Image)
        Me.LabTitle5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabTitle5.Location = New System.Drawing.Point(8, 5)
        Me.LabTitle5.Name = "LabTitle5"
        Me.LabTitle5.Size = New System.Drawing.Size(192, 16)
        Me.LabTitle5.TabIndex = 0
        Me.LabTitle5.Text = "       Tuner"
        Me.LabTitle5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Provider
        '
        Me.Panel_Provider.Controls.Add(Me.Btn_ProvSave)
        Me.Panel_Provider.Controls.Add(Me.Lab_ProvSave)
        Me.Panel_Provider.Controls.Add(Me.LabTitle6)
        Me.Panel_Provider.Controls.Add(Me.Prov_PidCount)
        Me.Panel_Provider.Controls.Add(Me.line_3)
        Me.Panel_Provider.Controls.Add(Me.Line_5)
        Me.Panel_Provider.Controls.Add(Me.line_4)
        Me.Panel_Provider.Controls.Add(Me.Prov_Diseqc_Pol)
        Me.Panel_Provider.Controls.Add(Me.Prov_Diseqc_Option)
        Me.Panel_Provider.Controls.Add(Me.Prov_Diseqc_Band)
        Me.Panel_Provider.Controls.Add(Me.Prov_Diseqc_Position)
        Me.Panel_Provider.Controls.Add(Me.Lab_Prov_Diseqc_Band)
        Me.Panel_Provider.Controls.Add(Me.Lab_Prov_Diseqc_Position)
        Me.Panel_Provider.Controls.Add(Me.Prov_FEC)
        Me.Panel_Provider.Controls.Add(Me.Prov_Pol)
        Me.Panel_Provider.Controls.Add(Me.Prov_SR)
        Me.Panel_Provider.Controls.Add(Me.Prov_Freq)
        Me.Panel_Provider.Controls.Add(Me.Lab_Prov_Pol)
        Me.Panel_Provider.Controls.Add(Me.Lab_Prov_Freq)
        Me.Panel_Provider.Controls.Add(Me.Btn_Prov_DelPid)
        Me.Panel_Provider.Controls.Add(Me.Prov_ListPid)
        Me.Panel_Provider.Controls.Add(Me.Btn_Prov_AddPid)
        Me.Panel_Provider.Controls.Add(Me.Prov_AddPid)
        Me.Panel_Provider.Controls.Add(Me.Lab_Prov_AddPid)
        Me.Panel_Provider.Controls.Add(Me.ProviderList)
        Me.Panel_Provider.Controls.Add(Me.Lab_ProviderList)
        Me.Panel_Provider.Controls.Add(Me.AddProvider)
        Me.Panel_Provider.Controls.Add(Me.Lab_AddProvider)
        Me.Panel_Provider.Controls.Add(Me.Lab_Prov_Diseqc_Pol)
        Me.Panel_Provider.Controls.Add(Me.Lab_Prov_Diseqc_Option)
        Me.Panel_Provider.Controls.Add(Me.Lab_Prov_FEC)
        Me.Panel_Provider.Controls.Add(Me.Lab_Prov_SR)
        Me.Panel_Provider.Location = New System.Drawing.Point(184, 184)
        Me.Panel_Provider.Name = "Panel_Provider"
        Me.Panel_Provider.Size = New System.Drawing.Size(289, 273)
        Me.Panel_Provider.TabIndex = 104
        '
        'Btn_ProvSave
        '
        Me.Btn_ProvSave.BackColor = System.Drawing.Color.Transparent
        Me.Btn_ProvSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_ProvSave.Enabled = False
        Me.Btn_ProvSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_ProvSave.ForeColor = System.Drawing.Color.SlateGray
        Me.Btn_ProvSave.Image = CType(resources.GetObject("Btn_ProvSave.Image"), System.Drawing.Image)
        Me.Btn_ProvSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_ProvSave.Location = New System.Drawing.Point(88, 246)
        Me.Btn_ProvSave.Name = "Btn_ProvSave"
        Me.Btn_ProvSave.Size = New System.Drawing.Size(116, 21)
        Me.Btn_ProvSave.TabIndex = 33
        Me.Btn_ProvSave.Text = "Save Change "
        Me.Btn_ProvSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_ProvSave
        '
        Me.Lab_ProvSave.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ProvSave.Location = New System.Drawing.Point(-3, 248)
        Me.Lab_ProvSave.Name = "Lab_ProvSave"
        Me.Lab_ProvSave.Size = New System.Drawing.Size(85, 16)
        Me.Lab_ProvSave.TabIndex = 32
        Me.Lab_ProvSave.Text = "Save Provider :"
        Me.Lab_ProvSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabTitle6
        '
        Me.LabTitle6.BackColor = System.Drawing.Color.Transparent
        Me.LabTitle6.ForeColor = System.Drawing.Color.Brown
        Me.LabTitle6.Image = CType(resources.GetObject("LabTitle6.Image"), System.Drawing.Image)
        Me.LabTitle6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabTitle6.Location = New System.Drawing.Point(8, 5)
        Me.LabTitle6.Name = "LabTitle6"
        Me.LabTitle6.Size = New System.Drawing.Size(192, 16)
        Me.LabTitle6.TabIndex = 0
        Me.LabTitle6.Text = "       Provider"
        Me.LabTitle6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Prov_PidCount
        '
        Me.Prov_PidCount.BackColor = System.Drawing.Color.Transparent
        Me.Prov_PidCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Prov_PidCount.ForeColor = System.Drawing.Color.Brown
        Me.Prov_PidCount.Location = New System.Drawing.Point(88, 222)
        Me.Prov_PidCount.Name = "Prov_PidCount"
        Me.Prov_PidCount.Size = New System.Drawing.Size(72, 19)
        Me.Prov_PidCount.TabIndex = 31
        Me.Prov_PidCount.Text = "00 : 00"
        Me.Prov_PidCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.Prov_PidCount, "PID Count : PID Select")
        '
        'line_3
        '
        Me.line_3.BackColor = System.Drawing.Color.Transparent
        Me.line_3.Location = New System.Drawing.Point(8, 85)
        Me.line_3.Name = "line_3"
        Me.line_3.Size = New System.Drawing.Size(272, 3)
        Me.line_3.TabIndex = 30
        Me.line_3.TabStop = False
        '
        'Line_5
        '
        Me.Line_5.BackColor = System.Drawing.Color.Transparent
        Me.Line_5.Location = New System.Drawing.Point(8, 192)
        Me.Line_5.Name = "Line_5"
        Me.Line_5.Size = New System.Drawing.Size(272, 3)
        Me.Line_5.TabIndex = 29
        Me.Line_5.TabStop = False
        '
        'line_4
        '
        Me.line_4.BackColor = System.Drawing.Color.Transparent
        Me.line_4.Location = New System.Drawing.Point(8, 138)
        Me.line_4.Name = "line_4"
        Me.line_4.Size = New System.Drawing.Size(272, 3)
        Me.line_4.TabIndex = 28
        Me.line_4.TabStop = False
        '
        'Prov_Diseqc_Pol
        '
        Me.Prov_Diseqc_Pol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Prov_Diseqc_Pol.Items.AddRange(New Object() {"Vertical", "Horizontal", ""})
        Me.Prov_Diseqc_Pol.Location = New System.Drawing.Point(208, 168)
        Me.Prov_Diseqc_Pol.Name = "Prov_Diseqc_Pol"
        Me.Prov_Diseqc_Pol.Size = New System.Drawing.Size(72, 21)
        Me.Prov_Diseqc_Pol.TabIndex = 27
        Me.ToolTip.SetToolTip(Me.Prov_Diseqc_Pol, "DiSEqC Polar")
        '
        'Prov_Diseqc_Option
        '
        Me.Prov_Diseqc_Option.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Prov_Diseqc_Option.Items.AddRange(New Object() {"A", "B", ""})
        Me.Prov_Diseqc_Option.Location = New System.Drawing.Point(208, 145)
        Me.Prov_Diseqc_Option.Name = "Prov_Diseqc_Option"
        Me.Prov_Diseqc_Option.Size = New System.Drawing.Size(72, 21)
        Me.Prov_Diseqc_Option.TabIndex = 26
        Me.ToolTip.SetToolTip(Me.Prov_Diseqc_Option, "DiSEqC Option")
        '
        'Prov_Diseqc_Band
        '
        Me.Prov_Diseqc_Band.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Prov_Diseqc_Band.Items.AddRange(New Object() {"Low", "High", ""})
        Me.Prov_Diseqc_Band.Location = New System.Drawing.Point(88, 168)
        Me.Prov_Diseqc_Band.Name = "Prov_Diseqc_Band"
        Me.Prov_Diseqc_Band.Size = New System.Drawing.Size(72, 21)
        Me.Prov_Diseqc_Band.TabIndex = 25
        Me.ToolTip.SetToolTip(Me.Prov_Diseqc_Band, "DiSEqC Band")
        '
        'Prov_Diseqc_Position
        '
        Me.Prov_Diseqc_Position.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Prov_Diseqc_Position.Items.AddRange(New Object() {"A", "B", ""})
        Me.Prov_Diseqc_Position.Location = New System.Drawing.Point(88, 145)
        Me.Prov_Diseqc_Position.Name = "Prov_Diseqc_Position"
        Me.Prov_Diseqc_Position.Size = New System.Drawing.Size(72, 21)
        Me.Prov_Diseqc_Position.TabIndex = 24
        Me.ToolTip.SetToolTip(Me.Prov_Diseqc_Position, "DiSEqC Position")
        '
        'Lab_Prov_Diseqc_Band
        '
        Me.Lab_Prov_Diseqc_Band.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Prov_Diseqc_Band.Location = New System.Drawing.Point(10, 168)
        Me.Lab_Prov_Diseqc_Band.Name = "Lab_Prov_Diseqc_Band"
        Me.Lab_Prov_Diseqc_Band.Size = New System.Drawing.Size(72, 19)
        Me.Lab_Prov_Diseqc_Band.TabIndex = 21
        Me.Lab_Prov_Diseqc_Band.Text = "Band :"
        Me.Lab_Prov_Diseqc_Band.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_Prov_Diseqc_Position
        '
        Me.Lab_Prov_Diseqc_Position.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Prov_Diseqc_Position.Location = New System.Drawing.Point(0, 145)
        Me.Lab_Prov_Diseqc_Position.Name = "Lab_Prov_Diseqc_Position"
        Me.Lab_Prov_Diseqc_Position.Size = New System.Drawing.Size(82, 19)
        Me.Lab_Prov_Diseqc_Position.TabIndex = 20
        Me.Lab_Prov_Diseqc_Position.Text = "Position :"
        Me.Lab_Prov_Diseqc_Position.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Prov_FEC
        '
        Me.Prov_FEC.Items.AddRange(New Object() {"Auto", "3/4", "5/6", "7/8"})
        Me.Prov_FEC.Location = New System.Drawing.Point(208, 115)
        Me.Prov_FEC.Name = "Prov_FEC"
        Me.Prov_FEC.Size = New System.Drawing.Size(72, 21)
        Me.Prov_FEC.TabIndex = 19
        Me.Prov_FEC.Text = "Auto"
        Me.ToolTip.SetToolTip(Me.Prov_FEC, "FEC")
        '
        'Prov_Pol
        '
        Me.Prov_Pol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Prov_Pol.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.Prov_Pol.Location = New System.Drawing.Point(88, 115)
        Me.Prov_Pol.Name = "Prov_Pol"
        Me.Prov_Pol.Size = New System.Drawing.Size(72, 21)
        Me.Prov_Pol.TabIndex = 17
        Me.ToolTip.SetToolTip(Me.Prov_Pol, "Polarization")
        '
        'Prov_SR
        '
        Me.Prov_SR.Location = New System.Drawing.Point(208, 92)
        Me.Prov_SR.Name = "Prov_SR"
        Me.Prov_SR.Size = New System.Drawing.Size(72, 20)
        Me.Prov_SR.TabIndex = 16
        Me.Prov_SR.Text = ""
        Me.ToolTip.SetToolTip(Me.Prov_SR, "Symbol Rate")
        '
        'Prov_Freq
        '
        Me.Prov_Freq.Location = New System.Drawing.Point(88, 92)
        Me.Prov_Freq.Name = "Prov_Freq"
        Me.Prov_Freq.Size = New System.Drawing.Size(72, 20)
        Me.Prov_Freq.TabIndex = 15
        Me.Prov_Freq.Text = ""
        Me.ToolTip.SetToolTip(Me.Prov_Freq, "Frequency")
        '
        'Lab_Prov_Pol
        '
        Me.Lab_Prov_Pol.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Prov_Pol.Location = New System.Drawing.Point(0, 115)
        Me.Lab_Prov_Pol.Name = "Lab_Prov_Pol"
        Me.Lab_Prov_Pol.Size = New System.Drawing.Size(82, 19)
        Me.Lab_Prov_Pol.TabIndex = 14
        Me.Lab_Prov_Pol.Text = "Polarization :"
        Me.Lab_Prov_Pol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_Prov_Freq
        '
        Me.Lab_Prov_Freq.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Prov_Freq.Location = New System.Drawing.Point(0, 92)
        Me.Lab_Prov_Freq.Name = "Lab_Prov_Freq"
        Me.Lab_Prov_Freq.Size = New System.Drawing.Size(82, 19)
        Me.Lab_Prov_Freq.TabIndex = 12
        Me.Lab_Prov_Freq.Text = "Frequency :"
        Me.Lab_Prov_Freq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_Prov_DelPid
        '
        Me.Btn_Prov_DelPid.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Prov_DelPid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Prov_DelPid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Prov_DelPid.ForeColor = System.Drawing.Color.SlateGray
        Me.Btn_Prov_DelPid.Image = CType(resources.GetObject("Btn_Prov_DelPid.Image"), System.Drawing.Image)
        Me.Btn_Prov_DelPid.Location = New System.Drawing.Point(165, 222)
        Me.Btn_Prov_DelPid.Name = "Btn_Prov_DelPid"
        Me.Btn_Prov_DelPid.Size = New System.Drawing.Size(38, 20)
        Me.Btn_Prov_DelPid.TabIndex = 11
        Me.Btn_Prov_DelPid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Btn_Prov_DelPid, "Delete Selected PID")
        '
        'Prov_ListPid
        '
        Me.Prov_ListPid.Location = New System.Drawing.Point(208, 200)
        Me.Prov_ListPid.Name = "Prov_ListPid"
        Me.Prov_ListPid.Size = New System.Drawing.Size(72, 69)
        Me.Prov_ListPid.TabIndex = 10
        '
        'Btn_Prov_AddPid
        '
        Me.Btn_Prov_AddPid.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Prov_AddPid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Prov_AddPid.Enabled = False
        Me.Btn_Prov_AddPid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Prov_AddPid.ForeColor = System.Drawing.Color.SlateGray
        Me.Btn_Prov_AddPid.Image = CType(resources.GetObject("Btn_Prov_AddPid.Image"), System.Drawing.Image)
        Me.Btn_Prov_AddPid.Location = New System.Drawing.Point(165, 200)
        Me.Btn_Prov_AddPid.Name = "Btn_Prov_AddPid"
        Me.Btn_Prov_AddPid.Size = New System.Drawing.Size(38, 20)
        Me.Btn_Prov_AddPid.TabIndex = 9
        Me.Btn_Prov_AddPid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Btn_Prov_AddPid, "Add New PID")
        '
        'Prov_AddPid
        '
        Me.Prov_AddPid.Location = New System.Drawing.Point(88, 200)
        Me.Prov_AddPid.Name = "Prov_AddPid"
        Me.Prov_AddPid.Size = New System.Drawing.Size(72, 20)
        Me.Prov_AddPid.TabIndex = 8
        Me.Prov_AddPid.Text = ""
        '
        'Lab_Prov_AddPid
        '
        Me.Lab_Prov_AddPid.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Prov_AddPid.Location = New System.Drawing.Point(0, 200)
        Me.Lab_Prov_AddPid.Name = "Lab_Prov_AddPid"
        Me.Lab_Prov_AddPid.Size = New System.Drawing.Size(82, 19)
        Me.Lab_Prov_AddPid.TabIndex = 7
        Me.Lab_Prov_AddPid.Text = "Add Pid :"
        Me.Lab_Prov_AddPid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProviderList
        '
        Me.ProviderList.Location = New System.Drawing.Point(88, 61)
        Me.ProviderList.Name = "ProviderList"
        Me.ProviderList.Size = New System.Drawing.Size(192, 21)
        Me.ProviderList.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.ProviderList, "Select a Provider to editt")
        '
        'Lab_ProviderList
        '
        Me.Lab_ProviderList.BackColor = System.Drawing.Color.Transparent
        Me.Lab_ProviderList.Location = New System.Drawing.Point(0, 61)
        Me.Lab_ProviderList.Name = "Lab_ProviderList"
        Me.Lab_ProviderList.Size = New System.Drawing.Size(82, 20)
        Me.Lab_ProviderList.TabIndex = 5
        Me.Lab_ProviderList.Text = "List Provider :"
        Me.Lab_ProviderList.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AddProvider
        '
        Me.AddProvider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddProvider.Location = New System.Drawing.Point(88, 32)
        Me.AddProvider.Name = "AddProvider"
        Me.AddProvider.ReadOnly = True
        Me.AddProvider.Size = New System.Drawing.Size(192, 20)
        Me.AddProvider.TabIndex = 4
        Me.AddProvider.Text = ""
        Me.ToolTip.SetToolTip(Me.AddProvider, "Double Click me to add new Porvider")
        '
        'Lab_AddProvider
        '
        Me.Lab_AddProvider.BackColor = System.Drawing.Color.Transparent
        Me.Lab_AddProvider.Location = New System.Drawing.Point(0, 32)
        Me.Lab_AddProvider.Name = "Lab_AddProvider"
        Me.Lab_AddProvider.Size = New System.Drawing.Size(82, 19)
        Me.Lab_AddProvider.TabIndex = 3
        Me.Lab_AddProvider.Text = "Add Provider :"
        Me.Lab_AddProvider.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_Prov_Diseqc_Pol
        '
        Me.Lab_Prov_Diseqc_Pol.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Prov_Diseqc_Pol.Location = New System.Drawing.Point(155, 168)
        Me.Lab_Prov_Diseqc_Pol.Name = "Lab_Prov_Diseqc_Pol"
        Me.Lab_Prov_Diseqc_Pol.Size = New System.Drawing.Size(50, 19)
        Me.Lab_Prov_Diseqc_Pol.TabIndex = 23
        Me.Lab_Prov_Diseqc_Pol.Text = "Polar :"
        Me.Lab_Prov_Diseqc_Pol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_Prov_Diseqc_Option
        '
        Me.Lab_Prov_Diseqc_Option.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Prov_Diseqc_Option.Location = New System.Drawing.Point(155, 145)
        Me.Lab_Prov_Diseqc_Option.Name = "Lab_Prov_Diseqc_Option"
        Me.Lab_Prov_Diseqc_Option.Size = New System.Drawing.Size(48, 19)
        Me.Lab_Prov_Diseqc_Option.TabIndex = 22
        Me.Lab_Prov_Diseqc_Option.Text = "Option :"
        Me.Lab_Prov_Diseqc_Option.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_Prov_FEC
        '
        Me.Lab_Prov_FEC.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Prov_FEC.Location = New System.Drawing.Point(155, 115)
        Me.Lab_Prov_FEC.Name = "Lab_Prov_FEC"
        Me.Lab_Prov_FEC.Size = New System.Drawing.Size(50, 19)
        Me.Lab_Prov_FEC.TabIndex = 18
        Me.Lab_Prov_FEC.Text = "FEC :"
        Me.Lab_Prov_FEC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_Prov_SR
        '
        Me.Lab_Prov_SR.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Prov_SR.Location = New System.Drawing.Point(155, 92)
        Me.Lab_Prov_SR.Name = "Lab_Prov_SR"
        Me.Lab_Prov_SR.Size = New System.Drawing.Size(50, 19)
        Me.Lab_Prov_SR.TabIndex = 13
        Me.Lab_Prov_SR.Text = "SR :"
        Me.Lab_Prov_SR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Transponder
        '
        Me.Panel_Transponder.Controls.Add(Me.Lab_Diseqc)
        Me.Panel_Transponder.Controls.Add(Me.Line_6)
        Me.Panel_Transponder.Controls.Add(Me.Line_7)
        Me.Panel_Transponder.Controls.Add(Me.Diseqc_Pol)
        Me.Panel_Transponder.Controls.Add(Me.Diseqc_Option)
        Me.Panel_Transponder.Controls.Add(Me.Diseqc_Band)
        Me.Panel_Transponder.Controls.Add(Me.Diseqc_Position)
        Me.Panel_Transponder.Controls.Add(Me.Lab_Diseqc_Pol)
        Me.Panel_Transponder.Controls.Add(Me.Lab_Diseqc_Option)
        Me.Panel_Transponder.Controls.Add(Me.Lab_Diseqc_Band)
        Me.Panel_Transponder.Controls.Add(Me.Lab_Diseqc_Position)
        Me.Panel_Transponder.Controls.Add(Me.Fec)
        Me.Panel_Transponder.Controls.Add(Me.Lab_FEC)
        Me.Panel_Transponder.Controls.Add(Me.Pol)
        Me.Panel_Transponder.Controls.Add(Me.Lab_Pol)
        Me.Panel_Transponder.Controls.Add(Me.SR)
        Me.Panel_Transponder.Controls.Add(Me.Lab_SR)
        Me.Panel_Transponder.Controls.Add(Me.Provider)
        Me.Panel_Transponder.Controls.Add(Me.Lab_Provider)
        Me.Panel_Transponder.Controls.Add(Me.Freq)
        Me.Panel_Transponder.Controls.Add(Me.Lab_Freq)
        Me.Panel_Transponder.Controls.Add(Me.LabTitle7)
        Me.Panel_Transponder.Location = New System.Drawing.Point(192, 208)
        Me.Panel_Transponder.Name = "Panel_Transponder"
        Me.Panel_Transponder.Size = New System.Drawing.Size(289, 273)
        Me.Panel_Transponder.TabIndex = 105
        '
        'Lab_Diseqc
        '
        Me.Lab_Diseqc.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Diseqc.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Lab_Diseqc.Location = New System.Drawing.Point(-5, 145)
        Me.Lab_Diseqc.Name = "Lab_Diseqc"
        Me.Lab_Diseqc.Size = New System.Drawing.Size(80, 19)
        Me.Lab_Diseqc.TabIndex = 38
        Me.Lab_Diseqc.Text = "DiSEqC :"
        Me.Lab_Diseqc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Line_6
        '
        Me.Line_6.BackColor = System.Drawing.Color.Transparent
        Me.Line_6.Location = New System.Drawing.Point(8, 66)
        Me.Line_6.Name = "Line_6"
        Me.Line_6.Size = New System.Drawing.Size(272, 3)
        Me.Line_6.TabIndex = 37
        Me.Line_6.TabStop = False
        '
        'Line_7
        '
        Me.Line_7.BackColor = System.Drawing.Color.Transparent
        Me.Line_7.Location = New System.Drawing.Point(80, 155)
        Me.Line_7.Name = "Line_7"
        Me.Line_7.Size = New System.Drawing.Size(200, 3)
        Me.Line_7.TabIndex = 36
        Me.Line_7.TabStop = False
        '
        'Diseqc_Pol
        '
        Me.Diseqc_Pol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Diseqc_Pol.Items.AddRange(New Object() {"Vertical", "Horizontal", ""})
        Me.Diseqc_Pol.Location = New System.Drawing.Point(208, 192)
        Me.Diseqc_Pol.Name = "Diseqc_Pol"
        Me.Diseqc_Pol.Size = New System.Drawing.Size(72, 21)
        Me.Diseqc_Pol.TabIndex = 35
        Me.ToolTip.SetToolTip(Me.Diseqc_Pol, "DiSEqC Polar")
        '
        'Diseqc_Option
        '
        Me.Diseqc_Option.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Diseqc_Option.Items.AddRange(New Object() {"A", "B", ""})
        Me.Diseqc_Option.Location = New System.Drawing.Point(208, 168)
        Me.Diseqc_Option.Name = "Diseqc_Option"
        Me.Diseqc_Option.Size = New System.Drawing.Size(72, 21)
        Me.Diseqc_Option.TabIndex = 34
        Me.ToolTip.SetToolTip(Me.Diseqc_Option, "DiSEqC Option")
        '
        'Diseqc_Band
        '
        Me.Diseqc_Band.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Diseqc_Band.Items.AddRange(New Object() {"Low", "High", ""})
        Me.Diseqc_Band.Location = New System.Drawing.Point(80, 192)
        Me.Diseqc_Band.Name = "Diseqc_Band"
        Me.Diseqc_Band.Size = New System.Drawing.Size(72, 21)
        Me.Diseqc_Band.TabIndex = 33
        Me.ToolTip.SetToolTip(Me.Diseqc_Band, "DiSEqC Band")
        '
        'Diseqc_Position
        '
        Me.Diseqc_Position.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Diseqc_Position.Items.AddRange(New Object() {"A", "B", ""})
        Me.Diseqc_Position.Location = New System.Drawing.Point(80, 168)
        Me.Diseqc_Position.Name = "Diseqc_Position"
        Me.Diseqc_Position.Size = New System.Drawing.Size(72, 21)
        Me.Diseqc_Position.TabIndex = 32
        Me.ToolTip.SetToolTip(Me.Diseqc_Position, "DiSEqC Position")
        '
        'Lab_Diseqc_Pol
        '
        Me.Lab_Diseqc_Pol.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Diseqc_Pol.Location = New System.Drawing.Point(155, 192)
        Me.Lab_Diseqc_Pol.Name = "Lab_Diseqc_Pol"
        Me.Lab_Diseqc_Pol.Size = New System.Drawing.Size(50, 19)
        Me.Lab_Diseqc_Pol.TabIndex = 31
        Me.Lab_Diseqc_Pol.Text = "Polar :"
        Me.Lab_Diseqc_Pol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_Diseqc_Option
        '
        Me.Lab_Diseqc_Option.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Diseqc_Option.Location = New System.Drawing.Point(155, 168)
        Me.Lab_Diseqc_Option.Name = "Lab_Diseqc_Option"
        Me.Lab_Diseqc_Option.Size = New System.Drawing.Size(50, 19)
        Me.Lab_Diseqc_Option.TabIndex = 30
        Me.Lab_Diseqc_Option.Text = "Option :"
        Me.Lab_Diseqc_Option.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_Diseqc_Band
        '
        Me.Lab_Diseqc_Band.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Diseqc_Band.Location = New System.Drawing.Point(-5, 192)
        Me.Lab_Diseqc_Band.Name = "Lab_Diseqc_Band"
        Me.Lab_Diseqc_Band.Size = New System.Drawing.Size(80, 19)
        Me.Lab_Diseqc_Band.TabIndex = 29
        Me.Lab_Diseqc_Band.Text = "Band  :"
        Me.Lab_Diseqc_Band.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_Diseqc_Position
        '
        Me.Lab_Diseqc_Position.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Diseqc_Position.Location = New System.Drawing.Point(-5, 168)
        Me.Lab_Diseqc_Position.Name = "Lab_Diseqc_Position"
        Me.Lab_Diseqc_Position.Size = New System.Drawing.Size(80, 19)
        Me.Lab_Diseqc_Position.TabIndex = 28
        Me.Lab_Diseqc_Position.Text = "Position :"
        Me.Lab_Diseqc_Position.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Fec
        '
        Me.Fec.Items.AddRange(New Object() {"Auto", "3/4", "5/6", "7/8"})
        Me.Fec.Location = New System.Drawing.Point(208, 122)
        Me.Fec.Name = "Fec"
        Me.Fec.Size = New System.Drawing.Size(72, 21)
        Me.Fec.TabIndex = 22
        Me.ToolTip.SetToolTip(Me.Fec, "Polarization")
        '
        'Lab_FEC
        '
        Me.Lab_FEC.BackColor = System.Drawing.Color.Transparent
        Me.Lab_FEC.Location = New System.Drawing.Point(155, 122)
        Me.Lab_FEC.Name = "Lab_FEC"
        Me.Lab_FEC.Size = New System.Drawing.Size(48, 19)
        Me.Lab_FEC.TabIndex = 21
        Me.Lab_FEC.Text = "FEC :"
        Me.Lab_FEC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Pol
        '
        Me.Pol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Pol.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.Pol.Location = New System.Drawing.Point(80, 122)
        Me.Pol.Name = "Pol"
        Me.Pol.Size = New System.Drawing.Size(72, 21)
        Me.Pol.TabIndex = 20
        Me.ToolTip.SetToolTip(Me.Pol, "Polarization")
        '
        'Lab_Pol
        '
        Me.Lab_Pol.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Pol.Location = New System.Drawing.Point(-5, 122)
        Me.Lab_Pol.Name = "Lab_Pol"
        Me.Lab_Pol.Size = New System.Drawing.Size(80, 19)
        Me.Lab_Pol.TabIndex = 19
        Me.Lab_Pol.Text = "Polarization :"
        Me.Lab_Pol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SR
        '
        Me.SR.Location = New System.Drawing.Point(80, 98)
        Me.SR.Name = "SR"
        Me.SR.Size = New System.Drawing.Size(200, 20)
        Me.SR.TabIndex = 18
        Me.SR.Text = ""
        Me.ToolTip.SetToolTip(Me.SR, "Symbol Rate")
        '
        'Lab_SR
        '
        Me.Lab_SR.BackColor = System.Drawing.Color.Transparent
        Me.Lab_SR.Location = New System.Drawing.Point(-5, 98)
        Me.Lab_SR.Name = "Lab_SR"
        Me.Lab_SR.Size = New System.Drawing.Size(80, 19)
        Me.Lab_SR.TabIndex = 17
        Me.Lab_SR.Text = "Symbol Rate :"
        Me.Lab_SR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Provider
        '
        Me.Provider.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Provider.Location = New System.Drawing.Point(80, 40)
        Me.Provider.Name = "Provider"
        Me.Provider.Size = New System.Drawing.Size(200, 21)
        Me.Provider.TabIndex = 16
        Me.ToolTip.SetToolTip(Me.Provider, "Laist Provider")
        '
        'Lab_Provider
        '
        Me.Lab_Provider.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Provider.Location = New System.Drawing.Point(-5, 40)
        Me.Lab_Provider.Name = "Lab_Provider"
        Me.Lab_Provider.Size = New System.Drawing.Size(80, 19)
        Me.Lab_Provider.TabIndex = 15
        Me.Lab_Provider.Text = "Provider :"
        Me.Lab_Provider.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Freq
        '
        Me.Freq.Location = New System.Drawing.Point(80, 75)
        Me.Freq.Name = "Freq"
        Me.Freq.Size = New System.Drawing.Size(200, 20)
        Me.Freq.TabIndex = 14
        Me.Freq.Text = ""
        Me.ToolTip.SetToolTip(Me.Freq, "Frequency")
        '
        'Lab_Freq
        '
        Me.Lab_Freq.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Freq.Location = New System.Drawing.Point(-5, 75)
        Me.Lab_Freq.Name = "Lab_Freq"
        Me.Lab_Freq.Size = New System.Drawing.Size(80, 19)
        Me.Lab_Freq.TabIndex = 13
        Me.Lab_Freq.Text = "Frequency :"
        Me.Lab_Freq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabTitle7
        '
        Me.LabTitle7.BackColor = System.Drawing.Color.Transparent
        Me.LabTitle7.ForeColor = System.Drawing.Color.Brown
        Me.LabTitle7.Image = CType(resources.GetObject("LabTitle7.Image"), System.Drawing.Image)
        Me.LabTitle7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabTitle7.Location = New System.Drawing.Point(8, 5)
        Me.LabTitle7.Name = "LabTitle7"
        Me.LabTitle7.Size = New System.Drawing.Size(192, 16)
        Me.LabTitle7.TabIndex = 0
        Me.LabTitle7.Text = "       Transponder"
        Me.LabTitle7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_PID
        '
        Me.Panel_PID.Controls.Add(Me.Lab_AddNewPid)
        Me.Panel_PID.Controls.Add(Me.Btn_SearchPid)
        Me.Panel_PID.Controls.Add(Me.PidCount)
        Me.Panel_PID.Controls.Add(Me.Lab_Count)
        Me.Panel_PID.Controls.Add(Me.AddPid)
        Me.Panel_PID.Controls.Add(Me.Btn_DelPid)
        Me.Panel_PID.Controls.Add(Me.Btn_AddPid)
        Me.Panel_PID.Controls.Add(Me.ListPid)
        Me.Panel_PID.Controls.Add(Me.LabTitle8)
        Me.Panel_PID.Location = New System.Drawing.Point(200, 232)
        Me.Panel_PID.Name = "Panel_PID"
        Me.Panel_PID.Size = New System.Drawing.Size(289, 273)
        Me.Panel_PID.TabIndex = 106
        Me.Panel_PID.Tag = "Panel_PID"
        '
        'Lab_AddNewPid
        '
        Me.Lab_AddNewPid.BackColor = System.Drawing.Color.Transparent
        Me.Lab_AddNewPid.Location = New System.Drawing.Point(0, 48)
        Me.Lab_AddNewPid.Name = "Lab_AddNewPid"
        Me.Lab_AddNewPid.Size = New System.Drawing.Size(64, 19)
        Me.Lab_AddNewPid.TabIndex = 34
        Me.Lab_AddNewPid.Text = "Enter Pid :"
        Me.Lab_AddNewPid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_SearchPid
        '
        Me.Btn_SearchPid.BackColor = System.Drawing.Color.Transparent
        Me.Btn_SearchPid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_SearchPid.Enabled = False
        Me.Btn_SearchPid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_SearchPid.ForeColor = System.Drawing.Color.SlateGray
        Me.Btn_SearchPid.Image = CType(resources.GetObject("Btn_SearchPid.Image"), System.Drawing.Image)
        Me.Btn_SearchPid.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_SearchPid.Location = New System.Drawing.Point(72, 136)
        Me.Btn_SearchPid.Name = "Btn_SearchPid"
        Me.Btn_SearchPid.Size = New System.Drawing.Size(96, 20)
        Me.Btn_SearchPid.TabIndex = 33
        Me.Btn_SearchPid.Tag = "SearchPid"
        Me.Btn_SearchPid.Text = "Search"
        Me.Btn_SearchPid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Btn_SearchPid, "Delete Selected PID")
        '
        'PidCount
        '
        Me.PidCount.BackColor = System.Drawing.Color.Transparent
        Me.PidCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PidCount.ForeColor = System.Drawing.Color.Brown
        Me.PidCount.Location = New System.Drawing.Point(72, 176)
        Me.PidCount.Name = "PidCount"
        Me.PidCount.Size = New System.Drawing.Size(96, 19)
        Me.PidCount.TabIndex = 32
        Me.PidCount.Tag = "PidCount"
        Me.PidCount.Text = "00 : 00"
        Me.PidCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip.SetToolTip(Me.PidCount, "PID Count : PID Select")
        '
        'Lab_Count
        '
        Me.Lab_Count.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Count.Location = New System.Drawing.Point(0, 176)
        Me.Lab_Count.Name = "Lab_Count"
        Me.Lab_Count.Size = New System.Drawing.Size(64, 19)
        Me.Lab_Count.TabIndex = 15
        Me.Lab_Count.Text = "Pid Count :"
        Me.Lab_Count.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AddPid
        '
        Me.AddPid.Location = New System.Drawing.Point(72, 48)
        Me.AddPid.Name = "AddPid"
        Me.AddPid.Size = New System.Drawing.Size(96, 20)
        Me.AddPid.TabIndex = 14
        Me.AddPid.Tag = "AddPid"
        Me.AddPid.Text = ""
        '
        'Btn_DelPid
        '
        Me.Btn_DelPid.BackColor = System.Drawing.Color.Transparent
        Me.Btn_DelPid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_DelPid.Enabled = False
        Me.Btn_DelPid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_DelPid.ForeColor = System.Drawing.Color.SlateGray
        Me.Btn_DelPid.Image = CType(resources.GetObject("Btn_DelPid.Image"), System.Drawing.Image)
        Me.Btn_DelPid.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_DelPid.Location = New System.Drawing.Point(72, 104)
        Me.Btn_DelPid.Name = "Btn_DelPid"
        Me.Btn_DelPid.Size = New System.Drawing.Size(96, 20)
        Me.Btn_DelPid.TabIndex = 13
        Me.Btn_DelPid.Tag = "DelPid"
        Me.Btn_DelPid.Text = "Delete"
        Me.Btn_DelPid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Btn_DelPid, "Delete Selected PID")
        '
        'Btn_AddPid
        '
        Me.Btn_AddPid.BackColor = System.Drawing.Color.Transparent
        Me.Btn_AddPid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_AddPid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_AddPid.ForeColor = System.Drawing.Color.SlateGray
        Me.Btn_AddPid.Image = CType(resources.GetObject("Btn_AddPid.Image"), System.Drawing.Image)
        Me.Btn_AddPid.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_AddPid.Location = New System.Drawing.Point(72, 80)
        Me.Btn_AddPid.Name = "Btn_AddPid"
        Me.Btn_AddPid.Size = New System.Drawing.Size(96, 20)
        Me.Btn_AddPid.TabIndex = 12
        Me.Btn_AddPid.Tag = "AddPid"
        Me.Btn_AddPid.Text = "Add"
        Me.Btn_AddPid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Btn_AddPid, "Add New PID")
        '
        'ListPid
        '
        Me.ListPid.Location = New System.Drawing.Point(176, 48)
        Me.ListPid.Name = "ListPid"
        Me.ListPid.Size = New System.Drawing.Size(104, 147)
        Me.ListPid.TabIndex = 1
        Me.ListPid.Tag = "ListPid"
        '
        'LabTitle8
        '
        Me.LabTitle8.BackColor = System.Drawing.Color.Transparent
        Me.LabTitle8.ForeColor = System.Drawing.Color.Brown
        Me.LabTitle8.Image = CType(resources.GetObject("LabTitle8.Image"), System.Drawing.Image)
        Me.LabTitle8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabTitle8.Location = New System.Drawing.Point(8, 5)
        Me.LabTitle8.Name = "LabTitle8"
        Me.LabTitle8.Size = New System.Drawing.Size(192, 16)
        Me.LabTitle8.TabIndex = 0
        Me.LabTitle8.Text = "       PID"
        Me.LabTitle8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Disk
        '
        Me.Panel_Disk.Controls.Add(Me.Btn_incomplete)
        Me.Panel_Disk.Controls.Add(Me.Btn_out)
        Me.Panel_Disk.Controls.Add(Me.Btn_temp)
        Me.Panel_Disk.Controls.Add(Me.incomplete)
        Me.Panel_Disk.Controls.Add(Me.Labincomplete)
        Me.Panel_Disk.Controls.Add(Me.ok)
        Me.Panel_Disk.Controls.Add(Me.Labok)
        Me.Panel_Disk.Controls.Add(Me.temp)
        Me.Panel_Disk.Controls.Add(Me.LabTemp)
        Me.Panel_Disk.Controls.Add(Me.LabTitle9)
        Me.Panel_Disk.Location = New System.Drawing.Point(208, 256)
        Me.Panel_Disk.Name = "Panel_Disk"
        Me.Panel_Disk.Size = New System.Drawing.Size(289, 273)
        Me.Panel_Disk.TabIndex = 107
        '
        'Btn_incomplete
        '
        Me.Btn_incomplete.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Btn_incomplete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_incomplete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_incomplete.ForeColor = System.Drawing.Color.SlateGray
        Me.Btn_incomplete.Image = CType(resources.GetObject("Btn_incomplete.Image"), System.Drawing.Image)
        Me.Btn_incomplete.Location = New System.Drawing.Point(256, 112)
        Me.Btn_incomplete.Name = "Btn_incomplete"
        Me.Btn_incomplete.Size = New System.Drawing.Size(20, 20)
        Me.Btn_incomplete.TabIndex = 14
        '
        'Btn_out
        '
        Me.Btn_out.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Btn_out.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_out.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_out.ForeColor = System.Drawing.Color.SlateGray
        Me.Btn_out.Image = CType(resources.GetObject("Btn_out.Image"), System.Drawing.Image)
        Me.Btn_out.Location = New System.Drawing.Point(256, 80)
        Me.Btn_out.Name = "Btn_out"
        Me.Btn_out.Size = New System.Drawing.Size(20, 20)
        Me.Btn_out.TabIndex = 13
        '
        'Btn_temp
        '
        Me.Btn_temp.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Btn_temp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_temp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_temp.ForeColor = System.Drawing.Color.SlateGray
        Me.Btn_temp.Image = CType(resources.GetObject("Btn_temp.Image"), System.Drawing.Image)
        Me.Btn_temp.Location = New System.Drawing.Point(256, 48)
        Me.Btn_temp.Name = "Btn_temp"
        Me.Btn_temp.Size = New System.Drawing.Size(20, 20)
        Me.Btn_temp.TabIndex = 12
        '
        'incomplete
        '
        Me.incomplete.Location = New System.Drawing.Point(72, 112)
        Me.incomplete.MaxLength = 260
        Me.incomplete.Name = "incomplete"
        Me.incomplete.Size = New System.Drawing.Size(176, 20)
        Me.incomplete.TabIndex = 10
        Me.incomplete.Text = ""
        '
        'Labincomplete
        '
        Me.Labincomplete.BackColor = System.Drawing.Color.Transparent
        Me.Labincomplete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Labincomplete.Location = New System.Drawing.Point(0, 112)
        Me.Labincomplete.Name = "Labincomplete"
        Me.Labincomplete.Size = New System.Drawing.Size(70, 19)
        Me.Labincomplete.TabIndex = 9
        Me.Labincomplete.Text = "InComplete :"
        Me.Labincomplete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ok
        '
        Me.ok.ImeMode = System.Windows.Forms.ImeMode.On
        Me.ok.Location = New System.Drawing.Point(72, 80)
        Me.ok.MaxLength = 260
        Me.ok.Name = "ok"
        Me.ok.Size = New System.Drawing.Size(176, 20)
        Me.ok.TabIndex = 8
        Me.ok.Text = ""
        '
        'Labok
        '
        Me.Labok.BackColor = System.Drawing.Color.Transparent
        Me.Labok.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Labok.Location = New System.Drawing.Point(0, 80)
        Me.Labok.Name = "Labok"
        Me.Labok.Size = New System.Drawing.Size(70, 19)
        Me.Labok.TabIndex = 7
        Me.Labok.Text = "Out :"
        Me.Labok.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'temp
        '
        Me.temp.Location = New System.Drawing.Point(72, 48)
        Me.temp.MaxLength = 260
        Me.temp.Name = "temp"
        Me.temp.Size = New System.Drawing.Size(176, 20)
        Me.temp.TabIndex = 6
        Me.temp.Text = ""
        '
        'LabTemp
        '
        Me.LabTemp.BackColor = System.Drawing.Color.Transparent
        Me.LabTemp.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabTemp.Location = New System.Drawing.Point(0, 48)
        Me.LabTemp.Name = "LabTemp"
        Me.LabTemp.Size = New System.Drawing.Size(70, 19)
        Me.LabTemp.TabIndex = 5
        Me.LabTemp.Text = "Temp :"
        Me.LabTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabTitle9
        '
        Me.LabTitle9.BackColor = System.Drawing.Color.Transparent
        Me.LabTitle9.ForeColor = System.Drawing.Color.Brown
        Me.LabTitle9.Image = CType(resources.GetObject("LabTitle9.Image"), System.Drawing.Image)
        Me.LabTitle9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabTitle9.Location = New System.Drawing.Point(8, 5)
        Me.LabTitle9.Name = "LabTitle9"
        Me.LabTitle9.Size = New System.Drawing.Size(192, 16)
        Me.LabTitle9.TabIndex = 0
        Me.LabTitle9.Text = "       Disk"
        Me.LabTitle9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_Apply
        '
        Me.Btn_Apply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Apply.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Apply.Location = New System.Drawing.Point(432, 568)
        Me.Btn_Apply.Name = "Btn_Apply"
        Me.Btn_Apply.Size = New System.Drawing.Size(75, 25)
        Me.Btn_Apply.TabIndex = 109
        Me.Btn_Apply.Text = "&Apply"
        '
        'Btn_OK
        '
        Me.Btn_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_OK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_OK.Location = New System.Drawing.Point(272, 568)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(75, 25)
        Me.Btn_OK.TabIndex = 110
        Me.Btn_OK.Text = "&Ok"
        '
        'FileDLG
        '
        Me.FileDLG.Filter = "StreamReader.dll|*.dll|All File|*.*"
        Me.FileDLG.Title = "Select StreamReader File"
        '
        'FontDLG
        '
        Me.FontDLG.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FontDLG.MaxSize = 50
        Me.FontDLG.MinSize = 8
        '
        'ColorDLG
        '
        Me.ColorDLG.Color = System.Drawing.Color.Red
        Me.ColorDLG.FullOpen = True
        '
        'ToolTip
        '
        Me.ToolTip.AutoPopDelay = 5000
        Me.ToolTip.InitialDelay = 500
        Me.ToolTip.ReshowDelay = 0
        Me.ToolTip.ShowAlways = True
        '
        'Menu_FileName
        '
        Me.Menu_FileName.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu_1, Me.Menu_2, Me.Menu_Spr_2, Me.Menu_3, Me.Menu_4, Me.Menu_Spr_3, Me.Menu_5, Me.Menu_6, Me.Menu_Spr_4, Me.Menu_7, Me.Menu_8, Me.Menu_Spr_5, Me.Menu_9, Me.Menu_10, Me.Menu_Spr_6, Me.Menu_11, Me.Menu_12, Me.Menu_13, Me.Menu_Spr_7, Me.Menu_14, Me.Menu_15, Me.Menu_16})
        '
        'Menu_1
        '
        Me.Menu_1.Index = 0
        Me.Menu_1.Text = "1"
        '
        'Menu_2
        '
        Me.Menu_2.Index = 1
        Me.Menu_2.Text = "2"
        '
        'Menu_Spr_2
        '
        Me.Menu_Spr_2.Index = 2
        Me.Menu_Spr_2.Text = "-"
        '
        'Menu_3
        '
        Me.Menu_3.Index = 3
        Me.Menu_3.Text = "3"
        '
        'Menu_4
        '
        Me.Menu_4.Index = 4
        Me.Menu_4.Text = "4"
        '
        'Menu_Spr_3
        '
        Me.Menu_Spr_3.Index = 5
        Me.Menu_Spr_3.Text = "-"
        '
        'Menu_5
        '
        Me.Menu_5.Index = 6
        Me.Menu_5.Text = "5"
        '
        'Menu_6
        '
        Me.Menu_6.Index = 7
        Me.Menu_6.Text = "6"
        '
        'Menu_Spr_4
        '
        Me.Menu_Spr_4.Index = 8
        Me.Menu_Spr_4.Text = "-"
        '
        'Menu_7
        '
        Me.Menu_7.Index = 9
        Me.Menu_7.Text = "7"
        '
        'Menu_8
        '
        Me.Menu_8.Index = 10
        Me.Menu_8.Text = "8"
        '
        'Menu_Spr_5
        '
        Me.Menu_Spr_5.Index = 11
        Me.Menu_Spr_5.Text = "-"
        '
        'Menu_9
        '
        Me.Menu_9.Index = 12
        Me.Menu_9.Text = "9"
        '
        'Menu_10
        '
        Me.Menu_10.Index = 13
        Me.Menu_10.Text = "10"
        '
        'Menu_Spr_6
        '
        Me.Menu_Spr_6.Index = 14
        Me.Menu_Spr_6.Text = "-"
        '
        'Menu_11
        '
        Me.Menu_11.Index = 15
        Me.Menu_11.Text = "11"
        '
        'Menu_12
        '
        Me.Menu_12.Index = 16
        Me.Menu_12.Text = "12"
        '
        'Menu_13
        '
        Me.Menu_13.Index = 17
        Me.Menu_13.Text = "13"
        '
        'Menu_Spr_7
        '
        Me.Menu_Spr_7.Index = 18
        Me.Menu_Spr_7.Text = "-"
        '
        'Menu_14
        '
        Me.Menu_14.Index = 19
        Me.Menu_14.Text = "14"
        '
        'Menu_15
        '
        Me.Menu_15.Index = 20
        Me.Menu_15.Text = "15"
        '
        'Menu_16
        '
        Me.Menu_16.Index = 21
        Me.Menu_16.Text = "16"
        '
        'Btn_Reset
        '
        Me.Btn_Reset.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Reset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Reset.Enabled = False
        Me.Btn_Reset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Reset.ForeColor = System.Drawing.Color.SlateGray
        Me.Btn_Reset.Image = CType(resources.GetObject("Btn_Reset.Image"), System.Drawing.Image)
        Me.Btn_Reset.Location = New System.Drawing.Point(16, 88)
        Me.Btn_Reset.Name = "Btn_Reset"
        Me.Btn_Reset.Size = New System.Drawing.Size(32, 20)
        Me.Btn_Reset.TabIndex = 9
        Me.ToolTip.SetToolTip(Me.Btn_Reset, "Reset File Name")
        '
        'Btn_Undo
        '
        Me.Btn_Undo.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Undo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Undo.Enabled = False
        Me.Btn_Undo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Undo.ForeColor = System.Drawing.Color.SlateGray
        Me.Btn_Undo.Image = CType(resources.GetObject("Btn_Undo.Image"), System.Drawing.Image)
        Me.Btn_Undo.Location = New System.Drawing.Point(56, 88)
        Me.Btn_Undo.Name = "Btn_Undo"
        Me.Btn_Undo.Size = New System.Drawing.Size(32, 20)
        Me.Btn_Undo.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(112, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 19)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "*/p_m_s_cR.E"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabDefaultFN
        '
        Me.LabDefaultFN.BackColor = System.Drawing.Color.Transparent
        Me.LabDefaultFN.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.LabDefaultFN.Location = New System.Drawing.Point(0, 144)
        Me.LabDefaultFN.Name = "LabDefaultFN"
        Me.LabDefaultFN.Size = New System.Drawing.Size(104, 19)
        Me.LabDefaultFN.TabIndex = 5
        Me.LabDefaultFN.Text = "Default File Name :"
        Me.LabDefaultFN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_FileName
        '
        Me.Btn_FileName.BackColor = System.Drawing.Color.Transparent
        Me.Btn_FileName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_FileName.Enabled = False
        Me.Btn_FileName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_FileName.ForeColor = System.Drawing.Color.SlateGray
        Me.Btn_FileName.Image = CType(resources.GetObject("Btn_FileName.Image"), System.Drawing.Image)
        Me.Btn_FileName.Location = New System.Drawing.Point(240, 88)
        Me.Btn_FileName.Name = "Btn_FileName"
        Me.Btn_FileName.Size = New System.Drawing.Size(32, 20)
        Me.Btn_FileName.TabIndex = 4
        '
        'name_format
        '
        Me.name_format.ImeMode = System.Windows.Forms.ImeMode.On
        Me.name_format.Location = New System.Drawing.Point(16, 112)
        Me.name_format.Name = "name_format"
        Me.name_format.Size = New System.Drawing.Size(256, 20)
        Me.name_format.TabIndex = 3
        Me.name_format.Text = ""
        '
        'LabFileName
        '
        Me.LabFileName.BackColor = System.Drawing.Color.Transparent
        Me.LabFileName.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.LabFileName.Location = New System.Drawing.Point(0, 48)
        Me.LabFileName.Name = "LabFileName"
        Me.LabFileName.Size = New System.Drawing.Size(104, 19)
        Me.LabFileName.TabIndex = 2
        Me.LabFileName.Text = "File Name Format :"
        Me.LabFileName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabTitle10
        '
        Me.LabTitle10.BackColor = System.Drawing.Color.Transparent
        Me.LabTitle10.ForeColor = System.Drawing.Color.Brown
        Me.LabTitle10.Image = CType(resources.GetObject("LabTitle10.Image"), System.Drawing.Image)
        Me.LabTitle10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabTitle10.Location = New System.Drawing.Point(8, 5)
        Me.LabTitle10.Name = "LabTitle10"
        Me.LabTitle10.Size = New System.Drawing.Size(192, 16)
        Me.LabTitle10.TabIndex = 0
        Me.LabTitle10.Text = "       File Name Format"
        Me.LabTitle10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_FileName
        '
        Me.Panel_FileName.Controls.Add(Me.Btn_Reset)
        Me.Panel_FileName.Controls.Add(Me.Btn_Undo)
        Me.Panel_FileName.Controls.Add(Me.Label1)
        Me.Panel_FileName.Controls.Add(Me.LabDefaultFN)
        Me.Panel_FileName.Controls.Add(Me.Btn_FileName)
        Me.Panel_FileName.Controls.Add(Me.name_format)
        Me.Panel_FileName.Controls.Add(Me.LabFileName)
        Me.Panel_FileName.Controls.Add(Me.LabTitle10)
        Me.Panel_FileName.ImeMode = System.Windows.Forms.ImeMode.On
        Me.Panel_FileName.Location = New System.Drawing.Point(216, 280)
        Me.Panel_FileName.Name = "Panel_FileName"
        Me.Panel_FileName.Size = New System.Drawing.Size(289, 273)
        Me.Panel_FileName.TabIndex = 108
        '
        'FrmSylaTroINI
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(514, 600)
        Me.Controls.Add(Me.Panel_Provider)
        Me.Controls.Add(Me.Panel_Transponder)
        Me.Controls.Add(Me.Panel_PID)
        Me.Controls.Add(Me.GroupInfo)
        Me.Controls.Add(Me.Panel_FileName)
        Me.Controls.Add(Me.Panel_Disk)
        Me.Controls.Add(Me.Panel_Tuner)
        Me.Controls.Add(Me.Panel_Colors)
        Me.Controls.Add(Me.Panel_Appearance)
        Me.Controls.Add(Me.Panel_TimeOut)
        Me.Controls.Add(Me.Panel_Main)
        Me.Controls.Add(Me.Btn_Close)
        Me.Controls.Add(Me.Btn_OK)
        Me.Controls.Add(Me.Btn_Apply)
        Me.Controls.Add(Me.Panel_TV)
        Me.Controls.Add(Me.PanelTop)
        Me.Controls.Add(Me.GroupTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.ImeMode = System.Windows.Forms.ImeMode.On
        Me.MaximizeBox = False
        Me.Name = "FrmSylaTroINI"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editor SylaTro"
        Me.PanelTop.ResumeLayout(False)
        Me.Panel_TV.ResumeLayout(False)
        Me.Panel_Main.ResumeLayout(False)
        Me.GroupInfo.ResumeLayout(False)
        Me.Panel_TimeOut.ResumeLayout(False)
        Me.Panel_Appearance.ResumeLayout(False)
        CType(Me.font_size, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Colors.ResumeLayout(False)
        Me.PanelBody.ResumeLayout(False)
        Me.Panel_Tuner.ResumeLayout(False)
        Me.Panel_Provider.ResumeLayout(False)
        Me.Panel_Transponder.ResumeLayout(False)
        Me.Panel_PID.ResumeLayout(False)
        Me.Panel_Disk.ResumeLayout(False)
        Me.Panel_FileName.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
