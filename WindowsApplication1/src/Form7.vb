''' <summary>
''' The ignored list of CurrentIgnoreType (0 the registry cleaner's, 1 the disk cleaner's): shows,
''' adds and removes its entries, kept as keys of [Ignore0] or [Ignore1] in Config.set.
''' </summary>
Public Class Form7
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListBox1 As New ListBox With {.Location = New Point(10, 10), .Size = New Size(360, 200)}
    Friend WithEvents TextBox1 As New TextBox With {.Location = New Point(10, 218), .Size = New Size(270, 23)}
    Friend WithEvents Button1 As New Button With {.Location = New Point(290, 216), .Size = New Size(80, 26)}
    Friend WithEvents Button2 As New Button With {.Location = New Point(290, 250), .Size = New Size(80, 26)}

    ''' <summary>
    ''' This is read at every call, so the section follows CurrentIgnoreType as it is then. For
    ''' example, 1 gives Ignore1.
    ''' </summary>
    Private Function Section() As String
        Return "Ignore" & CurrentIgnoreType.ToString
    End Function

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientSize = New Size(380, 286)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Controls.AddRange(New Control() {ListBox1, TextBox1, Button1, Button2})
        Me.Text = LanguageBD(103) : Button1.Text = LanguageBD(127) : Button2.Text = LanguageBD(121)
        ' Each key of the section is one ignored entry. Its value is not read, and empty keys are
        ' skipped.
        For Each Entry As String In sGetINIAllKeyInSection(AppPath() & ConfPath, Section)
            If Entry <> "" Then ListBox1.Items.Add(Entry)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Items.Contains compares whole strings exactly, so text that differs only in case counts
        ' as new.
        If Trim(TextBox1.Text) = "" Or ListBox1.Items.Contains(Trim(TextBox1.Text)) Then Exit Sub
        ' The trimmed text becomes the key, with 1 as its value, and the file is written before
        ' the list so both hold the entry.
        writeINI(AppPath() & ConfPath, Section, Trim(TextBox1.Text), "1", False)
        ListBox1.Items.Add(Trim(TextBox1.Text))
        TextBox1.Text = ""
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        ' The selected item is the key text as it was loaded or added, so it names the same key in
        ' the section.
        writeINI(AppPath() & ConfPath, Section, ListBox1.SelectedItem, "", True)
        ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
    End Sub
End Class
