Partial Class FrmRules
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmRules))
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.LabTop = New System.Windows.Forms.Label
        Me.PicTop = New System.Windows.Forms.PictureBox
        Me.GroupTop = New System.Windows.Forms.GroupBox
        Me.Btn_Cancel = New System.Windows.Forms.Button
        Me.Btn_OK = New System.Windows.Forms.Button
        Me.Btn_Apply = New System.Windows.Forms.Button
        Me.Line_Botton = New System.Windows.Forms.GroupBox
        Me.Panel_Contents = New System.Windows.Forms.Panel
        Me.Panel_Edit = New System.Windows.Forms.Panel
        Me.Line_1 = New System.Windows.Forms.GroupBox
        Me.Lab_GroupExt = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Text_Max = New System.Windows.Forms.TextBox
        Me.Combo_Filter = New System.Windows.Forms.ComboBox
        Me.Text_Min = New System.Windows.Forms.TextBox
        Me.Btn_No = New System.Windows.Forms.Button
        Me.Btn_Yes = New System.Windows.Forms.Button
        Me.Btn_Del = New System.Windows.Forms.Button
        Me.Btn_Edit = New System.Windows.Forms.Button
        Me.Btn_Add = New System.Windows.Forms.Button
        Me.Lab_Counter_2 = New System.Windows.Forms.Label
        Me.Text_IP = New System.Windows.Forms.TextBox
        Me.Check_Allow = New System.Windows.Forms.CheckBox
        Me.Radio_S = New System.Windows.Forms.RadioButton
        Me.Radio_M = New System.Windows.Forms.RadioButton
        Me.Lab_Min = New System.Windows.Forms.Label
        Me.Lab_IP = New System.Windows.Forms.Label
        Me.Lab_From = New System.Windows.Forms.Label
        Me.Check_Block = New System.Windows.Forms.CheckBox
        Me.Panel_Splitter = New System.Windows.Forms.Panel
        Me.Splitter = New System.Windows.Forms.PictureBox
        Me.Panel_List = New System.Windows.Forms.Panel
        Me.List_Rules = New System.Windows.Forms.CheckedListBox
        Me.Line_List = New System.Windows.Forms.GroupBox
        Me.List_header = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Lab_Counter_1 = New System.Windows.Forms.Label
        Me.Menu_Add = New System.Windows.Forms.ContextMenu
        Me.Menu_Past = New System.Windows.Forms.MenuItem
        Me.Menu_Undo = New System.Windows.Forms.MenuItem
        Me.Menu_Sp_0 = New System.Windows.Forms.MenuItem
        Me.Menu_0 = New System.Windows.Forms.MenuItem
        Me.Menu_1 = New System.Windows.Forms.MenuItem
        Me.Menu_2 = New System.Windows.Forms.MenuItem
        Me.Menu_Sp_1 = New System.Windows.Forms.MenuItem
        Me.Menu_3 = New System.Windows.Forms.MenuItem
        Me.Menu_4 = New System.Windows.Forms.MenuItem
        Me.PanelTop.SuspendLayout()
        Me.Panel_Contents.SuspendLayout()
        Me.Panel_Edit.SuspendLayout()
        Me.Panel_Splitter.SuspendLayout()
        Me.Panel_List.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.White
        Me.PanelTop.Controls.Add(Me.LabTop)
        Me.PanelTop.Controls.Add(Me.PicTop)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(466, 50)
        Me.PanelTop.TabIndex = 2
        '
        'LabTop
        '
        Me.LabTop.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabTop.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.LabTop.Location = New System.Drawing.Point(10, 10)
        Me.LabTop.Name = "LabTop"
        Me.LabTop.Size = New System.Drawing.Size(192, 32)
        Me.LabTop.TabIndex = 1
        Me.LabTop.Text = "Edit Rules"
        Me.LabTop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicTop
        '
        Me.PicTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicTop.Image = CType(resources.GetObject("PicTop.Image"), System.Drawing.Image)
        Me.PicTop.Location = New System.Drawing.Point(419, 8)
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
        Me.GroupTop.Size = New System.Drawing.Size(470, 3)
        Me.GroupTop.TabIndex = 3
        Me.GroupTop.TabStop = False
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Btn_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Cancel.Location = New System.Drawing.Point(304, 352)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(75, 25)
        Me.Btn_Cancel.TabIndex = 111
        Me.Btn_Cancel.Text = "&Cancel"
        '
        'Btn_OK
        '
        Me.Btn_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_OK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_OK.Location = New System.Drawing.Point(224, 352)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(75, 25)
        Me.Btn_OK.TabIndex = 113
        Me.Btn_OK.Text = "&Ok"
        '
        'Btn_Apply
        '
        Me.Btn_Apply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Apply.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Apply.Location = New System.Drawing.Point(385, 352)
        Me.Btn_Apply.Name = "Btn_Apply"
        Me.Btn_Apply.Size = New System.Drawing.Size(75, 25)
        Me.Btn_Apply.TabIndex = 112
        Me.Btn_Apply.Text = "&Apply"
        '
        'Line_Botton
        '
        Me.Line_Botton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line_Botton.Location = New System.Drawing.Point(8, 336)
        Me.Line_Botton.Name = "Line_Botton"
        Me.Line_Botton.Size = New System.Drawing.Size(451, 2)
        Me.Line_Botton.TabIndex = 136
        Me.Line_Botton.TabStop = False
        '
        'Panel_Contents
        '
        Me.Panel_Contents.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Contents.Controls.Add(Me.Panel_Edit)
        Me.Panel_Contents.Controls.Add(Me.Panel_Splitter)
        Me.Panel_Contents.Controls.Add(Me.Panel_List)
        Me.Panel_Contents.Location = New System.Drawing.Point(8, 64)
        Me.Panel_Contents.Name = "Panel_Contents"
        Me.Panel_Contents.Size = New System.Drawing.Size(448, 240)
        Me.Panel_Contents.TabIndex = 152
        '
        'Panel_Edit
        '
        Me.Panel_Edit.Controls.Add(Me.Line_1)
        Me.Panel_Edit.Controls.Add(Me.Lab_GroupExt)
        Me.Panel_Edit.Controls.Add(Me.Label1)
        Me.Panel_Edit.Controls.Add(Me.Text_Max)
        Me.Panel_Edit.Controls.Add(Me.Combo_Filter)
        Me.Panel_Edit.Controls.Add(Me.Text_Min)
        Me.Panel_Edit.Controls.Add(Me.Btn_No)
        Me.Panel_Edit.Controls.Add(Me.Btn_Yes)
        Me.Panel_Edit.Controls.Add(Me.Btn_Del)
        Me.Panel_Edit.Controls.Add(Me.Btn_Edit)
        Me.Panel_Edit.Controls.Add(Me.Btn_Add)
        Me.Panel_Edit.Controls.Add(Me.Lab_Counter_2)
        Me.Panel_Edit.Controls.Add(Me.Text_IP)
        Me.Panel_Edit.Controls.Add(Me.Check_Allow)
        Me.Panel_Edit.Controls.Add(Me.Radio_S)
        Me.Panel_Edit.Controls.Add(Me.Radio_M)
        Me.Panel_Edit.Controls.Add(Me.Lab_Min)
        Me.Panel_Edit.Controls.Add(Me.Lab_IP)
        Me.Panel_Edit.Controls.Add(Me.Lab_From)
        Me.Panel_Edit.Controls.Add(Me.Check_Block)
        Me.Panel_Edit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Edit.Location = New System.Drawing.Point(0, 97)
        Me.Panel_Edit.Name = "Panel_Edit"
        Me.Panel_Edit.Size = New System.Drawing.Size(448, 143)
        Me.Panel_Edit.TabIndex = 152
        Me.Panel_Edit.Visible = False
        '
        'Line_1
        '
        Me.Line_1.Location = New System.Drawing.Point(0, 108)
        Me.Line_1.Name = "Line_1"
        Me.Line_1.Size = New System.Drawing.Size(448, 3)
        Me.Line_1.TabIndex = 174
        Me.Line_1.TabStop = False
        '
        'Lab_GroupExt
        '
        Me.Lab_GroupExt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_GroupExt.Location = New System.Drawing.Point(0, 80)
        Me.Lab_GroupExt.Name = "Lab_GroupExt"
        Me.Lab_GroupExt.Size = New System.Drawing.Size(80, 20)
        Me.Lab_GroupExt.TabIndex = 173
        Me.Lab_GroupExt.Text = "Filter"
        Me.Lab_GroupExt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(224, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.TabIndex = 172
        Me.Label1.Text = " Max Size"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Text_Max
        '
        Me.Text_Max.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_Max.BackColor = System.Drawing.SystemColors.Window
        Me.Text_Max.Enabled = False
        Me.Text_Max.Location = New System.Drawing.Point(312, 56)
        Me.Text_Max.Name = "Text_Max"
        Me.Text_Max.Size = New System.Drawing.Size(136, 20)
        Me.Text_Max.TabIndex = 171
        Me.Text_Max.Text = ""
        Me.ToolTip1.SetToolTip(Me.Text_Max, "Maximum Size")
        '
        'Combo_Filter
        '
        Me.Combo_Filter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_Filter.Enabled = False
        Me.Combo_Filter.Location = New System.Drawing.Point(224, 80)
        Me.Combo_Filter.MaxDropDownItems = 20
        Me.Combo_Filter.Name = "Combo_Filter"
        Me.Combo_Filter.Size = New System.Drawing.Size(224, 21)
        Me.Combo_Filter.TabIndex = 161
        Me.ToolTip1.SetToolTip(Me.Combo_Filter, "All Filter in regex.txt file")
        '
        'Text_Min
        '
        Me.Text_Min.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_Min.BackColor = System.Drawing.SystemColors.Window
        Me.Text_Min.Enabled = False
        Me.Text_Min.Location = New System.Drawing.Point(88, 56)
        Me.Text_Min.Name = "Text_Min"
        Me.Text_Min.Size = New System.Drawing.Size(120, 20)
        Me.Text_Min.TabIndex = 168
        Me.Text_Min.Text = ""
        Me.ToolTip1.SetToolTip(Me.Text_Min, "Minimum Size")
        '
        'Btn_No
        '
        Me.Btn_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_No.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_No.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_No.Enabled = False
        Me.Btn_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_No.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Btn_No.Image = CType(resources.GetObject("Btn_No.Image"), System.Drawing.Image)
        Me.Btn_No.Location = New System.Drawing.Point(372, 120)
        Me.Btn_No.Name = "Btn_No"
        Me.Btn_No.Size = New System.Drawing.Size(35, 22)
        Me.Btn_No.TabIndex = 166
        Me.ToolTip1.SetToolTip(Me.Btn_No, "No")
        '
        'Btn_Yes
        '
        Me.Btn_Yes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Yes.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Yes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Yes.Enabled = False
        Me.Btn_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Yes.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Btn_Yes.Image = CType(resources.GetObject("Btn_Yes.Image"), System.Drawing.Image)
        Me.Btn_Yes.Location = New System.Drawing.Point(412, 120)
        Me.Btn_Yes.Name = "Btn_Yes"
        Me.Btn_Yes.Size = New System.Drawing.Size(35, 22)
        Me.Btn_Yes.TabIndex = 167
        Me.ToolTip1.SetToolTip(Me.Btn_Yes, "Yes")
        '
        'Btn_Del
        '
        Me.Btn_Del.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Del.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Del.Enabled = False
        Me.Btn_Del.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Del.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Btn_Del.Image = CType(resources.GetObject("Btn_Del.Image"), System.Drawing.Image)
        Me.Btn_Del.Location = New System.Drawing.Point(112, 120)
        Me.Btn_Del.Name = "Btn_Del"
        Me.Btn_Del.Size = New System.Drawing.Size(50, 23)
        Me.Btn_Del.TabIndex = 165
        Me.ToolTip1.SetToolTip(Me.Btn_Del, "Delete")
        '
        'Btn_Edit
        '
        Me.Btn_Edit.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Edit.Enabled = False
        Me.Btn_Edit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Edit.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Btn_Edit.Image = CType(resources.GetObject("Btn_Edit.Image"), System.Drawing.Image)
        Me.Btn_Edit.Location = New System.Drawing.Point(56, 120)
        Me.Btn_Edit.Name = "Btn_Edit"
        Me.Btn_Edit.Size = New System.Drawing.Size(50, 23)
        Me.Btn_Edit.TabIndex = 164
        Me.ToolTip1.SetToolTip(Me.Btn_Edit, "Edit")
        '
        'Btn_Add
        '
        Me.Btn_Add.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_Add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Add.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Btn_Add.Image = CType(resources.GetObject("Btn_Add.Image"), System.Drawing.Image)
        Me.Btn_Add.Location = New System.Drawing.Point(0, 120)
        Me.Btn_Add.Name = "Btn_Add"
        Me.Btn_Add.Size = New System.Drawing.Size(50, 23)
        Me.Btn_Add.TabIndex = 163
        Me.ToolTip1.SetToolTip(Me.Btn_Add, "Add")
        '
        'Lab_Counter_2
        '
        Me.Lab_Counter_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_Counter_2.ForeColor = System.Drawing.Color.Brown
        Me.Lab_Counter_2.Location = New System.Drawing.Point(200, 120)
        Me.Lab_Counter_2.Name = "Lab_Counter_2"
        Me.Lab_Counter_2.Size = New System.Drawing.Size(144, 21)
        Me.Lab_Counter_2.TabIndex = 162
        Me.Lab_Counter_2.Text = "00 : 00"
        Me.Lab_Counter_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Lab_Counter_2, "List Counter")
        '
        'Text_IP
        '
        Me.Text_IP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_IP.BackColor = System.Drawing.SystemColors.Window
        Me.Text_IP.Enabled = False
        Me.Text_IP.Location = New System.Drawing.Point(87, 32)
        Me.Text_IP.Name = "Text_IP"
        Me.Text_IP.Size = New System.Drawing.Size(360, 20)
        Me.Text_IP.TabIndex = 159
        Me.Text_IP.Text = ""
        Me.ToolTip1.SetToolTip(Me.Text_IP, "IP address")
        '
        'Check_Allow
        '
        Me.Check_Allow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Check_Allow.BackColor = System.Drawing.SystemColors.Control
        Me.Check_Allow.Enabled = False
        Me.Check_Allow.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Check_Allow.Location = New System.Drawing.Point(88, 8)
        Me.Check_Allow.Name = "Check_Allow"
        Me.Check_Allow.Size = New System.Drawing.Size(104, 20)
        Me.Check_Allow.TabIndex = 158
        Me.Check_Allow.Text = " Allow download"
        Me.ToolTip1.SetToolTip(Me.Check_Allow, " Allow download from this IP")
        '
        'Radio_S
        '
        Me.Radio_S.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_S.BackColor = System.Drawing.SystemColors.Control
        Me.Radio_S.Enabled = False
        Me.Radio_S.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Radio_S.Location = New System.Drawing.Point(336, 8)
        Me.Radio_S.Name = "Radio_S"
        Me.Radio_S.Size = New System.Drawing.Size(104, 20)
        Me.Radio_S.TabIndex = 150
        Me.Radio_S.Text = " Source [ Site IP ]"
        Me.ToolTip1.SetToolTip(Me.Radio_S, "Get download from Source (Site) address")
        '
        'Radio_M
        '
        Me.Radio_M.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_M.BackColor = System.Drawing.SystemColors.Control
        Me.Radio_M.Enabled = False
        Me.Radio_M.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Radio_M.Location = New System.Drawing.Point(256, 8)
        Me.Radio_M.Name = "Radio_M"
        Me.Radio_M.Size = New System.Drawing.Size(64, 20)
        Me.Radio_M.TabIndex = 149
        Me.Radio_M.Text = " MAC"
        Me.ToolTip1.SetToolTip(Me.Radio_M, "Get download from MAC address")
        '
        'Lab_Min
        '
        Me.Lab_Min.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_Min.Location = New System.Drawing.Point(0, 56)
        Me.Lab_Min.Name = "Lab_Min"
        Me.Lab_Min.Size = New System.Drawing.Size(80, 20)
        Me.Lab_Min.TabIndex = 155
        Me.Lab_Min.Text = " Min Size"
        Me.Lab_Min.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_IP
        '
        Me.Lab_IP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_IP.Location = New System.Drawing.Point(0, 32)
        Me.Lab_IP.Name = "Lab_IP"
        Me.Lab_IP.Size = New System.Drawing.Size(80, 20)
        Me.Lab_IP.TabIndex = 154
        Me.Lab_IP.Text = " IP"
        Me.Lab_IP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_From
        '
        Me.Lab_From.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_From.Location = New System.Drawing.Point(0, 8)
        Me.Lab_From.Name = "Lab_From"
        Me.Lab_From.Size = New System.Drawing.Size(80, 20)
        Me.Lab_From.TabIndex = 152
        Me.Lab_From.Text = " From"
        Me.Lab_From.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check_Block
        '
        Me.Check_Block.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Check_Block.BackColor = System.Drawing.SystemColors.Control
        Me.Check_Block.Enabled = False
        Me.Check_Block.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Check_Block.Location = New System.Drawing.Point(88, 84)
        Me.Check_Block.Name = "Check_Block"
        Me.Check_Block.Size = New System.Drawing.Size(104, 16)
        Me.Check_Block.TabIndex = 170
        Me.Check_Block.Text = " Block"
        Me.ToolTip1.SetToolTip(Me.Check_Block, "Blocked The Filter")
        '
        'Panel_Splitter
        '
        Me.Panel_Splitter.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Splitter.Controls.Add(Me.Splitter)
        Me.Panel_Splitter.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Splitter.Location = New System.Drawing.Point(0, 84)
        Me.Panel_Splitter.Name = "Panel_Splitter"
        Me.Panel_Splitter.Size = New System.Drawing.Size(448, 13)
        Me.Panel_Splitter.TabIndex = 153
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
        Me.Splitter.Size = New System.Drawing.Size(115, 6)
        Me.Splitter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Splitter.TabIndex = 154
        Me.Splitter.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Splitter, "Show &&& Hidden keys Edit")
        '
        'Panel_List
        '
        Me.Panel_List.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_List.Controls.Add(Me.List_Rules)
        Me.Panel_List.Controls.Add(Me.Line_List)
        Me.Panel_List.Controls.Add(Me.List_header)
        Me.Panel_List.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_List.Location = New System.Drawing.Point(0, 0)
        Me.Panel_List.Name = "Panel_List"
        Me.Panel_List.Size = New System.Drawing.Size(448, 84)
        Me.Panel_List.TabIndex = 151
        '
        'List_Rules
        '
        Me.List_Rules.BackColor = System.Drawing.SystemColors.Window
        Me.List_Rules.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List_Rules.Dock = System.Windows.Forms.DockStyle.Fill
        Me.List_Rules.ForeColor = System.Drawing.Color.SteelBlue
        Me.List_Rules.Location = New System.Drawing.Point(0, 20)
        Me.List_Rules.Name = "List_Rules"
        Me.List_Rules.Size = New System.Drawing.Size(444, 60)
        Me.List_Rules.TabIndex = 154
        '
        'Line_List
        '
        Me.Line_List.BackColor = System.Drawing.Color.Transparent
        Me.Line_List.Dock = System.Windows.Forms.DockStyle.Top
        Me.Line_List.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Line_List.Location = New System.Drawing.Point(0, 17)
        Me.Line_List.Name = "Line_List"
        Me.Line_List.Size = New System.Drawing.Size(444, 3)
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
        Me.List_header.Size = New System.Drawing.Size(444, 17)
        Me.List_header.TabIndex = 151
        Me.List_header.Text = "     From                   IP                            Min          Max        Filter                        Block"
        Me.List_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lab_Counter_1
        '
        Me.Lab_Counter_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Lab_Counter_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_Counter_1.ForeColor = System.Drawing.Color.Brown
        Me.Lab_Counter_1.Location = New System.Drawing.Point(8, 310)
        Me.Lab_Counter_1.Name = "Lab_Counter_1"
        Me.Lab_Counter_1.Size = New System.Drawing.Size(144, 21)
        Me.Lab_Counter_1.TabIndex = 172
        Me.Lab_Counter_1.Text = "00 : 00"
        Me.Lab_Counter_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Lab_Counter_1, "List Counter")
        '
        'Menu_Add
        '
        Me.Menu_Add.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu_Past, Me.Menu_Undo, Me.Menu_Sp_0, Me.Menu_0, Me.Menu_1, Me.Menu_2, Me.Menu_Sp_1, Me.Menu_3, Me.Menu_4})
        '
        'Menu_Past
        '
        Me.Menu_Past.Index = 0
        Me.Menu_Past.Text = "&Paste"
        '
        'Menu_Undo
        '
        Me.Menu_Undo.Index = 1
        Me.Menu_Undo.Text = "&Undo"
        '
        'Menu_Sp_0
        '
        Me.Menu_Sp_0.Index = 2
        Me.Menu_Sp_0.Text = "-"
        '
        'Menu_0
        '
        Me.Menu_0.Index = 3
        Me.Menu_0.Text = "&K"
        '
        'Menu_1
        '
        Me.Menu_1.Index = 4
        Me.Menu_1.Text = "&M"
        '
        'Menu_2
        '
        Me.Menu_2.Index = 5
        Me.Menu_2.Text = "&G"
        '
        'Menu_Sp_1
        '
        Me.Menu_Sp_1.Index = 6
        Me.Menu_Sp_1.Text = "-"
        '
        'Menu_3
        '
        Me.Menu_3.Index = 7
        Me.Menu_3.Text = "&+"
        '
        'Menu_4
        '
        Me.Menu_4.Index = 8
        Me.Menu_4.Text = "&-"
        '
        'FrmRules
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(466, 384)
        Me.Controls.Add(Me.Lab_Counter_1)
        Me.Controls.Add(Me.Panel_Contents)
        Me.Controls.Add(Me.Line_Botton)
        Me.Controls.Add(Me.Btn_Cancel)
        Me.Controls.Add(Me.Btn_OK)
        Me.Controls.Add(Me.Btn_Apply)
        Me.Controls.Add(Me.GroupTop)
        Me.Controls.Add(Me.PanelTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "FrmRules"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editor SylaTro"
        Me.PanelTop.ResumeLayout(False)
        Me.Panel_Contents.ResumeLayout(False)
        Me.Panel_Edit.ResumeLayout(False)
        Me.Panel_Splitter.ResumeLayout(False)
        Me.Panel_List.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents LabTop As System.Windows.Forms.Label
    Friend WithEvents PicTop As System.Windows.Forms.PictureBox
    Friend WithEvents GroupTop As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_OK As System.Windows.Forms.Button
    Friend WithEvents Btn_Apply As System.Windows.Forms.Button
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents Line_Botton As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_List As System.Windows.Forms.Panel
    Friend WithEvents Line_List As System.Windows.Forms.GroupBox
    Friend WithEvents List_header As System.Windows.Forms.Label
    Friend WithEvents Panel_Edit As System.Windows.Forms.Panel
    Friend WithEvents Combo_Filter As System.Windows.Forms.ComboBox
    Friend WithEvents Text_IP As System.Windows.Forms.TextBox
    Friend WithEvents Radio_S As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_M As System.Windows.Forms.RadioButton
    Friend WithEvents Lab_IP As System.Windows.Forms.Label
    Friend WithEvents Lab_From As System.Windows.Forms.Label
    Friend WithEvents Btn_No As System.Windows.Forms.Button
    Friend WithEvents Btn_Yes As System.Windows.Forms.Button
    Friend WithEvents Btn_Del As System.Windows.Forms.Button
    Friend WithEvents Btn_Edit As System.Windows.Forms.Button
    Friend WithEvents Btn_Add As System.Windows.Forms.Button
    Friend WithEvents Splitter As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_Splitter As System.Windows.Forms.Panel
    Friend WithEvents Panel_Contents As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Menu_Add As System.Windows.Forms.ContextMenu
    Friend WithEvents Menu_0 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_1 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_2 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_3 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_4 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Past As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Undo As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Sp_0 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Sp_1 As System.Windows.Forms.MenuItem
    Friend WithEvents List_Rules As System.Windows.Forms.CheckedListBox
    Friend WithEvents Text_Min As System.Windows.Forms.TextBox
    Friend WithEvents Lab_Min As System.Windows.Forms.Label
    Friend WithEvents Text_Max As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lab_GroupExt As System.Windows.Forms.Label
    Friend WithEvents Check_Block As System.Windows.Forms.CheckBox
    Friend WithEvents Check_Allow As System.Windows.Forms.CheckBox
    Friend WithEvents Line_1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lab_Counter_2 As System.Windows.Forms.Label
    Friend WithEvents Lab_Counter_1 As System.Windows.Forms.Label

End Class
