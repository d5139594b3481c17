''' <summary>
''' Adds a user file type to the disk cleaner's list (Form14.ListView10), checked, which saves it
''' under [DCUserFileType]; an empty entry adds nothing.
''' </summary>
Public Class Form18
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As New TextBox With {.Location = New Point(10, 12), .Size = New Size(260, 23)}
    ''' <summary>
    ''' Its DialogResult closes a modal dialog on any click, so a blank entry closes it without
    ''' adding anything.
    ''' </summary>
    Friend WithEvents Button1 As New Button With {.Location = New Point(110, 46), .Size = New Size(80, 26), .DialogResult = DialogResult.OK}
    Friend WithEvents Button2 As New Button With {.Location = New Point(190, 46), .Size = New Size(80, 26), .DialogResult = DialogResult.Cancel, .Text = "Cancel"}

    Private Sub Form18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientSize = New Size(280, 82)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Controls.AddRange(New Control() {TextBox1, Button1, Button2})
        Me.AcceptButton = Button1 : Me.CancelButton = Button2
        Me.Text = LanguageBD(390) : Button1.Text = LanguageBD(127)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Trim makes an all-space entry count as blank, and the trimmed text is what gets added.
        If Trim(TextBox1.Text) = "" Then Exit Sub
        ' Form14 names its default instance, so the row lands in the same window that other code
        ' reaches as Form14.
        With Form14.ListView10.Items.Add(Trim(TextBox1.Text))
            .IndentCount = 1
            .Checked = True
        End With
    End Sub
End Class
