' Event handlers for a settings editor form. Picking a tree node brings one settings panel to the
' front. The color swatches, path buttons and provider and PID pages edit controls through the
' shared ColorDLG, FolderDialog and FileDLG dialogs. Apply and OK both run SaveChanged, which
' calls SetINI and then copies the temp file it checks into PathINI. ShowProvider reads one
' provider.ini section into either the Provider page or the Transponder page. It shares the List
' field and the ListPid box with the PID page, and the DiSEqC_ fields follow the Transponder
' DiSEqC boxes through their SelectedIndexChanged handlers.
Option Explicit On 

Imports System
Imports System.Drawing
Imports System.Drawing.Pen
Imports System.Drawing.SolidBrush
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports System.Drawing.Text

Partial Public Class FrmSylaTroINI
    Inherits System.Windows.Forms.Form

#Region " Panels "


    ''' <summary>
    ''' Matches the node's exact text, and any unknown text falls back to the Main panel. For every
    ''' page except Provider, GroupInfo is then brought to the front over the panel. The Provider
    ''' case also skips the Info call, so the Provider panel stays on top.
    ''' </summary>
    Private Sub TV_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TV.AfterSelect

        Select Case TV.SelectedNode.Text
            Case "Main"
                Panel_Main.BringToFront()
                Info(10, "Editor SylaTro, Main Sitting For SylaTro.")
            Case "Time Out"
                Panel_TimeOut.BringToFront()
                Info(10, "Editor SylaTro, Time Out Sitting For SylaTro.")
            Case "Appearance"
                Panel_Appearance.BringToFront()
                Info(10, "Editor SylaTro, Appearance Sitting For SylaTro.")
            Case "Colors"
                Panel_Colors.BringToFront()
                Info(10, "Editor SylaTro, Colors Sitting For SylaTro.")
            Case "Tuner"
                Panel_Tuner.BringToFront()
                Info(10, "Editor SylaTro, LNB Sitting For SylaTro.")
            Case "Provider"
                Panel_Provider.BringToFront()
            Case "Transponder"
                Panel_Transponder.BringToFront()
                Info(10, "Editor SylaTro, Transponder Sitting For SylaTro.")
            Case "PID"
                Panel_PID.BringToFront()
                Info(10, "Editor SylaTro, Pid Sitting For SylaTro.")
            Case "Disk"
                Panel_Disk.BringToFront()
                Info(10, "Editor SylaTro, Disk Sitting For SylaTro.")
            Case "File Name"
                Panel_FileName.BringToFront()
                Info(10, "Editor SylaTro, File Name Format For SylaTro.")
            Case Else
                Panel_Main.BringToFront()
                Info(10, "Editor SylaTro, Main Sitting For SylaTro.")
        End Select
        If Not TV.SelectedNode.Text = "Provider" Then
            GroupInfo.BringToFront()
        End If
    End Sub
#End Region
#Region " Buttons Close and Apply and OK "

    ''' <summary>
    ''' Closes the form without calling SetINI or SaveChanged, so edits made since the last Apply
    ''' are not written.
    ''' </summary>
    Private Sub Btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Close.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Apply and OK differ only in the SaveAndClose flag, which must be set before SaveChanged runs.
    ''' </summary>
    Private Sub Btn_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Apply.Click
        SaveAndClose = False
        SaveChanged()
    End Sub
    Private Sub Btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_OK.Click
        SaveAndClose = True
        SaveChanged()
    End Sub
    ''' <summary>
    ''' The steps must run in this order: SetINI builds the settings, then NoError is checked, then
    ''' the temp file is read and its text is copied to PathINI. Any exception on the way is shown
    ''' in a message box instead of being raised.
    ''' </summary>
    Private Sub SaveChanged()
        Try
            SetINI()
            ' NoError is read only after SetINI returns. When it is False the method returns
            ' before TempFile is opened, so PathINI keeps its previous content.
            If Not NoError Then Exit Sub
            Dim FreadTMP As System.IO.StreamReader = New System.IO.StreamReader(TempFile)
            ' The first 6 characters of the temp text are dropped before copying. Text shorter
            ' than 6 characters makes Remove throw, and the Catch then shows why nothing was
            ' written.
            Dim TextTMP As String = FreadTMP.ReadToEnd
            FreadTMP.Close()
            TextTMP = TextTMP.Remove(0, 6).Trim
            ' A StreamWriter opened on a path alone replaces the file's content rather than
            ' appending. WriteLine then adds one line break after the trimmed text.
            Dim FwriteINI As New System.IO.StreamWriter(PathINI)
            FwriteINI.WriteLine(TextTMP)
            FwriteINI.Close()
            FreadTMP = Nothing : FwriteINI = Nothing : TextTMP = Nothing
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error") : End Try
    End Sub

#End Region
#Region " Main Panels "

    Private Sub Btn_StreamrReder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_StreamrReder.Click
        ' The file dialog opens where the current streamreader text points. Cancel leaves the text
        ' as it was.
        FileDLG.InitialDirectory = streamreader.Text
        If FileDLG.ShowDialog = Windows.Forms.DialogResult.OK Then streamreader.Text = FileDLG.FileName
    End Sub

#End Region
#Region " Colors Panels "

    ''' <summary>
    ''' Every color handler follows one pattern. It seeds ColorDLG with the swatch's current color,
    ''' and only on OK copies the chosen color back.
    ''' </summary>
    Private Sub c_bg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_bg.Click
        ColorDLG.Color = c_bg.BackColor
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then c_bg.BackColor = ColorDLG.Color
    End Sub

    Private Sub c_stat_bg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_stat_bg.Click
        ColorDLG.Color = c_stat_bg.BackColor
        ' In a single-line If, every colon-separated statement belongs to the Then part, so on
        ' Cancel none of them run. The background is copied onto c_stat_text's BackColor so that
        ' the text swatch previews its color over that background.
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then c_stat_bg.BackColor = ColorDLG.Color : c_stat_text.BackColor = ColorDLG.Color
    End Sub

    Private Sub c_stat_text_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_stat_text.Click
        ColorDLG.Color = c_stat_text.ForeColor
        ' The text color is mirrored into c_stat_bg's ForeColor, so the two status swatches always
        ' show the same pair.
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then c_stat_text.ForeColor = ColorDLG.Color : c_stat_bg.ForeColor = ColorDLG.Color
    End Sub

    Private Sub c_cat_bg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_cat_bg.Click
        ColorDLG.Color = c_cat_bg.BackColor
        ' The category background is copied behind all three category text swatches, keeping their
        ' previews consistent.
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then c_cat_bg.BackColor = ColorDLG.Color : c_cat_text2.BackColor = ColorDLG.Color : c_cat_text2_0.BackColor = ColorDLG.Color : c_cat_text1.BackColor = ColorDLG.Color
    End Sub

    Private Sub c_cat_cursor1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_cat_cursor1.Click
        ColorDLG.Color = c_cat_cursor1.BackColor
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then c_cat_cursor1.BackColor = ColorDLG.Color
    End Sub

    Private Sub c_cat_cursor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_cat_cursor2.Click
        ColorDLG.Color = c_cat_cursor2.BackColor
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then c_cat_cursor2.BackColor = ColorDLG.Color
    End Sub

    Private Sub c_cat_text1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_cat_text1.Click
        ColorDLG.Color = c_cat_text1.ForeColor
        ' The first text color also becomes the ForeColor of both cursor swatches, so each cursor
        ' preview shows that text over the cursor color.
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then c_cat_text1.ForeColor = ColorDLG.Color : c_cat_cursor1.ForeColor = ColorDLG.Color : c_cat_cursor2.ForeColor = ColorDLG.Color
    End Sub

    Private Sub c_cat_text2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_cat_text2.Click
        ColorDLG.Color = c_cat_text2.ForeColor
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then c_cat_text2.ForeColor = ColorDLG.Color : c_cat_text2_0.ForeColor = ColorDLG.Color
    End Sub

    Private Sub c_cat_text2_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_cat_text2_0.Click
        ' The dialog is seeded from c_cat_text2 rather than from this swatch. Both handlers set
        ' the two ForeColors together, so the two values match anyway.
        ColorDLG.Color = c_cat_text2.ForeColor
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then c_cat_text2.ForeColor = ColorDLG.Color : c_cat_text2_0.ForeColor = ColorDLG.Color
    End Sub


    Private Sub c_bar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_bar1.Click
        ColorDLG.Color = c_bar1.BackColor
        ' The bar color is mirrored onto its three sub swatches. c_bar2 below does the same for
        ' its own set.
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then c_bar1.BackColor = ColorDLG.Color : c_bar1_1.BackColor = ColorDLG.Color : c_bar1_2.BackColor = ColorDLG.Color : c_bar1_3.BackColor = ColorDLG.Color
    End Sub

    Private Sub c_bar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_bar2.Click
        ColorDLG.Color = c_bar2.BackColor
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then c_bar2.BackColor = ColorDLG.Color : c_bar2_1.BackColor = ColorDLG.Color : c_bar2_2.BackColor = ColorDLG.Color : c_bar2_3.BackColor = ColorDLG.Color
    End Sub

    Private Sub c_sort_eq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_sort_eq.Click
        ColorDLG.Color = c_sort_eq.BackColor
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then c_sort_eq.BackColor = ColorDLG.Color
    End Sub

    Private Sub c_file_cursor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_file_cursor.Click
        ColorDLG.Color = c_file_cursor.BackColor
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then c_file_cursor.BackColor = ColorDLG.Color
    End Sub

    Private Sub c_fade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_fade.Click
        ColorDLG.Color = c_fade.BackColor
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then c_fade.BackColor = ColorDLG.Color
    End Sub

    Private Sub fade_max_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fade_max.Click
        ColorDLG.Color = fade_max.BackColor
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then fade_max.BackColor = ColorDLG.Color
    End Sub

    Private Sub fade_step_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fade_step.Click
        ColorDLG.Color = fade_step.BackColor
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then fade_step.BackColor = ColorDLG.Color
    End Sub

    Private Sub fade_t1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fade_t1.Click
        ColorDLG.Color = fade_t1.BackColor
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then fade_t1.BackColor = ColorDLG.Color
    End Sub

    Private Sub c_keep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_keep.Click
        ColorDLG.Color = c_keep.BackColor
        If ColorDLG.ShowDialog = Windows.Forms.DialogResult.OK Then c_keep.BackColor = ColorDLG.Color
    End Sub

#End Region
#Region " Provider Panel "

    ''' <summary>
    ''' Switches the page into new-provider mode, which happens only when the box is still
    ''' read-only. It clears the tuning fields and disables ProviderList. If a provider was
    ''' selected, setting SelectedIndex to -1 raises ProviderList_SelectedIndexChanged, which copies
    ''' the empty selection into AddProvider.Text and reloads the fields from that section.
    ''' </summary>
    Private Sub AddProvider_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddProvider.DoubleClick
        If AddProvider.ReadOnly = True Then
            AddProvider.ReadOnly = False
            AddProvider.Cursor = Cursors.IBeam
            Btn_ProvSave.Enabled = True
            Btn_Prov_AddPid.Enabled = True
            ProviderList.Enabled = False
            Prov_Freq.Text = ""
            Prov_SR.Text = ""
            Prov_Pol.SelectedIndex = -1
            Prov_FEC.SelectedIndex = -1
            Prov_Diseqc_Position.SelectedIndex = -1
            Prov_Diseqc_Option.SelectedIndex = -1
            Prov_Diseqc_Band.SelectedIndex = -1
            Prov_Diseqc_Pol.SelectedIndex = -1
            ProviderList.SelectedIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' This handler and the ones like it enable Save on a mouse click only. None of them checks
    ''' whether a value actually changed.
    ''' </summary>
    Private Sub Prov_Freq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prov_Freq.Click
        Btn_ProvSave.Enabled = True
    End Sub
    Private Sub Prov_SR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prov_SR.Click
        Btn_ProvSave.Enabled = True
    End Sub
    Private Sub Prov_Pol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prov_Pol.Click
        Btn_ProvSave.Enabled = True
    End Sub
    Private Sub Prov_FEC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prov_FEC.Click
        Btn_ProvSave.Enabled = True
    End Sub
    Private Sub Prov_Diseqc_Position_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prov_Diseqc_Position.Click
        Btn_ProvSave.Enabled = True
    End Sub
    Private Sub Prov_Diseqc_Option_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prov_Diseqc_Option.Click
        Btn_ProvSave.Enabled = True
    End Sub
    Private Sub Prov_Diseqc_Band_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prov_Diseqc_Band.Click
        Btn_ProvSave.Enabled = True
    End Sub
    Private Sub Prov_Diseqc_Pol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prov_Diseqc_Pol.Click
        Btn_ProvSave.Enabled = True
    End Sub
    ''' <summary>
    ''' SelectedItem is Nothing when the index is -1, which leaves AddProvider empty. GetProviderINI
    ''' then loads the section named by that text.
    ''' </summary>
    Private Sub ProviderList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProviderList.SelectedIndexChanged
        AddProvider.Text = ProviderList.SelectedItem
        Btn_Prov_AddPid.Enabled = True
        GetProviderINI()
    End Sub

#Region " Button AddPid and DelPid and Save Provider "

    ''' <summary>
    ''' Empty input beeps and refocuses. A PID already in the list, matched case-insensitively by
    ''' FindStringExact, is selected instead of added. A new PID is added and selected, which raises
    ''' Prov_ListPid_SelectedIndexChanged. Any exception is ignored.
    ''' </summary>
    Private Sub Btn_Prov_AddPid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Prov_AddPid.Click
        Try
            If Prov_AddPid.TextLength > 0 Then
                If Prov_ListPid.FindStringExact(Prov_AddPid.Text) = -1 Then
                    Prov_ListPid.Items.Add(Prov_AddPid.Text)
                    Prov_ListPid.SelectedIndex = Prov_ListPid.FindStringExact(Prov_AddPid.Text)
                    Prov_AddPid.Focus()
                    Btn_ProvSave.Enabled = True
                    Btn_Prov_DelPid.Enabled = True
                Else
                    MsgBeep(70)
                    Prov_ListPid.SelectedIndex = Prov_ListPid.FindStringExact(Prov_AddPid.Text)
                End If
            Else
                Beep()
                Prov_AddPid.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' After RemoveAt, the same index is selected again so that the following item takes the
    ''' selection. When the last item was removed, that index is out of range and the setter throws,
    ''' so the Catch selects the item before it. Example: with three items, removing index 2 throws
    ''' and index 1 is selected. Removing the only item selects -1.
    ''' </summary>
    Private Sub Btn_Prov_DelPid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Prov_DelPid.Click
        Dim SelIndex As Integer = Prov_ListPid.SelectedIndex
        Try
            If Not SelIndex = -1 Then
                Prov_ListPid.Items.RemoveAt(SelIndex)
                Prov_ListPid.SelectedIndex = SelIndex
                Btn_ProvSave.Enabled = True
            Else
                MsgBeep(70)
                ' With nothing selected, this returns before the ListPidChanged call and the
                ' focus change.
                Exit Sub
            End If
        Catch ex As Exception
            Prov_ListPid.SelectedIndex = SelIndex - 1
            Btn_ProvSave.Enabled = True
        End Try
        ' Both the normal path and the Catch path reach this refresh with side 0, which stands for
        ' the Provider page.
        ListPidChanged(0)
        Prov_AddPid.Focus()
    End Sub

    Private Sub Prov_ListPid_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prov_ListPid.SelectedIndexChanged
        ListPidChanged(0)
    End Sub

    ''' <summary>
    ''' The name checks run only in new-provider mode, that is, while AddProvider is editable. A
    ''' blank name beeps. A name already in ProviderList, matched case-insensitively, selects that
    ''' provider and aborts. Editing an existing provider goes straight to SetProviderINI. Every
    ''' exception is swallowed silently.
    ''' </summary>
    Private Sub Btn_ProvSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ProvSave.Click
        Try
            If AddProvider.ReadOnly = False Then
                If Not AddProvider.Text.Trim = vbNullString Then
                    If Not ProviderList.FindStringExact(AddProvider.Text) = -1 Then
                        ' Selecting the existing entry raises ProviderList_SelectedIndexChanged,
                        ' which reloads that provider's stored values over the fields the user
                        ' just typed.
                        ProviderList.SelectedIndex = ProviderList.FindStringExact(AddProvider.Text)
                        AddProvider.Focus()
                        MsgBox("     This Provider was exist '" & AddProvider.Text & "'     ", MsgBoxStyle.Exclamation, "Fond")
                        Exit Sub
                    End If
                Else
                    AddProvider.Focus()
                    MsgBeep(70)
                    Exit Sub
                End If
            End If
            SetProviderINI()
        Catch ex As Exception : End Try
    End Sub

