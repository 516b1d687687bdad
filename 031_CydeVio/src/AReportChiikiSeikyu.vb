' Holds the controls of an ActiveReports report: a detail section, a page header and footer, nine
' caption labels, nine numbered rows of six text boxes, and one row of five total text boxes. Each
' row pairs a service field with count, units, cost, public-expense claim and user-burden fields,
' and the suffix _01 to _09 is the row number. The rows are separate fields, not an array, so code
' that fills them by row number has to name each field or find the control by its name. Because
' the class is Partial, these declarations merge with the class's other declarations. Nothing here
' creates or places a control, so each field stays Nothing until other code of the class assigns
' it. All fields are Private WithEvents, so only this class can reach them, and handlers can bind
' to them with a Handles clause.
Partial Public Class AReportChiikiSeikyu
    Inherits DataDynamics.ActiveReports.ActiveReport


#Region " ActiveReports デザイナで生成されたコード "

    ''' <summary>
    ''' ActiveReports repeats the Detail section once for each record it reads. A handler for its
    ''' Format event is the usual place to set the numbered row fields before the band prints. If
    ''' the report has no data source, the section prints once.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' Labels named only by number, with gaps such as 55 and 57 to 59 missing from the sequence.
    ''' Nothing here sets their text or position. Find a label by its caption in the layout, not by
    ''' its number.
    ''' </summary>
    Private WithEvents Label1 As DataDynamics.ActiveReports.Label
    Private WithEvents Label51 As DataDynamics.ActiveReports.Label
    Private WithEvents Label52 As DataDynamics.ActiveReports.Label
    Private WithEvents Label53 As DataDynamics.ActiveReports.Label
    Private WithEvents Label54 As DataDynamics.ActiveReports.Label
    Private WithEvents Label56 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label60 is declared last in this block of labels. No shown code ties it to a particular row
    ''' or column.
    ''' </summary>
    Private WithEvents Label60 As DataDynamics.ActiveReports.Label
    ''' <summary>サービスコードフィールド１</summary>
    Private WithEvents fldSvcMeiCs_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>件数フィールド１</summary>
    Private WithEvents fldCntCs_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>単位数フィールド１</summary>
    Private WithEvents fldTanisuCs_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>費用フィールド１</summary>
    Private WithEvents fldHiyouCs_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>公費請求額フィールド１</summary>
    Private WithEvents fldCsKyfRec_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>利用者負担額フィールド１</summary>
    Private WithEvents fldCsRyoFtn_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>サービスコードフィールド２</summary>
    Private WithEvents fldSvcMeiCs_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>件数フィールド２</summary>
    Private WithEvents fldCntCs_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>単位数フィールド２</summary>
    Private WithEvents fldTanisuCs_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>費用フィールド２</summary>
    Private WithEvents fldHiyouCs_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>公費請求額フィールド２</summary>
    Private WithEvents fldCsKyfRec_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>利用者負担額フィールド２</summary>
    Private WithEvents fldCsRyoFtn_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>サービスコードフィールド３</summary>
    Private WithEvents fldSvcMeiCs_03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>件数フィールド３</summary>
    Private WithEvents fldCntCs_03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>単位数フィールド３</summary>
    Private WithEvents fldTanisuCs_03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>費用フィールド３</summary>
    Private WithEvents fldHiyouCs_03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>公費請求額フィールド３</summary>
    Private WithEvents fldCsKyfRec_03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>利用者負担額フィールド３</summary>
    Private WithEvents fldCsRyoFtn_03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>サービスコードフィールド４</summary>
    Private WithEvents fldSvcMeiCs_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>件数フィールド４</summary>
    Private WithEvents fldCntCs_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>単位数フィールド４</summary>
    Private WithEvents fldTanisuCs_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>費用フィールド４</summary>
    Private WithEvents fldHiyouCs_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>公費請求額フィールド４</summary>
    Private WithEvents fldCsKyfRec_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>利用者負担額フィールド４</summary>
    Private WithEvents fldCsRyoFtn_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>サービスコードフィールド５</summary>
    Private WithEvents fldSvcMeiCs_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>件数フィールド５</summary>
    Private WithEvents fldCntCs_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>単位数フィールド５</summary>
    Private WithEvents fldTanisuCs_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>費用フィールド５</summary>
    Private WithEvents fldHiyouCs_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>公費請求額フィールド５</summary>
    Private WithEvents fldCsKyfRec_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>利用者負担額フィールド５</summary>
    Private WithEvents fldCsRyoFtn_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>サービスコードフィールド６</summary>
    Private WithEvents fldSvcMeiCs_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>件数フィールド６</summary>
    Private WithEvents fldCntCs_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>単位数フィールド６</summary>
    Private WithEvents fldTanisuCs_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>費用フィールド６</summary>
    Private WithEvents fldHiyouCs_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>公費請求額フィールド６</summary>
    Private WithEvents fldCsKyfRec_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>利用者負担額フィールド６</summary>
    Private WithEvents fldCsRyoFtn_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>サービスコードフィールド７</summary>
    Private WithEvents fldSvcMeiCs_07 As DataDynamics.ActiveReports.TextBox
    ''' <summary>件数フィールド７</summary>
    Private WithEvents fldCntCs_07 As DataDynamics.ActiveReports.TextBox
    ''' <summary>単位数フィールド７</summary>
    Private WithEvents fldTanisuCs_07 As DataDynamics.ActiveReports.TextBox
    ''' <summary>費用フィールド７</summary>
    Private WithEvents fldHiyouCs_07 As DataDynamics.ActiveReports.TextBox
    ''' <summary>公費請求額フィールド７</summary>
    Private WithEvents fldCsKyfRec_07 As DataDynamics.ActiveReports.TextBox
    ''' <summary>利用者負担額フィールド７</summary>
    Private WithEvents fldCsRyoFtn_07 As DataDynamics.ActiveReports.TextBox
    ''' <summary>サービスコードフィールド８</summary>
    Private WithEvents fldSvcMeiCs_08 As DataDynamics.ActiveReports.TextBox
    ''' <summary>件数フィールド８</summary>
    Private WithEvents fldCntCs_08 As DataDynamics.ActiveReports.TextBox
    ''' <summary>単位数フィールド８</summary>
    Private WithEvents fldTanisuCs_08 As DataDynamics.ActiveReports.TextBox
    ''' <summary>費用フィールド８</summary>
    Private WithEvents fldHiyouCs_08 As DataDynamics.ActiveReports.TextBox
    ''' <summary>公費請求額フィールド８</summary>
    Private WithEvents fldCsKyfRec_08 As DataDynamics.ActiveReports.TextBox
    ''' <summary>利用者負担額フィールド８</summary>
    Private WithEvents fldCsRyoFtn_08 As DataDynamics.ActiveReports.TextBox
    ''' <summary>サービスコードフィールド９</summary>
    Private WithEvents fldSvcMeiCs_09 As DataDynamics.ActiveReports.TextBox
    ''' <summary>件数フィールド９</summary>
    Private WithEvents fldCntCs_09 As DataDynamics.ActiveReports.TextBox
    ''' <summary>単位数フィールド９</summary>
    Private WithEvents fldTanisuCs_09 As DataDynamics.ActiveReports.TextBox
    ''' <summary>費用フィールド９</summary>
    Private WithEvents fldHiyouCs_09 As DataDynamics.ActiveReports.TextBox
    ''' <summary>公費請求額フィールド９</summary>
    Private WithEvents fldCsKyfRec_09 As DataDynamics.ActiveReports.TextBox
    ''' <summary>利用者負担額フィールド９</summary>
    Private WithEvents fldCsRyoFtn_09 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The five total fields after Label65 match the count, units, cost, public-claim and
    ''' user-burden columns of the nine rows. No total matches the service field, because that
    ''' column is text. Nothing here computes the totals. If a numeric column is added to the rows,
    ''' a matching total field has to be declared by hand.
    ''' </summary>
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    ''' <summary>合計件数</summary>
    Private WithEvents fldCntSumG As DataDynamics.ActiveReports.TextBox
    ''' <summary>合計単位数</summary>
    Private WithEvents fldTanisuSumG As DataDynamics.ActiveReports.TextBox
    ''' <summary>合計費用</summary>
    Private WithEvents fldHiyouSumG As DataDynamics.ActiveReports.TextBox
    ''' <summary>合計公費請求額</summary>
    Private WithEvents fldKyfRecSumG As DataDynamics.ActiveReports.TextBox
    ''' <summary>合計利用者負担額</summary>
    Private WithEvents fldRyoFtnSumG As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Unlike Detail, the page header and footer print once per page. Values placed in them show on
    ''' every page, not once per record.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' Label26 is declared apart from the other labels and is numbered out of their sequence. Its
    ''' declaration does not say which section holds it, so check the layout before moving or
    ''' renaming it.
    ''' </summary>
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
#End Region

End Class
