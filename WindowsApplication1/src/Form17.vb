''' <summary>The Activation Center: it activates nothing.</summary>
Public Class Form17
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label With {.Location = New Point(10, 12), .Size = New Size(300, 40)}
    ''' <summary>
    ''' With DialogResult set to OK, a click closes the form when it is shown modally, so no Click
    ''' handler is needed.
    ''' </summary>
    Friend WithEvents Button1 As New Button With {.Location = New Point(230, 56), .Size = New Size(80, 26), .Text = "OK", .DialogResult = DialogResult.OK}

    Private Sub Form17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientSize = New Size(320, 92)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Controls.AddRange(New Control() {Label1, Button1})
        ' The title and the label share string 436, which stays empty when the language file lacks
        ' that key.
        Me.Text = LanguageBD(436) : Label1.Text = LanguageBD(436)
    End Sub
End Class
