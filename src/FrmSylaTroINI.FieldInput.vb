Partial Public Class FrmSylaTroINI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes the "count : selection" label and the delete/search buttons for one of the two PID
    ''' lists. ListSide picks the list: 0 is Prov_ListPid and 1 is ListPid, and any other value
    ''' changes no control.
    ''' </summary>
    Private Sub ListPidChanged(ByVal ListSide As Integer)
        ' When ListSide is neither 0 nor 1, this Select sets nothing, so SelIndex and ItemCount
        ' keep their default 0. Both text variables are still built, but the last Select also
        ' finds no matching case, so no label or button is touched.
        Dim SelIndex As Integer
        Dim Text1, Text2 As String
        Dim ItemCount As Integer
        Select Case ListSide
            Case 0
                ' Count and SelectedIndex are read fresh on every call and nothing is cached
                ' between calls. Callers therefore run this after adding, removing or selecting
                ' items; a call made before the change would show the old state.
                ItemCount = Prov_ListPid.Items.Count
                ' SelectedIndex is -1 when no item is selected, and otherwise a 0-based position
                ' below Items.Count, so the formatting below can rely on SelIndex being at least
                ' -1.
                SelIndex = Prov_ListPid.SelectedIndex
            Case 1
                ' Side 1 reads the main ListPid, whose count label and buttons are PidCount,
                ' Btn_DelPid and Btn_SearchPid in the last Select.
                ItemCount = ListPid.Items.Count
                SelIndex = ListPid.SelectedIndex
        End Select
        ' Pads the item count to two digits: 0 gives "00" and 7 gives "07". Counts of 10 or more
        ' are shown unpadded, so 125 stays "125". A count is never negative, so it always lands in
        ' the 0 To 9 or Is >= 9 branch, and 9 takes the first one and becomes "09".
        Select Case ItemCount
            Case -1
                Text1 = "00"
                Text2 = "00"
            Case 0 To 9
                ' The & operator turns the integer into its digits before joining, so an ItemCount
                ' of 4 becomes "0" & "4", which is "04".
                Text1 = "0" & ItemCount
            Case Is >= 9
                ' CStr gives the plain digits with no padding, so 10 becomes "10" and 1000 becomes
                ' "1000". The label text grows wider as the list grows.
                Text1 = CStr(ItemCount)
            Case Else
                Text1 = "00"
        End Select
        ' Shows the selection 1-based, padded to two digits. No selection (-1) gives "00", index 0
        ' gives "01", index 8 gives "09" and index 9 gives "10". Example: 12 items with the third
        ' one selected reads "12 : 03". This always assigns Text2, replacing anything set in the
        ' count branch above.
        Select Case SelIndex
            Case -1
                Text2 = "0" & CStr(SelIndex + 1)
            Case 0 To 8
                ' Adding 1 turns the 0-based index into the position a user counts from 1, so
                ' index 3 is shown as "04".
                Text2 = "0" & CStr(SelIndex + 1)
            Case Is >= 8
                ' From index 9 on, the 1-based number has two or more digits and is shown
                ' unpadded: index 41 gives "42". Index 8 has already matched the previous case, so
                ' it becomes "09".
                Text2 = CStr(SelIndex + 1)
            Case Else
                Text2 = "00"
        End Select
        ' Only the controls of the side picked by ListSide are written. The other list's label and
        ' buttons keep whatever they showed before.
        Select Case ListSide
            Case 0
                ' Example: Prov_ListPid with 5 items and none selected shows "05 : 00", and
                ' Btn_Prov_DelPid ends up disabled.
                Prov_PidCount.Text = Text1 & " : " & Text2
                ' Delete needs a selected item. The check below also turns it off for an empty
                ' list, where the list's own SelectedIndex property is -1 anyway.
                Btn_Prov_DelPid.Enabled = SelIndex > -1
                If ItemCount = 0 Then
                    Btn_Prov_DelPid.Enabled = False
                End If
            Case 1
                ' Example: ListPid with 23 items and index 22 selected shows "23 : 23", with both
                ' delete and search enabled.
                PidCount.Text = Text1 & " : " & Text2
                ' An empty main list disables both delete and search. Otherwise search stays
                ' available and delete still needs a selection.
                If ItemCount = 0 Then
                    Btn_DelPid.Enabled = False
                    Btn_SearchPid.Enabled = False
                Else
                    Btn_DelPid.Enabled = SelIndex > -1
                    ' Search is enabled whether or not an item is selected, so the handler behind
                    ' Btn_SearchPid can run while SelectedIndex is -1.
                    Btn_SearchPid.Enabled = True
                End If
        End Select
        Text1 = Nothing
        Text2 = Nothing
        ItemCount = Nothing
        SelIndex = Nothing
    End Sub

    ''' <summary>
    ''' Opens the menu that inserts file-name format codes. It reacts when a mouse button is
    ''' released and ignores every button but the right one, so a left click on Btn_FileName does
    ''' nothing here.
    ''' </summary>
    Private Sub Btn_FileName_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Btn_FileName.MouseUp
        ' Only a right-click opens the format menu. e.X and e.Y are relative to the button, and
        ' Show takes its point in the anchor control's coordinates, so the menu opens under the
        ' pointer.
        If e.Button = MouseButtons.Right Then
            Menu_FileName.Show(Btn_FileName, New Point(e.X, e.Y))
        End If
    End Sub

    ''' <summary>
    ''' This handler only enables controls. The three buttons stay as they are until other code
    ''' changes their Enabled state.
    ''' </summary>
    Private Sub name_format_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles name_format.Click
        ' Clicking into the format box turns on the file-name tools. KeyUp below also enables Undo
        ' and Reset.
        Btn_FileName.Enabled = True
        Btn_Undo.Enabled = True
        Btn_Reset.Enabled = True
    End Sub

    ''' <summary>
    ''' Btn_Undo works only on name_format's own undo buffer and leaves the form's other text boxes
    ''' untouched.
    ''' </summary>
    Private Sub Btn_Undo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Undo.Click
        ' TextBox.Undo reverts only the last edit. Calling it a second time restores that edit
        ' again.
        name_format.Undo()
    End Sub

    ''' <summary>
    ''' FileNF is a form-level string read at click time, so Reset shows whatever value FileNF holds
    ''' at that moment.
    ''' </summary>
    Private Sub Btn_Reset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Reset.Click
        ' Reset replaces the whole text with FileNF, discarding every inserted code and typed edit
        ' since.
        name_format.Text = FileNF
    End Sub

    Private Sub Menu_1_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_1.Click
        ' Each format-code item puts its code on the clipboard and pastes it. It lands at the
        ' caret, replaces any selected text, and can be reverted with Btn_Undo like a typed edit.
        ' Afterwards the clipboard still holds the code in place of whatever the user had copied.
        ' Menu_2 through Menu_16 follow the same pattern, each with its own code.
        Clipboard.SetDataObject("P")
        ' Paste inserts at SelectionStart and leaves the caret just after the inserted character,
        ' so repeated menu picks build the format from left to right.
        name_format.Paste()
    End Sub

    Private Sub Menu_2_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_2.Click
        ' Menu_1 and Menu_2 insert the same letter in upper and lower case. The box keeps the case
        ' exactly as pasted, so the two stay separate codes in the format text.
        Clipboard.SetDataObject("p")
        name_format.Paste()
    End Sub

    Private Sub Menu_3_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_3.Click
        ' M and m, D and d, S and s, and C and c follow the same upper- and lower-case pairing as
        ' P and p.
        Clipboard.SetDataObject("M")
        name_format.Paste()
    End Sub

    Private Sub Menu_4_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_4.Click
        Clipboard.SetDataObject("m")
        name_format.Paste()
    End Sub

    Private Sub Menu_5_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_5.Click
        Clipboard.SetDataObject("D")
        name_format.Paste()
    End Sub

    Private Sub Menu_6_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_6.Click
        Clipboard.SetDataObject("d")
        name_format.Paste()
    End Sub

    Private Sub Menu_7_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_7.Click
        Clipboard.SetDataObject("S")
        name_format.Paste()
    End Sub

    Private Sub Menu_8_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_8.Click
        Clipboard.SetDataObject("s")
        name_format.Paste()
    End Sub

    Private Sub Menu_9_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_9.Click
        Clipboard.SetDataObject("C")
        name_format.Paste()
    End Sub

    Private Sub Menu_10_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_10.Click
        Clipboard.SetDataObject("c")
        name_format.Paste()
    End Sub

    Private Sub Menu_11_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_11.Click
        ' E, N and R come only in upper case. None of Menu_1 to Menu_16 inserts a lower-case form
        ' of these three letters.
        Clipboard.SetDataObject("E")
        name_format.Paste()
    End Sub

    Private Sub Menu_12_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_12.Click
        Clipboard.SetDataObject("N")
        name_format.Paste()
    End Sub

    Private Sub Menu_13_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_13.Click
        Clipboard.SetDataObject("R")
        name_format.Paste()
    End Sub

    Private Sub Menu_14_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_14.Click
        ' Menu_14 to Menu_16 insert the symbols *, / and _ by the same clipboard-and-paste route
        ' as the letters, so undo and caret behave the same for them.
        Clipboard.SetDataObject("*")
        name_format.Paste()
    End Sub

    Private Sub Menu_15_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_15.Click
        Clipboard.SetDataObject("/")
        name_format.Paste()
    End Sub

    Private Sub Menu_16_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_16.Click
        Clipboard.SetDataObject("_")
        name_format.Paste()
    End Sub

    Private Sub Panel_Main_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel_Main.MouseHover
        ' Every hover handler passes 10 as Info's first argument, while the input checks below
        ' pass 1. Keep that split when adding fields. The "Key Name ( ... )" part of a message
        ' tells the user which setting key the field edits, so it has to follow any change to that
        ' key.
        Info(10, "Set SylaTro Setting.")
    End Sub

    ''' <summary>
    ''' Each hover handler sends one help text to Info when the pointer rests on its control.
    ''' MouseHover fires once per entry, so moving around inside the control does not repeat the
    ''' text until the pointer leaves and comes back.
    ''' </summary>
    Private Sub streamreader_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles streamreader.MouseHover
        ' vbCrLf puts the description and the key hint on separate lines of the text passed to
        ' Info.
        Info(10, "Enter New StreamReader Location," & vbCrLf & "Key Name ( streamreader )")
    End Sub

    Private Sub err_dump_period_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles err_dump_period.MouseHover
        Info(10, "Enter New Error Dump Period,  " & vbCrLf & " Name ( err_dump_period )")
    End Sub

    Private Sub autosave_time_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles autosave_time.MouseHover
        Info(10, "Enter New Auto Save Time," & vbCrLf & "Key Name ( autosave_time )")
    End Sub

    Private Sub incomplete_min_size_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles incomplete_min_size.MouseHover
        Info(10, "Enter New InComplete Minimze Size," & vbCrLf & "Key Name ( incomplete_min_size )")
    End Sub

    Private Sub incomplete__MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles incomplete_.MouseHover
        ' The hint names the setting key incomplete_%, while the control is called incomplete_.
        ' The help text shows the key, not the control name.
        Info(10, "Enter New InComplete Size Percent %," & vbCrLf & "Key Name ( incomplete_% )")
    End Sub

    Private Sub save_segments_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles save_segments.MouseHover
        Info(10, "Allow Save Segments," & vbCrLf & "Key Name ( save_segments )")
    End Sub

    Private Sub nntp_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles nntp.MouseHover
        Info(10, "Allow NNTP," & vbCrLf & "Key Name ( nntp )")
    End Sub

    Private Sub http_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles http.MouseHover
        Info(10, "Allow HTTP," & vbCrLf & "Key Name ( htttp )")
    End Sub

    Private Sub processor_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles processor.MouseHover
        Info(10, "Allow Processor," & vbCrLf & "Key Name ( processor )")
    End Sub

    Private Sub Panel_TimeOut_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel_TimeOut.MouseHover
        ' Panel-level hovers such as this one give a general section hint with no key line, since
        ' the panel does not edit any single key.
        Info(10, "Set Time Out Setting.")
    End Sub

    Private Sub tcp_timeout_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcp_timeout.MouseHover
        Info(10, "Enter New TCP Time Out," & vbCrLf & "Key Name ( tcp_timeout )")
    End Sub

    Private Sub rep_timeout_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles rep_timeout.MouseHover
        Info(10, "Enter New Rep Time Out," & vbCrLf & "Key Name ( rep_timeout )")
    End Sub

    Private Sub timeout_100k_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles timeout_100k.MouseHover
        Info(10, "Enter New  Time Out Of File Size 100k," & vbCrLf & "Key Name ( timeout_100k )")
    End Sub

    Private Sub timeout_500k_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles timeout_500k.MouseHover
        Info(10, "Enter New  Time Out Of File Size 500k," & vbCrLf & "Key Name ( timeout_500k )")
    End Sub

    Private Sub timeout_1m_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles timeout_1m.MouseHover
        Info(10, "Enter New  Time Out Of File Size 1M," & vbCrLf & "Key Name ( timeout_1m )")
    End Sub

    Private Sub timeout_5m_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles timeout_5m.MouseHover
        Info(10, "Enter New  Time Out Of File Size 5M," & vbCrLf & "Key Name ( timeout_5m )")
    End Sub

    Private Sub timeout_100m_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles timeout_100m.MouseHover
        Info(10, "Enter New  Time Out Of File Size 10M," & vbCrLf & "Key Name ( timeout_10m )")
    End Sub

    Private Sub timeout_500m_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles timeout_500m.MouseHover
        Info(10, "Enter New  Time Out Of File Size 500M," & vbCrLf & "Key Name ( timeout_500m )")
    End Sub

    Private Sub Panel_Appearance_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel_Appearance.MouseHover
        Info(10, "Set SylaTro Appearance Setting.")
    End Sub

    Private Sub ww_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ww.MouseHover
        ' ww and wh are the window width and height keys, and both boxes are digit-filtered by the
        ' KeyPress handlers further down.
        Info(10, "Enter New Window Width," & vbCrLf & "Key Name ( ww )")
    End Sub

    Private Sub wh_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles wh.MouseHover
        Info(10, "Enter New Window Height," & vbCrLf & "Key Name ( wh )")
    End Sub

    Private Sub font_type_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles font_type.MouseHover
        ' The hint names the key font, which differs from the control name font_type, so the key
        ' has to be looked up here rather than read from the control's name.
        Info(10, "Enter New Font Name," & vbCrLf & "Key Name ( font )")
    End Sub

    Private Sub font_size_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles font_size.MouseHover
        Info(10, "Enter New Font Size," & vbCrLf & "Key Name ( font_size )")
    End Sub

    Private Sub w_refresh_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles w_refresh.MouseHover
        ' The hint names refresh as the key edited through w_refresh. The ### in this text is
        ' literal wording, not a slot marker like the ones in the lnb and tuner hints.
        Info(10, "Enter New Refresh Window Every ### MilliSecond," & vbCrLf & "Key Name ( refresh )")
    End Sub

    Private Sub Panel_Colors_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel_Colors.MouseHover
        ' The Panel_Colors and PanelBody hints lead the user to the picture. Each c_ field then
        ' gives its own key line when the pointer rests on it.
        Info(10, "Customize SylaTro Colors," & vbCrLf & "Move Mouse On SylaTro Picture.")
    End Sub

    Private Sub PanelBody_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelBody.MouseHover
        Info(10, "Move Mouse On Me And Click Ytem To Enter New Color.")
    End Sub

    Private Sub c_bg_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_bg.MouseHover
        ' Every c_ color hint names a key identical to its control name, so the hint and the field
        ' match directly.
        Info(10, "Enter New Body Back Color," & vbCrLf & "Key Name ( c_bg )")
    End Sub

    Private Sub c_stat_bg_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_stat_bg.MouseHover
        Info(10, "Enter New Info Bar Back Color," & vbCrLf & "Key Name ( c_stat_bg )")
    End Sub

    Private Sub c_stat_text_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_stat_text.MouseHover
        Info(10, "Enter New Info Bar Font Color," & vbCrLf & "Key Name ( c_stat_text )")
    End Sub

    Private Sub c_file_cursor_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_file_cursor.MouseHover
        Info(10, "Enter New File Cursor Color," & vbCrLf & "Key Name ( c_file_cursor )")
    End Sub

    Private Sub c_bar1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_bar1.MouseHover
        Info(10, "Enter New Segment Complete Color," & vbCrLf & "Key Name ( c_bar1 )")
    End Sub

    Private Sub c_bar2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_bar2.MouseHover
        Info(10, "Enter New Segment Default Color," & vbCrLf & "Key Name ( c_bar2 )")
    End Sub

    Private Sub c_sort_eq_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_sort_eq.MouseHover
        Info(10, "Enter New File Sort Color," & vbCrLf & "Key Name ( c_sort_eq )")
    End Sub

    Private Sub c_cat_bg_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_cat_bg.MouseHover
        Info(10, "Enter New Group & Extension ar Color," & vbCrLf & "Key Name ( c_cat_bg )")
    End Sub

    Private Sub c_cat_text1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_cat_text1.MouseHover
        Info(10, "Enter New Extension Font Color," & vbCrLf & "Key Name ( c_cat_text1 )")
    End Sub

    Private Sub c_cat_cursor1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_cat_cursor1.MouseHover
        Info(10, "Enter New Select Extension Color," & vbCrLf & "Key Name ( c_cat_cursor1 )")
    End Sub

    Private Sub c_cat_cursor2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_cat_cursor2.MouseHover
        Info(10, "Enter New Select Extension Active Color," & vbCrLf & "Key Name ( c_cat_cursor2 )")
    End Sub

    Private Sub c_cat_text2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_cat_text2.MouseHover
        Info(10, "Enter New Group Font Color," & vbCrLf & "Key Name ( c_cat_text2 )")
    End Sub

    Private Sub c_fade_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_fade.MouseHover
        Info(10, "Enter New Fade Color," & vbCrLf & "Key Name ( c_fade )")
    End Sub

    Private Sub fade_max_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles fade_max.MouseHover
        Info(10, "Enter New Fade Max Color," & vbCrLf & "Key Name ( fade_max )")
    End Sub

    Private Sub fade_step_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles fade_step.MouseHover
        Info(10, "Enter New Fade Step Color," & vbCrLf & "Key Name ( fade_step )")
    End Sub

    Private Sub fade_t1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles fade_t1.MouseHover
        Info(10, "Enter New Fade T1 Color," & vbCrLf & "Key Name ( fade_t1 )")
    End Sub

    Private Sub c_keep_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_keep.MouseHover
        Info(10, "Enter New Keep Color," & vbCrLf & "Key Name ( c_keep )")
    End Sub

    Private Sub Panel_Tuner_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel_Tuner.MouseHover
        ' Panel_Tuner's hint speaks of LNB, and its three band fields below all point at the
        ' single lnb key.
        Info(10, "Set LNB Setting.")
    End Sub

    Private Sub LowBand_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles LowBand.MouseHover
        ' In the three lnb help texts, ### marks the slot of the comma-separated lnb value that
        ' the field fills: LowBand first, HighBand second, WideBand third.
        Info(10, "Enter New Low Band For LNB," & vbCrLf & "Key Name ( lnb [###,***,***] )")
    End Sub

    Private Sub HighBand_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HighBand.MouseHover
        Info(10, "Enter New High Band For LNB," & vbCrLf & "Key Name ( lnb [***,###,***] )")
    End Sub

    Private Sub WideBand_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles WideBand.MouseHover
        Info(10, "Enter New Wide Band For LNB," & vbCrLf & "Key Name ( lnb [***,***,###] )")
    End Sub

    Private Sub AddProvider_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddProvider.MouseHover
        ' The cursor signals how AddProvider behaves: a hand while it is read-only, a text I-beam
        ' while it can be edited.
        If AddProvider.ReadOnly Then
            ' This runs on hover rather than when ReadOnly changes, so the cursor only updates
            ' once the pointer has rested over the box.
            AddProvider.Cursor = Cursors.Hand
        Else
            AddProvider.Cursor = Cursors.IBeam
        End If
    End Sub

    Private Sub Panel_Transponder_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel_Transponder.MouseHover
        Info(10, "Set SylaTro Transponder Settings.")
    End Sub

    Private Sub Provider_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Provider.MouseHover
        ' Provider's hint has no key line. It only asks for a selection.
        Info(10, "Select Provider To Add SylaTro Tuner.")
    End Sub

    Private Sub Freq_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Freq.MouseHover
        ' Per the help texts, the tuner value has four space-separated slots: Freq first, Pol
        ' second, SR third and Fec fourth.
        Info(10, "Enter New Frequency," & vbCrLf & "Key Name ( tuner [### *** *** ***] )")
    End Sub

    Private Sub SR_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles SR.MouseHover
        ' SR fills the third tuner slot, after Pol, even though its hover handler sits before
        ' Pol's.
        Info(10, "Enter New Symbol Rate," & vbCrLf & "Key Name ( tuner [*** *** ### ***] )")
    End Sub

    Private Sub Pol_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pol.MouseHover
        Info(10, "Select Polarization Type," & vbCrLf & "Key Name ( tuner [*** ### *** ***] )")
    End Sub

    Private Sub Fec_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fec.MouseHover
        Info(10, "Select FEC Type," & vbCrLf & "Key Name ( tuner [*** *** *** ###] )")
    End Sub

    Private Sub Diseqc_Position_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Diseqc_Position.MouseHover
        ' Per the help texts, the diseqc value has four slots: Band first, Pol second, Position
        ' third and Option fourth.
        Info(10, "Select DiSEqC Position," & vbCrLf & "Key Name ( diseqc [***,***,###,***] )")
    End Sub

    Private Sub Diseqc_Option_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Diseqc_Option.MouseHover
        Info(10, "Select DiSEqC Option," & vbCrLf & "Key Name ( diseqc [***,***,***,###] )")
    End Sub

    Private Sub Diseqc_Band_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Diseqc_Band.MouseHover
        Info(10, "Select DiSEqC Band," & vbCrLf & "Key Name ( diseqc [###,***,***_***] )")
    End Sub

    Private Sub Diseqc_Pol_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Diseqc_Pol.MouseHover
        Info(10, "Select DiSEqC Polar," & vbCrLf & "Key Name ( diseqc [***,###,***,***] )")
    End Sub

    Private Sub Panel_PID_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel_PID.MouseHover
        ' The whole pid list belongs to the pids key named here. The individual pid controls below
        ' give hints without a key line.
        Info(10, "SylaTro Pids Edit," & vbCrLf & "Key Name ( pids )")
    End Sub

    Private Sub AddPid_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddPid.MouseHover
        Info(10, "Enter New Pid,")
    End Sub

    Private Sub Btn_AddPid_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_AddPid.MouseHover
        Info(10, "Add New Pid From Enter New Pid Text Box,")
    End Sub

    Private Sub Btn_DelPid_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_DelPid.MouseHover
        ' Windows Forms raises no mouse events on a disabled control, so this hint, like the
        ' search one, appears only while ListPidChanged keeps the button enabled.
        Info(10, "Delete Selected Pid From List Pid,")
    End Sub

    Private Sub Btn_SearchPid_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_SearchPid.MouseHover
        Info(10, "Search For Pid In List Pid,")
    End Sub

    Private Sub ListPid_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListPid.MouseHover
        Info(10, "SylaTro List Pid,")
    End Sub

    Private Sub PidCount_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PidCount.MouseHover
        ' PidCount shows the "count : selection" text that ListPidChanged builds for side 1.
        Info(10, "Pid Count And Selected Pid in List Pid,")
    End Sub

    Private Sub Panel_Disk_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel_Disk.MouseHover
        Info(10, "Enter SylaTro Folders Download Location")
    End Sub

    Private Sub Btn_temp_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_temp.MouseHover
        ' Btn_temp and the temp box both name the key temp, as do Btn_out with ok and
        ' Btn_incomplete with incomplete. Each folder thus has a browse button and a typed field
        ' that point at the same key.
        Info(10, "Select SylaTro Temp Folder Location" & vbCrLf & "Key Name ( temp )")
    End Sub

    Private Sub Btn_out_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_out.MouseHover
        ' The ok key holds the folder this hint calls Ok(Out).
        Info(10, "Select SylaTro Ok(Out) Folder Location" & vbCrLf & "Key Name ( ok )")
    End Sub

    Private Sub Btn_incomplete_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_incomplete.MouseHover
        Info(10, "Select SylaTro InComplete Folder Location" & vbCrLf & "Key Name ( incomplete )")
    End Sub

    Private Sub temp_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles temp.MouseHover
        Info(10, "Enter SylaTro Temp Folder Location" & vbCrLf & "Key Name ( temp )")
    End Sub

    Private Sub ok_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ok.MouseHover
        Info(10, "Enter kyNet Ok(Out) Folder Location" & vbCrLf & "Key Name ( ok )")
    End Sub

    Private Sub incomplete_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles incomplete.MouseHover
        Info(10, "Enter SylaTro InComplete Folder Location" & vbCrLf & "Key Name ( incomplete )")
    End Sub

    Private Sub Panel_FileName_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel_FileName.MouseHover
        Info(10, "SylaTro File Name Format.")
    End Sub

    Private Sub name_format_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles name_format.MouseHover
        ' name_format holds the format text. Btn_FileName, hinted next, adds codes to it through
        ' Menu_FileName.
        Info(10, "Enter SylaTro File Name Format.")
    End Sub

    Private Sub Btn_FileName_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_FileName.MouseHover
        ' Hovering only shows this hint. Opening the code menu still needs a right-click on the
        ' button.
        Info(10, "Add New Character Format To File Name.")
    End Sub

    Private Sub err_dump_period_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles err_dump_period.KeyPress
        ' InStr returns the 1-based position of the key in Digit, or 0 when it is absent, and 0
        ' compares equal to False. So any character missing from Digit is swallowed before it
        ' reaches the box. That includes Backspace and Ctrl+key characters unless Digit contains
        ' them. The other numeric fields below use the same check.
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            ' Handled = True tells the TextBox to drop the character, so the text never changes
            ' for a rejected key.
            e.Handled = True
            Beep()
            ' Input errors pass 1 as Info's first argument, keeping them apart from the 10 used by
            ' hover hints.
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub autosave_time_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles autosave_time.KeyPress
        ' Only typed keys go through this check. Text entered through a context-menu Paste or set
        ' from code raises no KeyPress and is not filtered.
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub incomplete_min_size_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles incomplete_min_size.KeyPress
        ' Characters found in neither Digit nor CharSize are dropped here with no beep and no
        ' message.
        If InStr(Digit & CharSize, CStr(e.KeyChar)) = False Then e.Handled = True
        ' KeyPress fires before the key is applied, so this tests the text as it was, which is
        ' digits followed by one size letter. Example: with "512" the key "M" passes and gives
        ' "512M"; with "512M" every later key is swallowed with a beep, whatever it is. The
        ' pattern matches the whole text and ignores where the caret is.
        If System.Text.RegularExpressions.Regex.IsMatch(incomplete_min_size.Text, "^(\d+[b|B|k|K|m|M|g|G])$") Then
            ' This check runs whether or not the first one already rejected the key. Once the text
            ' is a complete value such as "12G", even a digit is dropped with a beep. Before that,
            ' a key found in neither Digit nor CharSize, such as "x" after "12", is dropped
            ' silently.
            e.Handled = True
            Beep()
            ' The message lists B, K, M and G, and the pattern accepts each in either case, so
            ' "64k" counts as complete just like "64K".
            Info(1, "Please enter any number and any character from [ B K M G ],")
        End If
    End Sub

    Private Sub incomplete__KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles incomplete_.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub tcp_timeout_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tcp_timeout.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            ' tcp_timeout rejects a key with the message only. Unlike the neighbouring handlers,
            ' it does not beep.
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub rep_timeout_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles rep_timeout.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    ''' <summary>
    ''' Each timeout field has its own handler, so a new timeout box gets this check only through
    ''' its own KeyPress handler or an extra entry in a Handles clause.
    ''' </summary>
    Private Sub timeout_100k_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles timeout_100k.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub timeout_500k_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles timeout_500k.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub timeout_5m_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles timeout_5m.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub timeout_1m_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles timeout_1m.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub timeout_100m_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles timeout_100m.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub timeout_500m_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles timeout_500m.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub ww_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ww.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub wh_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles wh.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            ' wh beeps on a rejected key but sends no Info message, so the user gets a sound and
            ' no text for this field.
            Beep()
        End If
    End Sub

    Private Sub font_size_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles font_size.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub w_refresh_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles w_refresh.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    ''' <summary>
    ''' Prov_Freq, Prov_SR and Prov_AddPid use the same digit check as Freq, SR and AddPid further
    ''' down.
    ''' </summary>
    Private Sub Prov_Freq_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Prov_Freq.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub Prov_SR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Prov_SR.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub Prov_AddPid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Prov_AddPid.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub LowBand_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LowBand.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    Private Sub HighBand_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HighBand.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    ''' <summary>
    ''' LowBand, HighBand and WideBand are filtered one by one, and each box fills a single slot of
    ''' the lnb value described in the hovers above.
    ''' </summary>
    Private Sub WideBand_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WideBand.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter only number,")
        End If
    End Sub

    ''' <summary>
    ''' Freq and SR apply the digit check to their own tuner slots. Their messages differ from the
    ''' other handlers only in wording.
    ''' </summary>
    Private Sub Freq_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Freq.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please Enter Numbe,")
        End If
    End Sub

    Private Sub SR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SR.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please Enter  Number,")
        End If
    End Sub

    ''' <summary>
    ''' AddPid is filtered like the other numeric boxes, so the characters it can take are set by
    ''' Digit alone.
    ''' </summary>
    Private Sub AddPid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AddPid.KeyPress
        If InStr(Digit, CStr(e.KeyChar)) = False Then
            e.Handled = True
            Beep()
            Info(1, "Please enter number,")
        End If
    End Sub

    Private Sub name_format_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles name_format.KeyUp
        ' Any key release enables Undo and Reset, including arrow and other navigation keys,
        ' whether or not the text changed.
        Btn_Undo.Enabled = True
        ' KeyUp fires after KeyPress and any resulting text change, so by this point the box
        ' already holds the edit that Undo would revert.
        Btn_Reset.Enabled = True
    End Sub

End Class
