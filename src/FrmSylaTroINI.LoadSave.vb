' Moves the settings of this form between its controls and two INI files: sylatro.ini, read
' through ClassINI on a temporary copy that has a [Main] header, and provider.ini, where each
' section is a provider. The Load handler reads every key into its control, splits the packed lnb,
' tuner and diseqc lines, and fills both provider lists from the section names. SetINI checks the
' required fields page by page and stops at the first gap. It then writes every key back into the
' same INI object and calls SetProviderINI, which checks the Provider page in the same way and
' writes it to provider.ini. Both save methods use the INI and ProvINI objects that the Load
' handler creates.
Imports System.IO
Imports System.ComponentModel
Imports System.Runtime.InteropServices

Partial Public Class FrmSylaTroINI
    Inherits System.Windows.Forms.Form

#Region " Load From INI File "
    ''' <summary>
    ''' Fills every page from sylatro.ini and provider.ini. sylatro.ini has no section line, so its
    ''' text is read through TempFile under "[Main]", the 6 characters that SaveChanged drops when it
    ''' copies TempFile back to PathINI.
    ''' </summary>
    Private Sub FrmSylaTroINI_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A path set before the form loads is kept, and only a missing one falls back to FilePath.
        If PathINI = Nothing Then PathINI = FilePath("sylatro.ini", False)
        If PathProvider = Nothing Then PathProvider = FilePath("provider.ini", False)
        Dim IniText As String = ""
        ' A missing sylatro.ini gives an empty [Main] section, so every GetValue below returns its
        ' "" default and the fields load blank.
        If File.Exists(PathINI) Then IniText = File.ReadAllText(PathINI)
        ' TempFile is overwritten on every load, so the working copy always starts from the file
        ' on disk.
        File.WriteAllText(TempFile, "[Main]" & vbCrLf & IniText)
        INI = New ClassINI(TempFile)
        ' provider.ini is opened directly, and SetProviderINI writes straight into it.
        ProvINI = New ClassINI(PathProvider)

        Dim Sections As Array = Nothing
        ' Sections is filled through the argument, with one entry per provider section.
        ProvINI.GetSections(Sections)
        ' Both lists are cleared and then filled with the same names in the same order, so a
        ' reload does not duplicate entries and Provider can be matched by name below.
        ProviderList.Items.Clear()
        Provider.Items.Clear()
        For Each Name As String In Sections
            ' Both Add calls sit inside the single-line If, so a blank name reaches neither list.
            If Name <> "" Then ProviderList.Items.Add(Name) : Provider.Items.Add(Name)
        Next

        ' These fields are named after their keys.
        For Each Field As Control In New Control() {err_dump_period, autosave_time, incomplete_min_size, tcp_timeout, rep_timeout, _
                timeout_100k, timeout_500k, timeout_1m, timeout_5m, timeout_100m, timeout_500m, ww, wh, font_size, temp, ok, incomplete, name_format}
            ' Each value is trimmed, and a missing key leaves the field empty.
            Field.Text = INI.GetValue("Main", Field.Name, "").Trim
        Next
        For Each Box As CheckBox In New CheckBox() {save_segments, processor, http, nntp}
            ' Only the exact text 1 ticks a box; 0, a missing key or any other value clears it.
            Box.Checked = INI.GetValue("Main", Box.Name, "").Trim = "1"
        Next
        ' These keys cannot serve as control names because they contain a dot or a percent sign,
        ' or they differ from their control's name, so each is read by hand.
        streamreader.Text = INI.GetValue("Main", "streamreader.dll", "").Trim
        incomplete_.Text = INI.GetValue("Main", "incomplete_%", "").Trim
        font_type.Text = INI.GetValue("Main", "font", "").Trim
        w_refresh.Text = INI.GetValue("Main", "refresh", "").Trim

        ' Each call gives the key, whether it holds a fore colour, and the swatch together with
        ' the labels painted along with it. For example, c_stat_bg also sets the back colour of
        ' c_stat_text, and c_stat_text then sets the fore colour of c_stat_bg.
        GetColor("c_bg", False, c_bg)
        GetColor("c_stat_bg", False, c_stat_bg, c_stat_text)
        GetColor("c_stat_text", True, c_stat_text, c_stat_bg)
        GetColor("c_cat_bg", False, c_cat_bg, c_cat_text2, c_cat_text2_0, c_cat_text1)
        GetColor("c_cat_cursor1", False, c_cat_cursor1)
        GetColor("c_cat_cursor2", False, c_cat_cursor2)
        GetColor("c_cat_text1", True, c_cat_text1, c_cat_cursor1, c_cat_cursor2)
        GetColor("c_cat_text2", True, c_cat_text2, c_cat_text2_0)
        GetColor("c_bar1", False, c_bar1, c_bar1_1, c_bar1_2, c_bar1_3)
        GetColor("c_bar2", False, c_bar2, c_bar2_1, c_bar2_2, c_bar2_3)
        GetColor("c_sort_eq", False, c_sort_eq)
        GetColor("c_file_cursor", False, c_file_cursor)
        GetColor("c_keep", False, c_keep)
        GetColor("c_fade", False, c_fade)
        ' fade_max, fade_step and fade_t1 are stored in the same 0x colour form as the swatches
        ' and are held as a label's back colour.
        GetColor("fade_max", False, fade_max)
        GetColor("fade_step", False, fade_step)
        GetColor("fade_t1", False, fade_t1)

        ' The two appended commas guarantee at least three parts, so Lnb(1) and Lnb(2) exist even
        ' for a missing key or a single value. For example, "9750" gives 9750, "" and "".
        Dim Lnb() As String = (INI.GetValue("Main", "lnb", "") & ",,").Split(","c)
        LowBand.Text = Lnb(0).Trim : HighBand.Text = Lnb(1).Trim : WideBand.Text = Lnb(2).Trim

        ' Picking the provider fills the Transponder page from provider.ini; the file's own tuner,
        ' diseqc and pids then take its place, each read back as SetINI writes it.
        Provider.SelectedIndex = Provider.FindStringExact(INI.GetValue("Main", "provider", "").Trim)
        ' The three trailing spaces guarantee at least four parts. "11000 V 27500 A" reads back as
        ' Freq 11000, Pol V, SR 27500 and Fec Auto, and an empty key gives four empty parts. Two
        ' spaces in a row would shift every later part by one.
        Dim Tuner() As String = (INI.GetValue("Main", "tuner", "").Trim & "   ").Split(" "c)
        Freq.Text = Tuner(0) : SR.Text = Tuner(2)
        ' ToUpper lets v or h match. Any other letter gives index -1, which means no selection.
        Pol.SelectedIndex = Array.IndexOf(New String() {"V", "H"}, Tuner(1).ToUpper)
        ' The A that SetINI writes for Auto is turned back into the item text; any other code goes
        ' into Fec unchanged.
        If Tuner(3).ToUpper = "A" Then Fec.Text = "Auto" Else Fec.Text = Tuner(3)
        ' "band,pol,pos,opt", or the position alone.
        Dim DiSEqC() As String = INI.GetValue("Main", "diseqc", "").Trim.Split(","c)
        ' Splitting a missing key gives one empty part, and a lone position such as POSITION_B
        ' also gives one part. Either is moved into slot 2, the position, and the other slots are
        ' left empty. A line with two or three parts keeps only its first part, used as the
        ' position.
        If DiSEqC.Length < 4 Then DiSEqC = New String() {"", "", DiSEqC(0), ""}
        ' Matching is exact and case-sensitive, unlike the tuner letters. An unknown or empty
        ' value leaves the box unselected, at index -1.
        Diseqc_Band.SelectedIndex = Array.IndexOf(New String() {"LOW_BAND", "HIGH_BAND"}, DiSEqC(0))
        Diseqc_Pol.SelectedIndex = Array.IndexOf(New String() {"VERTICAL", "HORIZONTAL"}, DiSEqC(1))
        Diseqc_Position.SelectedIndex = Array.IndexOf(New String() {"POSITION_A", "POSITION_B"}, DiSEqC(2))
        Diseqc_Option.SelectedIndex = Array.IndexOf(New String() {"OPTION_A", "OPTION_B"}, DiSEqC(3))
        ListPid.Items.Clear()
        ' List is not declared in this method, so its value outlives it. A Nothing result leaves
        ' ListPid empty.
        List = GetList(INI.GetValue("Main", "pids", ""))
        If List IsNot Nothing Then ListPid.Items.AddRange(List)

        ' Btn_Reset restores the loaded file name format.
        FileNF = name_format.Text
        ' The colour dialog starts with the custom colours held in Colors.
        ColorDLG.CustomColors = Colors
        ' The first tree node is selected and the Main page is shown, with GroupInfo brought in
        ' front of it, as every page switch in SetINI also does.
        TV.SelectedNode = TV.Nodes(0)
        Panel_Main.BringToFront()
        GroupInfo.BringToFront()
        ' ListPidChanged runs for 0 and then 1, only after ListPid and the provider selection have
        ' been filled.
        ListPidChanged(0)
        ListPidChanged(1)
    End Sub

    ''' <summary>
    ''' Puts a colour key ("0x" and VBToHTML's six digits) back as the back or fore colour of its
    ''' swatch and of the companions that the swatch's Click handler keeps in step. A missing key
    ''' leaves them as they are.
    ''' </summary>
    Private Sub GetColor(ByVal Key As String, ByVal Fore As Boolean, ByVal ParamArray Swatches() As Label)
        Dim Value As String = INI.GetValue("Main", Key, "").Trim
        ' A value shorter than three characters cannot hold the 0x prefix plus a digit, so an
        ' empty or missing key exits before FromHtml is called.
        If Value.Length < 3 Then Exit Sub
        For Each Swatch As Label In Swatches
            If Fore Then
                ' Substring(2) drops the first two characters without checking them. For example,
                ' 0x1E90FF becomes #1E90FF for FromHtml.
                Swatch.ForeColor = ColorTranslator.FromHtml("#" & Value.Substring(2))
            Else
                Swatch.BackColor = ColorTranslator.FromHtml("#" & Value.Substring(2))
            End If
        Next
    End Sub
