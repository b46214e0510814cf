Imports System.IO

''' <summary>
''' Tests FrmSylaTroINI over the example sylatro.ini and provider.ini: loading every page, starting
''' without sylatro.ini, saving with Apply and reopening, refusing OK with an empty required field,
''' and filling the transponder and provider pages. Key reads a raw value back from a written file,
''' so assertions check the text actually stored rather than what the form shows. Page identifies
''' the front page by its location, which the empty-field test uses to see which page OK brought
''' forward.
''' </summary>
Public Class SylaTroIniTests
    Private Shared Function Key(ByVal Dir As String, ByVal Name As String, Optional ByVal File As String = "sylatro.ini") As String
        ' For Name "ww" the line "ww=1024" gives "1024"; the "=" keeps a longer key that merely
        ' starts with "ww" from matching, and Nothing comes back when the key is absent.
        For Each Line As String In IO.File.ReadAllLines(Dir & File)
            If Line.StartsWith(Name & "=") Then Return Line.Substring(Name.Length + 1)
        Next
        Return Nothing
    End Function

    ' The page in front: every page panel stands where Panel_Main does.
    Private Shared Function Page(ByVal Form As FrmSylaTroINI) As Control
        ' First throws when no panel stands at that location.
        Return Form.Controls.Cast(Of Control).First(Function(c) TypeOf c Is Panel AndAlso c.Location = Form.Panel_Main.Location)
    End Function

    <Fact>
    Public Sub LoadFillsEveryPageFromTheFiles()
        Dim Dir As String = Example()
        ' The temp folder is renamed with a non-ASCII name, so loading must keep the accented
        ' characters.
        File.WriteAllText(Dir & "sylatro.ini", File.ReadAllText(Dir & "sylatro.ini").Replace("SylaTro\temp", "SylaTro\Données"))
        Dim Form As New FrmSylaTroINI
        WhileShown(Form, Sub()
                             Assert.Equal("C:\SylaTro\Données", Form.temp.Text)
                             Assert.Equal("C:\SylaTro\streamreader.dll", Form.streamreader.Text)
                             Assert.Equal("512K", Form.incomplete_min_size.Text)
                             Assert.Equal("80", Form.incomplete_.Text)
                             Assert.True(Form.save_segments.Checked)
                             Assert.False(Form.processor.Checked)
                             Assert.Equal("1200", Form.timeout_500m.Text)
                             Assert.Equal("Tahoma", Form.font_type.Text)
                             Assert.Equal("500", Form.w_refresh.Text)
                             Assert.Equal(ColorTranslator.FromHtml("#202040").ToArgb, Form.c_stat_bg.BackColor.ToArgb)
                             Assert.Equal(ColorTranslator.FromHtml("#202040").ToArgb, Form.c_stat_text.BackColor.ToArgb)
                             Assert.Equal(ColorTranslator.FromHtml("#FFC040").ToArgb, Form.c_cat_text2_0.ForeColor.ToArgb)
                             Assert.Equal(ColorTranslator.FromHtml("#00C000").ToArgb, Form.c_bar1_3.BackColor.ToArgb)
                             Assert.Equal("10600", Form.HighBand.Text)
                             ' Provider names fill both the provider page's list and the
                             ' transponder page's combo.
                             Assert.Equal(New Object() {"Astra", "Hotbird"}, Form.ProviderList.Items.Cast(Of Object).ToArray)
                             Assert.Equal(New Object() {"Astra", "Hotbird"}, Form.Provider.Items.Cast(Of Object).ToArray)
                             Assert.Equal("Astra", Form.Provider.Text)
                             Assert.Equal("Vertical", Form.Pol.Text)
                             Assert.Equal("3/4", Form.Fec.Text)
                             Assert.Equal("Low", Form.Diseqc_Band.Text)
                             Assert.Equal("Vertical", Form.Diseqc_Pol.Text)
                             Assert.Equal(New Object() {"100", "200"}, Form.ListPid.Items.Cast(Of Object).ToArray)
                             Assert.Equal("02 : 00", Form.PidCount.Text)
                             Assert.Same(Form.Panel_Main, Page(Form))
                             Form.name_format.Text = "X"
                             ' Reset restores name_format to "P_M_D" after it was changed.
                             Invoke(Form, "Btn_Reset_Click", Nothing, EventArgs.Empty)
                             Assert.Equal("P_M_D", Form.name_format.Text)
                             ' Cancel on the out folder's dialog keeps the folder, whatever the dialog chose before.
                             Form.FolderDialog.SelectedPath = Dir
                             Answering(Sub() Form.Btn_out.PerformClick())
                             Assert.Equal("C:\SylaTro\ok", Form.ok.Text)
                         End Sub)
        Dim Values As Array = Nothing
        ' After the form closes, the Astra section still holds its nine values in order.
        Call New ClassINI(Dir & "provider.ini").GetValues("Astra", Values)
        Assert.Equal(New String() {"11778", "27500", "V", "3/4", "POSITION_A", "OPTION_A", "LOW_BAND", "VERTICAL", "100 200"}, Values.Cast(Of String))
    End Sub

    <Fact>
    Public Sub MissingSylatroIniLoadsAnEmptyMain()
        Dim Dir As String = Example()
        File.Delete(Dir & "sylatro.ini")
        Dim Form As New FrmSylaTroINI
        WhileShown(Form, Sub()
                             Assert.Equal("", Form.ww.Text)
                             Assert.Equal(-1, Form.Provider.SelectedIndex)
                             Assert.Equal(2, Form.ProviderList.Items.Count)
                         End Sub)
        ' With no sylatro.ini, the temp file holds only the [Main] header.
        Assert.Equal("[Main]", File.ReadAllText(Variables.TempFile).Trim)
    End Sub

    <Fact>
    Public Sub ApplySavesEveryPageKeepsOtherKeysAndReopens()
        Dim Dir As String = Example()
        ' A key the form does not show, used to check that saving keeps it.
        File.AppendAllText(Dir & "sylatro.ini", "own_key=kept" & vbCrLf)
        Dim Form As New FrmSylaTroINI
        WhileShown(Form, Sub()
                             Form.incomplete_min_size.Text = "1M"
                             Form.tcp_timeout.Text = "45"
                             Form.ww.Text = "1024"
                             Form.nntp.Checked = True
                             Form.c_keep.BackColor = ColorTranslator.FromHtml("#123456")
                             Form.LowBand.Text = "9000"
                             Form.Freq.Text = "12345"
                             ' The form stays open after Apply, so ok is changed and applied
                             ' again; the file holds the second value.
                             Form.Btn_Apply.PerformClick()
                             Form.ok.Text = "D:\out"
                             Form.Btn_Apply.PerformClick()
                         End Sub)
        Assert.Equal("1M", Key(Dir, "incomplete_min_size"))
        Assert.Equal("45", Key(Dir, "tcp_timeout"))
        Assert.Equal("1024", Key(Dir, "ww"))
        Assert.Equal("1", Key(Dir, "nntp"))
        ' Colours are written as "0x" and the hex digits: #123456 becomes "0x123456".
        Assert.Equal("0x123456", Key(Dir, "c_keep"))
        ' LowBand 9000 is written ahead of the other two band values, 10600 and 11700.
        Assert.Equal("9000,10600,11700", Key(Dir, "lnb"))
        ' The tuner line joins frequency, polarisation letter, symbol rate and FEC with spaces.
        Assert.Equal("12345 V 27500 3/4", Key(Dir, "tuner"))
        Assert.Equal("LOW_BAND,VERTICAL,POSITION_A,OPTION_A", Key(Dir, "diseqc"))
        Assert.Equal("D:\out", Key(Dir, "ok"))
        Assert.Equal("kept", Key(Dir, "own_key"))
        Assert.Equal("0x202040", Key(Dir, "c_stat_bg"))
        ' The saved file has no [Main] header.
        Assert.DoesNotContain("[Main]", File.ReadAllText(Dir & "sylatro.ini"))
        ' wh is changed in the file directly, so the reopened form must read the file again.
        File.WriteAllText(Dir & "sylatro.ini", File.ReadAllText(Dir & "sylatro.ini").Replace("wh=600", "wh=700"))
        ' FrmMain keeps one dialog and opens it again.
        WhileShown(Form, Sub()
                             Assert.Equal("1024", Form.ww.Text)
                             Assert.Equal("700", Form.wh.Text)
                             Assert.Equal(ColorTranslator.FromHtml("#123456").ToArgb, Form.c_keep.BackColor.ToArgb)
                         End Sub)
    End Sub

    <Fact>
    Public Sub EmptyRequiredFieldShowsItsPageAndSavesNothing()
        Dim Dir As String = Example()
        Dim Before As String = File.ReadAllText(Dir & "sylatro.ini")
        Dim Form As New FrmSylaTroINI
        WhileShown(Form, Sub()
                             Form.wh.Text = ""
                             ' wh is empty while ww is filled, so OK must stop at the appearance
                             ' page's missing height.
                             Form.ww.Text = "1"
                             Form.Btn_OK.PerformClick()
                             Assert.True(Form.Visible)
                             Assert.Equal("Enter Window height.", Form.LabInfo.Text)
                             Assert.Same(Form.Panel_Appearance, Page(Form))
                             ' A file that can't be written is told.
                             Form.wh.Text = "600"
                             ' Pointing into a missing folder makes Apply fail and show "Error".
                             Variables.PathINI = Dir & "missing\sylatro.ini"
                             Assert.Equal(New String() {"Error"}, Answering(Sub() Form.Btn_Apply.PerformClick()))
                         End Sub)
        ' Neither the refused OK nor the failed Apply changed the file.
        Assert.Equal(Before, File.ReadAllText(Dir & "sylatro.ini"))
    End Sub

    <Fact>
    Public Sub PickingAProviderFillsTheTransponderPage()
        Example()
        Dim Form As New FrmSylaTroINI
        WhileShown(Form, Sub()
                             ' Selecting Hotbird fills the transponder fields from its
                             ' provider.ini section; Diseqc_Band is left with no selection.
                             Form.Provider.SelectedIndex = Form.Provider.FindStringExact("Hotbird")
                             Assert.Equal("12111", Form.Freq.Text)
                             Assert.Equal("27500", Form.SR.Text)
                             Assert.Equal("Horizontal", Form.Pol.Text)
                             Assert.Equal("7/8", Form.Fec.Text)
                             Assert.Equal("B", Form.Diseqc_Position.Text)
                             Assert.Equal(-1, Form.Diseqc_Band.SelectedIndex)
                             Assert.Equal(New Object() {"300"}, Form.ListPid.Items.Cast(Of Object).ToArray)
                         End Sub)
    End Sub

    <Fact>
    Public Sub ProviderPageShowsAProviderAndSavesANewOne()
        Dim Dir As String = Example()
        Dim Form As New FrmSylaTroINI
        WhileShown(Form, Sub()
                             ' Selecting the first provider fills the provider page from its
                             ' section.
                             Form.ProviderList.SelectedIndex = 0
                             Assert.Equal("Astra", Form.AddProvider.Text)
                             Assert.Equal("11778", Form.Prov_Freq.Text)
                             Assert.Equal("Vertical", Form.Prov_Pol.Text)
                             Assert.Equal("3/4", Form.Prov_FEC.Text)
                             Assert.Equal("A", Form.Prov_Diseqc_Option.Text)
                             Assert.Equal("Vertical", Form.Prov_Diseqc_Pol.Text)
                             Assert.Equal("02 : 00", Form.Prov_PidCount.Text)

                             ' The double-click handler runs before the new provider's values are
                             ' typed in.
                             Invoke(Form, "AddProvider_DoubleClick", Nothing, EventArgs.Empty)
                             Form.AddProvider.Text = "Eutelsat"
                             Form.Prov_Freq.Text = "10972"
                             Form.Prov_SR.Text = "22000"
                             ' Index 1 of Prov_Pol is saved as "pol=H".
                             Form.Prov_Pol.SelectedIndex = 1
                             Form.Prov_FEC.Text = "5/6"
                             For Each Pid As String In New String() {"500", "600"}
                                 Form.Prov_AddPid.Text = Pid
                                 ' Each click adds the typed pid; they are saved space-separated
                                 ' as "pids=500 600".
                                 Form.Btn_Prov_AddPid.PerformClick()
                             Next
                             Form.Btn_ProvSave.PerformClick()
                             Assert.Contains("Eutelsat", Form.ProviderList.Items.Cast(Of String))
                             Assert.Contains("Eutelsat", Form.Provider.Items.Cast(Of String))
                         End Sub)
        Dim Saved As String = File.ReadAllText(Dir & "provider.ini")
        ' Astra's pids are still "100 200" after the new provider is saved.
        Assert.Contains("pids=100 200", Saved)
        ' Only the text from [Eutelsat] on is searched, so Astra's lines cannot satisfy the new
        ' section's checks.
        Dim Added As String = Saved.Substring(Saved.IndexOf("[Eutelsat]"))
        For Each Line As String In New String() {"freq=10972", "sr=22000", "pol=H", "fec=5/6", "pids=500 600"}
            Assert.Contains(Line, Added)
        Next
    End Sub
End Class
