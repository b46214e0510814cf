<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAbout
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmAbout))
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LinkForum = New System.Windows.Forms.LinkLabel()
        Me.LinkPage = New System.Windows.Forms.LinkLabel()
        Me.LinkMail = New System.Windows.Forms.LinkLabel()
        Me.Labby = New System.Windows.Forms.Label()
        Me.LabVer = New System.Windows.Forms.Label()
        Me.LabProduct = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnOK
        '
        Me.BtnOK.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnOK.Location = New System.Drawing.Point(210, 180)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.TabIndex = 0
        Me.BtnOK.Text = "&OK"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.LinkForum)
        Me.Panel1.Controls.Add(Me.LinkPage)
        Me.Panel1.Controls.Add(Me.LinkMail)
        Me.Panel1.Controls.Add(Me.Labby)
        Me.Panel1.Controls.Add(Me.LabVer)
        Me.Panel1.Controls.Add(Me.LabProduct)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(294, 168)
        Me.Panel1.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(208, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'LinkForum
        '
        Me.LinkForum.ActiveLinkColor = System.Drawing.Color.CornflowerBlue
        Me.LinkForum.ForeColor = System.Drawing.Color.Gray
        Me.LinkForum.LinkArea = New System.Windows.Forms.LinkArea(8, 23)
        Me.LinkForum.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkForum.LinkColor = System.Drawing.Color.LightSteelBlue
        Me.LinkForum.Location = New System.Drawing.Point(88, 136)
        Me.LinkForum.Name = "LinkForum"
        Me.LinkForum.Size = New System.Drawing.Size(192, 16)
        Me.LinkForum.TabIndex = 9
        Me.LinkForum.TabStop = True
        Me.LinkForum.Text = "Forum : www.forum.example"
        Me.LinkForum.VisitedLinkColor = System.Drawing.Color.RoyalBlue
        '
        'LinkPage
        '
        Me.LinkPage.ActiveLinkColor = System.Drawing.Color.CornflowerBlue
        Me.LinkPage.ForeColor = System.Drawing.Color.Gray
        Me.LinkPage.LinkArea = New System.Windows.Forms.LinkArea(0, 30)
        Me.LinkPage.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkPage.LinkColor = System.Drawing.Color.LightSteelBlue
        Me.LinkPage.Location = New System.Drawing.Point(126, 120)
        Me.LinkPage.Name = "LinkPage"
        Me.LinkPage.Size = New System.Drawing.Size(152, 16)
        Me.LinkPage.TabIndex = 8
        Me.LinkPage.TabStop = True
        Me.LinkPage.Text = "www.homepage.example"
        Me.LinkPage.VisitedLinkColor = System.Drawing.Color.RoyalBlue
        '
        'LinkMail
        '
        Me.LinkMail.ActiveLinkColor = System.Drawing.Color.CornflowerBlue
        Me.LinkMail.ForeColor = System.Drawing.Color.Gray
        Me.LinkMail.LinkArea = New System.Windows.Forms.LinkArea(9, 23)
        Me.LinkMail.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkMail.LinkColor = System.Drawing.Color.LightSteelBlue
        Me.LinkMail.Location = New System.Drawing.Point(88, 104)
        Me.LinkMail.Name = "LinkMail"
        Me.LinkMail.Size = New System.Drawing.Size(192, 16)
        Me.LinkMail.TabIndex = 7
        Me.LinkMail.TabStop = True
        Me.LinkMail.Text = "E-mail : contact@mail.example"
        Me.LinkMail.VisitedLinkColor = System.Drawing.Color.RoyalBlue
        '
        'Labby
        '
        Me.Labby.BackColor = System.Drawing.Color.Transparent
        Me.Labby.ForeColor = System.Drawing.Color.Gray
        Me.Labby.Location = New System.Drawing.Point(88, 80)
        Me.Labby.Name = "Labby"
        Me.Labby.Size = New System.Drawing.Size(192, 16)
        Me.Labby.TabIndex = 6
        Me.Labby.Text = "By J. Doe  © 2005 Sample Group"
        '
        'LabVer
        '
        Me.LabVer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabVer.ForeColor = System.Drawing.Color.DimGray
        Me.LabVer.Location = New System.Drawing.Point(50, 50)
        Me.LabVer.Name = "LabVer"
        Me.LabVer.Size = New System.Drawing.Size(88, 14)
        Me.LabVer.TabIndex = 4
        Me.LabVer.Text = "Version  2.0"
        '
        'LabProduct
        '
        Me.LabProduct.BackColor = System.Drawing.Color.Transparent
        Me.LabProduct.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabProduct.ForeColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.LabProduct.Location = New System.Drawing.Point(10, 17)
        Me.LabProduct.Name = "LabProduct"
        Me.LabProduct.Size = New System.Drawing.Size(166, 23)
        Me.LabProduct.TabIndex = 3
        Me.LabProduct.Text = "Editor SylaTro"
        '
        'FrmAbout
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.BtnOK
        Me.ClientSize = New System.Drawing.Size(294, 210)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BtnOK)
        Me.ForeColor = System.Drawing.Color.Silver
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FrmAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabProduct As System.Windows.Forms.Label
    Friend WithEvents Labby As System.Windows.Forms.Label
    Friend WithEvents LabVer As System.Windows.Forms.Label
    Friend WithEvents LinkMail As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkPage As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkForum As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
