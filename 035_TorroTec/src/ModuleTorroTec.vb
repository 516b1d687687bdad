''' <summary>
''' Holds module-wide public state: two ClassComDB objects, two DataSets and several String values,
''' all uninitialized.
''' </summary>
Module ModuleTorroTec
    Public ComDB As IxtaTix.ClassComDB
    Public ComSvcDB As IxtaTix.ClassComDB
    Public dsSvcSyurui, dsSeikyu As DataSet
    Public SelJigyoCD, strCurMonth, strCurShikyuID, Yoshiki As String
    Public WhereSvcSyurui As String

End Module
