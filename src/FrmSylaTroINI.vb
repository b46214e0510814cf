' Declares the controls and class-level state of a Windows Forms window for editing program
' settings. The controls include a tree view, a set of panels for settings groups (main,
' time-outs, appearance, colours, tuner, provider, disk, transponder, PID and file name),
' open-file, font and colour dialogs, and OK, Apply, Close, Undo and Reset buttons. Two separate
' ClassINI references and a group of strings and flags make up the form's working state. Importing
' ClassINI itself lets its shared members and nested types be used here without the class name in
' front.
Imports Editor_SylaTro.ClassINI
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Drawing.Color
Imports System.Drawing.Imaging
Imports System.ComponentModel
Imports System.Resources
Imports System.Threading.Thread

Partial Public Class FrmSylaTroINI
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents lets methods in this class attach to these controls' events through Handles
    ''' clauses; replacing a control object moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents Lab_FEC As System.Windows.Forms.Label
    Friend WithEvents TV As System.Windows.Forms.TreeView
    Friend WithEvents Panel_TV As System.Windows.Forms.Panel
    Friend WithEvents GroupInfo As System.Windows.Forms.GroupBox
    Friend WithEvents LabTitle1 As System.Windows.Forms.Label
    Friend WithEvents LabTitle2 As System.Windows.Forms.Label
    Friend WithEvents LabTitle3 As System.Windows.Forms.Label
    Friend WithEvents LabTitle4 As System.Windows.Forms.Label
    Friend WithEvents LabTitle5 As System.Windows.Forms.Label
    Friend WithEvents LabTitle6 As System.Windows.Forms.Label
    Friend WithEvents LabTitle7 As System.Windows.Forms.Label
    Friend WithEvents LabTitle8 As System.Windows.Forms.Label
    Friend WithEvents LabTitle9 As System.Windows.Forms.Label
    Friend WithEvents Lab_incomplete_ As System.Windows.Forms.Label
    Friend WithEvents Lab_incomplete_min As System.Windows.Forms.Label
    Friend WithEvents Lab_autosave_time As System.Windows.Forms.Label
    Friend WithEvents Lab_err_dump As System.Windows.Forms.Label
    Friend WithEvents Lab_tcp_timeout As System.Windows.Forms.Label
    Friend WithEvents Lab_streamreader As System.Windows.Forms.Label
    Friend WithEvents Lab_rep_timeout As System.Windows.Forms.Label
    Friend WithEvents Lab_timeout_100k As System.Windows.Forms.Label
    Friend WithEvents Lab_timeout_500k As System.Windows.Forms.Label
    Friend WithEvents Lab_timeout_1m As System.Windows.Forms.Label
    Friend WithEvents Lab_timeout_5m As System.Windows.Forms.Label
    Friend WithEvents Lab_timeout_100m As System.Windows.Forms.Label
    Friend WithEvents Lab_timeout_500m As System.Windows.Forms.Label
    ''' <summary>
    ''' One open-file dialog, one font dialog (48) and one colour dialog (54) are declared, so each
    ''' kind of selection goes through a single shared dialog object.
    ''' </summary>
    Friend WithEvents FileDLG As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Lab_ww As System.Windows.Forms.Label
    Friend WithEvents Lab_wh As System.Windows.Forms.Label
    Friend WithEvents Lab_refresh As System.Windows.Forms.Label
    Friend WithEvents Lab_font As System.Windows.Forms.Label
    Friend WithEvents Lab_font_size As System.Windows.Forms.Label
    Friend WithEvents FontDLG As System.Windows.Forms.FontDialog
    Friend WithEvents Picinfo As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PanelBody As System.Windows.Forms.Panel
    Friend WithEvents Btn_OK As System.Windows.Forms.Button
    Friend WithEvents Btn_Apply As System.Windows.Forms.Button
    Friend WithEvents ColorDLG As System.Windows.Forms.ColorDialog
    Friend WithEvents Lab_Prov_Diseqc_Option As System.Windows.Forms.Label
    Friend WithEvents Lab_Prov_Diseqc_Position As System.Windows.Forms.Label
    Friend WithEvents Prov_Diseqc_Option As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The c_ labels here and at 89–91 are Label controls, not input boxes, so the values they show
    ''' can't be typed into directly.
    ''' </summary>
    Friend WithEvents c_bg As System.Windows.Forms.Label
    Friend WithEvents Panel_FileName As System.Windows.Forms.Panel
    Friend WithEvents LabTitle10 As System.Windows.Forms.Label
    Friend WithEvents LabFileName As System.Windows.Forms.Label
    Friend WithEvents Btn_Close As System.Windows.Forms.Button
    ''' <summary>
    ''' The file-name format, high-band and wide-band values are free-text TextBoxes, so nothing in
    ''' these declarations limits what can be typed into them.
    ''' </summary>
    Friend WithEvents name_format As System.Windows.Forms.TextBox
    Friend WithEvents Btn_FileName As System.Windows.Forms.Button
    Friend WithEvents HighBand As System.Windows.Forms.TextBox
    Friend WithEvents WideBand As System.Windows.Forms.TextBox
    Friend WithEvents Lab_AddProvider As System.Windows.Forms.Label
    Friend WithEvents Lab_ProviderList As System.Windows.Forms.Label
    Friend WithEvents LabDefaultFN As System.Windows.Forms.Label
    Friend WithEvents Btn_Undo As System.Windows.Forms.Button
    Friend WithEvents Prov_FEC As System.Windows.Forms.ComboBox
    Friend WithEvents Lab_Prov_FEC As System.Windows.Forms.Label
    Friend WithEvents Prov_SR As System.Windows.Forms.TextBox
    Friend WithEvents Lab_Prov_Diseqc_Band As System.Windows.Forms.Label
    Friend WithEvents Prov_Diseqc_Band As System.Windows.Forms.ComboBox
    Friend WithEvents Lab_Prov_Diseqc_Pol As System.Windows.Forms.Label
    Friend WithEvents Btn_Reset As System.Windows.Forms.Button
    Friend WithEvents Prov_Diseqc_Pol As System.Windows.Forms.ComboBox
    Friend WithEvents Lab_Prov_AddPid As System.Windows.Forms.Label
    Friend WithEvents Prov_AddPid As System.Windows.Forms.TextBox
    Friend WithEvents Prov_Freq As System.Windows.Forms.TextBox
    Friend WithEvents Lab_Prov_Pol As System.Windows.Forms.Label
    Friend WithEvents Lab_Prov_SR As System.Windows.Forms.Label
    Friend WithEvents Lab_Prov_Freq As System.Windows.Forms.Label
    ''' <summary>
    ''' Each menu item is declared with WithEvents, so a Click handler in this class can bind to it.
    ''' </summary>
    Friend WithEvents Menu_16 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Spr_7 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Spr_6 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Spr_5 As System.Windows.Forms.MenuItem
    Friend WithEvents c_cat_text1 As System.Windows.Forms.Label
    Friend WithEvents c_sort_eq As System.Windows.Forms.Label
    Friend WithEvents c_file_cursor As System.Windows.Forms.Label
    ''' <summary>
    ''' The provider name typed into AddProvider and the entries of ProviderList are separate
    ''' controls, so adding a provider and choosing one are separate steps.
    ''' </summary>
    Friend WithEvents ProviderList As System.Windows.Forms.ComboBox
    Friend WithEvents AddProvider As System.Windows.Forms.TextBox
    ''' <summary>
    ''' PIDs for a provider are held in a ListBox, and Prov_AddPid (80) is the single-line box next
    ''' to it.
    ''' </summary>
    Friend WithEvents Prov_ListPid As System.Windows.Forms.ListBox
    Friend WithEvents Menu_Spr_4 As System.Windows.Forms.MenuItem
    Friend WithEvents Lab_c_fade As System.Windows.Forms.Label
    Friend WithEvents Lab_fade_max As System.Windows.Forms.Label
    Friend WithEvents Lab_fade_step As System.Windows.Forms.Label
    Friend WithEvents Lab_fade_t1 As System.Windows.Forms.Label
    Friend WithEvents Lab_c_keep As System.Windows.Forms.Label
    ''' <summary>
    ''' These five Label fields share their names with the Lab_ caption labels at 96–100, which
    ''' pairs each displayed value with its caption.
    ''' </summary>
    Friend WithEvents c_fade As System.Windows.Forms.Label
    Friend WithEvents fade_max As System.Windows.Forms.Label
    Friend WithEvents fade_step As System.Windows.Forms.Label
    Friend WithEvents fade_t1 As System.Windows.Forms.Label
    Friend WithEvents c_keep As System.Windows.Forms.Label
    Friend WithEvents Prov_Diseqc_Position As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The transponder fields (Fec, Pol, SR, Provider, Freq) mirror the Prov_ fields used for a
    ''' provider, so the two sets must be kept apart when reading or writing values.
    ''' </summary>
    Friend WithEvents Fec As System.Windows.Forms.ComboBox
    Friend WithEvents Lab_Pol As System.Windows.Forms.Label
    Friend WithEvents Pol As System.Windows.Forms.ComboBox
    Friend WithEvents Lab_SR As System.Windows.Forms.Label
    Friend WithEvents SR As System.Windows.Forms.TextBox
    Friend WithEvents Provider As System.Windows.Forms.ComboBox
    Friend WithEvents Lab_Provider As System.Windows.Forms.Label
    Friend WithEvents Lab_Freq As System.Windows.Forms.Label
    Friend WithEvents Freq As System.Windows.Forms.TextBox
    Friend WithEvents Prov_Pol As System.Windows.Forms.ComboBox
    Friend WithEvents w_refresh As System.Windows.Forms.TextBox
    Friend WithEvents font_type As System.Windows.Forms.ComboBox
    Friend WithEvents PicTop As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each settings group has its own Panel, and PanelBody (51) and PanelTop (124) are further
    ''' panels alongside them.
    ''' </summary>
    Friend WithEvents Panel_PID As System.Windows.Forms.Panel
    Friend WithEvents LabTop As System.Windows.Forms.Label
    Friend WithEvents Panel_Transponder As System.Windows.Forms.Panel
    Friend WithEvents line_0 As System.Windows.Forms.GroupBox
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents Panel_Disk As System.Windows.Forms.Panel
    Friend WithEvents Panel_Provider As System.Windows.Forms.Panel
    Friend WithEvents Panel_Tuner As System.Windows.Forms.Panel
    Friend WithEvents Panel_Colors As System.Windows.Forms.Panel
    Friend WithEvents Panel_Appearance As System.Windows.Forms.Panel
    Friend WithEvents Panel_TimeOut As System.Windows.Forms.Panel
    Friend WithEvents Panel_Main As System.Windows.Forms.Panel
    Friend WithEvents Line_5 As System.Windows.Forms.GroupBox
    Friend WithEvents line_4 As System.Windows.Forms.GroupBox
    Friend WithEvents line_3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents line_2 As System.Windows.Forms.GroupBox
    Friend WithEvents line_1 As System.Windows.Forms.GroupBox
    Friend WithEvents Menu_Spr_2 As System.Windows.Forms.MenuItem
    Friend WithEvents Menu_Spr_3 As System.Windows.Forms.MenuItem

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

