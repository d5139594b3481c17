Partial Public Class Form14
    Inherits System.Windows.Forms.Form

#Region "Menu"
    ''' <summary>
    ''' Both events are handled, so one click can call this twice. That is harmless, because
    ''' GetSetting fills a page only once and a second call only shows the page again. LoadForm also
    ''' calls this directly to open the first page.
    ''' </summary>
    Private Sub LinkLabel19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel19.Click, LinkLabel19.LinkClicked
        GetSetting(2) : ShowSettingPage(GroupBox2, "LinkLabel19")
    End Sub

    Private Sub LinkLabel20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel20.Click, LinkLabel20.LinkClicked
        GetSetting(3) : ShowSettingPage(GroupBox5, "LinkLabel20")
    End Sub

    Private Sub LinkLabel22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel22.Click, LinkLabel22.LinkClicked
        GetSetting(4) : ShowSettingPage(GroupBox6, "LinkLabel22")
    End Sub

    Private Sub LinkLabel24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel24.Click, LinkLabel24.LinkClicked
        GetSetting(5) : ShowSettingPage(GroupBox7, "LinkLabel24")
    End Sub

    Private Sub LinkLabel25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel25.Click, LinkLabel25.LinkClicked
        GetSetting(6) : ShowSettingPage(GroupBox8, "LinkLabel25")
    End Sub

    Private Sub LinkLabel26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel26.Click, LinkLabel26.LinkClicked
        ' Page 6 fills the controls of all three pages that share it. Whichever of LinkLabel25, 26
        ' or 27 is clicked first loads them, and the other two find PageSetIsLoad(4) already set.
        GetSetting(6) : ShowSettingPage(GroupBox9, "LinkLabel26")
    End Sub

    Private Sub LinkLabel27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel27.Click, LinkLabel27.LinkClicked
        GetSetting(6) : ShowSettingPage(GroupBox10, "LinkLabel27")
    End Sub

    ''' <summary>
    ''' Unlike the other links, this one handles only Click. ShowOneClickMenu has no loaded-once
    ''' guard, so every click reads the values again.
    ''' </summary>
    Private Sub LinkLabel40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel40.Click
        ShowOneClickMenu(0)
    End Sub

    ''' <summary>Shows one page of the settings and marks its link in the menu.</summary>
    Private Sub ShowSettingPage(ByVal Page As GroupBox, ByVal LinkName As String)
        ' Box Is Page compares references, so exactly one box stays visible when Page is in this
        ' list. A box missing from the list keeps whatever visibility it had.
        For Each Box As GroupBox In {GroupBox1, GroupBox2, GroupBox5, GroupBox6, GroupBox7, GroupBox8, GroupBox9, GroupBox10, GroupBox11}
            Box.Visible = Box Is Page
        Next
        SetLeftBTN(LinkName)
    End Sub

    Public Sub SetLeftBTN(ByVal LinkName As String)
        ' Every control in GroupBox4 is recoloured, links or not. The control whose Name matches
        ' gets the highlight, and all the others go white.
        For Each Link As Control In GroupBox4.Controls
            Link.BackColor = If(Link.Name = LinkName, Color.FromArgb(229, 241, 251), Color.White)
        Next
    End Sub
#End Region

