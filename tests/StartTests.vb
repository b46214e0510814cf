''' <summary>
''' Shows FrmMain with SylaTro_Path cleared while capturing native standard error, then checks that
''' the four paths sit beside the program and that the version line was written there.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowLoadsWithPathsBesideTheProgramAndShowsTheBalloon()
        Variables.SylaTro_Path = Nothing
        Dim Main As FrmMain = Nothing
        Dim Shell As String = NativeStderr(Sub() Main = ShownMain())
        Try
            Assert.True(Main.Visible)
            Dim Beside As String = Application.StartupPath & "\"
            Assert.Equal(Beside & "sylatro.ini", Variables.PathINI)
            Assert.Equal(Beside & "regex.txt", Variables.PathRegex)
            Assert.Equal(Beside & "rules.txt", Variables.PathRules)
            Assert.Equal(Beside & "provider.ini", Variables.PathProvider)
            Assert.Contains("Editor SylaTro : Version 2.0.0", Shell)
        Finally
            Main.Close()
        End Try
    End Sub
End Class
