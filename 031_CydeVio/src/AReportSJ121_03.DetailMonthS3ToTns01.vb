Imports System.Drawing
Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。このメソッドの内容を 
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Label106.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label106.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label106.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label106.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label106.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label106.Height = 0.1875!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 1.957874!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label106.Text = "年"
        Me.Label106.Top = 0.4273622!
        Me.Label106.Width = 0.1770833!
        '
        'fldMonthS3_01
        '
        Me.fldMonthS3_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS3_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthS3_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS3_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthS3_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS3_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthS3_01.CanGrow = False
        Me.fldMonthS3_01.Height = 0.1875!
        Me.fldMonthS3_01.Left = 2.134958!
        Me.fldMonthS3_01.MultiLine = False
        Me.fldMonthS3_01.Name = "fldMonthS3_01"
        Me.fldMonthS3_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldMonthS3_01.Text = Nothing
        Me.fldMonthS3_01.Top = 0.4273622!
        Me.fldMonthS3_01.Width = 0.1770833!
        '
        'fldMonthS3_02
        '
        Me.fldMonthS3_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS3_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthS3_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS3_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthS3_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthS3_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthS3_02.CanGrow = False
        Me.fldMonthS3_02.Height = 0.1875!
        Me.fldMonthS3_02.Left = 2.312041!
        Me.fldMonthS3_02.MultiLine = False
        Me.fldMonthS3_02.Name = "fldMonthS3_02"
        Me.fldMonthS3_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldMonthS3_02.Text = Nothing
        Me.fldMonthS3_02.Top = 0.4273622!
        Me.fldMonthS3_02.Width = 0.1770833!
        '
        'Label107
        '
        Me.Label107.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label107.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label107.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label107.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label107.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label107.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label107.Height = 0.1875!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 2.489124!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label107.Text = "月"
        Me.Label107.Top = 0.4273622!
        Me.Label107.Width = 0.1770833!
        '
        'fldDayS3_01
        '
        Me.fldDayS3_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayS3_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayS3_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayS3_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayS3_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayS3_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayS3_01.CanGrow = False
        Me.fldDayS3_01.Height = 0.1875!
        Me.fldDayS3_01.Left = 2.666208!
        Me.fldDayS3_01.MultiLine = False
        Me.fldDayS3_01.Name = "fldDayS3_01"
        Me.fldDayS3_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldDayS3_01.Text = Nothing
        Me.fldDayS3_01.Top = 0.4273622!
        Me.fldDayS3_01.Width = 0.1770833!
        '
        'fldDayS3_02
        '
        Me.fldDayS3_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayS3_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayS3_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayS3_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayS3_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayS3_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayS3_02.CanGrow = False
        Me.fldDayS3_02.Height = 0.1875!
        Me.fldDayS3_02.Left = 2.843291!
        Me.fldDayS3_02.MultiLine = False
        Me.fldDayS3_02.Name = "fldDayS3_02"
        Me.fldDayS3_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldDayS3_02.Text = Nothing
        Me.fldDayS3_02.Top = 0.4273622!
        Me.fldDayS3_02.Width = 0.1770833!
        '
        'Label108
        '
        Me.Label108.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label108.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label108.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label108.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label108.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label108.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label108.Height = 0.1875!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 3.020374!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label108.Text = "日"
        Me.Label108.Top = 0.4273622!
        Me.Label108.Width = 0.1770833!
        '
        'Label109
        '
        Me.Label109.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label109.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label109.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label109.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label109.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label109.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label109.Height = 0.1875!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 3.197458!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 4pt; text-align: center; vertical-align: middle"
        Me.Label109.Text = "終了年月日"
        Me.Label109.Top = 0.4273622!
        Me.Label109.Width = 0.3333333!
        '
        'Label110
        '
        Me.Label110.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label110.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label110.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label110.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label110.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label110.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label110.Height = 0.1875!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 3.530791!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label110.Text = "平成"
        Me.Label110.Top = 0.4273622!
        Me.Label110.Width = 0.2604167!
        '
        'fldYearE3_01
        '
        Me.fldYearE3_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearE3_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearE3_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearE3_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearE3_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearE3_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearE3_01.CanGrow = False
        Me.fldYearE3_01.Height = 0.1875!
        Me.fldYearE3_01.Left = 3.791208!
        Me.fldYearE3_01.MultiLine = False
        Me.fldYearE3_01.Name = "fldYearE3_01"
        Me.fldYearE3_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldYearE3_01.Text = Nothing
        Me.fldYearE3_01.Top = 0.4273622!
        Me.fldYearE3_01.Width = 0.1770833!
        '
        'fldYearE3_02
        '
        Me.fldYearE3_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearE3_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearE3_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearE3_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYearE3_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYearE3_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYearE3_02.CanGrow = False
        Me.fldYearE3_02.Height = 0.1875!
        Me.fldYearE3_02.Left = 3.968291!
        Me.fldYearE3_02.MultiLine = False
        Me.fldYearE3_02.Name = "fldYearE3_02"
        Me.fldYearE3_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldYearE3_02.Text = Nothing
        Me.fldYearE3_02.Top = 0.4273622!
        Me.fldYearE3_02.Width = 0.1770833!
        '
        'Label111
        '
        Me.Label111.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label111.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label111.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label111.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label111.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label111.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label111.Height = 0.1875!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 4.145374!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label111.Text = "年"
        Me.Label111.Top = 0.4273622!
        Me.Label111.Width = 0.1770833!
        '
        'fldMonthE3_01
        '
        Me.fldMonthE3_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthE3_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthE3_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthE3_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthE3_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthE3_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthE3_01.CanGrow = False
        Me.fldMonthE3_01.Height = 0.1875!
        Me.fldMonthE3_01.Left = 4.322458!
        Me.fldMonthE3_01.MultiLine = False
        Me.fldMonthE3_01.Name = "fldMonthE3_01"
        Me.fldMonthE3_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldMonthE3_01.Text = Nothing
        Me.fldMonthE3_01.Top = 0.4273622!
        Me.fldMonthE3_01.Width = 0.1770833!
        '
        'fldMonthE3_02
        '
        Me.fldMonthE3_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthE3_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthE3_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthE3_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonthE3_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonthE3_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonthE3_02.CanGrow = False
        Me.fldMonthE3_02.Height = 0.1875!
        Me.fldMonthE3_02.Left = 4.499541!
        Me.fldMonthE3_02.MultiLine = False
        Me.fldMonthE3_02.Name = "fldMonthE3_02"
        Me.fldMonthE3_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldMonthE3_02.Text = Nothing
        Me.fldMonthE3_02.Top = 0.4273622!
        Me.fldMonthE3_02.Width = 0.1770833!
        '
        'Label112
        '
        Me.Label112.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label112.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label112.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label112.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label112.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label112.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label112.Height = 0.1875!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 4.676624!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label112.Text = "月"
        Me.Label112.Top = 0.4273622!
        Me.Label112.Width = 0.1770833!
        '
        'fldDayE3_01
        '
        Me.fldDayE3_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE3_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayE3_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE3_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayE3_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE3_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayE3_01.CanGrow = False
        Me.fldDayE3_01.Height = 0.1875!
        Me.fldDayE3_01.Left = 4.853708!
        Me.fldDayE3_01.MultiLine = False
        Me.fldDayE3_01.Name = "fldDayE3_01"
        Me.fldDayE3_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldDayE3_01.Text = Nothing
        Me.fldDayE3_01.Top = 0.4273622!
        Me.fldDayE3_01.Width = 0.1770833!
        '
        'fldDayE3_02
        '
        Me.fldDayE3_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE3_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayE3_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE3_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDayE3_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDayE3_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDayE3_02.CanGrow = False
        Me.fldDayE3_02.Height = 0.1875!
        Me.fldDayE3_02.Left = 5.030791!
        Me.fldDayE3_02.MultiLine = False
        Me.fldDayE3_02.Name = "fldDayE3_02"
        Me.fldDayE3_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldDayE3_02.Text = Nothing
        Me.fldDayE3_02.Top = 0.4273622!
        Me.fldDayE3_02.Width = 0.1770833!
        '
        'Label113
        '
        Me.Label113.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label113.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label113.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label113.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label113.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label113.Height = 0.1875!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 5.207874!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label113.Text = "日"
        Me.Label113.Top = 0.4273622!
        Me.Label113.Width = 0.1770833!
        '
        'Label114
        '
        Me.Label114.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label114.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label114.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label114.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label114.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label114.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label114.Height = 0.1875!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 5.384958!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label114.Text = "利用日数"
        Me.Label114.Top = 0.4273622!
        Me.Label114.Width = 0.3333333!
        '
        'fldRyoCnt3_01
        '
        Me.fldRyoCnt3_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt3_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoCnt3_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt3_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoCnt3_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt3_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoCnt3_01.CanGrow = False
        Me.fldRyoCnt3_01.Height = 0.1875!
        Me.fldRyoCnt3_01.Left = 5.718291!
        Me.fldRyoCnt3_01.MultiLine = False
        Me.fldRyoCnt3_01.Name = "fldRyoCnt3_01"
        Me.fldRyoCnt3_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRyoCnt3_01.Text = Nothing
        Me.fldRyoCnt3_01.Top = 0.4273622!
        Me.fldRyoCnt3_01.Width = 0.1770833!
        '
        'fldRyoCnt3_02
        '
        Me.fldRyoCnt3_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt3_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoCnt3_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt3_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoCnt3_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoCnt3_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoCnt3_02.CanGrow = False
        Me.fldRyoCnt3_02.Height = 0.1875!
        Me.fldRyoCnt3_02.Left = 5.895374!
        Me.fldRyoCnt3_02.MultiLine = False
        Me.fldRyoCnt3_02.Name = "fldRyoCnt3_02"
        Me.fldRyoCnt3_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldRyoCnt3_02.Text = Nothing
        Me.fldRyoCnt3_02.Top = 0.4273622!
        Me.fldRyoCnt3_02.Width = 0.1770833!
        '
        'Label115
        '
        Me.Label115.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label115.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label115.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label115.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label115.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label115.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label115.Height = 0.1875!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 6.072458!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label115.Text = "入院日数"
        Me.Label115.Top = 0.4273622!
        Me.Label115.Width = 0.3333333!
        '
        'fldNyuin3_01
        '
        Me.fldNyuin3_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin3_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin3_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin3_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuin3_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin3_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin3_01.CanGrow = False
        Me.fldNyuin3_01.Height = 0.1875!
        Me.fldNyuin3_01.Left = 6.405791!
        Me.fldNyuin3_01.MultiLine = False
        Me.fldNyuin3_01.Name = "fldNyuin3_01"
        Me.fldNyuin3_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldNyuin3_01.Text = Nothing
        Me.fldNyuin3_01.Top = 0.4273622!
        Me.fldNyuin3_01.Width = 0.1770833!
        '
        'fldNyuin3_02
        '
        Me.fldNyuin3_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin3_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin3_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin3_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNyuin3_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin3_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin3_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNyuin3_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNyuin3_02.CanGrow = False
        Me.fldNyuin3_02.Height = 0.1875!
        Me.fldNyuin3_02.Left = 6.582874!
        Me.fldNyuin3_02.MultiLine = False
        Me.fldNyuin3_02.Name = "fldNyuin3_02"
        Me.fldNyuin3_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldNyuin3_02.Text = Nothing
        Me.fldNyuin3_02.Top = 0.4273622!
        Me.fldNyuin3_02.Width = 0.1770833!
        '
        'Label116
        '
        Me.Label116.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label116.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label116.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label116.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label116.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label116.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label116.Height = 2.489764!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 0.207874!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label116.Text = "給 付 費 明 細 欄"
        Me.Label116.Top = 0.6775591!
        Me.Label116.Width = 0.1875!
        '
        'Label117
        '
        Me.Label117.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label117.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label117.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label117.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label117.Height = 0.1770833!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 0.395374!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label117.Text = "サービス内容"
        Me.Label117.Top = 0.6775591!
        Me.Label117.Width = 1.40625!
        '
        'Label118
        '
        Me.Label118.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label118.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label118.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label118.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label118.Height = 0.1770833!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 1.801624!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label118.Text = "サービスコード"
        Me.Label118.Top = 0.6775591!
        Me.Label118.Width = 1.0625!
        '
        'Label119
        '
        Me.Label119.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label119.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label119.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label119.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label119.Height = 0.1770833!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.864124!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label119.Text = "単位数"
        Me.Label119.Top = 0.6775591!
        Me.Label119.Width = 0.7083333!
        '
        'Label120
        '
        Me.Label120.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label120.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label120.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label120.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label120.Height = 0.1770833!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 3.572458!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label120.Text = "回数"
        Me.Label120.Top = 0.6775591!
        Me.Label120.Width = 0.3541667!
        '
        'Label121
        '
        Me.Label121.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label121.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label121.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label121.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label121.Height = 0.1770833!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 3.926624!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label121.Text = "サービス単位数"
        Me.Label121.Top = 0.6775591!
        Me.Label121.Width = 0.8854167!
        '
        'Label122
        '
        Me.Label122.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label122.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label122.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label122.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label122.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label122.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label122.Height = 0.1770833!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 4.812041!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label122.Text = "摘要"
        Me.Label122.Top = 0.6775591!
        Me.Label122.Width = 1.947917!
        '
        'fldSvcNxMei01
        '
        Me.fldSvcNxMei01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei01.CanGrow = False
        Me.fldSvcNxMei01.Height = 0.1874838!
        Me.fldSvcNxMei01.Left = 0.395374!
        Me.fldSvcNxMei01.Name = "fldSvcNxMei01"
        Me.fldSvcNxMei01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei01.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei01.Top = 0.8546422!
        Me.fldSvcNxMei01.Width = 1.40625!
        '
        'fldSvcCD01_01
        '
        Me.fldSvcCD01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_01.CanGrow = False
        Me.fldSvcCD01_01.Height = 0.1770833!
        Me.fldSvcCD01_01.Left = 1.801624!
        Me.fldSvcCD01_01.MultiLine = False
        Me.fldSvcCD01_01.Name = "fldSvcCD01_01"
        Me.fldSvcCD01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD01_01.Text = Nothing
        Me.fldSvcCD01_01.Top = 0.8546422!
        Me.fldSvcCD01_01.Width = 0.1770833!
        '
        'fldSvcCD01_02
        '
        Me.fldSvcCD01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_02.CanGrow = False
        Me.fldSvcCD01_02.Height = 0.1770833!
        Me.fldSvcCD01_02.Left = 1.978708!
        Me.fldSvcCD01_02.MultiLine = False
        Me.fldSvcCD01_02.Name = "fldSvcCD01_02"
        Me.fldSvcCD01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD01_02.Text = Nothing
        Me.fldSvcCD01_02.Top = 0.8546422!
        Me.fldSvcCD01_02.Width = 0.1770833!
        '
        'fldSvcCD01_03
        '
        Me.fldSvcCD01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_03.CanGrow = False
        Me.fldSvcCD01_03.Height = 0.1770833!
        Me.fldSvcCD01_03.Left = 2.155791!
        Me.fldSvcCD01_03.MultiLine = False
        Me.fldSvcCD01_03.Name = "fldSvcCD01_03"
        Me.fldSvcCD01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD01_03.Text = Nothing
        Me.fldSvcCD01_03.Top = 0.8546422!
        Me.fldSvcCD01_03.Width = 0.1770833!
        '
        'fldSvcCD01_04
        '
        Me.fldSvcCD01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_04.CanGrow = False
        Me.fldSvcCD01_04.Height = 0.1770833!
        Me.fldSvcCD01_04.Left = 2.332874!
        Me.fldSvcCD01_04.MultiLine = False
        Me.fldSvcCD01_04.Name = "fldSvcCD01_04"
        Me.fldSvcCD01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD01_04.Text = Nothing
        Me.fldSvcCD01_04.Top = 0.8546422!
        Me.fldSvcCD01_04.Width = 0.1770833!
        '
        'fldSvcCD01_05
        '
        Me.fldSvcCD01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_05.CanGrow = False
        Me.fldSvcCD01_05.Height = 0.1770833!
        Me.fldSvcCD01_05.Left = 2.509958!
        Me.fldSvcCD01_05.MultiLine = False
        Me.fldSvcCD01_05.Name = "fldSvcCD01_05"
        Me.fldSvcCD01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD01_05.Text = Nothing
        Me.fldSvcCD01_05.Top = 0.8546422!
        Me.fldSvcCD01_05.Width = 0.1770833!
        '
        'fldSvcCD01_06
        '
        Me.fldSvcCD01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_06.CanGrow = False
        Me.fldSvcCD01_06.Height = 0.1770833!
        Me.fldSvcCD01_06.Left = 2.687041!
        Me.fldSvcCD01_06.MultiLine = False
        Me.fldSvcCD01_06.Name = "fldSvcCD01_06"
        Me.fldSvcCD01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldSvcCD01_06.Text = Nothing
        Me.fldSvcCD01_06.Top = 0.8546422!
        Me.fldSvcCD01_06.Width = 0.1770833!
        '
        'fldTns01_01
        '
        Me.fldTns01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns01_01.CanGrow = False
        Me.fldTns01_01.Height = 0.1770833!
        Me.fldTns01_01.Left = 2.864124!
        Me.fldTns01_01.MultiLine = False
        Me.fldTns01_01.Name = "fldTns01_01"
        Me.fldTns01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldTns01_01.Text = "99"
        Me.fldTns01_01.Top = 0.8546422!
        Me.fldTns01_01.Width = 0.1874509!
        '
        'fldTns01_02
        '
        Me.fldTns01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns01_02.CanGrow = False
        Me.fldTns01_02.Height = 0.1770833!
        Me.fldTns01_02.Left = 3.041208!
        Me.fldTns01_02.MultiLine = False
        Me.fldTns01_02.Name = "fldTns01_02"
        Me.fldTns01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldTns01_02.Text = Nothing
        Me.fldTns01_02.Top = 0.8546422!
        Me.fldTns01_02.Width = 0.1770833!
        '
        'fldTns01_03
        '
        Me.fldTns01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns01_03.CanGrow = False
        Me.fldTns01_03.Height = 0.1770833!
        Me.fldTns01_03.Left = 3.218291!
        Me.fldTns01_03.MultiLine = False
        Me.fldTns01_03.Name = "fldTns01_03"
        Me.fldTns01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldTns01_03.Text = Nothing
        Me.fldTns01_03.Top = 0.8546422!
        Me.fldTns01_03.Width = 0.1770833!
        '
        'fldTns01_04
        '
        Me.fldTns01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns01_04.CanGrow = False
        Me.fldTns01_04.Height = 0.1770833!
        Me.fldTns01_04.Left = 3.395374!
        Me.fldTns01_04.MultiLine = False
        Me.fldTns01_04.Name = "fldTns01_04"
        Me.fldTns01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldTns01_04.Text = Nothing
        Me.fldTns01_04.Top = 0.8546422!
        Me.fldTns01_04.Width = 0.1770833!
    End Sub

End Class