#End Region
    Private Sub Provider_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Provider.SelectedIndexChanged
        ' Fills the Transponder page with side 1. The ListPid box passed here is the same box the
        ' PID page edits, so choosing a provider replaces the PID page list.
        ShowProvider(Provider.Text, Freq, SR, Pol, Fec, Diseqc_Position, Diseqc_Option, Diseqc_Band, Diseqc_Pol, ListPid, 1)
    End Sub

    ''' <summary>
    ''' Fills the Transponder page (ListSide 1) or the Provider page (ListSide 0, GetProviderINI)
    ''' from the provider.ini section named Section, mapping each value back to the index that
    ''' SetProviderINI writes it from.
    ''' </summary>
    Private Sub ShowProvider(ByVal Section As String, ByVal FreqBox As TextBox, ByVal SRBox As TextBox, ByVal PolBox As ComboBox, _
                             ByVal FecBox As ComboBox, ByVal PositionBox As ComboBox, ByVal OptionBox As ComboBox, _
                             ByVal BandBox As ComboBox, ByVal DiSEqCPolBox As ComboBox, ByVal Pids As ListBox, ByVal ListSide As Integer)
        ' Any exception stops the filling where it happened. The boxes not yet reached keep their
        ' old values, and no error is shown.
        Try
            ' A missing key gives an empty string, so the box is cleared rather than keeping the
            ' previous provider's value.
            FreqBox.Text = ProvINI.GetValue(Section, "freq", "").Trim : SRBox.Text = ProvINI.GetValue(Section, "sr", "").Trim
            Dim Tmp As String = ProvINI.GetValue(Section, "pol", "").Trim
            ' Polarity accepts a letter in either case or a digit. Example: "h" or "0" selects
            ' index 1, and an unknown value such as "X" clears the selection.
            If Tmp = "V" OrElse Tmp = "v" OrElse Tmp = "1" Then
                PolBox.SelectedIndex = 0
            ElseIf Tmp = "H" OrElse Tmp = "h" OrElse Tmp = "0" Then
                PolBox.SelectedIndex = 1
            Else
                PolBox.SelectedIndex = -1
            End If
            Tmp = ProvINI.GetValue(Section, "fec", "").Trim
            ' "A", "a" or "0" is shown as Auto. This test runs first, so "0" never reaches the
            ' range check below.
            If Tmp = "A" OrElse Tmp = "a" OrElse Tmp = "0" Then
                FecBox.Text = "Auto"
            ElseIf Tmp >= "1" AndAlso Tmp <= "7/8" Then
                FecBox.Text = ProvINI.GetValue(Section, "fec", "").Trim
            Else
                FecBox.SelectedIndex = -1
            End If

            Tmp = ProvINI.GetValue(Section, "diseqc_position", "").Trim
            ' The DiSEqC values must match exactly, including case; anything else clears the box.
            ' On the Transponder page each SelectedIndex set here also raises that box's
            ' SelectedIndexChanged handler, which updates the matching DiSEqC_ field.
            If Tmp = "POSITION_A" Then
                PositionBox.SelectedIndex = 0
            ElseIf Tmp = "POSITION_B" Then
                PositionBox.SelectedIndex = 1
            Else
                PositionBox.SelectedIndex = -1
            End If
            Tmp = ProvINI.GetValue(Section, "diseqc_option", "").Trim
            If Tmp = "OPTION_A" Then
                OptionBox.SelectedIndex = 0
            ElseIf Tmp = "OPTION_B" Then
                OptionBox.SelectedIndex = 1
            Else
                OptionBox.SelectedIndex = -1
            End If
            Tmp = ProvINI.GetValue(Section, "diseqc_band", "").Trim
            If Tmp = "LOW_BAND" Then
                BandBox.SelectedIndex = 0
            ElseIf Tmp = "HIGH_BAND" Then
                BandBox.SelectedIndex = 1
            Else
                BandBox.SelectedIndex = -1
            End If
            Tmp = ProvINI.GetValue(Section, "diseqc_pol", "").Trim
            If Tmp = "VERTICAL" Then
                DiSEqCPolBox.SelectedIndex = 0
            ElseIf Tmp = "HORIZONTAL" Then
                DiSEqCPolBox.SelectedIndex = 1
            Else
                DiSEqCPolBox.SelectedIndex = -1
            End If
            ' The list is emptied first, so a section without pids leaves the list empty. List is
            ' a shared form field that each call overwrites.
            Pids.Items.Clear()
            List = GetList(ProvINI.GetValue(Section, "pids", ""))
            If List IsNot Nothing Then Pids.Items.AddRange(List)
            ' Side 0 comes from the Provider page and side 1 from the Transponder page, the same
            ' numbers the PID handlers pass for their own lists.
            ListPidChanged(ListSide)
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Fills the Provider page from the provider.ini section named AddProvider.Text.
    ''' </summary>
    Private Sub GetProviderINI()
        ShowProvider(AddProvider.Text, Prov_Freq, Prov_SR, Prov_Pol, Prov_FEC, Prov_Diseqc_Position, Prov_Diseqc_Option, Prov_Diseqc_Band, _
                     Prov_Diseqc_Pol, Prov_ListPid, 0)
    End Sub

    ''' <summary>
    ''' These four handlers turn a Transponder box index into the same strings that ShowProvider
    ''' recognizes, so loading a section and reading the DiSEqC_ fields round-trips. No selection
    ''' (-1) stores vbNullString. The Prov_ boxes have no such handlers.
    ''' </summary>
    Private Sub Diseqc_Position_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Diseqc_Position.SelectedIndexChanged
        Select Case Diseqc_Position.SelectedIndex
            Case 0
                DiSEqC_Pos = "POSITION_A"
            Case 1
                DiSEqC_Pos = "POSITION_B"
            Case Else
                DiSEqC_Pos = vbNullString
        End Select
    End Sub
    Private Sub Diseqc_Option_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Diseqc_Option.SelectedIndexChanged
        Select Case Diseqc_Option.SelectedIndex
            Case 0
                DiSEqC_Opt = "OPTION_A"
            Case 1
                DiSEqC_Opt = "OPTION_B"
            Case Else
                DiSEqC_Opt = vbNullString
        End Select
    End Sub
    Private Sub Diseqc_Band_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Diseqc_Band.SelectedIndexChanged
        Select Case Diseqc_Band.SelectedIndex
            Case 0
                DiSEqC_sBand = "LOW_BAND"
            Case 1
                DiSEqC_sBand = "HIGH_BAND"
            Case Else
                DiSEqC_sBand = vbNullString
        End Select
    End Sub
    Private Sub Diseqc_Pol_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Diseqc_Pol.SelectedIndexChanged
        Select Case Diseqc_Pol.SelectedIndex
            Case 0
                DiSEqC_sPol = "VERTICAL"
            Case 1
                DiSEqC_sPol = "HORIZONTAL"
            Case Else
                DiSEqC_sPol = vbNullString
        End Select
    End Sub

#End Region
#Region " Disk Panel "

    Private Sub Btn_temp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_temp.Click
        FolderDialog.Description = "Select SylaTro Temp Folder"
        ' Cancel, or an empty SelectedPath, leaves the folder box unchanged.
        If FolderDialog.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso Not FolderDialog.SelectedPath = vbNullString Then temp.Text = FolderDialog.SelectedPath
    End Sub

    Private Sub Btn_out_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_out.Click
        FolderDialog.Description = "Select SylaTro Out Folder"
        ' The Out folder path is stored in the box named ok.
        If FolderDialog.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso Not FolderDialog.SelectedPath = vbNullString Then ok.Text = FolderDialog.SelectedPath
    End Sub

    Private Sub Btn_incomplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_incomplete.Click
        FolderDialog.Description = "Select SylaTro InComplete Folder"
        If FolderDialog.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso Not FolderDialog.SelectedPath = vbNullString Then incomplete.Text = FolderDialog.SelectedPath
    End Sub

#End Region
#Region " Pid Panel "

    ''' <summary>
    ''' Unlike the Provider page, the PID page reports problems through Info with code 1 instead of
    ''' beeping. Adding a PID enables Delete and Search. The duplicate test is the same
    ''' case-insensitive exact match.
    ''' </summary>
    Private Sub Btn_AddPid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_AddPid.Click
        Try
            If AddPid.TextLength > 0 Then
                If Not ListPid.FindStringExact(AddPid.Text) = -1 Then
                    ListPid.SelectedIndex = ListPid.FindStringExact(AddPid.Text)
                    Info(1, "This Pid [ " & AddPid.Text & " ] already exist.")
                Else
                    ListPid.Items.Add(AddPid.Text)
                    ListPid.SelectedIndex = ListPid.FindStringExact(AddPid.Text)
                    AddPid.Focus()
                    Btn_DelPid.Enabled = True
                    Btn_SearchPid.Enabled = True
                End If
            Else
                AddPid.Focus()
                Info(1, "Please enter any number in text box,")
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This uses the same delete-and-reselect scheme as Btn_Prov_DelPid_Click. Example: removing
    ''' index 4 of five items throws in the setter, and the Catch selects index 3. Nothing is saved
    ''' here, and there is no Save button to enable.
    ''' </summary>
    Private Sub Btn_DelPid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_DelPid.Click
        Dim SelIndex As Integer = ListPid.SelectedIndex
        Try
            If Not SelIndex = -1 Then
                ListPid.Items.RemoveAt(SelIndex)
                ListPid.SelectedIndex = SelIndex
            Else
                AddPid.Focus()
                Info(1, "Please add new Pid.")
                Exit Sub
            End If
        Catch ex As Exception
            ListPid.SelectedIndex = SelIndex - 1
        End Try
        ' Both the normal path and the Catch path end here. The refresh uses side 1.
        AddPid.Focus() : ListPidChanged(1)
    End Sub

    ''' <summary>
    ''' FindString is a case-insensitive prefix match that returns the first item starting with the
    ''' text. Example: searching "10" selects "100" if that item comes before "10" in the list. A
    ''' match beeps as well as selecting the item.
    ''' </summary>
    Private Sub Btn_SearchPid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_SearchPid.Click
        Try
            If AddPid.TextLength > 0 Then
                If Not ListPid.FindString(AddPid.Text) = -1 Then
                    ListPid.SelectedIndex = ListPid.FindString(AddPid.Text) : Beep()
                Else
                    Info(1, "this Pid [ " & AddPid.Text & " ] not found.")
                End If
            Else : Beep()
                AddPid.Focus()
            End If
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Selection changes from users and from code both refresh through side 1. Those code changes
    ''' include the add, delete and ShowProvider paths.
    ''' </summary>
    Private Sub ListPid_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListPid.SelectedIndexChanged
        ListPidChanged(1)
    End Sub

#End Region
End Class
