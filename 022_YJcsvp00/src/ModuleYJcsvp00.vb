Module ModuleYJcsvp00

    ''' <summary>
    ''' The municipality master, filled in FormCSVMain's Load and read by FormSelectPrint.
    ''' </summary>
    Public dsCity As DataSet

    ''' <summary>
    ''' Joined directly to file names, so it must end with a path separator.
    ''' </summary>
    Public TempPath As String = ""

End Module
