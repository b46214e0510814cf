Imports System.IO

''' <summary>
''' Exercises FrmRegex against the example regex.txt: loading and drawing the list, filling a rule
''' from the suggestion menus, editing, deleting and writing the file, and opening the regex help.
''' Each test shows the form through WhileShown and first waits in Loaded until the list holds the
''' expected number of rules, since the rules arrive only after the form is shown. OpenEdit toggles
''' the edit panel open and asserts it ended visible. Threads stands in for the form's resource
''' manager to record which threads ask for images.
''' </summary>
Public Class RegexTests
    ' Load_Reg reads regex.txt once the form is shown.
    Private Shared Sub Loaded(ByVal Form As FrmRegex, ByVal Count As Integer)
        ' The wait gives up after ten seconds, so a list that never fills fails at the count
        ' assertion instead of hanging the run.
        Dim Until As Date = Now.AddSeconds(10)
        Do While Form.List_Regex.Items.Count < Count AndAlso Now < Until
            ' DoEvents lets the form's queued loading run on this thread while the test waits.
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        ' Once the count is reached, the extra pause and DoEvents let work still queued after the
        ' last item finish before the test reads the form.
        Threading.Thread.Sleep(100)
        Application.DoEvents()
    End Sub

    ' The splitter opens the edit panel, which holds Add, Edit, Delete, Yes and No.
    Private Shared Sub OpenEdit(ByVal Form As FrmRegex)
        ' Splitter_Click toggles the panel, so calling it while the panel is open would close it;
        ' the assertion catches that.
        Invoke(Form, "Splitter_Click", Form.Splitter, EventArgs.Empty)
        Assert.True(Form.Panel_Edit.Visible)
    End Sub

    ' Notes the threads that ask the form for its images.
    Private Class Threads
        Inherits Resources.ResourceManager
        ''' <summary>
        ''' Managed thread ids of every GetObject call, locked because the calls may come from any
        ''' thread.
        ''' </summary>
        Public Seen As New List(Of Integer)
        Public Sub New()
            ' Points at the resources in FrmRegex's assembly, so images come back as usual while
            ' the calls are recorded.
            MyBase.New("Editor_SylaTro.Resources", GetType(FrmRegex).Assembly)
        End Sub
        Public Overrides Function GetObject(ByVal Name As String) As Object
            SyncLock Seen
                Seen.Add(Threading.Thread.CurrentThread.ManagedThreadId)
            End SyncLock
            Return MyBase.GetObject(Name)
        End Function
    End Class

    <Fact>
    Public Sub ListShowsAndDrawsEachRuleAndItsFileLine()
        Dim Dir As String = Example()
        ' Rewriting "doc;Documents" as upper-case "DOC;HTML" gives the first rule an upper-case
        ' extension and group, checked at index 0.
        File.WriteAllText(Dir & "regex.txt", File.ReadAllText(Dir & "regex.txt").Replace("doc;Documents", "DOC;HTML"))
        Dim Form As New FrmRegex
        Dim Asked As New Threads
        ' Res is replaced before the form is shown, so every image request made while loading goes
        ' through Asked.
        GetType(FrmRegex).GetField("Res", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Form, Asked)
        WhileShown(Form, Sub()
                             Loaded(Form, 3)
                             ' Exactly three, not merely at least three as Loaded waits for.
                             Assert.Equal(3, Form.List_Regex.Items.Count)
                             ' The rules are loaded on the form's own thread.
                             Assert.All(Asked.Seen, Sub(Id) Assert.Equal(Threading.Thread.CurrentThread.ManagedThreadId, Id))
                             ' Upper-case letters, of BLOCK and ALL too, are read in an extension and a group.
                             Form.List_Regex.SelectedIndex = 0
                             Assert.Equal("DOC", Form.Text_Ext.Text)
                             Assert.Equal("HTML", Form.Text_GExt.Text)
                             Form.List_Regex.SelectedIndex = 1
                             Assert.Equal("80C080", Form.Text_Color.Text)
                             Assert.True(Form.Radio_M.Checked)
                             Assert.Equal("image/jpeg", Form.Text_Content.Text)
                             Assert.Equal("jpg", Form.Text_Ext.Text)
                             Assert.Equal("Pictures", Form.Text_GExt.Text)
                             Assert.True(Form.Check_GAll.Checked)
                             ' In the file line, the "t" goes with Radio_M being checked and the
                             ' trailing "ALL" with Check_GAll.
                             Assert.Equal("80C080 t image/jpeg" & vbTab & vbTab & "jpg;Pictures;ALL", Form.Text_File.Text)
                             Form.List_Regex.SelectedIndex = 2
                             Assert.True(Form.Check_Block.Checked)
                             ' The third rule ends in BLOCK with the "b" marker and content MZ,
                             ' which sets Check_Block.
                             Assert.Equal("FF0000 b MZ" & vbTab & vbTab & "BLOCK", Form.Text_File.Text)

                             ' The rule's row drawn by the list's own handler: its colour swatch, and text in each column.
                             Using Row As New Bitmap(Form.List_Regex.Width, 15), G As Graphics = Graphics.FromImage(Row)
                                 G.Clear(Color.White)
                                 ' Index 1 asks the handler to draw the second rule, the 80C080
                                 ' one, into a 15-pixel-high white bitmap with black text.
                                 Dim Draw As New DrawItemEventArgs(G, Form.List_Regex.Font, New Rectangle(0, 0, Row.Width, 15), 1, DrawItemState.None, Color.Black, Color.White)
                                 Invoke(Form, "List_Regex_DrawItem", Form.List_Regex, Draw)
                                 Dim Columns As String = Form.List_header.Text
                                 ' At gives the x where a column name starts in List_header's
                                 ' text, measured over the header text before it with trailing
                                 ' spaces counted, so the drawn row is checked against the
                                 ' header's columns.
                                 Dim At = Function(Name As String) CInt(G.MeasureString(Columns.Substring(0, Columns.IndexOf(Name)), Form.List_header.Font, New PointF(0, 0), New StringFormat(StringFormatFlags.MeasureTrailingSpaces)).Width)
                                 ' Two pixels into the Color column, at mid-height y = 7, must be
                                 ' the rule's swatch colour.
                                 Assert.Equal(ColorTranslator.FromHtml("#80C080").ToArgb, Row.GetPixel(At("Color") + 2, 7).ToArgb)
                                 For Each Name As String In New String() {"Ext", "Group", "Type", "Content"}
                                     Dim Inked As Boolean = False
                                     ' A column counts as drawn if any pure black pixel lies
                                     ' within its first 21 pixels across the row's full height.
                                     For x As Integer = At(Name) To At(Name) + 20
                                         For y As Integer = 0 To 14
                                             If Row.GetPixel(x, y).ToArgb = Color.Black.ToArgb Then Inked = True
                                         Next
                                     Next
                                     Assert.True(Inked, Name)
                                 Next
                             End Using
                         End Sub)
    End Sub

    <Fact>
    Public Sub EverySuggestionFillsTheRuleAndYesAddsIt()
        Example()
        Dim Form As New FrmRegex
        WhileShown(Form, Sub()
                             Loaded(Form, 3)
                             OpenEdit(Form)
                             ' With no rule selected, No leaves nothing to delete.
                             Form.Btn_Add.PerformClick()
                             Form.BtnNo.PerformClick()
                             Form.Btn_Del.PerformClick()
                             Form.BtnYes.PerformClick()
                             Assert.Equal(3, Form.List_Regex.Items.Count)
                             Form.Btn_Add.PerformClick()
                             ' Radio_B is set before the suggestions so the rule added at the end
                             ' is written with "b", as its file line expects.
                             Form.Radio_B.Checked = True
                             ' Walks every item of both suggestion menus, nested as kind, group
                             ' and suggestion.
                             For Each Kind As MenuItem In New MenuItem() {Form.MenuMimeType, Form.MenuBegin}
                                 For Each Group As MenuItem In Kind.MenuItems
                                     For Each Suggestion As MenuItem In Group.MenuItems
                                         ' Clearing the content first means each assertion sees
                                         ' what this suggestion wrote, not what an earlier one
                                         ' left.
                                         Form.Text_Content.Text = ""
                                         Suggestion.PerformClick()
                                         Dim Caption As String = Suggestion.Text
                                         ' The caption is split at tabs: content is the part
                                         ' before the first tab, the extension is the last part
                                         ' lower-cased, and the group is the parent item's
                                         ' caption.
                                         Assert.Equal(Caption.Split(ControlChars.Tab)(0), Form.Text_Content.Text)
                                         Assert.Equal(Caption.Split(ControlChars.Tab).Last.ToLower, Form.Text_Ext.Text)
                                         Assert.Equal(Group.Text, Form.Text_GExt.Text)
                                     Next
                                 Next
                             Next
                             ' The last pick before Yes; the expected line shows it gives colour
                             ' 8080C0, the archive pattern, extension "iso.rar" and group "CD
                             ' Image".
                             Form.MB_CD_3.PerformClick()
                             Form.BtnYes.PerformClick()
                             ' Yes adds the filled rule as a fourth item.
                             Assert.Equal(4, Form.List_Regex.Items.Count)
                             Assert.Equal("8080C0 b (PK|Rar!|7z|ACE).*\.iso" & vbTab & vbTab & "iso.rar;CD Image", Form.Text_File.Text)
                         End Sub)
    End Sub

    <Fact>
    Public Sub EditDeleteAndApplyRewriteTheFileThatLoadsAgain()
        Dim Dir As String = Example()
        Dim Form As New FrmRegex
        WhileShown(Form, Sub()
                             Loaded(Form, 3)
                             OpenEdit(Form)
                             ' Opening the panel again shows the first rule once more, after Add and No cleared it.
                             Form.List_Regex.SelectedIndex = 0
                             Form.Btn_Add.PerformClick()
                             Form.BtnNo.PerformClick()
                             Invoke(Form, "Splitter_Click", Form.Splitter, EventArgs.Empty)
                             OpenEdit(Form)
                             Assert.Equal("application/msword", Form.Text_Content.Text)
                             ' An allowed rule right after a blocked one shows its own extension.
                             Form.List_Regex.SelectedIndex = 2
                             Form.List_Regex.SelectedIndex = 0
                             Assert.Equal("doc", Form.Text_Ext.Text)
                             ' Edit changes only the first rule's content; Yes keeps the change.
                             Form.Btn_Edit.PerformClick()
                             Form.Text_Content.Text = "application/vnd.ms-word"
                             Form.BtnYes.PerformClick()
                             Form.List_Regex.SelectedIndex = 2
                             ' Deletes the third rule, the blocked MZ one, so two remain in the
                             ' file.
                             Form.Btn_Del.PerformClick()
                             Form.BtnYes.PerformClick()
                             ' Apply writes regex.txt, which is read after the form closes.
                             Form.Btn_Apply.PerformClick()
                         End Sub)
        ' The first rule keeps its colour, group and extension with the new content; the second
        ' rule is written unchanged.
        Assert.Equal(New String() {"8080C0 t application/vnd.ms-word" & vbTab & vbTab & "doc;Documents", _
                                   "80C080 t image/jpeg" & vbTab & vbTab & "jpg;Pictures;ALL"}, File.ReadAllLines(Dir & "regex.txt"))
        ' Showing the same instance again loads the rewritten file, so the list holds two rules.
        WhileShown(Form, Sub()
                             Loaded(Form, 2)
                             ' Opened again with no rule selected, Delete deletes nothing.
                             Form.Btn_Del.PerformClick()
                             Form.BtnYes.PerformClick()
                             Assert.Equal(2, Form.List_Regex.Items.Count)
                             Form.List_Regex.SelectedIndex = 0
                             Assert.Equal("application/vnd.ms-word", Form.Text_Content.Text)
                             Assert.Equal("Documents", Form.Text_GExt.Text)
                         End Sub)
    End Sub

    <Fact>
    Public Sub RegularExpressionsHelpOpensItsWindow()
        Example()
        Dim Form As New FrmRegex
        ' The help form is taken from its field before showing, so the handler is attached to the
        ' instance the menu shows.
        Dim Help As FrmRegular = CType(Field(Form, "FRegular"), FrmRegular)
        Dim Opened As Boolean = False
        AddHandler Help.VisibleChanged, Sub()
                                            ' Closing through Btn_Close from a queued call lets
                                            ' the menu click return.
                                            If Help.Visible Then Opened = True : Help.BeginInvoke(New Action(AddressOf Help.Btn_Close.PerformClick))
                                        End Sub
        WhileShown(Form, Sub()
                             Loaded(Form, 3)
                             Form.Menu_Help_Regular.PerformClick()
                         End Sub)
        ' Opened is set only if the help form became visible.
        Assert.True(Opened)
    End Sub
End Class
