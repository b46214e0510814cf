' Declares the controls and private working fields of a Windows Forms dialog that derives from
' Form. The controls are Friend WithEvents fields, so methods in the class can attach to their
' events with Handles clauses, and assigning a new object to such a field moves those handlers to
' it. The private fields hold state the form's code shares between its event handlers: three
' integers, several strings, a GetList reference and a drawing Image.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Partial Public Class FrmRegex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each WithEvents field starts as Nothing, and Handles-bound methods receive a control's
    ''' events only after an object is assigned to it. Friend access lets other code in the same
    ''' assembly reach the control directly.
    ''' </summary>
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
    ''' <summary>
    ''' ColorDialog is modal: ShowDialog blocks until the user closes it, and its Color property
    ''' holds the user's pick only when the returned DialogResult is OK.
    ''' </summary>
    Friend WithEvents ColorDlg As System.Windows.Forms.ColorDialog
    Friend WithEvents Btn_Add As System.Windows.Forms.Button
    Friend WithEvents Btn_Edit As System.Windows.Forms.Button
    Friend WithEvents Btn_Del As System.Windows.Forms.Button
    Friend WithEvents BtnYes As System.Windows.Forms.Button
    Friend WithEvents BtnNo As System.Windows.Forms.Button
    ''' <summary>
    ''' One ToolTip component serves any number of controls; each control's tip text is registered
    ''' on it through SetToolTip rather than stored on the control itself.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Btn_Apply As System.Windows.Forms.Button
    Friend WithEvents Btn_Ok As System.Windows.Forms.Button
    ''' <summary>
    ''' ContextMenu is the older Windows Forms menu class; the MenuItem fields below are its
    ''' matching item type, which nests inside a ContextMenu or another MenuItem, not inside a
    ''' ContextMenuStrip.
    ''' </summary>
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' RadioButtons sharing the same parent container are mutually exclusive when AutoCheck is on,
    ''' so checking one of Radio_B and Radio_M clears the other.
    ''' </summary>
    Friend WithEvents Radio_B As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_M As System.Windows.Forms.RadioButton
    Friend WithEvents Btn_addT As System.Windows.Forms.Button
    Friend WithEvents Text_File As System.Windows.Forms.TextBox
    Friend WithEvents Text_Color As System.Windows.Forms.TextBox
    Friend WithEvents Text_Content As System.Windows.Forms.TextBox
    Friend WithEvents Text_Ext As System.Windows.Forms.TextBox
    Friend WithEvents Text_GExt As System.Windows.Forms.TextBox
    Friend WithEvents Check_GAll As System.Windows.Forms.CheckBox
    Friend WithEvents Line_Top As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Top As System.Windows.Forms.PictureBox
    Friend WithEvents Lab_Top As System.Windows.Forms.Label
    Friend WithEvents Panel_Top As System.Windows.Forms.Panel
    Friend WithEvents List_header As System.Windows.Forms.Label
    Friend WithEvents Line_List As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_List As System.Windows.Forms.Panel
    ''' <summary>
    ''' Splitter is declared as a PictureBox, not the Windows Forms Splitter control, so it has no
    ''' built-in drag-to-resize behaviour of its own.
    ''' </summary>
    Friend WithEvents Splitter As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_Splitter As System.Windows.Forms.Panel
    Friend WithEvents Line_1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_Edit As System.Windows.Forms.Panel
    Friend WithEvents Panel_Contents As System.Windows.Forms.Panel
    Friend WithEvents Check_Block As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Each menu item is a separate field rather than an array element, so each needs its own
    ''' handler or Handles entry; their order here does not set their order in a menu, which follows
    ''' the MenuItems collection.
    ''' </summary>
    Friend WithEvents MB_Exe_2 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Exe_1 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_CD_3 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_CD_2 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_CD_1 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Arc_7 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Arc_6 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Arc_5 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Arc_4 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Pic_13 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Pic_12 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Pic_11 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Pic_10 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Pic_9 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Arc_3 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Pic_8 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Pic_7 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Aud_1 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Pic_6 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Pic_5 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Pic_4 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Pic_3 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Pic_2 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Pic_1 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Txt_10 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Txt_9 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Arc_2 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Txt_8 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Txt_7 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Txt_4 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Txt_6 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Txt_5 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Txt_3 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Txt_2 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Txt_1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuDoc As System.Windows.Forms.MenuItem
    Friend WithEvents M_Doc_8 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Doc_7 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Arc_1 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Doc_6 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Doc_5 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Doc_4 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Doc_3 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Doc_2 As System.Windows.Forms.MenuItem
    Friend WithEvents M_Doc_1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuArchive As System.Windows.Forms.MenuItem
    Friend WithEvents MenuVideo As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Aud_6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem32 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuImege As System.Windows.Forms.MenuItem
    Friend WithEvents MenuText As System.Windows.Forms.MenuItem
    Friend WithEvents MenuBegin As System.Windows.Forms.MenuItem
    Friend WithEvents MenuMimeType As System.Windows.Forms.MenuItem
    Friend WithEvents Lab_Counter As System.Windows.Forms.Label
    ''' <summary>
    ''' Like ColorDlg, OpenFileDialog returns a DialogResult from ShowDialog, and its FileName is
    ''' meaningful only when that result is OK.
    ''' </summary>
    Friend WithEvents OpenDlg As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextRegex As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MB_Aud_5 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Vid_5 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Aud_4 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Doc_4 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Doc_5 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Doc_6 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Doc_7 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Pic_1 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Vid_4 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Pic_2 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Pic_3 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Pic_4 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Pic_5 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Aud_3 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Vid_1 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Vid_2 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Vid_3 As System.Windows.Forms.MenuItem
    Friend WithEvents MB_Aud_2 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The components container is an IContainer reference that stays Nothing until code assigns
    ''' it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region "Composants Windows Form"
#Region " Menus "

#End Region

#End Region

#Region " Déclaration des variables "

    Private BTN, S, I As Integer            ' Les Boutons, souris et compteur.
    ''' <summary>
    ''' This string and each string field below it start as Nothing until code assigns them.
    ''' </summary>
    Private sExt As String                  ' Les extension.
    ''' <summary>
    ''' Item starts as Nothing, so reading its members before a GetList instance is assigned throws
    ''' a NullReferenceException.
    ''' </summary>
    Private Item As GetList                 ' Type Extension - Bouton menu.  
    Private sItem As String                 ' Type Extension - Bouton check.
    Private sView As String                 ' Type Extension - Bouton menu contexte.
    Private sGExt As String                 ' Type Extension - Textbox Groupe.

    Private sGAll As String                 ' Type Extension - Valeur check.
    Private sType As String                 ' Type Fichier.
    Private sColor As String                ' Couleur.
    Private sBLOCK As String                ' Blocage de type.
    Private sContent As String              ' Contenue du type

    ''' <summary>
    ''' Since this field is named Image, the bare name Image inside the class refers to the field,
    ''' so the type has to be written in full as System.Drawing.Image.
    ''' </summary>
    Private Image As System.Drawing.Image   ' Image pour la couleur. 

    ' Ressources.

#End Region

End Class
