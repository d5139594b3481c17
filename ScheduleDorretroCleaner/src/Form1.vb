' Runs a scheduler window that launches the cleaner executable in the startup folder with
' "-schedule" at a set time, either daily, on a chosen weekday or on a chosen day of the month.
' Settings are read from Data\Config.set and interface text from a language file during Load, and
' changes to the controls are written back to Config.set. LoadEnd stops the control changes made
' during Load from being saved as user choices. While Timer1 runs, enabling also registers the
' program to start with "-M", which Load detects in order to start enabled and hidden. Closing the
' window while the timer runs only hides it, and the tray menu's stop item is what exits.
Imports System.Diagnostics
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports System.Math
Imports System.Runtime.InteropServices


Public Class Form1
    ''' <summary>
    ''' Holds the interface strings by index 0 to 15. The English set fills 0 to 14, and a language
    ''' file can fill all 16 ("-" where a key is absent).
    ''' </summary>
    Private LngBD(15) As String
    Private LngPath As String
    Private LngName As String
    Private AppPath As String
    ''' <summary>
    ''' Set once the cleaner has been launched in the current minute, so later ticks in that minute
    ''' do not launch it again.
    ''' </summary>
    Private StartOnce As Boolean = False
    ''' <summary>
    ''' Stays False until Load finishes, so the selection and time handlers do not save the values
    ''' that Load itself assigns.
    ''' </summary>
    Private LoadEnd As Boolean = False
    ''' <summary>
    ''' WDay and MDay remember the weekly and monthly selections separately, so switching the
    ''' frequency restores the right item.
    ''' </summary>
    Private WDay As Integer = 0
    Private MDay As Integer = 0
    Private StartHidden As Boolean = False


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        Try

            AppPath = Application.StartupPath
            LngName = IniWork.sGetINI(AppPath & "\Data\Config.set", "Language", "Name", "English")
            LngPath = AppPath & "\Data\Language\" & LngName & ".lng"

            ' When initfile returns False, LngPath becomes "Default", and GetLanguage treats that
            ' the same as English.
            If IniWork.initfile(LngPath) = False Then LngPath = "Default"
            GetLanguage(LngPath)

            i = Val(IniWork.sGetINI(AppPath & "\Data\Config.set", "Schedule", "Freq", "0"))
            If i < 0 Or i > 2 Then i = 0


            ' Setting this fires ComboBox1_SelectedIndexChanged, so SetFrequency fills ComboBox2
            ' now. Because LoadEnd is still False it selects nothing, and the Select Case below
            ' picks WDay or MDay itself.
            ComboBox1.SelectedIndex = i


            i = Val(IniWork.sGetINI(AppPath & "\Data\Config.set", "Schedule", "Day", "0"))
            If i < 0 Or i > 6 Then i = 0


            WDay = i

            i = Val(IniWork.sGetINI(AppPath & "\Data\Config.set", "Schedule", "MDay", "0"))
            ' 0 to 30 stand for days 1 to 31, and 31 is the "last day of month" entry that
            ' SetFrequency appends.
            If i < 0 Or i > 31 Then i = 0
            MDay = i
            Select Case ComboBox1.SelectedIndex
                Case 1
                    ComboBox2.SelectedIndex = WDay
                Case 2
                    ComboBox2.SelectedIndex = MDay
            End Select
        Catch ex As Exception

        End Try

        Try
            Jtime.Text = IniWork.sGetINI(AppPath & "\Data\Config.set", "Schedule", "Time", "17:30")

            ' The CheckedChanged handler is not gated by LoadEnd, so assigning the state here also
            ' writes it back to Config.set.
            CheckBox1.CheckState = Val(IniWork.sGetINI(AppPath & "\Data\Config.set", "Schedule", "TrayIcon", "1"))

        Catch ex As Exception

        End Try

        If CheckBox1.CheckState = CheckState.Checked Then
            NotifyIcon1.Visible = True
        Else
            NotifyIcon1.Visible = False
        End If

        Me.Icon = My.Resources.cydetra_cleaner64
        NotifyIcon1.Icon = My.Resources.cydetra_cleaner64

        ' Centers each control horizontally. For example, a form 300 wide and a control 100 wide
        ' give Left = 150 - 50 = 100.
        CheckBox1.Left = Me.Width / 2 - CheckBox1.Width / 2
        Label1.Left = Me.Width / 2 - Label1.Width / 2
        Label2.Left = Me.Width / 2 - Label2.Width / 2
        Label3.Left = Me.Width / 2 - Label3.Width / 2
        Label4.Left = Me.Width / 2 - Label4.Width / 2
        ComboBox1.Left = Me.Width / 2 - ComboBox1.Width / 2
        ComboBox2.Left = Me.Width / 2 - ComboBox2.Width / 2
        Jtime.Left = Me.Width / 2 - Jtime.Width / 2
        Button1.Left = Me.Width / 2 - Button1.Width / 2

        i = 0
        ' Checks at most four entries, the first of which is the program path. The comparison is
        ' lower-cased, so the "-M" written by AddInReg matches.
        For Each Arg As String In Environment.GetCommandLineArgs
            If Trim(Arg.ToLower) = "-m" Then
                StartOnce = False
                Timer1.Enabled = True
                Label4.Text = LngBD(5)
                ComboBox1.Enabled = False
                ComboBox2.Enabled = False
                Jtime.Enabled = False
                Button1.Text = LngBD(4)
                ' Hiding during Load does not last, so StartHidden makes Form1_Shown hide the form
                ' again.
                StartHidden = True
                If CheckBox1.CheckState = CheckState.Checked Then
                    NotifyIcon1.Visible = True
                Else
                    NotifyIcon1.Visible = False
                End If
                Me.Visible = False
                Exit For
            End If
            i = i + 1
            If i > 3 Then Exit For

        Next

        LoadEnd = True

    End Sub

    ''' <summary>
    ''' Refills ComboBox2 for the chosen mode and returns Mode unchanged. Mode 0 shows one disabled
    ''' "All days" item, mode 1 shows seven weekday names starting Monday, and mode 2 shows 31
    ''' numbers plus the last-day entry at index 31.
    ''' </summary>
    Public Function SetFrequency(ByVal Mode As Integer) As Integer
        Dim I As Integer

        Select Case Mode
            Case 0
                ComboBox2.Items.Clear()
                ComboBox2.Items.Add(LngBD(14))
                ComboBox2.SelectedIndex = 0
                ComboBox2.Enabled = False
            Case 1
                ComboBox2.Enabled = True
                ComboBox2.Items.Clear()
                For I = 1 To 7
                    ComboBox2.Items.Add(UFirst(WeekdayName(I, False, FirstDayOfWeek.Monday)))
                Next
                ' During Load the selection is left to Form1_Load. Afterwards the remembered
                ' weekday is restored on each switch.
                If LoadEnd Then
                    ComboBox2.SelectedIndex = WDay

                End If

            Case 2
                ComboBox2.Enabled = True
                ComboBox2.Items.Clear()
                For I = 1 To 31
                    ComboBox2.Items.Add(I.ToString)
                Next
                ComboBox2.Items.Add(LngBD(7))
                If LoadEnd Then
                    ComboBox2.SelectedIndex = MDay

                End If
        End Select
        Return Mode
    End Function

    ''' <summary>
    ''' Toggles scheduling. Enabling locks the inputs and registers autostart, disabling unlocks
    ''' them and unregisters. StartOnce is cleared either way so a fresh start may fire within the
    ''' current minute.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        StartOnce = False
        If Timer1.Enabled = True Then
            Timer1.Enabled = False
            Label4.Text = LngBD(6)
            ComboBox1.Enabled = True
            ComboBox2.Enabled = True
            Jtime.Enabled = True
            Button1.Text = LngBD(3)
            DelFromReg()

        Else
            Timer1.Enabled = True
            Label4.Text = LngBD(5)
            ComboBox1.Enabled = False
            ComboBox2.Enabled = False
            Jtime.Enabled = False
            Button1.Text = LngBD(4)
            AddInReg()
        End If
    End Sub

    ''' <summary>
    ''' Saving here also runs during Load, which rewrites the value just read.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        SetFrequency(ComboBox1.SelectedIndex)
        IniWork.writeINI(AppPath & "\Data\Config.set", "Schedule", "Freq", ComboBox1.SelectedIndex.ToString, False)
    End Sub

    ''' <summary>
    ''' The parameter selects English, but the file branch reads from the LngPath field. Afterwards
    ''' the combo items and captions are rebuilt, which clears ComboBox1's selection.
    ''' </summary>
    Public Function GetLanguage(ByVal Lng As String) As String
        If LCase(Lng) = LCase("English") Or LngPath = "Default" Then
            LngBD(0) = "Frequency:"
            LngBD(1) = "Day:"
            LngBD(2) = "Time:"
            LngBD(3) = "Enable"
            LngBD(4) = "Disable"
            LngBD(5) = "Works"
            LngBD(6) = "Stopped"
            LngBD(7) = "Last day of month"
            LngBD(8) = "Stop and Close"
            LngBD(9) = "Daily"
            LngBD(10) = "Weekly"
            LngBD(11) = "Monthly"
            LngBD(12) = "Show icon in system tray"
            LngBD(13) = "Options"
            LngBD(14) = "All days"
        Else

            For i As Integer = 0 To 15
                LngBD(i) = IniWork.sGetINI(LngPath, "Schedule", i.ToString, "-")
            Next
        End If


        ComboBox1.Items.Clear()
        ComboBox1.Items.Add(LngBD(9))
        ComboBox1.Items.Add(LngBD(10))
        ComboBox1.Items.Add(LngBD(11))


        Label1.Text = LngBD(0)
        Label2.Text = LngBD(1)
        Label3.Text = LngBD(2)
        Button1.Text = LngBD(3)
        Label4.Text = LngBD(6)
        ToolStripMenuItem1.Text = LngBD(13)
        ToolStripMenuItem2.Text = LngBD(8)

        CheckBox1.Text = LngBD(12)

    End Function

    ''' <summary>
    ''' Runs only while scheduling is enabled. The time is built as hour and two-digit minute, for
    ''' example "17:30", and must equal Jtime's text exactly.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        On Error Resume Next
        Dim Time As String = Now.Hour & ":" & Format(Now.Minute, "00")

        ' Leaving the target minute re-arms the launch for its next occurrence.
        If Time.ToLower <> Jtime.Text.ToLower Then StartOnce = False

        ' A launch can happen only in the first ten seconds of a minute. With Jtime "17:30", a
        ' tick at 17:30:04 launches and sets StartOnce, and the reset above clears it again at
        ' 17:31.
        If Now.Second < 10 Then
            If StartOnce = False Then
                Select Case ComboBox1.SelectedIndex
                    Case 0
                        If Time.ToLower = Jtime.Text.ToLower Then
                            StartOnce = True
                            Process.Start(IO.Path.Combine(AppPath, "JCleaner.exe"), "-schedule")

                        End If
                    Case 1
                        ' DayOfWeek gives Sunday as 0, which becomes 7 so that it lines up with
                        ' WeekdayName numbering, where 1 is Monday.
                        Dim DayNum As Integer = Now.DayOfWeek
                        If DayNum = 0 Then DayNum = 7
                        If Time.ToLower = Jtime.Text.ToLower Then
                            ' The weekday names match ComboBox2's items apart from UFirst's
                            ' capital letter, which lower-casing cancels out.
                            If WeekdayName(DayNum, False, FirstDayOfWeek.Monday).ToLower = ComboBox2.Text.ToLower Then
                                StartOnce = True
                                Process.Start(IO.Path.Combine(AppPath, "JCleaner.exe"), "-schedule")
                            End If
                        End If

                    Case 2
                        If Time.ToLower = Jtime.Text.ToLower Then
                            ' Index 31 fires when today's day equals the month length, for example
                            ' on day 30 of a 30-day month. Otherwise the day number text must
                            ' equal the selected item.
                            If ComboBox2.SelectedIndex = 31 Then
                                If Now.Day.ToString = System.DateTime.DaysInMonth(Now.Year, Now.Month) Then
                                    StartOnce = True
                                    Process.Start(IO.Path.Combine(AppPath, "JCleaner.exe"), "-schedule")
                                End If
                            Else
                                If Now.Day.ToString = ComboBox2.Text Then
                                    StartOnce = True
                                    Process.Start(IO.Path.Combine(AppPath, "JCleaner.exe"), "-schedule")
                                End If
                            End If
                        End If
                End Select
            End If
        End If

    End Sub

    ''' <summary>
    ''' Upper-cases only the first character, so "monday" becomes "Monday". Empty or null input
    ''' gives an empty string.
    ''' </summary>
    Private Shared Function UFirst(ByVal value As String) As String
        If String.IsNullOrEmpty(value) Then
            Return String.Empty
        Else
            Return Char.ToUpper(value(0)) & value.Substring(1)
        End If
    End Function

    ''' <summary>
    ''' Saves the index under Day or MDay depending on the frequency. Mode 0 saves nothing.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        If LoadEnd = True Then
            Select Case ComboBox1.SelectedIndex
                Case 1
                    IniWork.writeINI(AppPath & "\Data\Config.set", "Schedule", "Day", ComboBox2.SelectedIndex.ToString, False)
                    WDay = ComboBox2.SelectedIndex
                Case 2
                    IniWork.writeINI(AppPath & "\Data\Config.set", "Schedule", "MDay", ComboBox2.SelectedIndex.ToString, False)
                    MDay = ComboBox2.SelectedIndex

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Saves Jtime's text, which Timer1_Tick compares with the current time.
    ''' </summary>
    Private Sub Jtime_ValueChanged(sender As Object, e As EventArgs) Handles Jtime.ValueChanged
        If LoadEnd = True Then

            IniWork.writeINI(AppPath & "\Data\Config.set", "Schedule", "Time", Jtime.Text, False)
        End If
    End Sub

    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        If Me.WindowState = FormWindowState.Minimized Then
            ' Only the tray icon can bring a hidden window back, so without it the window stays
            ' minimized.
            If CheckBox1.CheckState = CheckState.Checked Then
                NotifyIcon1.Visible = True
                Me.Hide()
            Else
                NotifyIcon1.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Show alone would leave a minimized form minimized, so the window state is reset as well.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Me.Show()
        Me.WindowState = FormWindowState.Normal

    End Sub

    ''' <summary>
    ''' Moves focus off the button after a click.
    ''' </summary>
    Private Sub Button1_MouseUp(sender As Object, e As MouseEventArgs) Handles Button1.MouseUp
        Label4.Focus()
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Me.Show()
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Unregisters autostart and ends the process with End, which skips Form1_Closing and so cannot
    ''' be cancelled into hiding.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        NotifyIcon1.Visible = False
        DelFromReg()
        End
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        IniWork.writeINI(AppPath & "\Data\Config.set", "Schedule", "TrayIcon", CheckBox1.CheckState, False)
        If CheckBox1.CheckState = CheckState.Checked Then
            NotifyIcon1.Visible = True
        Else
            NotifyIcon1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' While the timer runs, closing is turned into hiding, so the schedule keeps running.
    ''' </summary>
    Private Sub Form1_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Timer1.Enabled = True Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub


    ''' <summary>
    ''' The "-M" argument makes the next start enter scheduled mode hidden. Any error is ignored.
    ''' </summary>
    Public Sub AddInReg()
        On Error Resume Next
        ' When GetOSv reports a major version of 6 or more, WTask handles registration. Otherwise
        ' a value is written under the current user's Run key, with the executable path in quotes.
        If Convert.ToInt32(Val(WTask.GetOSv)) >= 6 Then
            WTask.AddTask("-M")
        Else
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run", "JCleaner: Schedule", """" & Application.ExecutablePath & """" & " -M")

        End If
    End Sub

    Public Sub DelFromReg()
        On Error Resume Next

        If Convert.ToInt32(Val(WTask.GetOSv)) >= 6 Then
            WTask.DelTask()
        Else
            ' Removes the same Run value that AddInReg writes. On Error Resume Next suppresses the
            ' failure when it is absent.
            Dim RegKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
            RegKey.DeleteValue("JCleaner: Schedule")
            RegKey.Close()
        End If
    End Sub

    ''' <summary>
    ''' Applies the hiding that StartHidden requested during Load.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If StartHidden = True Then Me.Hide()

    End Sub
End Class
