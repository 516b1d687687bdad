Partial Public Class AReportSJ131_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'fldGaihaku1_02
        '
        Me.fldGaihaku1_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldGaihaku1_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldGaihaku1_02.CanGrow = false
        Me.fldGaihaku1_02.Height = 0.2083333!
        Me.fldGaihaku1_02.Left = 6.584448!
        Me.fldGaihaku1_02.MultiLine = false
        Me.fldGaihaku1_02.Name = "fldGaihaku1_02"
        Me.fldGaihaku1_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldGaihaku1_02.Text = Nothing
        Me.fldGaihaku1_02.Top = 0.08385827!
        Me.fldGaihaku1_02.Width = 0.1770833!
        '
        'fldSvcSybCD2_01
        '
        Me.fldSvcSybCD2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcSybCD2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcSybCD2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSybCD2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcSybCD2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD2_01.CanGrow = false
        Me.fldSvcSybCD2_01.Height = 0.2083333!
        Me.fldSvcSybCD2_01.Left = 0.6573655!
        Me.fldSvcSybCD2_01.MultiLine = false
        Me.fldSvcSybCD2_01.Name = "fldSvcSybCD2_01"
        Me.fldSvcSybCD2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcSybCD2_01.Text = Nothing
        Me.fldSvcSybCD2_01.Top = 0.2921913!
        Me.fldSvcSybCD2_01.Width = 0.1770833!
        '
        'fldSvcSybCD2_02
        '
        Me.fldSvcSybCD2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcSybCD2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcSybCD2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSybCD2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcSybCD2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD2_02.CanGrow = false
        Me.fldSvcSybCD2_02.Height = 0.2083333!
        Me.fldSvcSybCD2_02.Left = 0.8344489!
        Me.fldSvcSybCD2_02.MultiLine = false
        Me.fldSvcSybCD2_02.Name = "fldSvcSybCD2_02"
        Me.fldSvcSybCD2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcSybCD2_02.Text = Nothing
        Me.fldSvcSybCD2_02.Top = 0.2921913!
        Me.fldSvcSybCD2_02.Width = 0.1770833!
        '
        'Label92
        '
        Me.Label92.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label92.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label92.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label92.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label92.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label92.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label92.Height = 0.2083333!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 1.011532!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 4pt; text-align: center; vertical-align: middle"
        Me.Label92.Text = "開始年月日"
        Me.Label92.Top = 0.2921913!
        Me.Label92.Width = 0.3333333!
        '
        'Label93
        '
        Me.Label93.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label93.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label93.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label93.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label93.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label93.Height = 0.2083333!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 1.344865!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label93.Text = "平成"
        Me.Label93.Top = 0.2921913!
        Me.Label93.Width = 0.2604167!
        '
        'fldYearS2_01
        '
        Me.fldYearS2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYearS2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearS2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYearS2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearS2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYearS2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearS2_01.CanGrow = false
        Me.fldYearS2_01.Height = 0.2083333!
        Me.fldYearS2_01.Left = 1.605282!
        Me.fldYearS2_01.MultiLine = false
        Me.fldYearS2_01.Name = "fldYearS2_01"
        Me.fldYearS2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldYearS2_01.Text = Nothing
        Me.fldYearS2_01.Top = 0.2921913!
        Me.fldYearS2_01.Width = 0.1770833!
        '
        'fldYearS2_02
        '
        Me.fldYearS2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYearS2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearS2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYearS2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearS2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYearS2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearS2_02.CanGrow = false
        Me.fldYearS2_02.Height = 0.2083333!
        Me.fldYearS2_02.Left = 1.782365!
        Me.fldYearS2_02.MultiLine = false
        Me.fldYearS2_02.Name = "fldYearS2_02"
        Me.fldYearS2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldYearS2_02.Text = Nothing
        Me.fldYearS2_02.Top = 0.2921913!
        Me.fldYearS2_02.Width = 0.1770833!
        '
        'Label94
        '
        Me.Label94.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label94.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label94.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label94.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label94.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label94.Height = 0.2083333!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 1.959448!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label94.Text = "年"
        Me.Label94.Top = 0.2921913!
        Me.Label94.Width = 0.1770833!
        '
        'fldMonthS2_01
        '
        Me.fldMonthS2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonthS2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthS2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonthS2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthS2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonthS2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthS2_01.CanGrow = false
        Me.fldMonthS2_01.Height = 0.2083333!
        Me.fldMonthS2_01.Left = 2.136532!
        Me.fldMonthS2_01.MultiLine = false
        Me.fldMonthS2_01.Name = "fldMonthS2_01"
        Me.fldMonthS2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldMonthS2_01.Text = Nothing
        Me.fldMonthS2_01.Top = 0.2921913!
        Me.fldMonthS2_01.Width = 0.1770833!
        '
        'fldMonthS2_02
        '
        Me.fldMonthS2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonthS2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthS2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonthS2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthS2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonthS2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthS2_02.CanGrow = false
        Me.fldMonthS2_02.Height = 0.2083333!
        Me.fldMonthS2_02.Left = 2.313615!
        Me.fldMonthS2_02.MultiLine = false
        Me.fldMonthS2_02.Name = "fldMonthS2_02"
        Me.fldMonthS2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldMonthS2_02.Text = Nothing
        Me.fldMonthS2_02.Top = 0.2921913!
        Me.fldMonthS2_02.Width = 0.1770833!
        '
        'Label95
        '
        Me.Label95.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label95.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label95.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label95.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label95.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label95.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label95.Height = 0.2083333!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 2.490698!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label95.Text = "月"
        Me.Label95.Top = 0.2921913!
        Me.Label95.Width = 0.1770833!
        '
        'fldDayS2_01
        '
        Me.fldDayS2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldDayS2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayS2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldDayS2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayS2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldDayS2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayS2_01.CanGrow = false
        Me.fldDayS2_01.Height = 0.2083333!
        Me.fldDayS2_01.Left = 2.667782!
        Me.fldDayS2_01.MultiLine = false
        Me.fldDayS2_01.Name = "fldDayS2_01"
        Me.fldDayS2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldDayS2_01.Text = Nothing
        Me.fldDayS2_01.Top = 0.2921913!
        Me.fldDayS2_01.Width = 0.1770833!
        '
        'fldDayS2_02
        '
        Me.fldDayS2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldDayS2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayS2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldDayS2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayS2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldDayS2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayS2_02.CanGrow = false
        Me.fldDayS2_02.Height = 0.2083333!
        Me.fldDayS2_02.Left = 2.844865!
        Me.fldDayS2_02.MultiLine = false
        Me.fldDayS2_02.Name = "fldDayS2_02"
        Me.fldDayS2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldDayS2_02.Text = Nothing
        Me.fldDayS2_02.Top = 0.2921913!
        Me.fldDayS2_02.Width = 0.1770833!
        '
        'Label96
        '
        Me.Label96.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label96.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label96.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label96.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label96.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label96.Height = 0.2083333!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 3.021948!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label96.Text = "日"
        Me.Label96.Top = 0.2921913!
        Me.Label96.Width = 0.1770833!
        '
        'Label97
        '
        Me.Label97.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label97.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label97.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label97.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label97.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label97.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label97.Height = 0.2083333!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 3.199032!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 4pt; text-align: center; vertical-align: middle"
        Me.Label97.Text = "終了年月日"
        Me.Label97.Top = 0.2921913!
        Me.Label97.Width = 0.3333333!
        '
        'Label98
        '
        Me.Label98.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label98.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label98.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label98.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label98.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label98.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label98.Height = 0.2083333!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 3.532365!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label98.Text = "平成"
        Me.Label98.Top = 0.2921913!
        Me.Label98.Width = 0.2604167!
        '
        'fldYearE2_01
        '
        Me.fldYearE2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYearE2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearE2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYearE2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearE2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYearE2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearE2_01.CanGrow = false
        Me.fldYearE2_01.Height = 0.2083333!
        Me.fldYearE2_01.Left = 3.792782!
        Me.fldYearE2_01.MultiLine = false
        Me.fldYearE2_01.Name = "fldYearE2_01"
        Me.fldYearE2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldYearE2_01.Text = Nothing
        Me.fldYearE2_01.Top = 0.2921913!
        Me.fldYearE2_01.Width = 0.1770833!
        '
        'fldYearE2_02
        '
        Me.fldYearE2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYearE2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearE2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYearE2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearE2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYearE2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearE2_02.CanGrow = false
        Me.fldYearE2_02.Height = 0.2083333!
        Me.fldYearE2_02.Left = 3.969865!
        Me.fldYearE2_02.MultiLine = false
        Me.fldYearE2_02.Name = "fldYearE2_02"
        Me.fldYearE2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldYearE2_02.Text = Nothing
        Me.fldYearE2_02.Top = 0.2921913!
        Me.fldYearE2_02.Width = 0.1770833!
        '
        'Label99
        '
        Me.Label99.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label99.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label99.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label99.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label99.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label99.Height = 0.2083333!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 4.146948!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label99.Text = "年"
        Me.Label99.Top = 0.2921913!
        Me.Label99.Width = 0.1770833!
        '
        'fldMonthE2_01
        '
        Me.fldMonthE2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonthE2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthE2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonthE2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthE2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonthE2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthE2_01.CanGrow = false
        Me.fldMonthE2_01.Height = 0.2083333!
        Me.fldMonthE2_01.Left = 4.324032!
        Me.fldMonthE2_01.MultiLine = false
        Me.fldMonthE2_01.Name = "fldMonthE2_01"
        Me.fldMonthE2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldMonthE2_01.Text = Nothing
        Me.fldMonthE2_01.Top = 0.2921913!
        Me.fldMonthE2_01.Width = 0.1770833!
        '
        'fldMonthE2_02
        '
        Me.fldMonthE2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonthE2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthE2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonthE2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthE2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonthE2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthE2_02.CanGrow = false
        Me.fldMonthE2_02.Height = 0.2083333!
        Me.fldMonthE2_02.Left = 4.501115!
        Me.fldMonthE2_02.MultiLine = false
        Me.fldMonthE2_02.Name = "fldMonthE2_02"
        Me.fldMonthE2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldMonthE2_02.Text = Nothing
        Me.fldMonthE2_02.Top = 0.2921913!
        Me.fldMonthE2_02.Width = 0.1770833!
        '
        'Label100
        '
        Me.Label100.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label100.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label100.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label100.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label100.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label100.Height = 0.2083333!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 4.678198!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label100.Text = "月"
        Me.Label100.Top = 0.2921913!
        Me.Label100.Width = 0.1770833!
        '
        'fldDayE2_01
        '
        Me.fldDayE2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldDayE2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayE2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldDayE2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayE2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldDayE2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayE2_01.CanGrow = false
        Me.fldDayE2_01.Height = 0.2083333!
        Me.fldDayE2_01.Left = 4.855282!
        Me.fldDayE2_01.MultiLine = false
        Me.fldDayE2_01.Name = "fldDayE2_01"
        Me.fldDayE2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldDayE2_01.Text = Nothing
        Me.fldDayE2_01.Top = 0.2921913!
        Me.fldDayE2_01.Width = 0.1770833!
        '
        'fldDayE2_02
        '
        Me.fldDayE2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldDayE2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayE2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldDayE2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayE2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldDayE2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayE2_02.CanGrow = false
        Me.fldDayE2_02.Height = 0.2083333!
        Me.fldDayE2_02.Left = 5.032365!
        Me.fldDayE2_02.MultiLine = false
        Me.fldDayE2_02.Name = "fldDayE2_02"
        Me.fldDayE2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldDayE2_02.Text = Nothing
        Me.fldDayE2_02.Top = 0.2921913!
        Me.fldDayE2_02.Width = 0.1770833!
        '
        'Label101
        '
        Me.Label101.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label101.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label101.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label101.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label101.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label101.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label101.Height = 0.2083333!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 5.209448!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label101.Text = "日"
        Me.Label101.Top = 0.2921913!
        Me.Label101.Width = 0.1770833!
        '
        'Label102
        '
        Me.Label102.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label102.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label102.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label102.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label102.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label102.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label102.Height = 0.2083333!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 5.386532!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label102.Text = "入院日数"
        Me.Label102.Top = 0.2921913!
        Me.Label102.Width = 0.3333333!
        '
        'fldNyuin2_01
        '
        Me.fldNyuin2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNyuin2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNyuin2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuin2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNyuin2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin2_01.CanGrow = false
        Me.fldNyuin2_01.Height = 0.2083333!
        Me.fldNyuin2_01.Left = 5.719865!
        Me.fldNyuin2_01.MultiLine = false
        Me.fldNyuin2_01.Name = "fldNyuin2_01"
        Me.fldNyuin2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldNyuin2_01.Text = Nothing
        Me.fldNyuin2_01.Top = 0.2921913!
        Me.fldNyuin2_01.Width = 0.1770833!
        '
        'fldNyuin2_02
        '
        Me.fldNyuin2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNyuin2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNyuin2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuin2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNyuin2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin2_02.CanGrow = false
        Me.fldNyuin2_02.Height = 0.2083333!
        Me.fldNyuin2_02.Left = 5.896948!
        Me.fldNyuin2_02.MultiLine = false
        Me.fldNyuin2_02.Name = "fldNyuin2_02"
        Me.fldNyuin2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldNyuin2_02.Text = Nothing
        Me.fldNyuin2_02.Top = 0.2921913!
        Me.fldNyuin2_02.Width = 0.1770833!
        '
        'Label103
        '
        Me.Label103.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label103.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label103.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label103.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label103.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label103.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label103.Height = 0.2083333!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 6.074032!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label103.Text = "外泊日数"
        Me.Label103.Top = 0.2921913!
        Me.Label103.Width = 0.3333333!
        '
        'fldGaihaku2_01
        '
        Me.fldGaihaku2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldGaihaku2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldGaihaku2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldGaihaku2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldGaihaku2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldGaihaku2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldGaihaku2_01.CanGrow = false
        Me.fldGaihaku2_01.Height = 0.2083333!
        Me.fldGaihaku2_01.Left = 6.407365!
        Me.fldGaihaku2_01.MultiLine = false
        Me.fldGaihaku2_01.Name = "fldGaihaku2_01"
        Me.fldGaihaku2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldGaihaku2_01.Text = Nothing
        Me.fldGaihaku2_01.Top = 0.2921913!
        Me.fldGaihaku2_01.Width = 0.1770833!
        '
        'fldGaihaku2_02
        '
        Me.fldGaihaku2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldGaihaku2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldGaihaku2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldGaihaku2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldGaihaku2_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldGaihaku2_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldGaihaku2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldGaihaku2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldGaihaku2_02.CanGrow = false
        Me.fldGaihaku2_02.Height = 0.2083333!
        Me.fldGaihaku2_02.Left = 6.584448!
        Me.fldGaihaku2_02.MultiLine = false
        Me.fldGaihaku2_02.Name = "fldGaihaku2_02"
        Me.fldGaihaku2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldGaihaku2_02.Text = Nothing
        Me.fldGaihaku2_02.Top = 0.2921913!
        Me.fldGaihaku2_02.Width = 0.1770833!
        '
        'Label116
        '
        Me.Label116.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label116.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label116.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label116.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label116.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label116.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label116.Height = 2.0625!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 0.2094488!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label116.Text = "給 付 費 明 細 欄"
        Me.Label116.Top = 0.7088583!
        Me.Label116.Width = 0.1875!
        '
        'Label117
        '
        Me.Label117.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label117.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label117.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label117.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label117.Height = 0.1875!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 0.3969488!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label117.Text = "サービス内容"
        Me.Label117.Top = 0.7088583!
        Me.Label117.Width = 1.40625!
        '
        'Label118
        '
        Me.Label118.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label118.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label118.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label118.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label118.Height = 0.1875!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 1.803198!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label118.Text = "サービスコード"
        Me.Label118.Top = 0.7088583!
        Me.Label118.Width = 1.0625!
        '
        'Label119
        '
        Me.Label119.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label119.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label119.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label119.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label119.Height = 0.1875!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.865698!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label119.Text = "単位数"
        Me.Label119.Top = 0.7088583!
        Me.Label119.Width = 0.7083333!
        '
        'Label120
        '
        Me.Label120.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label120.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label120.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label120.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label120.Height = 0.1875!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 3.574032!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label120.Text = "回数"
        Me.Label120.Top = 0.7088583!
        Me.Label120.Width = 0.3541667!
        '
        'Label121
        '
        Me.Label121.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label121.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label121.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label121.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label121.Height = 0.1875!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 3.928198!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label121.Text = "サービス単位"
        Me.Label121.Top = 0.7088583!
        Me.Label121.Width = 0.8854167!
        '
        'Label122
        '
        Me.Label122.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label122.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label122.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label122.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label122.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label122.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label122.Height = 0.1875!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 4.813615!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label122.Text = "摘要"
        Me.Label122.Top = 0.7088583!
        Me.Label122.Width = 1.947917!
        '
        'fldSvcNxMei01
        '
        Me.fldSvcNxMei01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcNxMei01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcNxMei01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei01.CanGrow = false
        Me.fldSvcNxMei01.Height = 0.1875!
        Me.fldSvcNxMei01.Left = 0.3969488!
        Me.fldSvcNxMei01.Name = "fldSvcNxMei01"
        Me.fldSvcNxMei01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcNxMei01.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei01.Top = 0.8963583!
        Me.fldSvcNxMei01.Width = 1.40625!
        '
        'fldSvcCD01_01
        '
        Me.fldSvcCD01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcCD01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcCD01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_01.CanGrow = false
        Me.fldSvcCD01_01.Height = 0.1875!
        Me.fldSvcCD01_01.Left = 1.803198!
        Me.fldSvcCD01_01.MultiLine = false
        Me.fldSvcCD01_01.Name = "fldSvcCD01_01"
        Me.fldSvcCD01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcCD01_01.Text = Nothing
        Me.fldSvcCD01_01.Top = 0.8963583!
        Me.fldSvcCD01_01.Width = 0.1770833!
        '
        'fldSvcCD01_02
        '
        Me.fldSvcCD01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcCD01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcCD01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_02.CanGrow = false
        Me.fldSvcCD01_02.Height = 0.1875!
        Me.fldSvcCD01_02.Left = 1.980282!
        Me.fldSvcCD01_02.MultiLine = false
        Me.fldSvcCD01_02.Name = "fldSvcCD01_02"
        Me.fldSvcCD01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcCD01_02.Text = Nothing
        Me.fldSvcCD01_02.Top = 0.8963583!
        Me.fldSvcCD01_02.Width = 0.1770833!
        '
        'fldSvcCD01_03
        '
        Me.fldSvcCD01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcCD01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    End Sub

End Class
