''' <summary>
''' The main window. Its start loads SettingAPP and LanguageBD; its members apply what the
''' Settings window (Form14) chooses: header colour, progress bar colour, icon size, columns,
''' title picture and the place of the button row.
''' </summary>
Public Class Form1
    Private ReadOnly HeaderBase As Color = Color.FromArgb(54, 96, 146)

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSettings()
        LoadLanguage()
        SetLanguage()
        LinkLabel5.Text = Environment.UserName
        If SettingAPP(46) = "1" Then
            Me.Size = New Size(Val(sGetINI(AppPath() & ConfPath, "UI", "WinW", Me.Width)), Val(sGetINI(AppPath() & ConfPath, "UI", "WinH", Me.Height)))
        End If
        If SettingAPP(47) = "1" Then PictureBox1.Visible = True : MenuStrip1.Visible = False
        SetHeaders(SettingAPP(50))
        SetPB(SettingAPP(82))
        SetIcons(0)
        SetCTRL(0)
        SetBtnPos()
        ResizedForm()
        CydetraProgLoadComplete = 7
    End Sub

    ''' <summary>Captions from LanguageBD by each control's Tag; a blank entry keeps the designer text.</summary>
    Public Sub SetLanguage()
        For Each Item As ToolStripItem In {ToolStripMenuItem1, SettingsToolStripMenuItem, OneClickToolStripMenuItem}
            If Trim(LanguageBD(Val(Item.Tag))) <> "" Then Item.Text = LanguageBD(Val(Item.Tag))
        Next
        For Each Ctrl As Control In EnumerateAllControlsOnAForm(Me)
            If Ctrl.Tag <> "" AndAlso Trim(LanguageBD(Val(Ctrl.Tag))) <> "" Then Ctrl.Text = LanguageBD(Val(Ctrl.Tag))
        Next
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If SettingAPP(46) = "1" Then
            writeINI(AppPath() & ConfPath, "UI", "WinW", Me.Width.ToString, False)
            writeINI(AppPath() & ConfPath, "UI", "WinH", Me.Height.ToString, False)
        End If
    End Sub

    Private Sub Settings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click, Button1.Click
        GlobalVar.SelSettingMenu = 0
        Form14.ShowDialog(Me)
        Form14.Dispose()
    End Sub

    Private Sub OneClick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneClickToolStripMenuItem.Click, Button2.Click
        GlobalVar.SelSettingMenu = 7
        Form14.ShowDialog(Me)
        Form14.Dispose()
    End Sub

    Private Sub Form1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ResizedForm()
    End Sub

    ''' <summary>Header colour: 0 to 3 the presets, 4 the base colour shifted by H/S/L in SettingAPP(68-70).</summary>
    Public Sub SetHeaders(ByVal Choice As String)
        Select Case Val(Choice)
            Case 1 : PictureBox2.BackColor = Color.FromArgb(91, 155, 213)
            Case 2 : PictureBox2.BackColor = Color.FromArgb(31, 56, 100)
            Case 3 : PictureBox2.BackColor = Color.FromArgb(84, 130, 53)
            Case 4 : PictureBox2.BackColor = ShiftHSL(HeaderBase, Val(SettingAPP(68)), Val(SettingAPP(69)), Val(SettingAPP(70)))
            Case Else : PictureBox2.BackColor = HeaderBase
        End Select
        LinkLabel5.BackColor = PictureBox2.BackColor
    End Sub

    Private Function ShiftHSL(ByVal Base As Color, ByVal H As Double, ByVal S As Double, ByVal L As Double) As Color
        Dim Hue As Double = (Base.GetHue + H + 360) Mod 360
        Dim Sat As Double = Math.Min(1, Math.Max(0, Base.GetSaturation + S / 100))
        Dim Lum As Double = Math.Min(1, Math.Max(0, Base.GetBrightness + L / 100))
        Dim C As Double = (1 - Math.Abs(2 * Lum - 1)) * Sat
        Dim X As Double = C * (1 - Math.Abs((Hue / 60) Mod 2 - 1))
        Dim RGB As Double() = Choose(Int(Hue / 60) + 1, {C, X, 0}, {X, C, 0}, {0, C, X}, {0, X, C}, {X, 0, C}, {C, 0, X})
        Return Color.FromArgb(CInt((RGB(0) + Lum - C / 2) * 255), CInt((RGB(1) + Lum - C / 2) * 255), CInt((RGB(2) + Lum - C / 2) * 255))
    End Function

    ''' <summary>Progress bar colour: 0 dark, 1 green, 2 blue, 3 purple, 4 the user colour in SettingAPP(83).</summary>
    Public Sub SetPB(ByVal Style As String)
        Select Case Val(Style)
            Case 1 : ProgressBar2.ForeColor = Color.ForestGreen
            Case 2 : ProgressBar2.ForeColor = Color.RoyalBlue
            Case 3 : ProgressBar2.ForeColor = Color.MediumPurple
            Case 4 : ProgressBar2.ForeColor = Color.FromArgb(CInt(SettingAPP(83)))
            Case Else : ProgressBar2.ForeColor = Color.DimGray
        End Select
    End Sub

    ''' <summary>Icons in the lists: 20x20 px, or 16x16 px when SettingAPP(71) is 1.</summary>
    Public Sub SetIcons(ByVal Param As Integer)
        ImageList1.Images.Clear()
        ImageList1.ImageSize = If(SettingAPP(71) = "1", New Size(16, 16), New Size(20, 20))
        ImageList1.Images.Add(My.Resources.reg20)
        ImageList1.Images.Add(My.Resources.Sd20)
        ImageList1.Images.Add(My.Resources.hl20)
        For Each LV As ListView In {ListView1, ListView2, ListView3}
            LV.SmallImageList = ImageList1
        Next
    End Sub

    ''' <summary>Stretches the last column of each list to its width, unless SettingAPP(66) fixes them.</summary>
    Public Sub ResizedForm()
        If SettingAPP(66) = "1" Then SetDefColumNoAuto() : Exit Sub
        For Each LV As ListView In {ListView1, ListView2, ListView3}
            LV.Columns(0).Width = 250
            LV.Columns(1).Width = Math.Max(100, TabControl1.Width - 250 - 30)
        Next
    End Sub

    Public Sub SetDefColumNoAuto()
        For Each LV As ListView In {ListView1, ListView2, ListView3}
            LV.Columns(0).Width = 250
            LV.Columns(1).Width = 300
        Next
    End Sub

    ''' <summary>
    ''' Places the button row above TabControl1 when SettingAPP(49) is 1, else below it, with
    ''' SettingAPP(74) px more between the buttons; TabControl1 starts below the title picture.
    ''' </summary>
    Public Sub SetBtnPos()
        Dim TopY As Integer = PictureBox2.Bottom + If(PictureBox1.Visible, PictureBox1.Height, 4)
        Dim BtnY As Integer
        If SettingAPP(49) = "1" Then
            BtnY = TopY : TopY += Button1.Height + 6
            TabControl1.Height = ClientSize.Height - TopY - 6
        Else
            TabControl1.Height = ClientSize.Height - TopY - Button1.Height - 12
            BtnY = TopY + TabControl1.Height + 6
        End If
        TabControl1.Top = TopY
        Button1.Location = New Point(8, BtnY)
        Button2.Location = New Point(Button1.Right + 6 + Val(SettingAPP(74)), BtnY)
        Button1.Anchor = If(SettingAPP(49) = "1", AnchorStyles.Top, AnchorStyles.Bottom) Or AnchorStyles.Left
        Button2.Anchor = Button1.Anchor
    End Sub

    ''' <summary>Shows the chosen tab and its controls.</summary>
    Public Sub SetCTRL(ByVal Index As Integer)
        TabControl1.SelectedIndex = Index
        For Each Page As TabPage In TabControl1.TabPages
            For Each Ctrl As Control In Page.Controls
                Ctrl.Visible = (TabControl1.TabPages.IndexOf(Page) = Index)
            Next
        Next
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        SetCTRL(TabControl1.SelectedIndex)
    End Sub

    ''' <summary>Puts the Settings menu (Form14.GroupBox4) below the header while the main window hosts it.</summary>
    Public Sub SetSettingPos()
        Form14.GroupBox4.Location = New Point(0, TabControl1.Top)
    End Sub
End Class
