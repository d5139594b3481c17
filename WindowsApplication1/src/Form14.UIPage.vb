' Settings-page event handlers that turn each change to a checkbox, combo box, track bar or button
' into updates of the shared SettingAPP array, some global flags and keys in the INI file at
' AppPath() & ConfPath, and then ask Form1 to redraw or reposition its controls. Most handlers
' return early while LoadCompleteV is 0, so values set in code while the page is being filled are
' not written back. CheckBox4 and ComboBox3 serve two modes chosen by LinkLabel6.Visible: schedule
' settings or one-click settings. The header colour track bars change only memory and the live
' header; SaveSet writes them to the INI and runs when the form closes. Closing or disposing the
' form resets SettingAPP(100) to "0".
Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar7 As System.Windows.Forms.TrackBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents PBar1 As PBar
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' The LoadCompleteV guard keeps the initial, code-driven check state from being written
        ' back to the INI; the other handlers repeat this pattern.
        If LoadCompleteV = 0 Then Exit Sub
        If CheckBox3.CheckState = CheckState.Checked Then
            ' The checked state is kept in three places at once: SettingAPP(55), the IgnLogFPATH
            ' flag and the ScanRegSetting/IgnoredLogPathDS key.
            SettingAPP(55) = "1" : IgnLogFPATH = 1 : writeINI(AppPath() & ConfPath, "ScanRegSetting", "IgnoredLogPathDS", "1", False)
        Else
            SettingAPP(55) = "0" : IgnLogFPATH = 0 : writeINI(AppPath() & ConfPath, "ScanRegSetting", "IgnoredLogPathDS", "0", False)
        End If
    End Sub

    Private Sub LinkLabel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel5.Click
        ShowOneClickMenu(1)
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' This handler tests LoadCompleteV = 1 explicitly, so any value other than 1 skips the
        ' write, not only 0.
        If LoadCompleteV = 1 Then
            ' Writes happen only when CydetraProgLoadComplete is exactly 7 as well as this page
            ' being loaded.
            If CydetraProgLoadComplete = 7 Then
                ' A visible LinkLabel6 means schedule mode, where the index goes to
                ' Schedule/ScanMode and SettingAPP(63). Otherwise only OneClick/SearchType is
                ' written, and no SettingAPP slot is updated.
                If LinkLabel6.Visible Then
                    SettingAPP(63) = ComboBox3.SelectedIndex.ToString : writeINI(AppPath() & ConfPath, "Schedule", "ScanMode", ComboBox3.SelectedIndex.ToString, False)
                Else
                    writeINI(AppPath() & ConfPath, "OneClick", "SearchType", ComboBox3.SelectedIndex.ToString, False)
                End If
            End If
        End If
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        ' On Error Resume Next makes a failed start of Schedule.exe in the application folder pass
        ' silently.
        On Error Resume Next
        System.Diagnostics.Process.Start(AppPath() & "Schedule.exe")
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If LoadCompleteV = 0 Then Exit Sub
        ' This uses the same mode switch as ComboBox3. Schedule mode saves ShowWindow into
        ' SettingAPP(64). One-click mode saves StartPerform into SettingAPP(67) and enables
        ' ComboBox3 only while this box is checked.
        If LinkLabel6.Visible Then
            If CheckBox4.CheckState = CheckState.Checked Then
                SettingAPP(64) = "1" : writeINI(AppPath() & ConfPath, "Schedule", "ShowWindow", "1", False)
            Else
                SettingAPP(64) = "0" : writeINI(AppPath() & ConfPath, "Schedule", "ShowWindow", "0", False)
            End If
        Else
            If CheckBox4.CheckState = CheckState.Checked Then
                SettingAPP(67) = "1" : writeINI(AppPath() & ConfPath, "OneClick", "StartPerform", "1", False) : ComboBox3.Enabled = True
            Else
                SettingAPP(67) = "0" : writeINI(AppPath() & ConfPath, "OneClick", "StartPerform", "0", False) : ComboBox3.Enabled = False
            End If
        End If
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If LoadCompleteV = 0 Then Exit Sub
        If CheckBox5.CheckState = CheckState.Checked Then
            ' The checked state is mirrored in SettingAPP(65), the IgnWFullPath flag and the
            ' ScanRegSetting/IgnoredWFullPath key.
            SettingAPP(65) = "1" : IgnWFullPath = 1 : writeINI(AppPath() & ConfPath, "ScanRegSetting", "IgnoredWFullPath", "1", False)
        Else
            SettingAPP(65) = "0" : IgnWFullPath = 0 : writeINI(AppPath() & ConfPath, "ScanRegSetting", "IgnoredWFullPath", "0", False)
        End If
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If LoadCompleteV = 0 Then Exit Sub
        If CheckBox6.CheckState = CheckState.Checked Then
            ' Checking calls Form1.SetDefColumNoAuto, and unchecking calls Form1.ResizedForm, so
            ' Form1's layout changes at once without a restart.
            SettingAPP(66) = "1" : writeINI(AppPath() & ConfPath, "UI", "DisableAStretchCol", "1", False) : Form1.SetDefColumNoAuto()
        Else
            SettingAPP(66) = "0" : writeINI(AppPath() & ConfPath, "UI", "DisableAStretchCol", "0", False) : Form1.ResizedForm()
        End If
    End Sub

    Private Sub Form14_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ResizeFrm()
    End Sub


    ''' <summary>
    ''' Keeps the first column of ListView8 and ListView10 20 pixels narrower than the list. For
    ''' example, a 300-pixel list gets a 280-pixel column.
    ''' </summary>
    Public Sub ResizeFrm()
        ListView8.Columns(0).Width = ListView8.Width - 20
        ListView10.Columns(0).Width = ListView10.Width - 20
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        If LoadCompleteV = 0 Then Exit Sub
        ' The label shows all three values, for example "H: 10;  S: 0;  L: 5;".
        Label5.Text = "H: " & TrackBar1.Value.ToString & ";  S: " & TrackBar2.Value.ToString & ";  L: " & TrackBar3.Value.ToString & ";"
        ' IsSlideCng is 1 only while ComboBox1.SelectedIndex is set below, and it is back to 0
        ' before SetHeaderColor runs.
        SettingAPP(68) = TrackBar1.Value.ToString : IsSlideCng = 1
        ' With all three bars at 0, index 0 is selected. Any non-zero bar selects index 4, the
        ' index for which SaveSet writes the track bar values to the INI.
        If TrackBar1.Value = 0 And TrackBar2.Value = 0 And TrackBar3.Value = 0 Then
            ComboBox1.SelectedIndex = 0
        Else
            ComboBox1.SelectedIndex = 4
        End If
        IsSlideCng = 0 : SetHeaderColor()
    End Sub

    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        If LoadCompleteV = 0 Then Exit Sub
        Label5.Text = "H: " & TrackBar1.Value.ToString & ";  S: " & TrackBar2.Value.ToString & ";  L: " & TrackBar3.Value.ToString & ";"
        ' This matches TrackBar1_Scroll except that the value is stored in SettingAPP(69).
        SettingAPP(69) = TrackBar2.Value.ToString : IsSlideCng = 1
        If TrackBar1.Value = 0 And TrackBar2.Value = 0 And TrackBar3.Value = 0 Then
            ComboBox1.SelectedIndex = 0
        Else
            ComboBox1.SelectedIndex = 4
        End If
        IsSlideCng = 0 : SetHeaderColor()
    End Sub

    Private Sub TrackBar3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.Scroll
        If LoadCompleteV = 0 Then Exit Sub
        Label5.Text = "H: " & TrackBar1.Value.ToString & ";  S: " & TrackBar2.Value.ToString & ";  L: " & TrackBar3.Value.ToString & ";"
        ' This matches TrackBar1_Scroll except that the value is stored in SettingAPP(70).
        SettingAPP(70) = TrackBar3.Value.ToString : IsSlideCng = 1
        If TrackBar1.Value = 0 And TrackBar2.Value = 0 And TrackBar3.Value = 0 Then
            ComboBox1.SelectedIndex = 0
        Else
            ComboBox1.SelectedIndex = 4
        End If
        IsSlideCng = 0 : SetHeaderColor()
    End Sub
    Public Sub SaveSet()
        If LoadCompleteV = 0 Then Exit Sub
        ' Nothing is written unless PageSetIsLoad(7) is 1, so closing before this page was loaded
        ' leaves the INI untouched.
        If PageSetIsLoad(7) = 1 Then
            If ComboBox1.SelectedIndex = 4 Then
                SettingAPP(68) = TrackBar1.Value.ToString : writeINI(AppPath() & ConfPath, "UI", "HH", TrackBar1.Value.ToString, False)
                SettingAPP(69) = TrackBar2.Value.ToString : writeINI(AppPath() & ConfPath, "UI", "HS", TrackBar2.Value.ToString, False)
                SettingAPP(70) = TrackBar3.Value.ToString : writeINI(AppPath() & ConfPath, "UI", "HL", TrackBar3.Value.ToString, False)
                ' With index 4, the values are also copied into SettingAPP(75) to (77), so those
                ' slots match HH, HS and HL.
                SettingAPP(75) = TrackBar1.Value.ToString : SettingAPP(76) = TrackBar2.Value.ToString : SettingAPP(77) = TrackBar3.Value.ToString
            End If

            ' The TrackBar7 value is saved as UI/IX whatever ComboBox1 shows.
            SettingAPP(74) = TrackBar7.Value.ToString : writeINI(AppPath() & ConfPath, "UI", "IX", TrackBar7.Value.ToString, False)
        End If
    End Sub

    Private Sub Form14_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' SaveSet runs before SettingAPP(100) is reset.
        SaveSet() : SettingAPP(100) = "0"
    End Sub

    Private Sub TrackBar7_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar7.Scroll
        If LoadCompleteV = 0 Then Exit Sub
        ' The new value is shown as, for example, "12 px" and applied at once by SetPosIX, while
        ' the INI write waits for SaveSet.
        SettingAPP(74) = TrackBar7.Value.ToString : Label7.Text = TrackBar7.Value.ToString & " px" : SetPosIX()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An error in any statement, such as SettingAPP(83) not holding an integer for CInt, is
        ' skipped, and the following statements still run.
        On Error Resume Next
        ' The colour is stored as its signed ARGB integer in text form and read back with
        ' Color.FromArgb. The dialog result is not checked, so after Cancel the colour loaded from
        ' SettingAPP(83) is written back unchanged.
        GroupBox1.Focus() : ColorDialog1.Color = Color.FromArgb(CInt(SettingAPP(83))) : ColorDialog1.ShowDialog()
        SettingAPP(83) = CStr(ColorDialog1.Color.ToArgb) : writeINI(AppPath() & ConfPath, "UI", "PBc", SettingAPP(83), False)
        ' Form1.SetPB applies the chosen style, and PBar1 copies ProgressBar2's fore colour so the
        ' preview matches the main window.
        Form1.SetPB(ComboBox4.SelectedIndex.ToString) : PBar1.ForeColor = Form1.ProgressBar2.ForeColor
        Console.WriteLine(SettingAPP(83))
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        On Error Resume Next
        If LoadCompleteV = 1 Then
            SettingAPP(82) = ComboBox4.SelectedIndex.ToString : writeINI(AppPath() & ConfPath, "UI", "PB", ComboBox4.SelectedIndex.ToString, False)
            ' The colour button appears only for style index 4, the only case where the PBc colour
            ' is picked by hand here.
            If ComboBox4.SelectedIndex = 4 Then
                Button1.Visible = True
            Else
                Button1.Visible = False
            End If
            Form1.SetPB(ComboBox4.SelectedIndex.ToString)
        End If
        ' This line sits outside the LoadCompleteV check, so the preview also takes Form1's colour
        ' during the initial fill.
        PBar1.ForeColor = Form1.ProgressBar2.ForeColor
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        On Error Resume Next
        If LoadCompleteV = 0 Then Exit Sub
        ' The icon size index is saved as UI/Isize, and then Form1.SetIcons(0) is called.
        SettingAPP(71) = ComboBox5.SelectedIndex.ToString : writeINI(AppPath() & ConfPath, "UI", "Isize", ComboBox5.SelectedIndex.ToString, False)
        Form1.SetIcons(0)
    End Sub

    Private Sub Form14_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' The reset also runs here, so SettingAPP(100) returns to "0" even if the form is disposed
        ' without passing through FormClosing.
        SettingAPP(100) = "0"
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If LoadCompleteV = 0 Then Exit Sub
        If CheckBox1.CheckState = CheckState.Checked Then
            SettingAPP(46) = "1"
        Else
            SettingAPP(46) = "0"
        End If
        ' The INI value is read from SettingAPP(46) after it is updated, so the memory and the
        ' file stay equal.
        writeINI(AppPath() & ConfPath, "UI", "SaveWinS", SettingAPP(46), False)
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If LoadCompleteV = 0 Then Exit Sub
        If CheckBox2.CheckState = CheckState.Checked Then
            ' Showing the title makes PictureBox1 visible and moves TabControl1 down by 35 pixels,
            ' shrinking it by 35. The other branch undoes exactly the same 35 pixels, so both
            ' branches must change together or the tab control drifts on each toggle.
            Form1.PictureBox1.Visible = True : Form1.TabControl1.Top += 35 : Form1.TabControl1.Height -= 35
            Form1.MenuStrip1.Visible = False
            SettingAPP(47) = "1"
        Else
            Form1.MenuStrip1.Visible = True
            Form1.PictureBox1.Visible = False : Form1.TabControl1.Top -= 35 : Form1.TabControl1.Height += 35
            SettingAPP(47) = "0"
        End If
        ' SetSettingPos runs only while GroupBox4 is currently placed on Form1.
        If GroupBox4.Parent Is My.Forms.m_Form1 Then Form1.SetSettingPos()
        Form1.SetBtnPos() : Form1.SetCTRL(Form1.TabControl1.SelectedIndex)
        writeINI(AppPath() & ConfPath, "UI", "ShowTitle", SettingAPP(47), False)
        Form1.ResizedForm()
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If LoadCompleteV = 0 Then Exit Sub
        If CheckBox7.CheckState = CheckState.Checked Then
            Form1.LinkLabel5.Visible = True : SettingAPP(45) = "1"
        Else
            ' The link is hidden only when BackupTyped lies strictly between these two bounds.
            ' Outside that range it stays visible, although "0" is still saved.
            If BackupTyped > 96.847 And BackupTyped < 96.8507 Then Form1.LinkLabel5.Visible = False
            SettingAPP(45) = "0"
        End If
        writeINI(AppPath() & ConfPath, "UI", "ShowUname", SettingAPP(45), False)
    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If LoadCompleteV = 0 Then Exit Sub
        If CheckBox8.CheckState = CheckState.Checked Then
            SettingAPP(49) = "1"
        Else
            SettingAPP(49) = "0"
        End If
        ' Form1 lays out its controls again for the current tab after SettingAPP(49) has changed,
        ' and SetBtnPos follows the INI write.
        Form1.SetCTRL(Form1.TabControl1.SelectedIndex)
        writeINI(AppPath() & ConfPath, "UI", "ShowBtnTop", SettingAPP(49), False)
        Form1.SetBtnPos()
    End Sub
End Class
