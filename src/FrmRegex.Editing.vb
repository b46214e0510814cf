' Edits a list of rules, each a colour, a type letter, a pattern, an extension, a group and two
' flags, and reads and writes them as lines of a text file. Load_Reg parses each rule line into
' the shared fields sColor, sType, sContent, sExt, sGExt, sGAll and sBLOCK and adds a GetList
' entry for it; SaveRegex turns each entry back into a line through RegexLine. The form has two
' modes. In browsing mode the list is enabled and selecting a rule fills the boxes; editing mode
' is entered through Add, Edit or Delete, and BTN records the action until BtnYes_Click applies it
' or BtnNo_Click drops it. Edits to the boxes, radios and check boxes go through Change, which
' copies the controls into the same shared fields that BtnYes_Click builds the new entry from. A
' context menu offers regex tokens to append and ready-made rules, whose captions Menu_Text fills
' after loading.
Imports System.IO
Imports System.IO.Path
Imports System.Diagnostics.FileVersionInfo
Imports System.Text.RegularExpressions
Imports System.Runtime.InteropServices

Partial Public Class FrmRegex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the rule file line by line and adds one list entry per rule line. It runs on the form's
    ''' own thread, queued from FrmRegex_Load after the form is already shown, so no handler runs
    ''' while it writes the shared fields sColor to sBLOCK; it clears them when it is done.
    ''' </summary>
    Sub Load_Reg()
        ' PathRegex compared with Nothing is also true for an empty string, so with no path the
        ' list stays empty and the menu captions stay unset, since Menu_Text runs only further
        ' down.
        If PathRegex = Nothing Then Exit Sub
        Dim reader As StreamReader = File.OpenText(PathRegex)
        Dim line As String = reader.ReadLine()
        Do While Not line Is Nothing
            ' Only lines that begin, after trimming, with two to seven hexadecimal digits count as
            ' rules. Any other line, such as a blank one, is skipped and not kept, so the next
            ' SaveRegex does not write it.
            If Not GetRegex("^([a-f0-9A-F]{2,7})", line.Trim) = Nothing Then
                ' Spaces and tabs are narrowed in turn before the fields are taken; the patterns
                ' below match any whitespace with \s, so a tab between fields still separates
                ' them.
                line = line.Trim.Replace("  ", " ")
                line = line.Trim.Replace("   ", " ")
                line = line.Trim.Replace(vbTab, " ")
                line = line.Trim.Replace(vbTab & vbTab, " ")
                line = line.Trim.Replace(vbTab & vbTab & vbTab, " ")
                sColor = GetRegex("^([a-f0-9A-F]{2,7})", line.Trim)
                sType = GetRegex("([bt])", line.Trim)
                ' The type letter is the b or t that follows the leading hex run and its
                ' whitespace: b gives Begin, t gives Mime, and anything else gives an empty type.
                ' For example, 8080C0 t application/msword gives Mime.
                Dim _Type As String = GetRegex("(?<=[a-f0-9A-F]+\s+)[bt]", line.Trim)
                If _Type = "b" Then
                    sType = "Begin"
                ElseIf _Type = "t" Then
                    sType = "Mime"
                Else : sType = ""
                End If
                ' The pattern runs from after the type letter to the next whitespace, so a rule
                ' pattern that holds a space is cut at that space when read. For 8080C0 t
                ' application/msword<tab><tab>doc;Documents it is application/msword.
                sContent = GetRegex("(?<=\s[bt]\.*\s).*?(?=\s)", line.Trim).Trim

                ' The extension runs from after the whitespace that ends the pattern up to a ; or
                ' |, unless BLOCK stands there. In the example above the match starts after the
                ' first tab and, once trimmed, gives doc.
                sExt = GetRegex("(?<=\s[bt]\.*\s.*\s)(?!\s*BLOCK)[^;|]*", line.Trim).Trim
                ' The group is the text after the first ; up to the next one, but not a lone ALL
                ' at the end. The example gives Documents, while 8080C0 t x<tab><tab>doc;ALL gives
                ' no group.
                sGExt = GetRegex("(?<=\s[^;]*;)(?!ALL$)[^;]*", line.Trim).Trim
                ' ALL counts only after a ; or |, so the ;ALL suffix that RegexLine writes reads
                ' back as set.
                sGAll = GetRegex("(?<=\s.*[;|])(ALL)", line.Trim).Trim
                ' BLOCK after the pattern marks a blocked rule; RegexLine writes such a rule with
                ' no extension, group or ALL.
                sBLOCK = GetRegex("(?<=\s[bt]\.*\s.*\s)(BLOCK)", line.Trim).Trim
                '---------------------------------------------
                If sBLOCK.Length > 0 Then
                    ' The entry's picture follows the block flag, the same choice Change makes
                    ' while editing.
                    Image = CType(Me.Res.GetObject("Blocked.Image"), System.Drawing.Image)
                Else
                    Image = CType(Me.Res.GetObject("Allow.Image"), System.Drawing.Image)
                End If
                List_Regex.Items.Add(New GetList("", sColor, sType, sContent, sExt, sGExt, sGAll, sBLOCK, Image))
            End If
            line = reader.ReadLine()
        Loop
        reader.Close()
        ' The counter shows the item count less one and the selected position plus one; with 5
        ' rules loaded and none selected it reads 4 : 0.
        Lab_Counter.Text = CStr(List_Regex.Items.Count - 1) & " : " & CStr(List_Regex.SelectedIndex + 1)
        ' Menu captions are filled here, once the rules are in; Suggestion_Click later reads
        ' patterns and extensions back out of them.
        Menu_Text()
        '---------------Memory Clean----------------
        reader = Nothing
        line = Nothing
        sColor = Nothing
        sType = Nothing
        sContent = Nothing
        sExt = Nothing
        sGExt = Nothing
        sGAll = Nothing
        sBLOCK = Nothing
        '-------------------------------------------
    End Sub


    Private Sub FrmRegex_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        List_Regex.ItemHeight = 15
        ' Clearing first keeps a second Load from adding the file's rules on top of any already
        ' listed.
        List_Regex.Items.Clear()
        ' Each opening starts browsing, with no rule selected to edit or delete.
        BtnNo_Click(sender, e)
        ' The form is shown before loading starts, and loading is queued on the form's thread, so
        ' the Load handler returns without waiting for the file.
        Me.Show()
        ' Only the width can be changed by resizing, between 408 and 700 pixels; the height stays
        ' at 440.
        Me.MinimumSize = New Size(408, 440)
        Me.MaximumSize = New Size(700, 440)
        Me.BeginInvoke(New MethodInvoker(AddressOf Load_Reg))
    End Sub
#Region "Save regex.txt file"

    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        ' Closes without writing, so list changes made since the last Apply or Ok are not in the
        ' file.
        Me.Close()
    End Sub

    Private Sub Btn_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Apply.Click
        ' Apply writes the file and keeps the form open for more edits; Ok writes and then closes.
        Call SaveRegex()
    End Sub
    Private Sub Btn_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Ok.Click
        Call SaveRegex()
        Me.Close()
    End Sub

    Private Sub SaveRegex()
        '-----------------------------------------------
        If PathRegex = "" Then PathRegex = "regex.txt"
        Try
            ' The StreamWriter replaces the whole file. A failure while opening or writing is
            ' shown in a message box and not raised.
            Dim writer As New StreamWriter(PathRegex)
            Dim i As Integer
            ' Entries are written in list order, one line each, so the position Add inserts at is
            ' the rule's position in the file.
            For i = 0 To List_Regex.Items.Count - 1
                writer.WriteLine(RegexLine(CType(List_Regex.Items.Item(i), GetList)))
            Next
            writer.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try
        '-----------------------------------------------
    End Sub

    ''' <summary>
    ''' The line that SaveRegex writes for a rule, and Text_File shows.
    ''' </summary>
    Private Function RegexLine(ByVal Rule As GetList) As String
        ' Any type other than Begin, the empty one included, is written as t, so a rule saved with
        ' no type reads back as Mime.
        Dim Kind As String = " t "
        If Rule.Type = "Begin" Then Kind = " b "
        ' A blocked rule keeps only its colour, type and pattern, as in FF0000 t
        ' foo<tab><tab>BLOCK; its extension, group and ALL are not written.
        If Rule.Block.Trim = "BLOCK" Then Return Rule.Color & Kind & Rule.Content & vbTab & vbTab & "BLOCK"
        Dim Group As String = Rule.GExt, All As String = Rule.GAll
        ' The ; separator goes only before a non-empty group or ALL. So Ext doc, GExt Documents
        ' and GAll ALL give doc;Documents;ALL, while an empty group gives doc;ALL, which Load_Reg
        ' reads back as the same rule.
        If Group.Trim.Length > 0 Then Group = ";" & Group
        If All.Trim.Length > 0 Then All = ";" & All
        ' The two tabs separate the pattern from the extension; Load_Reg finds the end of the
        ' pattern at the first whitespace.
        Return Rule.Color & Kind & Rule.Content & vbTab & vbTab & Rule.Ext & Group & All
    End Function

