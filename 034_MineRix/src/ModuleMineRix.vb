' Builds a usage statement (利用明細書) print job from prepared files and two databases, then previews
' or prints it. Main checks the launch argument, loads the print settings file through
' ReadPrintInfo, opens the target list file and both connections, and then loops once per target
' line. For each target, SelectInfoReadLine fills CSVItem, GetRiyoMeisaiData opens drMeisai on a
' UNION query, and an ActiveReports report is run and its pages are appended to rptMain.
' RiyouNaiyouGet, SvcNx1Mei and JyoukyouMei read drMeisai's current row and the module settings,
' so they only work while a target's reader is open.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports OleDb
Imports System.Text
Imports System.Globalization
Imports DordaVo
Imports IxtaTix
Imports YJComWait
Imports YJComPreview

Module ModuleMineRix

    ''' <summary>
    ''' Collects the pages of every target's report, so the whole run is previewed or printed as one
    ''' document.
    ''' </summary>
    Public rptMain As New DataDynamics.ActiveReports.ActiveReport

    '明細データ用 データリーダー
    Public drMeisai As OleDbDataReader = Nothing

    '帳票出力用ワーク
    Public SvcMonth As String       'サービス年月
    Public PrintDate As String      '発行年月日
    ''' <summary>
    ''' Drives the SELECT shape and GROUP BY in GetRiyoMeisaiData, the report class in Main, and the
    ''' A5 landscape setting.
    ''' </summary>
    Public intReportType As Integer '0:個別出力 1:一括出力
    Public Preview As Boolean       '0:印刷 1:プレビュー
    ''' <summary>
    ''' When True the HiyoKbn = 1 rows keep their own lines; when False they are merged into one
    ''' summary line.
    ''' </summary>
    Public HosokuKobetu As Boolean  '0:補足給付合算 1:補足給付個別
    ''' <summary>
    ''' Used only as the progress bar maximum; the loop itself runs once per line in the target
    ''' file.
    ''' </summary>
    Public ReportCount As Integer    '帳票数
    Public ReportTitle As String     '帳票名称
    ''' <summary>
    ''' Holds a path to an existing file or an empty string, as set in Main.
    ''' </summary>
    Public StampFile As String      '社印ファイル名称
    ''' <summary>
    ''' Stays open for the whole Main loop and is closed only after it, or on an early exit once it
    ''' has been opened.
    ''' </summary>
    Public trCSV As System.IO.TextReader  '対象情報ファイル
    ''' <summary>
    ''' Replaced on every SelectInfoReadLine call; GetRiyoMeisaiData reads index 0 as the ID and
    ''' index 19 as the RMType.
    ''' </summary>
    Public CSVItem() As String '対象情報

    '共通クラス
    Public ComSelJg As New ClassComSelJgInfo
    '施設運用システムDB制御クラスインスタンス作成
    Public ComDB As New ClassComDB
    'サービス提供実績システムDB制御クラスインスタンス作成
    Public ComSvcDB As New ClassComDB

    ''' <summary>
    ''' Any failed setup step calls End. Resources opened before that step are closed first, in
    ''' reverse order of opening.
    ''' </summary>
    Public Sub Main(ByVal ComandLine() As String)
        Dim SyoriNen As String      '処理年
        Dim SyoriGetu As String     '処理月

        '起動引数のチェック
        If ComandLine.Length = 0 Then
            MsgBox("不正な起動です。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "ゆう！ケア")
            End
        Else
            ' The first argument must start with "YJ". Extra arguments are ignored.
            If (Mid(ComandLine(0), 1, 2) <> "YJ") Then
                MsgBox("不正な起動です。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "ゆう！ケア")
                End
            End If
        End If

        Dim reg As New DordaVo.ClassComReg
        'データパス 取得確認
        Dim DataBasePass As String = reg.ReadRegValue("COMMON", "DataPath")
        'テンポラリパス 取得
        Dim TempPass As String = reg.ReadRegValue("COMMON", "TempPath")
        reg = Nothing

        '帳票の印字情報を取得
        If ReadPrintInfo(TempPass) = False Then
            End
        End If

        ' Main stops here if InputJgInfo returns False. Nothing has been opened yet, so there is
        ' nothing to clean up.
        If ComSelJg.InputJgInfo = False Then
            End
        End If

        Dim ComIni As New ClassComIni
        'KH-3000対応
        '社印バミファイル名称 取得
        StampFile = ComIni.ReadIniVaue("YJmnrsk00", "StampFile")
        ComIni = Nothing
        ' A name read from the ini file is made absolute by prefixing the registry data path; an
        ' empty name stays empty.
        If StampFile <> "" Then
            '作成元でドライブとフォルダも取得できる前提（取得していない場合はパスが取れていない）
            StampFile = DataBasePass & StampFile
        End If

        'ファイルの存在をチェックする(ファイル名は作成元依存)
        If My.Computer.FileSystem.FileExists(StampFile) = False Then
            ' A missing file, or an empty name, leaves StampFile empty.
            StampFile = ""
        End If

        '対象情報ファイルオープン
        Dim strCSVFile As String = TempPass & "YJJkySel.txt"
        ' The target list in the temp folder is read with the system default encoding.
        Try
            trCSV = My.Computer.FileSystem.OpenTextFileReader(strCSVFile, System.Text.Encoding.Default)
        Catch oExcept As System.Exception
            Dim ComProc As New DordaVo.ClassComProc
            ComProc.SystemErrMsgShow("ファイルオープンエラー", oExcept.Message)
            ComProc = Nothing
            My.Application.Log.WriteException(oExcept)
            End
        End Try

        ' Opens the main database first. The GetRiyoMeisaiData queries and the RiyouNaiyouGet
        ' lookups run on this connection.
        ComDB.DBInitSet(ClassComDB.YJDBName.dbMain, "", "", "")
        If ComDB.OpenConnection = False Then
            trCSV.Close()
            End
        End If

        'KH-3000 対応
        ComSvcDB.DBInitSet(ClassComDB.YJDBName.dbSvcCD, "", "", "")
        ' Opens the service-code connection used by SvcNx1Mei and JyoukyouMei. If it fails, the
        ' file and the main connection are released first.
        If ComSvcDB.OpenConnection = False Then
            trCSV.Close()
            ComDB.CloseConnection()
            End
        End If

        'ウエイト画面出力
        Dim Wait As New FormWait
        With Wait
            ' The bar's range comes from the count in the print settings, not from the number of
            ' lines in the target file.
            .BarMaxValue = ReportCount
            .BarValue = 0
            .WaitMessage = "帳票処理中です。しばらくお待ちください。"
        End With
        Wait.Show()
        ' Lets the wait form paint before the blocking loop starts.
        Application.DoEvents()

        '印刷対象者をキーにした明細データ作成から印刷まで
        Dim rptMeisai As ActiveReport
        Dim Count As Integer = 0
        Dim Cont As Boolean = False
        ' Each line in the target file is one target, with one detail query and one report run.
        Do While SelectInfoReadLine() = True   '印刷対象情報の読み込み

            '対象者の明細データを取得
            Cont = GetRiyoMeisaiData()
            ' A failed parse or query stops the loop with Cont False. Main then ends after cleanup
            ' and prints no pages, not even those already collected.
            If Cont = False Then
                Exit Do
            End If

            ' 0 selects the per-day detail report and any other value the A5 summary report. The
            ' choice must match the column set built in GetRiyoMeisaiData.
            If intReportType = 0 Then
                rptMeisai = New AReportMeisai
            Else
                rptMeisai = New AReportSeikyuA5
            End If
            'KH-3000対応（スーパークラスから継承してサブクラス化したバージョンに変更）
            rptMeisai.Run()

            '********************************************
            'KH-3000対応
            '帳票クラスのインスタンス宣言で初期化できなくなりました。
            'rptSeikyuとの互換性があり、＝でセットできます・（UnboundDataPreviewの設定をお忘れなく）
            '********************************************
            rptMain.Document.Pages.AddRange(rptMeisai.Document.Pages)

            ' The report is disposed only after its pages are copied into rptMain.
            rptMeisai.Dispose()
            rptMeisai = Nothing

            'KH-3000対応
            drMeisai.Close()
            drMeisai = Nothing

            'WAIT
            Count += 1
            Wait.BarValue = Count

        Loop

        ' Cleanup runs before the Cont check. Cont is False when the file had no lines or a target
        ' failed, and the program then ends without output.
        trCSV.Close()
        ComDB.CloseConnection()
        ComSvcDB.CloseConnection()

        ComDB = Nothing
        ComSvcDB = Nothing
        ComSelJg = Nothing

        Wait.Close()
        Wait = Nothing

        '対象者がいない場合は終了
        If Cont = False Then
            End
        End If

        rptMain.Document.Name = "利用明細書"

        ' Only the summary layout switches the printer to A5 landscape.
        If intReportType <> 0 Then
            'A5横指定
            rptMain.Document.Printer.PaperKind = PaperKind.A5
            rptMain.Document.Printer.Landscape = True
        End If

        ' Preview shows the combined document in a modal form; otherwise it is sent straight to
        ' the printer.
        If Preview = True Then
            'プレビュー表示
            Dim frmPrv As New FormPreview
            frmPrv.ViewReport = rptMain
            frmPrv.ShowDialog()
            frmPrv = Nothing
        Else
            '印刷
            rptMain.Document.Print(True, True, False)

        End If
        rptMain = Nothing

    End Sub

    ''' <summary>
    ''' Reads the print settings file from the temp folder into the module fields, one line per
    ''' setting. It shows a message and returns False when the file is missing or cannot be opened
    ''' or read.
    ''' </summary>
    Private Function ReadPrintInfo(ByVal FilePath As String) As Boolean

        Dim blnRet As Boolean
        Dim cnt As Integer
        ' Holds seven lines, indices 0 to 6. A longer file raises an exception inside the Try
        ' below and returns False.
        Dim readString(6) As String

        '帳票の印字情報を取得
        FilePath = FilePath & "YJPrtInfo.txt"
        blnRet = My.Computer.FileSystem.FileExists(FilePath)
        If blnRet = False Then
            MsgBox("帳票出力情報ファイルがありません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        Dim tr As System.IO.TextReader
        Try
            tr = My.Computer.FileSystem.OpenTextFileReader(FilePath, System.Text.Encoding.Default)
        Catch oExcept As System.Exception
            Dim ComProc As New DordaVo.ClassComProc
            ComProc.SystemErrMsgShow("ファイルオープンエラー", oExcept.Message)
            ComProc = Nothing
            My.Application.Log.WriteException(oExcept)
            Return False
        End Try

        'テキストデータの読み込み
        cnt = 0
        Try
            ' Reads until Peek reports end of stream, so the file may have fewer than seven lines.
            Do While tr.Peek <> -1
                readString(cnt) = tr.ReadLine
                cnt = cnt + 1
            Loop
            tr.Close()
        Catch oExcept As System.Exception
            Dim ComProc As New DordaVo.ClassComProc
            ComProc.SystemErrMsgShow("ファイル読み込みエラー", oExcept.Message)
            ComProc = Nothing
            My.Application.Log.WriteException(oExcept)
            tr.Close()
            Return False
        End Try

        'データの分割
        SvcMonth = readString(0)                '明細書作成年月
        PrintDate = readString(1)               '発行年月日
        ' CInt and CBool accept numeric text, so "1" becomes True and "0" becomes False for the
        ' flag lines.
        intReportType = CInt(readString(2))     '0:個別 1:一括
        Preview = CBool(readString(3))          '0:印刷 1:プレビュー
        HosokuKobetu = CBool(readString(4))     '0:補足給付合算 1:補足給付個別
        ReportCount = CInt(readString(5))       '処理数
        ReportTitle = readString(6)             '帳票タイトル
        Return True
    End Function

    '印刷対象の読み込み
    Private Function SelectInfoReadLine() As Boolean

        ' Returns False at end of file, which ends the loop in Main.
        If trCSV.Peek() = -1 Then
            Return False
        End If

        '指定行の読み込み
        Dim fileText As String = trCSV.ReadLine()
        ' All double quotes are removed and the line is split on commas; the result replaces
        ' CSVItem.
        CSVItem = Split(Replace(fileText, """", ""), ",")

        Return True

    End Function

    '明細データを取得する
    Private Function GetRiyoMeisaiData() As Boolean

        Dim strSelectSQL As String

        Dim strKanriID As String = ""
        Dim strRMType As String = ""
        ' Both values go into the SQL as text, so they are first put through NumericLiteral. A
        ' non-numeric value makes the method return False.
        If Not NumericLiteral(CSVItem(0), strKanriID) OrElse Not NumericLiteral(CSVItem(19), strRMType) Then
            Return False
        End If

        '共通条件

        'SELECT句
        Dim strWhere0 As String = ""
        ' Type 0 keeps the 19 detail columns. RiyouNaiyouGet reads them by index: 5 Joukyou, 12–13
        ' start and end time, 14 hours, 15 Ninzuu, 16 IdouKaigo, 17 JogenKanri, 18 SvcNx1ACD.
        If intReportType = 0 Then
            strWhere0 = "SELECT SvcDay"
            strWhere0 += ",HiyoKbn"
            strWhere0 += ",SvcSyuruiCD"
            strWhere0 += ",MeisaiCD"
            strWhere0 += ",RiyoNaiyo"
            strWhere0 += ",Joukyou"
            strWhere0 += ",Tanka"
            strWhere0 += ",Suuryou"
            strWhere0 += ",SykHiyo"
            strWhere0 += ",KnsHiyo"
            strWhere0 += ",ZeinukiSum"
            strWhere0 += ",ZeiGakuSum"
            strWhere0 += ",StartTime"
            strWhere0 += ",EndTime"
            strWhere0 += ",JisshiJikan"
            strWhere0 += ",Ninzuu"
            strWhere0 += ",IdouKaigo"
            strWhere0 += ",JogenKanri"
            strWhere0 += ",SvcNx1ACD"
            strWhere0 += " FROM WK101_RYM"

            strWhere0 += " WHERE ShikyuuKanriID = " & strKanriID
            strWhere0 += " AND RMType = " & strRMType
            strWhere0 += " AND SvcDay <> 0"
        Else
            ' Type 1 builds a seven-column aggregate. Its aliases become the union's column names,
            ' which is why the type 1 ORDER BY uses fstHiyoKbn.
            strWhere0 = "SELECT FIRST(HiyoKbn) AS fstHiyoKbn"
            strWhere0 += ",SvcSyuruiCD"
            strWhere0 += ",MeisaiCD"
            strWhere0 += ",FIRST(RiyoNaiyo) AS fstRiyoNaiyo"
            strWhere0 += ",FIRST(Tanka) AS fstTanka"
            strWhere0 += ",SUM(Suuryou) AS sumSuuryou"
            strWhere0 += ",SUM(ZeiGakuSum) AS sumZeiGakuSum"
            strWhere0 += " FROM WK101_RYM"

            strWhere0 += " WHERE ShikyuuKanriID = " & strKanriID
            strWhere0 += " AND RMType = " & strRMType
            strWhere0 += " AND Tanka <> 0"
        End If

        ' サービス単位ごとに１行（サービスコード1_（介護サービス第１号）、サービスコード33_・SvcNx1ACD=8（総合事業介護サービス）、受託以外、介護に該当する訪問通所系以外）
        '　　※現在月内履歴がないため、「日付ごとにグルーピング」した時点で「月の単価」にあたる

        Dim strWhere As String = ""
        ' First group: type 1_ service codes, plus code 33 with SvcNx1ACD 8, that are not
        ' cap-managed (JogenKanri False) and whose SvcNx1ACD is not '0'.
        strWhere = strWhere0
        strWhere += " AND HiyoKbn = 0"
        strWhere += " AND (SvcSyuruiCD LIKE '1_'"
        strWhere += " OR (SvcSyuruiCD = '33' AND SvcNx1ACD = '8'))"
        strWhere += " AND JogenKanri = FALSE"
        strWhere += " AND SvcNx1ACD <> '0'"


        'SELECT句
        Dim strOrder1 As String = ""
        If intReportType = 0 Then
            strOrder1 = "SELECT SvcDay"
            strOrder1 += ",FIRST(HiyoKbn)"
            strOrder1 += ",SvcSyuruiCD"
            strOrder1 += ",MIN(MeisaiCD)"
            strOrder1 += ",FIRST(RiyoNaiyo)"
            strOrder1 += ",FIRST(Joukyou)"
            ' Each grouped line reports the total amount as Tanka with quantity 1. Rows at 500×2
            ' and 300×1 in one group become Tanka 1300, Suuryou 1.
            strOrder1 += ",SUM(Tanka * Suuryou)"
            strOrder1 += ",1"
            strOrder1 += ",NULL"
            strOrder1 += ",NULL"
            strOrder1 += ",NULL"
            strOrder1 += ",NULL"
            strOrder1 += ",StartTime"
            strOrder1 += ",EndTime"
            strOrder1 += ",JisshiJikan"
            strOrder1 += ",Ninzuu"
            strOrder1 += ",IdouKaigo"
            strOrder1 += ",MAX(JogenKanri)"
            strOrder1 += ",FIRST(SvcNx1ACD)"

            ' Type 0 groups on day, time slot, hours, headcount and escort flag, so separate
            ' visits on one day stay separate lines.
            strOrder1 += " FROM (" & strWhere & ")"

            strOrder1 += " GROUP BY SvcSyuruiCD,SvcDay,StartTime,EndTime,JisshiJikan"
            strOrder1 += ",Ninzuu,IdouKaigo"
        Else
            ' Type 1 reuses the filtered aggregate directly, grouped by service code, detail code
            ' and price.
            strOrder1 = strWhere
            strOrder1 += " GROUP BY SvcSyuruiCD,MeisaiCD,Tanka"
        End If


        ' 介護サービス2、3、4、8、9、受託（ZeiKyufuCD=1以外）、省令29号日常生活訓練以外（SvcShuruiCD ="27")は一日複数提供あり⇒毎日ごとに１行
        ' 上限管理（JogenKanri = 1)で利用料がTanka * Suuryou（※７実績入力の月内履歴作成時に上限、Suuryou:提供月数)で作成された行（毎月行作成）
        ' をサービス・第３号事業（ZeiKyufuCD = "1")のSvcNx1ACD=0,8以外を除いて表示


        strWhere = strWhere0
        ' Second group: types 2_, 3_, 4_, 8_ and 9_ that are not cap-managed, excluding the code
        ' 33 with 8 pairs already in the first group.
        strWhere += " AND HiyoKbn = 0"
        strWhere += " AND (SvcSyuruiCD LIKE '2_' OR SvcSyuruiCD LIKE '3_'"
        strWhere += " OR SvcSyuruiCD LIKE '4_' OR SvcSyuruiCD LIKE '8_'"
        strWhere += " OR SvcSyuruiCD LIKE '9_')"
        strWhere += " AND (SvcSyuruiCD <> '33' OR SvcNx1ACD <> '8' OR SvcNx1ACD IS NULL)"
        strWhere += " AND JogenKanri = FALSE"
        ' Rows with SvcDay above 31 are left to the third group.
        strWhere += " AND SvcDay <= 31"

        'SELECT句
        Dim strOrder2 As String = ""
        If intReportType = 0 Then
            strOrder2 = "SELECT SvcDay"
            strOrder2 += ",FIRST(HiyoKbn)"
            strOrder2 += ",SvcSyuruiCD"
            strOrder2 += ",FIRST(MeisaiCD)"
            strOrder2 += ",FIRST(RiyoNaiyo)"
            strOrder2 += ",FIRST(Joukyou)"
            strOrder2 += ",SUM(Tanka)"
            strOrder2 += ",MIN(Suuryou)"
            strOrder2 += ",NULL"
            strOrder2 += ",NULL"
            strOrder2 += ",NULL"
            strOrder2 += ",NULL"
            strOrder2 += ",NULL"
            strOrder2 += ",NULL"
            strOrder2 += ",NULL"
            strOrder2 += ",NULL"
            ' The 19 columns line up with strWhere0's list. Here column 16 (IdouKaigo) and column
            ' 17 (JogenKanri) are both FALSE, and the eight NULLs fill columns 8 to 15.
            strOrder2 += ",FALSE"  '上限管理は日付ごとに行作成しているため、同じ日付で取得した後、SvcSyuruiCDごとにグルーピングの必要あり
            strOrder2 += ",FALSE"
            strOrder2 += ",NULL"
            strOrder2 += " FROM (" & strWhere & ")"
            strOrder2 += " GROUP BY SvcSyuruiCD,SvcDay"
        Else
            strOrder2 = strWhere
            strOrder2 += " GROUP BY SvcSyuruiCD,MeisaiCD,Tanka"
        End If

        ' 受託（ZeiKyufuCD = "2")上限管理で利用料がTankaで作成された行をSvcShuruiCDでグルーピング

        Dim strWhere3 As String = ""
        ' Third group: cap-managed rows, type 1_ rows with SvcNx1ACD '0', or rows with SvcDay
        ' above 31.
        strWhere3 = strWhere0
        strWhere3 += " AND HiyoKbn = 0"
        strWhere3 += " AND (JogenKanri = TRUE"
        strWhere3 += " OR (LEFT(SvcSyuruiCD,1) ='1' AND SvcNx1ACD = '0')"
        strWhere3 += " OR (SvcDay > 31))"

        'SELECT句
        Dim strOrder3 As String = ""
        If intReportType = 0 Then
            strWhere = strWhere3
            ' Type 0 collapses the whole group into one line per service code. Column 17 is set to
            ' TRUE, so RiyouNaiyouGet labels these lines as 加算 and never formats their NULL time
            ' columns.
            strOrder3 = "SELECT FIRST(QSvc3.SvcDay)"
            strOrder3 += ",FIRST(QSvc3.HiyoKbn)"
            strOrder3 += ",QSvc3.SvcSyuruiCD"
            strOrder3 += ",FIRST(QSvc3.MeisaiCD)"
            strOrder3 += ",FIRST(QSvc3.RiyoNaiyo)"
            strOrder3 += ",FIRST(QSvc3.Joukyou)"
            strOrder3 += ",SUM(QSvc3.Tanka * QSvc3.Suuryou)"
            strOrder3 += ",1"
            strOrder3 += ",0"
            strOrder3 += ",0"
            strOrder3 += ",0"
            strOrder3 += ",0"
            strOrder3 += ",NULL"
            strOrder3 += ",NULL"
            strOrder3 += ",0"
            strOrder3 += ",0"
            strOrder3 += ",FALSE"
            strOrder3 += ",TRUE"  '上限管理は日付ごとに行作成しているため、同じ日付で取得した後、SvcSyuruiCDごとにグルーピングの必要あり
            strOrder3 += ",'0'"
            strOrder3 += " FROM (" & strWhere & ") AS QSvc3"

            strOrder3 += " GROUP BY QSvc3.SvcSyuruiCD"
        Else
            strOrder3 = strWhere3
            strOrder3 += " GROUP BY SvcSyuruiCD,MeisaiCD,Tanka"
        End If

        ' 受託（ZeiKyufuCD = "2")以外は毎月ごとに１行で作成された加算行

        Dim strWhere4 As String = ""
        strWhere4 = strWhere0
        strWhere4 += " AND HiyoKbn = 0"
        ' Fourth group: type 0_ codes. In the detail layout they are passed through ungrouped.
        strWhere4 += " AND SvcSyuruiCD Like '0_'"

        Dim strOrder4 As String = strWhere4
        If intReportType <> 0 Then
            strOrder4 += " GROUP BY SvcSyuruiCD,MeisaiCD,Tanka"
        End If


        '補足給付対象費用取得
        Dim strWhere5 As String = ""
        If intReportType = 0 Then
            ' HiyoKbn = 1 rows are kept row by row here, using strWhere0's own SELECT and WHERE.
            If HosokuKobetu = True Then

                strWhere5 = strWhere0
                strWhere5 += " AND HiyoKbn = 1"

            Else

                '同じHiyoKbnでグルーピング（補足給付をまとめて行う指定の場合）
                strWhere5 = "SELECT SvcDay"
                strWhere5 += ",FIRST(HiyoKbn)"
                strWhere5 += ",FIRST(SvcSyuruiCD)"
                strWhere5 += ",FIRST(MeisaiCD)"
                strWhere5 += ",'補足給付対象費用'"
                strWhere5 += ",FIRST(Joukyou)"
                strWhere5 += ",SUM(Tanka)"
                strWhere5 += ",MIN(Suuryou)"
                strWhere5 += ",SUM(SykHiyo)"
                strWhere5 += ",SUM(KnsHiyo)"
                strWhere5 += ",NULL"
                strWhere5 += ",NULL"
                strWhere5 += ",NULL"
                strWhere5 += ",NULL"
                strWhere5 += ",NULL"
                strWhere5 += ",NULL"
                strWhere5 += ",FALSE"
                strWhere5 += ",FALSE"
                strWhere5 += ",NULL"
                strWhere5 += " FROM WK101_RYM"

                strWhere5 += " WHERE ShikyuuKanriID = " & strKanriID
                strWhere5 += " AND RMType = " & strRMType
                strWhere5 += " AND HiyoKbn = 1"

                ' The merged form yields one line per service day. SykHiyo and KnsHiyo are summed
                ' across the day's rows, and the label is fixed.
                strWhere5 += " GROUP BY SvcDay"

            End If

        Else
            If HosokuKobetu = True Then

                strWhere5 = strWhere0
                strWhere5 += " AND HiyoKbn = 1"

                strWhere5 += " GROUP BY SvcSyuruiCD,MeisaiCD,Tanka"
            Else

                ' The summary form merges all HiyoKbn = 1 rows of each service code into one line
                ' with a fixed label.
                strWhere5 = "SELECT FIRST(HiyoKbn)"
                strWhere5 += ",SvcSyuruiCD"
                strWhere5 += ",FIRST(MeisaiCD)"
                strWhere5 += ",'食費・光熱水費・家賃'"
                strWhere5 += ",SUM(Tanka)"
                strWhere5 += ",FIRST(Suuryou)"
                strWhere5 += ",FIRST(ZeiGakuSum)"
                strWhere5 += " FROM WK101_RYM"

                strWhere5 += " WHERE ShikyuuKanriID = " & strKanriID
                strWhere5 += " AND RMType = " & strRMType
                strWhere5 += " AND HiyoKbn = 1"

                strWhere5 += " GROUP BY SvcSyuruiCD"

            End If

        End If

        '対象外費用1~4
        Dim strWhere6 As String = ""
        ' HiyoKbn = 2 rows are placed first in the union, so their SELECT list supplies the column
        ' names the ORDER BY uses.
        strWhere6 = strWhere0
        strWhere6 += " AND HiyoKbn = 2"
        If intReportType <> 0 Then
            strWhere6 += " GROUP BY SvcSyuruiCD,MeisaiCD,Tanka"
        End If

        ' UNION ALL keeps duplicates, and every branch of a given report type must return the same
        ' number of columns: 19 for detail, 7 for summary.
        strSelectSQL = strWhere6
        strSelectSQL += " UNION ALL "
        strSelectSQL += strOrder1
        strSelectSQL += " UNION ALL "
        strSelectSQL += strOrder2
        strSelectSQL += " UNION ALL "
        strSelectSQL += strOrder3
        strSelectSQL += " UNION ALL "
        strSelectSQL += strOrder4
        strSelectSQL += " UNION ALL "
        strSelectSQL += strWhere5
        If intReportType = 0 Then
            ' Within each day, lines run by cost class, service code and time. End time, Ninzuu
            ' and Tanka are sorted descending.
            strSelectSQL += " ORDER BY SvcDay,HiyoKbn,SvcSyuruiCD,StartTime,EndTime DESC"
            strSelectSQL += ",MeisaiCD,Ninzuu,Tanka desc"
        Else
            strSelectSQL += " ORDER BY fstHiyoKbn,SvcSyuruiCD,MeisaiCD"
        End If

        'DB接続
        If ComDB.OpenReader(drMeisai, strSelectSQL) = False Then
            ' On success drMeisai is left open for the caller. Main closes it after the report
            ' runs.
            Return False
        End If

        Return True

    End Function

    '数値文字列をSQLの数値リテラルに変換する
    Private Function NumericLiteral(ByVal value As String, ByRef literal As String) As Boolean
        Dim number As Decimal
        ' Accepts an optional sign, surrounding spaces and a decimal point. Thousands separators
        ' and exponents are rejected, as is Nothing.
        If value Is Nothing OrElse Not Decimal.TryParse(value, NumberStyles.Integer Or NumberStyles.AllowDecimalPoint, CultureInfo.InvariantCulture, number) Then
            Return False
        End If
        ' The output is rebuilt from the parsed Decimal, so it holds only digits, a sign and a
        ' point. " 0012 " becomes "12".
        literal = number.ToString(CultureInfo.InvariantCulture)
        Return True
    End Function

    ''' <summary>
    ''' Builds the usage-content text for drMeisai's current row. It returns an empty string when
    ''' the lookup fails or finds nothing.
    ''' </summary>
    Public Function RiyouNaiyouGet(ByVal SvcCD As String, ByVal Yousiki As String) As String

        Dim strMeisaiNaiyo As String = ""
        Dim strSelectSQL As String = ""

        'KH-3000計画外一連対応（サービスコード）
        '計画外一連の場合はサービスコードが違うので、SvcCDから取得
        If Yousiki = 99 Then
            Dim strMonth As String = ""
            ' Yousiki is compared as a number under Option Strict Off. The month must pass
            ' NumericLiteral before it is built into day bounds.
            If Not NumericLiteral(SvcMonth, strMonth) Then
                Return strMeisaiNaiyo
            End If
            strSelectSQL = "SELECT SvcMei"
            strSelectSQL += ",4 As SvcType"
            strSelectSQL += " FROM T062_ChiikiSvcCD"
            strSelectSQL += " WHERE SvcSyuruiCD = '" & Replace(SvcCD, "'", "''") & "'"
            strSelectSQL += " AND SvcNxCD = '*'"
            ' A six-digit month M gives FromDay <= M31 and ToDay >= M01, which selects the code
            ' rows whose validity range overlaps that month.
            strSelectSQL += " AND FromDay <= " & strMonth & "31"
            strSelectSQL += " AND ToDay >= " & strMonth & "01"
        Else
            ' For other forms, the label and SvcType come from the service-type list. The query
            ' for form 99 instead fixes SvcType at 4, so those rows always reach Case Else.
            strSelectSQL = "SELECT SvcSyuruiRyakusyou As SvcMei"
            strSelectSQL += ",SvcType"
            strSelectSQL += " FROM T902_SvcSyuruiList"
            strSelectSQL += " WHERE SvcSyuruiCD = '" & Replace(SvcCD, "'", "''") & "'"
        End If

        Dim drSvc As OleDbDataReader = Nothing
        ' Runs on ComDB, and the reader is opened separately from drMeisai so that drMeisai keeps
        ' its position.
        If ComDB.OpenReader(drSvc, strSelectSQL) = False Then
            Return strMeisaiNaiyo
        End If

        If drSvc.Read = True Then
            ' The SvcType value picks the text rules. Only 1 and 3 add times; a value of 2 can add
            ' 加算.
            Select Case drSvc("SvcType")
                Case 1
                    'KH-3000訪問通所サービス(サービス第1号)
                    'SvcSyuruiCDによって異なる情報を取得（旧1-11は即時取れていたようだが、加算情報が取れない。切り出し処理自体が要検討
                    If drMeisai.Item(17) = True Then
                        ' A cap-managed line shows only the name with 加算, without times.
                        strMeisaiNaiyo = drSvc("SvcMei") & "加算"

                    Else

                        If SvcCD = "11" Then
                            ' For code 11 the name comes from SvcNx1Mei, with "0" appended to
                            ' SvcNx1ACD, and two long phrasings are then shortened.
                            strMeisaiNaiyo = SvcNx1Mei(SvcCD, drMeisai.Item(18) & "0")
                            strMeisaiNaiyo = Replace(strMeisaiNaiyo, "通院介助（身体介護伴う）", "通院介助（身体介護あり）")
                            strMeisaiNaiyo = Replace(strMeisaiNaiyo, "通院介助（身体介護伴わない）", "通院介助（身体介護なし）")

                        Else

                            strMeisaiNaiyo = drSvc("SvcMei")

                        End If

                        If drMeisai.Item(16) = True Then
                            strMeisaiNaiyo = strMeisaiNaiyo & " 移動"
                        End If

                        ' Adds a second line with start and end times as HH:mm and hours rounded
                        ' to two places, halves away from zero: 1.125 becomes "1.13H".
                        strMeisaiNaiyo = strMeisaiNaiyo & vbCrLf _
                                    & Format(drMeisai.Item(12), "HH:mm") & " ～ " _
                                    & Format(drMeisai.Item(13), "HH:mm") & " " _
                                    & Math.Round(drMeisai.Item(14), 2, MidpointRounding.AwayFromZero) & "H"

                        Dim cDB As New ClassComProc
                        ' DBNullToZero is applied to Ninzuu before the comparison with 2, the only
                        ' headcount that is labelled.
                        If cDB.DBNullToZero(drMeisai.Item(15)) = 2 Then
                            strMeisaiNaiyo = strMeisaiNaiyo & " 2人"
                        End If
                        cDB = Nothing
                    End If

                Case 3

                    Dim cDB As New ClassComProc


                    '総合事業は「33_」と「SvcNx1ACD」の組み合わせ
                    '33_（介護サービス第1号）・SvcNx1ACD = 8（総合事業介護サービス）左記は「利用内容」にSvcSyuruiNm（例：訪問介護）を表示

                    'データ移行時にBlankでセットされた場合が考慮されていない
                    If (SvcCD = "33" And (cDB.DBNullToZero(drMeisai("SvcNx1ACD"))).ToString = "8") Then

                        ' Code 33 with SvcNx1ACD 8 (NULL counted as 0) gets the 受託 label and the
                        ' time line.
                        strMeisaiNaiyo = drSvc("SvcMei") & "　受託"

                        strMeisaiNaiyo = strMeisaiNaiyo & vbCrLf _
                                    & Format(drMeisai.Item(12), "HH:mm") & " ～ " _
                                    & Format(drMeisai.Item(13), "HH:mm") & " " _
                                    & Math.Round(drMeisai.Item(14), 2, MidpointRounding.AwayFromZero) & "H"

                        If cDB.DBNullToZero(drMeisai.Item(15)) = 2 Then
                            strMeisaiNaiyo = strMeisaiNaiyo & " 2人"
                        End If

                    Else
                        ' Other SvcType 3 rows show the Joukyou name, which 加算 replaces on
                        ' cap-managed lines.
                        strMeisaiNaiyo = JyoukyouMei(drMeisai.Item(5))

                        If drMeisai.Item(17) = True Then
                            strMeisaiNaiyo = drSvc("SvcMei") & "加算"
                        End If
                    End If
                    cDB = Nothing

                Case Else
                    '第2号及び第8号事業（第一項第二項第四項第五項及び第七項に限る。）
                    strMeisaiNaiyo = drSvc("SvcMei")
                    ' The JogenKanri check applies only when SvcType is 2.
                    If drSvc("SvcType") = 2 And drMeisai.Item(17) = True Then
                        '小規模多機能型居宅介護加算（移動介護加算)
                        strMeisaiNaiyo = strMeisaiNaiyo & "加算"
                    End If

            End Select

        End If
        ' The lookup reader is closed whether or not a row was read.
        drSvc.Close()
        drSvc = Nothing

        Return strMeisaiNaiyo

    End Function

    'KH-3000対応
    '総合事業名称作成
    Public Function SvcNx1Mei(ByVal SvcCD As String, ByVal SvcNx1CD As String) As String

        ' Returns an empty string when SvcMonth is not numeric or no name is found.
        Dim strSvcNx1Mei As String = ""

        Dim strMonth As String = ""
        If Not NumericLiteral(SvcMonth, strMonth) Then
            Return strSvcNx1Mei
        End If

        Dim strSelectSQL As String = "SELECT SvcNx1Mei"
        strSelectSQL += " FROM M902_ShikyuCDList"
        strSelectSQL += " WHERE SvcSyuruiCD = '" & Replace(SvcCD, "'", "''") & "'"
        strSelectSQL += " AND SvcNx1CD = '" & Replace(SvcNx1CD, "'", "''") & "'"
        strSelectSQL += " AND FromDay <= " & strMonth & "31"
        strSelectSQL += " AND ToDay >= " & strMonth & "01"
        ' Newest-first order puts the most recently started overlapping entry first.
        strSelectSQL += " ORDER BY FromDay DESC"

        Dim objRet As Object = New Object
        ' Runs on ComSvcDB. A lookup that fails or returns Nothing leaves the result empty.
        If ComSvcDB.GetScalar(strSelectSQL, objRet, False) = True Then
            If Not (objRet Is Nothing) Then
                strSvcNx1Mei = objRet.ToString
            End If
        End If

        Return strSvcNx1Mei

    End Function

    Public Function JyoukyouMei(ByVal Jyoukyou As Integer) As String

        Dim strJyoukyouMei As String = ""

        Dim strSelectSQL As String = "SELECT JoukyouRyk"
        strSelectSQL += " FROM M904_SvcJyoukyo"
        ' The Integer parameter is concatenated as a number. Callers pass drMeisai column 5, which
        ' is converted under Option Strict Off.
        strSelectSQL += " WHERE JoukyouCD = " & Jyoukyou

        Dim objRet As Object = New Object
        If ComSvcDB.GetScalar(strSelectSQL, objRet, False) = True Then
            If Not (objRet Is Nothing) Then
                strJyoukyouMei = objRet.ToString
            End If
        End If

        Return strJyoukyouMei

    End Function


    Public Function TelNoFormat(ByVal TelNo As String) As String
        Dim ret As String
        ret = Replace(TelNo, " ", "")
        ' Spaces are removed first, so " - - " reduces to "--" and returns an empty string. Any
        ' other text is returned without spaces.
        If ret = "--" Then
            TelNoFormat = ""
        Else
            TelNoFormat = ret
        End If
    End Function

End Module
