' Form14 is a settings window whose load routine builds its lists, fills ListView1 with icons and
' translated captions, and then opens an initial settings page. Form14_Load hands off to LoadForm,
' which lays out and styles the controls, then calls SetLanguage to apply captions from
' LanguageBD. SetLanguage also positions LinkLabel45 and ComboBox7 against their neighbours.
' LoadCompleteV is 0 for the whole setup and becomes 1 only as the last step, after
' GlobalVar.SelSettingMenu has chosen the first page. LinkLabel45 opens Form7 as a modal dialog
' after setting CurrentIgnoreType to 1.
Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListView8 As System.Windows.Forms.ListView
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VTabControl1 As WindowsApplication1.VTabControl
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents ListView10 As System.Windows.Forms.ListView
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox

#Region "GlobalVar"
#End Region

#Region "Enable/Disable/Delete Other Settings."

#Region "Delete List Ignore List"
    Private Sub LinkLabel45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel45.Click
        ' Set before the dialog opens, so the value is in place for the whole time Form7 is shown.
        CurrentIgnoreType = 1
        Form7.ShowDialog(GroupBox6.Parent)
        ' Disposing after the modal dialog returns means the next click gets a freshly created
        ' Form7.
        Form7.Dispose()
    End Sub
#End Region
#End Region

#Region "Subs"
    Public Sub SetLanguage()
        ' Any failing statement is skipped and the next caption is still applied, so a missing
        ' column, tab or entry leaves only that one caption untranslated.
        On Error Resume Next
        Me.Text = LanguageBD(230)
        Me.ListView1.Columns(0).Text = LanguageBD(104)
        Me.ListView10.Columns(0).Text = LanguageBD(390)
        Me.ListView8.Columns(0).Text = LanguageBD(91)
        Me.ToolStripMenuItem8.Text = LanguageBD(101)
        Me.ToolStripMenuItem9.Text = LanguageBD(102)
        Me.ToolStripMenuItem10.Text = LanguageBD(301)
        Me.ToolStripMenuItem5.Text = LanguageBD(101)
        Me.ToolStripMenuItem6.Text = LanguageBD(102)
        Me.ToolStripMenuItem7.Text = LanguageBD(301)
        Me.ToolStripMenuItem1.Text = LanguageBD(101)
        Me.ToolStripMenuItem2.Text = LanguageBD(102)
        Me.ToolStripMenuItem3.Text = LanguageBD(301)
        Me.AddToolStripMenuItem.Text = LanguageBD(127)
        Me.DeleteToolStripMenuItem.Text = LanguageBD(121)
        Me.Label56.Text = LanguageBD(82) & ":"
        Me.Label57.Text = LanguageBD(83) & ":"
        Me.CheckBox13.Text = LanguageBD(119) & "*"
        Me.VTabControl1.TabPages(0).Text = LanguageBD(389)
        Me.VTabControl1.TabPages(1).Text = LanguageBD(296)
        Dim I As Int32
        ' Entries 105 through 116 map to ListView1 items 0 through 11; for example,
        ' LanguageBD(105) becomes the caption of item 0.
        For I = 105 To 116
            Me.ListView1.Items(I - 105).Text = LanguageBD(I)
        Next
        Dim strLang As String
        For Each Ctrl As Control In EnumerateAllControlsOnAForm(Me)
            ' Only controls with a non-empty Tag are translated; a blank translation, or a Tag that
            ' names no entry, keeps the designer text.
            If Ctrl.Tag <> "" Then
                ' Clearing strLang first matters under Resume Next: if CInt or the lookup fails,
                ' strLang stays empty and the Continue For below skips the control, instead of
                ' reusing the previous control's text.
                strLang = ""
                strLang = LanguageBD(CInt(Ctrl.Tag))
                If Trim(strLang) = "" Then Continue For
                Ctrl.Text = strLang
            End If
        Next

        ' Right-aligns the link with an 18 px margin; for example, a 400 px group box and an 80 px
        ' link give Left = 302.
        LinkLabel45.Left = GroupBox6.Width - LinkLabel45.Width - 18