#Region " Code Windows Form Designer "

#End Region

#Region "Componentes do formulario"

#End Region

#Region "Dichiarazione Variabili e Matrici INI"

    ''' <summary>
    ''' Dim at class level declares a Private field, so this counter and the fields below are shared
    ''' by every method of the form rather than local to one.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' INI and ProvINI (164) are separate ClassINI references; both are Nothing until assigned, and
    ''' calling a member on either before that throws NullReferenceException.
    ''' </summary>
    Dim INI As ClassINI
    Dim FileNF As String
    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until it is assigned or ReDim is used;
    ''' reading its Length before then throws.
    ''' </summary>
    Dim List() As String
    Dim sDiSEqC As String
    ''' <summary>
    ''' Boolean fields start as False, so NoError and SaveAndClose (170) read as False until code
    ''' sets them.
    ''' </summary>
    Dim NoError As Boolean
    Dim Prov_sFec As String
    Dim Prov_sPol As String
    Dim ProvINI As ClassINI
    ''' <summary>
    ''' The DiSEqC and polarisation strings start as Nothing, not as an empty string, until
    ''' assigned.
    ''' </summary>
    Dim DiSEqC_Pos As String
    Dim DiSEqC_Opt As String
    Dim ContentMask As String
    Dim DiSEqC_sPol As String
    Dim DiSEqC_sBand As String
    Dim SaveAndClose As Boolean
    ''' <summary>
    ''' Holds exactly eleven characters, the period followed by the ten decimal digits. A test
    ''' against this set therefore accepts "12.5" character by character but rejects a comma, minus
    ''' sign or space.
    ''' </summary>
    Private Const Digit As String = ".0123456789"

#End Region

End Class
