Partial Class FrmSylaTroINI
    Inherits System.Windows.Forms.Form

    Friend WithEvents c_cat_bg As System.Windows.Forms.Label
    Friend WithEvents c_cat_cursor1 As System.Windows.Forms.Label
    Friend WithEvents c_cat_cursor2 As System.Windows.Forms.Label
    Friend WithEvents c_stat_text As System.Windows.Forms.Label
    Friend WithEvents c_stat_bg As System.Windows.Forms.Label
    Friend WithEvents c_bar1 As System.Windows.Forms.Label
    Friend WithEvents c_bar2 As System.Windows.Forms.Label
    Friend WithEvents c_bar1_1 As System.Windows.Forms.Label
    Friend WithEvents c_bar2_1 As System.Windows.Forms.Label
    Friend WithEvents c_bar1_3 As System.Windows.Forms.Label
    Friend WithEvents c_bar2_3 As System.Windows.Forms.Label

    Friend WithEvents c_bar1_2 As System.Windows.Forms.Label
    Friend WithEvents c_bar2_2 As System.Windows.Forms.Label
    Friend WithEvents incomplete_ As System.Windows.Forms.TextBox
    Friend WithEvents autosave_time As System.Windows.Forms.TextBox
    Friend WithEvents nntp As System.Windows.Forms.CheckBox
    Friend WithEvents http As System.Windows.Forms.CheckBox
    Friend WithEvents processor As System.Windows.Forms.CheckBox
    Friend WithEvents streamreader As System.Windows.Forms.TextBox
    Friend WithEvents timeout_500m As System.Windows.Forms.TextBox
    Friend WithEvents timeout_100m As System.Windows.Forms.TextBox
    Friend WithEvents timeout_5m As System.Windows.Forms.TextBox
    Friend WithEvents timeout_1m As System.Windows.Forms.TextBox
    Friend WithEvents timeout_500k As System.Windows.Forms.TextBox
    Friend WithEvents timeout_100k As System.Windows.Forms.TextBox
    Friend WithEvents rep_timeout As System.Windows.Forms.TextBox
    Friend WithEvents tcp_timeout As System.Windows.Forms.TextBox
    Friend WithEvents font_size As System.Windows.Forms.NumericUpDown
    Friend WithEvents wh As System.Windows.Forms.TextBox
    Friend WithEvents ww As System.Windows.Forms.TextBox
    Friend WithEvents c_cat_text2 As System.Windows.Forms.Label
    Friend WithEvents c_cat_text2_0 As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents LabInfo As System.Windows.Forms.Label
    Friend WithEvents LabTimeOut As System.Windows.Forms.Label
    Friend WithEvents err_dump_period As System.Windows.Forms.TextBox
    Friend WithEvents incomplete_min_size As System.Windows.Forms.TextBox
    Friend WithEvents save_segments As System.Windows.Forms.CheckBox
    Friend WithEvents Lab_WideBand As System.Windows.Forms.Label
    Friend WithEvents Lab_HighBand As System.Windows.Forms.Label
    Friend WithEvents Lab_LowBand As System.Windows.Forms.Label
    Friend WithEvents LowBand As System.Windows.Forms.TextBox
End Class
