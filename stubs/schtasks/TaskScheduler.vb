' Stand-in for the Windows task scheduler, which Mono does not have.
' ScheduleService is what CreateObject("Schedule.Service") makes: it holds only the members that
' WTask.AddTask calls, and registering a task writes it to the store, one file a task in the
' Tasks folder beside this assembly (its name, action path, arguments and trigger type).
' Main is schtasks.exe, which WTask.DelTask runs as "schtasks.exe /delete /tn NAME /f" to remove
' that task from the same store.
Imports System.Runtime.InteropServices

Public Module Store
    Public Function TaskFile(ByVal Name As String) As String
        Dim Folder As String = Path.Combine(Path.GetDirectoryName(GetType(Store).Assembly.Location), "Tasks")
        Directory.CreateDirectory(Folder)
        Return Path.Combine(Folder, Name & ".task")
    End Function

    Public Function Main(ByVal Args As String()) As Integer
        Dim Name As String = ""
        Dim Delete As Boolean = False
        For I As Integer = 0 To Args.Length - 1
            If Args(I).ToLower = "/delete" Then Delete = True
            If Args(I).ToLower = "/tn" AndAlso I < Args.Length - 1 Then Name = Args(I + 1)
        Next
        If Not Delete Or Name = "" Then
            Console.Error.WriteLine("Usage: schtasks /delete /tn NAME /f")
            Return 1
        End If
        If Not File.Exists(TaskFile(Name)) Then
            Console.Error.WriteLine("ERROR: The system cannot find the file specified.")
            Return 1
        End If
        File.Delete(TaskFile(Name))
        Console.WriteLine("SUCCESS: The scheduled task """ & Name & """ was successfully deleted.")
        Return 0
    End Function
End Module

<ProgId("Schedule.Service")>
Public Class ScheduleService
    Public Sub Connect()
    End Sub

    Public Function NewTask(ByVal Flags As Integer) As TaskDefinition
        Return New TaskDefinition
    End Function

    Public Function GetFolder(ByVal FolderPath As String) As TaskFolder
        Return New TaskFolder
    End Function
End Class

Public Class TaskDefinition
    Public RegistrationInfo As New Properties
    Public Settings As New Properties
    Public Principal As New Properties
    Public Triggers As New Collection(Of Trigger)
    Public Actions As New Collection(Of Action)
End Class

' Holds whatever AddTask sets on RegistrationInfo, Settings and Principal; the store keeps none of it.
Public Class Properties
    Public Author, Description, ExecutionTimeLimit As String
    Public DisallowStartIfOnBatteries, StopIfGoingOnBatteries, AllowHardTerminate As Boolean
    Public Compatibility, RunLevel As Integer
End Class

Public Class Collection(Of T As {New, Item})
    Public Items As New List(Of T)

    Public Function Create(ByVal Type As Integer) As T
        Dim NewItem As New T
        NewItem.Type = Type
        Items.Add(NewItem)
        Return NewItem
    End Function
End Class

Public Class Item
    Public Id As String
    Public Type As Integer
End Class

Public Class Trigger
    Inherits Item
End Class

Public Class Action
    Inherits Item
    Public Path, Arguments As String
End Class

Public Class TaskFolder
    Public Function RegisterTaskDefinition(ByVal Name As String, ByVal Definition As TaskDefinition, ByVal Flags As Integer, ByVal User As Object, ByVal Password As Object, ByVal LogonType As Integer, ByVal Sddl As String) As Object
        Dim Lines As New List(Of String)
        Lines.Add("Name=" & Name)
        For Each StartApp As Action In Definition.Actions.Items
            Lines.Add("Path=" & StartApp.Path)
            Lines.Add("Arguments=" & StartApp.Arguments)
        Next
        For Each OneTrigger As Trigger In Definition.Triggers.Items
            Lines.Add("Trigger=" & OneTrigger.Type)
        Next
        File.WriteAllLines(TaskFile(Name), Lines.ToArray)
        Return Definition
    End Function
End Class
