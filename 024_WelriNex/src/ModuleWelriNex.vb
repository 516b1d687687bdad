' Shared globals: a ClassComDB handle, the current edit mode and the fields of the item under
' edit.
Imports IxtaTix

Module ModuleWelriNex
    Public ComDB As ClassComDB
    ''' <summary>
    ''' Starts as OFF, the enum's last member, rather than ADD at zero.
    ''' </summary>
    Public EditMode As EditType = EditType.OFF
    Public EditJigyoNo As String = ""
    Public EditJigyoName As String = ""
    Public EditAddress As String = ""
    Public EditTel As String = ""
    Public EditJigyoKana As String = ""
    Public EditServiceCD As String = ""
    Public EditServiceName As String = ""
    Public EditJgySvcID As Integer = 0

    Public Enum EditType
        ADD = 0
        REFERENCE = 1
        CORRECT = 2
        OFF = 3
    End Enum
End Module
