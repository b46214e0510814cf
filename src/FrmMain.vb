Imports System
Imports System.Resources
Imports System.IO



Public Class FrmMain

    Private Declare Function _controlfp Lib "msvcrt.dll" (ByVal IN_New As Integer, ByVal IN_Mask As Integer) As Integer
    Private Sub FixFPU()
        ' Only the bits in the mask change, so this sets just the invalid-operation bit of the FPU
        ' control word, masking that floating-point exception for this thread. It runs before
        ' InitializeComponent so the setting is in place while the controls are built.
        _controlfp(&H8001F, &H10)
    End Sub

    Public Sub New()
        MyBase.New()

        'Esta chamada é necessária pelo Windows Form Designer.
        FixFPU()
        InitializeComponent()

        'Adicione qualquer inicialização depois da chamada a InitializeComponent()
    End Sub

#Region "variaveis"
    ''' <summary>
    ''' Each dialog is created once and reused, so it keeps its state between openings.
    ''' </summary>
    Private FrmSylaTroINI As New FrmSylaTroINI
    Private FrmSetting As New FrmSetting
    Private FrmRules As New FrmRules
    Private FrmRegex As New FrmRegex
    Private FrmAbout As New FrmAbout
    Private WithEvents Balloon As Balloon
#End Region

    Public Res As New ResourceManager("Editor_SylaTro.Resources", Me.GetType.Assembly)

    <STAThread()> Shared Sub Main()
        Application.EnableVisualStyles()
        Application.DoEvents()
        Application.Run(New FrmMain)
    End Sub

#Region "Menu da Bandeja"
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        MyBase.WndProc(m)
        ' 1001 is the ID that the About item gets in FrmMain_Load.
        ' Default handling runs first, so the other system menu commands still work.
        If m.Msg = WM_SYSCOMMAND Then
            If m.WParam.ToString = "1001" Then
                Me.FrmAbout.ShowDialog()
            End If
        End If
    End Sub
#End Region


    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Balloon = New Balloon(Me.SysTry)
        ' For a string, "= Nothing" is also true for "", so an empty path falls back to FilePath.
        If SylaTro_Path = Nothing Then
            PathINI = FilePath("sylatro.ini", False)
            PathRegex = FilePath("regex.txt", False)
            PathRules = FilePath("rules.txt", False)
            PathProvider = FilePath("provider.ini", False)
        Else
            ' Setting opens once, and only while its box is empty.
            Dim Result As DialogResult = Windows.Forms.DialogResult.OK
            If Me.FrmSetting.txt_SylaTroPath.Text = "" Then
                Result = Me.FrmSetting.ShowDialog()
            End If
            ' The file names are appended directly, so SylaTro_Path must end with a separator, as
            ' in "C:\SylaTro\" & "sylatro.ini". If the dialog is not closed with OK, all four paths
            ' are left as Nothing.
            If Result = Windows.Forms.DialogResult.OK Then
                PathINI = SylaTro_Path & "sylatro.ini"
                PathRegex = SylaTro_Path & "regex.txt"
                PathRules = SylaTro_Path & "rules.txt"
                PathProvider = SylaTro_Path & "provider.ini"
            Else
                PathINI = Nothing
                PathRegex = Nothing
                PathRules = Nothing
                PathProvider = Nothing
            End If
        End If


        TempFileInfo.Attributes = IO.FileAttributes.Temporary
        Dim hMenu As Integer = GetSystemMenu(Me.Handle.ToInt32, False)
        ' The separator gets ID 1000. The 1001 on the next line must match the check in
        ' WndProc.
        AppendMenu(hMenu, MFT_SEPARATOR, 1000, "")
        AppendMenu(hMenu, 0, 1001, "&About...")
        Me.Balloon.ShowBalloon("Editor SylaTro ", "Version 2.0.0", Editor_SylaTro.Balloon.BalloonTypes.InformationBalloon)

    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Try
            File.Delete(TempFile)
        Catch
        End Try
        Application.Exit()

    End Sub

    Private Sub FrmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' Errors while deleting the temp file are ignored so that closing still goes ahead.
            File.Delete(TempFile)
            ' The tray icon is taken down while the display is still open: under Mono, an icon
            ' left shown is taken down by its finalizer after the display has closed, and the
            ' program ends with an error.
            SysTry.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnSkynetini_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSkynetini.Click
        Me.FrmSylaTroINI.ShowDialog()
    End Sub

    Private Sub Btn_Seting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Seting.Click
        ' Ok on a folder that exists moves the four files there; Cancel changes nothing. Mono keeps
        ' the result of the last opening, which a Cancel after an earlier Ok would return again.
        Me.FrmSetting.DialogResult = Windows.Forms.DialogResult.None
        If Me.FrmSetting.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PathINI = SylaTro_Path & "sylatro.ini"
            PathRegex = SylaTro_Path & "regex.txt"
            PathRules = SylaTro_Path & "rules.txt"
            PathProvider = SylaTro_Path & "provider.ini"
        End If
    End Sub
    Private Sub Btn_Rules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Rules.Click
        Me.FrmRules.ShowDialog()
    End Sub

    Private Sub BtnRegex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRegex.Click
        Me.FrmRegex.ShowDialog()
    End Sub

    Private Sub LabAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabAbout.Click
        Me.FrmAbout.ShowDialog()
    End Sub

    Private Sub LabAbout_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabAbout.MouseHover
        LabAbout.ForeColor = Color.Gainsboro
    End Sub
    Private Sub LabAbout_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabAbout.MouseLeave
        LabAbout.ForeColor = Color.Silver
    End Sub
    Private Sub LabAbout_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabAbout.MouseDown
        LabAbout.ForeColor = Color.White
    End Sub

#Region "SysTry"
    Private Sub Menu_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Exit.Click
        Application.Exit()
    End Sub

    Private Sub Menu_Hidden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Hidden.Click
        If Me.Visible = True Then
            Me.Hide()
            Menu_Hidden.Text = "Show"
        Else
            Me.Show()
            Menu_Hidden.Text = "Hidden"
        End If
    End Sub

    Private Sub Menu_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_About.Click
        Me.FrmAbout.ShowDialog()
    End Sub
    Private Sub Menu_Rules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Rules.Click
        Me.FrmRules.ShowDialog()
    End Sub

    Private Sub Menu_Regex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex.Click
        Me.FrmRegex.ShowDialog()
    End Sub
    Private Sub Menu_SylaTro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_SylaTro.Click
        Me.FrmSylaTroINI.ShowDialog()

    End Sub

    Private Sub SysTry_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SysTry.DoubleClick
        ' This is the same toggle as Menu_Hidden_Click. Keep both in step so the menu text matches
        ' the window state.
        If Me.Visible = True Then
            Me.Hide()
            Menu_Hidden.Text = "Show"
        Else
            Me.Show()
            Menu_Hidden.Text = "Hidden"

        End If

    End Sub
#End Region


End Class
