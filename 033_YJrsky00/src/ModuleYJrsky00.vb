''' <summary>
''' Shared folder paths; stamp files are read and written under DataPath.
''' </summary>
Module ModuleYJrsky00

    Public DataPath As String = ""
    Public TempPath As String = ""

End Module
