''' <summary>
''' Prints a one-page medical expense deduction certificate for a single record, identified by the
''' first CSV item in ModuleYJiryk01. ReportStart sizes the bottom margin so that each page holds
''' exactly one detail band. Detail_Format first blanks every "fld" control. It then fills the issue
''' date and office fields from the module's shared values. Next it reads the person, payer, medical
''' institution, period and amount from one joined query. Finally it runs a second query whose
''' service categories switch on marker shapes.
''' </summary>
Public Class AReportIryouKoujo

    Private Sub AReportIryouKoujo_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Dim BottomMgn As Double
        ' The bottom margin is what is left after the top margin and one detail band. For example,
        ' paper height 11.69, top margin 0.5 and detail height 11.0 give 0.19, and 0.18 after the
        ' next line. Taking off 0.01 leaves the printable height just above the band height.
        BottomMgn = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - Detail.Height
        Me.PageSettings.Margins.Bottom = BottomMgn - 0.01
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim cmCheck As New DordaVo.ClassComProc
        Dim wkPrtDate As String
        Dim cmSQL As IxtaTix.ClassComSQL
        Dim wkReader As OleDb.OleDbDataReader
        Dim wkReader2 As OleDb.OleDbDataReader
        Dim wkSQL As String
        Dim wkSQLNew As String
        Dim wkSQL2 As String
        Dim wkControl As Object

        ' Blanking every "fld" control first means fields stay empty rather than keeping old text
        ' when the query returns no row or the birthday is empty.
        For Each wkControl In Me.Detail.Controls
            If Mid(wkControl.Name, 1, 3) = "fld" Then
                wkControl.Text = ""
            End If
        Next

        'タイトル部編集
        wkPrtDate = cmCheck.LongDateToString(ModuleYJiryk01.HakkouDate, DordaVo.ClassComProc.DateFormat.WaReki, True, False)

        '年
        Me.fldPrtNengou.Text = Mid(wkPrtDate, 1, 2)
        ' The converted date string is read at fixed positions: characters 1-2 are the era, 3-4
        ' the year, 6-7 the month and 9-10 the day. Val drops a leading zero, so "05" becomes 5,
        ' and StrConv Wide turns that into the full-width digit.
        Me.fldPrtYear.Text = StrConv(Val(Mid(wkPrtDate, 3, 2)), VbStrConv.Wide)
        '月
        Me.fldPrtMonth.Text = StrConv(Val(Mid(wkPrtDate, 6, 2)), VbStrConv.Wide)
        '日
        Me.fldPrtDay.Text = StrConv(Val(Mid(wkPrtDate, 9, 2)), VbStrConv.Wide)

        '事業所名称
        Me.fldJgyMei.Text = ModuleYJiryk01.ComSelJg.JgyMei

        '事業所所在地
        Me.fldJgyAddress.Text = ModuleYJiryk01.ComSelJg.Address

        '代表者
        Me.fldDaihyouMei.Text = ModuleYJiryk01.ComSelJg.KanriMei

        cmSQL = New IxtaTix.ClassComSQL

        'SQL
        wkSQLNew = "SELECT T022.JkyID,T022.JkySei,T022.JkyNa,T022.JkySex"
        wkSQLNew = wkSQLNew & ",T022.JkyAddress,T022.JkyBirthday"
        ' Joining the subquery back on JkyID and FromDayMax = FromDay keeps only the T022 row
        ' whose FromDay equals that subquery's FromDayMax for each person.
        wkSQLNew = wkSQLNew & " FROM (" & cmSQL.T022NewSQL("") & ") AS T022NewID"
        wkSQLNew = wkSQLNew & " INNER JOIN T022_JkyBase AS T022"
        wkSQLNew = wkSQLNew & " ON (T022NewID.JkyID = T022.JkyID"
        wkSQLNew = wkSQLNew & " AND T022NewID.FromDayMax = T022.FromDay)"

        wkSQL = "SELECT T022New.JkySei,T022New.JkyNa,T022New.JkySex"
        wkSQL = wkSQL & ",T022New.JkyAddress,T022New.JkyBirthday"
        wkSQL = wkSQL & ",T301.FtnMei,T301.FtnZokugaraID,T301.FtnAddress,T301.IryMei"
        wkSQL = wkSQL & ",T301.IryAddress,T301.IryDrMei,T301.FromDay,T301.ToDay,T301.RyoFtnSum"
        wkSQL = wkSQL & ",T901.ZokugaraMei"
        wkSQL = wkSQL & " FROM (T301_IryBas AS T301"
        ' The parentheses around the first join let the OleDb (Access) engine accept two INNER
        ' JOINs in one FROM clause.
        wkSQL = wkSQL & " INNER JOIN (" & wkSQLNew & ") AS T022New"
        wkSQL = wkSQL & " ON (T301.JkyID = T022New.JkyID))"
        wkSQL = wkSQL & " INNER JOIN T901_Zokugara AS T901"
        wkSQL = wkSQL & " ON (T301.FtnZokugaraID = T901.ZokugaraID)"
        ' Val turns a non-numeric CSV item into 0, so the query then matches only an IryBasID of
        ' 0.
        wkSQL = wkSQL & " WHERE T301.IryBasID = " & Val(ModuleYJiryk01.CSVItem(0))
        cmSQL = Nothing

        wkReader = Nothing
        ' OpenReader fills wkReader by reference and returns True only when the reader was opened.
        If ModuleYJiryk01.ComDB.OpenReader(wkReader, wkSQL) = True Then

            ' Only the first row is used. With no row, the fields keep the blanks set above.
            If wkReader.Read Then

                With wkReader

                    '利用者氏名
                    Me.fldRyoMei.Text = .Item("JkySei") & "　" & .Item("JkyNa")

                    '性別
                    Me.shpMale.Visible = (.Item("JkySex") = 0)
                    ' A JkySex value other than 0 or 1 leaves both sex marks hidden.
                    Me.shpFemale.Visible = (.Item("JkySex") = 1)

                    '利用者住所
                    Me.fldRyoAddress.Text = .Item("JkyAddress").ToString

                    '生年月日
                    If .Item("JkyBirthday").ToString <> "" Then
                        ' JkyBirthday is held as an eight-digit integer. The age line below
                        ' formats 19450815 as "1945/08/15" before CDate.
                        wkPrtDate = cmCheck.LongDateToString(CInt(.Item("JkyBirthday")), DordaVo.ClassComProc.DateFormat.WaReki, True, False)

                        'NOTE:和暦選択
                        Me.shpMeiji.Visible = (Mid(wkPrtDate, 1, 1) = "明")
                        Me.shpTaisyou.Visible = (Mid(wkPrtDate, 1, 1) = "大")
                        Me.shpSyouwa.Visible = (Mid(wkPrtDate, 1, 1) = "昭")
                        Me.shpHeisei.Visible = (Mid(wkPrtDate, 1, 1) = "平")

                        ' Unlike the other dates, the birth year, month and day are printed
                        ' without full-width conversion.
                        Me.fldBirthYear.Text = Val(Mid(wkPrtDate, 3, 2))
                        Me.fldBirthMonth.Text = Val(Mid(wkPrtDate, 6, 2))
                        Me.fldBirthDay.Text = Val(Mid(wkPrtDate, 9, 2))

                        '年齢
                        Me.fldAge.Text = StrConv(cmCheck.CalcuAge(CDate(Format(CInt(.Item("JkyBirthday")), "####/##/##")), Now), VbStrConv.Wide)

                    End If

                    '費用負担者氏名
                    Me.fldFtnMei.Text = .Item("FtnMei").ToString

                    '費用負担者続柄
                    Me.fldFtnZokugara.Text = IIf(.Item("FtnZokugaraID") = "00", "", .Item("ZokugaraMei").ToString)

                    '費用負担者住所
                    Me.fldFtnAddress.Text = .Item("FtnAddress").ToString

                    '主治医/医療機関名
                    Me.fldIryMei.Text = .Item("IryMei").ToString

                    '主治医/医療機関所在地
                    Me.fldIryAddress.Text = .Item("IryAddress").ToString

                    '主治医氏名
                    Me.fldIshiMei.Text = .Item("IryDrMei").ToString

                    'From年月日
                    wkPrtDate = cmCheck.LongDateToString(CInt(.Item("FromDay")), DordaVo.ClassComProc.DateFormat.WaReki, True, False)

                    '年
                    Me.fldFromNengou.Text = Mid(wkPrtDate, 1, 2)
                    Me.fldFromYear.Text = StrConv(Val(Mid(wkPrtDate, 3, 2)), VbStrConv.Wide)
                    '月
                    Me.fldFromMonth.Text = StrConv(Val(Mid(wkPrtDate, 6, 2)), VbStrConv.Wide)
                    '日
                    Me.fldFromDay.Text = StrConv(Val(Mid(wkPrtDate, 9, 2)), VbStrConv.Wide)

                    'To年月日
                    wkPrtDate = cmCheck.LongDateToString(CInt(.Item("ToDay")), DordaVo.ClassComProc.DateFormat.WaReki, True, False)

                    '年
                    Me.fldToNengou.Text = Mid(wkPrtDate, 1, 2)
                    Me.fldToYear.Text = StrConv(Val(Mid(wkPrtDate, 3, 2)), VbStrConv.Wide)
                    '月
                    Me.fldToMonth.Text = StrConv(Val(Mid(wkPrtDate, 6, 2)), VbStrConv.Wide)
                    '日
                    Me.fldToDay.Text = StrConv(Val(Mid(wkPrtDate, 9, 2)), VbStrConv.Wide)

                    '利用者負担額
                    Me.fldRyoFtnGak.Value = cmCheck.DBNullToZero(.Item("RyoFtnSum"))

                End With

            End If

            ' The first reader is closed before the second query opens its own reader on the same
            ' ComDB.
            wkReader.Close()
            wkReader = Nothing
        End If

        'SQL
        wkSQL2 = "SELECT DISTINCT SvcKbn FROM T302_IryDtl"
        ' DISTINCT returns each service category once. Categories other than the four listed marks
        ' are ignored, and marks are only ever switched on here.
        wkSQL2 = wkSQL2 & " WHERE IryBasID = " & Val(ModuleYJiryk01.CSVItem(0))

        wkReader2 = Nothing
        If ModuleYJiryk01.ComDB.OpenReader(wkReader2, wkSQL2) = True Then

            While wkReader2.Read
                Select Case wkReader2.Item("SvcKbn").ToString
                    Case "ア"
                        Me.shpA.Visible = True
                    Case "イ"
                        Me.shpI.Visible = True
                    Case "ウ"
                        Me.shpU.Visible = True
                    Case "エ"
                        Me.shpE.Visible = True
                End Select
            End While

            wkReader2.Close()
            wkReader2 = Nothing
        End If


        cmCheck = Nothing

    End Sub

End Class
