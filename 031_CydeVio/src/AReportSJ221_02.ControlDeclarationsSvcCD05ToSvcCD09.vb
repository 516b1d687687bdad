' Declares a run of TextBox fields for one part of the partial report class AReportSJ221_02, which
' inherits ActiveReports' ActiveReport, laid out in numbered blocks. Blocks 06 to 08 each repeat
' the same shape: one fldSvcNxMei box, six fldSvcCD boxes, four fldTns, two fldCnt, five fldSvcTns
' and one fldTekiyou. Code that walks the blocks by number can therefore rely on identical
' suffixes. Every field is WithEvents, so a handler bound with a Handles clause follows the field
' whenever a new TextBox is assigned to it.
Imports DataDynamics.ActiveReports

Partial Public Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "フィールド宣言"

    ''' <summary>
    ''' Last fldSvcCD box of block 05; the block's remaining fields below come in the same order as
    ''' in blocks 06 to 08.
    ''' </summary>
    Private WithEvents fldSvcCD05_06 As TextBox

    ''' <summary>
    ''' Each field stays Nothing until a TextBox is assigned, so reading its Text earlier raises a
    ''' NullReferenceException.
    ''' </summary>
    Private WithEvents fldTns05_01 As TextBox
    Private WithEvents fldTns05_02 As TextBox
    Private WithEvents fldTns05_03 As TextBox
    Private WithEvents fldTns05_04 As TextBox

    ''' <summary>
    ''' Two fldCnt boxes per block, suffixed _01 and _02.
    ''' </summary>
    Private WithEvents fldCnt05_01 As TextBox
    Private WithEvents fldCnt05_02 As TextBox

    ''' <summary>
    ''' Five fldSvcTns boxes numbered _01 to _05, followed by one unsuffixed fldTekiyou box that
    ''' closes the block.
    ''' </summary>
    Private WithEvents fldSvcTns05_01 As TextBox
    Private WithEvents fldSvcTns05_02 As TextBox
    Private WithEvents fldSvcTns05_03 As TextBox
    Private WithEvents fldSvcTns05_04 As TextBox
    Private WithEvents fldSvcTns05_05 As TextBox
    Private WithEvents fldTekiyou05 As TextBox

    ''' <summary>
    ''' Block 06 opens with fldSvcNxMei06 and six fldSvcCD boxes; blocks 07 and 08 copy this layout
    ''' exactly, so a field added to one block leaves it out of step unless added to each.
    ''' </summary>
    Private WithEvents fldSvcNxMei06 As TextBox
    Private WithEvents fldSvcCD06_01 As TextBox
    Private WithEvents fldSvcCD06_02 As TextBox
    Private WithEvents fldSvcCD06_03 As TextBox
    Private WithEvents fldSvcCD06_04 As TextBox
    Private WithEvents fldSvcCD06_05 As TextBox
    Private WithEvents fldSvcCD06_06 As TextBox

    Private WithEvents fldTns06_01 As TextBox
    Private WithEvents fldTns06_02 As TextBox
    Private WithEvents fldTns06_03 As TextBox
    Private WithEvents fldTns06_04 As TextBox

    Private WithEvents fldCnt06_01 As TextBox
    Private WithEvents fldCnt06_02 As TextBox

    Private WithEvents fldSvcTns06_01 As TextBox
    Private WithEvents fldSvcTns06_02 As TextBox
    Private WithEvents fldSvcTns06_03 As TextBox
    Private WithEvents fldSvcTns06_04 As TextBox
    Private WithEvents fldSvcTns06_05 As TextBox
    Private WithEvents fldTekiyou06 As TextBox

    Private WithEvents fldSvcNxMei07 As TextBox
    Private WithEvents fldSvcCD07_01 As TextBox
    Private WithEvents fldSvcCD07_02 As TextBox
    Private WithEvents fldSvcCD07_03 As TextBox
    Private WithEvents fldSvcCD07_04 As TextBox
    Private WithEvents fldSvcCD07_05 As TextBox
    Private WithEvents fldSvcCD07_06 As TextBox

    Private WithEvents fldTns07_01 As TextBox
    Private WithEvents fldTns07_02 As TextBox
    Private WithEvents fldTns07_03 As TextBox
    Private WithEvents fldTns07_04 As TextBox

    Private WithEvents fldCnt07_01 As TextBox
    Private WithEvents fldCnt07_02 As TextBox

    Private WithEvents fldSvcTns07_01 As TextBox
    Private WithEvents fldSvcTns07_02 As TextBox
    Private WithEvents fldSvcTns07_03 As TextBox
    Private WithEvents fldSvcTns07_04 As TextBox
    Private WithEvents fldSvcTns07_05 As TextBox
    Private WithEvents fldTekiyou07 As TextBox

    Private WithEvents fldSvcNxMei08 As TextBox
    Private WithEvents fldSvcCD08_01 As TextBox
    Private WithEvents fldSvcCD08_02 As TextBox
    Private WithEvents fldSvcCD08_03 As TextBox
    Private WithEvents fldSvcCD08_04 As TextBox
    Private WithEvents fldSvcCD08_05 As TextBox
    Private WithEvents fldSvcCD08_06 As TextBox

    Private WithEvents fldTns08_01 As TextBox
    Private WithEvents fldTns08_02 As TextBox
    Private WithEvents fldTns08_03 As TextBox
    Private WithEvents fldTns08_04 As TextBox

    Private WithEvents fldCnt08_01 As TextBox
    Private WithEvents fldCnt08_02 As TextBox

    Private WithEvents fldSvcTns08_01 As TextBox
    Private WithEvents fldSvcTns08_02 As TextBox
    Private WithEvents fldSvcTns08_03 As TextBox
    Private WithEvents fldSvcTns08_04 As TextBox
    Private WithEvents fldSvcTns08_05 As TextBox
    Private WithEvents fldTekiyou08 As TextBox

    ''' <summary>
    ''' Block 09 opens like the others, with its fldSvcNxMei box and then its first fldSvcCD box.
    ''' </summary>
    Private WithEvents fldSvcNxMei09 As TextBox
    Private WithEvents fldSvcCD09_01 As TextBox

#End Region


End Class
