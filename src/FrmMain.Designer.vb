Partial Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " Code Gerado pelo Windows Form Designer "

    'Form substitui Dispose para limpar a lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Lista de Componentes
    Private components As System.ComponentModel.IContainer

    ' OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    ' Ele pode ser modificado usando o Windows Form Designer.
    ' Não o modifique usando o editor de códigos.
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents BtnSkynetini As System.Windows.Forms.Button
    Friend WithEvents BtnRegex As System.Windows.Forms.Button
    Friend WithEvents BtnMem As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Seting As System.Windows.Forms.Button
    Friend WithEvents Btn_Rules As System.Windows.Forms.Button
    Friend WithEvents LabAbout As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents SysTry As System.Windows.Forms.NotifyIcon
    Friend WithEvents Menu_SylaTro As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Rules As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_About As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Exit As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Hidden As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Spr_1 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Spr_2 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Spr_3 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Try As System.Windows.Forms.ContextMenu
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmMain))
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.BtnSkynetini = New System.Windows.Forms.Button
        Me.BtnRegex = New System.Windows.Forms.Button
        Me.BtnMem = New System.Windows.Forms.Button
        Me.Btn_Seting = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Btn_Rules = New System.Windows.Forms.Button
        Me.LabAbout = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.SysTry = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Menu_Try = New System.Windows.Forms.ContextMenu
        Me.Menu_SylaTro = New System.Windows.Forms.MenuItem
        Me.Menu_Regex = New System.Windows.Forms.MenuItem
        Me.Menu_Rules = New System.Windows.Forms.MenuItem
        Me.Menu_Spr_1 = New System.Windows.Forms.MenuItem
        Me.Menu_About = New System.Windows.Forms.MenuItem
        Me.Menu_Spr_2 = New System.Windows.Forms.MenuItem
        Me.Menu_Hidden = New System.Windows.Forms.MenuItem
        Me.Menu_Spr_3 = New System.Windows.Forms.MenuItem
        Me.Menu_Exit = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCancel.ForeColor = System.Drawing.Color.Silver
        Me.BtnCancel.Location = New System.Drawing.Point(192, 298)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 25)
        Me.BtnCancel.TabIndex = 0
        Me.BtnCancel.Text = "&Cancel"
        '
        'BtnSkynetini
        '
        Me.BtnSkynetini.BackColor = System.Drawing.Color.Black
        Me.BtnSkynetini.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSkynetini.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSkynetini.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnSkynetini.ForeColor = System.Drawing.Color.Silver
        Me.BtnSkynetini.Image = CType(resources.GetObject("BtnSkynetini.Image"), System.Drawing.Image)
        Me.BtnSkynetini.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSkynetini.Location = New System.Drawing.Point(16, 80)
        Me.BtnSkynetini.Name = "BtnSkynetini"
        Me.BtnSkynetini.Size = New System.Drawing.Size(248, 40)
        Me.BtnSkynetini.TabIndex = 1
        Me.BtnSkynetini.Text = "Edit &SylaTro"
        Me.BtnSkynetini.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnRegex
        '
        Me.BtnRegex.BackColor = System.Drawing.Color.Black
        Me.BtnRegex.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnRegex.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnRegex.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnRegex.ForeColor = System.Drawing.Color.Silver
        Me.BtnRegex.Image = CType(resources.GetObject("BtnRegex.Image"), System.Drawing.Image)
        Me.BtnRegex.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnRegex.Location = New System.Drawing.Point(16, 128)
        Me.BtnRegex.Name = "BtnRegex"
        Me.BtnRegex.Size = New System.Drawing.Size(248, 40)
        Me.BtnRegex.TabIndex = 2
        Me.BtnRegex.Text = "Edit &Regex"
        Me.BtnRegex.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnMem
        '
        Me.BtnMem.BackColor = System.Drawing.Color.Transparent
        Me.BtnMem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnMem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMem.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnMem.ForeColor = System.Drawing.Color.SlateGray
        Me.BtnMem.Image = CType(resources.GetObject("BtnMem.Image"), System.Drawing.Image)
        Me.BtnMem.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnMem.Location = New System.Drawing.Point(72, 544)
        Me.BtnMem.Name = "BtnMem"
        Me.BtnMem.Size = New System.Drawing.Size(168, 40)
        Me.BtnMem.TabIndex = 5
        Me.BtnMem.Text = "Refresh &Memory"
        Me.BtnMem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_Seting
        '
        Me.Btn_Seting.BackColor = System.Drawing.Color.Black
        Me.Btn_Seting.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Seting.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Seting.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Btn_Seting.ForeColor = System.Drawing.Color.Silver
        Me.Btn_Seting.Image = CType(resources.GetObject("Btn_Seting.Image"), System.Drawing.Image)
        Me.Btn_Seting.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Seting.Location = New System.Drawing.Point(16, 224)
        Me.Btn_Seting.Name = "Btn_Seting"
        Me.Btn_Seting.Size = New System.Drawing.Size(248, 40)
        Me.Btn_Seting.TabIndex = 6
        Me.Btn_Seting.Text = "Se&tting"
        Me.Btn_Seting.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.SlateGray
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(88, 536)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(168, 40)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "&Run SylaTro"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_Rules
        '
        Me.Btn_Rules.BackColor = System.Drawing.Color.Black
        Me.Btn_Rules.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Rules.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Rules.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Btn_Rules.ForeColor = System.Drawing.Color.Silver
        Me.Btn_Rules.Image = CType(resources.GetObject("Btn_Rules.Image"), System.Drawing.Image)
        Me.Btn_Rules.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Rules.Location = New System.Drawing.Point(16, 176)
        Me.Btn_Rules.Name = "Btn_Rules"
        Me.Btn_Rules.Size = New System.Drawing.Size(248, 40)
        Me.Btn_Rules.TabIndex = 3
        Me.Btn_Rules.Text = "Edit R&ules"
        Me.Btn_Rules.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabAbout
        '
        Me.LabAbout.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.LabAbout.BackColor = System.Drawing.Color.Transparent
        Me.LabAbout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabAbout.ForeColor = System.Drawing.Color.Silver
        Me.LabAbout.Location = New System.Drawing.Point(16, 306)
        Me.LabAbout.Name = "LabAbout"
        Me.LabAbout.Size = New System.Drawing.Size(56, 16)
        Me.LabAbout.TabIndex = 20
        Me.LabAbout.Text = "About..."
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(216, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 21
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 32)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Editor SylaTro"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(16, 64)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(248, 3)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(16, 280)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(248, 3)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.TabStop = False
        '
        'SysTry
        '
        Me.SysTry.ContextMenu = Me.Menu_Try
        Me.SysTry.Icon = CType(resources.GetObject("SysTry.Icon"), System.Drawing.Icon)
        Me.SysTry.Text = "Editor SylaTro"
        Me.SysTry.Visible = True
        '
        'Menu_Try
        '
        Me.Menu_Try.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu_SylaTro, Me.Menu_Regex, Me.Menu_Rules, Me.Menu_Spr_1, Me.Menu_About, Me.Menu_Spr_2, Me.Menu_Hidden, Me.Menu_Spr_3, Me.Menu_Exit})
        '
        'Menu_SylaTro
        '
        Me.Menu_SylaTro.Index = 0
        Me.Menu_SylaTro.RadioCheck = True
        Me.Menu_SylaTro.Text = "Edit &SylaTro"
        '
        'Menu_Regex
        '
        Me.Menu_Regex.Index = 1
        Me.Menu_Regex.Text = "Edit &Regex"
        '
        'Menu_Rules
        '
        Me.Menu_Rules.Index = 2
        Me.Menu_Rules.Text = "Edit R&ules"
        '
        'Menu_Spr_1
        '
        Me.Menu_Spr_1.Index = 3
        Me.Menu_Spr_1.Text = "-"
        '
        'Menu_About
        '
        Me.Menu_About.Index = 4
        Me.Menu_About.Text = "&About"
        '
        'Menu_Spr_2
        '
        Me.Menu_Spr_2.Index = 5
        Me.Menu_Spr_2.Text = "-"
        '
        'Menu_Hidden
        '
        Me.Menu_Hidden.Index = 6
        Me.Menu_Hidden.Text = "&Hidden"
        '
        'Menu_Spr_3
        '
        Me.Menu_Spr_3.Index = 7
        Me.Menu_Spr_3.Text = "-"
        '
        'Menu_Exit
        '
        Me.Menu_Exit.Index = 8
        Me.Menu_Exit.Text = "&Exit"
        '
        'FrmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(278, 338)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabAbout)
        Me.Controls.Add(Me.Btn_Rules)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Btn_Seting)
        Me.Controls.Add(Me.BtnMem)
        Me.Controls.Add(Me.BtnRegex)
        Me.Controls.Add(Me.BtnSkynetini)
        Me.Controls.Add(Me.BtnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TransparencyKey = System.Drawing.Color.Gray
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
