' Edits the list of network filter rules kept in the file at PathRules. Load_Rules parses each
' line into a GetList row of the checked list, the edit fields rebuild a pending row through
' FileLine, and Save writes every row back in the compact rule syntax. Add, Edit and Delete set
' BTN and lock or unlock controls through C_Enabled, and Yes or No then runs SaveChanged, which
' applies or drops the pending action and returns to browsing. Parsing and editing share the
' form-level fields sFrom, sIP, sMin, sMax, sFilter, sBlock, sView and State, so each method fills
' them right before use. LoadRegex fills the filter combo from PathRegex, and ListChanged
' refreshes the counters.
Imports System.IO

Public Class FrmRules

#Region " FrmRules "

    ''' <summary>
    ''' One rule row. ToString returns the tab-joined View text, which is what the checked list
    ''' shows and what FindString matches when duplicates are checked, while the other fields keep
    ''' each column apart so selection and Save need not split the display text again.
    ''' </summary>
    Private Structure GetList
        Private View As String
        Private _From As String
        Private _IP As String
        Private _Min As String
        Private _Max As String
        Private _Filter As String
        Private _Block As String
        Public Overrides Function ToString() As String
            Return View
        End Function
        Public Sub New(ByVal sView As String, ByVal sFrom As String, ByVal sIP As String, ByVal sMin As String, ByVal sMax As String, ByVal sFilter As String, ByVal sBlock As String)
            View = sView
            _From = sFrom
            _IP = sIP
            _Min = sMin
            _Max = sMax
            _Filter = sFilter
            _Block = sBlock
        End Sub
        Public Function From() As String
            Return _From
        End Function
        Public Function IP() As String
            Return _IP
        End Function
        Public Function Min() As String
            Return _Min
        End Function
        Public Function Max() As String
            Return _Max
        End Function
        Public Function Filter() As String
            Return _Filter
        End Function
        Public Function Block() As String
            Return _Block
        End Function
    End Structure

    Private Rules As GetList
    Private I As Integer
    ''' <summary>
    ''' Pending action read by SaveChanged: 0 add, 1 edit, 2 delete, -1 cancel.
    ''' </summary>
    Private BTN As Integer
    Private sView As String
    Private sAllow As Boolean
    Private sFrom As String
    Private sIP As String
    ''' <summary>
    ''' Check mark of the row being built: set from Allow in FileLine, or from a "+" after the
    ''' address in Load_Rules.
    ''' </summary>
    Private State As Boolean
    Private sMin As String
    Private sMax As String
    Private sFilter As String
    Private sBlock As String
    ''' <summary>
    ''' Joined with Digit and Backspace into the set of characters that InStr searches in the Min
    ''' and Max KeyPress handlers.
    ''' </summary>
    Private CharSize As String = "bBkKmMgG"
    Private Const Digit As String = ".0123456789"
    ''' <summary>
    ''' Supplies the splitter arrow images by name from this assembly's resources.
    ''' </summary>
    Private Res As New System.Resources.ResourceManager("Editor_SylaTro.Resources", Me.GetType().Assembly)

#Region " My Function "

    ''' <summary>
    ''' A list height of 206 is the collapsed value that the splitter handlers test, so these
    ''' numbers must stay in step with Splitter_Click.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Height = 392
        Panel_List.Height = 206
    End Sub

    ''' <summary>
    ''' Fills the whole control with a vertical gradient that runs from y 0 to Height+Plus, so a
    ''' positive Plus stretches it past the bottom edge; with Height 10 and Plus 20 the bottom row
    ''' is only a third of the way to ColorBottom.
    ''' </summary>
    Public Sub BColor(ByVal G As Graphics, ByVal C As Control, ByVal ColorTop As Color, ByVal ColorBottom As Color, ByVal Plus As Integer)
        Dim B As Drawing2D.LinearGradientBrush
        B = New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, C.Height + Plus), ColorTop, ColorBottom)
        G.FillRectangle(B, 0, 0, C.Width, C.Height)
        B.Dispose()
    End Sub

    ''' <summary>
    ''' Returns without change when the file is missing; otherwise each line is normalized, its
    ''' columns are cut out by regex into the shared fields, and a row is added when the line has an
    ''' m or s letter. Counters are refreshed and the shared fields cleared at the end.
    ''' </summary>
    Private Sub Load_Rules()
        If Not File.Exists(PathRules) Then Exit Sub
        Dim Reader As StreamReader = File.OpenText(PathRules)
        Dim View As String = Reader.ReadLine
        While View IsNot Nothing
            View = View.Trim.Replace(" ", vbTab)
            View = View.Trim.Replace("  ", vbTab)
            View = View.Trim.Replace("   ", vbTab)
            View = View.Trim.Replace(vbTab & vbTab, vbTab)
            View = View.Trim.Replace(vbTab & vbTab & vbTab, vbTab)
            ' The first m or s letter picks the kind; "MAC" gets a trailing tab in the display
            ' text, and the stored From is trimmed of it when the row is added.
            sFrom = GetRegex("(?<=^(.*?))[mMsS]", View).Trim.Trim(CChar(vbTab))
            Select Case sFrom
                Case "m", "M" : sFrom = "MAC" & vbTab
                Case "s", "S" : sFrom = "Source"
                Case Else
                    sFrom = vbNullString
            End Select
            ' The address is the text after the letter's tab, up to the next tab.
            sIP = GetRegex("(?<=(^.*[mMsS].*\t)).*?[^\t]*", View).Trim.Trim(CChar(vbTab))
            If sIP.Length < 8 Then sIP &= vbTab ' TabStop= 4  {22.44.256.256	}
            ' A "+" after the address checks the row; "-" or no sign leaves it unchecked.
            If GetRegex("(?<=(^.*[mMsS]\t+.*\t+))[\+\-](?=.*)", View).Trim.Trim(CChar(vbTab)) = "+" Then State = 1 Else State = 0
            sMin = GetRegex("(?<=(^.*[\+\-].*\[)).*?(?=[\-|\]])", View).Trim.Trim(CChar(vbTab))
            sMax = GetRegex("(?<=(^.*[\+\-].*\[.*-)).*?(?=\])", View).Trim.Trim(CChar(vbTab))
            ' Save writes no brackets when both sizes are empty: then the filter is all that follows
            ' "+", and a blocked pattern follows "+" and a tab.
            sFilter = GetRegex("(?<=(^.*[\+\-])).*(?=.*\[)|(?<=\+)[^\t]+$", View).Trim.Trim(CChar(vbTab))
            ' A blocked pattern follows the "]" or the "+" and its tab; for "+[10K-2M] -pat" this
            ' yields "-pat", and the next line drops the "-" that Save writes before it.
            sBlock = GetRegex("(?<=(^.*[\+\-].*\].*\t+)).*(?=$)|(?<=\+\t+).*$", View).Trim.Trim(CChar(vbTab))
            If sBlock.StartsWith("-") Then sBlock = sBlock.Remove(0, 1)
            ' Two tabs separate filter and blocked pattern so each keeps its own column while one
            ' is empty; FileLine builds the same layout, so duplicate checks compare like with
            ' like.
            sView = sFrom & vbTab & sIP & vbTab & sMin & vbTab & sMax & vbTab & sFilter & vbTab & vbTab & sBlock
            If Not sFrom = vbNullString Then
                ' The second argument of Add sets the row's check mark from State.
                List_Rules.Items.Add(New GetList(sView, sFrom.Trim(CChar(vbTab)), sIP, sMin, sMax, sFilter, sBlock), State)
            End If
            View = Reader.ReadLine
        End While
        Reader.Close()
        ListChanged()
        Reader = Nothing : View = Nothing : sView = Nothing : sAllow = Nothing : State = Nothing
        sFrom = Nothing : sIP = Nothing : sMin = Nothing : sMax = Nothing : sFilter = Nothing : sBlock = Nothing
    End Sub

    ''' <summary>
    ''' Clearing first stops a reopened form from showing each row twice.
    ''' </summary>
    Private Sub FrmRules_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        List_Rules.Items.Clear()
        ' Each opening starts browsing, with no row selected to edit or delete.
        C_Enabled(2)
        Load_Rules()
        LoadRegex()
    End Sub

    ''' <summary>
    ''' Reads PathRegex in two passes with two patterns and adds each non-empty match that
    ''' FindString does not already find; lines of 8 characters or fewer are skipped. Each pass has
    ''' its own Try, so a failure in the first still lets the second run, and sorting is switched on
    ''' after the second.
    ''' </summary>
    Private Sub LoadRegex()
        If Not File.Exists(PathRegex) Then Exit Sub
        Try
            Dim Line As String
            Dim Reader As StreamReader = File.OpenText(PathRegex)
            Line = Reader.ReadLine
            While Line IsNot Nothing
                Line = Line.Trim
                If Line.Length > 8 Then
                    ' Takes the text after the first ";" up to the next ";" or the end, so
                    ' "abc;pattern;x" gives "pattern".
                    Line = GetRegex("(?<=(;)).*?(?=;|$)".Trim, Line)
                    If Not Line = vbNullString And Combo_Filter.FindString(Line) = -1 Then _
                    Combo_Filter.Items.Add(Line)
                End If
                Line = Reader.ReadLine
            End While
            Reader.Close()
        Catch ex As Exception
            MsgBox("LoadRegex : " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
        Try
            Dim Line As String
            Dim Reader As StreamReader = File.OpenText(PathRegex)
            Line = Reader.ReadLine
            While Not Line Is Nothing
                Line = Line.Trim
                If Line.Length > 8 Then
                    ' Takes the text after a hex number, a "b" or "t" letter and one word, up to a
                    ' ";", so "1F b name pattern;x" gives "pattern".
                    Line = GetRegex("(?<=^([0-9a-fA-F]+)\s+([bt])\s+(\S+)\s+)[^\t].*?(?=;.*$)".Trim, Line)
                    If Not Line = vbNullString And Combo_Filter.FindString(Line.Trim) = -1 Then _
                    Combo_Filter.Items.Add(Line)
                End If
                Line = Reader.ReadLine
            End While
            Reader.Close()
            Combo_Filter.Sorted = 1
        Catch ex As Exception
            MsgBox("LoadRegex : " & ex.Message, MsgBoxStyle.Exclamation) : Exit Sub
        End Try
    End Sub

#End Region

#Region " Button Cancel Ok Apply "

    ''' <summary>
    ''' Nothing is written, so changes since the last Save or Apply are dropped.
    ''' </summary>
    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        CleanMem() : Me.Close()
    End Sub

    ''' <summary>
    ''' OK writes the list and closes; Apply writes it and keeps the form open.
    ''' </summary>
    Private Sub Btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_OK.Click
        Save()
        CleanMem() : Me.Close()
    End Sub

    Private Sub Btn_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Apply.Click
        Save()
    End Sub

#End Region

#Region " Splitter "

    ''' <summary>
    ''' Toggles between the list-only view, list 206 tall, and the edit view, list 84 tall with
    ''' Panel_Edit shown.
    ''' </summary>
    Private Sub Splitter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Splitter.Click
        If Panel_List.Height = 206 Then
            Panel_List.Height = 84
            Panel_Edit.Visible = True
            Lab_Counter_1.Visible = False
            Splitter.Image = Res.GetObject("Spl_Down_N.Image")
            ' Clearing and restoring the selection raises SelectedIndexChanged, which fills the
            ' now visible edit fields from the selected row.
            I = List_Rules.SelectedIndex : List_Rules.SelectedIndex = -1 : List_Rules.SelectedIndex = I
        Else
            Panel_List.Height = 206
            Lab_Counter_1.Visible = True
            Panel_Edit.Visible = False
            Splitter.Image = Res.GetObject("Spl_Up_N.Image")
        End If
    End Sub

    ''' <summary>
    ''' The gradient ends 20 pixels below the panel, so its bottom edge stays lighter than
    ''' ControlDark.
    ''' </summary>
    Private Sub Panel_Splitter_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel_Splitter.Paint
        BColor(e.Graphics, Me.Panel_Splitter, Color.FromKnownColor(KnownColor.Control), Color.FromKnownColor(KnownColor.ControlDark), 20)
    End Sub

    ''' <summary>
    ''' Hover and normal images both follow the list height, so the arrow points the way the next
    ''' click will move.
    ''' </summary>
    Private Sub Splitter_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Splitter.MouseHover
        If Me.Panel_List.Height = 206 Then
            Splitter.Image = Res.GetObject("Spl_Up_H.Image")
        Else : Splitter.Image = Res.GetObject("Spl_Down_H.Image")
        End If
    End Sub

    Private Sub Splitter_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Splitter.MouseLeave
        If Me.Panel_List.Height = 206 Then
            Splitter.Image = Res.GetObject("Spl_Up_N.Image")
        Else : Splitter.Image = Res.GetObject("Spl_Down_N.Image")
        End If
    End Sub

#End Region

#Region " Menu "

    ''' <summary>
    ''' SourceControl is the text box passed to Menu_Add.Show in the MouseDown handlers, so the
    ''' paste lands in Min or Max.
    ''' </summary>
    Private Sub Menu_Past_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Past.Click
        Clipboard.GetDataObject() : CType(Menu_Add.SourceControl, TextBox).Paste()
    End Sub

    Private Sub Menu_Undo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Undo.Click
        CType(Menu_Add.SourceControl, TextBox).Undo()
    End Sub

    Private Sub Menu_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_0.Click
        ' This replaces whatever the user had on the clipboard with the inserted character, which
        ' goes to the size box, Min or Max, whose right click opened the menu.
        Clipboard.SetDataObject("K") : CType(Menu_Add.SourceControl, TextBox).Paste()
    End Sub

    Private Sub Menu_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_1.Click
        Clipboard.SetDataObject("M") : CType(Menu_Add.SourceControl, TextBox).Paste()
    End Sub

    Private Sub Menu_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_2.Click
        Clipboard.SetDataObject("G") : CType(Menu_Add.SourceControl, TextBox).Paste()
    End Sub

    Private Sub Menu_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_3.Click
        Clipboard.SetDataObject("+") : CType(Menu_Add.SourceControl, TextBox).Paste()
    End Sub

    Private Sub Menu_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_4.Click
        Clipboard.SetDataObject("-") : CType(Menu_Add.SourceControl, TextBox).Paste()
    End Sub

#End Region

#Region " On Change "

    ''' <summary>
    ''' Each change to an edit field rebuilds the pending row through FileLine, so SaveChanged and
    ''' the counters see the current input.
    ''' </summary>
    Private Sub Combo_Filter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo_Filter.TextChanged
        FileLine()
    End Sub

    Private Sub Check_Allow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_Allow.CheckedChanged
        FileLine()
    End Sub

    Private Sub Radio_S_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_S.CheckedChanged
        FileLine()
    End Sub

    Private Sub Radio_M_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_M.CheckedChanged
        FileLine()
    End Sub

    Private Sub Text_IP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_IP.TextChanged
        FileLine()
    End Sub

    Private Sub Combo_Filter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo_Filter.SelectedIndexChanged
        FileLine()
    End Sub

    Private Sub Text_Min_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_Min.TextChanged
        FileLine()
    End Sub

    Private Sub Text_Max_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text_Max.MouseDown
        ' Right-clicking Max opens the insert menu at the click point, with Max as the box the
        ' menu pastes into.
        If e.Button = MouseButtons.Right Then Menu_Add.Show(Me.Text_Max, New Point(e.X, e.Y))
    End Sub

    Private Sub Text_Min_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text_Min.MouseDown
        If e.Button = MouseButtons.Right Then Menu_Add.Show(Me.Text_Min, New Point(e.X, e.Y))
    End Sub

    Private Sub Check_Block_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_Block.CheckedChanged
        FileLine()
    End Sub

#End Region

#Region " Button Add Remove Save And More "

    ''' <summary>
    ''' Add and Edit open the edit fields; Delete locks every field and waits for Yes or No.
    ''' </summary>
    Private Sub Btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add.Click
        BTN = 0 : C_Enabled(0)
    End Sub

    Private Sub Btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Edit.Click
        BTN = 1 : C_Enabled(0)
    End Sub

    Private Sub Btn_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Del.Click
        BTN = 2 : C_Enabled(1)
    End Sub

    Private Sub Btn_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_No.Click
        ' -1 matches no case in SaveChanged, so only the return to browsing and the counter
        ' refresh run.
        BTN = -1 : SaveChanged()
    End Sub

    Private Sub Btn_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Yes.Click
        SaveChanged()
    End Sub

    Private Sub Text_Max_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_Max.KeyPress
        ' Only digits, "." and the size letters b, k, m, g in either case are accepted from the
        ' keyboard, with Backspace.
        If InStr(Digit & CharSize & vbBack, e.KeyChar) = 0 Then e.Handled = 1
    End Sub

    Private Sub Text_Min_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_Min.KeyPress
        If InStr(Digit & CharSize & vbBack, e.KeyChar) = 0 Then e.Handled = 1
    End Sub

    ''' <summary>
    ''' Copies the selected row into the edit fields; each assignment raises a change handler that
    ''' runs FileLine again. A blocked pattern takes the combo and checks Block, otherwise the
    ''' filter fills it, and errors are swallowed.
    ''' </summary>
    Private Sub List_Rules_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles List_Rules.SelectedIndexChanged
        Try
            Dim Get_Filter As GetList = CType(List_Rules.SelectedItem, GetList)
            If List_Rules.SelectedIndex > -1 Then
                Btn_Del.Enabled = True : Btn_Edit.Enabled = True
                ' The row's check mark becomes Allow, which in edit mode enables the size and
                ' filter fields.
                If List_Rules.GetItemChecked(List_Rules.SelectedIndex) Then
                    Check_Allow.Checked = True
                Else : Check_Allow.Checked = False
                End If
                Select Case (Get_Filter.From.Trim(CChar(vbTab)))
                    Case "MAC" : Radio_M.Checked = 1
                    Case "Source" : Radio_S.Checked = 1
                    Case Else : Radio_M.Checked = 0 : Radio_S.Checked = 0
                End Select
                Text_IP.Text = Get_Filter.IP.Trim(CChar(vbTab))
                Text_Min.Text = Get_Filter.Min.Trim(CChar(vbTab))
                Text_Max.Text = Get_Filter.Max.Trim(CChar(vbTab))
                If Not Get_Filter.Block = vbNullString Then
                    Combo_Filter.Text = Get_Filter.Block.Trim(CChar(vbTab))
                    Check_Block.Checked = True
                Else : Check_Block.Checked = False
                    Combo_Filter.Text = Get_Filter.Filter.Trim(CChar(vbTab))
                End If
            End If
            FileLine()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub List_Rules_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Rules.MouseUp
        ' Reruns the selection handler so a click on the row already selected still reloads the
        ' fields.
        List_Rules_SelectedIndexChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Builds the pending row from the edit controls into the shared fields and sView. While the
    ''' list is disabled, which means a row is being added or edited, Allow turns the size and
    ''' filter fields on or off; with no radio checked, sFrom stays empty.
    ''' </summary>
    Private Sub FileLine()
        sFrom = String.Empty : sView = String.Empty : sIP = String.Empty : sMin = String.Empty : sMax = String.Empty
        sFilter = String.Empty
        Try
            If Not List_Rules.Enabled Then
                If Check_Allow.Checked Then
                    Text_Min.Enabled = True : Text_Max.Enabled = True
                    Check_Block.Enabled = True : Combo_Filter.Enabled = True
                Else : Text_Min.Enabled = False : Text_Max.Enabled = False
                    Check_Block.Enabled = False : Combo_Filter.Enabled = False
                End If
            End If
            If Check_Allow.Checked Then State = 1 Else State = 0
            If Radio_M.Checked Then
                sFrom = "MAC" & vbTab
            ElseIf Radio_S.Checked Then
                sFrom = "Source"
            End If
            sIP = Text_IP.Text.Trim(CChar(vbTab))
            If sIP.Length < 8 Then sIP &= vbTab ' TabStop= 4  {22.44.256.256	}
            sMin = Text_Min.Text.Trim(CChar(vbTab))
            sMax = Text_Max.Text.Trim(CChar(vbTab))
            ' One combo serves both columns: with Block checked its text is the blocked pattern,
            ' otherwise the filter, and the other column is emptied.
            If Check_Block.Checked Then
                sBlock = Combo_Filter.Text : sFilter = String.Empty
            ElseIf Combo_Filter.Text.Length > 0 Then
                sFilter = Combo_Filter.Text : sBlock = String.Empty
            Else
                sFilter = String.Empty : sBlock = String.Empty
            End If
            sView = sFrom & vbTab & sIP & vbTab & sMin & vbTab & sMax & vbTab & sFilter & vbTab & vbTab & sBlock
            ListChanged()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies BTN at the selected row, or at row 0 when none is selected. An empty address beeps
    ''' and keeps edit mode; a duplicate shows a message, selects the match and keeps edit mode. Any
    ''' other path returns to browsing through C_Enabled(2).
    ''' </summary>
    Private Sub SaveChanged()
        FileLine()
        ' The check mark of a new or edited row is Allow's, taken before the list moves.
        Dim Allowed As Boolean = State
        Dim SelIndex As Integer = List_Rules.SelectedIndex
        If SelIndex < 0 Then SelIndex = 0
        Try
            Select Case BTN
                Case 0
                    If Text_IP.TextLength > 0 Then
                        ' FindString matches an item that starts with the text, ignoring case, so
                        ' the new row counts as present when it is the start of an existing row.
                        If List_Rules.FindString(sView) = -1 Then
                            List_Rules.Items.Insert(SelIndex, New GetList(sView, sFrom.Trim(CChar(vbTab)), sIP, sMin, sMax, _
                             sFilter, sBlock)) : List_Rules.SetItemChecked(SelIndex, Allowed) : List_Rules.SelectedIndex = SelIndex
                        Else
                            MessageBox.Show("That Line is already exist in the list.", _
                            "Found", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            List_Rules.SelectedIndex = List_Rules.FindString(sView)
                            C_Enabled(0) : Exit Sub
                        End If
                    Else : MsgBeep(48) : Text_IP.Focus() : Exit Sub
                    End If
                Case 1
                    Try
                        If Text_IP.TextLength > 0 Then
                            If List_Rules.FindString(sView) = -1 Then
                                List_Rules.Items.Insert(SelIndex, New GetList(sView, sFrom.Trim(CChar(vbTab)), sIP, sMin, sMax, _
                                sFilter, sBlock))
                                ' The insert pushed the old row to SelIndex+1; editing row 2 puts
                                ' the new row at 2 and removes the old one from 3.
                                List_Rules.Items.RemoveAt(SelIndex + 1) : List_Rules.SetItemChecked(SelIndex, Allowed) : List_Rules.SelectedIndex = SelIndex
                            Else
                                MessageBox.Show("That Line is already exist in the list.", _
                                "Found", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                List_Rules.SelectedIndex = SelIndex : C_Enabled(0) : Exit Sub
                            End If
                        Else : MsgBeep(48) : Text_IP.Focus() : Exit Sub
                        End If
                    Catch : End Try
                Case 2
                    Try
                        ' After removal the same index selects the next row; deleting the last row
                        ' puts the index out of range, and the Catch selects the one before. With
                        ' 3 rows, deleting index 2 ends on index 1, and deleting the single row
                        ' ends on -1.
                        List_Rules.Items.RemoveAt(SelIndex) : List_Rules.SelectedIndex = SelIndex
                        If Not List_Rules.SelectedIndex = -1 Then List_Rules.SelectedIndex = SelIndex
                    Catch ex As Exception
                        List_Rules.SelectedIndex = SelIndex - 1
                    End Try
            End Select
        Catch : End Try
        C_Enabled(2) : ListChanged()
    End Sub

    ''' <summary>
    ''' 0 is adding or editing, 1 is confirming a delete, 2 is browsing; any other value changes
    ''' nothing.
    ''' </summary>
    Private Sub C_Enabled(ByVal Ena As Integer)
        Select Case Ena
            Case 0 ''BTN Add Edit
                List_Rules.Enabled = 0 : Check_Allow.Enabled = 1 : Radio_M.Enabled = 1 : Radio_S.Enabled = 1
                Text_IP.Enabled = 1
                If Check_Allow.Checked Then
                    Text_Min.Enabled = True : Text_Max.Enabled = True
                    Check_Block.Enabled = True : Combo_Filter.Enabled = True
                Else : Text_Min.Enabled = False : Text_Max.Enabled = False
                    Check_Block.Enabled = False : Combo_Filter.Enabled = False
                End If
                Btn_Add.Enabled = 0 : Btn_Edit.Enabled = 0 : Btn_Del.Enabled = 0
                Btn_No.Enabled = 1 : Btn_Yes.Enabled = 1
            Case 1 ''BTN Delete
                List_Rules.Enabled = 0 : Check_Allow.Enabled = 0 : Radio_M.Enabled = 0 : Radio_S.Enabled = 0
                Text_IP.Enabled = 0 : Text_Min.Enabled = 0 : Text_Max.Enabled = 0 : Check_Block.Enabled = 0
                Combo_Filter.Enabled = 0
                Btn_Add.Enabled = 0 : Btn_Edit.Enabled = 0 : Btn_Del.Enabled = 0
                Btn_No.Enabled = 1 : Btn_Yes.Enabled = 1
            Case 2 ''BTN No Or Yes
                List_Rules.Enabled = 1 : Check_Allow.Enabled = 0 : Radio_M.Enabled = 0 : Radio_S.Enabled = 0
                Text_IP.Enabled = 0 : Text_Min.Enabled = 0 : Text_Max.Enabled = 0 : Check_Block.Enabled = 0
                Combo_Filter.Enabled = 0
                ' Edit and Delete need a selected row.
                Btn_Add.Enabled = 1 : Btn_Edit.Enabled = List_Rules.SelectedIndex > -1 : Btn_Del.Enabled = List_Rules.SelectedIndex > -1
                Btn_No.Enabled = 0 : Btn_Yes.Enabled = 0
            Case Else : Return
        End Select
    End Sub

    ''' <summary>
    ''' Shows "count : position" in both labels, padded to two digits under 10, with a 1-based
    ''' position and "00" when nothing is selected: 12 rows with the third selected gives "12 : 03".
    ''' </summary>
    Private Sub ListChanged()
        Dim CListItems As Integer = List_Rules.Items.Count
        Dim R_List As String
        Dim SelIndex As Integer = List_Rules.SelectedIndex
        Dim R_SelIndex As String
        Select Case CListItems
            Case Is = -1 : R_List = "00" : R_SelIndex = "00"
            Case 0 To 9 : R_List = "0" & CListItems
            Case Is >= 9 : R_List = CListItems
            Case Else : R_List = "00"
        End Select
        Select Case SelIndex
            Case Is = -1 : R_SelIndex = "0" & SelIndex + 1
            Case 0 To 8 : R_SelIndex = "0" & SelIndex + 1
            Case Is >= 8 : R_SelIndex = SelIndex + 1
            Case Else : R_SelIndex = "00"
        End Select
        Lab_Counter_1.Text = R_List & " : " & R_SelIndex : Lab_Counter_2.Text = R_List & " : " & R_SelIndex
        R_List = Nothing : R_SelIndex = Nothing : CListItems = Nothing : SelIndex = Nothing
    End Sub

    Private Sub Save()
        Dim ToText As StreamWriter = Nothing
        Try
            ' CreateText replaces the whole rules file with the current list. A failed save shows
            ' its message and closes the file.
            ToText = File.CreateText(PathRules)
            Dim Get_Filter As GetList
            Dim GetNetFilter As String
            Dim GetFilterMS As String
            For I = 0 To List_Rules.Items.Count - 1
                Get_Filter = CType(List_Rules.Items(I), GetList)
                Select Case Get_Filter.From.Trim(CChar(vbTab))
                    Case "MAC" : sFrom = "m"
                    Case Else : sFrom = "s"
                End Select
                sMin = Get_Filter.Min.Trim(CChar(vbTab))
                sMax = Get_Filter.Max.Trim(CChar(vbTab))
                If sMin = vbNullString And sMax = vbNullString Then
                    GetFilterMS = ""
                Else : GetFilterMS = "[" & sMin & "-" & sMax & "]"
                End If
                If List_Rules.GetItemChecked(I) Then
                    If Get_Filter.Block.Trim(CChar(vbTab)).Length > 0 Then
                        GetNetFilter = sFrom & " " & Get_Filter.IP.Trim(CChar(vbTab)) & " +" & GetFilterMS & " -" & _
                        Get_Filter.Block.Trim(CChar(vbTab))
                    Else
                        GetNetFilter = sFrom & " " & Get_Filter.IP.Trim(CChar(vbTab)) & " +" & Get_Filter.Filter.Trim(CChar(vbTab)) & _
                        GetFilterMS
                    End If
                Else
                    GetNetFilter = sFrom & " " & Get_Filter.IP.Trim(CChar(vbTab)) & " -"
                End If
                ToText.WriteLine(GetNetFilter)
            Next
            ToText.Close()
            GetFilterMS = Nothing : GetNetFilter = Nothing : Get_Filter = Nothing : ToText = Nothing
        Catch ex As Exception
            If ToText IsNot Nothing Then ToText.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

    Private Sub CleanMem()
        ' Clears the shared working fields before closing. CharSize and Res stay, as FrmMain opens
        ' this same form again.
        Rules = Nothing : I = Nothing : BTN = Nothing : sView = Nothing : sAllow = Nothing
        sFrom = Nothing : sIP = Nothing : State = Nothing : sMin = Nothing : sMax = Nothing
        sFilter = Nothing : sBlock = Nothing
    End Sub

#End Region

#End Region

End Class
