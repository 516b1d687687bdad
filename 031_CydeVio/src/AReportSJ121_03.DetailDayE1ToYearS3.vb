Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label88.Height = 0.1875!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 4.676624!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label88.Text = "月"
        Me.Label88.Top = 0.05236221!
        Me.Label88.Width = 0.1770833!
        '
        'fldDayE1_01
        '
        Me.fldDayE1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayE1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayE1_01.CanGrow = False
        Me.fldDayE1_01.Height = 0.1875!
        Me.fldDayE1_01.Left = 4.853708!
        Me.fldDayE1_01.MultiLine = False
        Me.fldDayE1_01.Name = "fldDayE1_01"
        Me.fldDayE1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDayE1_01.Text = Nothing
        Me.fldDayE1_01.Top = 0.05236221!
        Me.fldDayE1_01.Width = 0.1770833!
        '
        'fldDayE1_02
        '
        Me.fldDayE1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayE1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayE1_02.CanGrow = False
        Me.fldDayE1_02.Height = 0.1875!
        Me.fldDayE1_02.Left = 5.030791!
        Me.fldDayE1_02.MultiLine = False
        Me.fldDayE1_02.Name = "fldDayE1_02"
        Me.fldDayE1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDayE1_02.Text = Nothing
        Me.fldDayE1_02.Top = 0.05236221!
        Me.fldDayE1_02.Width = 0.1770833!
        '
        'Label89
        '
        Me.Label89.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label89.Height = 0.1875!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 5.207874!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label89.Text = "日"
        Me.Label89.Top = 0.05236221!
        Me.Label89.Width = 0.1770833!
        '
        'Label90
        '
        Me.Label90.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label90.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label90.Height = 0.1875!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 5.384958!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label90.Text = "利用日数"
        Me.Label90.Top = 0.05236221!
        Me.Label90.Width = 0.3333333!
        '
        'fldRyoCnt1_01
        '
        Me.fldRyoCnt1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoCnt1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoCnt1_01.CanGrow = False
        Me.fldRyoCnt1_01.Height = 0.1875!
        Me.fldRyoCnt1_01.Left = 5.718291!
        Me.fldRyoCnt1_01.MultiLine = False
        Me.fldRyoCnt1_01.Name = "fldRyoCnt1_01"
        Me.fldRyoCnt1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRyoCnt1_01.Text = Nothing
        Me.fldRyoCnt1_01.Top = 0.05236221!
        Me.fldRyoCnt1_01.Width = 0.1770833!
        '
        'fldRyoCnt1_02
        '
        Me.fldRyoCnt1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoCnt1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoCnt1_02.CanGrow = False
        Me.fldRyoCnt1_02.Height = 0.1875!
        Me.fldRyoCnt1_02.Left = 5.895374!
        Me.fldRyoCnt1_02.MultiLine = False
        Me.fldRyoCnt1_02.Name = "fldRyoCnt1_02"
        Me.fldRyoCnt1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRyoCnt1_02.Text = Nothing
        Me.fldRyoCnt1_02.Top = 0.05236221!
        Me.fldRyoCnt1_02.Width = 0.1770833!
        '
        'Label91
        '
        Me.Label91.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label91.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label91.Height = 0.1875!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 6.072458!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label91.Text = "入院日数"
        Me.Label91.Top = 0.05236221!
        Me.Label91.Width = 0.3333333!
        '
        'fldNyuin1_01
        '
        Me.fldNyuin1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuin1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin1_01.CanGrow = False
        Me.fldNyuin1_01.Height = 0.1875!
        Me.fldNyuin1_01.Left = 6.405791!
        Me.fldNyuin1_01.MultiLine = False
        Me.fldNyuin1_01.Name = "fldNyuin1_01"
        Me.fldNyuin1_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldNyuin1_01.Text = Nothing
        Me.fldNyuin1_01.Top = 0.05236221!
        Me.fldNyuin1_01.Width = 0.1770833!
        '
        'fldNyuin1_02
        '
        Me.fldNyuin1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuin1_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin1_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin1_02.CanGrow = False
        Me.fldNyuin1_02.Height = 0.1875!
        Me.fldNyuin1_02.Left = 6.582874!
        Me.fldNyuin1_02.MultiLine = False
        Me.fldNyuin1_02.Name = "fldNyuin1_02"
        Me.fldNyuin1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldNyuin1_02.Text = Nothing
        Me.fldNyuin1_02.Top = 0.05236221!
        Me.fldNyuin1_02.Width = 0.1770833!
        '
        'fldSvcSybCD2_01
        '
        Me.fldSvcSybCD2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSybCD2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD2_01.CanGrow = False
        Me.fldSvcSybCD2_01.Height = 0.1875!
        Me.fldSvcSybCD2_01.Left = 0.6557907!
        Me.fldSvcSybCD2_01.MultiLine = False
        Me.fldSvcSybCD2_01.Name = "fldSvcSybCD2_01"
        Me.fldSvcSybCD2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcSybCD2_01.Text = Nothing
        Me.fldSvcSybCD2_01.Top = 0.2398622!
        Me.fldSvcSybCD2_01.Width = 0.1770833!
        '
        'fldSvcSybCD2_02
        '
        Me.fldSvcSybCD2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSybCD2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD2_02.CanGrow = False
        Me.fldSvcSybCD2_02.Height = 0.1875!
        Me.fldSvcSybCD2_02.Left = 0.832874!
        Me.fldSvcSybCD2_02.MultiLine = False
        Me.fldSvcSybCD2_02.Name = "fldSvcSybCD2_02"
        Me.fldSvcSybCD2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcSybCD2_02.Text = Nothing
        Me.fldSvcSybCD2_02.Top = 0.2398622!
        Me.fldSvcSybCD2_02.Width = 0.1770833!
        '
        'Label92
        '
        Me.Label92.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label92.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label92.Height = 0.1875!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 1.009958!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 4pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label92.Text = "開始年月日"
        Me.Label92.Top = 0.2398622!
        Me.Label92.Width = 0.3333333!
        '
        'Label93
        '
        Me.Label93.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label93.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label93.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label93.Height = 0.1875!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 1.343291!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label93.Text = "平成"
        Me.Label93.Top = 0.2398622!
        Me.Label93.Width = 0.2604167!
        '
        'fldYearS2_01
        '
        Me.fldYearS2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearS2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearS2_01.CanGrow = False
        Me.fldYearS2_01.Height = 0.1875!
        Me.fldYearS2_01.Left = 1.603708!
        Me.fldYearS2_01.MultiLine = False
        Me.fldYearS2_01.Name = "fldYearS2_01"
        Me.fldYearS2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldYearS2_01.Text = Nothing
        Me.fldYearS2_01.Top = 0.2398622!
        Me.fldYearS2_01.Width = 0.1770833!
        '
        'fldYearS2_02
        '
        Me.fldYearS2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearS2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearS2_02.CanGrow = False
        Me.fldYearS2_02.Height = 0.1875!
        Me.fldYearS2_02.Left = 1.780791!
        Me.fldYearS2_02.MultiLine = False
        Me.fldYearS2_02.Name = "fldYearS2_02"
        Me.fldYearS2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldYearS2_02.Text = Nothing
        Me.fldYearS2_02.Top = 0.2398622!
        Me.fldYearS2_02.Width = 0.1770833!
        '
        'Label94
        '
        Me.Label94.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label94.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label94.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label94.Height = 0.1875!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 1.957874!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label94.Text = "年"
        Me.Label94.Top = 0.2398622!
        Me.Label94.Width = 0.1770833!
        '
        'fldMonthS2_01
        '
        Me.fldMonthS2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthS2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthS2_01.CanGrow = False
        Me.fldMonthS2_01.Height = 0.1875!
        Me.fldMonthS2_01.Left = 2.134958!
        Me.fldMonthS2_01.MultiLine = False
        Me.fldMonthS2_01.Name = "fldMonthS2_01"
        Me.fldMonthS2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldMonthS2_01.Text = Nothing
        Me.fldMonthS2_01.Top = 0.2398622!
        Me.fldMonthS2_01.Width = 0.1770833!
        '
        'fldMonthS2_02
        '
        Me.fldMonthS2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthS2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthS2_02.CanGrow = False
        Me.fldMonthS2_02.Height = 0.1875!
        Me.fldMonthS2_02.Left = 2.312041!
        Me.fldMonthS2_02.MultiLine = False
        Me.fldMonthS2_02.Name = "fldMonthS2_02"
        Me.fldMonthS2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldMonthS2_02.Text = Nothing
        Me.fldMonthS2_02.Top = 0.2398622!
        Me.fldMonthS2_02.Width = 0.1770833!
        '
        'Label95
        '
        Me.Label95.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label95.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label95.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label95.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label95.Height = 0.1875!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 2.489124!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label95.Text = "月"
        Me.Label95.Top = 0.2398622!
        Me.Label95.Width = 0.1770833!
        '
        'fldDayS2_01
        '
        Me.fldDayS2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayS2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayS2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayS2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayS2_01.CanGrow = False
        Me.fldDayS2_01.Height = 0.1875!
        Me.fldDayS2_01.Left = 2.666208!
        Me.fldDayS2_01.MultiLine = False
        Me.fldDayS2_01.Name = "fldDayS2_01"
        Me.fldDayS2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDayS2_01.Text = Nothing
        Me.fldDayS2_01.Top = 0.2398622!
        Me.fldDayS2_01.Width = 0.1770833!
        '
        'fldDayS2_02
        '
        Me.fldDayS2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayS2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayS2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayS2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayS2_02.CanGrow = False
        Me.fldDayS2_02.Height = 0.1875!
        Me.fldDayS2_02.Left = 2.843291!
        Me.fldDayS2_02.MultiLine = False
        Me.fldDayS2_02.Name = "fldDayS2_02"
        Me.fldDayS2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDayS2_02.Text = Nothing
        Me.fldDayS2_02.Top = 0.2398622!
        Me.fldDayS2_02.Width = 0.1770833!
        '
        'Label96
        '
        Me.Label96.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label96.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label96.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label96.Height = 0.1875!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 3.020374!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label96.Text = "日"
        Me.Label96.Top = 0.2398622!
        Me.Label96.Width = 0.1770833!
        '
        'Label97
        '
        Me.Label97.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label97.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label97.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label97.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label97.Height = 0.1875!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 3.197458!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.Label97.Text = "終了年月日"
        Me.Label97.Top = 0.2398622!
        Me.Label97.Width = 0.3333333!
        '
        'Label98
        '
        Me.Label98.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label98.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label98.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label98.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label98.Height = 0.1875!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 3.530791!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label98.Text = "平成"
        Me.Label98.Top = 0.2398622!
        Me.Label98.Width = 0.2604167!
        '
        'fldYearE2_01
        '
        Me.fldYearE2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearE2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearE2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearE2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearE2_01.CanGrow = False
        Me.fldYearE2_01.Height = 0.1875!
        Me.fldYearE2_01.Left = 3.791208!
        Me.fldYearE2_01.MultiLine = False
        Me.fldYearE2_01.Name = "fldYearE2_01"
        Me.fldYearE2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldYearE2_01.Text = Nothing
        Me.fldYearE2_01.Top = 0.2398622!
        Me.fldYearE2_01.Width = 0.1770833!
        '
        'fldYearE2_02
        '
        Me.fldYearE2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearE2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearE2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearE2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearE2_02.CanGrow = False
        Me.fldYearE2_02.Height = 0.1875!
        Me.fldYearE2_02.Left = 3.968291!
        Me.fldYearE2_02.MultiLine = False
        Me.fldYearE2_02.Name = "fldYearE2_02"
        Me.fldYearE2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldYearE2_02.Text = Nothing
        Me.fldYearE2_02.Top = 0.2398622!
        Me.fldYearE2_02.Width = 0.1770833!
        '
        'Label99
        '
        Me.Label99.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label99.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label99.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label99.Height = 0.1875!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 4.145374!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label99.Text = "年"
        Me.Label99.Top = 0.2398622!
        Me.Label99.Width = 0.1770833!
        '
        'fldMonthE2_01
        '
        Me.fldMonthE2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthE2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthE2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthE2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthE2_01.CanGrow = False
        Me.fldMonthE2_01.Height = 0.1875!
        Me.fldMonthE2_01.Left = 4.322458!
        Me.fldMonthE2_01.MultiLine = False
        Me.fldMonthE2_01.Name = "fldMonthE2_01"
        Me.fldMonthE2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldMonthE2_01.Text = Nothing
        Me.fldMonthE2_01.Top = 0.2398622!
        Me.fldMonthE2_01.Width = 0.1770833!
        '
        'fldMonthE2_02
        '
        Me.fldMonthE2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthE2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthE2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthE2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthE2_02.CanGrow = False
        Me.fldMonthE2_02.Height = 0.1875!
        Me.fldMonthE2_02.Left = 4.499541!
        Me.fldMonthE2_02.MultiLine = False
        Me.fldMonthE2_02.Name = "fldMonthE2_02"
        Me.fldMonthE2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldMonthE2_02.Text = Nothing
        Me.fldMonthE2_02.Top = 0.2398622!
        Me.fldMonthE2_02.Width = 0.1770833!
        '
        'Label100
        '
        Me.Label100.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label100.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label100.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label100.Height = 0.1875!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 4.676624!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label100.Text = "月"
        Me.Label100.Top = 0.2398622!
        Me.Label100.Width = 0.1770833!
        '
        'fldDayE2_01
        '
        Me.fldDayE2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayE2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayE2_01.CanGrow = False
        Me.fldDayE2_01.Height = 0.1875!
        Me.fldDayE2_01.Left = 4.853708!
        Me.fldDayE2_01.MultiLine = False
        Me.fldDayE2_01.Name = "fldDayE2_01"
        Me.fldDayE2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDayE2_01.Text = Nothing
        Me.fldDayE2_01.Top = 0.2398622!
        Me.fldDayE2_01.Width = 0.1770833!
        '
        'fldDayE2_02
        '
        Me.fldDayE2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayE2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayE2_02.CanGrow = False
        Me.fldDayE2_02.Height = 0.1875!
        Me.fldDayE2_02.Left = 5.030791!
        Me.fldDayE2_02.MultiLine = False
        Me.fldDayE2_02.Name = "fldDayE2_02"
        Me.fldDayE2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDayE2_02.Text = Nothing
        Me.fldDayE2_02.Top = 0.2398622!
        Me.fldDayE2_02.Width = 0.1770833!
        '
        'Label101
        '
        Me.Label101.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label101.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label101.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label101.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label101.Height = 0.1875!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 5.207874!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label101.Text = "日"
        Me.Label101.Top = 0.2398622!
        Me.Label101.Width = 0.1770833!
        '
        'Label102
        '
        Me.Label102.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label102.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label102.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label102.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label102.Height = 0.1875!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 5.384958!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label102.Text = "利用日数"
        Me.Label102.Top = 0.2398622!
        Me.Label102.Width = 0.3333333!
        '
        'fldRyoCnt2_01
        '
        Me.fldRyoCnt2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoCnt2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoCnt2_01.CanGrow = False
        Me.fldRyoCnt2_01.Height = 0.1875!
        Me.fldRyoCnt2_01.Left = 5.718291!
        Me.fldRyoCnt2_01.MultiLine = False
        Me.fldRyoCnt2_01.Name = "fldRyoCnt2_01"
        Me.fldRyoCnt2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRyoCnt2_01.Text = Nothing
        Me.fldRyoCnt2_01.Top = 0.2398622!
        Me.fldRyoCnt2_01.Width = 0.1770833!
        '
        'fldRyoCnt2_02
        '
        Me.fldRyoCnt2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoCnt2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoCnt2_02.CanGrow = False
        Me.fldRyoCnt2_02.Height = 0.1875!
        Me.fldRyoCnt2_02.Left = 5.895374!
        Me.fldRyoCnt2_02.MultiLine = False
        Me.fldRyoCnt2_02.Name = "fldRyoCnt2_02"
        Me.fldRyoCnt2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRyoCnt2_02.Text = Nothing
        Me.fldRyoCnt2_02.Top = 0.2398622!
        Me.fldRyoCnt2_02.Width = 0.1770833!
        '
        'Label103
        '
        Me.Label103.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label103.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label103.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label103.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label103.Height = 0.1875!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 6.072458!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label103.Text = "入院日数"
        Me.Label103.Top = 0.2398622!
        Me.Label103.Width = 0.3333333!
        '
        'fldNyuin2_01
        '
        Me.fldNyuin2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuin2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin2_01.CanGrow = False
        Me.fldNyuin2_01.Height = 0.1875!
        Me.fldNyuin2_01.Left = 6.405791!
        Me.fldNyuin2_01.MultiLine = False
        Me.fldNyuin2_01.Name = "fldNyuin2_01"
        Me.fldNyuin2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldNyuin2_01.Text = Nothing
        Me.fldNyuin2_01.Top = 0.2398622!
        Me.fldNyuin2_01.Width = 0.1770833!
        '
        'fldNyuin2_02
        '
        Me.fldNyuin2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuin2_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin2_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin2_02.CanGrow = False
        Me.fldNyuin2_02.Height = 0.1875!
        Me.fldNyuin2_02.Left = 6.582874!
        Me.fldNyuin2_02.MultiLine = False
        Me.fldNyuin2_02.Name = "fldNyuin2_02"
        Me.fldNyuin2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldNyuin2_02.Text = Nothing
        Me.fldNyuin2_02.Top = 0.2398622!
        Me.fldNyuin2_02.Width = 0.1770833!
        '
        'fldSvcSybCD3_01
        '
        Me.fldSvcSybCD3_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD3_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD3_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD3_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSybCD3_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD3_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD3_01.CanGrow = False
        Me.fldSvcSybCD3_01.Height = 0.1875!
        Me.fldSvcSybCD3_01.Left = 0.6557907!
        Me.fldSvcSybCD3_01.MultiLine = False
        Me.fldSvcSybCD3_01.Name = "fldSvcSybCD3_01"
        Me.fldSvcSybCD3_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcSybCD3_01.Text = Nothing
        Me.fldSvcSybCD3_01.Top = 0.4273622!
        Me.fldSvcSybCD3_01.Width = 0.1770833!
        '
        'fldSvcSybCD3_02
        '
        Me.fldSvcSybCD3_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD3_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD3_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD3_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSybCD3_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD3_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD3_02.CanGrow = False
        Me.fldSvcSybCD3_02.Height = 0.1875!
        Me.fldSvcSybCD3_02.Left = 0.832874!
        Me.fldSvcSybCD3_02.MultiLine = False
        Me.fldSvcSybCD3_02.Name = "fldSvcSybCD3_02"
        Me.fldSvcSybCD3_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldSvcSybCD3_02.Text = Nothing
        Me.fldSvcSybCD3_02.Top = 0.4273622!
        Me.fldSvcSybCD3_02.Width = 0.1770833!
        '
        'Label104
        '
        Me.Label104.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label104.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label104.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label104.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label104.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label104.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label104.Height = 0.1875!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 1.009958!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 4pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label104.Text = "開始年月日"
        Me.Label104.Top = 0.4273622!
        Me.Label104.Width = 0.3333333!
        '
        'Label105
        '
        Me.Label105.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label105.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label105.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label105.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label105.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label105.Height = 0.1875!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 1.343291!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle" & _
            ""
        Me.Label105.Text = "平成"
        Me.Label105.Top = 0.4273622!
        Me.Label105.Width = 0.2604167!
        '
        'fldYearS3_01
        '
        Me.fldYearS3_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS3_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearS3_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS3_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearS3_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS3_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearS3_01.CanGrow = False
        Me.fldYearS3_01.Height = 0.1875!
        Me.fldYearS3_01.Left = 1.603708!
        Me.fldYearS3_01.MultiLine = False
        Me.fldYearS3_01.Name = "fldYearS3_01"
        Me.fldYearS3_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldYearS3_01.Text = Nothing
        Me.fldYearS3_01.Top = 0.4273622!
        Me.fldYearS3_01.Width = 0.1770833!
        '
        'fldYearS3_02
        '
        Me.fldYearS3_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS3_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearS3_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS3_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearS3_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearS3_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearS3_02.CanGrow = False
        Me.fldYearS3_02.Height = 0.1875!
        Me.fldYearS3_02.Left = 1.780791!
        Me.fldYearS3_02.MultiLine = False
        Me.fldYearS3_02.Name = "fldYearS3_02"
        Me.fldYearS3_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldYearS3_02.Text = Nothing
        Me.fldYearS3_02.Top = 0.4273622!
        Me.fldYearS3_02.Width = 0.1770833!
        '
        'Label106
        '
        Me.Label106.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))

    End Sub

End Class
