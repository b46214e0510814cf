Option Strict Off

Partial Public Class FrmRegex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers run right after MyBase.New, so this form exists before
    ''' InitializeComponent creates any control.
    ''' </summary>
    Private FRegular As New FrmRegular

    ''' <summary>
    ''' The base name must match the embedded resource name in this form's assembly. Renaming the
    ''' namespace or the resource file makes the first lookup throw at run time, not here.
    ''' </summary>
    Private Res As New System.Resources.ResourceManager("Editor_SylaTro.Resources", Me.GetType().Assembly)

    Public Sub New()
        MyBase.New()
        'Этот вызов является обязательным для конструктора форм Windows Forms.
        InitializeComponent()
        ' This switches on visual styles for the whole application, not just this dialog.
        Application.EnableVisualStyles()
    End Sub

    'Форма переопределяет dispose для очистки списка компонентов.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer adds no container components. The guard skips
        ' that case, and a finalizer call (disposing False) leaves managed objects alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This must always run so the base form frees its window handle.
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms

End Class
