''' <summary>
''' Shared helpers for the application's forms. They show messages, start another executable from
''' the registry-configured directory, and check whether a started process has exited. They also
''' size and centre a form, turn DBNull, Nothing and blank values into defaults, and quote values
''' for SQL text and CSV lines. Further helpers format integer dates, work out ages and month ends,
''' check file names and run file and directory operations. The class keeps no instance state; each
''' method uses only its arguments, the registry, the screen or the file system. The file and
''' directory helpers show failures to the user, log them and return False instead of throwing.
''' </summary>
Public Class ClassComProc

    Public Enum DateFormat
        Slash
        SeiReki
        WaReki
    End Enum

    ''' <summary>
    ''' Every message box in this class uses this caption.
    ''' </summary>
    Public Const YC_TITLE As String = "ゆう！ケア"
    Public Const FORM_TITLE As String = "ゆう！ケア／支援費・請求　"
    ' ==========================================================================
    '処理名     エラーメッセージ表示処理
    '関数名     SystemErrMsgShow
    '引数       ErrTitle         In  エラータイトル
    '           ErrDescription   In  エラーメッセージの表示内容
    '戻り値     なし
    '機能       メッセージボックスを表示する
    '備考       
    ' ==========================================================================
    Public Sub SystemErrMsgShow(ByVal ErrTitle As String, ByVal ErrDescription As String)
        ' エラー メッセージを表示する
        MsgBox("[ " & ErrTitle & " ]" & vbCrLf & vbCrLf & ErrDescription, _
            MsgBoxStyle.Critical, YC_TITLE)
    End Sub

    ' ==========================================================================
    '処理名     実行プログラムを起動する
    '関数名     ProcessStart
    '引数       ExeName     In  次に起動するプログラムの名前（「.exe」は省略可）
    '           MyExeName   In  自分自身のプログラムの名前（「.exe」は省略可）
    '           Args     In  次に起動するプログラムに渡す引数があればそれを指定
    '戻り値     ProcessClass    起動に成功した場合はそのクラス、失敗した場合はnothing
    '機能       スタートアップパスに設定されているプログラムを起動する
    '備考       
    ' ==========================================================================
    Public Function ProcessStart(ByVal ExeName As String, ByVal MyExeName As String, _
                                ByVal ParamArray Args() As String) As Process
        Dim _sArg As String
        Dim RegC As New ClassComReg
        ' The directory comes from the same registry value that ClassComIni uses, and it is joined
        ' to ExeName without a separator.
        Dim _exePath As String = RegC.ReadRegValue("COMMON", "ExePath")
        RegC = Nothing

        ' A name whose last four characters are not ".exe" in any letter case gets ".exe"
        ' appended. For example, "Report" becomes "Report.exe", while "Report.EXE" is kept as it
        ' is.
        If StrConv(Microsoft.VisualBasic.Right(ExeName, 4), VbStrConv.Lowercase) <> ".exe" Then
            ExeName = ExeName & ".exe"
        End If

        ' The started program receives the caller's name first and then each extra argument, all
        ' separated by tabs. For example, "Main" with Args {"A","B"} gives "Main<TAB>A<TAB>B", and
        ' with no Args the line is just "Main".
        _sArg = MyExeName
        If Args.Length > 0 Then
            _sArg = _sArg & vbTab & Join(Args, vbTab)
        End If

        Dim p As New Process
        p.StartInfo.FileName = _exePath & ExeName
        p.StartInfo.Arguments = _sArg

        Try
            p.Start()
        Catch err As Exception
            SystemErrMsgShow("起動エラー", err.Message)
            My.Application.Log.WriteException(err)
        End Try

        ' The Process object is returned whether Start succeeded or failed. After a failure it was
        ' never started, so reading HasExited on it throws.
        Return p
    End Function

    ''' <summary>
    ''' Returns True when the caller may go on: no process was passed, the process has exited, or
    ''' reading HasExited throws, as it does for a process that never started. It returns False only
    ''' after warning the user that preview or printing is still in progress.
    ''' </summary>
    Public Function ReportProcCheck(ByVal hProcess As Process) As Boolean
        Dim HasExitFlg As Boolean

        If hProcess Is Nothing Then
            Return True
        End If

        Try

            HasExitFlg = hProcess.HasExited
            If HasExitFlg = True Then
                Return True
            Else
                MsgBox("プレビューまたは印刷中です。" & vbCrLf & _
                       "プレビュー画面を閉じるか、印刷が終了するまでお待ちください。", MsgBoxStyle.Exclamation, YC_TITLE)
                Return False
            End If
        Catch exErr As Exception
            'プロセスが止まってる場合
            Return True
        End Try
    End Function

    ''' <summary>
    ''' A primary screen up to 1400 pixels wide gets the form maximised. A wider screen gets width
    ''' 1400 and height min(1050, screen height − 50), centred afterwards. For example, a 1920×1080
    ''' screen gives 1400×1030; with a 1920×1040 working area, Top is (1040−1030)/2 = 5 and Left is
    ''' (1920−1400)/2 = 260.
    ''' </summary>
    Public Sub FormSizeInitialize(ByRef MyForm As Form)
        Dim lScreenHight As Integer
        Dim lScreenWidth As Integer

        lScreenHight = Screen.PrimaryScreen.Bounds.Height
        lScreenWidth = Screen.PrimaryScreen.Bounds.Width

        If lScreenWidth <= 1400 Then
            MyForm.WindowState = FormWindowState.Maximized
        Else
            MyForm.Width = 1400
            If (lScreenHight - 50) > 1050 Then
                MyForm.Height = 1050
            Else
                MyForm.Height = lScreenHight - 50
            End If

            ' The working area, which excludes the taskbar, is read only after the size is set,
            ' because the centring below uses the new Height and Width.
            Dim heightTmp As Integer = Screen.GetWorkingArea(MyForm).Height
            Dim widthTmp As Integer = Screen.GetWorkingArea(MyForm).Width
            With MyForm
                .Top = CInt((heightTmp - .Height) / 2)
                .Left = CInt((widthTmp - .Width) / 2)
            End With
        End If



    End Sub

    ' ==========================================================================
    '処理名     データ型Dbnull->0
    '関数名     DBNullToZero
    '引数       objValue     IN  入力値
    '戻り値     Value型      DBNullの場合は0
    '機能       DBNullの場合にゼロを返す
    '備考       
    ' ==========================================================================
    Public Function DBNullToZero(ByVal objValue As Object) As Object
        ' Only DBNull.Value is replaced, with Integer 0. Nothing and every other value pass
        ' through unchanged.
        If IsDBNull(objValue) = True Then
            DBNullToZero = 0
        Else
            DBNullToZero = objValue
        End If
    End Function

    ''' <summary>
    ''' Same test as DBNullToZero, but the caller supplies the replacement value.
    ''' </summary>
    Public Function DBNullToChange(ByVal objValue As Object, ByVal objChange As Object) As Object
        If IsDBNull(objValue) = True Then
            DBNullToChange = objChange
        Else
            DBNullToChange = objValue
        End If
    End Function

    ''' <summary>
    ''' The match is on the exact text "0", so Integer 0 becomes "" but "0.00" is kept. A Nothing
    ''' argument throws, because ToString is called on it.
    ''' </summary>
    Public Function ZeroToBlank(ByVal objNumber As Object) As String
        Dim Str As String = objNumber.ToString
        If Str = "0" Then
            Str = ""
        End If

        ZeroToBlank = Str
    End Function

    ' ==========================================================================
    '処理名     データ型空白->0
    '関数名     BlankToZero
    '引数       objValue     IN  入力値
    '戻り値     Value型      空白の場合は0
    '機能       vbNullStringの場合にゼロをintegerにセットする
    '備考       
    ' ==========================================================================
    Public Function BlankToZero(ByVal objValue As Object) As Object
        ' Nothing, and any value whose text is empty, become Integer 0. DBNull.Value also prints
        ' as an empty string, so it becomes 0 as well. Whitespace such as " " is returned
        ' unchanged.
        If objValue Is Nothing Then
            Return 0
        End If

        If objValue.ToString = "" Then
            Return 0
        End If

        Return objValue
    End Function

    ''' <summary>
    ''' DBNull.Value also yields "", because its ToString is empty.
    ''' </summary>
    Public Function NothingToBlank(ByVal objValue As Object) As String
        If objValue Is Nothing = True Then
            NothingToBlank = ""
        Else
            NothingToBlank = objValue.ToString
        End If
    End Function

    ' ==========================================================================
    '処理名     空白時NULL処理
    '関数名     SQLEditBlankToNULL
    '引数       strValue     IN  入力値
    '戻り値     String       NULL文字列または、''をつけた入力値
    '機能       入力値が空白の時、NULL文字列を返す。
    '           文字列の場合、前後に'をつける
    '備考       
    ' ==========================================================================
    Public Function SQLEditBlankToNULL(ByVal strValue As String) As String
        ' In VB string comparison Nothing equals "", so both give the bare word NULL. Any other
        ' text has each single quote doubled and is wrapped in quotes; for example, it's becomes
        ' 'it''s'.
        If strValue = "" Then
            SQLEditBlankToNULL = "NULL"
        Else
            SQLEditBlankToNULL = "'" & Replace(strValue, "'", "''") & "'"
        End If
    End Function

    ' ==========================================================================
    '処理名     西暦数値型日付を文字列型日付に変換
    '関数名     LongDateToString
    '引数       LongMonthDate   In  数値型日付(yyyymm or yyyymmdd)
    '           FormatType      In  変換後のフォーマット(スラッシュ/西暦/和暦)デフォルト:スラッシュ
    '           zeropadding     In  月/日が一桁の時頭にゼロを入れるかどうか フォーマットが和暦の場合のみ有効
    '           WeekOn          In  曜日有無
    '戻り値     String      指定データタイプの文字列日付
    '機能       数値型日付を文字列に変換する
    '並び順       yyyy/mm/dd or ggyy年mm月dd日（和暦)
    '           yyyy/MM
    ' ==========================================================================
    Public Function LongDateToString(ByVal LongMonthDate As Integer, Optional ByVal FormatType As DateFormat = DateFormat.Slash, _
                            Optional ByVal ZeroPadding As Boolean = True, Optional ByVal WeekOn As Boolean = False) As String

        Dim strDate As String        '文字型西暦10桁
        Dim strFormat As String
        Dim YearMonthOnly As Boolean = False
        Dim strTmpDate As String
        Dim TmpDate As DateTime
        Dim cultureInfo As System.Globalization.CultureInfo

        ' These three sentinel values return the fixed no-limit text before any parsing happens.
        Select Case LongMonthDate
            Case 99999999, 999999, 0
                Return "無期限"
        End Select

        '年月のみの場合、修正（１日を追加）
        If Len(LongMonthDate.ToString) = 6 Then
            YearMonthOnly = True
            LongMonthDate = (LongMonthDate * 100) + 1
        End If


        ' The Slash format is fixed-width or unpadded. The other two formats start with a
        ' Gregorian year ("yyyy年") or an era plus era year ("ggyy年"), then add the month and,
        ' unless only a year and month were given, the day. ZeroPadding applies to all three.
        Select Case FormatType
            Case DateFormat.Slash
                If ZeroPadding Then
                    strFormat = If(YearMonthOnly, "yyyy/MM", "yyyy/MM/dd")
                Else
                    strFormat = If(YearMonthOnly, "yyyy/M", "yyyy/M/d")
                End If
            Case Else
                If FormatType = DateFormat.SeiReki Then
                    strFormat = "yyyy年"
                Else
                    strFormat = "ggyy年"
                End If
                '月日
                If ZeroPadding Then
                    strFormat &= "MM月"
                    If Not YearMonthOnly Then strFormat &= "dd日"
                Else
                    strFormat &= "M月"
                    If Not YearMonthOnly Then strFormat &= "d日"
                End If
        End Select

        ' "ddd" is the abbreviated weekday in whichever culture formats the date. For a year-month
        ' input it is the weekday of day 1.
        If WeekOn Then strFormat &= "(ddd)"

        ' The format mask puts in slashes counted from the right, so yyyymmdd becomes
        ' "yyyy/mm/dd". Values that do not form a real date, such as a month of 13, fail IsDate
        ' and give "".
        strDate = Format(LongMonthDate, "####/##/##")
        If IsDate(strDate) Then
            TmpDate = CDate(strDate)
            If FormatType = DateFormat.WaReki Then
                Try
                    ' Attaching JapaneseCalendar to a ja-JP culture makes "gg" print the era name
                    ' and "yy" the year within that era.
                    cultureInfo = New System.Globalization.CultureInfo("ja-JP", True)
                    cultureInfo.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()
                    strTmpDate = TmpDate.ToString(strFormat, cultureInfo)
                Catch ex As Exception
                    ' The fallback replaces the leading "gg" with "yy". For example, "ggyy年MM月dd日"
                    ' becomes "yyyy年MM月dd日", which prints a four-digit Gregorian year.
                    strTmpDate = (TmpDate.ToString("yy" & Mid(strFormat, 3)).ToString)
                End Try
            Else
                strTmpDate = TmpDate.ToString(strFormat)
            End If
        Else
            strTmpDate = ""
        End If

        Return strTmpDate

    End Function

    ' ==========================================================================
    '処理名     メンテナンス済日付から月末日を取得
    '関数名     MonthLastDay
    '引数       strMonth    IN  yyyymm月
    '戻り値     int         取得日：失敗時はZero
    Public Function MonthLastDay(ByVal strMonth As String) As Integer
        Dim dteStDate As Date

        ' The date makes a round trip through LongDateToString's padded "yyyy/MM/dd" text.
        ' Non-numeric input makes CInt throw. An impossible month makes that text empty, so CDate
        ' throws; no zero is returned.
        dteStDate = CDate(LongDateToString(CInt(strMonth & "01")))
        dteStDate = DateAdd(DateInterval.Month, 1, dteStDate)
        dteStDate = DateAdd(DateInterval.Day, -1, dteStDate)

        ' Adding a month to day 1 and then subtracting a day lands on the month's last day, for
        ' example 29 for February in a leap year. "%d" makes "d" a custom day-of-month specifier
        ' instead of the short-date pattern.
        Return CInt(dteStDate.ToString("%d"))
    End Function

    ' ==========================================================================
    '処理名     ファイル名に使用出来ない文字が入っていないかチェック
    '関数名     FileNameCheck
    '引数       Filename    In  ファイル名
    '戻り値     Boolean     True:良 FALSE:NG
    Public Function FileNameCheck(ByVal FileName As String) As Boolean
        Dim checkStr As String

        ' The name is checked one character at a time. The first of \ / : * ? < > | or a double
        ' quote shows a warning and returns False. An empty name returns True at once.
        Do Until FileName = ""

            checkStr = Left(FileName, 1)

            Select Case checkStr
                Case "\", "/", ":", "*", "?", "<", ">", "|", Chr(34)
                    'ファイル名に使用出来ない文字
                    'エラーメッセージ
                    MsgBox("不正な文字が入力されています。", MsgBoxStyle.Exclamation, YC_TITLE)

                    Return False
            End Select

            ' Drops the character just checked; the loop ends when nothing is left.
            FileName = Mid(FileName, 2)
        Loop

        Return True
    End Function

    '入力時のSQLインジェクション対策処理
    Public Function RemoveSQLErrString(ByVal CheckString As String) As String

        ' Unlike SQLEditBlankToNULL, which doubles quotes, this removes every single quote and
        ' vertical bar. For example, "a'b|c" becomes "abc".
        Dim ReplaceString As String

        ReplaceString = Replace(CheckString, "'", "")
        ReplaceString = Replace(ReplaceString, "|", "")

        RemoveSQLErrString = ReplaceString

    End Function

    ' ==========================================================================
    '処理名     ２つ以上の値のMin値を返す
    '関数名     MinValue
    '引数       fValue1          In  値1
    '           fValue2          In  値2
    '           fValue3          In  値3.....
    '戻り値     最小値
    '機能       
    '備考       
    ' ==========================================================================
    Public Function MinValue(ByVal objValue1 As Object, ByVal ParamArray objNumber() As Object) As Object
        Dim objValue As Object
        Dim i As Integer

        objValue = objValue1

        ' The comparison is late-bound on Object, so VB's runtime comparison rules decide the
        ' order. A tie keeps the earlier value. With no extra arguments UBound is -1, the loop
        ' does not run, and objValue1 is returned.
        For i = 0 To UBound(objNumber)
            If objValue > objNumber(i) Then
                objValue = objNumber(i)
            End If
        Next
        Return objValue
    End Function

    ' ==========================================================================
    '処理名     ２つ以上の値のMAX値を返す
    '関数名     MaxValue
    '引数       fValue1          In  値1
    '           fValue2          In  値2
    '           fValue3          In  値3.....
    '戻り値     最大値
    ' ==========================================================================
    Public Function MaxValue(ByVal objValue1 As Object, ByVal ParamArray objNumber() As Object) As Object
        Dim objValue As Object
        Dim i As Integer

        objValue = objValue1
        ' Same scan as MinValue with the comparison reversed.
        For i = 0 To UBound(objNumber)
            If objValue < objNumber(i) Then
                objValue = objNumber(i)
            End If
        Next
        Return objValue
    End Function

    ' ==========================================================================
    '処理名     年齢計算
    '関数名     CalcuAge
    '引数       BirthDay        生年月日
    '           KijunBi         基準日
    '戻り値     Integer         年齢
    '機能       年齢を計算する
    ' ==========================================================================
    Public Function CalcuAge(ByVal BirthDay As Date, ByVal KijunBi As Date) As Integer
        Dim lngAge As Integer
        Dim datBirthDay As Date

        If BirthDay > KijunBi Then
            Return 0
        End If

        ' DateDiff by year counts only calendar-year boundaries. For example, a birth on 15 March
        ' and a reference date of 14 March ten years later still gives 10. A birth date after the
        ' reference date has already returned 0.
        lngAge = CInt(DateDiff(DateInterval.Year, BirthDay, KijunBi))

        '誕生日前だったら
        datBirthDay = DateAdd(DateInterval.Year, lngAge, BirthDay)    '誕生日
        ' This is where the example above is corrected to 9, because the tenth birthday falls
        ' after the reference date. For a 29 February birth, DateAdd gives 28 February in non-leap
        ' years, so the age goes up on that day.
        If datBirthDay > KijunBi Then
            lngAge = lngAge - 1
        End If

        Return lngAge
    End Function

    Public Function CreateDirectory(ByVal DirPath As String) As Boolean
        Dim Ret As Boolean

        Ret = My.Computer.FileSystem.DirectoryExists(DirPath)
        '存在しない場合のみ作成
        If Ret = False Then
            Try
                ' My.Computer.FileSystem.CreateDirectory also creates any missing parent
                ' directories. A directory that already existed counts as success.
                My.Computer.FileSystem.CreateDirectory(DirPath)
            Catch ex As Exception
                SystemErrMsgShow("フォルダ作成エラー", ex.Message)
                My.Application.Log.WriteException(ex)
                Return False
            End Try
        End If

        Return True
    End Function
    Public Function DeleteDirectory(ByVal DirPath As String) As Boolean
        Dim Ret As Boolean

        Ret = My.Computer.FileSystem.DirectoryExists(DirPath)
        '存在した場合のみ削除
        If Ret = True Then
            Try
                ' Removes all files and subdirectories too. A directory that does not exist counts
                ' as success.
                My.Computer.FileSystem.DeleteDirectory(DirPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
            Catch ex As Exception
                SystemErrMsgShow("フォルダ削除エラー", ex.Message)
                My.Application.Log.WriteException(ex)
                Return False
            End Try
        End If

        Return True

    End Function
    ''' <summary>
    ''' A missing source directory returns False after a warning. OverWrite is passed through and
    ''' decides what happens when a file already exists at the destination.
    ''' </summary>
    Public Function CopyDirectory(ByVal SourceDirPath As String, ByVal DestDirPath As String, ByVal OverWrite As Boolean) As Boolean
        Dim Ret As Boolean

        Ret = My.Computer.FileSystem.DirectoryExists(SourceDirPath)
        '存在しない場合、エラー
        If Ret = False Then
            MsgBox("コピー元が存在しません。", MsgBoxStyle.Exclamation, YC_TITLE)
            Return False
        End If

        Try
            My.Computer.FileSystem.CopyDirectory(SourceDirPath, DestDirPath, OverWrite)
        Catch ex As Exception
            SystemErrMsgShow("フォルダコピーエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' A file that does not exist counts as success; only a failed delete returns False.
    ''' </summary>
    Public Function DeleteFile(ByVal FilePath As String) As Boolean
        Dim Ret As Boolean

        Ret = My.Computer.FileSystem.FileExists(FilePath)
        '存在した場合のみ削除
        If Ret = True Then
            Try
                My.Computer.FileSystem.DeleteFile(FilePath)
            Catch ex As Exception
                SystemErrMsgShow("ファイル削除エラー", ex.Message)
                My.Application.Log.WriteException(ex)
                Return False
            End Try
        End If

        Return True

    End Function
    ''' <summary>
    ''' Works the same way as CopyDirectory, but for a single file.
    ''' </summary>
    Public Function FileCopy(ByVal SourceFilePath As String, ByVal DestFilePath As String, ByVal OverWrite As Boolean) As Boolean
        Dim Ret As Boolean

        Ret = My.Computer.FileSystem.FileExists(SourceFilePath)
        '存在しない場合、エラー
        If Ret = False Then
            MsgBox("コピー元が存在しません。", MsgBoxStyle.Exclamation, YC_TITLE)
            Return False
        End If

        Try
            My.Computer.FileSystem.CopyFile(SourceFilePath, DestFilePath, OverWrite)
        Catch ex As Exception
            SystemErrMsgShow("ファイルコピーエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Non-empty items are wrapped in double quotes with inner quotes doubled. Empty items stay
    ''' empty without quotes, and items are joined with commas. For example, {a, "", b"c} gives
    ''' "a",,"b""c".
    ''' </summary>
    Public Function EditCSVLine(ByVal CSVItem() As String) As String
        Dim RetStr As String
        Dim ItemStr() As String
        Dim i As Integer

        ' An empty input array gives ReDim(-1), which is a zero-length array, so Join returns "".
        ReDim ItemStr(CSVItem.Length - 1)

        For i = 0 To CSVItem.Length - 1
            If CSVItem(i) <> "" Then
                ItemStr(i) = """" & Replace(CSVItem(i), """", """""") & """"
            Else
                ItemStr(i) = ""
            End If
        Next

        RetStr = Join(ItemStr, ",")

        Return RetStr
    End Function
End Class