#End Region
#Region "Button Add /Edit /Del"
    '------------Add-Edit-Del-----------------------
    Private Sub Btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add.Click
        ' BTN records the pending action for BtnYes_Click: 1 inserts, 2 replaces the selected
        ' rule, 3 deletes it.
        BTN = 1
        ' The boxes are reset to the colour 000000 with no type, pattern, group, extension or
        ' flags. Each assignment fires its control's handler, which runs Change.
        Text_Color.Text = "000000"
        Text_Content.Text = ""
        Text_GExt.Text = ""
        Text_Ext.Text = ""
        Radio_B.Checked = False
        Radio_M.Checked = False
        Check_Block.Checked = False
        Check_GAll.Checked = False
        C_Enabled()
    End Sub


    Private Sub Btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Edit.Click
        ' Edit and Delete keep the boxes as the selection filled them; only Add clears them first.
        BTN = 2
        C_Enabled()
    End Sub

    Private Sub Btn_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Del.Click
        BTN = 3
        C_Enabled()
    End Sub

    ''' <summary>
    ''' Switches to editing mode. Change first copies the current boxes into the shared fields. Yes
    ''' and No then become the only action buttons, the boxes open for input, and the list is locked
    ''' so that the selection BtnYes_Click acts on cannot move.
    ''' </summary>
    Sub C_Enabled()
        Change()
        BtnYes.Enabled = True
        BtnNo.Enabled = True

        Btn_Add.Enabled = False
        Btn_Edit.Enabled = False
        Btn_Del.Enabled = False

        Text_Color.Enabled = True
        Text_Content.Enabled = True

        Check_Block.Enabled = True
        Pic_Color.Enabled = True
        Radio_M.Enabled = True
        Radio_B.Enabled = True
        Btn_addT.Enabled = True

        ' Because the list has just been disabled, the Else branch below is the one taken. It
        ' matches Check_Block_CheckedChanged, so a blocked rule opens with its extension, group
        ' and ALL boxes shut.
        List_Regex.Enabled = False

        If List_Regex.Enabled = True Then
            If Check_Block.Checked = True Then Check_GAll.Checked = False
        Else
            If Check_Block.Checked = True Then
                Check_GAll.Checked = False
                Check_GAll.Enabled = False
                Text_GExt.Enabled = False
                Text_Ext.Enabled = False
            Else
                Check_GAll.Enabled = True
                Text_GExt.Enabled = True
                Text_Ext.Enabled = True
            End If
        End If
    End Sub

    Private Sub BtnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnYes.Click
        ' With nothing selected, position 0 is used, so a rule added to an empty or unselected
        ' list goes to the top.
        S = List_Regex.SelectedIndex
        If S < 0 Then S = 0
        ' Change runs again so the entry is built from the boxes as they stand now, not from
        ' values left by an earlier handler.
        Change()
        Select Case BTN
            Case 1
                ' The new rule goes in before the selected one and becomes the selection; with the
                ' second of three rules selected, it becomes index 1 and the old rule moves to 2.
                List_Regex.Items.Insert(S, New GetList("", sColor, sType, sContent, sExt, sGExt, sGAll, sBLOCK, Image))
                List_Regex.SelectedIndex = S
            Case 2
                Try
                    ' The new entry is inserted at the same position and the old one, now pushed
                    ' to the next index, is removed, so the rule is replaced in place; any
                    ' exception is ignored.
                    List_Regex.Items.Insert(S, New GetList("", sColor, sType, sContent, sExt, sGExt, sGAll, sBLOCK, Image))
                    List_Regex.Items.RemoveAt(S + 1)
                    List_Regex.SelectedIndex = S
                Catch : End Try
            Case 3
                Try
                    ' After removal, the rule below moves up into the same index and is selected.
                    ' When the last rule was removed, that index equals the new count and the
                    ' assignment throws, so the Catch selects the rule before it; deleting the
                    ' only rule leaves index -1, an empty selection.
                    List_Regex.Items.RemoveAt(S)
                    List_Regex.SelectedIndex = S
                    If List_Regex.SelectedIndex <> -1 Then List_Regex.SelectedIndex = S
                Catch ex As Exception
                    List_Regex.SelectedIndex = S - 1
                End Try
        End Select
        ' Whatever the action, the form returns to browsing mode.
        BtnNo_Click(sender, e)
    End Sub
    Private Sub List_Regex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List_Regex.SelectedIndexChanged
        Try
            Item = CType(List_Regex.SelectedItem, GetList)
            Btn_Del.Enabled = List_Regex.SelectedIndex >= 0
            Btn_Edit.Enabled = List_Regex.SelectedIndex >= 0
            ' This counter shows the index without adding one: with 5 rules and the third selected
            ' it reads 4 : 2.
            Lab_Counter.Text = CStr(List_Regex.Items.Count - 1) & " : " & CStr(List_Regex.SelectedIndex)
            ' When the selection is cleared Item is Nothing, so this call fails and the Catch
            ' skips the remaining lines, leaving the boxes showing the previous rule; the buttons
            ' and counter are already set by then.
            Text_File.Text = RegexLine(Item)
            ' sType and sGAll are shared with Change and BtnYes_Click; Change overwrites them from
            ' the controls before they are used for an entry.
            sType = Item.Type()
            Select Case sType
                Case "Begin"
                    Radio_B.Checked = True
                Case "Mime"
                    Radio_M.Checked = True
                Case Else
                    Radio_B.Checked = False
                    Radio_M.Checked = False
            End Select
            Text_Color.Text = Item.Color()
            ' A colour that FromHtml rejects leaves the swatch as it is; the other fields are still
            ' filled.
            Try : Pic_Color.BackColor = ColorTranslator.FromHtml("#" & Text_Color.Text) : Catch : End Try

            Text_Content.Text = Item.Content()
            ' Check_Block is set before Text_Ext, Text_GExt and Check_GAll. Its handler runs
            ' Change, which clears those boxes for a blocked rule, so the later assignments
            ' bring back the item's own values. "= Nothing" is also true for "", so an empty Block
            ' counts as allowed.
            If Item.Block() = Nothing Then
                Check_Block.Checked = False
            Else
                Check_Block.Checked = True
            End If
            Text_Ext.Text = Item.Ext()
            Text_GExt.Text = Item.GExt()

            ' Only the exact text ALL checks the box; any other value clears it.
            sGAll = Item.GAll()
            If sGAll = "ALL" Then
                Check_GAll.Checked = True
            Else
                Check_GAll.Checked = False
            End If
        Catch : End Try
    End Sub


    ''' <summary>
    ''' Copies every editing control into the shared fields sColor to sBLOCK and keeps the colour
    ''' box and swatch in step. It is called from C_Enabled, from BtnYes_Click and from the handlers
    ''' of the boxes, radios and check boxes, including while browsing when a selection fills the
    ''' boxes.
    ''' </summary>
    Private Sub Change()
        Try
            ' Colour text of one to seven characters is cut to what the six-digit hex pattern
            ' gives and shown on the swatch. If FromHtml cannot read the text it throws, and the
            ' empty Catch leaves the swatch as it was while the fields below are still set.
            If Text_Color.TextLength <= 7 And Text_Color.TextLength > 0 Then
                Text_Color.Text = GetRegex("([a-f0-9A-F]{0,6})", Text_Color.Text)
                Pic_Color.BackColor = ColorTranslator.FromHtml("#" & Text_Color.Text)
            Else
                ' Empty or over-long colour text, such as eight pasted characters, resets the
                ' swatch to the control colour and empties the box.
                Pic_Color.BackColor = System.Drawing.Color.FromKnownColor(KnownColor.Control)
                Text_Color.Text = ""
            End If
        Catch ex As Exception
        End Try
        ' With neither radio checked the type stays empty, which RegexLine writes as t.
        sType = ""
        If Radio_B.Checked Then sType = "Begin"
        If Radio_M.Checked Then sType = "Mime"
        sColor = Text_Color.Text
        sContent = Text_Content.Text
        sExt = Text_Ext.Text
        sGExt = Text_GExt.Text

        If Check_GAll.Checked Then
            sGAll = "ALL"
        Else
            sGAll = ""
        End If
        ' The picture and the BLOCK flag follow the check box. For a blocked rule, the extension,
        ' group and ALL are cleared here in both the boxes and the fields. Clearing the boxes
        ' fires their handlers, which run Change again with the box still checked and end on the
        ' same values.
        If Check_Block.Checked = False Then
            Image = CType(Me.Res.GetObject("Allow.Image"), System.Drawing.Image)
            sBLOCK = ""
        Else
            Check_GAll.Checked = False
            Image = CType(Me.Res.GetObject("Blocked.Image"), System.Drawing.Image)
            Text_GExt.Text = ""
            Text_Ext.Text = ""
            sBLOCK = "BLOCK"
            sGExt = ""
            sGAll = ""
            sExt = ""
        End If
    End Sub


    ''' <summary>
    ''' Leaves editing mode without touching the list: the editing boxes lock, Add opens and the
    ''' list can be browsed again. The shared fields keep whatever Change last put in them.
    ''' </summary>
    Private Sub BtnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNo.Click
        BtnYes.Enabled = False
        BtnNo.Enabled = False
        Btn_Add.Enabled = True
        ' Edit and Delete need a selected rule, as in List_Regex_SelectedIndexChanged.
        Btn_Edit.Enabled = List_Regex.SelectedIndex >= 0
        Btn_Del.Enabled = List_Regex.SelectedIndex >= 0

        Text_Color.Enabled = False
        Text_Content.Enabled = False
        Text_Ext.Enabled = False
        Check_GAll.Enabled = False
        Check_Block.Enabled = False
        Text_GExt.Enabled = False
        Text_File.ReadOnly = True
        Pic_Color.Enabled = False
        Radio_B.Enabled = False
        Radio_M.Enabled = False
        Btn_addT.Enabled = False
        List_Regex.Enabled = True
    End Sub
    '----------------------------------------------
#End Region

#Region "Button Color Type"

    Private Sub Pic_Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic_Color.Click
        ' The dialog opens on the current swatch colour. After OK, setting the text fires
        ' Text_Color_TextChanged, so Change sets the swatch again from that text.
        ColorDlg.Color = Pic_Color.BackColor
        If ColorDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            Pic_Color.BackColor = ColorDlg.Color
            Text_Color.Text = VBToHTML(Pic_Color.BackColor)
        End If
    End Sub

    ''' <summary>
    ''' Each text box, radio and check box handler runs Change, so the shared fields follow the
    ''' controls after each edit.
    ''' </summary>
    Private Sub Text_GExt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_GExt.TextChanged
        Change()
    End Sub
    Private Sub Text_Ext_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_Ext.TextChanged
        Change()
    End Sub
    Private Sub Text_Content_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_Content.TextChanged
        Change()
    End Sub
    Private Sub Text_Color_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_Color.TextChanged
        Change()
    End Sub
    Private Sub Text_Color_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_Color.KeyPress
        ' Only hexadecimal digits and Backspace typed on the keyboard reach the colour box. Any
        ' other key is swallowed.
        If InStr("abcdefABCDEF0123456789" & vbBack, e.KeyChar) = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub Radio_B_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_B.Click
        Change()
    End Sub
    Private Sub Radio_M_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_M.Click
        Change()
    End Sub

#End Region
#Region "Button Addtype"

    Private Sub Btn_addT_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btn_addT.MouseUp
        ' Only a left-button release opens the menu, placed at the pointer's position within the
        ' button.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ContextMenu1.Show(Btn_addT, New Point(e.X, e.Y))
        End If
    End Sub

    Private Sub Check_GAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Check_GAll.CheckedChanged
        Change()
    End Sub

    Private Sub Check_Block_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Check_Block.CheckedChanged
        ' In browsing mode, where the list is enabled, checking Block only clears ALL. In editing
        ' mode it also shuts or opens the extension, group and ALL boxes, as C_Enabled does when
        ' editing starts.
        If List_Regex.Enabled = True Then
            If Check_Block.Checked = True Then Check_GAll.Checked = False
        Else
            If Check_Block.Checked = True Then
                Check_GAll.Checked = False
                Check_GAll.Enabled = False
                Text_GExt.Enabled = False
                Text_Ext.Enabled = False
            Else
                Check_GAll.Enabled = True
                Text_GExt.Enabled = True
                Text_Ext.Enabled = True
            End If
        End If
        ' Change then clears the extension and group fields of a blocked rule and picks the
        ' entry's picture.
        Change()
    End Sub

    Private Sub Btn_addT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_addT.Click
        ' Only the suggestion submenu for the chosen type is enabled: MenuBegin with Radio_B and
        ' MenuMimeType with Radio_M. With no type chosen, both stay off.
        If Radio_B.Checked Then MenuBegin.Enabled = True Else MenuBegin.Enabled = False
        If Radio_M.Checked Then MenuMimeType.Enabled = True Else MenuMimeType.Enabled = False
    End Sub

    ''' <summary>
    ''' Sets the captions of the ready-made rules; each caption holds a pattern, tabs for alignment
    ''' and an upper-case extension. The M_ captions hold MIME types and the MB_ ones regex
    ''' patterns. Suggestion_Click splits each caption at its first and last tab, so the number of
    ''' tabs in between changes nothing.
    ''' </summary>
    Private Sub Menu_Text()
        M_Doc_1.Text = "application/msword" & vbTab & vbTab & vbTab & vbTab & "DOC"
        M_Doc_2.Text = "application/msexcel" & vbTab & vbTab & vbTab & vbTab & "XLS"
        M_Doc_3.Text = "application/vnd.ms-excel" & vbTab & vbTab & "XLS"
        M_Doc_4.Text = "application/vndms-excel" & vbTab & vbTab & vbTab & "XLS"
        M_Doc_5.Text = "application/vnd.ms-powerpoint" & vbTab & "PPT"
        M_Doc_6.Text = "application/pdf" & vbTab & vbTab & vbTab & vbTab & vbTab & "PDF"
        M_Doc_7.Text = "application/postscript" & vbTab & vbTab & vbTab & "PS"
        M_Doc_8.Text = "text/rtf" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "RTF"
        M_Doc_9.Text = "application/msaccess" & vbTab & vbTab & vbTab & "MDB"
        M_Txt_1.Text = "text/plain" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "TXT"
        M_Txt_2.Text = "plain/text" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "TXT"
        M_Txt_3.Text = "text/text-list" & vbTab & vbTab & vbTab & vbTab & vbTab & "TXT"
        M_Txt_4.Text = "text/html" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "HTML"
        M_Txt_5.Text = "text/xml" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "XML"
        M_Txt_6.Text = "text/css" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "CSS"
        M_Txt_7.Text = "text/richtex" & vbTab & vbTab & vbTab & vbTab & vbTab & "RTX"
        M_Txt_8.Text = "text/javascript" & vbTab & vbTab & vbTab & vbTab & vbTab & "JS"
        M_Txt_9.Text = "application/x-javascript" & vbTab & vbTab & "JS"
        M_Txt_10.Text = "application/x-wais-source" & vbTab & vbTab & "SRC"
        M_Pic_1.Text = "image/pjpeg" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "JPG"
        M_Pic_2.Text = "image/JPG" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "JPG"
        M_Pic_3.Text = "image/jpeg" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "JPG"
        M_Pic_4.Text = "image/png" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "PNG"
        M_Pic_5.Text = "image/gif" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "GIF"
        M_Pic_6.Text = "image/bmp" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "BMP"
        M_Pic_7.Text = "image/x-icon" & vbTab & vbTab & vbTab & vbTab & vbTab & "ICO"
        M_Pic_8.Text = "image/tiff" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "TIF"
        M_Pic_9.Text = "image/x-portable-anymap" & vbTab & vbTab & vbTab & "PNM"
        M_Pic_10.Text = "image/x-portable-bitmap" & vbTab & vbTab & "PBM"
        M_Pic_11.Text = "image/x-portable-graymap" & vbTab & vbTab & "PGM"
        M_Pic_12.Text = "image/x-portable-pixmap" & vbTab & vbTab & "PPM"
        M_Pic_13.Text = "image/x-rgb" & vbTab & vbTab & vbTab & vbTab & vbTab & "RGB"
        M_Pic_14.Text = "image/x-xbitmap" & vbTab & vbTab & vbTab & vbTab & "XBM"
        M_Pic_15.Text = "image/x-xpixmap" & vbTab & vbTab & vbTab & vbTab & "XPM"
        M_Pic_16.Text = "image/x-xwindowdump" & vbTab & vbTab & vbTab & "XWD"
        M_Vid_1.Text = "video/mpeg" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "MPEG"
        M_Vid_2.Text = "video/quicktime" & vbTab & vbTab & vbTab & vbTab & vbTab & "MOV"
        M_Vid_3.Text = "video/x-sgi-movie" & vbTab & vbTab & vbTab & vbTab & "MOVIE"
        M_Vid_4.Text = "video/x-msvideo" & vbTab & vbTab & vbTab & vbTab & vbTab & "AVI"
        M_Vid_5.Text = "video/x-ms-asf" & vbTab & vbTab & vbTab & vbTab & vbTab & "ASF"
        M_Vid_6.Text = "video/x-ms-wmv" & vbTab & vbTab & vbTab & vbTab & vbTab & "WMV"
        M_Vid_7.Text = "video/x-realmedia" & vbTab & vbTab & vbTab & vbTab & "RM"
        M_Vid_8.Text = "application/x-shockwave-flash" & vbTab & "SWF"
        M_Vid_9.Text = "video/3gpp" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "3GP"
        M_Aud_1.Text = "audio/mpeg" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "MP3"
        M_Aud_2.Text = "audio/mp3" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "MP3"
        M_Aud_3.Text = "audio/mpeg-l3" & vbTab & vbTab & vbTab & vbTab & vbTab & "MP3"
        M_Aud_4.Text = "audio/x-wav" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "WAV"
        M_Aud_5.Text = "audio/wav" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "WAV"
        M_Aud_6.Text = "audio/x-ms-wma" & vbTab & vbTab & vbTab & vbTab & vbTab & "WMA"
        M_Aud_7.Text = "audio/midi" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "MID"
        M_Aud_8.Text = "audio/mid" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "MID"
        M_Aud_9.Text = "audio/x-realaudio" & vbTab & vbTab & vbTab & vbTab & "RA"
        M_Aud_10.Text = "audio/x-pn-realaudio" & vbTab & vbTab & vbTab & "RM"
        M_Aud_11.Text = "audio/x-pn-realaudio-plugin" & vbTab & "RPM"
        M_Aud_12.Text = "audio/x-aiff" & vbTab & vbTab & vbTab & vbTab & vbTab & "AIF"
        M_Aud_13.Text = "audio/basic" & vbTab & vbTab & vbTab & vbTab & vbTab & "AU"
        M_Arc_1.Text = "application/zip" & vbTab & vbTab & vbTab & vbTab & vbTab & "ZIP"
        M_Arc_2.Text = "application/x-zip" & vbTab & vbTab & vbTab & vbTab & "ZIP"
        M_Arc_3.Text = "application/x-zip-compressed" & vbTab & "ZIP"
        M_Arc_4.Text = "application/rar" & vbTab & vbTab & vbTab & vbTab & vbTab & "RAR"
        M_Arc_5.Text = "application/x-rar-compressed" & vbTab & "RAR"
        M_Arc_6.Text = "application/cab" & vbTab & vbTab & vbTab & vbTab & vbTab & "CAB"
        M_Arc_7.Text = "application/ms-cab" & vbTab & vbTab & vbTab & vbTab & "CAB"
        M_Arc_8.Text = "application/x-tar" & vbTab & vbTab & vbTab & vbTab & "TAR"
        M_Arc_9.Text = "application/x-gtar" & vbTab & vbTab & vbTab & vbTab & "GTAR"
        M_Arc_10.Text = "application/jar" & vbTab & vbTab & vbTab & vbTab & "JAR"
        M_Arc_11.Text = "application/gzip" & vbTab & vbTab & vbTab & vbTab & "GZIP"
        M_Exe_1.Text = "application/octet-stream" & vbTab & vbTab & "EXE"
        M_Exe_2.Text = "application/x-msdownload" & vbTab & vbTab & "EXE"
        M_Exe_3.Text = "application/x-msdos-program" & vbTab & vbTab & "EXE"

        ' These patterns are regex text, with their backslash escapes kept literally in the
        ' caption; Suggestion_Click copies them unchanged into Text_Content.
        MB_Doc_1.Text = "%PDF" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "PDF"
        MB_Doc_2.Text = "ITSF " & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "CHM"
        MB_Doc_3.Text = "\{\\\\" & "rtf" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "RTF"
        MB_Doc_4.Text = "REGEDIT4.*" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "REG"
        MB_Doc_5.Text = "#!/usr(/local|)/bin/perl " & vbTab & vbTab & "PL"
        MB_Doc_6.Text = ".*<(?i)(html|!doctype|head)" & vbTab & "HTM"
        MB_Doc_7.Text = "\x00\x01\x00\x00\x53\x74\x61\" & vbTab & "MDB"

        MB_Pic_1.Text = "\xFF\xD8" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "JPG"
        MB_Pic_2.Text = "GIF" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "GIF"
        MB_Pic_3.Text = "BM" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "BMP"
        MB_Pic_4.Text = "PNG" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "PNG"
        MB_Pic_5.Text = "‰PNG" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "PNG"

        MB_Vid_1.Text = "RIFF....AVI" & vbTab & vbTab & vbTab & vbTab & vbTab & "AVI"
        MB_Vid_2.Text = "\x00\x00\x01(\xB3|\xBA)" & vbTab & vbTab & "MPG"
        MB_Vid_3.Text = "RIFF....asf" & vbTab & vbTab & vbTab & vbTab & vbTab & "ASF"
        MB_Vid_4.Text = "0\&" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "WMV"
        MB_Vid_5.Text = "FWS" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "SWF"

        MB_Aud_1.Text = "ID3" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "MP3"
        MB_Aud_2.Text = "\xFF(\xFA|\xFB)" & vbTab & vbTab & vbTab & vbTab & "MP3"
        MB_Aud_3.Text = "RIFF....WAVE" & vbTab & vbTab & vbTab & vbTab & vbTab & "WAV"
        MB_Aud_4.Text = "MT" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "MID"
        MB_Aud_5.Text = "Ogg" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "OGG"
        MB_Aud_6.Text = ".RMF" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "RM"

        MB_Arc_1.Text = "PK" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "ZIP"
        MB_Arc_2.Text = "PK.*\" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "ZIP"
        MB_Arc_3.Text = "Rar!" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "RAR"
        MB_Arc_4.Text = "Rar!.*\" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "RAR"
        MB_Arc_5.Text = "7z" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "7Z"
        MB_Arc_6.Text = ".......\" & "*\*ACE" & vbTab & vbTab & vbTab & vbTab & vbTab & "ACE"
        MB_Arc_7.Text = "MSCF" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "CAB"

        MB_CD_1.Text = "\x00\xFF\xFF\xFF\xFF\xFF" & vbTab & vbTab & "BIN"
        MB_CD_2.Text = "\x00\x00\x00\x00\x00\x00" & vbTab & vbTab & "ISO"
        MB_CD_3.Text = "(PK|Rar!|7z|ACE).*\.iso" & vbTab & vbTab & "ISO.RAR"

        MB_Exe_1.Text = "MZ" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "EXE"
        MB_Exe_2.Text = "\xFD\xFF\xFF\xFF\x02" & vbTab & vbTab & vbTab & "MSI"
    End Sub
    '---------------------------------------------------------------------

    '----------------------------------------------------
    Private Sub Menu_Regex_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_1.Click
        ' Each regex menu item appends its token to the end of the pattern box, not at the caret.
        ' Paired tokens such as () and [] go in empty, and each append fires Change through
        ' TextChanged.
        Text_Content.Text += "^"
    End Sub

    Private Sub Menu_Regex_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_2.Click
        Text_Content.Text += "$"
    End Sub

    Private Sub Menu_Regex_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_3.Click
        Text_Content.Text += "."
    End Sub
    Private Sub Menu_Regex_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_4.Click
        Text_Content.Text += "*"
    End Sub

    Private Sub Menu_Regex_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_5.Click
        Text_Content.Text += "+"
    End Sub

    Private Sub Menu_Regex_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_6.Click
        Text_Content.Text += "?"
    End Sub

    Private Sub Menu_Regex_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_7.Click
        Text_Content.Text += "()"
    End Sub

    Private Sub Menu_Regex_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_8.Click
        Text_Content.Text += "|"
    End Sub

    Private Sub Menu_Regex_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_9.Click
        Text_Content.Text += "[]"
    End Sub

    Private Sub Menu_Regex_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_10.Click
        Text_Content.Text += "[^]"
    End Sub

    Private Sub Menu_Regex_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_11.Click
        Text_Content.Text += "\s"
    End Sub

    Private Sub Menu_Regex_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_12.Click
        Text_Content.Text += "\S"
    End Sub
    Private Sub Menu_Regex_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_13.Click
        Text_Content.Text += "\n"
    End Sub
    Private Sub Menu_Regex_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_14.Click
        Text_Content.Text += "\t"
    End Sub
    Private Sub Menu_Regex_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_15.Click
        Text_Content.Text += "\w"
    End Sub
    Private Sub Menu_Regex_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_16.Click
        Text_Content.Text += "\W"
    End Sub

    Private Sub Menu_Regex_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_17.Click
        Text_Content.Text += "\d"
    End Sub
    Private Sub Menu_Regex_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_18.Click
        Text_Content.Text += "\D"
    End Sub
    Private Sub Menu_Regex_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Regex_19.Click
        ' A single backslash is appended, to escape whatever character is typed after it.
        Text_Content.Text += "\"
    End Sub

    ''' <summary>
    ''' This suggestion is set by hand: the colour, pattern and lower-case extension follow the same
    ''' scheme as Suggestion_Click, but the group is the fixed text Documents.
    ''' </summary>
    Private Sub M_Doc_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Doc_1.Click
        Text_Color.Text = "8080C0"
        Text_Content.Text = "application/msword"
        Text_Ext.Text = "doc"
        Text_GExt.Text = "Documents"
    End Sub

    ''' <summary>
    ''' Fills the rule from any other suggestion as M_Doc_1_Click does: the caption's text before its
    ''' tabs is the pattern, the text after them the extension, and the parent menu's caption the
    ''' group.
    ''' </summary>
    Private Sub Suggestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        M_Doc_2.Click, M_Doc_3.Click, M_Doc_4.Click, M_Doc_5.Click, M_Doc_6.Click, M_Doc_7.Click, M_Doc_8.Click, M_Doc_9.Click, _
        M_Txt_1.Click, M_Txt_2.Click, M_Txt_3.Click, M_Txt_4.Click, M_Txt_5.Click, M_Txt_6.Click, M_Txt_7.Click, M_Txt_8.Click, M_Txt_9.Click, M_Txt_10.Click, _
        M_Pic_1.Click, M_Pic_2.Click, M_Pic_3.Click, M_Pic_4.Click, M_Pic_5.Click, M_Pic_6.Click, M_Pic_7.Click, M_Pic_8.Click, _
        M_Pic_9.Click, M_Pic_10.Click, M_Pic_11.Click, M_Pic_12.Click, M_Pic_13.Click, M_Pic_14.Click, M_Pic_15.Click, M_Pic_16.Click, _
        M_Vid_1.Click, M_Vid_2.Click, M_Vid_3.Click, M_Vid_4.Click, M_Vid_5.Click, M_Vid_6.Click, M_Vid_7.Click, M_Vid_8.Click, M_Vid_9.Click, _
        M_Aud_1.Click, M_Aud_2.Click, M_Aud_3.Click, M_Aud_4.Click, M_Aud_5.Click, M_Aud_6.Click, M_Aud_7.Click, _
        M_Aud_8.Click, M_Aud_9.Click, M_Aud_10.Click, M_Aud_11.Click, M_Aud_12.Click, M_Aud_13.Click, _
        M_Arc_1.Click, M_Arc_2.Click, M_Arc_3.Click, M_Arc_4.Click, M_Arc_5.Click, M_Arc_6.Click, _
        M_Arc_7.Click, M_Arc_8.Click, M_Arc_9.Click, M_Arc_10.Click, M_Arc_11.Click, M_Exe_1.Click, M_Exe_2.Click, M_Exe_3.Click, _
        MB_Doc_1.Click, MB_Doc_2.Click, MB_Doc_3.Click, MB_Doc_4.Click, MB_Doc_5.Click, MB_Doc_6.Click, MB_Doc_7.Click, _
        MB_Pic_1.Click, MB_Pic_2.Click, MB_Pic_3.Click, MB_Pic_4.Click, MB_Pic_5.Click, _
        MB_Vid_1.Click, MB_Vid_2.Click, MB_Vid_3.Click, MB_Vid_4.Click, MB_Vid_5.Click, _
        MB_Aud_1.Click, MB_Aud_2.Click, MB_Aud_3.Click, MB_Aud_4.Click, MB_Aud_5.Click, MB_Aud_6.Click, _
        MB_Arc_1.Click, MB_Arc_2.Click, MB_Arc_3.Click, MB_Arc_4.Click, MB_Arc_5.Click, MB_Arc_6.Click, MB_Arc_7.Click, _
        MB_CD_1.Click, MB_CD_2.Click, MB_CD_3.Click, MB_Exe_1.Click, MB_Exe_2.Click
        ' For application/pdf<tabs>PDF the pattern is application/pdf and the extension is pdf.
        ' The group is the caption of the menu that holds the item, and every suggestion gets the
        ' colour 8080C0.
        Dim Caption As String = CType(sender, MenuItem).Text
        Text_Color.Text = "8080C0"
        Text_Content.Text = Caption.Substring(0, Caption.IndexOf(vbTab))
        ' LastIndexOf finds the tab before the extension however many tabs align it; a caption
        ' ending in ISO.RAR yields iso.rar.
        Text_Ext.Text = Caption.Substring(Caption.LastIndexOf(vbTab) + 1).ToLower
        Text_GExt.Text = CType(CType(sender, MenuItem).Parent, MenuItem).Text
    End Sub

#End Region


End Class
