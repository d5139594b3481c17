Imports System.Reflection
Imports Schedule = Schedule_Dorretro_Cleaner

''' <summary>Schedule.exe: its window as the program opens it, and the rules under it.</summary>
Public Class ScheduleTests
    Implements IDisposable

    Private ReadOnly Here As String = Application.StartupPath
    Private ReadOnly Config As String = Path.Combine(Here, "Data", "Config.set")
    ''' <summary>
    ''' The task store writes the registered task to this file, in the Tasks folder beside the
    ''' assemblies.
    ''' </summary>
    Private ReadOnly TaskFile As String = Path.Combine(Here, "Tasks", "JCleaner - Schedule.task")
    Private Window As Schedule.Form1
    ''' <summary>
    ''' Keeps a started Schedule.exe so Dispose can kill it if the test fails first.
    ''' </summary>
    Private Started As Process

    Public Sub New()
        ' The Language folder must exist for tests that write .lng files; the config and any task
        ' file from an earlier test are removed.
        Directory.CreateDirectory(Path.Combine(Here, "Data", "Language"))
        File.Delete(Config)
        File.Delete(TaskFile)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' In a single-line If both statements after Then are conditional, so Timer1 is stopped and
        ' the form disposed only when Open ran.
        If Window IsNot Nothing Then Window.Timer1.Enabled = False : Window.Dispose()
        If Started IsNot Nothing AndAlso Not Started.HasExited Then Started.Kill()
    End Sub

    Private Function Open(ByVal ConfigText As String) As Schedule.Form1
        File.WriteAllText(Config, ConfigText)
        ' A new Form1 each time. The config must already be on disk, because the first checks read
        ' values it loaded.
        Window = New Schedule.Form1
        Window.Show()
        Application.DoEvents()
        Return Window
    End Function

    Private Function Saved(ByVal Key As String) As String
        ' Every Schedule key lives in [Schedule], and "(none)" marks a missing key.
        Return Schedule.IniWork.sGetINI(Config, "Schedule", Key, "(none)")
    End Function

    Friend Shared Function WaitFor(ByVal Condition As Func(Of Boolean), ByVal Seconds As Integer) As Boolean
        ' Polls Condition every 200 ms while pumping messages, so UI timers and handlers keep
        ' running. It returns Condition's value at the deadline; 20 seconds allows about 100
        ' polls.
        Dim Until As Date = Now.AddSeconds(Seconds)
        While Not Condition() And Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(200)
        End While
        Return Condition()
    End Function

    Private Shared Sub Run(ByVal Command As String, ByVal Args As String)
        ' Blocks until the command exits, so chmod has finished before the folder is used.
        Process.Start(New ProcessStartInfo(Command, Args) With {.UseShellExecute = False}).WaitForExit()
    End Sub

    ''' <summary>
    ''' An install folder of its own: Schedule.exe with what it needs, the task scheduler stand-in,
    ''' and under the main program's name a script that records each start in started.txt.
    ''' </summary>
    Private Function Install(ByVal Name As String, ByVal ConfigText As String) As String
        Dim Folder As String = Path.Combine(Here, Name)
        ' Deleting an earlier copy keeps a previous run's started.txt out of the count.
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Directory.CreateDirectory(Path.Combine(Folder, "Data"))
        For Each Needed As String In Directory.GetFiles(Here)
            ' The Like patterns take Schedule.exe with its companion files, the System.*.dll
            ' assemblies, schtasks.exe and libwinapi.so.
            If Path.GetFileName(Needed) Like "Schedule.exe*" Or Path.GetFileName(Needed) Like "System.*.dll" Or Path.GetFileName(Needed) Like "schtasks.exe*" Or Path.GetFileName(Needed) = "libwinapi.so" Then
                File.Copy(Needed, Path.Combine(Folder, Path.GetFileName(Needed)))
            End If
        Next
        File.WriteAllText(Path.Combine(Folder, "Data", "Config.set"), ConfigText)
        ' A shell script takes the main program's file name, so each start appends its arguments
        ' as one line to started.txt.
        File.WriteAllText(Path.Combine(Folder, "JCleaner.exe"), "#!/bin/sh" & vbLf & "echo ""$@"" >> """ & Folder & "/started.txt""" & vbLf)
        ' Both files must be executable: the script so it can be started, and schtasks.exe so it
        ' can run directly.
        Run("chmod", "+x """ & Path.Combine(Folder, "JCleaner.exe") & """ """ & Path.Combine(Folder, "schtasks.exe") & """")
        Return Folder
    End Function

    Private Function StartSchedule(ByVal Folder As String) As Process
        ' Runs under mono from the install folder, so Schedule.exe finds the script and
        ' Data\Config.set there; -M starts it hidden.
        Started = Process.Start(New ProcessStartInfo("mono", "Schedule.exe -M") With {.WorkingDirectory = Folder, .UseShellExecute = False})
        Return Started
    End Function

    Friend Shared Function Xdotool(ByVal Args As String) As String
        ' Output is read to the end before WaitForExit, so a full pipe cannot stall the tool.
        Dim Tool As Process = Process.Start(New ProcessStartInfo("xdotool", Args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim Output As String = Tool.StandardOutput.ReadToEnd()
        Tool.WaitForExit()
        ' Trimmed so a single id compares cleanly; callers split longer output on line feeds.
        Return Output.Trim
    End Function

    <Fact>
    Public Sub StartShowsSavedChoicesAndLanguageCaptions()
        ' Keys 0 to 14 each get T and their number, so every caption can be traced to its key.
        File.WriteAllText(Path.Combine(Here, "Data", "Language", "Test.lng"),
            "[Schedule]" & vbLf & String.Join(vbLf, Enumerable.Range(0, 15).Select(Function(I) I & "=T" & I)))
        ' With Freq=1, ComboBox1 shows caption T10 and Day=2 selects index 2. TrayIcon=0 clears
        ' the box and hides the icon.
        Open("[Language]" & vbLf & "Name=Test" & vbLf & "[Schedule]" & vbLf & "Freq=1" & vbLf & "Day=2" & vbLf & "Time=9:05" & vbLf & "TrayIcon=0" & vbLf)
        Assert.Equal("T0", Window.Label1.Text)
        Assert.Equal("T10", Window.ComboBox1.Text)
        Assert.Equal(2, Window.ComboBox2.SelectedIndex)
        Assert.Equal("9:05", Window.Jtime.Text)
        Assert.Equal(CheckState.Unchecked, Window.CheckBox1.CheckState)
        Assert.False(Window.NotifyIcon1.Visible)
    End Sub

    <Fact>
    Public Sub MissingLanguageFileAndOutOfRangeValuesFallBack()
        ' Freq=7, Day=9 and MDay=40 are out of range, and the language file does not exist;
        ' English captions, Daily and the 17:30 default then show.
        Open("[Language]" & vbLf & "Name=Nowhere" & vbLf & "[Schedule]" & vbLf & "Freq=7" & vbLf & "Day=9" & vbLf & "MDay=40" & vbLf)
        Assert.Equal("Frequency:", Window.Label1.Text)
        Assert.Equal("Daily", Window.ComboBox1.Text)
        Assert.Equal("17:30", Window.Jtime.Text)
        ' After a change of frequency, the out-of-range saved days show as index 0.
        Window.ComboBox1.SelectedIndex = 1
        Assert.Equal(0, Window.ComboBox2.SelectedIndex)
        Window.ComboBox1.SelectedIndex = 2
        Assert.Equal(0, Window.ComboBox2.SelectedIndex)
    End Sub

    <Fact>
    Public Sub FrequencyRefillsTheDaysAndIsSaved()
        Open("")
        ' Index 2 fills 32 items ending with "Last day of month", index 1 fills seven days from
        ' Monday, and index 0 shows All days with ComboBox2 disabled.
        Window.ComboBox1.SelectedIndex = 2
        Assert.Equal(32, Window.ComboBox2.Items.Count)
        Assert.Equal("Last day of month", Window.ComboBox2.Items(31))
        Assert.Equal("2", Saved("Freq"))
        Window.ComboBox1.SelectedIndex = 1
        Assert.Equal(7, Window.ComboBox2.Items.Count)
        Assert.Equal("Monday", Window.ComboBox2.Items(0))
        Window.ComboBox1.SelectedIndex = 0
        Assert.Equal("All days", Window.ComboBox2.Text)
        Assert.False(Window.ComboBox2.Enabled)
        Assert.Equal("0", Saved("Freq"))
    End Sub

    <Fact>
    Public Sub DayAndTimeAreSavedAndShownAfterARestart()
        Open("")
        ' Day and MDay are saved separately, so choosing a weekday and then a month day keeps
        ' both.
        Window.ComboBox1.SelectedIndex = 1
        Window.ComboBox2.SelectedIndex = 1
        Window.ComboBox1.SelectedIndex = 2
        Window.ComboBox2.SelectedIndex = 31
        Window.Jtime.Value = New Date(2026, 1, 1, 9, 5, 0)
        Assert.Equal("1", Saved("Day"))
        Assert.Equal("31", Saved("MDay"))
        ' Time is saved as H:mm, with no leading zero on the hour.
        Assert.Equal("9:05", Saved("Time"))
        Window.Dispose()
        ' A new Form1 reads the saved values; Load runs within Show, so no DoEvents is needed
        ' here.
        Window = New Schedule.Form1
        Window.Show()
        Assert.Equal("Last day of month", Window.ComboBox2.Text)
        Assert.Equal("9:05", Window.Jtime.Text)
    End Sub

    <Fact>
    Public Sub TrayOptionIsSavedAndShowsOrHidesTheIcon()
        Open("")
        ' With no TrayIcon key, the box and the icon both start on.
        Assert.True(Window.NotifyIcon1.Visible)
        Window.CheckBox1.Checked = False
        Assert.Equal("0", Saved("TrayIcon"))
        Assert.False(Window.NotifyIcon1.Visible)
        Window.CheckBox1.Checked = True
        Assert.Equal("1", Saved("TrayIcon"))
        Assert.True(Window.NotifyIcon1.Visible)
    End Sub

    <Fact>
    Public Sub EnableRegistersTheLogonStartAndDisableRemovesIt()
        Open("")
        ' Enable starts Timer1, shows "Works", locks frequency and time, and registers the task
        ' that the store writes as a file.
        Window.Button1.PerformClick()
        Assert.True(Window.Timer1.Enabled)
        Assert.Equal("Works", Window.Label4.Text)
        Assert.False(Window.ComboBox1.Enabled Or Window.Jtime.Enabled)
        Dim Task As String() = File.ReadAllLines(TaskFile)
        ' The task runs Application.ExecutablePath with -M, under trigger type 9.
        Assert.Contains("Path=" & Application.ExecutablePath, Task)
        Assert.Contains("Arguments=-M", Task)
        Assert.Contains("Trigger=9", Task)
        Window.Button1.PerformClick()
        Assert.False(Window.Timer1.Enabled)
        Assert.Equal("Enable", Window.Button1.Text)
        ' Disable removes the task by running schtasks.exe as a separate process, so the test
        ' waits for the file to go.
        Assert.True(WaitFor(Function() Not File.Exists(TaskFile), 20))
        ' AddTask tells a registered task from one that the store cannot take.
        Dim Store As String = Path.GetDirectoryName(TaskFile)
        Assert.True(Schedule.WTask.AddTask("-M"))
        ' A plain file where the Tasks folder was makes Directory.CreateDirectory in TaskFile
        ' fail, and AddTask must then return False; the folder is restored for later tests.
        Directory.Delete(Store, True)
        File.WriteAllText(Store, "")
        Assert.False(Schedule.WTask.AddTask("-M"))
        File.Delete(Store)
        Directory.CreateDirectory(Store)
    End Sub

    ''' <summary>Ticks of Timer1 in the first seconds of the minute that Jtime holds.</summary>
    <Fact>
    Public Sub TimedStartMatchesTheDayAndStartsOncePerMinute()
        Dim Folder As String = Install("TimedStart", "")
        Open("")
        ' Timer1_Tick is private and called directly, so the test controls exactly when each check
        ' runs.
        Dim Tick As MethodInfo = GetType(Schedule.Form1).GetMethod("Timer1_Tick", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim Starts As Func(Of Integer) = Function() If(File.Exists(Path.Combine(Folder, "started.txt")), File.ReadAllLines(Path.Combine(Folder, "started.txt")).Length, 0)
        ' AppPath is pointed at the install folder, so starts reach the recording script.
        GetType(Schedule.Form1).GetField("AppPath", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(Window, Folder)
        ' Waits up to 70 seconds for the first 5 seconds of a minute, so that Now and Jtime stay
        ' in the same minute throughout.
        Assert.True(WaitFor(Function() Now.Second < 5, 70))
        Dim Ticks As Action(Of Integer, Integer) =
            Sub(Freq As Integer, Day As Integer)
                Window.ComboBox1.SelectedIndex = Freq
                If Freq > 0 Then Window.ComboBox2.SelectedIndex = Day
                ' A tick with Jtime a minute ahead must start nothing. Two ticks at the current
                ' minute must start the program only once.
                Window.Jtime.Value = Now.AddMinutes(1)
                Tick.Invoke(Window, {Window, EventArgs.Empty})
                Window.Jtime.Value = Now
                Tick.Invoke(Window, {Window, EventArgs.Empty})
                Tick.Invoke(Window, {Window, EventArgs.Empty})
            End Sub
        ' DayOfWeek counts from Sunday as 0; adding 6 mod 7 makes Monday 0 to match ComboBox2, so
        ' Wednesday, 3, becomes (3 + 6) mod 7 = 2.
        Dim Today As Integer = (CInt(Now.DayOfWeek) + 6) Mod 7
        Ticks(0, 0)
        Assert.True(WaitFor(Function() Starts() = 1, 5))
        ' None of these may start: tomorrow's weekday, tomorrow's month day (index Now.Day mod 31,
        ' so day 31 wraps to index 0), or the month's last day when today is not that day.
        Ticks(1, (Today + 1) Mod 7)
        Ticks(2, Now.Day Mod 31)
        If Now.Day < Date.DaysInMonth(Now.Year, Now.Month) Then Ticks(2, 31)
        ' The pause gives a wrongly started script time to write before the count is read.
        Threading.Thread.Sleep(1500)
        Assert.Equal(1, Starts())
        ' Today's weekday and today's month day, index Now.Day - 1, each start once more, giving
        ' 3.
        Ticks(1, Today)
        Ticks(2, Now.Day - 1)
        Assert.True(WaitFor(Function() Starts() = 3, 5))
        Assert.Equal("-schedule", File.ReadAllLines(Path.Combine(Folder, "started.txt"))(0))
    End Sub

    <Fact>
    Public Sub MStartRunsHiddenAndStartsTheMainProgramAtTheSetMinute()
        ' The saved time is the next minute, in the H:mm form that the program writes.
        Dim Folder As String = Install("HiddenStart", "[Schedule]" & vbLf & "Freq=0" & vbLf & "Time=" & Format(Now.AddMinutes(1), "H:mm") & vbLf)
        ' Mono names no process on its windows: the new windows that carry the title are the child's.
        Dim Windows As Func(Of String, String()) = Function(Options) Xdotool("search " & Options & " --name ""JCleaner: Schedule""").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Dim Before As String() = Windows("")
        StartSchedule(Folder)
        ' The child must create its window, found by title, but keep it hidden: after 3 seconds,
        ' no new visible window may carry that title.
        Assert.True(WaitFor(Function() Windows("").Except(Before).Any, 20))
        Threading.Thread.Sleep(3000)
        Assert.Empty(Windows("--onlyvisible").Except(Before))
        ' Up to 80 seconds covers the wait for the set minute.
        Assert.True(WaitFor(Function() File.Exists(Path.Combine(Folder, "started.txt")), 80))
        ' The extra seven seconds check that later ticks in the same minute add no second start.
        Threading.Thread.Sleep(7000)
        Assert.Equal({"-schedule"}, File.ReadAllLines(Path.Combine(Folder, "started.txt")))
    End Sub

    <Fact>
    Public Sub WindowHidesWhileTheScheduleRunsAndTheTrayShowsIt()
        Open("")
        ' While the schedule runs, Close only hides the window; the tray menu's first item shows
        ' it again, and the last click turns the schedule off.
        Window.Button1.PerformClick()
        Window.Close()
        Application.DoEvents()
        Assert.False(Window.IsDisposed)
        Assert.False(Window.Visible)
        Window.ToolStripMenuItem1.PerformClick()
        Assert.True(Window.Visible)
        Window.Button1.PerformClick()
    End Sub

    ''' <summary>Minimized through a window manager, the window hides only when the tray icon can bring it back.</summary>
    <Fact>
    Public Sub MinimizingHidesOnlyWithTheTrayIcon()
        ' Minimizing needs a window manager; openbox runs for this test only and is killed even if
        ' a check fails.
        Dim Manager As Process = Process.Start(New ProcessStartInfo("openbox") With {.UseShellExecute = False})
        Try
            Threading.Thread.Sleep(1500)
            Open("[Schedule]" & vbLf & "TrayIcon=0" & vbLf)
            Threading.Thread.Sleep(1000)
            ' The last visible window with the title is taken as this test's window.
            Dim Id As String = Xdotool("search --onlyvisible --name ""JCleaner: Schedule""").Split(vbLf).Last
            Xdotool("windowminimize " & Id)
            ' With TrayIcon=0, the minimized window stays visible, because there is no icon to
            ' bring it back.
            Assert.True(WaitFor(Function() Window.WindowState = FormWindowState.Minimized, 10))
            Assert.True(Window.Visible)
            Xdotool("windowactivate " & Id)
            Assert.True(WaitFor(Function() Window.WindowState = FormWindowState.Normal, 10))
            ' Once the tray box is checked, minimizing hides the window and the icon shows.
            Window.CheckBox1.Checked = True
            Xdotool("windowminimize " & Id)
            Assert.True(WaitFor(Function() Not Window.Visible, 10))
            Assert.True(Window.NotifyIcon1.Visible)
        Finally
            Manager.Kill()
        End Try
    End Sub

    ''' <summary>The tray menu's Stop and Close, chosen in a tray area with the mouse and keys.</summary>
    <Fact>
    Public Sub StopAndCloseRemovesTheAutostartAndEnds()
        Dim Folder As String = Install("StopAndClose", "")
        ' A task file is placed in the install folder's own store, so Stop and Close has a task to
        ' remove.
        Directory.CreateDirectory(Path.Combine(Folder, "Tasks"))
        File.WriteAllText(Path.Combine(Folder, "Tasks", "JCleaner - Schedule.task"), "Name=JCleaner - Schedule")
        ' trayer provides a system tray in a 200 by 30 strip at the top left, where the icon is
        ' right-clicked at (12, 15).
        Dim Tray As Process = Process.Start(New ProcessStartInfo("trayer", "--edge top --align left --widthtype pixel --width 200 --heighttype pixel --height 30") With {.UseShellExecute = False})
        Try
            Threading.Thread.Sleep(1500)
            StartSchedule(Folder)
            Threading.Thread.Sleep(6000)
            Xdotool("mousemove 12 15 click 3")
            Threading.Thread.Sleep(1500)
            ' The keys choose Stop and Close from the opened menu; the process must then end
            ' within 15 seconds and its task file be removed.
            Xdotool("key Up Return")
            Assert.True(Started.WaitForExit(15000))
            Assert.True(WaitFor(Function() Not File.Exists(Path.Combine(Folder, "Tasks", "JCleaner - Schedule.task")), 20))
        Finally
            Tray.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub IniRules_DefaultKeyListAndDelete()
        File.WriteAllText(Config, "[A]" & vbLf & "k1=v1" & vbLf & "K2 = v2" & vbLf & "[B]" & vbLf & "z=1" & vbLf)
        ' Section and key names match regardless of case, and spaces around "=" are dropped, so
        ' "K2 = v2" is read through "a" and "k2".
        Assert.Equal("v2", Schedule.IniWork.sGetINI(Config, "a", "k2", "d"))
        Assert.Equal("d", Schedule.IniWork.sGetINI(Config, "A", "none", "d"))
        Assert.Equal("d", Schedule.IniWork.sGetINI(Config, "C", "k1", "d"))
        Assert.Equal({"k1", "K2"}, Schedule.IniWork.sGetINIAllKeyInSection(Config, "A"))
        ' A missing section lists one empty key name, not an empty array.
        Assert.Equal({""}, Schedule.IniWork.sGetINIAllKeyInSection(Config, "C"))
        ' With True and an empty value, k1 is removed. With False the value is written, and its CR
        ' LF reads back as two spaces.
        Schedule.IniWork.writeINI(Config, "A", "k1", "", True)
        Schedule.IniWork.writeINI(Config, "B", "y", "a" & vbCrLf & "b", False)
        Assert.Equal({"K2"}, Schedule.IniWork.sGetINIAllKeyInSection(Config, "A"))
        Assert.Equal("a  b", Schedule.IniWork.sGetINI(Config, "B", "y", "d"))
        ' Writing y into [B] leaves the existing z as it was.
        Assert.Equal("1", Schedule.IniWork.sGetINI(Config, "B", "z", "d"))
    End Sub
End Class
