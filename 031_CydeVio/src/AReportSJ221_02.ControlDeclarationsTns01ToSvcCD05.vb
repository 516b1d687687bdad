' Declares, as part of an ActiveReports report class, the text box controls for a run of repeated
' groups. Each group has Tns and Cnt boxes, five SvcTns boxes, a Tekiyou box, and an SvcNxMei box
' followed by numbered SvcCD boxes. Each later block repeats this layout with its two-digit suffix
' one higher, so the labels in the existing comments sit one number below the field suffixes.
' Every field is Private WithEvents, so handlers in this class can bind to it with a Handles
' clause. Reassigning a field moves those handlers to the new control, and each field holds
' Nothing until a control is assigned to it.
Partial Public Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "フィールド定義"

    '1:適用
    Private WithEvents fldTns01_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The two Cnt boxes share the 01 suffix with the Tns box above, so they are part of the same
    ''' group.
    ''' </summary>
    Private WithEvents fldCnt01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt01_02 As DataDynamics.ActiveReports.TextBox
    'サービス内容1
    Private WithEvents fldSvcTns01_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' SvcTns boxes run _01 to _05 in every group, so code that loops over them by suffix can use
    ''' the same range for each group.
    ''' </summary>
    Private WithEvents fldSvcTns01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_05 As DataDynamics.ActiveReports.TextBox
    '1:適用(行)
    Private WithEvents fldTekiyou01 As DataDynamics.ActiveReports.TextBox
    'サービス内容1(行)
    Private WithEvents fldSvcNxMei02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The SvcNxMei and SvcCD boxes for service content 1 carry suffix 02, not 01, so a lookup by
    ''' group number must add one.
    ''' </summary>
    Private WithEvents fldSvcCD02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_06 As DataDynamics.ActiveReports.TextBox
    '1合計
    Private WithEvents fldTns02_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The 1 total uses suffix 02 for four Tns boxes and two Cnt boxes, the same shape that recurs
    ''' for totals 03 and 04.
    ''' </summary>
    Private WithEvents fldTns02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt02_02 As DataDynamics.ActiveReports.TextBox
    'サービス内容2
    Private WithEvents fldSvcTns02_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The second group's SvcTns boxes reuse suffix 02, matching the 1 total block above rather
    ''' than the row fields.
    ''' </summary>
    Private WithEvents fldSvcTns02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_05 As DataDynamics.ActiveReports.TextBox
    '1以降:適用(行)
    Private WithEvents fldTekiyou02 As DataDynamics.ActiveReports.TextBox
    'サービス内容2(行)
    Private WithEvents fldSvcNxMei03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This row for service content 2 has six SvcCD boxes, _01 to _06, like the row for content 1.
    ''' </summary>
    Private WithEvents fldSvcCD03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_06 As DataDynamics.ActiveReports.TextBox
    '2合計
    Private WithEvents fldTns03_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The 2 total repeats the Tns and Cnt shape under suffix 03.
    ''' </summary>
    Private WithEvents fldTns03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt03_02 As DataDynamics.ActiveReports.TextBox
    'サービス内容3
    Private WithEvents fldSvcTns03_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The SvcTns boxes for service content 3 take suffix 03.
    ''' </summary>
    Private WithEvents fldSvcTns03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_05 As DataDynamics.ActiveReports.TextBox
    '2以降:適用(行)
    Private WithEvents fldTekiyou03 As DataDynamics.ActiveReports.TextBox
    'サービス内容3(行)
    Private WithEvents fldSvcNxMei04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The SvcNxMei04 and SvcCD04 row has six code boxes and belongs to service content 3.
    ''' </summary>
    Private WithEvents fldSvcCD04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_06 As DataDynamics.ActiveReports.TextBox
    '3合計
    Private WithEvents fldTns04_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The 3 total keeps the four Tns boxes and two Cnt boxes, here under suffix 04.
    ''' </summary>
    Private WithEvents fldTns04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt04_02 As DataDynamics.ActiveReports.TextBox
    'サービス内容4
    Private WithEvents fldSvcTns04_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The SvcTns boxes for service content 4 take suffix 04.
    ''' </summary>
    Private WithEvents fldSvcTns04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_05 As DataDynamics.ActiveReports.TextBox
    '3以降:適用(行)
    Private WithEvents fldTekiyou04 As DataDynamics.ActiveReports.TextBox
    'サービス内容4(行)
    Private WithEvents fldSvcNxMei05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The row for service content 4 declares SvcCD05 boxes _01 to _05, so code that indexes up to
    ''' _06 here finds no field.
    ''' </summary>
    Private WithEvents fldSvcCD05_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_05 As DataDynamics.ActiveReports.TextBox

#End Region

End Class
