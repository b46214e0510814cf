Imports System.IO

''' <summary>
''' Drives a shown FrmMain and checks that its buttons, tray menu, system menu and tray icon open,
''' close or hide the windows it manages. Closing attaches a VisibleChanged handler that closes a
''' dialog as soon as it appears and returns a counter, so each click that shows a dialog returns
''' and can be counted. The dialogs are read from FrmMain's fields by name through Field, so the
''' handlers watch the same instances the buttons show. The tests that show FrmMain close it in
''' Finally, so a failed assertion leaves no window open.
''' </summary>
Public Class MainTests
    ' Closes Dialog each time it opens, and counts the openings.
    Private Shared Function Closing(ByVal Dialog As Form) As Func(Of Integer)
        ' Count is captured by both the handler and the returned lambda, so the caller reads the
        ' running total after its clicks.
        Dim Count As Integer = 0
        AddHandler Dialog.VisibleChanged, Sub()
                                              ' Close is queued with BeginInvoke rather than
                                              ' called inside the handler, so it runs after the
                                              ' form has finished becoming visible; the Visible
                                              ' check keeps the hide caused by closing from being
                                              ' counted.
                                              If Dialog.Visible Then Count += 1 : Dialog.BeginInvoke(New Action(AddressOf Dialog.Close))
                                          End Sub
        Return Function() Count
    End Function

    <Fact>
    Public Sub ButtonsAndTrayMenuOpenTheirDialogs()
        Dim Main As FrmMain = ShownMain()
        Example()
        Try
            ' Each row holds the name of the dialog's field, the button that opens it, and the
            ' tray menu item that opens it, or Nothing where there is none.
            For Each Job In New Object()() {New Object() {"FrmSylaTroINI", Main.BtnSkynetini, Main.Menu_SylaTro}, New Object() {"FrmRegex", Main.BtnRegex, Main.Menu_Regex}, _
                                            New Object() {"FrmRules", Main.Btn_Rules, Main.Menu_Rules}, New Object() {"FrmSetting", Main.Btn_Seting, Nothing}}
                Dim Opened As Func(Of Integer) = Closing(CType(Field(Main, CStr(Job(0))), Form))
                CType(Job(1), Button).PerformClick()
                If Job(2) IsNot Nothing Then CType(Job(2), MenuItem).PerformClick()
                ' A row with a menu item expects 2 openings, one from the button and one from the
                ' menu; FrmSetting expects 1.
                Assert.Equal(If(Job(2) Is Nothing, 1, 2), Opened())
            Next
        Finally
            Main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AboutOpensFromLabelTrayAndSystemMenuAndOkClosesIt()
        Dim Main As FrmMain = ShownMain()
        Try
            Dim About As FrmAbout = CType(Field(Main, "FrmAbout"), FrmAbout)
            Dim Opened As Integer = 0
            AddHandler About.VisibleChanged, Sub()
                                                 ' Pressing BtnOK from the queued call closes About
                                                 ' through its own handler, which the final Visible
                                                 ' assertion then checks.
                                                 If About.Visible Then Opened += 1 : About.BeginInvoke(New Action(AddressOf About.BtnOK.PerformClick))
                                             End Sub
            ' A Label has no PerformClick, so its click is raised through OnClick.
            Invoke(Main.LabAbout, "OnClick", EventArgs.Empty)
            Main.Menu_About.PerformClick()
            ' The About item that FrmMain_Load appends to the system menu sends command 1001.
            Invoke(Main, "WndProc", Message.Create(Main.Handle, &H112, New IntPtr(1001), IntPtr.Zero))
            ' Three openings: from the label, the tray menu and the system command.
            Assert.Equal(3, Opened)
            Assert.False(About.Visible)
        Finally
            Main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub HiddenAndTheTrayIconsDoubleClickHideAndShowTheWindow()
        Dim Main As FrmMain = ShownMain()
        Try
            Main.Menu_Hidden.PerformClick()
            Assert.False(Main.Visible)
            ' The item's caption follows the window's state: "Show" while hidden, "Hidden" while
            ' shown.
            Assert.Equal("Show", Main.Menu_Hidden.Text)
            Main.Menu_Hidden.PerformClick()
            Assert.True(Main.Visible)
            Assert.Equal("Hidden", Main.Menu_Hidden.Text)
            Invoke(Main.SysTry, "OnDoubleClick", EventArgs.Empty)
            Assert.False(Main.Visible)
            Assert.Equal("Show", Main.Menu_Hidden.Text)
            Invoke(Main.SysTry, "OnDoubleClick", EventArgs.Empty)
            Assert.True(Main.Visible)
        Finally
            Main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CancelAndExitDeleteTheTempFileAndEndTheProgram()
        For Each Ending As Action(Of FrmMain) In New Action(Of FrmMain)() {Sub(Main) Main.BtnCancel.PerformClick(), Sub(Main) Main.Menu_Exit.PerformClick()}
            Dim Main As FrmMain = ShownMain()
            Ending(Main)
            ' Both ways of ending must delete TempFile, dispose the window and leave no open form.
            Assert.False(File.Exists(Variables.TempFile))
            Assert.True(Main.IsDisposed)
            Assert.Empty(Application.OpenForms.Cast(Of Form))
            ' Drains messages left by the closing before the next pass shows a new main window.
            Application.DoEvents()
        Next
    End Sub
End Class
