' Declares, as one part of a partial ActiveReports report class, a run of private text box fields
' laid out in numbered blocks whose two-digit index (01 to 05) ties each box to one block. Each
' field holds Nothing until code elsewhere in the class assigns a control to it. Because the
' fields are declared WithEvents, any handler in the class with a matching Handles clause is
' attached when a control is assigned and detached when it is replaced. Renaming or removing a
' field breaks every reference and Handles clause that uses the old name in the class's other
' parts.
Partial Public Class AReportSJ131_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "プロパティ定義"

    ''' <summary>
    ''' Last of the block 01 boxes in the SvcCD series, whose second index runs from _01 to _06.
    ''' </summary>
    Private WithEvents fldSvcCD01_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The block 01 Tns series has four boxes, _01 to _04; blocks 02 to 04 repeat that count.
    ''' </summary>
    Private WithEvents fldTns01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns01_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Two Cnt boxes per block, indexed _01 and _02.
    ''' </summary>
    Private WithEvents fldCnt01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt01_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Five SvcTns boxes per block, indexed _01 to _05; keep the index in step with the block
    ''' number when adding or moving one.
    ''' </summary>
    Private WithEvents fldSvcTns01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' A single Tekiyou box with no second index ends each block.
    ''' </summary>
    Private WithEvents fldTekiyou01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Block 02 opens here, and blocks 02 to 04 keep one fixed order: one SvcNxMei box, six SvcCD,
    ''' four Tns, two Cnt, five SvcTns and one Tekiyou, 1 + 6 + 4 + 2 + 5 + 1 = 19 boxes per block.
    ''' </summary>
    Private WithEvents fldSvcNxMei02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Block 03 repeats the block 02 layout, with every name carrying the index 03.
    ''' </summary>
    Private WithEvents fldSvcNxMei03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Block 04 again follows the same 19-box order, with every name carrying the index 04.
    ''' </summary>
    Private WithEvents fldSvcNxMei04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Block 05 opens the same way as the earlier blocks, a SvcNxMei box followed by the first
    ''' SvcCD box.
    ''' </summary>
    Private WithEvents fldSvcNxMei05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_01 As DataDynamics.ActiveReports.TextBox

#End Region

End Class
