Namespace AppSearchDB
    ''' <summary>
    ''' One record of the applications that the disk cleaner knows, from [AppDB] of Data\Lists.set
    ''' as App_id|iDataID|iDataName|iShowChildData|Default. SelForFind is "1" while it is chosen.
    ''' </summary>
    Public Class AppDB
        Public App_id As String
        Public iDataID As String
        Public iDataName As String
        Public iShowChildData As String
        Public DefaultSel As String
        Public SelForFind As String

        Public Sub New(ByVal Record As String)
            Dim ArrData As String() = Split(Record & "||||", "|")
            App_id = ArrData(0) : iDataID = ArrData(1) : iDataName = ArrData(2)
            iShowChildData = ArrData(3) : DefaultSel = ArrData(4)
            SelForFind = sGetINI(AppPath() & ConfPath, "DBapp", App_id & If(iShowChildData.ToLower = "true", iDataID, ""), DefaultSel)
        End Sub
    End Class
End Namespace
