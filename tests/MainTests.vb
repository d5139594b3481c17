Imports System.Reflection
Imports Main = WindowsApplication1

''' <summary>
''' The main program: Form1 as it starts, and Form14 as Form1's Settings entries open
''' it (modal), each check running while the dialog is up.
''' </summary>
Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' Config sits under the runner's startup folder. Start writes it there before Form1 opens, and
    ''' Saved reads it back from the same place.
    ''' </summary>
    Private ReadOnly Here As String = Application.StartupPath
    Private ReadOnly Config As String = Path.Combine(Here, "Data", "Config.set")
    Private ReadOnly Forms As Object = Main.My.MyProject.Forms
    ''' <summary>
    ''' The Form1 from the last Start; the checks reach its menus and controls through it.
    ''' </summary>
    Private Window As Main.Form1

    Public Sub New()
        ' xUnit builds a new instance for each test, so every test starts with no config file.
        File.Delete(Config)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing the My.Forms default instance makes the next Start create a fresh Form1 rather
        ' than reuse the one this test showed.
        Main.My.MyProject.Forms.Form1 = Nothing
    End Sub

    Private Function Start(ByVal ConfigText As String) As Main.Form1
        ' The file is written before the next line first reads the default instance, which creates
        ' Form1, so the window loads from this text.
        File.WriteAllText(Config, ConfigText)
        Window = Main.My.MyProject.Forms.Form1
        Window.Show()
        ' DoEvents processes the messages queued by Show, so handlers that run once the window
        ' appears have finished before the checks read it.
        Application.DoEvents()
        Return Window
    End Function

    Private Function Saved(ByVal Section As String, ByVal Key As String) As String
        ' Reads one key back from the file on disk. "(none)" is the default for a missing key,
        ' which lets a test assert that a key was never written.
        Return Main.IniWork.sGetINI(Config, Section, Key, "(none)")
    End Function

    ''' <summary>Opens a modal window by Open, runs Check on it while it is up, then closes it.</summary>
    Private Shared Sub WhileOpen(Of T As Form)(ByVal Open As Action, ByVal Shown As Func(Of T), ByVal Check As Action(Of T))
        ' An assertion that fails inside the Tick handler is caught and stored here, so the dialog
        ' still closes and the failure is raised once Open returns.
        Dim Failure As Exception = Nothing
        ' A Windows Forms timer ticks through the message loop, so it fires inside the modal loop
        ' that Open starts; 100 ms gives the dialog time to appear first.
        Dim Later As New Timer With {.Interval = 100}
        AddHandler Later.Tick, Sub()
                                   ' Stopping first matters when Check opens a nested modal dialog
                                   ' through another WhileOpen: that inner loop would otherwise
                                   ' tick this timer again and run Check a second time.
                                   Later.Stop()
                                   Try
                                       Check(Shown())
                                   Catch ex As Exception
                                       Failure = ex
                                   End Try
                                   ' Closing the dialog ends its modal loop so Open returns; this
                                   ' runs after a failure too, so a failed check never leaves the
                                   ' test blocked.
                                   Shown().Close()
                               End Sub
        ' The timer has to start before Open, because Open blocks until the dialog closes.
        Later.Start()
        Open()
        ' The original exception is kept as InnerException while the failure is raised on the
        ' test's own stack.
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    Private Sub Settings(ByVal Entry As ToolStripMenuItem, ByVal Check As Action(Of Main.Form14))
        ' The check reads Form14 through My.Forms, so it sees the dialog only when the menu entry
        ' shows that default instance.
        WhileOpen(Sub() Entry.PerformClick(), Function() Main.My.MyProject.Forms.Form14, Check)
    End Sub

    ''' <summary>A click as the user makes it: the control's own Click (and LinkClicked) event.</summary>
    Private Shared Sub Click(ByVal Target As Control)
        ' OnClick is protected, so reflection calls it on the Control base. This raises Click as a
        ' mouse click would, for controls that have no PerformClick.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
        Dim Link As LinkLabel = TryCast(Target, LinkLabel)
        If Link IsNot Nothing Then
            ' OnClick alone does not raise LinkClicked, so it is raised separately here, for the
            ' label's first link.
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Link, {New LinkLabelLinkClickedEventArgs(Link.Links(0))})
        End If
    End Sub

    Private Shared Sub Scroll(ByVal Bar As TrackBar, ByVal Value As Integer)
        ' Setting Value raises ValueChanged but not Scroll, so OnScroll is called afterwards;
        ' handlers wired to Scroll then see the new value, as when the user drags.
        Bar.Value = Value
        GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Bar, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartLoadsSettingsAndLanguageAndOpensSettingsOnEitherPage()
        ' The language file maps numbered keys in each section to captions. This one gives the
        ' main menu its own texts, so translated captions can be told apart from the built-in
        ' ones.
        File.WriteAllText(Path.Combine(Here, "Data", "Language", "Test2.lng"), "[Main]" & vbLf & "230=Einstellungen" & vbLf & "100=Allgemein" & vbLf & "[Schedule]" & vbLf & "0=Haeufigkeit:" & vbLf)
        ' The config picks that language by file name and sets IX under [UI]; the check that
        ' follows expects IX's value in SettingAPP(74).
        Start("[Language]" & vbLf & "Name=Test2" & vbLf & "[UI]" & vbLf & "IX=5" & vbLf)
        Assert.Equal(7, Main.GlobalVar.CydetraProgLoadComplete)
        Assert.Equal("5", Main.GlobalVar.SettingAPP(74))
        Assert.Equal("Einstellungen", Window.SettingsToolStripMenuItem.Text)
        ' The Settings entry opens the general page: GroupBox2 shows with its translated caption
        ' while the One Click page stays hidden.
        Settings(Window.SettingsToolStripMenuItem,
                 Sub(Form14)
                     Assert.Equal("Einstellungen", Form14.Text)
                     Assert.True(Form14.GroupBox2.Visible)
                     Assert.Equal("Allgemein", Form14.GroupBox2.Text)
                     Assert.False(Form14.GroupBox11.Visible)
                 End Sub)
        ' The One Click entry opens the same dialog but shows only GroupBox11. LinkLabel6 stays
        ' hidden here, unlike in the schedule mode reached through LinkLabel5.
        Settings(Window.OneClickToolStripMenuItem,
                 Sub(Form14)
                     Assert.True(Form14.GroupBox11.Visible)
                     Assert.False(Form14.GroupBox2.Visible Or Form14.LinkLabel6.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub EachMenuLinkShowsItsPageWithItsSavedValues()
        ' The seeded values show on single pages: CreateBackup1=0 unchecks CheckBox30, IX=7 sets
        ' TrackBar7, and JDC=0 under [Schedule] unchecks CheckBox34 in schedule mode.
        Start("[Manual]" & vbLf & "CreateBackup1=0" & vbLf & "[UI]" & vbLf & "IX=7" & vbLf & "[Schedule]" & vbLf & "JDC=0" & vbLf)
        Settings(Window.SettingsToolStripMenuItem,
            Sub(Form14)
                ' LinkLabel40 and LinkLabel5 both lead to GroupBox11, the one page shared by One
                ' Click and Schedule.
                Dim Pages As New Dictionary(Of LinkLabel, GroupBox) From {
                    {Form14.LinkLabel20, Form14.GroupBox5}, {Form14.LinkLabel22, Form14.GroupBox6}, {Form14.LinkLabel24, Form14.GroupBox7},
                    {Form14.LinkLabel25, Form14.GroupBox8}, {Form14.LinkLabel26, Form14.GroupBox9}, {Form14.LinkLabel27, Form14.GroupBox10},
                    {Form14.LinkLabel40, Form14.GroupBox11}, {Form14.LinkLabel3, Form14.GroupBox1}, {Form14.LinkLabel5, Form14.GroupBox11},
                    {Form14.LinkLabel19, Form14.GroupBox2}}
                For Each Page In Pages
                    Click(Page.Key)
                    Assert.True(Page.Value.Visible, Page.Key.Name)
                    ' Exactly one page may be visible after each click. Distinct counts GroupBox11
                    ' once, although two links map to it.
                    Assert.Equal(1, Pages.Values.Distinct.Count(Function(Box) Box.Visible))
                    Assert.NotEqual(Color.White, Page.Key.BackColor)
                    ' The active link is the only one in the GroupBox4 menu whose BackColor is not
                    ' white, so every other link must have been reset.
                    Assert.Equal(1, Form14.GroupBox4.Controls.OfType(Of LinkLabel).Count(Function(Link) Link.BackColor <> Color.White))
                    ' CheckBox34 is loaded per mode: checked in One Click and unchecked in
                    ' Schedule, where the config saved JDC=0.
                    If Page.Key Is Form14.LinkLabel25 Then Assert.False(Form14.CheckBox30.Checked)
                    If Page.Key Is Form14.LinkLabel3 Then Assert.Equal(7, Form14.TrackBar7.Value)
                    If Page.Key Is Form14.LinkLabel5 Then Assert.False(Form14.CheckBox34.Checked)
                    If Page.Key Is Form14.LinkLabel40 Then Assert.True(Form14.CheckBox34.Checked)
                Next
            End Sub)
    End Sub
    <Fact>
    Public Sub GeneralSavesTheLanguageAndReappliesCaptions()
        ' Test3.lng holds a single caption, which is enough to show that both the dialog and the
        ' main menu reload their captions when the language changes.
        File.WriteAllText(Path.Combine(Here, "Data", "Language", "Test3.lng"), "[Main]" & vbLf & "230=Reglages" & vbLf)
        Start("[General]" & vbLf & "AutoUpdate=0" & vbLf)
        Settings(Window.SettingsToolStripMenuItem,
            Sub(Form14)
                ' ComboBox6 lists English beside the .lng files in Data\Language, and shows
                ' English when the config names no language.
                Assert.Contains("English", Form14.ComboBox6.Items.Cast(Of String))
                Assert.Equal("English", Form14.ComboBox6.Text)
                ' Choosing an item saves it and reapplies captions in both windows at once, with
                ' no OK step.
                Form14.ComboBox6.SelectedItem = "Test3"
                Assert.Equal("Test3", Saved("Language", "Name"))
                Assert.Equal("Reglages", Form14.Text)
                Assert.Equal("Reglages", Window.SettingsToolStripMenuItem.Text)
                ' AutoUpdate=0 leaves CheckBox29 unchecked. CheckBox16 is enabled only while
                ' CheckBox29 is checked, and it keeps its checked state when it is disabled again.
                Assert.False(Form14.CheckBox29.Checked Or Form14.CheckBox16.Enabled)
                Form14.CheckBox29.Checked = True
                Assert.True(Form14.CheckBox16.Enabled)
                Form14.CheckBox16.Checked = True
                Form14.CheckBox29.Checked = False
                Assert.False(Form14.CheckBox16.Enabled)
            End Sub)
        ' Read after the dialog closes: unticking CheckBox29 saved AutoUpdate=0 again, and
        ' CheckBox16's earlier tick stays saved as NoNewContent=1.
        Assert.Equal("0", Saved("General", "AutoUpdate"))
        Assert.Equal("1", Saved("General", "NoNewContent"))
    End Sub

    <Fact>
    Public Sub RegistryCleanerOptionsSelectionAndIgnoredList()
        Start("")
        Settings(Window.SettingsToolStripMenuItem,
            Sub(Form14)
                ' LinkLabel20 opens the registry cleaner page, GroupBox5.
                Click(Form14.LinkLabel20)
                Form14.CheckBox13.Checked = False
                Form14.CheckBox31.Checked = False
                Form14.CheckBox3.Checked = True
                Form14.CheckBox5.Checked = True
                ' CheckBox3 and CheckBox5 update the shared GlobalVar flags at once, not only the
                ' file.
                Assert.Equal({1, 1}, {Main.GlobalVar.IgnLogFPATH, Main.GlobalVar.IgnWFullPath})
                Click(Form14.LinkLabel1)
                ' LinkLabel1 checks every item in ListView1, and LinkLabel2 clears them all.
                Assert.True(Form14.ListView1.Items.Cast(Of ListViewItem).All(Function(Item) Item.Checked))
                Click(Form14.LinkLabel2)
                Assert.True(Form14.ListView1.Items.Cast(Of ListViewItem).All(Function(Item) Not Item.Checked))
                ' The page is drawn to a bitmap to test its drawn border: the pixel just left of
                ' ListView1, five pixels below its top, must have LV_Border_Color.
                Dim Shot As New Bitmap(Form14.GroupBox5.Width, Form14.GroupBox5.Height)
                Form14.GroupBox5.DrawToBitmap(Shot, New Rectangle(Point.Empty, Shot.Size))
                Assert.Equal(Main.GlobalVar.LV_Border_Color.ToArgb, Shot.GetPixel(Form14.ListView1.Left - 1, Form14.ListView1.Top + 5).ToArgb)
                ' LinkLabel21 opens Form7 modally, so a second WhileOpen nests inside the first;
                ' Button1 adds the typed key to the ignore list.
                WhileOpen(Sub() Click(Form14.LinkLabel21), Function() Main.My.MyProject.Forms.Form7,
                          Sub(Form7)
                              Form7.TextBox1.Text = "HKCU\Software\Kept"
                              Form7.Button1.PerformClick()
                          End Sub)
            End Sub)
        ' The two unticked boxes saved 0 and the two ticked ones saved 1, and the added key became
        ' a key under [Ignore0] with the value 1.
        Assert.Equal("0", Saved("ScanRegSetting", "CreateBackup"))
        Assert.Equal("0", Saved("ScanRegSetting", "IgnoreRemovable"))
        Assert.Equal("1", Saved("ScanRegSetting", "IgnoredLogPathDS"))
        Assert.Equal("1", Saved("ScanRegSetting", "IgnoredWFullPath"))
        Assert.Equal("1", Saved("Ignore0", "HKCU\Software\Kept"))
    End Sub

    ''' <summary>Also the rules: the top nodes save nothing, built-in types 0 to 7 cannot be deleted, an empty type adds nothing.</summary>
    <Fact>
    Public Sub DiskCleanerTreeFileTypesAndIgnoredList()
        ' The config unchecks user type 10003 and adds a user type whose name has a colon; the
        ' list shows it with "=" in place of the colon.
        Start("[DiskCleaner]" & vbLf & "Prefetch=1" & vbLf & "10003=0" & vbLf & "[DCUserFileType]" & vbLf & "*.a:b=1" & vbLf)
        Settings(Window.SettingsToolStripMenuItem,
            Sub(Form14)
                Click(Form14.LinkLabel22)
                Dim Tree As TreeView = Form14.TreeView1
                ' Top nodes are tagged by group, and the tree holds groups 0, 1, 3 and 4 in that
                ' order.
                Assert.Equal({"0", "1", "3", "4"}, Tree.Nodes.Cast(Of TreeNode).Select(Function(Node) CStr(Node.Tag)))
                Assert.True(Tree.Nodes("1").Nodes(1).Checked)
                ' The tree's menu commands write each affected child node to the file at once; a
                ' top node such as tag 3 gets no key of its own.
                Form14.ToolStripMenuItem6.PerformClick()
                Assert.Equal("0", Saved("DiskCleaner", "WinTemp"))
                Assert.Equal("0", Saved("DBapp", "101"))
                Form14.ToolStripMenuItem5.PerformClick()
                Assert.Equal("1", Saved("DiskCleaner", "OldLogs"))
                Assert.Equal("1", Saved("DBapp", "1011"))
                Assert.Equal("(none)", Saved("DBapp", "1012"))
                Form14.ToolStripMenuItem7.PerformClick()
                Assert.Equal("1", Saved("DBapp", "101"))
                Assert.Equal("0", Saved("DBapp", "103"))
                Assert.Equal("(none)", Saved("DiskCleaner", "3"))
                ' Unchecking a child saves at once too, and the first child of group 0 is stored
                ' as WinTemp.
                Tree.Nodes("0").Nodes(0).Checked = False
                Assert.Equal("0", Saved("DiskCleaner", "WinTemp"))
                ' Eight built-in patterns come first, followed by the [DCUserFileType] entries.
                ' Item 3 maps to key 10003, so checking it saves 10003=1.
                Assert.Equal({"*.tmp", "*.temp", "*.bak", "*.old", "*.chk", "*.dmp", "~*.*", "thumbs.db", "*.a=b"}, Form14.ListView10.Items.Cast(Of ListViewItem).Select(Function(Item) Item.Text))
                Assert.False(Form14.ListView10.Items(3).Checked)
                Form14.ListView10.Items(3).Checked = True
                Assert.Equal("1", Saved("DiskCleaner", "10003"))
                ' Form18 is opened twice. *.xyz is added checked, while the empty entry adds
                ' nothing, so the count rises from 9 to 10.
                For Each Typed As String In {"*.xyz", ""}
                    WhileOpen(Sub() Form14.AddToolStripMenuItem.PerformClick(), Function() Main.My.MyProject.Forms.Form18,
                              Sub(Form18)
                                  Form18.TextBox1.Text = Typed
                                  Form18.Button1.PerformClick()
                              End Sub)
                Next
                Assert.Equal(10, Form14.ListView10.Items.Count)
                Assert.True(Form14.ListView10.Items(9).Checked)
                ' Deleting index 0, a built-in type, is refused, while index 8, the *.a=b user
                ' type, is removed. *.xyz therefore moves up to index 8.
                Form14.ListView10.Items(0).Selected = True
                Form14.DeleteToolStripMenuItem.PerformClick()
                Form14.ListView10.Items(8).Selected = True
                Form14.DeleteToolStripMenuItem.PerformClick()
                Assert.Equal("*.tmp", Form14.ListView10.Items(0).Text)
                Assert.Equal("*.xyz", Form14.ListView10.Items(8).Text)
                ' LinkLabel45 opens Form7 for ignored folders. Button1 adds the typed path and
                ' Button2 removes the selected one, so only C:\Temp\Kept remains.
                WhileOpen(Sub() Click(Form14.LinkLabel45), Function() Main.My.MyProject.Forms.Form7,
                          Sub(Form7)
                              Form7.TextBox1.Text = "C:\Temp\Kept"
                              Form7.Button1.PerformClick()
                              Form7.TextBox1.Text = "/tmp/dropped"
                              Form7.Button1.PerformClick()
                              Form7.ListBox1.SelectedItem = "/tmp/dropped"
                              Form7.Button2.PerformClick()
                          End Sub)
            End Sub)
        ' The deleted user type's key is gone from the file, and the new type is saved checked.
        Assert.Equal("(none)", Saved("DCUserFileType", "*.a:b"))
        Assert.Equal("1", Saved("DCUserFileType", "*.xyz"))
        ' Dropping Form1 and starting again from the file just written shows that the type list,
        ' the unchecked tree node and the ignored folder all survive a restart.
        Main.My.MyProject.Forms.Form1 = Nothing
        Start(File.ReadAllText(Config))
        Settings(Window.SettingsToolStripMenuItem,
            Sub(Form14)
                Click(Form14.LinkLabel22)
                Assert.Equal("*.xyz", Form14.ListView10.Items(8).Text)
                Assert.False(Form14.TreeView1.Nodes("0").Nodes(0).Checked)
                WhileOpen(Sub() Click(Form14.LinkLabel45), Function() Main.My.MyProject.Forms.Form7,
                          Sub(Form7) Assert.Equal({"C:\Temp\Kept"}, Form7.ListBox1.Items.Cast(Of String)))
            End Sub)
    End Sub

    ''' <summary>Also the rule that ItemCheck saves the new state, not the one before.</summary>
    <Fact>
    Public Sub HistoryCleanerChecksAndBackup()
        ' The config unchecks item 1, and items 0 to 3 then read on, off, off, on.
        Start("[History]" & vbLf & "1=0" & vbLf)
        Settings(Window.SettingsToolStripMenuItem,
            Sub(Form14)
                Click(Form14.LinkLabel24)
                Dim Items As ListView.ListViewItemCollection = Form14.ListView8.Items
                Assert.Equal(8, Items.Count)
                Assert.Equal({True, False, False, True}, Items.Cast(Of ListViewItem).Take(4).Select(Function(Item) Item.Checked))
                ' Each menu command saves every item it changes through ItemCheck, and
                ' ScanHistoryCheck is updated in memory as well.
                Form14.ToolStripMenuItem1.PerformClick()
                Assert.Equal("1", Saved("History", "1"))
                Assert.Equal(1, Main.GlobalVar.ScanHistoryCheck(2))
                Form14.ToolStripMenuItem2.PerformClick()
                Assert.Equal("0", Saved("History", "7"))
                ' This command leaves item 2 off and item 3 on; those are the new states, not the
                ' ones before the call.
                Form14.ToolStripMenuItem3.PerformClick()
                Assert.Equal("0", Saved("History", "2"))
                Assert.Equal("1", Saved("History", "3"))
                ' CheckBox25 is this page's backup option, saved as CreateBackup under [History].
                Form14.CheckBox25.Checked = False
            End Sub)
        Assert.Equal("0", Saved("History", "CreateBackup"))
    End Sub

    <Fact>
    Public Sub ManualStartupAndUninstallBackups()
        Start("")
        Settings(Window.SettingsToolStripMenuItem,
            Sub(Form14)
                ' The Manual page has two backup boxes, saved as CreateBackup and CreateBackup1;
                ' the startup and uninstall pages have one each.
                Click(Form14.LinkLabel25)
                Form14.CheckBox26.Checked = False
                Form14.CheckBox30.Checked = False
                Click(Form14.LinkLabel26)
                Form14.CheckBox27.Checked = False
                Click(Form14.LinkLabel27)
                Form14.CheckBox28.Checked = False
            End Sub)
        Assert.Equal({"0", "0", "0", "0"}, {Saved("Manual", "CreateBackup"), Saved("Manual", "CreateBackup1"), Saved("StartUP", "CreateBackup"), Saved("Uninstall", "CreateBackup")})
    End Sub

    ''' <summary>
    ''' One page, two modes: One Click writes [OneClick] and its slots, Schedule [Schedule] and the
    ''' slots 28 further on; AutoDel and AutoReScan enable their boxes.
    ''' </summary>
    <Fact>
    Public Sub OneClickAndScheduleKeepTheirOwnOptions()
        Start("")
        Settings(Window.OneClickToolStripMenuItem,
            Sub(Form14)
                ' NumericUpDown1 starts disabled and follows CheckBox32. CheckBox36 likewise
                ' enables NumericUpDown2 and Label62, and CheckBox4 enables ComboBox3.
                Assert.False(Form14.NumericUpDown1.Enabled)
                Form14.CheckBox32.Checked = True
                Assert.True(Form14.NumericUpDown1.Enabled And Form14.Label59.Enabled)
                Form14.NumericUpDown1.Value = 20
                Form14.CheckBox36.Checked = False
                Assert.False(Form14.NumericUpDown2.Enabled Or Form14.Label62.Enabled)
                Form14.CheckBox33.Checked = False
                Form14.CheckBox4.Checked = True
                Assert.True(Form14.ComboBox3.Enabled)
                Form14.ComboBox3.SelectedIndex = 1
                ' In One Click mode these edits land in SettingAPP at once. The schedule-mode
                ' edits below use other slots and must leave these values as they are.
                Assert.Equal({"1", "20", "0", "0", "1"}, {Main.GlobalVar.SettingAPP(31), Main.GlobalVar.SettingAPP(33), Main.GlobalVar.SettingAPP(32), Main.GlobalVar.SettingAPP(28), Main.GlobalVar.SettingAPP(67)})
                ' Switching to Schedule reloads the same controls from that mode's values and
                ' shows LinkLabel6: CheckBox33 is checked again, and CheckBox32 is off with its
                ' number box disabled.
                Click(Form14.LinkLabel5)
                Assert.True(Form14.LinkLabel6.Visible)
                Assert.True(Form14.CheckBox33.Checked)
                Assert.False(Form14.CheckBox32.Checked Or Form14.NumericUpDown1.Enabled)
                Form14.CheckBox33.Checked = False
                Form14.CheckBox4.Checked = True
                Form14.ComboBox3.SelectedIndex = 1
                Assert.Equal({"0", "1", "1"}, {Main.GlobalVar.SettingAPP(56), Main.GlobalVar.SettingAPP(64), Main.GlobalVar.SettingAPP(63)})
            End Sub)
        ' [OneClick] keeps the first round's choices, while [Schedule] gets the second round's and
        ' no AutoDel key at all.
        Assert.Equal({"0", "1", "20", "0", "1", "1"}, {"JRC", "AutoDel", "SecToADel", "AutoReScan", "StartPerform", "SearchType"}.Select(Function(Key) Saved("OneClick", Key)))
        Assert.Equal({"0", "1", "1", "(none)"}, {"JRC", "ShowWindow", "ScanMode", "AutoDel"}.Select(Function(Key) Saved("Schedule", Key)))
    End Sub

    <Fact>
    Public Sub SetScheduleStartsScheduleFromTheInstallFolder()
        Start("")
        ' Schedule.exe runs as a separate process, so its window is found by title through
        ' xdotool.
        Dim Windows As Func(Of String()) = Function() ScheduleTests.Xdotool("search --name ""JCleaner: Schedule""").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        ' The ids of the processes that run Schedule.exe, read from their command lines.
        Dim Schedules As Func(Of Integer()) = Function() Process.GetProcesses().Where(Function(P) File.Exists("/proc/" & P.Id & "/cmdline") AndAlso File.ReadAllText("/proc/" & P.Id & "/cmdline").Contains("Schedule.exe")).Select(Function(P) P.Id).ToArray()
        ' The windows and processes already present are recorded, so only those started by this
        ' click are counted and killed.
        Dim Before As String() = Windows()
        Dim Running As Integer() = Schedules()
        Settings(Window.SettingsToolStripMenuItem,
            Sub(Form14)
                Click(Form14.LinkLabel5)
                ' LinkLabel6 appears only in schedule mode and starts Schedule.exe.
                Click(Form14.LinkLabel6)
            End Sub)
        Try
            ' Waits up to 20 seconds for a new window with the schedule title.
            Assert.True(ScheduleTests.WaitFor(Function() Windows().Except(Before).Any, 20))
        Finally
            ' Kills only the Schedule processes this test started, even when the wait fails.
            For Each Id As Integer In Schedules().Except(Running)
                Process.GetProcessById(Id).Kill()
            Next
        End Try
    End Sub

    ''' <summary>Also the rule that CheckBox7 hides the user name only behind the licence gate.</summary>
    <Fact>
    Public Sub EachUIChoiceShowsOnTheMainWindowAtOnce()
        Start("")
        ' TabControl1's starting top is kept to show that the title picture later pushes it down.
        Dim Top As Integer = Window.TabControl1.Top
        Settings(Window.SettingsToolStripMenuItem,
            Sub(Form14)
                Click(Form14.LinkLabel3)
                ' ComboBox1 index 3 paints PictureBox2 in 84, 130, 53 at once. Moving TrackBar1
                ' then selects index 4 and changes that colour.
                Form14.ComboBox1.SelectedIndex = 3
                Assert.Equal(Color.FromArgb(84, 130, 53).ToArgb, Window.PictureBox2.BackColor.ToArgb)
                Scroll(Form14.TrackBar1, 40)
                Assert.Equal(4, Form14.ComboBox1.SelectedIndex)
                Assert.NotEqual(Color.FromArgb(84, 130, 53).ToArgb, Window.PictureBox2.BackColor.ToArgb)
                Form14.ComboBox4.SelectedIndex = 1
                ' ComboBox4 index 1 colours both the main window's progress bar and the PBar
                ' preview in this dialog.
                Assert.Equal(Color.ForestGreen, Window.ProgressBar2.ForeColor)
                Assert.Equal(Color.ForestGreen, Form14.PBar1.ForeColor)
                Form14.ComboBox5.SelectedIndex = 1
                Assert.Equal(New Size(16, 16), Window.ImageList1.ImageSize)
                Form14.CheckBox6.Checked = True
                Assert.Equal(300, Window.ListView1.Columns(1).Width)
                Form14.CheckBox2.Checked = True
                ' CheckBox2 shows PictureBox1 and hides the menu strip, and TabControl1 moves
                ' below the picture.
                Assert.True(Window.PictureBox1.Visible And Not Window.MenuStrip1.Visible)
                Assert.True(Window.TabControl1.Top > Top And Window.TabControl1.Top >= Window.PictureBox1.Bottom)
                Form14.CheckBox8.Checked = True
                Assert.True(Window.Button1.Bottom <= Window.TabControl1.Top)
                Scroll(Form14.TrackBar7, 20)
                ' TrackBar7 sets the gap between the top buttons: a value of 20 gives a 26-pixel
                ' gap.
                Assert.Equal(Window.Button1.Right + 26, Window.Button2.Left)
                Form14.CheckBox1.Checked = True
                Form14.CheckBox7.Checked = False
                ' With CheckBox1 and CheckBox7 set this way, LinkLabel5 shows the current user's
                ' name.
                Assert.True(Window.LinkLabel5.Visible)
                Assert.Equal(Environment.UserName, Window.LinkLabel5.Text)
            End Sub)
        ' Each choice is written under [UI] when it is made, so the file matches once the dialog
        ' has closed.
        Assert.Equal({"4", "40", "1", "1", "1", "1", "1", "1", "20", "0"}, {"ImageH", "HH", "PB", "Isize", "DisableAStretchCol", "ShowTitle", "ShowBtnTop", "SaveWinS", "IX", "ShowUname"}.Select(Function(Key) Saved("UI", Key)))
    End Sub

    <Fact>
    Public Sub ActivationCenterLinkIsNeverShown()
        Start("")
        ' With an empty config, LinkLabel4 stays hidden.
        Settings(Window.SettingsToolStripMenuItem, Sub(Form14) Assert.False(Form14.LinkLabel4.Visible))
    End Sub

    ''' <summary>Records with iShowChildData "true" that follow a match with the same iDataName share its check; the next name ends the run.</summary>
    <Fact>
    Public Sub Rules_TreeCheckChainsRecordsOfOneDataName()
        Start("")
        Settings(Window.SettingsToolStripMenuItem,
            Sub(Form14)
                Click(Form14.LinkLabel22)
                ' Checking this third-level node also checks the records after it that share its
                ' iDataName: the first six theAPP entries become 1, and the seventh, with a new
                ' name, stays 0.
                Form14.TreeView1.Nodes("3").Nodes(0).Nodes(1).Checked = True
                Assert.Equal({"1", "1", "1", "1", "1", "1", "0"}, Main.GlobalVar.theAPP.Take(7).Select(Function(App) App.SelForFind))
                Assert.Equal("1", Saved("DBapp", "1012"))
            End Sub)
    End Sub

End Class
