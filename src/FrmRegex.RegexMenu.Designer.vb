Partial Class FrmRegex
    Inherits System.Windows.Forms.Form

    Friend WithEvents Pic_Color As System.Windows.Forms.Label
    Friend WithEvents Lab_Ext As System.Windows.Forms.Label
    Friend WithEvents Lab_Conten As System.Windows.Forms.Label
    Friend WithEvents Lab_Type As System.Windows.Forms.Label
    Friend WithEvents Lab_Color As System.Windows.Forms.Label
    Friend WithEvents List_Regex As System.Windows.Forms.ListBox
    Friend WithEvents Menu_Spr_1 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Spr_2 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_1 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_2 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_3 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_4 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_5 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_6 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_7 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_8 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_9 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_10 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_11 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_12 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_13 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_14 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_15 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_16 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_17 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Spr3 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Spr4 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Spr5 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_18 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Regex_19 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Spr6 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Help_Regular As System.Windows.Forms.MenuItem
End Class
