Imports System.IO
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Partial Public Class FrmRegex
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmRegex))
        Me.Btn_Cancel = New System.Windows.Forms.Button
        Me.ColorDlg = New System.Windows.Forms.ColorDialog
        Me.Btn_Add = New System.Windows.Forms.Button
        Me.Btn_Edit = New System.Windows.Forms.Button
        Me.Btn_Del = New System.Windows.Forms.Button
        Me.BtnYes = New System.Windows.Forms.Button
        Me.BtnNo = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_Apply = New System.Windows.Forms.Button
        Me.Btn_Ok = New System.Windows.Forms.Button
        Me.Check_Block = New System.Windows.Forms.CheckBox
        Me.Splitter = New System.Windows.Forms.PictureBox
        Me.Check_GAll = New System.Windows.Forms.CheckBox
        Me.Text_GExt = New System.Windows.Forms.TextBox
        Me.Text_Ext = New System.Windows.Forms.TextBox
        Me.Text_Content = New System.Windows.Forms.TextBox
        Me.Text_Color = New System.Windows.Forms.TextBox
        Me.Text_File = New System.Windows.Forms.TextBox
        Me.Btn_addT = New System.Windows.Forms.Button
        Me.Pic_Color = New System.Windows.Forms.Label
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuMimeType = New System.Windows.Forms.MenuItem
        Me.MenuDoc = New System.Windows.Forms.MenuItem
        Me.M_Doc_1 = New System.Windows.Forms.MenuItem
        Me.M_Doc_9 = New System.Windows.Forms.MenuItem
        Me.M_Doc_2 = New System.Windows.Forms.MenuItem
        Me.M_Doc_3 = New System.Windows.Forms.MenuItem
        Me.M_Doc_4 = New System.Windows.Forms.MenuItem
        Me.M_Doc_5 = New System.Windows.Forms.MenuItem
        Me.M_Doc_6 = New System.Windows.Forms.MenuItem
        Me.M_Doc_7 = New System.Windows.Forms.MenuItem
        Me.M_Doc_8 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuText = New System.Windows.Forms.MenuItem
        Me.M_Txt_1 = New System.Windows.Forms.MenuItem
        Me.M_Txt_2 = New System.Windows.Forms.MenuItem
        Me.M_Txt_3 = New System.Windows.Forms.MenuItem
        Me.M_Txt_4 = New System.Windows.Forms.MenuItem
        Me.M_Txt_5 = New System.Windows.Forms.MenuItem
        Me.M_Txt_6 = New System.Windows.Forms.MenuItem
        Me.M_Txt_7 = New System.Windows.Forms.MenuItem
        Me.M_Txt_8 = New System.Windows.Forms.MenuItem
        Me.M_Txt_9 = New System.Windows.Forms.MenuItem
        Me.M_Txt_10 = New System.Windows.Forms.MenuItem
        Me.MenuItem31 = New System.Windows.Forms.MenuItem
        Me.MenuImege = New System.Windows.Forms.MenuItem
        Me.M_Pic_1 = New System.Windows.Forms.MenuItem
        Me.M_Pic_2 = New System.Windows.Forms.MenuItem
        Me.M_Pic_3 = New System.Windows.Forms.MenuItem
        Me.M_Pic_4 = New System.Windows.Forms.MenuItem
        Me.M_Pic_5 = New System.Windows.Forms.MenuItem
        Me.M_Pic_6 = New System.Windows.Forms.MenuItem
        Me.M_Pic_7 = New System.Windows.Forms.MenuItem
        Me.M_Pic_8 = New System.Windows.Forms.MenuItem
        Me.M_Pic_9 = New System.Windows.Forms.MenuItem
        Me.M_Pic_10 = New System.Windows.Forms.MenuItem
        Me.M_Pic_11 = New System.Windows.Forms.MenuItem
        Me.M_Pic_12 = New System.Windows.Forms.MenuItem
        Me.M_Pic_13 = New System.Windows.Forms.MenuItem
        Me.M_Pic_14 = New System.Windows.Forms.MenuItem
        Me.M_Pic_15 = New System.Windows.Forms.MenuItem
        Me.M_Pic_16 = New System.Windows.Forms.MenuItem
        Me.MenuItem32 = New System.Windows.Forms.MenuItem
        Me.MenuVideo = New System.Windows.Forms.MenuItem
        Me.M_Vid_1 = New System.Windows.Forms.MenuItem
        Me.M_Vid_2 = New System.Windows.Forms.MenuItem
        Me.M_Vid_3 = New System.Windows.Forms.MenuItem
        Me.M_Vid_4 = New System.Windows.Forms.MenuItem
        Me.M_Vid_5 = New System.Windows.Forms.MenuItem
        Me.M_Vid_6 = New System.Windows.Forms.MenuItem
        Me.M_Vid_9 = New System.Windows.Forms.MenuItem
        Me.M_Vid_7 = New System.Windows.Forms.MenuItem
        Me.M_Vid_8 = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuAudio = New System.Windows.Forms.MenuItem
        Me.M_Aud_1 = New System.Windows.Forms.MenuItem
        Me.M_Aud_2 = New System.Windows.Forms.MenuItem
        Me.M_Aud_3 = New System.Windows.Forms.MenuItem
        Me.M_Aud_4 = New System.Windows.Forms.MenuItem
        Me.M_Aud_5 = New System.Windows.Forms.MenuItem
        Me.M_Aud_6 = New System.Windows.Forms.MenuItem
        Me.M_Aud_7 = New System.Windows.Forms.MenuItem
        Me.M_Aud_8 = New System.Windows.Forms.MenuItem
        Me.M_Aud_9 = New System.Windows.Forms.MenuItem
        Me.M_Aud_10 = New System.Windows.Forms.MenuItem
        Me.M_Aud_11 = New System.Windows.Forms.MenuItem
        Me.M_Aud_12 = New System.Windows.Forms.MenuItem
        Me.M_Aud_13 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuArchive = New System.Windows.Forms.MenuItem
        Me.M_Arc_1 = New System.Windows.Forms.MenuItem
        Me.M_Arc_2 = New System.Windows.Forms.MenuItem
        Me.M_Arc_3 = New System.Windows.Forms.MenuItem
        Me.M_Arc_4 = New System.Windows.Forms.MenuItem
        Me.M_Arc_5 = New System.Windows.Forms.MenuItem
        Me.M_Arc_6 = New System.Windows.Forms.MenuItem
        Me.M_Arc_7 = New System.Windows.Forms.MenuItem
        Me.M_Arc_8 = New System.Windows.Forms.MenuItem
        Me.M_Arc_9 = New System.Windows.Forms.MenuItem
        Me.M_Arc_10 = New System.Windows.Forms.MenuItem
        Me.M_Arc_11 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuExe = New System.Windows.Forms.MenuItem
        Me.M_Exe_1 = New System.Windows.Forms.MenuItem
        Me.M_Exe_2 = New System.Windows.Forms.MenuItem
        Me.M_Exe_3 = New System.Windows.Forms.MenuItem
        Me.Menu_Spr_1 = New System.Windows.Forms.MenuItem
        Me.MenuBegin = New System.Windows.Forms.MenuItem
        Me.MenuBDoc = New System.Windows.Forms.MenuItem
        Me.MB_Doc_1 = New System.Windows.Forms.MenuItem
        Me.MB_Doc_2 = New System.Windows.Forms.MenuItem
        Me.MB_Doc_3 = New System.Windows.Forms.MenuItem
        Me.MB_Doc_4 = New System.Windows.Forms.MenuItem
        Me.MB_Doc_5 = New System.Windows.Forms.MenuItem
        Me.MB_Doc_6 = New System.Windows.Forms.MenuItem
        Me.MB_Doc_7 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuBImage = New System.Windows.Forms.MenuItem
        Me.MB_Pic_1 = New System.Windows.Forms.MenuItem
        Me.MB_Pic_2 = New System.Windows.Forms.MenuItem
        Me.MB_Pic_3 = New System.Windows.Forms.MenuItem
        Me.MB_Pic_4 = New System.Windows.Forms.MenuItem
        Me.MB_Pic_5 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuBVideo = New System.Windows.Forms.MenuItem
        Me.MB_Vid_1 = New System.Windows.Forms.MenuItem
        Me.MB_Vid_2 = New System.Windows.Forms.MenuItem
        Me.MB_Vid_3 = New System.Windows.Forms.MenuItem
        Me.MB_Vid_4 = New System.Windows.Forms.MenuItem
        Me.MB_Vid_5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuBAudio = New System.Windows.Forms.MenuItem
        Me.MB_Aud_1 = New System.Windows.Forms.MenuItem
        Me.MB_Aud_2 = New System.Windows.Forms.MenuItem
        Me.MB_Aud_3 = New System.Windows.Forms.MenuItem
        Me.MB_Aud_4 = New System.Windows.Forms.MenuItem
        Me.MB_Aud_5 = New System.Windows.Forms.MenuItem
        Me.MB_Aud_6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuBArchive = New System.Windows.Forms.MenuItem
        Me.MB_Arc_1 = New System.Windows.Forms.MenuItem
        Me.MB_Arc_2 = New System.Windows.Forms.MenuItem
        Me.MB_Arc_3 = New System.Windows.Forms.MenuItem
        Me.MB_Arc_4 = New System.Windows.Forms.MenuItem
        Me.MB_Arc_5 = New System.Windows.Forms.MenuItem
        Me.MB_Arc_6 = New System.Windows.Forms.MenuItem
        Me.MB_Arc_7 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuBCD = New System.Windows.Forms.MenuItem
        Me.MB_CD_1 = New System.Windows.Forms.MenuItem
        Me.MB_CD_2 = New System.Windows.Forms.MenuItem
        Me.MB_CD_3 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.M_B_EXE = New System.Windows.Forms.MenuItem
        Me.MB_Exe_1 = New System.Windows.Forms.MenuItem
        Me.MB_Exe_2 = New System.Windows.Forms.MenuItem
        Me.Menu_Spr_2 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_1 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_2 = New System.Windows.Forms.MenuItem
        Me.Menu_Spr3 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_3 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_4 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_5 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_6 = New System.Windows.Forms.MenuItem
        Me.Menu_Spr4 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_7 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_8 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_9 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_10 = New System.Windows.Forms.MenuItem
        Me.Menu_Spr5 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_11 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_12 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_13 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_14 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_15 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_16 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_17 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_18 = New System.Windows.Forms.MenuItem
        Me.Menu_Regex_19 = New System.Windows.Forms.MenuItem
        Me.Menu_Spr6 = New System.Windows.Forms.MenuItem
        Me.Menu_Help_Regular = New System.Windows.Forms.MenuItem
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextRegex = New System.Windows.Forms.TextBox
        Me.OpenDlg = New System.Windows.Forms.OpenFileDialog
        Me.Lab_Counter = New System.Windows.Forms.Label
        Me.Panel_Contents = New System.Windows.Forms.Panel
        Me.Panel_Edit = New System.Windows.Forms.Panel
        Me.Radio_M = New System.Windows.Forms.RadioButton
        Me.Radio_B = New System.Windows.Forms.RadioButton
        Me.Lab_Ext = New System.Windows.Forms.Label
        Me.Lab_Conten = New System.Windows.Forms.Label
        Me.Lab_Type = New System.Windows.Forms.Label
        Me.Lab_Color = New System.Windows.Forms.Label
        Me.Line_1 = New System.Windows.Forms.GroupBox
        Me.Panel_Splitter = New System.Windows.Forms.Panel
        Me.Panel_List = New System.Windows.Forms.Panel
        Me.List_Regex = New System.Windows.Forms.ListBox
        Me.Line_List = New System.Windows.Forms.GroupBox
        Me.List_header = New System.Windows.Forms.Label
        Me.Panel_Top = New System.Windows.Forms.Panel
        Me.Lab_Top = New System.Windows.Forms.Label
        Me.Pic_Top = New System.Windows.Forms.PictureBox
        Me.Line_Top = New System.Windows.Forms.GroupBox
        Me.Panel_Contents.SuspendLayout()
        Me.Panel_Edit.SuspendLayout()
        Me.Panel_Splitter.SuspendLayout()
        Me.Panel_List.SuspendLayout()
        Me.Panel_Top.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Cancel.Location = New System.Drawing.Point(286, 374)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.TabIndex = 17
        Me.Btn_Cancel.Text = "&Cancel"
        Me.ToolTip1.SetToolTip(Me.Btn_Cancel, "Cancel")
        '
        'ColorDlg
        '
        Me.ColorDlg.Color = System.Drawing.SystemColors.Control
        '
        'Btn_Add
        '
        Me.Btn_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Add.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Btn_Add.Image = CType(resources.GetObject("Btn_Add.Image"), System.Drawing.Image)
        Me.Btn_Add.Location = New System.Drawing.Point(0, 128)
        Me.Btn_Add.Name = "Btn_Add"
        Me.Btn_Add.Size = New System.Drawing.Size(50, 23)
        Me.Btn_Add.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.Btn_Add, "Add New")
        '
        'Btn_Edit
        '
        Me.Btn_Edit.Enabled = False
        Me.Btn_Edit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Edit.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Btn_Edit.Image = CType(resources.GetObject("Btn_Edit.Image"), System.Drawing.Image)
        Me.Btn_Edit.Location = New System.Drawing.Point(56, 128)
        Me.Btn_Edit.Name = "Btn_Edit"
        Me.Btn_Edit.Size = New System.Drawing.Size(50, 23)
        Me.Btn_Edit.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.Btn_Edit, "Edit")
        '
        'Btn_Del
        '
        Me.Btn_Del.Enabled = False
        Me.Btn_Del.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Del.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Btn_Del.Image = CType(resources.GetObject("Btn_Del.Image"), System.Drawing.Image)
        Me.Btn_Del.Location = New System.Drawing.Point(112, 128)
        Me.Btn_Del.Name = "Btn_Del"
        Me.Btn_Del.Size = New System.Drawing.Size(50, 23)
        Me.Btn_Del.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.Btn_Del, "Delete")
        '
        'BtnYes
        '
        Me.BtnYes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnYes.Enabled = False
        Me.BtnYes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnYes.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.BtnYes.Image = CType(resources.GetObject("BtnYes.Image"), System.Drawing.Image)
        Me.BtnYes.Location = New System.Drawing.Point(376, 128)
        Me.BtnYes.Name = "BtnYes"
        Me.BtnYes.Size = New System.Drawing.Size(50, 23)
        Me.BtnYes.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.BtnYes, "Yes")
        '
        'BtnNo
        '
        Me.BtnNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnNo.Enabled = False
        Me.BtnNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNo.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.BtnNo.Image = CType(resources.GetObject("BtnNo.Image"), System.Drawing.Image)
        Me.BtnNo.Location = New System.Drawing.Point(320, 128)
        Me.BtnNo.Name = "BtnNo"
        Me.BtnNo.Size = New System.Drawing.Size(50, 23)
        Me.BtnNo.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.BtnNo, "No")
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 1
        Me.ToolTip1.ReshowDelay = 0
        Me.ToolTip1.ShowAlways = True
        '
        'Btn_Apply
        '
        Me.Btn_Apply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Apply.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Apply.Location = New System.Drawing.Point(366, 374)
        Me.Btn_Apply.Name = "Btn_Apply"
        Me.Btn_Apply.TabIndex = 18
        Me.Btn_Apply.Text = "A&pply"
        Me.ToolTip1.SetToolTip(Me.Btn_Apply, "Apply")
        '
        'Btn_Ok
        '
        Me.Btn_Ok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Ok.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Ok.Location = New System.Drawing.Point(206, 374)
        Me.Btn_Ok.Name = "Btn_Ok"
        Me.Btn_Ok.TabIndex = 16
        Me.Btn_Ok.Text = "&Ok"
        Me.ToolTip1.SetToolTip(Me.Btn_Ok, "Ok")
        '
        'Check_Block
        '
        Me.Check_Block.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Check_Block.Enabled = False
        Me.Check_Block.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Check_Block.Location = New System.Drawing.Point(360, 80)
        Me.Check_Block.Name = "Check_Block"
        Me.Check_Block.Size = New System.Drawing.Size(72, 24)
        Me.Check_Block.TabIndex = 37
        Me.Check_Block.Text = "Block"
        Me.ToolTip1.SetToolTip(Me.Check_Block, "Block This File")
        '
        'Splitter
        '
        Me.Splitter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Splitter.BackColor = System.Drawing.Color.Transparent
        Me.Splitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Splitter.Image = CType(resources.GetObject("Splitter.Image"), System.Drawing.Image)
        Me.Splitter.Location = New System.Drawing.Point(165, 3)
        Me.Splitter.Name = "Splitter"
        Me.Splitter.Size = New System.Drawing.Size(99, 6)
        Me.Splitter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Splitter.TabIndex = 154
        Me.Splitter.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Splitter, "Show &&& Hidden keys Edit")
        '
        'Check_GAll
        '
        Me.Check_GAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Check_GAll.BackColor = System.Drawing.SystemColors.Control
        Me.Check_GAll.Enabled = False
        Me.Check_GAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Check_GAll.Location = New System.Drawing.Point(272, 80)
        Me.Check_GAll.Name = "Check_GAll"
        Me.Check_GAll.Size = New System.Drawing.Size(72, 24)
        Me.Check_GAll.TabIndex = 184
        Me.Check_GAll.Text = "Group ALL"
        Me.Check_GAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Check_GAll, "Make Group ALL")
        '
        'Text_GExt
        '
        Me.Text_GExt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_GExt.BackColor = System.Drawing.SystemColors.Window
        Me.Text_GExt.Enabled = False
        Me.Text_GExt.Location = New System.Drawing.Point(152, 80)
        Me.Text_GExt.Name = "Text_GExt"
        Me.Text_GExt.Size = New System.Drawing.Size(112, 20)
        Me.Text_GExt.TabIndex = 183
        Me.Text_GExt.Text = ""
        Me.ToolTip1.SetToolTip(Me.Text_GExt, "Group File")
        '
        'Text_Ext
        '
        Me.Text_Ext.BackColor = System.Drawing.SystemColors.Window
        Me.Text_Ext.Enabled = False
        Me.Text_Ext.Location = New System.Drawing.Point(88, 80)
        Me.Text_Ext.Name = "Text_Ext"
        Me.Text_Ext.Size = New System.Drawing.Size(60, 20)
        Me.Text_Ext.TabIndex = 182
        Me.Text_Ext.Text = ""
        Me.ToolTip1.SetToolTip(Me.Text_Ext, "File Extension")
        '
        'Text_Content
        '
        Me.Text_Content.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_Content.BackColor = System.Drawing.SystemColors.Window
        Me.Text_Content.Enabled = False
        Me.Text_Content.Location = New System.Drawing.Point(88, 56)
        Me.Text_Content.Name = "Text_Content"
        Me.Text_Content.Size = New System.Drawing.Size(312, 20)
        Me.Text_Content.TabIndex = 180
        Me.Text_Content.Text = ""
        Me.ToolTip1.SetToolTip(Me.Text_Content, "File Content")
        '
        'Text_Color
        '
        Me.Text_Color.BackColor = System.Drawing.SystemColors.Window
        Me.Text_Color.Enabled = False
        Me.Text_Color.Location = New System.Drawing.Point(88, 8)
        Me.Text_Color.MaxLength = 6
        Me.Text_Color.Name = "Text_Color"
        Me.Text_Color.Size = New System.Drawing.Size(56, 20)
        Me.Text_Color.TabIndex = 175
        Me.Text_Color.Text = ""
        Me.Text_Color.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Text_Color, "File Progress Color")
        '
        'Text_File
        '
        Me.Text_File.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_File.BackColor = System.Drawing.SystemColors.Window
        Me.Text_File.Location = New System.Drawing.Point(0, 168)
        Me.Text_File.Name = "Text_File"
        Me.Text_File.ReadOnly = True
        Me.Text_File.Size = New System.Drawing.Size(408, 20)
        Me.Text_File.TabIndex = 186
        Me.Text_File.Text = ""
        Me.ToolTip1.SetToolTip(Me.Text_File, "Full File Line")
        '
        'Btn_addT
        '
        Me.Btn_addT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_addT.Enabled = False
        Me.Btn_addT.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_addT.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Btn_addT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_addT.Location = New System.Drawing.Point(408, 56)
        Me.Btn_addT.Name = "Btn_addT"
        Me.Btn_addT.Size = New System.Drawing.Size(21, 21)
        Me.Btn_addT.TabIndex = 181
        Me.Btn_addT.Text = "&+"
        Me.ToolTip1.SetToolTip(Me.Btn_addT, "Add Content")
        '
        'Pic_Color
        '
        Me.Pic_Color.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pic_Color.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pic_Color.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pic_Color.Enabled = False
        Me.Pic_Color.Location = New System.Drawing.Point(152, 8)
        Me.Pic_Color.Name = "Pic_Color"
        Me.Pic_Color.Size = New System.Drawing.Size(280, 19)
        Me.Pic_Color.TabIndex = 176
        Me.ToolTip1.SetToolTip(Me.Pic_Color, "Change Color")
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuMimeType, Me.Menu_Spr_1, Me.MenuBegin, Me.Menu_Spr_2, Me.Menu_Regex})
        '
        'MenuMimeType
        '
        Me.MenuMimeType.Enabled = False
        Me.MenuMimeType.Index = 0
        Me.MenuMimeType.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuDoc, Me.MenuItem10, Me.MenuText, Me.MenuItem31, Me.MenuImege, Me.MenuItem32, Me.MenuVideo, Me.MenuItem1, Me.MenuAudio, Me.MenuItem12, Me.MenuArchive, Me.MenuItem4, Me.MenuExe})
        Me.MenuMimeType.Text = "MimeType "
        '
        'MenuDoc
        '
        Me.MenuDoc.Index = 0
        Me.MenuDoc.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.M_Doc_1, Me.M_Doc_9, Me.M_Doc_2, Me.M_Doc_3, Me.M_Doc_4, Me.M_Doc_5, Me.M_Doc_6, Me.M_Doc_7, Me.M_Doc_8})
        Me.MenuDoc.Text = "Documents"
        '
        'M_Doc_1
        '
        Me.M_Doc_1.Index = 0
        Me.M_Doc_1.Text = "1"
        '
        'M_Doc_9
        '
        Me.M_Doc_9.Index = 1
        Me.M_Doc_9.Text = "9"
        '
        'M_Doc_2
        '
        Me.M_Doc_2.Index = 2
        Me.M_Doc_2.Text = "2"
        '
        'M_Doc_3
        '
        Me.M_Doc_3.Index = 3
        Me.M_Doc_3.Text = "3"
        '
        'M_Doc_4
        '
        Me.M_Doc_4.Index = 4
        Me.M_Doc_4.Text = "4"
        '
        'M_Doc_5
        '
        Me.M_Doc_5.Index = 5
        Me.M_Doc_5.Text = "5"
        '
        'M_Doc_6
        '
        Me.M_Doc_6.Index = 6
        Me.M_Doc_6.Text = "6"
        '
        'M_Doc_7
        '
        Me.M_Doc_7.Index = 7
        Me.M_Doc_7.Text = "7"
        '
        'M_Doc_8
        '
        Me.M_Doc_8.Index = 8
        Me.M_Doc_8.Text = "8"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 1
        Me.MenuItem10.Text = "-"
        '
        'MenuText
        '
        Me.MenuText.Index = 2
        Me.MenuText.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.M_Txt_1, Me.M_Txt_2, Me.M_Txt_3, Me.M_Txt_4, Me.M_Txt_5, Me.M_Txt_6, Me.M_Txt_7, Me.M_Txt_8, Me.M_Txt_9, Me.M_Txt_10})
        Me.MenuText.Text = "Text"
        '
        'M_Txt_1
        '
        Me.M_Txt_1.Index = 0
        Me.M_Txt_1.Text = "1"
        '
        'M_Txt_2
        '
        Me.M_Txt_2.Index = 1
        Me.M_Txt_2.Text = "2"
        '
        'M_Txt_3
        '
        Me.M_Txt_3.Index = 2
        Me.M_Txt_3.Text = "3"
        '
        'M_Txt_4
        '
        Me.M_Txt_4.Index = 3
        Me.M_Txt_4.Text = "4"
        '
        'M_Txt_5
        '
        Me.M_Txt_5.Index = 4
        Me.M_Txt_5.Text = "5"
        '
        'M_Txt_6
        '
        Me.M_Txt_6.Index = 5
        Me.M_Txt_6.Text = "6"
        '
        'M_Txt_7
        '
        Me.M_Txt_7.Index = 6
        Me.M_Txt_7.Text = "7"
        '
        'M_Txt_8
        '
        Me.M_Txt_8.Index = 7
        Me.M_Txt_8.Text = "8"
        '
        'M_Txt_9
        '
        Me.M_Txt_9.Index = 8
        Me.M_Txt_9.Text = "9"
        '
        'M_Txt_10
        '
        Me.M_Txt_10.Index = 9
        Me.M_Txt_10.Text = "10"
        '
        'MenuItem31
        '
        Me.MenuItem31.Index = 3
        Me.MenuItem31.Text = "-"
        '
        'MenuImege
        '
        Me.MenuImege.Index = 4
        Me.MenuImege.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.M_Pic_1, Me.M_Pic_2, Me.M_Pic_3, Me.M_Pic_4, Me.M_Pic_5, Me.M_Pic_6, Me.M_Pic_7, Me.M_Pic_8, Me.M_Pic_9, Me.M_Pic_10, Me.M_Pic_11, Me.M_Pic_12, Me.M_Pic_13, Me.M_Pic_14, Me.M_Pic_15, Me.M_Pic_16})
        Me.MenuImege.Text = "Pictures"
        '
        'M_Pic_1
        '
        Me.M_Pic_1.Index = 0
        Me.M_Pic_1.Text = "1"
        '
        'M_Pic_2
        '
        Me.M_Pic_2.Index = 1
        Me.M_Pic_2.Text = "2"
        '
        'M_Pic_3
        '
        Me.M_Pic_3.Index = 2
        Me.M_Pic_3.Text = "3"
        '
        'M_Pic_4
        '
        Me.M_Pic_4.Index = 3
        Me.M_Pic_4.Text = "4"
        '
        'M_Pic_5
        '
        Me.M_Pic_5.Index = 4
        Me.M_Pic_5.Text = "5"
        '
        'M_Pic_6
        '
        Me.M_Pic_6.Index = 5
        Me.M_Pic_6.Text = "6"
        '
        'M_Pic_7
        '
        Me.M_Pic_7.Index = 6
        Me.M_Pic_7.Text = "7"
        '
        'M_Pic_8
        '
        Me.M_Pic_8.Index = 7
        Me.M_Pic_8.Text = "8"
        '
        'M_Pic_9
        '
        Me.M_Pic_9.Index = 8
        Me.M_Pic_9.Text = "9"
        '
        'M_Pic_10
        '
        Me.M_Pic_10.Index = 9
        Me.M_Pic_10.Text = "10"
        '
        'M_Pic_11
        '
        Me.M_Pic_11.Index = 10
        Me.M_Pic_11.Text = "11"
        '
        'M_Pic_12
        '
        Me.M_Pic_12.Index = 11
        Me.M_Pic_12.Text = "12"
        '
        'M_Pic_13
        '
        Me.M_Pic_13.Index = 12
        Me.M_Pic_13.Text = "13"
        '
        'M_Pic_14
        '
        Me.M_Pic_14.Index = 13
        Me.M_Pic_14.Text = "14"
        '
        'M_Pic_15
        '
        Me.M_Pic_15.Index = 14
        Me.M_Pic_15.Text = "15"
        '
        'M_Pic_16
        '
        Me.M_Pic_16.Index = 15
        Me.M_Pic_16.Text = "16"
        '
        'MenuItem32
        '
        Me.MenuItem32.Index = 5
        Me.MenuItem32.Text = "-"
        '
        'MenuVideo
        '
        Me.MenuVideo.Index = 6
        Me.MenuVideo.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.M_Vid_1, Me.M_Vid_2, Me.M_Vid_3, Me.M_Vid_4, Me.M_Vid_5, Me.M_Vid_6, Me.M_Vid_9, Me.M_Vid_7, Me.M_Vid_8})
        Me.MenuVideo.Text = "Video"
        '
        'M_Vid_1
        '
        Me.M_Vid_1.Index = 0
        Me.M_Vid_1.Text = "1"
        '
        'M_Vid_2
        '
        Me.M_Vid_2.Index = 1
        Me.M_Vid_2.Text = "2"
        '
        'M_Vid_3
        '
        Me.M_Vid_3.Index = 2
        Me.M_Vid_3.Text = "3"
        '
        'M_Vid_4
        '
        Me.M_Vid_4.Index = 3
        Me.M_Vid_4.Text = "4"
        '
        'M_Vid_5
        '
        Me.M_Vid_5.Index = 4
        Me.M_Vid_5.Text = "5"
        '
        'M_Vid_6
        '
        Me.M_Vid_6.Index = 5
        Me.M_Vid_6.Text = "6"
        '
        'M_Vid_9
        '
        Me.M_Vid_9.Index = 6
        Me.M_Vid_9.Text = "9"
        '
        'M_Vid_7
        '
        Me.M_Vid_7.Index = 7
        Me.M_Vid_7.Text = "7"
        '
        'M_Vid_8
        '
        Me.M_Vid_8.Index = 8
        Me.M_Vid_8.Text = "8"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 7
        Me.MenuItem1.Text = "-"
        '
        'MenuAudio
        '
        Me.MenuAudio.Index = 8
        Me.MenuAudio.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.M_Aud_1, Me.M_Aud_2, Me.M_Aud_3, Me.M_Aud_4, Me.M_Aud_5, Me.M_Aud_6, Me.M_Aud_7, Me.M_Aud_8, Me.M_Aud_9, Me.M_Aud_10, Me.M_Aud_11, Me.M_Aud_12, Me.M_Aud_13})
        Me.MenuAudio.Text = "Audio"
        '
        'M_Aud_1
        '
        Me.M_Aud_1.Index = 0
        Me.M_Aud_1.Text = "1"
        '
        'M_Aud_2
        '
        Me.M_Aud_2.Index = 1
        Me.M_Aud_2.Text = "2"
        '
        'M_Aud_3
        '
        Me.M_Aud_3.Index = 2
        Me.M_Aud_3.Text = "3"
        '
        'M_Aud_4
        '
        Me.M_Aud_4.Index = 3
        Me.M_Aud_4.Text = "4"
        '
        'M_Aud_5
        '
        Me.M_Aud_5.Index = 4
        Me.M_Aud_5.Text = "5"
        '
        'M_Aud_6
        '
        Me.M_Aud_6.Index = 5
        Me.M_Aud_6.Text = "6"
        '
        'M_Aud_7
        '
        Me.M_Aud_7.Index = 6
        Me.M_Aud_7.Text = "7"
        '
        'M_Aud_8
        '
        Me.M_Aud_8.Index = 7
        Me.M_Aud_8.Text = "8"
        '
        'M_Aud_9
        '
        Me.M_Aud_9.Index = 8
        Me.M_Aud_9.Text = "9"
        '
        'M_Aud_10
        '
        Me.M_Aud_10.Index = 9
        Me.M_Aud_10.Text = "10"
        '
        'M_Aud_11
        '
        Me.M_Aud_11.Index = 10
        Me.M_Aud_11.Text = "11"
        '
        'M_Aud_12
        '
        Me.M_Aud_12.Index = 11
        Me.M_Aud_12.Text = "12"
        '
        'M_Aud_13
        '
        Me.M_Aud_13.Index = 12
        Me.M_Aud_13.Text = "13"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 9
        Me.MenuItem12.Text = "-"
        '
        'MenuArchive
        '
        Me.MenuArchive.Index = 10
        Me.MenuArchive.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.M_Arc_1, Me.M_Arc_2, Me.M_Arc_3, Me.M_Arc_4, Me.M_Arc_5, Me.M_Arc_6, Me.M_Arc_7, Me.M_Arc_8, Me.M_Arc_9, Me.M_Arc_10, Me.M_Arc_11})
        Me.MenuArchive.Text = "Archive"
        '
        'M_Arc_1
        '
        Me.M_Arc_1.Index = 0
        Me.M_Arc_1.Text = "1"
        '
        'M_Arc_2
        '
        Me.M_Arc_2.Index = 1
        Me.M_Arc_2.Text = "2"
        '
        'M_Arc_3
        '
        Me.M_Arc_3.Index = 2
        Me.M_Arc_3.Text = "3"
        '
        'M_Arc_4
        '
        Me.M_Arc_4.Index = 3
        Me.M_Arc_4.Text = "4"
        '
        'M_Arc_5
        '
        Me.M_Arc_5.Index = 4
        Me.M_Arc_5.Text = "5"
        '
        'M_Arc_6
        '
        Me.M_Arc_6.Index = 5
        Me.M_Arc_6.Text = "6"
        '
        'M_Arc_7
        '
        Me.M_Arc_7.Index = 6
        Me.M_Arc_7.Text = "7"
        '
        'M_Arc_8
        '
        Me.M_Arc_8.Index = 7
        Me.M_Arc_8.Text = "8"
        '
        'M_Arc_9
        '
        Me.M_Arc_9.Index = 8
        Me.M_Arc_9.Text = "9"
        '
        'M_Arc_10
        '
        Me.M_Arc_10.Index = 9
        Me.M_Arc_10.Text = "10"
        '
        'M_Arc_11
        '
        Me.M_Arc_11.Index = 10
        Me.M_Arc_11.Text = "11"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 11
        Me.MenuItem4.Text = "-"
        '
        'MenuExe
        '
        Me.MenuExe.Index = 12
        Me.MenuExe.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.M_Exe_1, Me.M_Exe_2, Me.M_Exe_3})
        Me.MenuExe.Text = "EXE"
        '
        'M_Exe_1
        '
        Me.M_Exe_1.Index = 0
        Me.M_Exe_1.Text = "1"
        '
        'M_Exe_2
        '
        Me.M_Exe_2.Index = 1
        Me.M_Exe_2.Text = "2"
        '
        'M_Exe_3
        '
        Me.M_Exe_3.Index = 2
        Me.M_Exe_3.Text = "3"
        '
        'Menu_Spr_1
        '
        Me.Menu_Spr_1.Index = 1
        Me.Menu_Spr_1.Text = "-"
        '
        'MenuBegin
        '
        Me.MenuBegin.Enabled = False
        Me.MenuBegin.Index = 2
        Me.MenuBegin.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuBDoc, Me.MenuItem2, Me.MenuBImage, Me.MenuItem5, Me.MenuBVideo, Me.MenuItem6, Me.MenuBAudio, Me.MenuItem7, Me.MenuBArchive, Me.MenuItem9, Me.MenuBCD, Me.MenuItem8, Me.M_B_EXE})
        Me.MenuBegin.Text = "Content Begin"
        '
        'MenuBDoc
        '
        Me.MenuBDoc.Index = 0
        Me.MenuBDoc.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MB_Doc_1, Me.MB_Doc_2, Me.MB_Doc_3, Me.MB_Doc_4, Me.MB_Doc_5, Me.MB_Doc_6, Me.MB_Doc_7})
        Me.MenuBDoc.Text = "Documents"
        '
        'MB_Doc_1
        '
        Me.MB_Doc_1.Index = 0
        Me.MB_Doc_1.Text = "1"
        '
        'MB_Doc_2
        '
        Me.MB_Doc_2.Index = 1
        Me.MB_Doc_2.Text = "2"
        '
        'MB_Doc_3
        '
        Me.MB_Doc_3.Index = 2
        Me.MB_Doc_3.Text = "3"
        '
        'MB_Doc_4
        '
        Me.MB_Doc_4.Index = 3
        Me.MB_Doc_4.Text = "4"
        '
        'MB_Doc_5
        '
        Me.MB_Doc_5.Index = 4
        Me.MB_Doc_5.Text = "5"
        '
        'MB_Doc_6
        '
        Me.MB_Doc_6.Index = 5
        Me.MB_Doc_6.Text = "6"
        '
        'MB_Doc_7
        '
        Me.MB_Doc_7.Index = 6
        Me.MB_Doc_7.Text = "7"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "-"
        '
        'MenuBImage
        '
        Me.MenuBImage.Index = 2
        Me.MenuBImage.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MB_Pic_1, Me.MB_Pic_2, Me.MB_Pic_3, Me.MB_Pic_4, Me.MB_Pic_5})
        Me.MenuBImage.Text = "Pictures"
        '
        'MB_Pic_1
        '
        Me.MB_Pic_1.Index = 0
        Me.MB_Pic_1.Text = "1"
        '
        'MB_Pic_2
        '
        Me.MB_Pic_2.Index = 1
        Me.MB_Pic_2.Text = "2"
        '
        'MB_Pic_3
        '
        Me.MB_Pic_3.Index = 2
        Me.MB_Pic_3.Text = "3"
        '
        'MB_Pic_4
        '
        Me.MB_Pic_4.Index = 3
        Me.MB_Pic_4.Text = "4"
        '
        'MB_Pic_5
        '
        Me.MB_Pic_5.Index = 4
        Me.MB_Pic_5.Text = "5"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 3
        Me.MenuItem5.Text = "-"
        '
        'MenuBVideo
        '
        Me.MenuBVideo.Index = 4
        Me.MenuBVideo.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MB_Vid_1, Me.MB_Vid_2, Me.MB_Vid_3, Me.MB_Vid_4, Me.MB_Vid_5})
        Me.MenuBVideo.Text = "Video"
        '
        'MB_Vid_1
        '
        Me.MB_Vid_1.Index = 0
        Me.MB_Vid_1.Text = "1"
        '
        'MB_Vid_2
        '
        Me.MB_Vid_2.Index = 1
        Me.MB_Vid_2.Text = "2"
        '
        'MB_Vid_3
        '
        Me.MB_Vid_3.Index = 2
        Me.MB_Vid_3.Text = "3"
        '
        'MB_Vid_4
        '
        Me.MB_Vid_4.Index = 3
        Me.MB_Vid_4.Text = "4"
        '
        'MB_Vid_5
        '
        Me.MB_Vid_5.Index = 4
        Me.MB_Vid_5.Text = "5"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 5
        Me.MenuItem6.Text = "-"
        '
        'MenuBAudio
        '
        Me.MenuBAudio.Index = 6
        Me.MenuBAudio.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MB_Aud_1, Me.MB_Aud_2, Me.MB_Aud_3, Me.MB_Aud_4, Me.MB_Aud_5, Me.MB_Aud_6})
        Me.MenuBAudio.Text = "Audio"
        '
        'MB_Aud_1
        '
        Me.MB_Aud_1.Index = 0
        Me.MB_Aud_1.Text = "1"
        '
        'MB_Aud_2
        '
        Me.MB_Aud_2.Index = 1
        Me.MB_Aud_2.Text = "2"
        '
        'MB_Aud_3
        '
        Me.MB_Aud_3.Index = 2
        Me.MB_Aud_3.Text = "3"
        '
        'MB_Aud_4
        '
        Me.MB_Aud_4.Index = 3
        Me.MB_Aud_4.Text = "4"
        '
        'MB_Aud_5
        '
        Me.MB_Aud_5.Index = 4
        Me.MB_Aud_5.Text = "5"
        '
        'MB_Aud_6
        '
        Me.MB_Aud_6.Index = 5
        Me.MB_Aud_6.Text = "6"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 7
        Me.MenuItem7.Text = "-"
        '
        'MenuBArchive
        '
        Me.MenuBArchive.Index = 8
        Me.MenuBArchive.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MB_Arc_1, Me.MB_Arc_2, Me.MB_Arc_3, Me.MB_Arc_4, Me.MB_Arc_5, Me.MB_Arc_6, Me.MB_Arc_7})
        Me.MenuBArchive.Text = "Archive"
        '
        'MB_Arc_1
        '
        Me.MB_Arc_1.Index = 0
        Me.MB_Arc_1.Text = "1"
        '
        'MB_Arc_2
        '
        Me.MB_Arc_2.Index = 1
        Me.MB_Arc_2.Text = "2"
        '
        'MB_Arc_3
        '
        Me.MB_Arc_3.Index = 2
        Me.MB_Arc_3.Text = "3"
        '
        'MB_Arc_4
        '
        Me.MB_Arc_4.Index = 3
        Me.MB_Arc_4.Text = "4"
        '
        'MB_Arc_5
        '
        Me.MB_Arc_5.Index = 4
        Me.MB_Arc_5.Text = "5"
        '
        'MB_Arc_6
        '
        Me.MB_Arc_6.Index = 5
        Me.MB_Arc_6.Text = "6"
        '
        'MB_Arc_7
        '
        Me.MB_Arc_7.Index = 6
        Me.MB_Arc_7.Text = "7"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 9
        Me.MenuItem9.Text = "-"
        '
        'MenuBCD
        '
        Me.MenuBCD.Index = 10
        Me.MenuBCD.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MB_CD_1, Me.MB_CD_2, Me.MB_CD_3})
        Me.MenuBCD.Text = "CD Image"
        '
        'MB_CD_1
        '
        Me.MB_CD_1.Index = 0
        Me.MB_CD_1.Text = "1"
        '
        'MB_CD_2
        '
        Me.MB_CD_2.Index = 1
        Me.MB_CD_2.Text = "2"
        '
        'MB_CD_3
        '
        Me.MB_CD_3.Index = 2
        Me.MB_CD_3.Text = "3"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 11
        Me.MenuItem8.Text = "-"
        '
        'M_B_EXE
        '
        Me.M_B_EXE.Index = 12
        Me.M_B_EXE.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MB_Exe_1, Me.MB_Exe_2})
        Me.M_B_EXE.Text = "EXE"
        '
        'MB_Exe_1
        '
        Me.MB_Exe_1.Index = 0
        Me.MB_Exe_1.Text = "1"
        '
        'MB_Exe_2
        '
        Me.MB_Exe_2.Index = 1
        Me.MB_Exe_2.Text = "2"
        '
        'Menu_Spr_2
        '
        Me.Menu_Spr_2.Index = 3
        Me.Menu_Spr_2.Text = "-"
        '
        'Menu_Regex
        '
        Me.Menu_Regex.Index = 4
        Me.Menu_Regex.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu_Regex_1, Me.Menu_Regex_2, Me.Menu_Spr3, Me.Menu_Regex_3, Me.Menu_Regex_4, Me.Menu_Regex_5, Me.Menu_Regex_6, Me.Menu_Spr4, Me.Menu_Regex_7, Me.Menu_Regex_8, Me.Menu_Regex_9, Me.Menu_Regex_10, Me.Menu_Spr5, Me.Menu_Regex_11, Me.Menu_Regex_12, Me.Menu_Regex_13, Me.Menu_Regex_14, Me.Menu_Regex_15, Me.Menu_Regex_16, Me.Menu_Regex_17, Me.Menu_Regex_18, Me.Menu_Regex_19, Me.Menu_Spr6, Me.Menu_Help_Regular})
        Me.Menu_Regex.Text = "Regular Expressions"
        '
        'Menu_Regex_1
        '
        Me.Menu_Regex_1.Index = 0
        Me.Menu_Regex_1.Text = "^" & vbTab & "Beginning of line"
        '
        'Menu_Regex_2
        '
        Me.Menu_Regex_2.Index = 1
        Me.Menu_Regex_2.Text = "$" & vbTab & "End  of line"
        '
        'Menu_Spr3
        '
        Me.Menu_Spr3.Index = 2
        Me.Menu_Spr3.Text = "-"
        '
        'Menu_Regex_3
        '
        Me.Menu_Regex_3.Index = 3
        Me.Menu_Regex_3.Text = "." & vbTab & "Any single character"
        '
        'Menu_Regex_4
        '
        Me.Menu_Regex_4.Index = 4
        Me.Menu_Regex_4.Text = "*" & vbTab & "Zero or more"
        '
        'Menu_Regex_5
        '
        Me.Menu_Regex_5.Index = 5
        Me.Menu_Regex_5.Text = "+" & vbTab & "One or more"
        '
        'Menu_Regex_6
        '
        Me.Menu_Regex_6.Index = 6
        Me.Menu_Regex_6.Text = "?" & vbTab & "Zero or one"
        '
        'Menu_Spr4
        '
        Me.Menu_Spr4.Index = 7
        Me.Menu_Spr4.Text = "-"
        '
        'Menu_Regex_7
        '
        Me.Menu_Regex_7.Index = 8
        Me.Menu_Regex_7.Text = "()" & vbTab & "Group"
        '
        'Menu_Regex_8
        '
        Me.Menu_Regex_8.Index = 9
        Me.Menu_Regex_8.Text = "|" & vbTab & "Or"
        '
        'Menu_Regex_9
        '
        Me.Menu_Regex_9.Index = 10
        Me.Menu_Regex_9.Text = "[]" & vbTab & "Any one character in the set"
        '
        'Menu_Regex_10
        '
        Me.Menu_Regex_10.Index = 11
        Me.Menu_Regex_10.Text = "[^]" & vbTab & "Any one character not in the set"
        '
        'Menu_Spr5
        '
        Me.Menu_Spr5.Index = 12
        Me.Menu_Spr5.Text = "-"
        '
        'Menu_Regex_11
        '
        Me.Menu_Regex_11.Index = 13
        Me.Menu_Regex_11.Text = "\s" & vbTab & "Spase"
        '
        'Menu_Regex_12
        '
        Me.Menu_Regex_12.Index = 14
        Me.Menu_Regex_12.Text = "\S" & vbTab & "Non-Spase"
        '
        'Menu_Regex_13
        '
        Me.Menu_Regex_13.Index = 15
        Me.Menu_Regex_13.Text = "\n" & vbTab & "A new line"
        '
        'Menu_Regex_14
        '
        Me.Menu_Regex_14.Index = 16
        Me.Menu_Regex_14.Text = "\t" & vbTab & "Tab"
        '
        'Menu_Regex_15
        '
        Me.Menu_Regex_15.Index = 17
        Me.Menu_Regex_15.Text = "\w" & vbTab & "Any word character"
        '
        'Menu_Regex_16
        '
        Me.Menu_Regex_16.Index = 18
        Me.Menu_Regex_16.Text = "\W" & vbTab & "Non-word character"
        '
        'Menu_Regex_17
        '
        Me.Menu_Regex_17.Index = 19
        Me.Menu_Regex_17.Text = "\d" & vbTab & "Any digit 0-9"
        '
        'Menu_Regex_18
        '
        Me.Menu_Regex_18.Index = 20
        Me.Menu_Regex_18.Text = "\D" & vbTab & "Non-digit"
        '
        'Menu_Regex_19
        '
        Me.Menu_Regex_19.Index = 21
        Me.Menu_Regex_19.Text = "\" & vbTab & "Eskape specail character"
        '
        'Menu_Spr6
        '
        Me.Menu_Spr6.Index = 22
        Me.Menu_Spr6.Text = "-"
        '
        'Menu_Help_Regular
        '
        Me.Menu_Help_Regular.Index = 23
        Me.Menu_Help_Regular.Text = "Help" & vbTab & "Regular Expression"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 366)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(430, 2)
        Me.GroupBox2.TabIndex = 33
        Me.GroupBox2.TabStop = False
        '
        'TextRegex
        '
        Me.TextRegex.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextRegex.Location = New System.Drawing.Point(8, 446)
        Me.TextRegex.Name = "TextRegex"
        Me.TextRegex.Size = New System.Drawing.Size(430, 20)
        Me.TextRegex.TabIndex = 34
        Me.TextRegex.Text = ""
        '
        'OpenDlg
        '
        Me.OpenDlg.DefaultExt = "\"
        Me.OpenDlg.FileName = "regex"
        Me.OpenDlg.ShowReadOnly = True
        Me.OpenDlg.Title = "Open regex.txt"
        '
        'Lab_Counter
        '
        Me.Lab_Counter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lab_Counter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_Counter.ForeColor = System.Drawing.Color.Brown
        Me.Lab_Counter.Location = New System.Drawing.Point(176, 128)
        Me.Lab_Counter.Name = "Lab_Counter"
        Me.Lab_Counter.Size = New System.Drawing.Size(128, 22)
        Me.Lab_Counter.TabIndex = 36
        Me.Lab_Counter.Text = "00 : 00"
        Me.Lab_Counter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Contents
        '
        Me.Panel_Contents.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_Contents.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Contents.Controls.Add(Me.Panel_Edit)
        Me.Panel_Contents.Controls.Add(Me.Panel_Splitter)
        Me.Panel_Contents.Controls.Add(Me.Panel_List)
        Me.Panel_Contents.Location = New System.Drawing.Point(8, 64)
        Me.Panel_Contents.Name = "Panel_Contents"
        Me.Panel_Contents.Size = New System.Drawing.Size(432, 296)
        Me.Panel_Contents.TabIndex = 153
        '
        'Panel_Edit
        '
        Me.Panel_Edit.Controls.Add(Me.Check_GAll)
        Me.Panel_Edit.Controls.Add(Me.Text_GExt)
        Me.Panel_Edit.Controls.Add(Me.Text_Ext)
        Me.Panel_Edit.Controls.Add(Me.Text_Content)
        Me.Panel_Edit.Controls.Add(Me.Text_Color)
        Me.Panel_Edit.Controls.Add(Me.Text_File)
        Me.Panel_Edit.Controls.Add(Me.Btn_addT)
        Me.Panel_Edit.Controls.Add(Me.Radio_M)
        Me.Panel_Edit.Controls.Add(Me.Radio_B)
        Me.Panel_Edit.Controls.Add(Me.Pic_Color)
        Me.Panel_Edit.Controls.Add(Me.Lab_Ext)
        Me.Panel_Edit.Controls.Add(Me.Lab_Conten)
        Me.Panel_Edit.Controls.Add(Me.Lab_Type)
        Me.Panel_Edit.Controls.Add(Me.Lab_Color)
        Me.Panel_Edit.Controls.Add(Me.Line_1)
        Me.Panel_Edit.Controls.Add(Me.Check_Block)
        Me.Panel_Edit.Controls.Add(Me.BtnYes)
        Me.Panel_Edit.Controls.Add(Me.BtnNo)
        Me.Panel_Edit.Controls.Add(Me.Btn_Del)
        Me.Panel_Edit.Controls.Add(Me.Btn_Add)
        Me.Panel_Edit.Controls.Add(Me.Btn_Edit)
        Me.Panel_Edit.Controls.Add(Me.Lab_Counter)
        Me.Panel_Edit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Edit.Location = New System.Drawing.Point(0, 293)
        Me.Panel_Edit.Name = "Panel_Edit"
        Me.Panel_Edit.Size = New System.Drawing.Size(432, 155)
        Me.Panel_Edit.TabIndex = 152
        Me.Panel_Edit.Visible = False
        '
        'Radio_M
        '
        Me.Radio_M.BackColor = System.Drawing.SystemColors.Control
        Me.Radio_M.Enabled = False
        Me.Radio_M.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Radio_M.Location = New System.Drawing.Point(216, 32)
        Me.Radio_M.Name = "Radio_M"
        Me.Radio_M.Size = New System.Drawing.Size(88, 24)
        Me.Radio_M.TabIndex = 179
        Me.Radio_M.Text = "MimeType [ t ]"
        '
        'Radio_B
        '
        Me.Radio_B.BackColor = System.Drawing.SystemColors.Control
        Me.Radio_B.Enabled = False
        Me.Radio_B.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Radio_B.Location = New System.Drawing.Point(88, 32)
        Me.Radio_B.Name = "Radio_B"
        Me.Radio_B.Size = New System.Drawing.Size(110, 24)
        Me.Radio_B.TabIndex = 177
        Me.Radio_B.Text = "Content Begin [ b ]"
        Me.Radio_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lab_Ext
        '
        Me.Lab_Ext.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_Ext.Location = New System.Drawing.Point(0, 80)
        Me.Lab_Ext.Name = "Lab_Ext"
        Me.Lab_Ext.Size = New System.Drawing.Size(80, 20)
        Me.Lab_Ext.TabIndex = 188
        Me.Lab_Ext.Text = "Extension"
        Me.Lab_Ext.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lab_Ext.UseMnemonic = False
        '
        'Lab_Conten
        '
        Me.Lab_Conten.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_Conten.Location = New System.Drawing.Point(0, 56)
        Me.Lab_Conten.Name = "Lab_Conten"
        Me.Lab_Conten.Size = New System.Drawing.Size(80, 20)
        Me.Lab_Conten.TabIndex = 187
        Me.Lab_Conten.Text = "Type Content"
        Me.Lab_Conten.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Type
        '
        Me.Lab_Type.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_Type.Location = New System.Drawing.Point(0, 32)
        Me.Lab_Type.Name = "Lab_Type"
        Me.Lab_Type.Size = New System.Drawing.Size(80, 20)
        Me.Lab_Type.TabIndex = 185
        Me.Lab_Type.Text = "Filter Type"
        Me.Lab_Type.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Color
        '
        Me.Lab_Color.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_Color.Location = New System.Drawing.Point(0, 8)
        Me.Lab_Color.Name = "Lab_Color"
        Me.Lab_Color.Size = New System.Drawing.Size(80, 20)
        Me.Lab_Color.TabIndex = 178
        Me.Lab_Color.Text = "Color"
        Me.Lab_Color.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Line_1
        '
        Me.Line_1.Location = New System.Drawing.Point(0, 112)
        Me.Line_1.Name = "Line_1"
        Me.Line_1.Size = New System.Drawing.Size(592, 3)
        Me.Line_1.TabIndex = 174
        Me.Line_1.TabStop = False
        '
        'Panel_Splitter
        '
        Me.Panel_Splitter.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Splitter.Controls.Add(Me.Splitter)
        Me.Panel_Splitter.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Splitter.Location = New System.Drawing.Point(0, 280)
        Me.Panel_Splitter.Name = "Panel_Splitter"
        Me.Panel_Splitter.Size = New System.Drawing.Size(432, 13)
        Me.Panel_Splitter.TabIndex = 153
        '
        'Panel_List
        '
        Me.Panel_List.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_List.Controls.Add(Me.List_Regex)
        Me.Panel_List.Controls.Add(Me.Line_List)
        Me.Panel_List.Controls.Add(Me.List_header)
        Me.Panel_List.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_List.Location = New System.Drawing.Point(0, 0)
        Me.Panel_List.Name = "Panel_List"
        Me.Panel_List.Size = New System.Drawing.Size(432, 280)
        Me.Panel_List.TabIndex = 151
        '
        'List_Regex
        '
        Me.List_Regex.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List_Regex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.List_Regex.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.List_Regex.Location = New System.Drawing.Point(0, 20)
        Me.List_Regex.Name = "List_Regex"
        Me.List_Regex.Size = New System.Drawing.Size(428, 247)
        Me.List_Regex.TabIndex = 192
        '
        'Line_List
        '
        Me.Line_List.BackColor = System.Drawing.Color.Transparent
        Me.Line_List.Dock = System.Windows.Forms.DockStyle.Top
        Me.Line_List.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Line_List.Location = New System.Drawing.Point(0, 17)
        Me.Line_List.Name = "Line_List"
        Me.Line_List.Size = New System.Drawing.Size(428, 3)
        Me.Line_List.TabIndex = 153
        Me.Line_List.TabStop = False
        '
        'List_header
        '
        Me.List_header.BackColor = System.Drawing.Color.Transparent
        Me.List_header.Dock = System.Windows.Forms.DockStyle.Top
        Me.List_header.ForeColor = System.Drawing.Color.Brown
        Me.List_header.Location = New System.Drawing.Point(0, 0)
        Me.List_header.Name = "List_header"
        Me.List_header.Size = New System.Drawing.Size(428, 17)
        Me.List_header.TabIndex = 151
        Me.List_header.Text = "  B   Color       Ext               Group                 Type      Con" & _
            "tent"
        Me.List_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Top
        '
        Me.Panel_Top.BackColor = System.Drawing.Color.White
        Me.Panel_Top.Controls.Add(Me.Lab_Top)
        Me.Panel_Top.Controls.Add(Me.Pic_Top)
        Me.Panel_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Top.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Top.Name = "Panel_Top"
        Me.Panel_Top.Size = New System.Drawing.Size(448, 50)
        Me.Panel_Top.TabIndex = 154
        '
        'Lab_Top
        '
        Me.Lab_Top.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Lab_Top.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Lab_Top.Location = New System.Drawing.Point(10, 10)
        Me.Lab_Top.Name = "Lab_Top"
        Me.Lab_Top.Size = New System.Drawing.Size(192, 32)
        Me.Lab_Top.TabIndex = 1
        Me.Lab_Top.Text = "Edit Regex"
        Me.Lab_Top.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pic_Top
        '
        Me.Pic_Top.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pic_Top.Image = CType(resources.GetObject("Pic_Top.Image"), System.Drawing.Image)
        Me.Pic_Top.Location = New System.Drawing.Point(401, 8)
        Me.Pic_Top.Name = "Pic_Top"
        Me.Pic_Top.Size = New System.Drawing.Size(32, 32)
        Me.Pic_Top.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Top.TabIndex = 0
        Me.Pic_Top.TabStop = False
        '
        'Line_Top
        '
        Me.Line_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Line_Top.Location = New System.Drawing.Point(0, 50)
        Me.Line_Top.Name = "Line_Top"
        Me.Line_Top.Size = New System.Drawing.Size(448, 3)
        Me.Line_Top.TabIndex = 191
        Me.Line_Top.TabStop = False
        '
        'FrmRegex
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(448, 406)
        Me.Controls.Add(Me.Line_Top)
        Me.Controls.Add(Me.Panel_Top)
        Me.Controls.Add(Me.Panel_Contents)
        Me.Controls.Add(Me.TextRegex)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Btn_Ok)
        Me.Controls.Add(Me.Btn_Apply)
        Me.Controls.Add(Me.Btn_Cancel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmRegex"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editor SylaTro"
        Me.Panel_Contents.ResumeLayout(False)
        Me.Panel_Edit.ResumeLayout(False)
        Me.Panel_Splitter.ResumeLayout(False)
        Me.Panel_List.ResumeLayout(False)
        Me.Panel_Top.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
