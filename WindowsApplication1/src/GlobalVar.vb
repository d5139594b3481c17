''' <summary>
''' The globals that the windows share, and the start-up loading of SettingAPP from
''' Data\Config.set and of LanguageBD from Data\Language\&lt;[Language] Name&gt;.lng.
''' </summary>
Module GlobalVar
    <Runtime.InteropServices.DllImport("user32.dll")>
    Public Function SendMessage(ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function
    <Runtime.InteropServices.DllImport("uxtheme.dll", CharSet:=Runtime.InteropServices.CharSet.Unicode)>
    Public Function SetWindowTheme(ByVal hWnd As IntPtr, ByVal pszSubAppName As String, ByVal pszSubIdList As String) As Integer
    End Function

    Public SettingAPP(100) As String
    Public LanguageBD(460) As String
    Public SelSettingMenu As Integer = 0
    Public ConfPath As String = "Data\Config.set"
    ''' <summary>7 once the program has loaded its settings and language.</summary>
    Public CydetraProgLoadComplete As Integer = 0
    Public ScanDiskList() As String
    Public ScanHistoryCheck() As Integer
    Public ScanFileTypeCheck(7) As Integer
    Public theAPP As New List(Of AppSearchDB.AppDB)
    Public IgnLogFPATH As Integer = 0
    Public IgnWFullPath As Integer = 0
    Public BackupTyped As Double
    ''' <summary>The major version of the system; above 5 the lists get their own frames.</summary>
    Public OStype As Integer = Val(WTask.GetOSv)
    Public LV_Border_Color As Color = Color.FromArgb(200, 200, 200)
    ''' <summary>Which ignored list Form7 shows: 0 the registry cleaner's, 1 the disk cleaner's.</summary>
    Public CurrentIgnoreType As Integer = 0

    ''' <summary>
    ''' Slot|Section|Key|Default: where each SettingAPP slot is kept in Config.set. The Schedule
    ''' slots are the OneClick ones plus 28.
    ''' </summary>
    Private ReadOnly SettingKeys As String() = {
        "0|Language|Name|English", "19|History|CreateBackup|1", "20|General|AutoUpdate|1",
        "21|General|NoNewContent|0", "22|ScanRegSetting|CreateBackup|1", "23|ScanRegSetting|IgnoreRemovable|1",
        "24|Manual|CreateBackup|1", "25|Manual|CreateBackup1|1", "26|Uninstall|CreateBackup|1",
        "27|StartUP|CreateBackup|1", "28|OneClick|JRC|1", "29|OneClick|JDC|1", "30|OneClick|JHC|1",
        "31|OneClick|AutoDel|0", "32|OneClick|AutoReScan|1", "33|OneClick|SecToADel|10",
        "34|OneClick|MaxReScan|2", "35|OneClick|SearchType|0", "45|UI|ShowUname|1", "46|UI|SaveWinS|0",
        "47|UI|ShowTitle|0", "49|UI|ShowBtnTop|0", "50|UI|ImageH|0", "55|ScanRegSetting|IgnoredLogPathDS|0",
        "56|Schedule|JRC|1", "57|Schedule|JDC|1", "58|Schedule|JHC|1", "59|Schedule|AutoDel|0",
        "60|Schedule|AutoReScan|1", "61|Schedule|SecToADel|10", "62|Schedule|MaxReScan|2",
        "63|Schedule|ScanMode|0", "64|Schedule|ShowWindow|0", "65|ScanRegSetting|IgnoredWFullPath|0",
        "66|UI|DisableAStretchCol|0", "67|OneClick|StartPerform|0", "68|UI|HH|0", "69|UI|HS|0", "70|UI|HL|0",
        "71|UI|Isize|0", "74|UI|IX|1", "75|UI|HH|0", "76|UI|HS|0", "77|UI|HL|0", "82|UI|PB|0",
        "83|UI|PBc|-16744448"}

    ''' <summary>The install folder, ended by a separator.</summary>
    Public Function AppPath() As String
        Return Application.StartupPath & IO.Path.DirectorySeparatorChar
    End Function

    Public Sub LoadSettings()
        For Each SettingKey As String In SettingKeys
            Dim ArrData As String() = Split(SettingKey, "|")
            SettingAPP(Val(ArrData(0))) = sGetINI(AppPath() & ConfPath, ArrData(1), ArrData(2), ArrData(3))
        Next
        SettingAPP(100) = "0"
        IgnLogFPATH = Val(SettingAPP(55))
        IgnWFullPath = Val(SettingAPP(65))

        ' The lists that the Settings pages show come from Data\Lists.set; their checks from Config.set.
        Dim ListFile As String = AppPath() & "Data\Lists.set"
        Dim Items As String() = sGetINIAllKeyInSection(ListFile, "History")
        ReDim ScanHistoryCheck(UBound(Items))
        For I As Integer = 0 To UBound(Items)
            ScanHistoryCheck(I) = Val(sGetINI(AppPath() & ConfPath, "History", I.ToString, If(I = 2, "0", "1")))
        Next
        For I As Integer = 0 To 7
            ScanFileTypeCheck(I) = Val(sGetINI(AppPath() & ConfPath, "DiskCleaner", (I + 10000).ToString, "1"))
        Next
        Items = sGetINIAllKeyInSection(ListFile, "DiskList")
        ReDim ScanDiskList(UBound(Items))
        For I As Integer = 0 To UBound(Items)
            ' Key|Checked|Caption|TopNode; the check saved under [DiskCleaner] Key wins.
            Dim ArrData As String() = Split(sGetINI(ListFile, "DiskList", I.ToString, ""), "|")
            ArrData(1) = sGetINI(AppPath() & ConfPath, "DiskCleaner", ArrData(0), ArrData(1))
            ScanDiskList(I) = Join(ArrData, "|")
        Next
        theAPP.Clear()
        For Each Key As String In sGetINIAllKeyInSection(ListFile, "AppDB")
            If Key = "" Then Continue For
            theAPP.Add(New AppSearchDB.AppDB(sGetINI(ListFile, "AppDB", Key, "")))
        Next
    End Sub

    Public Sub LoadLanguage()
        Dim LngPath As String = AppPath() & "Data\Language\" & SettingAPP(0) & ".lng"
        For I As Integer = 0 To UBound(LanguageBD)
            LanguageBD(I) = sGetINI(LngPath, "Main", I.ToString, "")
        Next
    End Sub

    Public Function EnumerateAllControlsOnAForm(ByVal Parent As Control) As List(Of Control)
        Dim AllControls As New List(Of Control)
        For Each Ctrl As Control In Parent.Controls
            AllControls.Add(Ctrl)
            AllControls.AddRange(EnumerateAllControlsOnAForm(Ctrl))
        Next
        Return AllControls
    End Function
End Module
