' Declares, as private WithEvents fields of an ActiveReports report, a run of TextBox controls
' grouped in numbered blocks whose two-digit block number appears in every name. Blocks 05 to 07
' each hold the same nineteen controls in the same order: one SvcNxMei box, six SvcCD boxes, four
' Tns boxes, two Cnt boxes, five SvcTns boxes and one Tekiyou box. Block 04 starts partway
' through, at its second Tns box, and block 08 stops after its third SvcCD box. Every field starts
' as Nothing, so a control must be created and assigned to it before its properties are read or
' set.
Partial Public Class AReportChiikiMeisai
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Because these fields are WithEvents, methods of this class can bind to the controls' events
    ''' with Handles clauses. Assigning a new TextBox to a field moves those bindings to the new
    ''' instance and drops them from the old one.
    ''' </summary>
    Private WithEvents fldTns04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Cnt boxes come in pairs in each block, suffixed _01 and _02, and sit between the Tns run
    ''' and the SvcTns run.
    ''' </summary>
    Private WithEvents fldCnt04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt04_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The SvcTns run has five boxes per block, one fewer than the six SvcCD boxes, so index _06
    ''' appears only in the SvcCD series.
    ''' </summary>
    Private WithEvents fldSvcTns04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Tekiyou box closes each block and has no index suffix, since each block has only one;
    ''' the next field opens the following block.
    ''' </summary>
    Private WithEvents fldTekiyou04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Block 05 opens with its SvcNxMei box, the other member without an index suffix, and
    ''' continues with the six SvcCD boxes.
    ''' </summary>
    Private WithEvents fldSvcNxMei05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns05_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns05_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns05_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns05_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt05_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt05_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns05_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns05_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns05_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns05_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns05_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Block 06 repeats the block 05 layout member for member, so a name follows from block number
    ''' and index: block 6 with SvcCD index 3 gives fldSvcCD06_03.
    ''' </summary>
    Private WithEvents fldSvcNxMei06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD06_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD06_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD06_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD06_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD06_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD06_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns06_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns06_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns06_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns06_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt06_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt06_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns06_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns06_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns06_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns06_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns06_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Block 07 keeps the same order, and its block number is zero-padded to two digits like the
    ''' others, so block 7 with SvcTns index 5 gives fldSvcTns07_05.
    ''' </summary>
    Private WithEvents fldSvcNxMei07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD07_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD07_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD07_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD07_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD07_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD07_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns07_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns07_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns07_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns07_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt07_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt07_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns07_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns07_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns07_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns07_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns07_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou07 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Block 08 begins with the usual SvcNxMei box, but this list runs only as far as its third
    ''' SvcCD box.
    ''' </summary>
    Private WithEvents fldSvcNxMei08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD08_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD08_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD08_03 As DataDynamics.ActiveReports.TextBox
End Class