#End Region

#Region " Save As INI File "
    ''' <summary>
    ''' Checks the form and writes every setting into INI, the object that Load opened on TempFile,
    ''' so nothing is written to PathINI here. Checks run in page order: Main, Appearance, Tuner,
    ''' Transponder, DiSEqC, then Disk. The first empty field sets NoError to False, shows its page
    ''' with GroupInfo in front, focuses the field, reports through Info(1, ...) and returns before
    ''' any key is written.
    ''' </summary>
    Private Sub SetINI()

        ' PathINI is only filled in when empty; SetINI itself writes through INI.
        If PathINI = Nothing Then PathINI = FilePath("sylatro.ini", False)

        ' NoError starts True on every call, and each failed check below sets it to False before
        ' returning.
        NoError = True

        ' TextLength < 1 only catches an empty box, so a box holding only spaces passes. The Disk
        ' paths below are different because they are trimmed first.
        If incomplete_min_size.TextLength < 1 Then
            NoError = False
            Panel_Main.BringToFront()
            incomplete_min_size.Focus()
            GroupInfo.BringToFront()
            Info(1, "Enter InComplete Min Size.")
            Return
        ElseIf incomplete_.TextLength < 1 Then
            NoError = False
            Panel_Main.BringToFront()
            GroupInfo.BringToFront()
            incomplete_.Focus()
            Info(1, "Enter InComplete ( % ).")
            Return
        ElseIf ww.TextLength < 1 Then
            NoError = False
            Panel_Appearance.BringToFront()
            GroupInfo.BringToFront()
            ww.Focus()
            Info(1, "Enter Window Width.")
            Return
        ElseIf wh.TextLength < 1 Then
            NoError = False
            Panel_Appearance.BringToFront()
            GroupInfo.BringToFront()
            wh.Focus()
            Info(1, "Enter Window height.")
            Return
        ElseIf w_refresh.TextLength < 1 Then
            NoError = False
            Panel_Appearance.BringToFront()
            GroupInfo.BringToFront()
            w_refresh.Focus()
            Info(1, "Enter Refresh Windw.")
            Return
        ElseIf font_type.Text = "" Then
            NoError = False
            Panel_Appearance.BringToFront()
            GroupInfo.BringToFront()
            font_type.Focus()
            Info(1, "Enter Font Name.")
            Return
        ElseIf font_size.Text = "" Then
            NoError = False
            Panel_Appearance.BringToFront()
            GroupInfo.BringToFront()
            font_size.Focus()
            Info(1, "Enter Font Size.")
            Return
        ElseIf LowBand.TextLength < 1 Then
            NoError = False
            Panel_Tuner.BringToFront()
            GroupInfo.BringToFront()
            LowBand.Focus()
            Info(1, "Enter Law Band.")
            Return
        ElseIf HighBand.TextLength < 1 Then
            NoError = False
            Panel_Tuner.BringToFront()
            GroupInfo.BringToFront()
            HighBand.Focus()
            Info(1, "Enter High band.")
            Return
        ElseIf WideBand.TextLength < 1 Then
            NoError = False
            Panel_Tuner.BringToFront()
            GroupInfo.BringToFront()
            WideBand.Focus()
            Info(1, "Enter Wide band.")
            Return
        ElseIf Freq.TextLength < 1 Then
            NoError = False
            Panel_Transponder.BringToFront()
            GroupInfo.BringToFront()
            Freq.Focus()
            Info(1, "Enter Frequency.")
            Return
        ElseIf SR.TextLength < 1 Then
            NoError = False
            Panel_Transponder.BringToFront()
            GroupInfo.BringToFront()
            SR.Focus()
            Info(1, "Enter Symbol Rate.")
            Return
        ElseIf Pol.SelectedIndex = -1 Then
            NoError = False
            Panel_Transponder.BringToFront()
            GroupInfo.BringToFront()
            Pol.Focus()
            Info(1, "Select Polarization.")
            Return
        ElseIf Fec.Text = "" Or Fec.Text = " " Then
            NoError = False
            Panel_Transponder.BringToFront()
            GroupInfo.BringToFront()
            Fec.Focus()
            Info(1, "Select FEC.")
            Return
        End If

        ' Setting any one of option, band or polarization makes the other DiSEqC boxes required,
        ' position included. A position alone passes, which matches the position-only form of the
        ' diseqc key.
        If Diseqc_Option.Text <> "" Then
            ' In VB, comparing Text with Nothing is true for an empty string, so a box with no
            ' text fails here.
            If Diseqc_Position.Text = Nothing Then
                NoError = False
                Panel_Transponder.BringToFront()
                GroupInfo.BringToFront()
                Diseqc_Position.Focus()
                Info(1, "Select DiSEqC Position.")
                Return
            ElseIf Diseqc_Band.Text = Nothing Then
                NoError = False
                Panel_Transponder.BringToFront()
                GroupInfo.BringToFront()
                Diseqc_Band.Focus()
                Info(1, "Select DiSEqC Band.")
                Return
            ElseIf Diseqc_Pol.Text = Nothing Then
                NoError = False
                Panel_Transponder.BringToFront()
                GroupInfo.BringToFront()
                Diseqc_Pol.Focus()
                Info(1, "Select DiSEqC Polar.")
                Return
            End If
        End If

        ' Band and polarization repeat the same rule, so the box the user filled decides which
        ' missing box gets focus first.
        If Diseqc_Band.Text <> "" Then
            If Diseqc_Position.Text = Nothing Then
                NoError = False
                Panel_Transponder.BringToFront()
                GroupInfo.BringToFront()
                Diseqc_Position.Focus()
                Info(1, "Select DiSEqC Position.")
                Return
            ElseIf Diseqc_Option.Text = Nothing Then
                NoError = False
                Panel_Transponder.BringToFront()
                GroupInfo.BringToFront()
                Diseqc_Option.Focus()
                Info(1, "Select DiSEqC Option.")
                Return
            ElseIf Diseqc_Pol.Text = Nothing Then
                NoError = False
                Panel_Transponder.BringToFront()
                GroupInfo.BringToFront()
                Diseqc_Pol.Focus()
                Info(1, "Select DiSEqC Polar.")
                Return
            End If
        End If

        If Diseqc_Pol.Text <> "" Then
            If Diseqc_Position.Text = Nothing Then
                NoError = False
                Panel_Transponder.BringToFront()
                GroupInfo.BringToFront()
                Diseqc_Position.Focus()
                Info(1, "Select DiSEqC Position.")
                Return
            ElseIf Diseqc_Option.Text = Nothing Then
                NoError = False
                Panel_Transponder.BringToFront()
                GroupInfo.BringToFront()
                Diseqc_Option.Focus()
                Info(1, "Select DiSEqC Option.")
                Return
            ElseIf Diseqc_Band.Text = Nothing Then
                NoError = False
                Panel_Transponder.BringToFront()
                GroupInfo.BringToFront()
                Diseqc_Band.Focus()
                Info(1, "Select DiSEqC Band.")
                Return
            End If
        End If

        ' The Disk paths are trimmed before the check, so a path made only of spaces counts as
        ' empty.
        If temp.Text.Trim = Nothing Then
            NoError = False
            Panel_Disk.BringToFront()
            GroupInfo.BringToFront()
            temp.Focus()
            Info(1, "Enter Temp Folde Path.")
            Return
        ElseIf ok.Text.Trim = Nothing Then
            NoError = False
            Panel_Disk.BringToFront()
            GroupInfo.BringToFront()
            ok.Focus()
            Info(1, "Enter Ok(Out) Folde Path.")
            Return
        ElseIf incomplete.Text.Trim = Nothing Then
            NoError = False
            Panel_Disk.BringToFront()
            GroupInfo.BringToFront()
            incomplete.Focus()
            Info(1, "Enter InComplete Folde Path.")
            Return
        ElseIf name_format.Text.Trim = Nothing Then
            NoError = False
            Panel_Disk.BringToFront()
            GroupInfo.BringToFront()
            name_format.Focus()
            Info(1, "Enter File Name Format.")
            Return
        ElseIf NoError = False Then
            Return
        End If

        ' Optional keys are written only when their field has text. An empty field leaves the key
        ' already in the file untouched, along with what Load showed.
        If streamreader.Text <> "" Then
            INI.SetValue("Main", "streamreader.dll", streamreader.Text)
        End If
        If err_dump_period.Text <> "" Then
            INI.SetValue("Main", "err_dump_period", err_dump_period.Text)
        End If
        If autosave_time.Text <> "" Then
            INI.SetValue("Main", "autosave_time", autosave_time.Text)
        End If
        ' incomplete_min_size passed the first check above, so it is always written.
        INI.SetValue("Main", "incomplete_min_size", incomplete_min_size.Text)
        ' The Time Out fields are named after their keys.
        For Each Field As TextBox In New TextBox() {tcp_timeout, rep_timeout, timeout_100k, timeout_500k, timeout_1m, timeout_5m, timeout_100m, timeout_500m}
            If Field.Text <> "" Then INI.SetValue("Main", Field.Name, Field.Text)
        Next
        INI.SetValue("Main", "save_segments", "1")
        INI.SetValue("Main", "incomplete_%", incomplete_.Text)
        ' Each check box is stored as 1 or 0, the form that Load reads back with = "1".
        If save_segments.Checked = True Then
            INI.SetValue("Main", "save_segments", "1")
        Else
            INI.SetValue("Main", "save_segments", "0")
        End If
        If processor.Checked = True Then
            INI.SetValue("Main", "processor", "1")
        Else
            INI.SetValue("Main", "processor", "0")
        End If
        If http.Checked = True Then
            INI.SetValue("Main", "http", "1")
        Else
            INI.SetValue("Main", "http", "0")
        End If
        If nntp.Checked = True Then
            INI.SetValue("Main", "nntp", "1")
        Else
            INI.SetValue("Main", "nntp", "0")
        End If
        ' ww, wh, font, font_size and refresh all passed the checks above, so they are written
        ' without a condition.
        INI.SetValue("Main", "ww", ww.Text)
        INI.SetValue("Main", "wh", wh.Text)
        INI.SetValue("Main", "font", font_type.Text)
        INI.SetValue("Main", "font_size", font_size.Text)
        INI.SetValue("Main", "refresh", w_refresh.Text)
        ' Colours are written as 0x followed by VBToHTML's digits, the form that GetColor strips.
        ' The text keys take ForeColor and the rest take BackColor, mirroring the Fore flags in
        ' Load.
        INI.SetValue("Main", "c_bg", "0x" & Functions.VBToHTML(c_bg.BackColor))
        INI.SetValue("Main", "c_stat_bg", "0x" & Functions.VBToHTML(c_stat_bg.BackColor))
        INI.SetValue("Main", "c_cat_bg", "0x" & Functions.VBToHTML(c_cat_bg.BackColor))
        INI.SetValue("Main", "c_bar1", "0x" & Functions.VBToHTML(c_bar1.BackColor))
        INI.SetValue("Main", "c_bar2", "0x" & Functions.VBToHTML(c_bar2.BackColor))
        INI.SetValue("Main", "c_file_cursor", "0x" & Functions.VBToHTML(c_file_cursor.BackColor))
        INI.SetValue("Main", "c_cat_cursor1", "0x" & Functions.VBToHTML(c_cat_cursor1.BackColor))
        INI.SetValue("Main", "c_cat_cursor2", "0x" & Functions.VBToHTML(c_cat_cursor2.BackColor))
        INI.SetValue("Main", "c_sort_eq", "0x" & Functions.VBToHTML(c_sort_eq.BackColor))
        INI.SetValue("Main", "c_stat_text", "0x" & Functions.VBToHTML(c_stat_text.ForeColor))
        INI.SetValue("Main", "c_cat_text1", "0x" & Functions.VBToHTML(c_cat_text1.ForeColor))
        INI.SetValue("Main", "c_cat_text2", "0x" & Functions.VBToHTML(c_cat_text2.ForeColor))
        INI.SetValue("Main", "c_keep", "0x" & Functions.VBToHTML(c_keep.BackColor))
        INI.SetValue("Main", "c_fade", "0x" & Functions.VBToHTML(c_fade.BackColor))
        INI.SetValue("Main", "fade_max", "0x" & Functions.VBToHTML(fade_max.BackColor))
        INI.SetValue("Main", "fade_step", "0x" & Functions.VBToHTML(fade_step.BackColor))
        INI.SetValue("Main", "fade_t1", "0x" & Functions.VBToHTML(fade_t1.BackColor))
        ' The bands are joined in low, high, wide order, the order in which Load splits lnb back
        ' apart.
        INI.SetValue("Main", "lnb", LowBand.Text & "," & HighBand.Text & "," & WideBand.Text)
        ' SetProviderINI resets NoError and runs its own checks on the Provider page. Whether it
        ' writes or stops early, SetINI goes on writing its own keys.
        SetProviderINI()
        ' A blank Provider leaves the provider key as it was.
        If Provider.Text.Trim <> Nothing Then
            INI.SetValue("Main", "provider", Provider.Text)
        End If
        Dim PolTrans As String = Nothing
        ' Index 0 (Vertical) is written as V and 1 (Horizontal) as H. Any other index leaves PolTrans
        ' Nothing, so that slot in the tuner line is empty.
        Select Case Pol.SelectedIndex
            Case 0
                PolTrans = "V"
            Case 1
                PolTrans = "H"
        End Select
        Dim Fec_ As String = Nothing
        ' "Auto" is written as "A", and a text from "1" to "7/8", such as the items "3/4" to "7/8",
        ' is written as typed. Anything else leaves Fec_ Nothing, and the tuner line then ends
        ' after the symbol rate and a space.
        Select Case Fec.Text
            Case "Auto"
                Fec_ = "A"
            Case "1" To "7/8"
                Fec_ = Fec.Text
        End Select
        ' Space-separated "freq pol sr fec", e.g. Freq 11000, Pol index 0, SR 27500 and Auto give
        ' "11000 V 27500 A".
        INI.SetValue("Main", "tuner", Freq.Text & " " & PolTrans & " " & SR.Text & " " & Fec_)
        ' The diseqc line is built from the DiSEqC_Pos, DiSEqC_sBand, DiSEqC_sPol and DiSEqC_Opt
        ' fields, not from the Diseqc_ boxes checked above. With no position it is Nothing. With
        ' all four it is the full line, for example LOW_BAND,VERTICAL,POSITION_A,OPTION_A, in the
        ' slot order Load reads. Otherwise it is the position alone.
        If DiSEqC_Pos = Nothing Then
            sDiSEqC = Nothing
        ElseIf DiSEqC_sBand <> Nothing And DiSEqC_sPol <> Nothing And DiSEqC_Opt <> Nothing Then
            sDiSEqC = DiSEqC_sBand & "," & DiSEqC_sPol & "," & DiSEqC_Pos & "," & DiSEqC_Opt
        Else
            sDiSEqC = DiSEqC_Pos
        End If
        INI.SetValue("Main", "diseqc", sDiSEqC)
        Dim sID_value As String = Nothing
        ' Comparing Count with Nothing is a comparison with 0, so an empty list writes an empty
        ' pids key.
        If ListPid.Items.Count = Nothing Then
            INI.SetValue("Main", "pids", "")
        Else
            For Each mItem As String In ListPid.Items
                ' Items are joined with one space each, and TrimEnd drops the trailing one. For
                ' example, 100, 101 and 200 give "100 101 200".
                sID_value = sID_value & mItem & " "
            Next
            INI.SetValue("Main", "pids", sID_value.TrimEnd)
        End If
        ' The Disk paths are written untrimmed, even though they were trimmed for the check.
        INI.SetValue("Main", "temp", temp.Text)
        INI.SetValue("Main", "ok", ok.Text)
        INI.SetValue("Main", "incomplete", incomplete.Text)
        INI.SetValue("Main", "name_format", name_format.Text)

        sID_value = Nothing
        PolTrans = Nothing
        Fec_ = Nothing
        sDiSEqC = Nothing

        ' When SaveAndClose is True, the form closes after a save that got past the checks. A
        ' failed check has already returned and leaves the form open.
        If SaveAndClose = True Then
            Me.Close()
        End If

        Return

    End Sub

    ''' <summary>
    ''' Checks the Provider page and writes it into provider.ini through ProvINI, as one section
    ''' named by AddProvider.Text with the keys freq, sr, pol, fec, the four diseqc_ keys and pids.
    ''' The first gap shows Panel_Provider, focuses the field and reports through Info(1, ...).
    ''' After a write, a new name joins both lists and the name box is locked.
    ''' </summary>
    Private Sub SetProviderINI()

        ' As in SetINI, a path that is already set is kept.
        If PathProvider = Nothing Then
            PathProvider = FilePath("provider.ini", False)
        End If

        NoError = True

        ' Frequency, symbol rate, polarization and FEC are required, in that order.
        If Prov_Freq.TextLength < 1 Then
            Panel_Provider.BringToFront()
            Prov_Freq.Focus()
            Info(1, "Enter Frequency.")
            Exit Sub
        ElseIf Prov_SR.TextLength < 1 Then
            Panel_Provider.BringToFront()
            Prov_SR.Focus()
            Info(1, "Enter Symbol Rate.")
            Exit Sub
        ElseIf Prov_Pol.SelectedIndex = -1 Then
            Panel_Provider.BringToFront()
            Prov_Pol.Focus()
            Info(1, "Select Polarization.")
            Exit Sub
        ElseIf Prov_FEC.Text = Nothing Or Prov_FEC.Text = " " Then
            Panel_Provider.BringToFront()
            Prov_FEC.Focus()
            Info(1, "Select FEC.")
            Exit Sub
        End If

        ' This is the same DiSEqC rule as in SetINI: choosing any of option, band or polarization
        ' requires the other three, while a position alone is allowed.
        If Prov_Diseqc_Option.Text <> Nothing Then
            If Prov_Diseqc_Position.Text = Nothing Then
                NoError = False
                Panel_Provider.BringToFront()
                Prov_Diseqc_Position.Focus()
                Info(1, "Select DiSEqC Position.")
                Exit Sub
            ElseIf Prov_Diseqc_Band.Text = Nothing Then
                NoError = False
                Panel_Provider.BringToFront()
                Prov_Diseqc_Band.Focus()
                Info(1, "Select DiSEqC Band.")
                Exit Sub
            ElseIf Prov_Diseqc_Pol.Text = Nothing Then
                NoError = False
                Panel_Provider.BringToFront()
                Prov_Diseqc_Pol.Focus()
                Info(1, "Select DiSEqC Polar.")
                Exit Sub
            End If
        End If

        If Prov_Diseqc_Band.Text <> Nothing Then
            If Prov_Diseqc_Position.Text = Nothing Then
                NoError = False
                Panel_Provider.BringToFront()
                Prov_Diseqc_Position.Focus()
                Info(1, "Select DiSEqC Position.")
                Exit Sub
            ElseIf Prov_Diseqc_Option.Text = Nothing Then
                NoError = False
                Panel_Provider.BringToFront()
                Prov_Diseqc_Option.Focus()
                Info(1, "Select DiSEqC Option.")
                Exit Sub
            ElseIf Prov_Diseqc_Pol.Text = Nothing Then
                NoError = False
                Panel_Provider.BringToFront()
                Prov_Diseqc_Pol.Focus()
                Info(1, "Select DiSEqC Polar.")
                Exit Sub
            End If
        End If

        If Prov_Diseqc_Pol.Text <> Nothing Then
            If Prov_Diseqc_Position.Text = Nothing Then
                NoError = False
                Panel_Provider.BringToFront()
                Prov_Diseqc_Position.Focus()
                Info(1, "Select DiSEqC Position.")
                Exit Sub
            ElseIf Prov_Diseqc_Option.Text = Nothing Then
                NoError = False
                Panel_Provider.BringToFront()
                Prov_Diseqc_Option.Focus()
                Info(1, "Select DiSEqC Option.")
                Exit Sub
            ElseIf Prov_Diseqc_Band.Text = Nothing Then
                NoError = False
                Panel_Provider.BringToFront()
                Prov_Diseqc_Band.Focus()
                Info(1, "Select DiSEqC Band.")
                Exit Sub
            End If
        End If

        If NoError = False Then
            Return
        End If

        ' Every key goes into the section named by AddProvider.Text, the provider name shown on
        ' the Provider page.
        ProvINI.SetValue(AddProvider.Text, "freq", Prov_Freq.Text)
        ProvINI.SetValue(AddProvider.Text, "sr", Prov_SR.Text)

        ' The index order (0 = V, 1 = H) follows the items, Vertical then Horizontal, as Pol does in
        ' SetINI.
        Select Case Prov_Pol.SelectedIndex
            Case 0
                ProvINI.SetValue(AddProvider.Text, "pol", "V")
            Case 1
                ProvINI.SetValue(AddProvider.Text, "pol", "H")
        End Select
        Dim sID As String = Nothing
        ' Auto becomes A, as in SetINI. A text outside the "1" to "7/8" string range writes no fec
        ' key, which leaves any earlier value in place.
        Select Case Prov_FEC.Text
            Case "Auto"
                ProvINI.SetValue(AddProvider.Text, "fec", "A")
            Case "1" To "7/8"
                ProvINI.SetValue(AddProvider.Text, "fec", Prov_FEC.Text)
        End Select
        ' Unlike pol and fec, each DiSEqC box writes an empty value when nothing is selected, so
        ' clearing a box clears its key. These names are the same ones Load maps for the diseqc
        ' line in sylatro.ini.
        Select Case Prov_Diseqc_Position.SelectedIndex
            Case 0
                ProvINI.SetValue(AddProvider.Text, "diseqc_position", "POSITION_A")
            Case 1
                ProvINI.SetValue(AddProvider.Text, "diseqc_position", "POSITION_B")
            Case Else
                ProvINI.SetValue(AddProvider.Text, "diseqc_position", "")
        End Select
        Select Case Prov_Diseqc_Option.SelectedIndex
            Case 0
                ProvINI.SetValue(AddProvider.Text, "diseqc_option", "OPTION_A")
            Case 1
                ProvINI.SetValue(AddProvider.Text, "diseqc_option", "OPTION_B")
            Case Else
                ProvINI.SetValue(AddProvider.Text, "diseqc_option", "")
        End Select
        Select Case Prov_Diseqc_Band.SelectedIndex
            Case 0
                ProvINI.SetValue(AddProvider.Text, "diseqc_band", "LOW_BAND")
            Case 1
                ProvINI.SetValue(AddProvider.Text, "diseqc_band", "HIGH_BAND")
            Case Else
                ProvINI.SetValue(AddProvider.Text, "diseqc_band", "")
        End Select
        Select Case Prov_Diseqc_Pol.SelectedIndex
            Case 0
                ProvINI.SetValue(AddProvider.Text, "diseqc_pol", "VERTICAL")
            Case 1
                ProvINI.SetValue(AddProvider.Text, "diseqc_pol", "HORIZONTAL")
            Case Else
                ProvINI.SetValue(AddProvider.Text, "diseqc_pol", "")
        End Select

        ' Pids use the same space-joined format as in SetINI, and an empty list writes an empty
        ' key.
        If Prov_ListPid.Items.Count = Nothing Then
            ProvINI.SetValue(AddProvider.Text, "pids", "")
        Else
            For Each mItem As String In Prov_ListPid.Items
                sID = sID & mItem & " "
            Next
            ProvINI.SetValue(AddProvider.Text, "pids", sID.TrimEnd)
        End If

        sID = Nothing

        ' ReadOnly False means a new provider name is being typed. It is added to the lists once,
        ' then ReadOnly is set to True, so saving the same provider again does not add a second
        ' entry.
        If AddProvider.ReadOnly = False Then
            ProviderList.Items.Add(AddProvider.Text)
            Provider.Items.Add(AddProvider.Text)
        End If

        ' Save is disabled and the provider list re-enabled only once the write is done. A failed
        ' check returns before this point and leaves the page as it was.
        Btn_ProvSave.Enabled = False
        ProviderList.Enabled = True
        AddProvider.ReadOnly = True

    End Sub
#End Region

End Class
