Partial Class FrmSylaTroINI
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents Line_6 As System.Windows.Forms.GroupBox
    Friend WithEvents Line_7 As System.Windows.Forms.GroupBox
    Friend WithEvents Lab_Diseqc_Pol As System.Windows.Forms.Label
    Friend WithEvents Lab_Diseqc_Option As System.Windows.Forms.Label
    Friend WithEvents Lab_Diseqc_Band As System.Windows.Forms.Label
    Friend WithEvents Lab_Diseqc_Position As System.Windows.Forms.Label
    Friend WithEvents Lab_Diseqc As System.Windows.Forms.Label
    Friend WithEvents GroupTop As System.Windows.Forms.GroupBox
    Friend WithEvents Prov_PidCount As System.Windows.Forms.Label
    Friend WithEvents Btn_ProvSave As System.Windows.Forms.Button
    Friend WithEvents Btn_Prov_DelPid As System.Windows.Forms.Button
    Friend WithEvents Btn_Prov_AddPid As System.Windows.Forms.Button
    Friend WithEvents Diseqc_Pol As System.Windows.Forms.ComboBox
    Friend WithEvents Diseqc_Option As System.Windows.Forms.ComboBox
    Friend WithEvents Diseqc_Band As System.Windows.Forms.ComboBox
    Friend WithEvents Diseqc_Position As System.Windows.Forms.ComboBox
    Friend WithEvents Lab_ProvSave As System.Windows.Forms.Label
    Friend WithEvents Btn_StreamrReder As System.Windows.Forms.Button
    Friend WithEvents ListPid As System.Windows.Forms.ListBox
    Friend WithEvents AddPid As System.Windows.Forms.TextBox
    Friend WithEvents PidCount As System.Windows.Forms.Label
    Friend WithEvents Lab_Count As System.Windows.Forms.Label
    Friend WithEvents Btn_SearchPid As System.Windows.Forms.Button
    Friend WithEvents Lab_AddNewPid As System.Windows.Forms.Label
    Friend WithEvents Btn_DelPid As System.Windows.Forms.Button
    Friend WithEvents Btn_AddPid As System.Windows.Forms.Button
    Friend WithEvents temp As System.Windows.Forms.TextBox
    Friend WithEvents LabTemp As System.Windows.Forms.Label
    Friend WithEvents incomplete As System.Windows.Forms.TextBox
    Friend WithEvents Labincomplete As System.Windows.Forms.Label
    Friend WithEvents Labok As System.Windows.Forms.Label
    Friend WithEvents ok As System.Windows.Forms.TextBox
    Friend WithEvents Btn_temp As System.Windows.Forms.Button
    Friend WithEvents Btn_out As System.Windows.Forms.Button
    Friend WithEvents Btn_incomplete As System.Windows.Forms.Button
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Menu_FileName As System.Windows.Forms.ContextMenu
    Friend WithEvents Menu_1 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_2 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_3 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_4 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_5 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_6 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_7 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_8 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_9 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_10 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_11 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_12 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_13 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_14 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_15 As System.Windows.Forms.MenuItem
#End Region

End Class
