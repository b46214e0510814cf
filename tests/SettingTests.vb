''' <summary>
''' Checks that OK on FrmSetting moves the four file paths into the chosen folder and that a folder
''' that does not exist leaves them as they were. OkOnSetting attaches a handler to the form FrmMain
''' holds; when that form appears, the handler types the folder and queues OK, followed by Close if
''' OK left the form open; then it opens the form with the settings button.
''' </summary>
Public Class SettingTests
    Private Shared Sub OkOnSetting(ByVal Main As FrmMain, ByVal Folder As String)
        Dim Setting As FrmSetting = CType(Field(Main, "FrmSetting"), FrmSetting)
        AddHandler Setting.VisibleChanged, Sub()
                                               If Not Setting.Visible Then Exit Sub
                                               ' Typed into the box, as a user does.
                                               Setting.txt_SylaTroPath.Text = Folder.TrimEnd("\"c)
                                               Setting.BeginInvoke(New Action(Sub()
                                                                                  Setting.Btn_Ok.PerformClick()
                                                                                  ' Closing a form that OK left open lets the button
                                                                                  ' click that showed it return.
                                                                                  If Setting.Visible Then Setting.Close()
                                                                              End Sub))
                                           End Sub
        Main.Btn_Seting.PerformClick()
    End Sub

    <Fact>
    Public Sub OkMovesTheFourPathsAndAMissingFolderLeavesThem()
        ' Cleared so the paths start from what FrmMain sets on loading.
        Variables.SylaTro_Path = Nothing
        Dim Main As FrmMain = ShownMain()
        Try
            Dim Dir As String = Folder()
            OkOnSetting(Main, Dir)
            Assert.Equal(Dir & "sylatro.ini", Variables.PathINI)
            Assert.Equal(Dir & "regex.txt", Variables.PathRegex)
            Assert.Equal(Dir & "rules.txt", Variables.PathRules)
            Assert.Equal(Dir & "provider.ini", Variables.PathProvider)

            ' A missing folder gives one message captioned "Error" and leaves the paths set by the
            ' first OK.
            Dim Captions As List(Of String) = Answering(Sub() OkOnSetting(Main, Dir & "missing\"))
            Assert.Equal(New String() {"Error"}, Captions)
            Assert.Equal(Dir & "sylatro.ini", Variables.PathINI)
            Assert.Equal(Dir & "provider.ini", Variables.PathProvider)
        Finally
            Main.Close()
        End Try
    End Sub
End Class