#Region "ReBuild ComboBox7"
        ' Places the combo box 10 px to the right of Label53's right edge, so it follows the
        ' label's translated width.
        ComboBox7.Left = Label53.Left + Label53.Width + 10
#End Region
    End Sub
#End Region

    Public Sub LoadForm()
        Me.Icon = Form1.Icon
        LoadCompleteV = 0
        ' Double buffering, with all painting done in WM_PAINT, reduces flicker while the lists
        ' are rebuilt.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

#Region "FormDEFSETTING14 Setting"
        ' The links form a column with a 37 px pitch; if LinkLabel19.Top is 10, the ninth link
        ' below it, LinkLabel3, lands at 10 + 9 × 37 = 343.
        Me.LinkLabel20.Top = Me.LinkLabel19.Top + 37
        Me.LinkLabel22.Top = Me.LinkLabel20.Top + 37
        Me.LinkLabel24.Top = Me.LinkLabel22.Top + 37
        Me.LinkLabel25.Top = Me.LinkLabel24.Top + 37
        Me.LinkLabel26.Top = Me.LinkLabel25.Top + 37
        Me.LinkLabel27.Top = Me.LinkLabel26.Top + 37
        Me.LinkLabel40.Top = Me.LinkLabel27.Top + 37
        Me.LinkLabel5.Top = Me.LinkLabel40.Top + 37
        Me.LinkLabel3.Top = Me.LinkLabel5.Top + 37

        ' Each control's SendMessage result is stored in the ListLVDefStyle14 slot whose index
        ' matches the later SetWinStyle call (0, 1 and 8).
        ListLVDefStyle14(0) = SendMessage(ListView1.Handle, &H1037, 0, 0&)
        ListLVDefStyle14(1) = SendMessage(ListView10.Handle, &H1037, 0, 0&)
        ListLVDefStyle14(8) = SendMessage(ListView8.Handle, &H1037, 0, 0&)
        ListLVDefStyle14(10) = SendMessage(TreeView1.Handle, &H112D, 0, 0&)

        ListView1.SmallImageList = ImageList1
        ListView10.SmallImageList = ImageList1
        ListView8.SmallImageList = ImageList1

        ' The order of these Add calls sets the image indexes 0–11 used in the loop below, so
        ' reordering them changes each item's icon.
        ImageList1.Images.Add(My.Resources.ac20)
        ImageList1.Images.Add(My.Resources.Ft20)
        ImageList1.Images.Add(My.Resources.ap20)
        ImageList1.Images.Add(My.Resources.su20)
        ImageList1.Images.Add(My.Resources.Sd20)
        ImageList1.Images.Add(My.Resources.un20)
        ImageList1.Images.Add(My.Resources.hl20)
        ImageList1.Images.Add(My.Resources.w20)
        ImageList1.Images.Add(My.Resources.Fn20)
        ImageList1.Images.Add(My.Resources.hp20)
        ImageList1.Images.Add(My.Resources.so20)
        ImageList1.Images.Add(My.Resources.ds20)

        Dim I As Int32
        ' This loop assumes ListView1 already holds at least 12 items.
        For I = 0 To 11
            ListView1.Items(I).ImageIndex = I
        Next

#End Region


#Region "SetComtrols"
        REparentLV()
        SetLanguage()

        ' Applies the Explorer visual style to the tree view.
        Call SetWindowTheme(TreeView1.Handle, "explorer", vbNullString)

        SetWinStyle(0, True)
        SetWinStyle(1, True)
        SetWinStyle(8, True)
#End Region

#Region "End Setting [LME]"
        'This Section most be at the end of function.
        Select Case GlobalVar.SelSettingMenu
            ' Menu 7 opens the one-click page; any other value falls back to the page behind
            ' LinkLabel19, called directly as if it had been clicked.
            Case 7
                ShowOneClickMenu(0)
            Case Else
                LinkLabel19_Click(Me, EventArgs.Empty)
        End Select
#End Region
        GlobalVar.SettingAPP(100) = "1"
        ' Set last, so it only becomes 1 after the initial page has been shown.
        LoadCompleteV = 1
    End Sub


    Private Sub Form14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadForm()
    End Sub
End Class
