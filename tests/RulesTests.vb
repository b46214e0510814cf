Imports System.IO

Public Class RulesTests
    ' The splitter opens and closes the edit panel.
    Private Shared Sub Split(ByVal Form As FrmRules)
        Invoke(Form, "Splitter_Click", Form.Splitter, EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub LoadsTheRulesAndTheFilterEntriesOfRegex()
        Example()
        Dim Form As New FrmRules
        WhileShown(Form, Sub()
                             Assert.Equal(3, Form.List_Rules.Items.Count)
                             Assert.Equal(New Boolean() {True, True, False}, Enumerable.Range(0, 3).Select(Function(i) Form.List_Rules.GetItemChecked(i)).ToArray)
                             Form.List_Rules.SelectedIndex = 1
                             Assert.True(Form.Radio_M.Checked)
                             Assert.Equal("00:11:22:33:44:55", Form.Text_IP.Text)
                             Assert.Equal("10K", Form.Text_Min.Text)
                             Assert.True(Form.Check_Block.Checked)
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
                             Form.Btn_No.PerformClick()
                             Form.Btn_Edit.PerformClick()
                             Form.Text_Max.Text = "6M"
                             Form.Btn_Yes.PerformClick()

                             Form.List_Rules.SelectedIndex = 3
                             Form.Btn_Del.PerformClick()
                             Form.Btn_No.PerformClick()
                             Form.Btn_Del.PerformClick()
                             Form.Btn_Yes.PerformClick()
                             Shown.AddRange(Form.List_Rules.Items.Cast(Of Object).Select(Function(Rule) Rule.ToString))
                             Form.Btn_Apply.PerformClick()
                         End Sub)
        Assert.Equal(New String() {"s 127.0.0.30 +doc[2K-8M]", "s 127.0.0.10 +Documents[1K-6M]", "m 00:11:22:33:44:55 +[10K-] -jpg"}, _
                     File.ReadAllLines(Dir & "rules.txt"))
        WhileShown(Form, Sub() Assert.Equal(Shown, Form.List_Rules.Items.Cast(Of Object).Select(Function(Rule) Rule.ToString)))
    End Sub

    <Fact>
    Public Sub AddWithNoAddressStaysInEditing()
        Example()
        Dim Form As New FrmRules
        WhileShown(Form, Sub()
                             Split(Form)
                             Form.Btn_Add.PerformClick()
                             Form.Text_IP.Text = ""
                             Form.Btn_Yes.PerformClick()
                             Assert.True(Form.Btn_Yes.Enabled)
                             Assert.False(Form.List_Rules.Enabled)
                             Assert.Equal(3, Form.List_Rules.Items.Count)
                         End Sub)
    End Sub

    <Fact>
    Public Sub ReopenedAfterCancelTheSplitterAndTheSizeBoxesStillWork()
        Example()
        Dim Form As New FrmRules
        WhileShown(Form, Sub() Form.Btn_Cancel.PerformClick())
        WhileShown(Form, Sub()
                             Split(Form)
                             Assert.True(Form.Panel_Edit.Visible)
                             Form.List_Rules.SelectedIndex = 0
                             Form.Btn_Edit.PerformClick()
                             Dim Key As New KeyPressEventArgs("K"c)
                             Invoke(Form, "Text_Min_KeyPress", Form.Text_Min, Key)
                             Assert.False(Key.Handled)
                             Form.Text_Min.Text = "12"
                             Form.Text_Min.SelectionStart = 2
                             Form.Menu_1.PerformClick()
                             Assert.Equal("12M", Form.Text_Min.Text)
                             Form.Btn_No.PerformClick()
                             Split(Form)
                             Assert.False(Form.Panel_Edit.Visible)
                         End Sub)
    End Sub
End Class
