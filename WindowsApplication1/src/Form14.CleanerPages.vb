' Handles the option controls on Form14's cleaner pages, copying each change into the shared
' SettingAPP array and into the INI file at AppPath() & ConfPath through writeINI. Several
' checkboxes and numeric boxes serve two modes chosen by LinkLabel6.Visible: hidden means the
' "OneClick" section and lower SettingAPP slots, visible means "Schedule" and higher slots.
' Handlers check LoadCompleteV, CydetraProgLoadComplete or both before saving, so values set while
' the form is being filled are not written back. Tree and list check handlers keep theAPP,
' ScanDiskList, ScanFileTypeCheck and ScanHistoryCheck in step with the checkmarks. The bulk
' select menus only set Checked, and the AfterCheck or ItemCheck handlers then do the saving.
Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    Private Sub CheckBox30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        ' While LoadCompleteV is 0 the change is ignored, so neither SettingAPP nor the INI file
        ' follows check states set at that time. The other option handlers use the same guard.
        If LoadCompleteV = 0 Then Exit Sub
        ' Only CheckState.Checked counts as on, so an Indeterminate state is stored as "0" just
        ' like Unchecked.
        If CheckBox30.CheckState = CheckState.Checked Then
            SettingAPP(25) = "1"
            writeINI(AppPath() & ConfPath, "Manual", "CreateBackup1", "1", False)
        Else
            SettingAPP(25) = "0"
            writeINI(AppPath() & ConfPath, "Manual", "CreateBackup1", "0", False)
        End If
    End Sub

    Private Sub CheckBox28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox28.CheckedChanged
        If LoadCompleteV = 0 Then Exit Sub
        If CheckBox28.CheckState = CheckState.Checked Then
            SettingAPP(26) = "1"
            writeINI(AppPath() & ConfPath, "Uninstall", "CreateBackup", "1", False)
        Else
            SettingAPP(26) = "0"
            writeINI(AppPath() & ConfPath, "Uninstall", "CreateBackup", "0", False)
        End If
    End Sub

    Private Sub CheckBox27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox27.CheckedChanged
        If LoadCompleteV = 0 Then Exit Sub
        If CheckBox27.CheckState = CheckState.Checked Then
            SettingAPP(27) = "1"
            writeINI(AppPath() & ConfPath, "StartUP", "CreateBackup", "1", False)
        Else
            SettingAPP(27) = "0"
            writeINI(AppPath() & ConfPath, "StartUP", "CreateBackup", "0", False)
        End If
    End Sub

    Private Sub CheckBox33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox33.CheckedChanged
        If LoadCompleteV = 0 Then Exit Sub

        ' LinkLabel6.Visible chooses which setting set this checkbox edits. For example, with
        ' LinkLabel6 visible, checking CheckBox33 sets SettingAPP(56) and Schedule/JRC to "1" and
        ' leaves SettingAPP(28) and OneClick/JRC unchanged.
        If LinkLabel6.Visible = False Then
            If CheckBox33.CheckState = CheckState.Checked Then
                SettingAPP(28) = "1"
                writeINI(AppPath() & ConfPath, "OneClick", "JRC", "1", False)
            Else
                SettingAPP(28) = "0"
                writeINI(AppPath() & ConfPath, "OneClick", "JRC", "0", False)
            End If
        Else
            If CheckBox33.CheckState = CheckState.Checked Then
                SettingAPP(56) = "1"
                writeINI(AppPath() & ConfPath, "Schedule", "JRC", "1", False)
            Else
                SettingAPP(56) = "0"
                writeINI(AppPath() & ConfPath, "Schedule", "JRC", "0", False)
            End If
        End If
    End Sub

    Private Sub CheckBox34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox34.CheckedChanged
        If LoadCompleteV = 0 Then Exit Sub

        If LinkLabel6.Visible = False Then
            If CheckBox34.CheckState = CheckState.Checked Then
                SettingAPP(29) = "1"
                writeINI(AppPath() & ConfPath, "OneClick", "JDC", "1", False)
            Else
                SettingAPP(29) = "0"
                writeINI(AppPath() & ConfPath, "OneClick", "JDC", "0", False)
            End If
        Else
            If CheckBox34.CheckState = CheckState.Checked Then
                SettingAPP(57) = "1"
                writeINI(AppPath() & ConfPath, "Schedule", "JDC", "1", False)
            Else
                SettingAPP(57) = "0"
                writeINI(AppPath() & ConfPath, "Schedule", "JDC", "0", False)
            End If
        End If
    End Sub

    Private Sub CheckBox35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox35.CheckedChanged
        If LoadCompleteV = 0 Then Exit Sub

        If LinkLabel6.Visible = False Then
            If CheckBox35.CheckState = CheckState.Checked Then
                SettingAPP(30) = "1"
                writeINI(AppPath() & ConfPath, "OneClick", "JHC", "1", False)
            Else
                SettingAPP(30) = "0"
                writeINI(AppPath() & ConfPath, "OneClick", "JHC", "0", False)
            End If
        Else
            If CheckBox35.CheckState = CheckState.Checked Then
                SettingAPP(58) = "1"
                writeINI(AppPath() & ConfPath, "Schedule", "JHC", "1", False)
            Else
                SettingAPP(58) = "0"
                writeINI(AppPath() & ConfPath, "Schedule", "JHC", "0", False)
            End If
        End If
    End Sub

    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        If LoadCompleteV = 0 Then Exit Sub

        If LinkLabel6.Visible = False Then
            ' Besides saving the flag, this enables NumericUpDown1 and Label59 only while the
            ' option is on. Because the guard above exits early during loading, their Enabled
            ' state is not changed here at that time.
            If CheckBox32.CheckState = CheckState.Checked Then
                SettingAPP(31) = "1"
                writeINI(AppPath() & ConfPath, "OneClick", "AutoDel", "1", False)
                NumericUpDown1.Enabled = True
                Label59.Enabled = True
            Else
                SettingAPP(31) = "0"
                writeINI(AppPath() & ConfPath, "OneClick", "AutoDel", "0", False)
                NumericUpDown1.Enabled = False
                Label59.Enabled = False
            End If
        Else
            If CheckBox32.CheckState = CheckState.Checked Then
                SettingAPP(59) = "1"
                writeINI(AppPath() & ConfPath, "Schedule", "AutoDel", "1", False)
                NumericUpDown1.Enabled = True
                Label59.Enabled = True
            Else
                SettingAPP(59) = "0"
                writeINI(AppPath() & ConfPath, "Schedule", "AutoDel", "0", False)
                NumericUpDown1.Enabled = False
                Label59.Enabled = False
            End If
        End If
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' A number is stored only when LoadCompleteV is exactly 1 and CydetraProgLoadComplete is
        ' 7; at any other time the new value is not saved.
        If LoadCompleteV = 1 Then

            If LinkLabel6.Visible = False Then
                If CydetraProgLoadComplete = 7 Then
                    ' The Decimal value is stored as its text form, both in SettingAPP and in the
                    ' INI.
                    SettingAPP(33) = NumericUpDown1.Value.ToString
                    writeINI(AppPath() & ConfPath, "OneClick", "SecToADel", NumericUpDown1.Value.ToString, False)
                End If
            Else
                If CydetraProgLoadComplete = 7 Then
                    SettingAPP(61) = NumericUpDown1.Value.ToString
                    writeINI(AppPath() & ConfPath, "Schedule", "SecToADel", NumericUpDown1.Value.ToString, False)
                End If
            End If
        End If
    End Sub

    Private Sub CheckBox36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        If LoadCompleteV = 0 Then Exit Sub
        If LinkLabel6.Visible = False Then
            If CheckBox36.CheckState = CheckState.Checked Then
                SettingAPP(32) = "1"
                writeINI(AppPath() & ConfPath, "OneClick", "AutoReScan", "1", False)
                NumericUpDown2.Enabled = True
                Label62.Enabled = True
            Else
                SettingAPP(32) = "0"
                writeINI(AppPath() & ConfPath, "OneClick", "AutoReScan", "0", False)
                NumericUpDown2.Enabled = False
                Label62.Enabled = False
            End If
        Else
            If CheckBox36.CheckState = CheckState.Checked Then
                SettingAPP(60) = "1"
                writeINI(AppPath() & ConfPath, "Schedule", "AutoReScan", "1", False)
                NumericUpDown2.Enabled = True
                Label62.Enabled = True
            Else
                SettingAPP(60) = "0"
                writeINI(AppPath() & ConfPath, "Schedule", "AutoReScan", "0", False)
                NumericUpDown2.Enabled = False
                Label62.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as NumericUpDown1_ValueChanged: MaxReScan goes to SettingAPP(34) in OneClick
    ''' mode or SettingAPP(62) in Schedule mode, and only when LoadCompleteV is 1 and
    ''' CydetraProgLoadComplete is 7.
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        If LoadCompleteV = 1 Then

            If LinkLabel6.Visible = False Then
                If CydetraProgLoadComplete = 7 Then
                    SettingAPP(34) = NumericUpDown2.Value.ToString
                    writeINI(AppPath() & ConfPath, "OneClick", "MaxReScan", NumericUpDown2.Value.ToString, False)
                End If
            Else
                If CydetraProgLoadComplete = 7 Then
                    SettingAPP(62) = NumericUpDown2.Value.ToString
                    writeINI(AppPath() & ConfPath, "Schedule", "MaxReScan", NumericUpDown2.Value.ToString, False)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' ItemCheck is raised before the item's Checked property changes, so e.NewValue is used rather
    ''' than the item. Each history entry is keyed by its list position, so the INI key and the
    ''' ScanHistoryCheck slot are both e.Index. The stored CheckState is 0 for unchecked and 1 for
    ''' checked.
    ''' </summary>
    Private Sub ListView8_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles ListView8.ItemCheck
        If LoadCompleteV = 0 Then Exit Sub
        If CydetraProgLoadComplete = 7 Then
            writeINI(AppPath() & ConfPath, "History", e.Index.ToString, e.NewValue, False)
            ScanHistoryCheck(e.Index) = e.NewValue
        End If
    End Sub

    ''' <summary>
    ''' One handler paints both GroupBox7 and GroupBox5. It reaches sender.Controls through late
    ''' binding, because sender is typed Object.
    ''' </summary>
    Private Sub GroupBox7_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox7.Paint, GroupBox5.Paint

        If OStype > 5 Then
            Dim g As System.Drawing.Graphics
            g = e.Graphics
            Dim p As New  _
                Pen(LV_Border_Color, 2)

            ' A 2-pixel rectangle is drawn around each ListView child that has no border of its
            ' own, using its Location and Size. These are in the group box's coordinates, which is
            ' the surface being painted.
            For Each item As Control In sender.Controls
                If TypeOf item Is ListView Then

                    If CType(item, ListView).BorderStyle = BorderStyle.None Then g.DrawRectangle(p, _
                        New Rectangle(item.Location, item.Size))
                End If
            Next
            p.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' Select all. Each Checked change raises TreeView1_AfterCheck1, which saves the new state when
    ''' both load flags are set.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        For Each OneNode As TreeNode In TreeView1.Nodes
            Dim ArrData As String()
            If Not OneNode.Tag = Nothing Then OneNode.Checked = True
            For Each parentNode As TreeNode In OneNode.Nodes
                ArrData = Split(parentNode.Tag, "|")
                ' A second-level node is checked only if the numeric value of its Tag's first "|"
                ' field is below 1000. For example, Tag "250|3" gets checked and "1200|5" does
                ' not. Val returns 0 for a non-numeric field, so such a field also passes.
                If Not ArrData(0) = Nothing Then If Val(ArrData(0)) < 1000 Then parentNode.Checked = True
                For Each scnnode As TreeNode In parentNode.Nodes
                    Select Case scnnode.Name
                        ' A grandchild named "FromDB1" is always checked here.
                        Case "FromDB1"
                            scnnode.Checked = True
                        Case "FromDB0"
                            If Not scnnode.Checked Then scnnode.Checked = False
                    End Select
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Clear all. Every node that has a Tag is unchecked at all three levels, and each change goes
    ''' through TreeView1_AfterCheck1 to be saved.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        For Each OneNode As TreeNode In TreeView1.Nodes
            If Not OneNode.Tag = Nothing Then OneNode.Checked = False
            For Each parentNode As TreeNode In OneNode.Nodes
                If Not parentNode.Tag = Nothing Then parentNode.Checked = False
                For Each scnnode As TreeNode In parentNode.Nodes
                    If Not scnnode.Tag = Nothing Then scnnode.Checked = False
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Restore defaults. A top node is checked when its Tag's first field is "0" or "1" and
    ''' unchecked otherwise. For example, Tag "1" is checked and Tag "3" is unchecked.
    ''' </summary>
    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        For Each OneNode As TreeNode In TreeView1.Nodes
            Dim ArrData As String()
            ArrData = Split(OneNode.Tag, "|")
            Select Case ArrData(0)
                Case "0", "1"
                    If Not OneNode.Tag = Nothing Then OneNode.Checked = True
                Case Else
                    If Not OneNode.Tag = Nothing Then OneNode.Checked = False
            End Select

            For Each parentNode As TreeNode In OneNode.Nodes

                ' At the lower levels only the name decides: "FromDB1" nodes are checked,
                ' "FromDB0" nodes are unchecked, and nodes with any other name keep their current
                ' state.
                Select Case parentNode.Name
                    Case "FromDB1"
                        parentNode.Checked = True
                    Case "FromDB0"
                        parentNode.Checked = False
                End Select
                For Each scnnode As TreeNode In parentNode.Nodes
                    Select Case scnnode.Name
                        Case "FromDB1"
                            scnnode.Checked = True
                        Case "FromDB0"
                            scnnode.Checked = False
                    End Select
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Saves a single node's check change only after loading, that is, when CydetraProgLoadComplete
    ''' is 7 and LoadCompleteV is 1. Nodes whose Name contains "FromDB" are application-database
    ''' entries. Other nodes whose Tag contains "|" are disk cleaner entries.
    ''' </summary>
    Private Sub TreeView1_AfterCheck1(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterCheck
        If CydetraProgLoadComplete = 7 AndAlso LoadCompleteV = 1 Then

            ' InStr returns a position, and any nonzero position converts to True.
            If InStr(e.Node.Name, "FromDB") Then
                Dim TmpSearch As String = ""
                Dim TmpSearch2 As String = ""
                ' Each theAPP entry gets SelForFind set to "1" or "0" to match the node. Entries
                ' without child data match on App_id alone. Entries with child data match on
                ' App_id + iDataID.
                For Each mydbiter As AppSearchDB.AppDB In theAPP
                    With mydbiter
                        If .iShowChildData.ToLower = "true" Then

                            ' After the first child-data match, TmpSearch and TmpSearch2 hold its
                            ' iDataName and iDataID. A later entry with the same iDataName is
                            ' compared as its App_id + that first iDataID, so it is set too when
                            ' it shares the App_id. The first such entry with a different key ends
                            ' the whole loop through Exit For.
                            If TmpSearch = .iDataName Then
                                If (.App_id + TmpSearch2) = e.Node.Tag Then
                                    .SelForFind = Convert.ToInt32(e.Node.Checked).ToString
                                    TmpSearch = .iDataName
                                Else
                                    Exit For
                                End If
                            Else
                                If (.App_id + .iDataID) = e.Node.Tag Then
                                    .SelForFind = Convert.ToInt32(e.Node.Checked).ToString
                                    TmpSearch = .iDataName
                                    TmpSearch2 = .iDataID
                                End If
                            End If
                        Else
                            If .App_id = e.Node.Tag Then
                                .SelForFind = Convert.ToInt32(e.Node.Checked).ToString
                            End If
                        End If
                    End With
                Next
                ' The DBapp key is the node's Tag and the value is 0 or 1. It is written whether
                ' or not any theAPP entry matched.
                writeINI(AppPath() & ConfPath, "DBapp", e.Node.Tag, Convert.ToInt32(e.Node.Checked), False)

            ElseIf InStr(e.Node.Tag, "|") Then
                ' Tag is "key|index". The index picks the ScanDiskList entry and the key names the
                ' INI value. Both replacements are needed because the current state is not known,
                ' and every "|0|" and "|1|" in the entry is rewritten. For example, unchecking
                ' turns "x|1|y" into "x|0|y". A top node's Tag ("0", "1", "3", "4") saves nothing.
                Dim ArrData As String() = Split(e.Node.Tag, "|")
                ScanDiskList(Val(ArrData(1))) = Replace(ScanDiskList(Val(ArrData(1))), "|0|", "|" & Convert.ToInt32(e.Node.Checked).ToString & "|")
                ScanDiskList(Val(ArrData(1))) = Replace(ScanDiskList(Val(ArrData(1))), "|1|", "|" & Convert.ToInt32(e.Node.Checked).ToString & "|")
                writeINI(AppPath() & ConfPath, "DiskCleaner", ArrData(0), Convert.ToInt32(e.Node.Checked), False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The first eight items (indices 0 to 7) are built-in file types, keyed as index + 10000 and
    ''' mirrored in ScanFileTypeCheck. For example, item 3 is saved under key "10003". Later items
    ''' are user types keyed by their text. This handler checks only CydetraProgLoadComplete, not
    ''' LoadCompleteV.
    ''' </summary>
    Private Sub ListView10_ItemCheck1(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles ListView10.ItemCheck
        If CydetraProgLoadComplete = 7 Then
            If e.Index <= 7 Then
                writeINI(AppPath() & ConfPath, "DiskCleaner", (e.Index + 10000).ToString, e.NewValue, False)
                ScanFileTypeCheck(e.Index) = e.NewValue
            Else
                ' The "=" shown in the list is turned back into ":" so the key matches the form
                ' that GetUserFileType read from the INI.
                writeINI(AppPath() & ConfPath, "DCUserFileType", Replace(ListView10.Items(e.Index).Text, "=", ":"), e.NewValue, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Top nodes tagged "1", "3" or "4" can't be collapsed. Any other Tag, such as "0", collapses
    ''' normally.
    ''' </summary>
    Private Sub TreeView1_BeforeCollapse(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeView1.BeforeCollapse
        Select Case e.Node.Tag
            Case Is = "1"
                e.Cancel = True
            Case Is = "3"
                e.Cancel = True
            Case Is = "4"
                e.Cancel = True
        End Select
    End Sub

    ''' <summary>
    ''' Checks every history item, and ListView8_ItemCheck saves each change.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim TmpID As Integer
        For TmpID = 0 To ListView8.Items.Count - 1
            ListView8.Items(TmpID).Checked = True
        Next
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Dim TmpID As Integer
        For TmpID = 0 To ListView8.Items.Count - 1

            ListView8.Items(TmpID).Checked = False

        Next
    End Sub

    ''' <summary>
    ''' Checks every history item except the one at index 2, which is unchecked.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim TmpID As Integer
        For TmpID = 0 To ListView8.Items.Count - 1
            If TmpID = 2 Then
                ListView8.Items(TmpID).Checked = False
            Else
                ListView8.Items(TmpID).Checked = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' The reparenting and SetWinStyle(1, True) run only on the first tab change, because
    ''' OneReparentLV is set to 1 right away. ListView10 is detached from its container and attached
    ''' again to the same one. ResizeFrm runs on every tab change.
    ''' </summary>
    Private Sub VTabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VTabControl1.SelectedIndexChanged
        If OneReparentLV = 0 Then
            OneReparentLV = 1
            Dim TmpParent As Object = Nothing
            TmpParent = ListView10.Parent
            ListView10.Parent = Nothing
            ListView10.Parent = TmpParent
            SetWinStyle(1, True)
        End If
        ResizeFrm()
    End Sub

    Private Sub LinkLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel3.Click
        ' Shows GroupBox1 and hides the other pages. Button1 is visible only when ComboBox4's
        ' index is 4.
        GetSetting(9)
        If ComboBox4.SelectedIndex = 4 Then
            Button1.Visible = True
        Else
            Button1.Visible = False
        End If

        GroupBox1.Visible = True
        GroupBox11.Visible = False

        GroupBox5.Visible = False
        GroupBox6.Visible = False
        GroupBox7.Visible = False
        GroupBox8.Visible = False
        GroupBox9.Visible = False
        GroupBox2.Visible = False
        GroupBox10.Visible = False

        SetLeftBTN("LinkLabel3")
        ' The layout steps are chained, so their order matters: TrackBar7 is placed right after
        ' Label4, and Label7 then uses TrackBar7's new Left. ComboBox5 sits 5 pixels after Label9.
        TrackBar7.Left = Label4.Left + Label4.Width
        Label7.Left = TrackBar7.Left + TrackBar7.Width
        ComboBox5.Left = Label9.Left + Label9.Width + 5
    End Sub

    Private Sub AddToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToolStripMenuItem.Click
        ' Form18 is shown modally with GroupBox6's parent as its owner, and the call blocks until
        ' it closes. Disposing the default instance means the next use of Form18 gets a new
        ' instance.
        Form18.ShowDialog(GroupBox6.Parent)
        Form18.Dispose()
    End Sub
    ''' <summary>
    ''' Loads the user file types from the DCUserFileType section into ListView10, skipping blank
    ''' keys and indenting each item one level. Other handlers treat indices above 7 as user types,
    ''' so these items are expected to follow the eight built-in entries. On Error Resume Next makes
    ''' a failing statement skip to the next one instead of raising an error.
    ''' </summary>
    Public Sub GetUserFileType()
        On Error Resume Next
        Dim iCnt As Integer
        Dim tmpusfType() As String = sGetINIAllKeyInSection(AppPath() & ConfPath, "DCUserFileType")
        For iCnt = 0 To UBound(tmpusfType)
            ' The key is trimmed in place so that the same text is used for the later sGetINI
            ' lookup.
            tmpusfType(iCnt) = Trim(tmpusfType(iCnt))

            If Trim(tmpusfType(iCnt)) = "" Then
            Else
                ' Stored keys use ":" and the list shows "=". ListView10_ItemCheck1 and
                ' DeleteToolStripMenuItem_Click convert the text back.
                Me.ListView10.Items.Add(Replace(Trim(tmpusfType(iCnt)), ":", "="))
                Me.ListView10.Items(Me.ListView10.Items.Count - 1).IndentCount = 1
                ' A missing value reads as "0", so the item stays unchecked. Setting Checked
                ' raises ListView10_ItemCheck, which writes the value back when
                ' CydetraProgLoadComplete is 7.
                If sGetINI(AppPath() & ConfPath, "DCUserFileType", tmpusfType(iCnt), "0") = "1" Then Me.ListView10.Items(Me.ListView10.Items.Count - 1).Checked = True

            End If
        Next
    End Sub
    ''' <summary>
    ''' Acts only when exactly one item is selected and it is a user type (index above 7). The INI
    ''' key is rebuilt with ":" and written with an empty value and a final True argument, and then
    ''' the item is removed. Removal shifts later indices down, but user items are keyed by text, so
    ''' their INI entries are unaffected.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        If ListView10.SelectedItems.Count = 1 Then
            If ListView10.SelectedItems.Item(0).Index > 7 Then
                writeINI(AppPath() & ConfPath, "DCUserFileType", Replace(ListView10.Items(ListView10.SelectedItems.Item(0).Index).Text, "=", ":"), "", True)
                ListView10.Items(ListView10.SelectedItems.Item(0).Index).Remove()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the Delete menu item only for a single selected user type. With no selection, or with
    ''' several items selected, its visibility is left as it was.
    ''' </summary>
    Private Sub ListView10_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView10.MouseClick
        If ListView10.SelectedItems.Count = 1 Then
            If ListView10.SelectedIndices(0) > 7 Then
                DeleteToolStripMenuItem.Visible = True
            Else
                DeleteToolStripMenuItem.Visible = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Any exception from showing or disposing Form17 is caught and ignored.
    ''' </summary>
    Private Sub LinkLabel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel4.Click
        Try
            Form17.ShowDialog(Me.GroupBox2.Parent)
            Form17.Dispose()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Saves the chosen header style to SettingAPP(50) and UI/ImageH. On Error Resume Next lets a
    ''' failing step, such as a TrackBar value out of range, be skipped while the rest still runs.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        On Error Resume Next

        If LoadCompleteV = 0 Then Exit Sub

        SettingAPP(50) = ComboBox1.SelectedIndex.ToString
        Call writeINI(AppPath() & ConfPath, "UI", "ImageH", ComboBox1.SelectedIndex.ToString, False)

        ' Leaving index 4 first saves the three trackbar values as HH, HS and HL and in
        ' SettingAPP(75) to (77). For example, switching from 4 to 2 stores the custom sliders
        ' before they are reset below. PrevSelItem must be updated after this check.
        If PrevSelItem = 4 Then
            SettingAPP(75) = TrackBar1.Value
            SettingAPP(76) = TrackBar2.Value
            SettingAPP(77) = TrackBar3.Value

            Call writeINI(AppPath() & ConfPath, "UI", "HH", TrackBar1.Value.ToString, False)
            Call writeINI(AppPath() & ConfPath, "UI", "HS", TrackBar2.Value.ToString, False)
            Call writeINI(AppPath() & ConfPath, "UI", "HL", TrackBar3.Value.ToString, False)
        End If
        PrevSelItem = ComboBox1.SelectedIndex

        ' When IsSlideCng is 1 the method stops here, so the headers and sliders are not
        ' reapplied.
        If IsSlideCng = 1 Then Exit Sub

        Call Form1.SetHeaders(ComboBox1.SelectedIndex.ToString)

        ' The sliders are reloaded from SettingAPP(68), (69) and (70) after Form1.SetHeaders has
        ' run. Label5 then shows text such as "H: 10;  S: 20;  L: 30;".
        TrackBar1.Value = Val(SettingAPP(68))
        TrackBar2.Value = Val(SettingAPP(69))
        TrackBar3.Value = Val(SettingAPP(70))
        Label5.Text = "H: " + TrackBar1.Value.ToString + ";  S: " + TrackBar2.Value.ToString + ";  L: " _
         + TrackBar3.Value.ToString + ";"
    End Sub


End Class
