Partial Class FrmSetting
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Btn_Ok As System.Windows.Forms.Button
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents txt_SylaTroPath As System.Windows.Forms.TextBox
    Friend WithEvents Btn_GetPath As System.Windows.Forms.Button
    Friend WithEvents FolderDLG As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupSylaTroPath As System.Windows.Forms.GroupBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Btn_Ok = New System.Windows.Forms.Button
        Me.Btn_Cancel = New System.Windows.Forms.Button
        Me.txt_SylaTroPath = New System.Windows.Forms.TextBox
        Me.Btn_GetPath = New System.Windows.Forms.Button
        Me.FolderDLG = New System.Windows.Forms.FolderBrowserDialog
        Me.GroupSylaTroPath = New System.Windows.Forms.GroupBox
        Me.GroupSylaTroPath.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_Ok
        '
        Me.Btn_Ok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Ok.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Ok.Location = New System.Drawing.Point(152, 113)
        Me.Btn_Ok.Name = "Btn_Ok"
        Me.Btn_Ok.TabIndex = 0
        Me.Btn_Ok.Text = "&Ok"
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Btn_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Cancel.Location = New System.Drawing.Point(232, 113)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.TabIndex = 1
        Me.Btn_Cancel.Text = "&Cancel"
        '
        'txt_SylaTroPath
        '
        Me.txt_SylaTroPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_SylaTroPath.Location = New System.Drawing.Point(8, 24)
        Me.txt_SylaTroPath.Name = "txt_SylaTroPath"
        Me.txt_SylaTroPath.Size = New System.Drawing.Size(280, 20)
        Me.txt_SylaTroPath.TabIndex = 3
        Me.txt_SylaTroPath.Text = ""
        '
        'Btn_GetPath
        '
        Me.Btn_GetPath.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_GetPath.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_GetPath.Location = New System.Drawing.Point(216, 48)
        Me.Btn_GetPath.Name = "Btn_GetPath"
        Me.Btn_GetPath.Size = New System.Drawing.Size(72, 23)
        Me.Btn_GetPath.TabIndex = 4
        Me.Btn_GetPath.Text = "Browser"
        '
        'FolderDLG
        '
        Me.FolderDLG.Description = "Select SylaTro Location"
        Me.FolderDLG.ShowNewFolderButton = False
        '
        'GroupSylaTroPath
        '
        Me.GroupSylaTroPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupSylaTroPath.Controls.Add(Me.Btn_GetPath)
        Me.GroupSylaTroPath.Controls.Add(Me.txt_SylaTroPath)
        Me.GroupSylaTroPath.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupSylaTroPath.Location = New System.Drawing.Point(10, 8)
        Me.GroupSylaTroPath.Name = "GroupSylaTroPath"
        Me.GroupSylaTroPath.Size = New System.Drawing.Size(296, 85)
        Me.GroupSylaTroPath.TabIndex = 5
        Me.GroupSylaTroPath.TabStop = False
        Me.GroupSylaTroPath.Text = " SylaTro Location "
        '
        'FrmSetting
        '
        Me.AcceptButton = Me.Btn_Ok
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.Btn_Cancel
        Me.ClientSize = New System.Drawing.Size(314, 144)
        Me.Controls.Add(Me.GroupSylaTroPath)
        Me.Controls.Add(Me.Btn_Cancel)
        Me.Controls.Add(Me.Btn_Ok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSetting"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setting"
        Me.GroupSylaTroPath.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
