Partial Class FrmRegular
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Btn_Close As System.Windows.Forms.Button
    Friend WithEvents Group_1 As System.Windows.Forms.GroupBox
    Friend WithEvents Text_Reg As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Text_Reg = New System.Windows.Forms.TextBox
        Me.Btn_Close = New System.Windows.Forms.Button
        Me.Group_1 = New System.Windows.Forms.GroupBox
        Me.Group_1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Text_Reg
        '
        Me.Text_Reg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Text_Reg.BackColor = System.Drawing.SystemColors.Control
        Me.Text_Reg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_Reg.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_Reg.ForeColor = System.Drawing.Color.Black
        Me.Text_Reg.Location = New System.Drawing.Point(10, 16)
        Me.Text_Reg.Multiline = True
        Me.Text_Reg.Name = "Text_Reg"
        Me.Text_Reg.ReadOnly = True
        Me.Text_Reg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_Reg.Size = New System.Drawing.Size(530, 432)
        Me.Text_Reg.TabIndex = 0
        Me.Text_Reg.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "^" & Global.Microsoft.VisualBasic.ChrW(9) & "Matches the position at the beginning of the" & _
            " input string. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "For example, ""^e"" matches any ""e"" that begins a" & _
            " string." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "$" & Global.Microsoft.VisualBasic.ChrW(9) & "Matches the position at the end of the input " & _
            "string. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "For example, ""e$"" matches any ""e"" that ends a string." & _
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "*" & Global.Microsoft.VisualBasic.ChrW(9) & "Matches the preceding character or sub-expression " & _
            "zero or more times. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "For example, zo* matches ""z"" and ""zoo""." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+" & _
            Global.Microsoft.VisualBasic.ChrW(9) & "Matches the preceding character or sub-expression one" & _
            " or more times." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "For example,'zo+' matches ""zo"" and ""zoo"" , but not" & _
            " ""z""." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "?" & Global.Microsoft.VisualBasic.ChrW(9) & "Matches the preceding character or sub-expression " & _
            "zero or one time. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "For example,""do(es)?"" matches the ""do"" in  ""do""or" & _
            " ""does""." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(9) & "x|z Matches either x or y." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "For example, 'z|" & _
            "food' matches ""z"" or ""food""." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "'(z|f)ood' matches ""zood"" or ""food"". " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[]" & Global.Microsoft.VisualBasic.ChrW(9) & "A character set. Matches any one of the encl" & _
            "osed characters. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "For example, '[abc]' matches the 'a' in ""plain"". " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[^]" & Global.Microsoft.VisualBasic.ChrW(9) & "A negative character set. Matches any c" & _
            "haracter not enclosed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "For example, '[^abc]' matches the 'p' in ""plain""." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\" & Global.Microsoft.VisualBasic.ChrW(110) & Global.Microsoft.VisualBasic.ChrW(9) & "A new line." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\w" & Global.Microsoft.VisualBasic.ChrW(9) & "Any word character - all alphanumeric characters" & _
            " plus the unde" & _
            "rscore." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\W" & Global.Microsoft.VisualBasic.ChrW(9) & "Complement of \w - find any non-word charact" & _
            "er." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\s" & Global.Microsoft.VisualBasic.ChrW(9) & "Any whitespace character." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\S" & Global.Microsoft.VisualBasic.ChrW(9) & "Complement of \s." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\d" & Global.Microsoft.VisualBasic.ChrW(9) & "Any digit 0-9. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\D" & _
            Global.Microsoft.VisualBasic.ChrW(9) & "Complement of \d." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\t" & Global.Microsoft.VisualBasic.ChrW(9) & "A tab." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\" & Global.Microsoft.VisualBasic.ChrW(9) & "Marks the next character as a special character, a " & _
            "literal, or a" & _
            " back reference." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "For example, 'n' matches the character ""n""." & _
            " '\n' matches a newline character." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "The sequence '\\' matches ""\"" and ""\(" & _
            """ matches ""(""."
        '
        'Btn_Close
        '
        Me.Btn_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Close.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Btn_Close.Location = New System.Drawing.Point(482, 474)
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.TabIndex = 1
        Me.Btn_Close.Text = "&Close"
        '
        'Group_1
        '
        Me.Group_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Group_1.Controls.Add(Me.Text_Reg)
        Me.Group_1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Group_1.Location = New System.Drawing.Point(8, 8)
        Me.Group_1.Name = "Group_1"
        Me.Group_1.Size = New System.Drawing.Size(546, 456)
        Me.Group_1.TabIndex = 2
        Me.Group_1.TabStop = False
        Me.Group_1.Text = " Regular Expression Syntax "
        '
        'FrmRegular
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(564, 504)
        Me.Controls.Add(Me.Group_1)
        Me.Controls.Add(Me.Btn_Close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmRegular"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Regular Expression"
        Me.Group_1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
