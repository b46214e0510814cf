''' <summary>
''' Settings dialog that collects a folder path, checks it and stores it in Variables.SylaTro_Path
''' with a trailing backslash. The browse button fills the text box and writes the shared path right
''' away, so the path changes even if Cancel follows. OK rejects a blank or missing folder and
''' otherwise stores the path and closes the dialog.
''' </summary>
Public Class FrmSetting

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Closing without setting DialogResult to OK means the caller does not take a new folder.
    ''' </summary>
    Private Sub Btn_Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        Me.Close()
    End Sub

    Private Sub Btn_Ok_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Ok.Click

        ' In VB, = Nothing is also true for an empty string, so a blank box only beeps and
        ' refocuses.
        If txt_SylaTroPath.Text = Nothing Then
            API.MsgBeep(48)
            txt_SylaTroPath.Focus()
            Exit Sub
        End If

        If Not IO.Directory.Exists(txt_SylaTroPath.Text) Then
            MsgBox("Cant not fond this folder [ " & txt_SylaTroPath.Text & " ]" & vbNewLine _
                   & "Please select correct SylaTro location.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")
            txt_SylaTroPath.Focus()
            Exit Sub
        End If

        ' As Browser stores it, the path ends with a backslash.
        Variables.SylaTro_Path = If(txt_SylaTroPath.Text.EndsWith("\"), txt_SylaTroPath.Text, txt_SylaTroPath.Text & "\")
        ' A modal dialog closes when its result is set, and FrmMain takes OK as the new folder.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub Btn_GetPath_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_GetPath.Click
        ' The empty Catch swallows any exception from the dialog or the path assignment.
        Try

            ' The dialog opens at the typed folder if there is one, and otherwise at the desktop.
            If txt_SylaTroPath.Text <> Nothing Then
                FolderDLG.SelectedPath = txt_SylaTroPath.Text
            Else
                FolderDLG.RootFolder = Environment.SpecialFolder.Desktop
            End If

            If FolderDLG.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If FolderDLG.SelectedPath.Length > 2 Then
                    Me.txt_SylaTroPath.Text = FolderDLG.SelectedPath
                    If txt_SylaTroPath.Text.EndsWith("\") Then
                        Variables.SylaTro_Path = Me.txt_SylaTroPath.Text
                    Else
                        Variables.SylaTro_Path = Me.txt_SylaTroPath.Text & "\"
                    End If

                End If
            End If

        Catch

        End Try

    End Sub

End Class