#Region "Pages"
    ''' <summary>
    ''' Loads the controls of a page from SettingAPP once: 2 General, 3 Registry Cleaner, 4 Disk
    ''' Cleaner, 5 History Cleaner, 6 Manual, StartUP and Uninstall, 9 UI; PageSetIsLoad(Page - 2)
    ''' marks it loaded. The handlers save nothing while it runs.
    ''' </summary>
    Public Sub GetSetting(ByVal Page As Integer)
        ' Page 2 uses flag 0, page 6 uses flag 4 and page 9 uses flag 7.
        If PageSetIsLoad(Page - 2) = 1 Then Exit Sub
        ' The old value is restored rather than set to 1. When LoadForm calls in with
        ' LoadCompleteV at 0, it stays 0 until LoadForm finishes.
        Dim WasLoaded As Integer = LoadCompleteV
        Dim ListFile As String = AppPath() & "Data\Lists.set"
        ' Setting Checked, SelectedItem or SelectedIndex below raises the change handlers, and
        ' SaveCheck and ComboBox6 see 0 here, so nothing is written back.
        LoadCompleteV = 0
        Select Case Page
            Case 2
                ComboBox6.Items.Clear()
                ' The combo shows each language file's name without its folder or .lng extension.
                ' The same text is stored in SettingAPP(0) and in the config file.
                For Each LngFile As String In IO.Directory.GetFiles(AppPath() & "Data\Language", "*.lng")
                    ComboBox6.Items.Add(IO.Path.GetFileNameWithoutExtension(LngFile))
                Next
                ComboBox6.SelectedItem = SettingAPP(0)
                ' Only the exact text "1" checks a box; an empty or other value leaves it
                ' unchecked.
                CheckBox29.Checked = SettingAPP(20) = "1" : CheckBox16.Checked = SettingAPP(21) = "1"
            Case 3
                CheckBox13.Checked = SettingAPP(22) = "1" : CheckBox31.Checked = SettingAPP(23) = "1"
                CheckBox3.Checked = SettingAPP(55) = "1" : CheckBox5.Checked = SettingAPP(65) = "1"
            Case 4
                TreeView1.Nodes.Clear()
                For Each TopKey As String In sGetINIAllKeyInSection(ListFile, "DiskTree")
                    ' Top nodes are keyed by their INI key, so the loops below can find them by
                    ' name, as with ArrData(3) and "3".
                    TreeView1.Nodes.Add(TopKey, sGetINI(ListFile, "DiskTree", TopKey, "")).Tag = TopKey
                Next
                ' The fourth field of each entry must be a key from the DiskTree section, since
                ' the child is added under the node of that key.
                For I As Integer = 0 To UBound(ScanDiskList)
                    ' Key|Checked|Caption|TopNode
                    Dim ArrData As String() = Split(ScanDiskList(I), "|")
                    With TreeView1.Nodes(ArrData(3)).Nodes.Add(ArrData(2))
                        ' The tag joins the entry's key with its list index, so key "A" at index 5
                        ' gives "A|5".
                        .Tag = ArrData(0) & "|" & I : .Checked = ArrData(1) = "1"
                    End With
                Next
                ' An application is a node under "3"; its records with iShowChildData "true" are
                ' nodes under it, one for each run of records with the same iDataName.
                Dim AppNode As TreeNode = Nothing
                Dim PrevName As String = Nothing
                ' Child records must follow their application in theAPP, because they are added
                ' under the last AppNode made.
                For Each App As AppSearchDB.AppDB In theAPP
                    If App.iShowChildData.ToLower <> "true" Then
                        AppNode = TreeView1.Nodes("3").Nodes.Add("FromDB" & App.DefaultSel, App.iDataName)
                        ' PrevName is cleared so that an application's first child is always
                        ' added, even if it has the same name as the last child of the previous
                        ' application.
                        AppNode.Tag = App.App_id : AppNode.Checked = App.SelForFind = "1" : PrevName = Nothing
                    ElseIf App.iDataName <> PrevName Then
                        With AppNode.Nodes.Add("FromDB" & App.DefaultSel, App.iDataName)
                            ' App_id and iDataID are joined with no separator.
                            .Tag = App.App_id & App.iDataID : .Checked = App.SelForFind = "1"
                        End With
                        PrevName = App.iDataName
                    End If
                Next
                TreeView1.ExpandAll()
                ListView10.Items.Clear()
                ' There are exactly eight file types, keys 0 to 7, each checked when its
                ' ScanFileTypeCheck entry is 1.
                For I As Integer = 0 To 7
                    ListView10.Items.Add(sGetINI(ListFile, "FileTypes", I.ToString, "")).Checked = ScanFileTypeCheck(I) = 1
                Next
                GetUserFileType()
            Case 5
                ListView8.Items.Clear()
                ' The item count follows the length of ScanHistoryCheck. Captions come from the
                ' History keys "0", "1" and so on.
                For I As Integer = 0 To UBound(ScanHistoryCheck)
                    ListView8.Items.Add(sGetINI(ListFile, "History", I.ToString, "")).Checked = ScanHistoryCheck(I) = 1
                Next
                CheckBox25.Checked = SettingAPP(19) = "1"
            Case 6
                CheckBox26.Checked = SettingAPP(24) = "1" : CheckBox30.Checked = SettingAPP(25) = "1"
                CheckBox28.Checked = SettingAPP(26) = "1" : CheckBox27.Checked = SettingAPP(27) = "1"
            Case 9
                ' Val of an empty setting is 0, so it selects the first item. PrevSelItem is taken
                ' after the index is set.
                ComboBox1.SelectedIndex = Val(SettingAPP(50)) : PrevSelItem = ComboBox1.SelectedIndex
                ' Each stored value must lie within its track bar's Minimum and Maximum.
                TrackBar1.Value = Val(SettingAPP(68)) : TrackBar2.Value = Val(SettingAPP(69)) : TrackBar3.Value = Val(SettingAPP(70))
                ' The label is built from the bars, not from the settings: 200, 50 and 120 give
                ' "H: 200;  S: 50;  L: 120;".
                Label5.Text = "H: " & TrackBar1.Value.ToString & ";  S: " & TrackBar2.Value.ToString & ";  L: " & TrackBar3.Value.ToString & ";"
                TrackBar7.Value = Val(SettingAPP(74)) : Label7.Text = TrackBar7.Value.ToString & " px"
                ComboBox4.SelectedIndex = Val(SettingAPP(82)) : ComboBox5.SelectedIndex = Val(SettingAPP(71))
                CheckBox6.Checked = SettingAPP(66) = "1" : CheckBox1.Checked = SettingAPP(46) = "1"
                CheckBox2.Checked = SettingAPP(47) = "1" : CheckBox7.Checked = SettingAPP(45) = "1"
                CheckBox8.Checked = SettingAPP(49) = "1"
        End Select
        ' This is set after the Select, so a page number with no case, such as 7, is still marked
        ' loaded.
        PageSetIsLoad(Page - 2) = 1
        LoadCompleteV = WasLoaded
    End Sub

    ''' <summary>
    ''' One page serves two modes: 0 One Click ([OneClick], slots 28 on) and 1 Schedule
    ''' ([Schedule], the same slots plus 28), told apart by LinkLabel6.Visible.
    ''' </summary>
    Public Sub ShowOneClickMenu(ByVal Mode As Integer)
        Dim WasLoaded As Integer = LoadCompleteV
        ' Mode 0 reads slots 28 to 34, and mode 1 reads 56 to 62.
        Dim Slot As Integer = Mode * 28
        LoadCompleteV = 0
        LinkLabel6.Visible = (Mode = 1)
        CheckBox4.Visible = True : ComboBox3.Visible = True
        GroupBox11.Text = If(Mode = 1, LinkLabel5.Text, LinkLabel40.Text)
        CheckBox4.Text = LanguageBD(If(Mode = 1, 443, 445))
        ' The box is cleared first so that repeated calls don't pile up entries. Index 0 and 1 are
        ' the two captions.
        ComboBox3.Items.Clear() : ComboBox3.Items.AddRange(New Object() {LanguageBD(451), LanguageBD(452)})
        CheckBox33.Checked = SettingAPP(28 + Slot) = "1" : CheckBox34.Checked = SettingAPP(29 + Slot) = "1"
        CheckBox35.Checked = SettingAPP(30 + Slot) = "1" : CheckBox32.Checked = SettingAPP(31 + Slot) = "1"
        CheckBox36.Checked = SettingAPP(32 + Slot) = "1"
        ' Stored values must fit within each NumericUpDown's range.
        NumericUpDown1.Value = Val(SettingAPP(33 + Slot)) : NumericUpDown2.Value = Val(SettingAPP(34 + Slot))
        ' Each number box can be used only while its check box is on.
        NumericUpDown1.Enabled = CheckBox32.Checked : Label59.Enabled = CheckBox32.Checked
        NumericUpDown2.Enabled = CheckBox36.Checked : Label62.Enabled = CheckBox36.Checked
        ' Schedule mode keeps the search type in SettingAPP(63). One Click mode reads it straight
        ' from the OneClick section, with "0" when the key is absent.
        ComboBox3.SelectedIndex = Val(If(Mode = 1, SettingAPP(63), sGetINI(AppPath() & ConfPath, "OneClick", "SearchType", "0")))
        CheckBox4.Checked = SettingAPP(If(Mode = 1, 64, 67)) = "1"
        ' In Schedule mode the combo is always enabled. In One Click mode it follows CheckBox4.
        ComboBox3.Enabled = Mode = 1 Or CheckBox4.Checked
        ' The page is shown only after every control holds its value.
        ShowSettingPage(GroupBox11, If(Mode = 1, "LinkLabel5", "LinkLabel40"))
        LoadCompleteV = WasLoaded
    End Sub
#End Region

#Region "Look"
    Public Sub SetHeaderColor()
        ' The index goes over as text, so index 2 is passed as "2".
        Form1.SetHeaders(ComboBox1.SelectedIndex.ToString)
    End Sub

    Public Sub SetPosIX()
        Form1.SetBtnPos()
    End Sub

    ''' <summary>Takes the lists off their parents and back, so that they draw anew with their style.</summary>
    Public Sub REparentLV()
        For Each LV As Control In New Control() {ListView1, ListView8, TreeView1}
            ' The parent is kept first, because after the next line LV.Parent is Nothing.
            Dim TmpParent As Control = LV.Parent
            LV.Parent = Nothing
            LV.Parent = TmpParent
        Next
    End Sub

    ''' <summary>Index 0 ListView1, 1 ListView10, 8 ListView8: the Explorer look and double buffering on, or back to the default style.</summary>
    Public Sub SetWinStyle(ByVal Index As Integer, ByVal Enable As Boolean)
        ' Any index other than 0 or 1 selects ListView8, so 8 is the only other index whose saved
        ' style belongs to it.
        Dim LV As ListView = If(Index = 0, ListView1, If(Index = 1, ListView10, ListView8))
        ' Passing Nothing for both names, instead of "explorer", drops the Explorer look.
        SetWindowTheme(LV.Handle, If(Enable, "explorer", Nothing), Nothing)
        ' The flag is added to the style that LoadForm saved, and disabling writes that saved
        ' style back unchanged. LoadForm must therefore fill ListLVDefStyle14 before any call.
        SendMessage(LV.Handle, &H1036, 0, If(Enable, ListLVDefStyle14(Index) Or &H10000, ListLVDefStyle14(Index)))
    End Sub
#End Region

#Region "Options"
    ''' <summary>Keeps a check box in SettingAPP(Slot) and in Config.set as 1 or 0.</summary>
    Private Sub SaveCheck(ByVal Box As CheckBox, ByVal Slot As Integer, ByVal Section As String, ByVal Key As String)
        ' While a page is being filled, nothing is saved.
        If LoadCompleteV = 0 Then Exit Sub
        ' An Indeterminate state is saved as "0".
        SettingAPP(Slot) = If(Box.CheckState = CheckState.Checked, "1", "0")
        writeINI(AppPath() & ConfPath, Section, Key, SettingAPP(Slot), False)
    End Sub

    ''' <summary>
    ''' CheckBox16's enabled state is set before SaveCheck's guard, so it also follows values loaded
    ''' by GetSetting.
    ''' </summary>
    Private Sub CheckBox29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox29.CheckedChanged
        ' "Do not check for new content" is a sub-option of the auto check: it can be used only while that is on.
        CheckBox16.Enabled = CheckBox29.Checked
        SaveCheck(CheckBox29, 20, "General", "AutoUpdate")
    End Sub

    Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged
        SaveCheck(CheckBox16, 21, "General", "NoNewContent")
    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        SaveCheck(CheckBox13, 22, "ScanRegSetting", "CreateBackup")
    End Sub

    Private Sub CheckBox31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox31.CheckedChanged
        SaveCheck(CheckBox31, 23, "ScanRegSetting", "IgnoreRemovable")
    End Sub

    Private Sub CheckBox26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox26.CheckedChanged
        SaveCheck(CheckBox26, 24, "Manual", "CreateBackup")
    End Sub

    Private Sub CheckBox25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox25.CheckedChanged
        SaveCheck(CheckBox25, 19, "History", "CreateBackup")
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        ' This keeps GetSetting's fill of the language list from saving and reloading the
        ' language.
        If LoadCompleteV = 0 Then Exit Sub
        SettingAPP(0) = ComboBox6.Text : writeINI(AppPath() & ConfPath, "Language", "Name", ComboBox6.Text, False)
        ' Both forms' SetLanguage calls run after LoadLanguage, so they apply the new language's
        ' captions.
        LoadLanguage()
        SetLanguage()
        Form1.SetLanguage()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' There is no LoadCompleteV guard; every item is set on each click.
        For Each Item As ListViewItem In ListView1.Items
            Item.Checked = True
        Next
    End Sub

    ''' <summary>
    ''' Both events are handled, but a second run only clears the boxes again.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel2.LinkClicked, LinkLabel2.Click
        For Each Item As ListViewItem In ListView1.Items
            Item.Checked = False
        Next
    End Sub

    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        ' The pattern is the same as LinkLabel45's, but with ignore type 0 and GroupBox5's parent
        ' as owner.
        CurrentIgnoreType = 0
        Form7.ShowDialog(GroupBox5.Parent)
        Form7.Dispose()
    End Sub
#End Region
End Class
