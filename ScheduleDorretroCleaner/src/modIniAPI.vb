Imports Schedule_Dorretro_Cleaner.WTask
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

Module IniWork
    '以下是API宣告段
    '將一項寫入INI檔案
    Private Declare Unicode Function WritePrivateProfileStringW Lib "kernel32.dll" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Private Declare Unicode Function GetPrivateProfileStringW Lib "kernel32.dll" (ByVal lpAppName As String,
                                                                   ByVal lpKeyName As String,
                                                                   ByVal lpDefault As String,
                                                                   ByVal lpReturnedString As String,
                                                                   ByVal nSize As Integer,
                                                                   ByVal lpFileName As String) As Integer
    ' The same call with a null key pointer, which lists a section's keys: a Nothing String in
    ' the Declare above fails under Mono once the call returns.
    Private Declare Unicode Function GetPrivateProfileKeysW Lib "kernel32.dll" Alias "GetPrivateProfileStringW" (ByVal lpAppName As String, ByVal lpKeyName As IntPtr, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Sub Release Lib "kernel32" Alias "RtlZeroMemory" (ByVal dest As Integer, ByVal dwLen As Integer) '刪除申請的動態記憶體內容
    '以上是API宣告段
    '宣告好變數名字後，利用這些變數對 API再做包裝，方便呼叫。

    Public Sub writeINI(ByVal sINIFile As String, ByVal sSection As String, ByVal sKey As String, ByVal sValue As String, Optional ByVal DELETE As Boolean = False)
        On Error Resume Next
        Dim r As Integer
        Dim t As String
        ' Creates the file if it is missing so the API has a target; a new file starts with a
        ' UTF-16 byte order mark, which keeps the W profile API writing Unicode.
        Dim z As New StreamWriter(sINIFile, True, Encoding.Unicode) 'False為重建，Ture為續加
        z.Close()
        t = sValue
        ' 3.	將INI檔中的歸位符號設定為空白
        For r = 1 To Len(sValue)
            ' An INI value must stay on one line, so each CR or LF becomes a space. "a" CR LF "b"
            ' turns into "a  b", keeping the length.
            If (Mid(sValue, r, 1) = Chr(13)) Or (Mid(sValue, r, 1) = Chr(10)) Then Mid(t, r) = " "
        Next r
        If Not DELETE Then
            r = WritePrivateProfileStringW(New String(sSection.ToCharArray), New String(sKey.ToCharArray), New String(t.ToCharArray), New String(sINIFile.ToCharArray))
        Else
            ' A Nothing value makes the API delete the key.
            r = WritePrivateProfileStringW(New String(sSection.ToCharArray), New String(sKey.ToCharArray), Nothing, New String(sINIFile.ToCharArray))
        End If
    End Sub

    Public Function sGetINI(ByVal sINIFile As String, ByVal sSection As String, ByVal sKey As String, ByVal sdefault As String) As String
        On Error Resume Next
        ' Values longer than 8192 characters come back cut short, and TrimNullV cuts at the first
        ' null.
        Dim sTemp As String = Space(8192)
        GetPrivateProfileStringW(New String(sSection.ToCharArray), New String(sKey.ToCharArray), New String(sdefault.ToCharArray), sTemp, 8192, New String(sINIFile.ToCharArray))
        Return TrimNullV(sTemp)
    End Function

    Public Function sGetINIAllKeyInSection(ByVal sINIFile As String, ByVal sSection As String) As String()
        On Error Resume Next
        Dim sTemp As String = Space(8192)
        Dim nLength As Integer
        ' A Nothing key returns every key name in the section, each ended by a null. For keys a
        ' and b the buffer holds "a\0b\0", so nLength is 4.
        nLength = GetPrivateProfileKeysW(New String(sSection.ToCharArray), IntPtr.Zero, New String("".ToCharArray), sTemp, 8192, New String(sINIFile.ToCharArray))
        sTemp = Microsoft.VisualBasic.Left(sTemp, nLength)
        If Len(sTemp) > 1 Then
            ' Drops the last null so Split gives {"a","b"} with no empty trailing entry. An empty
            ' section still yields one empty string.
            If Mid(sTemp, Len(sTemp), 1) = Chr(0) Then
                sTemp = Microsoft.VisualBasic.Left(sTemp, nLength - 1)
            End If
        End If
        Return Split(sTemp, vbNullChar)
    End Function
    Public Function TrimNullV(ByVal startstr As String) As String
        On Error Resume Next
        Dim pos1 As Int32
        pos1 = InStr(startstr, vbNullChar)
        ' InStr returns 0 when there is no null, which counts as False.
        If pos1 Then
            TrimNullV = Left(startstr, pos1 - 1)
        Else
            TrimNullV = startstr
        End If
    End Function

    Public Function initfile(ByVal FileName As String) As Boolean
        On Error Resume Next
        If (Trim(FileName) = "") Then Return True '檔案名為空，回傳為檔案存在
        If (Dir(FileName) <> "") Then Return True '檔案存在，並沒有空白檔案 返回為真
        Return False '其他行為，返回 初始化檔案 為假
    End Function
End Module

Module WTask
    Private Const TriggerTypeLogon As Integer = 9
    Private Const TriggerTypeBoot As Integer = 8

    Public Function DelTask() As Boolean
        On Error Resume Next

        ' The name must match the one AddTask registers. /f skips the confirmation prompt, and
        ' Shell does not wait for schtasks to finish.
        Shell("schtasks.exe /delete /tn ""JCleaner - Schedule"" /f", AppWinStyle.Hide)
    End Function


    Public Function AddTask(ByVal ArgStr As String) As Boolean
        On Error Resume Next

        Dim schService As Object
        Dim newTask As Object       ' New task ( holds registration info, principal, settings and triggers and actions)
        Dim logonTrigger As Object  ' Represents a Logon trigger - instructs windows to run action
        Dim startAppAction As Object 'Represents a Action - Run a Commandline
        Dim rootFolder As Object
        Dim regResult As Object 'Result

        schService = CreateObject("Schedule.Service")
        schService.Connect() 'Open empty Task Object on Schedule.Service
        'Reference - Schedule.Service: https://msdn.microsoft.com/en-us/library/windows/desktop/aa380368(v=vs.85).aspx
        newTask = schService.NewTask(0) '<- not flag

        newTask.RegistrationInfo.Author = "Dorretro"
        newTask.RegistrationInfo.Description = "JCleaner: Schedule"

        'AC
        newTask.Settings.DisallowStartIfOnBatteries = False
        newTask.Settings.StopIfGoingOnBatteries = False
        newTask.settings.ExecutionTimeLimit = "PT0S" 'No Limit
        newTask.settings.AllowHardTerminate = False
        'XP
        newTask.Settings.Compatibility = 2 '- TASK_COMPATIBILITY_V2 - Tasks configured for Windows Vista or Windows Server 2008
        newTask.Principal.RunLevel = 1 'TASK_RUNLEVEL_HIGHEST - Tasks will run with the highest available privileges


        'Windows XP: This parameter is not supported.
        logonTrigger = newTask.triggers.Create(TriggerTypeLogon)  '- Starts the task when a specific user logs on.
        logonTrigger.Id = "LogonTriggerId"

        ' Add an Action to our task
        startAppAction = newTask.Actions.Create(0)
        startAppAction.Id = "StartApp"
        startAppAction.Path = Application.ExecutablePath
        startAppAction.Arguments = ArgStr

        rootFolder = schService.GetFolder("\") 'root
        ' Flag 6 replaces a task of the same name. Logon type 3 with no user runs the task in the
        ' session of whoever logs on.
        regResult = rootFolder.RegisterTaskDefinition("JCleaner - Schedule",
                                 newTask,
                                 6, ' CREATE_OR_UPDATE
                                 Nothing, ' No user!
                                 Nothing, ' No password/token
                                 3, ' TASK_LOGON_INTERACTIVE_TOKEN
                                 "")
        ' RegisterTaskDefinition returns the registered task; when the task is not registered,
        ' regResult stays Nothing and the result is False.
        AddTask = regResult IsNot Nothing

    End Function

    Public Function GetOSv() As String
        On Error Resume Next
        ' If reading the OS version raises, the error is skipped and "6" is returned.
        Dim OSVersion As String = 6 'Default is Vista
        OSVersion = My.Computer.Info.OSVersion

        Return OSVersion
    End Function
End Module
