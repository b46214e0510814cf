' Reports status to the user by setting a label and an icon and playing a matching beep, and lets
' the keyboard open the file-name menu from its button.
Imports System.IO
Imports System.ComponentModel
Partial Public Class FrmSylaTroINI
    Inherits System.Windows.Forms.Form

#Region "顯示狀態"
    ''' <summary>
    ''' Pic picks the category: 0 to 3 beep and show their own icon, 10 shows the info icon without
    ''' a sound, and any other value ignores TxtInfo and shows the default caption.
    ''' </summary>
    Private Sub Info(ByVal Pic As Integer, ByVal TxtInfo As String)
        Select Case Pic
            Case 0 '資訊
                MsgBeep(&H0) : LabInfo.Text = TxtInfo
                Picinfo.Image = CType(Res.GetObject("Info.Image"), Image)
            Case 1 '警告
                MsgBeep(&H30) : LabInfo.Text = TxtInfo
                Picinfo.Image = CType(Res.GetObject("Warning.Image"), Image)
            Case 2 '錯誤
                MsgBeep(&H10) : LabInfo.Text = TxtInfo
                Picinfo.Image = CType(Res.GetObject("Error.Image"), Image)
            Case 3 '問題
                MsgBeep(&H40) : LabInfo.Text = TxtInfo
                Picinfo.Image = CType(Res.GetObject("Question.Image"), Image)
            Case 10 '不發出聲音
                LabInfo.Text = TxtInfo
                Picinfo.Image = CType(Res.GetObject("Info.Image"), Image)
            Case Else
                LabInfo.Text = "Editor SylaTro, Edit sylatro.ini File."
                Picinfo.Image = CType(Res.GetObject("Info.Image"), Image)
        End Select
    End Sub
#End Region

    Private Sub Btn_FileName_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Btn_FileName.KeyUp
        ' Space or Enter opens the menu anchored to the button, so it can be reached without a
        ' mouse.
        If e.KeyCode = Keys.Space Or e.KeyCode = Keys.Enter Then
            Me.Menu_FileName.Show(Btn_FileName, New Point(e.Control, e.Control))
        End If
    End Sub

End Class
