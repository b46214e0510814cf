' Builds the options form: after the designer setup it fixes the client size and stacks every
' secondary panel at Panel_Main's position with the same background image, so they all overlap in
' one spot and look alike. It also holds a letter set, a resource lookup for this assembly, and
' the standard cleanup of designer components.
Imports Microsoft.Win32
Imports System.data.OleDb

Partial Public Class FrmSylaTroINI
    Inherits System.Windows.Forms.Form

    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez tout code d'initialisation après l'appel InitializeComponent().
        Me.ClientSize = New System.Drawing.Size(440, 385)

        ' Must follow InitializeComponent, since Panel_Main's location and image are only set
        ' there.
        Panel_TimeOut.Location = Panel_Main.Location
        Panel_Appearance.Location = Panel_Main.Location
        Panel_Colors.Location = Panel_Main.Location
        Panel_Tuner.Location = Panel_Main.Location
        Panel_Provider.Location = Panel_Main.Location
        Panel_Transponder.Location = Panel_Main.Location
        Panel_PID.Location = Panel_Main.Location
        Panel_Disk.Location = Panel_Main.Location
        Panel_FileName.Location = Panel_Main.Location
        Panel_TimeOut.BackgroundImage = Panel_Main.BackgroundImage
        Panel_Appearance.BackgroundImage = Panel_Main.BackgroundImage
        Panel_Colors.BackgroundImage = Panel_Main.BackgroundImage
        Panel_Tuner.BackgroundImage = Panel_Main.BackgroundImage
        Panel_Provider.BackgroundImage = Panel_Main.BackgroundImage
        Panel_Transponder.BackgroundImage = Panel_Main.BackgroundImage
        Panel_PID.BackgroundImage = Panel_Main.BackgroundImage
        Panel_Disk.BackgroundImage = Panel_Main.BackgroundImage
        Panel_FileName.BackgroundImage = Panel_Main.BackgroundImage
    End Sub

    Public CharSize As String = "bBkKmMgG"
    ''' <summary>
    ''' Resolves the "Editor_SylaTro.Resources" resources from the assembly containing this form's
    ''' type.
    ''' </summary>
    Dim Res As New System.Resources.ResourceManager("Editor_SylaTro.Resources", Me.GetType().Assembly)

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, managed components are left alone; components is Nothing if the
        ' designer created none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
