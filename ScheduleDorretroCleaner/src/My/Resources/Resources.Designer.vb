Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  The strongly-typed resources of Schedule: the window and tray icon.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Schedule_Dorretro_Cleaner.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property cydetra_cleaner64() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("cydetra_cleaner64"), System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
