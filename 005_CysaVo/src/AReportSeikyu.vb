Imports System
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

''' <summary>
''' Builds a landscape A4 billing list with one row per record, a computed billed amount on each
''' row, and a single totals line at the end. The report engine calls FetchData before each Detail
''' section, and SelectInfoReadLine decides whether another row exists. Detail_Format reads the
''' current CSVItem values, fills the row, and adds each amount to the class-level totals.
''' GroupFooter_Format runs after the last row and copies those totals into the footer. The page
''' header shows the service month from SvcMonth and provider details from ComSelJg.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class AReportSeikyu

    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' These totals start at zero only when the report object is created and nothing here resets
    ''' them, so each run needs a new instance. Integer addition throws an OverflowException past
    ''' 2,147,483,647.
    ''' </summary>
    Private KyufuSum As Integer                                 '給付費用
    Private ScsSeikyuSum As Integer                             '市町村請求額
    Private KougakuSum As Integer                               '高額サービス費
    Private AGenmenSum As Integer                               'Ａ型減免額
    Private JoseiSum As Integer                                 '自治体助成額
    Private RiyouFtnSum As Integer                              '利用者負担額
    Private HosokuSum As Integer                                '補足給付費用
    ''' <summary>
    ''' Fed from column 16, which is also always part of each row's billed amount.
    ''' </summary>
    Private TokuteiSum As Integer                               '特定費用
    ''' <summary>
    ''' Unlike the other totals, this one sums the amount computed in Detail_Format rather than a
    ''' CSV column.
    ''' </summary>
    Private SeikyuuSum As Integer                               '請求金額

#Region " ActiveReports Designer generated code "

    '**********************************************************************
    '*  アクティブレポータ起動時処理
    '*  param   :
    '**********************************************************************
    Private Sub AReportSeikyu_ReportStart(ByVal sender As System.Object, _
                      ByVal e As System.EventArgs) Handles MyBase.ReportStart

        '印刷の向き:横 用紙：Ａ4
        Me.Document.Printer.PaperKind = System.Drawing.Printing.PaperKind.A4
        ' The paper is forced to A4 landscape on the printer when the report starts, whatever the
        ' printer default is.
        Me.Document.Printer.Landscape = True
    End Sub

    '**********************************************************************
    '*  データを取得するイベント
    '*  param   :EOFの設定
    '**********************************************************************
    Private Sub AReportSeikyu_FetchData(ByVal sender As System.Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles MyBase.FetchData
        'EOFの設定
        If SelectInfoReadLine() = False Then
            ' Returning False ends the data. Each True produces one Detail section and adds that
            ' row to the totals.
            eArgs.EOF = True
        Else
            ' EOF is set on both branches, so its previous value never leaks into the next fetch.
            eArgs.EOF = False
        End If

    End Sub

    '**********************************************************************
    '*  「PageHeader Section」Format処理
    '**********************************************************************
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' ctlItem is untyped, so Name and Text are resolved late, at run time.
        Dim ctlItem

        '項目の初期化
        For Each ctlItem In Me.PageHeader.Controls
            ' Mid with start 1 and length 3 returns the whole name when it is shorter than three
            ' characters, so such a name never matches "fld". Labels prefixed "lbl" keep their
            ' designer text.
            If Mid(ctlItem.Name, 1, 3) = "fld" Then
                ' In the header this clears fldNengetsu, fldJigyoMei and fldJigyoNo, and each is
                ' assigned again below.
                ctlItem.Text = ""
            End If
        Next

        ' A new helper is created each time the page header is formatted, and it is used only for
        ' the date conversion.
        Dim clProc As New DordaVo.ClassComProc

        '対象年月（年月指定）
        Me.fldNengetsu.Text = clProc.LongDateToString(SvcMonth, DordaVo.ClassComProc.DateFormat.WaReki, False, False) & "分"
        '事業所情報出力
        Me.fldJigyoMei.Text = ComSelJg.JgyMei       '事業所名
        ' The provider number is wrapped in parentheses to match the layout sample "(1234567890)".
        Me.fldJigyoNo.Text = "(" & ComSelJg.JgyNo & ")"      '事業所番号

        '後始末
        clProc = Nothing

    End Sub

    '**********************************************************************
    '*  「Detail Section」Format処理
    '**********************************************************************
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' The sum of Val results is a Double, and storing it here rounds half to even, so 1500.5
        ' becomes 1500 and 1501.5 becomes 1502.
        Dim intCalcuSeikyuu As Integer
        ' Untyped, so the Name and Text lookups in the loop are bound at run time.
        Dim ctlItem
        '項目の初期化
        For Each ctlItem In Me.Detail.Controls
            ' Every control whose name starts with "fld" is blanked first, which clears designer
            ' sample text such as "9,999,999". A field renamed without that prefix keeps its
            ' sample text unless it is assigned below.
            If Mid(ctlItem.Name, 1, 3) = "fld" Then
                ctlItem.Text = ""
            End If
        Next

        ' Columns 4, 1 and 2 are copied as text, while the money columns below go through Val.
        Me.fldScsName.Text = CSVItem(4)                 '市町村名
        Me.fldJkyNo.Text = CSVItem(1)                   '受給者証番号
        Me.fldJkyName.Text = CSVItem(2)                 '受給者名

        ' Val reads only the leading numeric text, so "1,000" gives 1 and an empty item gives 0.
        ' The row and its total come from the same column, so the footer matches the rows. Val
        ' returns a Double, which is rounded when stored into an Integer.
        Me.fldKyf.Value = Val(CSVItem(5))               '給付費合計
        ' Integer plus Double gives a Double, which is rounded back on each store. With a total of
        ' 100 and column 5 at "50.6", the total becomes 151 while the row shows 50.6.
        KyufuSum = KyufuSum + Val(CSVItem(5))           '給付費用計
        ' Column 6 reaches the billed amount only when column 18 is zero.
        Me.fldScsSky.Value = Val(CSVItem(6))            '市町村請求額
        ScsSeikyuSum = ScsSeikyuSum + Val(CSVItem(6))   '市町村請求額計
        ' Column 7 reaches the billed amount only when column 18 is 0 and column 19 is 6.
        Me.fldKgkSvc.Value = Val(CSVItem(7))            '高額サービス費
        KougakuSum = KougakuSum + Val(CSVItem(7))       '高額サービス費
        Me.fldAtpGen.Value = Val(CSVItem(8))            'Ａ型減免額
        AGenmenSum = AGenmenSum + Val(CSVItem(8))       'Ａ型減免額計
        ' Column 9 follows the same column-18 condition as column 6.
        Me.fldJctJos.Value = Val(CSVItem(9))            '自治体助成額
        JoseiSum = JoseiSum + Val(CSVItem(9))           '自治体助成額計
        ' Column 10 is always part of the billed amount, together with columns 13 and 16.
        Me.fldRyoFtn.Value = Val(CSVItem(10))           '利用者負担額
        RiyouFtnSum = RiyouFtnSum + Val(CSVItem(10))    '利用者負担額計
        Me.fldHskKyf.Value = Val(CSVItem(11))           '補足給付費用
        HosokuSum = HosokuSum + Val(CSVItem(11))        '補足給付費用計
        ' Column 16 is shown, totaled and always part of the billed amount. Columns 5, 8 and 11
        ' are shown and totaled but never enter the billed amount, while 12 and 13 enter it
        ' without a column of their own.
        Me.fldTktHyo.Value = Val(CSVItem(16))
        TokuteiSum = TokuteiSum + Val(CSVItem(16))   '特定資料請求費用

        '請求額＝利用者負担額　＋　療養費　　＋　特定資料請求費用
        intCalcuSeikyuu = Val(CSVItem(10)) + Val(CSVItem(13)) + Val(CSVItem(16))
        ' CDbl, unlike Val, throws on empty or non-numeric text, so columns 18 and 19 must hold
        ' numbers. Only when column 18 is zero are columns 6, 9 and 12 added, and column 7 only if
        ' column 19 is also 6. Example: 10=1000, 13=0, 16=500 gives 1500; with 18=0, 6=2000,
        ' 9=300, 12=0 it becomes 3800; with 19=6 and 7=100 it becomes 3900.
        If CDbl(CSVItem(18)) = 0 Then
            ' Column 12 enters the amount here but has no field or total of its own, so it appears
            ' only inside fldSkyKgk.
            intCalcuSeikyuu = intCalcuSeikyuu + Val(CSVItem(6)) + Val(CSVItem(9)) + Val(CSVItem(12))
            ' Column 19 is read only inside this branch, so it is converted only when column 18 is
            ' zero.
            If CDbl(CSVItem(19)) = 6 Then intCalcuSeikyuu = intCalcuSeikyuu + Val(CSVItem(7))
        End If


        '各項目計算
        Me.fldSkyKgk.Value = intCalcuSeikyuu                '請求金額を計算して本ｺｰﾄﾞで実行する
        '請求額計
        SeikyuuSum = SeikyuuSum + intCalcuSeikyuu
    End Sub

    '**********************************************************************
    '*  「GroupFooter Section」Format処理
    '**********************************************************************
    Private Sub GroupFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter.Format
        ' Untyped for the same late-bound loop as in the other sections.
        Dim ctlItem

        '項目の初期化
        For Each ctlItem In Me.GroupFooter.Controls
            ' And evaluates both comparisons, and either result alone decides nothing.
            If Mid(ctlItem.Name, 1, 3) = "fld" And ctlItem.Name <> "fldPageNo" Then
                ' Clears fldJkyCnt and each total field before they are assigned below.
                ctlItem.Text = ""
            End If
        Next

        ' This footer is formatted after the Detail rows, so the totals include every row. The
        ' count comes from ReportCount, not from a counter kept in this report.
        Me.fldJkyCnt.Text = ReportCount                    '人数
        ' Each total field takes the running Integer through Value, so its OutputFormat applies as
        ' it does on the rows.
        Me.fldKyfSum.Value = KyufuSum                       '給付費用計
        Me.fldScsSkySum.Value = ScsSeikyuSum                '市町村請求額計
        Me.fldKgkSvcSum.Value = KougakuSum                  '高額サービス費計
        Me.fldAtpGenSum.Value = AGenmenSum                  'Ａ型減免額計
        Me.fldJctJosSum.Value = JoseiSum                    '自治体助成額計
        Me.fldRyoFtnSum.Value = RiyouFtnSum                 '利用者負担額計
        Me.fldHskKyfSum.Value = HosokuSum                   '補足給付費用計
        Me.fldTktHyoSum.Value = TokuteiSum                  '特定費用計
        ' Because this total sums the per-row results, it includes columns 12 and 13, which no
        ' other footer field shows.
        Me.fldSkyKgkSum.Value = SeikyuuSum                  '請求金額計

    End Sub


    ''' <summary>
    ''' Detail, PageHeader and GroupFooter are declared WithEvents so the Handles clauses above can
    ''' bind their Format events.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents fldScsName As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyName As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyf As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScsSky As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKgkSvc As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpGen As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJos As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtn As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHskKyf As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTktHyo As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSkyKgk As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Holds the column captions and the month, provider name and number fields that
    ''' PageHeader_Format fills.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents lblScsName As DataDynamics.ActiveReports.Label
    Private WithEvents lblJkyNo As DataDynamics.ActiveReports.Label
    Private WithEvents lblJkyName As DataDynamics.ActiveReports.Label
    Private WithEvents lblKyf As DataDynamics.ActiveReports.Label
    Private WithEvents lblScsSky As DataDynamics.ActiveReports.Label
    Private WithEvents lblKgkSvc As DataDynamics.ActiveReports.Label
    Private WithEvents lblAtpGen As DataDynamics.ActiveReports.Label
    Private WithEvents lblJctJos As DataDynamics.ActiveReports.Label
    Private WithEvents lblRyoFtn As DataDynamics.ActiveReports.Label
    Private WithEvents lblHskKyf As DataDynamics.ActiveReports.Label
    Private WithEvents lblTktHyo As DataDynamics.ActiveReports.Label
    Private WithEvents lblSkyKgk As DataDynamics.ActiveReports.Label
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents lblTitle As DataDynamics.ActiveReports.Label
    Private WithEvents fldNengetsu As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJigyoNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJigyoMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' PageCount with SummaryRunning.All prints the running page number. It sits at the same spot
    ''' and width as Label4, so the number appears between Label4's two dashes.
    ''' </summary>
    Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Has zero height and no controls, so it prints nothing. It opens the group that GroupFooter
    ''' closes, which is where the totals line is placed.
    ''' </summary>
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Private WithEvents GroupFooter As DataDynamics.ActiveReports.GroupFooter
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Receives ReportCount as text, shown next to Label7.
    ''' </summary>
    Private WithEvents fldJkyCnt As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScsSkySum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKgkSvcSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldAtpGenSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctJosSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHskKyfSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTktHyoSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSkyKgkSum As DataDynamics.ActiveReports.TextBox
    'メモ: 以下のプロシージャは、ActiveReports デザイナで必要です。
    'デザイナを使用して変更できます。
    'コード エディタを使用して変更しないで下さい。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base constructor runs first, then InitializeComponent builds the sections and
        ' controls. Until then the section fields are Nothing and the Format handlers have nothing
        ' to fill.
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only forwards to the base class, because this report holds no resources of its own.
        MyBase.Dispose(disposing)
    End Sub
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportSeikyu))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.fldScsName = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyName = New DataDynamics.ActiveReports.TextBox
        Me.fldKyf = New DataDynamics.ActiveReports.TextBox
        Me.fldScsSky = New DataDynamics.ActiveReports.TextBox
        Me.fldKgkSvc = New DataDynamics.ActiveReports.TextBox
        Me.fldAtpGen = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJos = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn = New DataDynamics.ActiveReports.TextBox
        Me.fldHskKyf = New DataDynamics.ActiveReports.TextBox
        Me.fldTktHyo = New DataDynamics.ActiveReports.TextBox
        Me.fldSkyKgk = New DataDynamics.ActiveReports.TextBox
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.lblScsName = New DataDynamics.ActiveReports.Label
        Me.lblJkyNo = New DataDynamics.ActiveReports.Label
        Me.lblJkyName = New DataDynamics.ActiveReports.Label
        Me.lblKyf = New DataDynamics.ActiveReports.Label
        Me.lblScsSky = New DataDynamics.ActiveReports.Label
        Me.lblKgkSvc = New DataDynamics.ActiveReports.Label
        Me.lblAtpGen = New DataDynamics.ActiveReports.Label
        Me.lblJctJos = New DataDynamics.ActiveReports.Label
        Me.lblRyoFtn = New DataDynamics.ActiveReports.Label
        Me.lblHskKyf = New DataDynamics.ActiveReports.Label
        Me.lblTktHyo = New DataDynamics.ActiveReports.Label
        Me.lblSkyKgk = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.lblTitle = New DataDynamics.ActiveReports.Label
        Me.fldNengetsu = New DataDynamics.ActiveReports.TextBox
        Me.fldJigyoNo = New DataDynamics.ActiveReports.TextBox
        Me.fldJigyoMei = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.fldPageNo = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.GroupFooter = New DataDynamics.ActiveReports.GroupFooter
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.fldJkyCnt = New DataDynamics.ActiveReports.TextBox
        Me.fldKyfSum = New DataDynamics.ActiveReports.TextBox
        Me.fldScsSkySum = New DataDynamics.ActiveReports.TextBox
        Me.fldKgkSvcSum = New DataDynamics.ActiveReports.TextBox
        Me.fldAtpGenSum = New DataDynamics.ActiveReports.TextBox
        Me.fldJctJosSum = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnSum = New DataDynamics.ActiveReports.TextBox
        Me.fldHskKyfSum = New DataDynamics.ActiveReports.TextBox
        Me.fldTktHyoSum = New DataDynamics.ActiveReports.TextBox
        Me.fldSkyKgkSum = New DataDynamics.ActiveReports.TextBox
        CType(Me.fldScsName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldScsSky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKgkSvc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAtpGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHskKyf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTktHyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSkyKgk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblScsName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJkyNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJkyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKyf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblScsSky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKgkSvc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAtpGen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJctJos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRyoFtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHskKyf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTktHyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSkyKgk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNengetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJigyoNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJigyoMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKyfSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldScsSkySum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKgkSvcSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldAtpGenSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJctJosSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldHskKyfSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldTktHyoSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSkyKgkSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldScsName, Me.fldJkyNo, Me.fldJkyName, Me.fldKyf, Me.fldScsSky, Me.fldKgkSvc, Me.fldAtpGen, Me.fldJctJos, Me.fldRyoFtn, Me.fldHskKyf, Me.fldTktHyo, Me.fldSkyKgk})
        Me.Detail.Height = 0.2125984!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'fldScsName
        '
        Me.fldScsName.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScsName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScsName.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScsName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldScsName.CanGrow = False
        Me.fldScsName.Height = 0.2125984!
        Me.fldScsName.Left = 0.0!
        Me.fldScsName.MultiLine = False
        Me.fldScsName.Name = "fldScsName"
        Me.fldScsName.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.fldScsName.Text = "１２３４５６７"
        Me.fldScsName.Top = 0.0!
        Me.fldScsName.Width = 1.0625!
        '
        'fldJkyNo
        '
        Me.fldJkyNo.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyNo.CanGrow = False
        Me.fldJkyNo.Height = 0.2125984!
        Me.fldJkyNo.Left = 1.0625!
        Me.fldJkyNo.MultiLine = False
        Me.fldJkyNo.Name = "fldJkyNo"
        Me.fldJkyNo.Style = "font-family: ＭＳ ゴシック; font-size: 10pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.fldJkyNo.Text = "1234567890"
        Me.fldJkyNo.Top = 0.0!
        Me.fldJkyNo.Width = 0.8958333!
        '
        'fldJkyName
        '
        Me.fldJkyName.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyName.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJkyName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJkyName.CanGrow = False
        Me.fldJkyName.Height = 0.2125984!
        Me.fldJkyName.Left = 1.958333!
        Me.fldJkyName.MultiLine = False
        Me.fldJkyName.Name = "fldJkyName"
        Me.fldJkyName.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle"
        Me.fldJkyName.Text = "１２３４５６７８"
        Me.fldJkyName.Top = 0.0!
        Me.fldJkyName.Width = 1.1875!
        '
        'fldKyf
        '
        Me.fldKyf.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyf.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyf.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyf.CanGrow = False
        Me.fldKyf.Height = 0.2125984!
        Me.fldKyf.Left = 3.145833!
        Me.fldKyf.MultiLine = False
        Me.fldKyf.Name = "fldKyf"
        Me.fldKyf.OutputFormat = resources.GetString("fldKyf.OutputFormat")
        Me.fldKyf.Style = "font-family: ＭＳ Ｐゴシック; text-align: right; vertical-align: middle"
        Me.fldKyf.Text = "9,999,999"
        Me.fldKyf.Top = 0.0!
        Me.fldKyf.Width = 0.8333333!
        '
        'fldScsSky
        '
        Me.fldScsSky.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScsSky.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScsSky.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScsSky.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScsSky.CanGrow = False
        Me.fldScsSky.Height = 0.2125984!
        Me.fldScsSky.Left = 3.979167!
        Me.fldScsSky.MultiLine = False
        Me.fldScsSky.Name = "fldScsSky"
        Me.fldScsSky.OutputFormat = resources.GetString("fldScsSky.OutputFormat")
        Me.fldScsSky.Style = "font-family: ＭＳ Ｐゴシック; text-align: right; vertical-align: middle"
        Me.fldScsSky.Text = "9,999,999"
        Me.fldScsSky.Top = 0.0!
        Me.fldScsSky.Width = 0.8333333!
        '
        'fldKgkSvc
        '
        Me.fldKgkSvc.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKgkSvc.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKgkSvc.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKgkSvc.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKgkSvc.CanGrow = False
        Me.fldKgkSvc.Height = 0.2125984!
        Me.fldKgkSvc.Left = 4.8125!
        Me.fldKgkSvc.MultiLine = False
        Me.fldKgkSvc.Name = "fldKgkSvc"
        Me.fldKgkSvc.OutputFormat = resources.GetString("fldKgkSvc.OutputFormat")
        Me.fldKgkSvc.Style = "font-family: ＭＳ Ｐゴシック; text-align: right; vertical-align: middle"
        Me.fldKgkSvc.Text = "9,999,999"
        Me.fldKgkSvc.Top = 0.0!
        Me.fldKgkSvc.Width = 0.8333333!
        '
        'fldAtpGen
        '
        Me.fldAtpGen.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpGen.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpGen.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpGen.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpGen.CanGrow = False
        Me.fldAtpGen.Height = 0.2125984!
        Me.fldAtpGen.Left = 5.645833!
        Me.fldAtpGen.MultiLine = False
        Me.fldAtpGen.Name = "fldAtpGen"
        Me.fldAtpGen.OutputFormat = resources.GetString("fldAtpGen.OutputFormat")
        Me.fldAtpGen.Style = "font-family: ＭＳ Ｐゴシック; text-align: right; vertical-align: middle"
        Me.fldAtpGen.Text = "9,999,999"
        Me.fldAtpGen.Top = 0.0!
        Me.fldAtpGen.Width = 0.8333333!
        '
        'fldJctJos
        '
        Me.fldJctJos.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJos.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJos.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJos.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJos.CanGrow = False
        Me.fldJctJos.Height = 0.2125984!
        Me.fldJctJos.Left = 6.479167!
        Me.fldJctJos.MultiLine = False
        Me.fldJctJos.Name = "fldJctJos"
        Me.fldJctJos.OutputFormat = resources.GetString("fldJctJos.OutputFormat")
        Me.fldJctJos.Style = "font-family: ＭＳ Ｐゴシック; text-align: right; vertical-align: middle"
        Me.fldJctJos.Text = "9,999,999"
        Me.fldJctJos.Top = 0.0!
        Me.fldJctJos.Width = 0.8333333!
        '
        'fldRyoFtn
        '
        Me.fldRyoFtn.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtn.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtn.CanGrow = False
        Me.fldRyoFtn.Height = 0.2125984!
        Me.fldRyoFtn.Left = 7.3125!
        Me.fldRyoFtn.MultiLine = False
        Me.fldRyoFtn.Name = "fldRyoFtn"
        Me.fldRyoFtn.OutputFormat = resources.GetString("fldRyoFtn.OutputFormat")
        Me.fldRyoFtn.Style = "font-family: ＭＳ Ｐゴシック; text-align: right; vertical-align: middle"
        Me.fldRyoFtn.Text = "9,999,999"
        Me.fldRyoFtn.Top = 0.0!
        Me.fldRyoFtn.Width = 0.8333333!
        '
        'fldHskKyf
        '
        Me.fldHskKyf.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHskKyf.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHskKyf.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHskKyf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHskKyf.CanGrow = False
        Me.fldHskKyf.Height = 0.2125984!
        Me.fldHskKyf.Left = 8.145833!
        Me.fldHskKyf.MultiLine = False
        Me.fldHskKyf.Name = "fldHskKyf"
        Me.fldHskKyf.OutputFormat = resources.GetString("fldHskKyf.OutputFormat")
        Me.fldHskKyf.Style = "font-family: ＭＳ Ｐゴシック; text-align: right; vertical-align: middle"
        Me.fldHskKyf.Text = "9,999,999"
        Me.fldHskKyf.Top = 0.0!
        Me.fldHskKyf.Width = 0.8333333!
        '
        'fldTktHyo
        '
        Me.fldTktHyo.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTktHyo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTktHyo.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTktHyo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTktHyo.CanGrow = False
        Me.fldTktHyo.Height = 0.2125984!
        Me.fldTktHyo.Left = 8.979167!
        Me.fldTktHyo.MultiLine = False
        Me.fldTktHyo.Name = "fldTktHyo"
        Me.fldTktHyo.OutputFormat = resources.GetString("fldTktHyo.OutputFormat")
        Me.fldTktHyo.Style = "font-family: ＭＳ Ｐゴシック; text-align: right; vertical-align: middle"
        Me.fldTktHyo.Text = "9,999,999"
        Me.fldTktHyo.Top = 0.0!
        Me.fldTktHyo.Width = 0.8333333!
        '
        'fldSkyKgk
        '
        Me.fldSkyKgk.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSkyKgk.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSkyKgk.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSkyKgk.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSkyKgk.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSkyKgk.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSkyKgk.CanGrow = False
        Me.fldSkyKgk.Height = 0.2125984!
        Me.fldSkyKgk.Left = 9.8125!
        Me.fldSkyKgk.MultiLine = False
        Me.fldSkyKgk.Name = "fldSkyKgk"
        Me.fldSkyKgk.OutputFormat = resources.GetString("fldSkyKgk.OutputFormat")
        Me.fldSkyKgk.Style = "font-family: ＭＳ Ｐゴシック; text-align: right; vertical-align: middle"
        Me.fldSkyKgk.Text = "9,999,999"
        Me.fldSkyKgk.Top = 0.0!
        Me.fldSkyKgk.Width = 0.8333333!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblScsName, Me.lblJkyNo, Me.lblJkyName, Me.lblKyf, Me.lblScsSky, Me.lblKgkSvc, Me.lblAtpGen, Me.lblJctJos, Me.lblRyoFtn, Me.lblHskKyf, Me.lblTktHyo, Me.lblSkyKgk, Me.Label5, Me.lblTitle, Me.fldNengetsu, Me.fldJigyoNo, Me.fldJigyoMei})
        Me.PageHeader.Height = 0.8858268!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblScsName
        '
        Me.lblScsName.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblScsName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblScsName.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblScsName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblScsName.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblScsName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblScsName.Height = 0.1889764!
        Me.lblScsName.HyperLink = Nothing
        Me.lblScsName.Left = 0.0!
        Me.lblScsName.Name = "lblScsName"
        Me.lblScsName.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.lblScsName.Text = "市町村"
        Me.lblScsName.Top = 0.6968504!
        Me.lblScsName.Width = 1.0625!
        '
        'lblJkyNo
        '
        Me.lblJkyNo.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblJkyNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblJkyNo.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblJkyNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblJkyNo.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblJkyNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblJkyNo.Height = 0.1889764!
        Me.lblJkyNo.HyperLink = Nothing
        Me.lblJkyNo.Left = 1.0625!
        Me.lblJkyNo.Name = "lblJkyNo"
        Me.lblJkyNo.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.lblJkyNo.Text = "受給者証番号"
        Me.lblJkyNo.Top = 0.6968504!
        Me.lblJkyNo.Width = 0.8958333!
        '
        'lblJkyName
        '
        Me.lblJkyName.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblJkyName.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblJkyName.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblJkyName.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblJkyName.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblJkyName.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblJkyName.Height = 0.1889764!
        Me.lblJkyName.HyperLink = Nothing
        Me.lblJkyName.Left = 1.956693!
        Me.lblJkyName.Name = "lblJkyName"
        Me.lblJkyName.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.lblJkyName.Text = "受給者名"
        Me.lblJkyName.Top = 0.6968504!
        Me.lblJkyName.Width = 1.1875!
        '
        'lblKyf
        '
        Me.lblKyf.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKyf.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblKyf.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKyf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblKyf.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKyf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblKyf.Height = 0.1889764!
        Me.lblKyf.HyperLink = Nothing
        Me.lblKyf.Left = 3.145833!
        Me.lblKyf.Name = "lblKyf"
        Me.lblKyf.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.lblKyf.Text = "給付費合計"
        Me.lblKyf.Top = 0.6968504!
        Me.lblKyf.Width = 0.8333333!
        '
        'lblScsSky
        '
        Me.lblScsSky.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblScsSky.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblScsSky.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblScsSky.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblScsSky.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblScsSky.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblScsSky.Height = 0.1889764!
        Me.lblScsSky.HyperLink = Nothing
        Me.lblScsSky.Left = 3.979167!
        Me.lblScsSky.Name = "lblScsSky"
        Me.lblScsSky.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.lblScsSky.Text = "市町村請求額"
        Me.lblScsSky.Top = 0.6968504!
        Me.lblScsSky.Width = 0.8333333!
        '
        'lblKgkSvc
        '
        Me.lblKgkSvc.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKgkSvc.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblKgkSvc.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKgkSvc.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblKgkSvc.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKgkSvc.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblKgkSvc.Height = 0.1889764!
        Me.lblKgkSvc.HyperLink = Nothing
        Me.lblKgkSvc.Left = 4.8125!
        Me.lblKgkSvc.Name = "lblKgkSvc"
        Me.lblKgkSvc.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.lblKgkSvc.Text = "高額ｻｰﾋﾞｽ費"
        Me.lblKgkSvc.Top = 0.6968504!
        Me.lblKgkSvc.Width = 0.8333333!
        '
        'lblAtpGen
        '
        Me.lblAtpGen.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAtpGen.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAtpGen.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAtpGen.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblAtpGen.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAtpGen.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblAtpGen.Height = 0.1889764!
        Me.lblAtpGen.HyperLink = Nothing
        Me.lblAtpGen.Left = 5.645833!
        Me.lblAtpGen.Name = "lblAtpGen"
        Me.lblAtpGen.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.lblAtpGen.Text = "Ａ型減免額"
        Me.lblAtpGen.Top = 0.6968504!
        Me.lblAtpGen.Width = 0.8333333!
        '
        'lblJctJos
        '
        Me.lblJctJos.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblJctJos.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblJctJos.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblJctJos.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblJctJos.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblJctJos.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblJctJos.Height = 0.1889764!
        Me.lblJctJos.HyperLink = Nothing
        Me.lblJctJos.Left = 6.479167!
        Me.lblJctJos.Name = "lblJctJos"
        Me.lblJctJos.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.lblJctJos.Text = "自治体助成額"
        Me.lblJctJos.Top = 0.6968504!
        Me.lblJctJos.Width = 0.8333333!
        '
        'lblRyoFtn
        '
        Me.lblRyoFtn.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRyoFtn.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblRyoFtn.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRyoFtn.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblRyoFtn.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRyoFtn.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblRyoFtn.Height = 0.1889764!
        Me.lblRyoFtn.HyperLink = Nothing
        Me.lblRyoFtn.Left = 7.312599!
        Me.lblRyoFtn.Name = "lblRyoFtn"
        Me.lblRyoFtn.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.lblRyoFtn.Text = "利用者負担額"
        Me.lblRyoFtn.Top = 0.6968504!
        Me.lblRyoFtn.Width = 0.8333333!
        '
        'lblHskKyf
        '
        Me.lblHskKyf.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHskKyf.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblHskKyf.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHskKyf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHskKyf.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHskKyf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblHskKyf.Height = 0.1889764!
        Me.lblHskKyf.HyperLink = Nothing
        Me.lblHskKyf.Left = 8.145833!
        Me.lblHskKyf.Name = "lblHskKyf"
        Me.lblHskKyf.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.lblHskKyf.Text = "補足給付費用"
        Me.lblHskKyf.Top = 0.6968504!
        Me.lblHskKyf.Width = 0.8333333!
        '
        'lblTktHyo
        '
        Me.lblTktHyo.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTktHyo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblTktHyo.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTktHyo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblTktHyo.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTktHyo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblTktHyo.Height = 0.1889764!
        Me.lblTktHyo.HyperLink = Nothing
        Me.lblTktHyo.Left = 8.979167!
        Me.lblTktHyo.Name = "lblTktHyo"
        Me.lblTktHyo.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.lblTktHyo.Text = "特定費用"
        Me.lblTktHyo.Top = 0.6968504!
        Me.lblTktHyo.Width = 0.8333333!
        '
        'lblSkyKgk
        '
        Me.lblSkyKgk.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSkyKgk.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblSkyKgk.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSkyKgk.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblSkyKgk.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSkyKgk.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblSkyKgk.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSkyKgk.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.lblSkyKgk.Height = 0.1889764!
        Me.lblSkyKgk.HyperLink = Nothing
        Me.lblSkyKgk.Left = 9.8125!
        Me.lblSkyKgk.Name = "lblSkyKgk"
        Me.lblSkyKgk.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: center; vertical-align: bo" & _
            "ttom"
        Me.lblSkyKgk.Text = "請求金額"
        Me.lblSkyKgk.Top = 0.6968504!
        Me.lblSkyKgk.Width = 0.8333333!
        '
        'Label5
        '
        Me.Label5.Height = 0.1771654!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 9.8125!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; vertical-align: bottom"
        Me.Label5.Text = "(単位：円)"
        Me.Label5.Top = 0.496063!
        Me.Label5.Width = 0.8346456!
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.25!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 5.0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt"
        Me.lblTitle.Text = "利用者向け請求一覧"
        Me.lblTitle.Top = 0.04166667!
        Me.lblTitle.Width = 2.291667!
        '
        'fldNengetsu
        '
        Me.fldNengetsu.CanGrow = False
        Me.fldNengetsu.Height = 0.25!
        Me.fldNengetsu.Left = 2.979167!
        Me.fldNengetsu.MultiLine = False
        Me.fldNengetsu.Name = "fldNengetsu"
        Me.fldNengetsu.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt"
        Me.fldNengetsu.Text = "平成XX年XX月分"
        Me.fldNengetsu.Top = 0.04166667!
        Me.fldNengetsu.Width = 2.041667!
        '
        'fldJigyoNo
        '
        Me.fldJigyoNo.CanGrow = False
        Me.fldJigyoNo.Height = 0.1771654!
        Me.fldJigyoNo.Left = 9.604167!
        Me.fldJigyoNo.MultiLine = False
        Me.fldJigyoNo.Name = "fldJigyoNo"
        Me.fldJigyoNo.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; text-align: right; vertical-align:" & _
            " middle"
        Me.fldJigyoNo.Text = "(1234567890)"
        Me.fldJigyoNo.Top = 0.3194444!
        Me.fldJigyoNo.Width = 1.041667!
        '
        'fldJigyoMei
        '
        Me.fldJigyoMei.CanGrow = False
        Me.fldJigyoMei.Height = 0.1771654!
        Me.fldJigyoMei.Left = 1.5625!
        Me.fldJigyoMei.MultiLine = False
        Me.fldJigyoMei.Name = "fldJigyoMei"
        Me.fldJigyoMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; text-align: right; vertical-align:" & _
            " middle"
        Me.fldJigyoMei.Text = "１２３４５６７８９１１２３４５６７８９２１２３４５６７８９３１２３４５６７８９４１２３４５６７８９５"
        Me.fldJigyoMei.Top = 0.3194444!
        Me.fldJigyoMei.Width = 8.0625!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label4, Me.fldPageNo})
        Me.PageFooter.Height = 0.2244094!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label4
        '
        Me.Label4.Height = 0.1299213!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 5.104167!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt"
        Me.Label4.Text = "-     -"
        Me.Label4.Top = 0.07291666!
        Me.Label4.Width = 0.484252!
        '
        'fldPageNo
        '
        Me.fldPageNo.Height = 0.1299213!
        Me.fldPageNo.Left = 5.102362!
        Me.fldPageNo.Name = "fldPageNo"
        Me.fldPageNo.Style = "font-size: 9pt; text-align: center; ddo-char-set: 1"
        Me.fldPageNo.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.fldPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.fldPageNo.Text = Nothing
        Me.fldPageNo.Top = 0.07283465!
        Me.fldPageNo.Width = 0.484252!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter
        '
        Me.GroupFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label6, Me.Label7, Me.fldJkyCnt, Me.fldKyfSum, Me.fldScsSkySum, Me.fldKgkSvcSum, Me.fldAtpGenSum, Me.fldJctJosSum, Me.fldRyoFtnSum, Me.fldHskKyfSum, Me.fldTktHyoSum, Me.fldSkyKgkSum})
        Me.GroupFooter.Height = 0.2244094!
        Me.GroupFooter.KeepTogether = True
        Me.GroupFooter.Name = "GroupFooter"
        '
        'Label6
        '
        Me.Label6.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label6.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label6.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label6.Height = 0.2244094!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: m" & _
            "iddle"
        Me.Label6.Text = "合　　計"
        Me.Label6.Top = 0.01041667!
        Me.Label6.Width = 3.145833!
        '
        'Label7
        '
        Me.Label7.Height = 0.2244094!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.895833!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11.5pt; vertical-align: middle"
        Me.Label7.Text = "件"
        Me.Label7.Top = 0.01041667!
        Me.Label7.Width = 0.2083333!
        '
        'fldJkyCnt
        '
        Me.fldJkyCnt.Height = 0.2244094!
        Me.fldJkyCnt.Left = 2.604167!
        Me.fldJkyCnt.Name = "fldJkyCnt"
        Me.fldJkyCnt.Style = "font-size: 11.5pt; text-align: right; vertical-align: middle"
        Me.fldJkyCnt.Text = Nothing
        Me.fldJkyCnt.Top = 0.01041667!
        Me.fldJkyCnt.Width = 0.2916667!
        '
        'fldKyfSum
        '
        Me.fldKyfSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSum.CanGrow = False
        Me.fldKyfSum.Height = 0.2244094!
        Me.fldKyfSum.Left = 3.145833!
        Me.fldKyfSum.MultiLine = False
        Me.fldKyfSum.Name = "fldKyfSum"
        Me.fldKyfSum.OutputFormat = resources.GetString("fldKyfSum.OutputFormat")
        Me.fldKyfSum.Style = "font-size: 11.5pt; text-align: right; vertical-align: middle"
        Me.fldKyfSum.Text = "9,999,999"
        Me.fldKyfSum.Top = 0.01041667!
        Me.fldKyfSum.Width = 0.8333333!
        '
        'fldScsSkySum
        '
        Me.fldScsSkySum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScsSkySum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldScsSkySum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScsSkySum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldScsSkySum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldScsSkySum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldScsSkySum.CanGrow = False
        Me.fldScsSkySum.Height = 0.2244094!
        Me.fldScsSkySum.Left = 3.979167!
        Me.fldScsSkySum.MultiLine = False
        Me.fldScsSkySum.Name = "fldScsSkySum"
        Me.fldScsSkySum.OutputFormat = resources.GetString("fldScsSkySum.OutputFormat")
        Me.fldScsSkySum.Style = "font-size: 11.5pt; text-align: right; vertical-align: middle"
        Me.fldScsSkySum.Text = "9,999,999"
        Me.fldScsSkySum.Top = 0.01041667!
        Me.fldScsSkySum.Width = 0.8333333!
        '
        'fldKgkSvcSum
        '
        Me.fldKgkSvcSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKgkSvcSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKgkSvcSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKgkSvcSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKgkSvcSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKgkSvcSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKgkSvcSum.CanGrow = False
        Me.fldKgkSvcSum.Height = 0.2244094!
        Me.fldKgkSvcSum.Left = 4.8125!
        Me.fldKgkSvcSum.MultiLine = False
        Me.fldKgkSvcSum.Name = "fldKgkSvcSum"
        Me.fldKgkSvcSum.OutputFormat = resources.GetString("fldKgkSvcSum.OutputFormat")
        Me.fldKgkSvcSum.Style = "font-size: 11.5pt; text-align: right; vertical-align: middle"
        Me.fldKgkSvcSum.Text = "9,999,999"
        Me.fldKgkSvcSum.Top = 0.01041667!
        Me.fldKgkSvcSum.Width = 0.8333333!
        '
        'fldAtpGenSum
        '
        Me.fldAtpGenSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpGenSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpGenSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpGenSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpGenSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpGenSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpGenSum.CanGrow = False
        Me.fldAtpGenSum.Height = 0.2244094!
        Me.fldAtpGenSum.Left = 5.645833!
        Me.fldAtpGenSum.MultiLine = False
        Me.fldAtpGenSum.Name = "fldAtpGenSum"
        Me.fldAtpGenSum.OutputFormat = resources.GetString("fldAtpGenSum.OutputFormat")
        Me.fldAtpGenSum.Style = "font-size: 11.5pt; text-align: right; vertical-align: middle"
        Me.fldAtpGenSum.Text = "9,999,999"
        Me.fldAtpGenSum.Top = 0.01041667!
        Me.fldAtpGenSum.Width = 0.8333333!
        '
        'fldJctJosSum
        '
        Me.fldJctJosSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosSum.CanGrow = False
        Me.fldJctJosSum.Height = 0.2244094!
        Me.fldJctJosSum.Left = 6.479167!
        Me.fldJctJosSum.MultiLine = False
        Me.fldJctJosSum.Name = "fldJctJosSum"
        Me.fldJctJosSum.OutputFormat = resources.GetString("fldJctJosSum.OutputFormat")
        Me.fldJctJosSum.Style = "font-size: 11.5pt; text-align: right; vertical-align: middle"
        Me.fldJctJosSum.Text = "9,999,999"
        Me.fldJctJosSum.Top = 0.01041667!
        Me.fldJctJosSum.Width = 0.8333333!
        '
        'fldRyoFtnSum
        '
        Me.fldRyoFtnSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnSum.CanGrow = False
        Me.fldRyoFtnSum.Height = 0.2244094!
        Me.fldRyoFtnSum.Left = 7.3125!
        Me.fldRyoFtnSum.MultiLine = False
        Me.fldRyoFtnSum.Name = "fldRyoFtnSum"
        Me.fldRyoFtnSum.OutputFormat = resources.GetString("fldRyoFtnSum.OutputFormat")
        Me.fldRyoFtnSum.Style = "font-size: 11.5pt; text-align: right; vertical-align: middle"
        Me.fldRyoFtnSum.Text = "9,999,999"
        Me.fldRyoFtnSum.Top = 0.01041667!
        Me.fldRyoFtnSum.Width = 0.8333333!
        '
        'fldHskKyfSum
        '
        Me.fldHskKyfSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHskKyfSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHskKyfSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHskKyfSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHskKyfSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHskKyfSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHskKyfSum.CanGrow = False
        Me.fldHskKyfSum.Height = 0.2244094!
        Me.fldHskKyfSum.Left = 8.145833!
        Me.fldHskKyfSum.MultiLine = False
        Me.fldHskKyfSum.Name = "fldHskKyfSum"
        Me.fldHskKyfSum.OutputFormat = resources.GetString("fldHskKyfSum.OutputFormat")
        Me.fldHskKyfSum.Style = "font-size: 11.5pt; text-align: right; vertical-align: middle"
        Me.fldHskKyfSum.Text = "9,999,999"
        Me.fldHskKyfSum.Top = 0.01041667!
        Me.fldHskKyfSum.Width = 0.8333333!
        '
        'fldTktHyoSum
        '
        Me.fldTktHyoSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTktHyoSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTktHyoSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTktHyoSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTktHyoSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTktHyoSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTktHyoSum.CanGrow = False
        Me.fldTktHyoSum.Height = 0.2244094!
        Me.fldTktHyoSum.Left = 8.979167!
        Me.fldTktHyoSum.MultiLine = False
        Me.fldTktHyoSum.Name = "fldTktHyoSum"
        Me.fldTktHyoSum.OutputFormat = resources.GetString("fldTktHyoSum.OutputFormat")
        Me.fldTktHyoSum.Style = "font-family: ＭＳ Ｐゴシック; font-size: 11.5pt; text-align: right; vertical-align: middle" & _
            ""
        Me.fldTktHyoSum.Text = "9,999,999"
        Me.fldTktHyoSum.Top = 0.01041667!
        Me.fldTktHyoSum.Width = 0.8333333!
        '
        'fldSkyKgkSum
        '
        Me.fldSkyKgkSum.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSkyKgkSum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSkyKgkSum.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSkyKgkSum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSkyKgkSum.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSkyKgkSum.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSkyKgkSum.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSkyKgkSum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSkyKgkSum.CanGrow = False
        Me.fldSkyKgkSum.Height = 0.2244094!
        Me.fldSkyKgkSum.Left = 9.8125!
        Me.fldSkyKgkSum.MultiLine = False
        Me.fldSkyKgkSum.Name = "fldSkyKgkSum"
        Me.fldSkyKgkSum.OutputFormat = resources.GetString("fldSkyKgkSum.OutputFormat")
        Me.fldSkyKgkSum.Style = "font-family: ＭＳ Ｐゴシック; font-size: 11.5pt; text-align: right; vertical-align: mi" & _
            "ddle"
        Me.fldSkyKgkSum.Text = "9,999,999"
        Me.fldSkyKgkSum.Top = 0.01041667!
        Me.fldSkyKgkSum.Width = 0.8333333!
        '
        'ActiveReport1
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.3541667!
        Me.PageSettings.Margins.Left = 0.5416667!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.3541667!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.68898!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; f" & _
                    "ont-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; font-w" & _
                    "eight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inh" & _
                    "erit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-w" & _
                    "eight: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inh" & _
                    "erit", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Heading4", "Normal"))
        CType(Me.fldScsName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldScsSky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKgkSvc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAtpGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctJos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHskKyf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTktHyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSkyKgk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblScsName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJkyNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJkyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKyf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblScsSky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKgkSvc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAtpGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJctJos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRyoFtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHskKyf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTktHyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSkyKgk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNengetsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJigyoNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJigyoMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldScsSkySum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKgkSvcSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldAtpGenSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctJosSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHskKyfSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTktHyoSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSkyKgkSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
