Imports System.IO

''' <summary>
''' Drives FrmRules over the example rules.txt and regex.txt: loading checked rules and the filter
''' list, adding, editing, deleting and writing rules, refusing an addition with no address, and
''' reopening after Cancel. Split toggles the edit panel through Splitter_Click. Pick answers a
''' right-click menu by queuing the item's click and the hiding of Menu_Add before raising the box's
''' MouseDown, so they run from the message loop after the menu has been opened. The rewrite test
''' shows the same form instance again to check that what Apply wrote loads back unchanged.
''' </summary>
Public Class RulesTests
    ' The splitter opens and closes the edit panel.
    Private Shared Sub Split(ByVal Form As FrmRules)
        Invoke(Form, "Splitter_Click", Form.Splitter, EventArgs.Empty)
    End Sub

    ' Right-clicks Box and picks Item from the menu that opens there.
    Private Shared Sub Pick(ByVal Form As FrmRules, ByVal Box As TextBox, ByVal Item As MenuItem)
        ' Queued rather than run now, so the item is picked and the menu hidden only after
        ' MouseDown has opened it.
        Form.BeginInvoke(New Action(Sub()
                                        Item.PerformClick()
                                        Invoke(Form.Menu_Add, "Hide")
                                    End Sub))
        ' The handler name is built from the box's name, so one helper serves both Text_Min and
        ' Text_Max; the right button is pressed at (2, 2).
        Invoke(Form, Box.Name & "_MouseDown", Box, New MouseEventArgs(MouseButtons.Right, 1, 2, 2, 0))
    End Sub

    <Fact>
    Public Sub LoadsTheRulesAndTheFilterEntriesOfRegex()
        Example()
        Dim Form As New FrmRules
        WhileShown(Form, Sub()
                             Assert.Equal(3, Form.List_Rules.Items.Count)
                             ' The first two rules are checked and the third is not.
                             Assert.Equal(New Boolean() {True, True, False}, Enumerable.Range(0, 3).Select(Function(i) Form.List_Rules.GetItemChecked(i)).ToArray)
                             Form.List_Rules.SelectedIndex = 1
                             Assert.True(Form.Radio_M.Checked)
                             Assert.Equal("00:11:22:33:44:55", Form.Text_IP.Text)
                             Assert.Equal("10K", Form.Text_Min.Text)
                             Assert.True(Form.Check_Block.Checked)
                             ' The combo shows the rule's filter entry.
                             Assert.Equal("jpg", Form.Combo_Filter.Text)
                             ' "doc" begins like "Documents", so it is passed over.
                             Assert.Equal(New String() {"Documents", "jpg", "Pictures"}, Form.Combo_Filter.Items.Cast(Of String))
                         End Sub)
    End Sub

    <Fact>
    Public Sub AddEditDeleteAndApplyWriteTheFileThatLoadsAgain()
        Dim Dir As String = Example()
        Dim Form As New FrmRules
        Dim Shown As New List(Of String)
        WhileShown(Form, Sub()
                             Split(Form)
                             Form.List_Rules.SelectedIndex = 0
                             ' With rule 0 selected, the added rule takes the first place in the
                             ' written file.
                             Form.Btn_Add.PerformClick()
                             Form.Radio_S.Checked = True
                             Form.Text_IP.Text = "127.0.0.30"
                             Form.Check_Allow.Checked = True
                             Form.Text_Min.Text = "2K"
                             Form.Text_Max.Text = "8M"
                             Form.Combo_Filter.Text = "doc"
                             Form.Btn_Yes.PerformClick()
                             Assert.Equal(4, Form.List_Rules.Items.Count)

                             Form.List_Rules.SelectedIndex = 1
                             Form.Btn_Edit.PerformClick()
                             Form.Text_Max.Text = "9M"
                             ' No discards the 9M change; the next Edit sets 6M, which is cleared
                             ' later.
                             Form.Btn_No.PerformClick()
                             Form.Btn_Edit.PerformClick()
                             Form.Text_Max.Text = "6M"
                             Form.Btn_Yes.PerformClick()
                             ' Rules with no sizes, a filter and a blocked pattern, load again.
                             Form.List_Rules.SelectedIndex = 2
                             Form.Btn_Edit.PerformClick()
                             Form.Text_Min.Text = ""
                             Form.Btn_Yes.PerformClick()
                             Form.List_Rules.SelectedIndex = 1
                             Form.Btn_Edit.PerformClick()
                             Form.Text_Min.Text = ""
                             Form.Text_Max.Text = ""
                             Form.Btn_Yes.PerformClick()

                             Form.List_Rules.SelectedIndex = 3
                             ' Del followed by No keeps the fourth row; Del followed by Yes
                             ' removes it, the originally unchecked rule.
                             Form.Btn_Del.PerformClick()
                             Form.Btn_No.PerformClick()
                             Form.Btn_Del.PerformClick()
                             Form.Btn_Yes.PerformClick()
                             ' The list text is recorded before Apply so the reopened form can be
                             ' compared item by item.
                             Shown.AddRange(Form.List_Rules.Items.Cast(Of Object).Select(Function(Rule) Rule.ToString))
                             Form.Btn_Apply.PerformClick()
                         End Sub)
        ' The rules with sizes cleared are written without brackets, and the blocked filter of the
        ' "m" rule is written as "-jpg".
        Assert.Equal(New String() {"s 127.0.0.30 +doc[2K-8M]", "s 127.0.0.10 +Documents", "m 00:11:22:33:44:55 + -jpg"}, _
                     File.ReadAllLines(Dir & "rules.txt"))
        ' Showing the same instance again reloads rules.txt and must list the same rules in the
        ' same order.
        WhileShown(Form, Sub() Assert.Equal(Shown, Form.List_Rules.Items.Cast(Of Object).Select(Function(Rule) Rule.ToString)))
    End Sub

    <Fact>
    Public Sub AddWithNoAddressStaysInEditing()
        Example()
        Dim Form As New FrmRules
        WhileShown(Form, Sub()
                             Split(Form)
                             ' With no row selected, No leaves nothing to delete.
                             Form.Btn_Add.PerformClick()
                             Form.Btn_No.PerformClick()
                             Form.Btn_Del.PerformClick()
                             Form.Btn_Yes.PerformClick()
                             Form.Btn_Add.PerformClick()
                             Form.Text_IP.Text = ""
                             ' Yes with an empty address adds nothing: Yes stays enabled and the
                             ' list stays disabled, so editing continues.
                             Form.Btn_Yes.PerformClick()
                             Assert.True(Form.Btn_Yes.Enabled)
                             Assert.False(Form.List_Rules.Enabled)
                             Assert.Equal(3, Form.List_Rules.Items.Count)
                             ' A file that can't be written is told.
                             Variables.PathRules = Folder() & "missing\rules.txt"
                             Assert.Equal(New String() {"Error"}, Answering(Sub() Form.Btn_Apply.PerformClick()))
                         End Sub)
    End Sub

    <Fact>
    Public Sub ReopenedAfterCancelTheSplitterAndTheSizeBoxesStillWork()
        Example()
        Dim Form As New FrmRules
        WhileShown(Form, Sub()
                             Form.List_Rules.SelectedIndex = 0
                             ' Cancel is pressed with a row selected; the second showing checks
                             ' that the splitter and size boxes work again.
                             Form.Btn_Cancel.PerformClick()
                         End Sub)
        WhileShown(Form, Sub()
                             Split(Form)
                             Assert.True(Form.Panel_Edit.Visible)
                             ' Opened again with no row selected, Delete deletes nothing.
                             Form.Btn_Del.PerformClick()
                             Form.Btn_Yes.PerformClick()
                             Assert.Equal(3, Form.List_Rules.Items.Count)
                             Form.List_Rules.SelectedIndex = 0
                             Form.Btn_Edit.PerformClick()
                             Dim Key As New KeyPressEventArgs("K"c)
                             ' A "K" keystroke is left unhandled, so the size box accepts that
                             ' unit letter.
                             Invoke(Form, "Text_Min_KeyPress", Form.Text_Min, Key)
                             Assert.False(Key.Handled)
                             Form.Text_Min.Text = "12"
                             Form.Text_Min.SelectionStart = 2
                             ' With the caret at the end of "12", Menu_1 writes "M" there, giving
                             ' "12M".
                             Pick(Form, Form.Text_Min, Form.Menu_1)
                             Assert.Equal("12M", Form.Text_Min.Text)
                             ' The menu of the Max box writes into Max.
                             Form.Text_Max.Text = "3"
                             Form.Text_Max.SelectionStart = 1
                             ' With the caret after "3", Menu_2 writes "G", giving "3G".
                             Pick(Form, Form.Text_Max, Form.Menu_2)
                             Assert.Equal("3G", Form.Text_Max.Text)
                             ' Min is unchanged, so the Max box's menu writes only into Max.
                             Assert.Equal("12M", Form.Text_Min.Text)
                             Form.Btn_No.PerformClick()
                             Split(Form)
                             ' After No, Split closes the open panel.
                             Assert.False(Form.Panel_Edit.Visible)
                         End Sub)
    End Sub
End Class
