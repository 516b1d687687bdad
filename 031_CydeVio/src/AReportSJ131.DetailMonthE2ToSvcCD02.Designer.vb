Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ131
       Inherits DataDynamics.ActiveReports.ActiveReport

       <System.Diagnostics.DebuggerStepThrough()> _
       Private Sub InitializeComponentPart13()
           '
           'fldMonthE2_01
           '
           Me.fldMonthE2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldMonthE2_01.CanGrow = False
           Me.fldMonthE2_01.Height = 0.2083333!
           Me.fldMonthE2_01.Left = 4.32167!
           Me.fldMonthE2_01.MultiLine = False
           Me.fldMonthE2_01.Name = "fldMonthE2_01"
           Me.fldMonthE2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldMonthE2_01.Text = Nothing
           Me.fldMonthE2_01.Top = 0.2906166!
           Me.fldMonthE2_01.Width = 0.1770833!
           '
           'fldMonthE2_02
           '
           Me.fldMonthE2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldMonthE2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldMonthE2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldMonthE2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldMonthE2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldMonthE2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldMonthE2_02.CanGrow = False
           Me.fldMonthE2_02.Height = 0.2083333!
           Me.fldMonthE2_02.Left = 4.498753!
           Me.fldMonthE2_02.MultiLine = False
           Me.fldMonthE2_02.Name = "fldMonthE2_02"
           Me.fldMonthE2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldMonthE2_02.Text = Nothing
           Me.fldMonthE2_02.Top = 0.2906166!
           Me.fldMonthE2_02.Width = 0.1770833!
           '
           'Label100
           '
           Me.Label100.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label100.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label100.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label100.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.Label100.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label100.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label100.Height = 0.2083333!
           Me.Label100.HyperLink = Nothing
           Me.Label100.Left = 4.675836!
           Me.Label100.Name = "Label100"
           Me.Label100.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle" & _
               ""
           Me.Label100.Text = "月"
           Me.Label100.Top = 0.2906166!
           Me.Label100.Width = 0.1770833!
           '
           'fldDayE2_01
           '
           Me.fldDayE2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldDayE2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldDayE2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldDayE2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldDayE2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldDayE2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldDayE2_01.CanGrow = False
           Me.fldDayE2_01.Height = 0.2083333!
           Me.fldDayE2_01.Left = 4.85292!
           Me.fldDayE2_01.MultiLine = False
           Me.fldDayE2_01.Name = "fldDayE2_01"
           Me.fldDayE2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldDayE2_01.Text = Nothing
           Me.fldDayE2_01.Top = 0.2906166!
           Me.fldDayE2_01.Width = 0.1770833!
           '
           'fldDayE2_02
           '
           Me.fldDayE2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldDayE2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldDayE2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldDayE2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldDayE2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldDayE2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldDayE2_02.CanGrow = False
           Me.fldDayE2_02.Height = 0.2083333!
           Me.fldDayE2_02.Left = 5.030003!
           Me.fldDayE2_02.MultiLine = False
           Me.fldDayE2_02.Name = "fldDayE2_02"
           Me.fldDayE2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldDayE2_02.Text = Nothing
           Me.fldDayE2_02.Top = 0.2906166!
           Me.fldDayE2_02.Width = 0.1770833!
           '
           'Label101
           '
           Me.Label101.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label101.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label101.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label101.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.Label101.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label101.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label101.Height = 0.2083333!
           Me.Label101.HyperLink = Nothing
           Me.Label101.Left = 5.207086!
           Me.Label101.Name = "Label101"
           Me.Label101.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle" & _
               ""
           Me.Label101.Text = "日"
           Me.Label101.Top = 0.2906166!
           Me.Label101.Width = 0.1770833!
           '
           'Label102
           '
           Me.Label102.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label102.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label102.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label102.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label102.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label102.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label102.Height = 0.2083333!
           Me.Label102.HyperLink = Nothing
           Me.Label102.Left = 5.38417!
           Me.Label102.Name = "Label102"
           Me.Label102.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" & _
               ""
           Me.Label102.Text = "入院日数"
           Me.Label102.Top = 0.2906166!
           Me.Label102.Width = 0.3333333!
           '
           'fldNyuin2_01
           '
           Me.fldNyuin2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldNyuin2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldNyuin2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldNyuin2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldNyuin2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldNyuin2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldNyuin2_01.CanGrow = False
           Me.fldNyuin2_01.Height = 0.2083333!
           Me.fldNyuin2_01.Left = 5.717503!
           Me.fldNyuin2_01.MultiLine = False
           Me.fldNyuin2_01.Name = "fldNyuin2_01"
           Me.fldNyuin2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldNyuin2_01.Text = Nothing
           Me.fldNyuin2_01.Top = 0.2906166!
           Me.fldNyuin2_01.Width = 0.1770833!
           '
           'fldNyuin2_02
           '
           Me.fldNyuin2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldNyuin2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldNyuin2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldNyuin2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldNyuin2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldNyuin2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldNyuin2_02.CanGrow = False
           Me.fldNyuin2_02.Height = 0.2083333!
           Me.fldNyuin2_02.Left = 5.894585!
           Me.fldNyuin2_02.MultiLine = False
           Me.fldNyuin2_02.Name = "fldNyuin2_02"
           Me.fldNyuin2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldNyuin2_02.Text = Nothing
           Me.fldNyuin2_02.Top = 0.2906166!
           Me.fldNyuin2_02.Width = 0.1770833!
           '
           'Label103
           '
           Me.Label103.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label103.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label103.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label103.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label103.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label103.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label103.Height = 0.2083333!
           Me.Label103.HyperLink = Nothing
           Me.Label103.Left = 6.07167!
           Me.Label103.Name = "Label103"
           Me.Label103.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle" & _
               ""
           Me.Label103.Text = "外泊日数"
           Me.Label103.Top = 0.2906166!
           Me.Label103.Width = 0.3333333!
           '
           'fldGaihaku2_01
           '
           Me.fldGaihaku2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldGaihaku2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldGaihaku2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldGaihaku2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldGaihaku2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldGaihaku2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldGaihaku2_01.CanGrow = False
           Me.fldGaihaku2_01.Height = 0.2083333!
           Me.fldGaihaku2_01.Left = 6.405003!
           Me.fldGaihaku2_01.MultiLine = False
           Me.fldGaihaku2_01.Name = "fldGaihaku2_01"
           Me.fldGaihaku2_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldGaihaku2_01.Text = Nothing
           Me.fldGaihaku2_01.Top = 0.2906166!
           Me.fldGaihaku2_01.Width = 0.1770833!
           '
           'fldGaihaku2_02
           '
           Me.fldGaihaku2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldGaihaku2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldGaihaku2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldGaihaku2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldGaihaku2_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldGaihaku2_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldGaihaku2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldGaihaku2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldGaihaku2_02.CanGrow = False
           Me.fldGaihaku2_02.Height = 0.2083333!
           Me.fldGaihaku2_02.Left = 6.582085!
           Me.fldGaihaku2_02.MultiLine = False
           Me.fldGaihaku2_02.Name = "fldGaihaku2_02"
           Me.fldGaihaku2_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldGaihaku2_02.Text = Nothing
           Me.fldGaihaku2_02.Top = 0.2906166!
           Me.fldGaihaku2_02.Width = 0.1770833!
           '
           'Label116
           '
           Me.Label116.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label116.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label116.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label116.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label116.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label116.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label116.Height = 2.0625!
           Me.Label116.HyperLink = Nothing
           Me.Label116.Left = 0.2070866!
           Me.Label116.Name = "Label116"
           Me.Label116.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle" & _
               ""
           Me.Label116.Text = "給 付 費 明 細 欄"
           Me.Label116.Top = 0.7072834!
           Me.Label116.Width = 0.1875!
           '
           'Label117
           '
           Me.Label117.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label117.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label117.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label117.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label117.Height = 0.1875!
           Me.Label117.HyperLink = Nothing
           Me.Label117.Left = 0.3945866!
           Me.Label117.Name = "Label117"
           Me.Label117.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle" & _
               ""
           Me.Label117.Text = "サービス内容"
           Me.Label117.Top = 0.7072834!
           Me.Label117.Width = 1.40625!
           '
           'Label118
           '
           Me.Label118.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label118.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label118.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label118.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label118.Height = 0.1875!
           Me.Label118.HyperLink = Nothing
           Me.Label118.Left = 1.800836!
           Me.Label118.Name = "Label118"
           Me.Label118.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle" & _
               ""
           Me.Label118.Text = "サービスコード"
           Me.Label118.Top = 0.7072834!
           Me.Label118.Width = 1.0625!
           '
           'Label119
           '
           Me.Label119.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label119.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label119.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label119.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label119.Height = 0.1875!
           Me.Label119.HyperLink = Nothing
           Me.Label119.Left = 2.863336!
           Me.Label119.Name = "Label119"
           Me.Label119.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle" & _
               ""
           Me.Label119.Text = "単位数"
           Me.Label119.Top = 0.7072834!
           Me.Label119.Width = 0.7083333!
           '
           'Label120
           '
           Me.Label120.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label120.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label120.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label120.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label120.Height = 0.1875!
           Me.Label120.HyperLink = Nothing
           Me.Label120.Left = 3.57167!
           Me.Label120.Name = "Label120"
           Me.Label120.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle" & _
               ""
           Me.Label120.Text = "回数"
           Me.Label120.Top = 0.7072834!
           Me.Label120.Width = 0.3541667!
           '
           'Label121
           '
           Me.Label121.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label121.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label121.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label121.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label121.Height = 0.1875!
           Me.Label121.HyperLink = Nothing
           Me.Label121.Left = 3.925836!
           Me.Label121.Name = "Label121"
           Me.Label121.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle" & _
               ""
           Me.Label121.Text = "サービス単位"
           Me.Label121.Top = 0.7072834!
           Me.Label121.Width = 0.8854167!
           '
           'Label122
           '
           Me.Label122.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label122.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label122.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label122.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label122.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.Label122.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.Label122.Height = 0.1875!
           Me.Label122.HyperLink = Nothing
           Me.Label122.Left = 4.811253!
           Me.Label122.Name = "Label122"
           Me.Label122.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle" & _
               ""
           Me.Label122.Text = "摘要"
           Me.Label122.Top = 0.7072834!
           Me.Label122.Width = 1.947917!
           '
           'fldSvcNxMei01
           '
           Me.fldSvcNxMei01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcNxMei01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcNxMei01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcNxMei01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcNxMei01.CanGrow = False
           Me.fldSvcNxMei01.Height = 0.1875!
           Me.fldSvcNxMei01.Left = 0.3945866!
           Me.fldSvcNxMei01.Name = "fldSvcNxMei01"
           Me.fldSvcNxMei01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcNxMei01.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
           Me.fldSvcNxMei01.Top = 0.8947834!
           Me.fldSvcNxMei01.Width = 1.40625!
           '
           'fldSvcCD01_01
           '
           Me.fldSvcCD01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcCD01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcCD01_01.CanGrow = False
           Me.fldSvcCD01_01.Height = 0.1875!
           Me.fldSvcCD01_01.Left = 1.800836!
           Me.fldSvcCD01_01.MultiLine = False
           Me.fldSvcCD01_01.Name = "fldSvcCD01_01"
           Me.fldSvcCD01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcCD01_01.Text = Nothing
           Me.fldSvcCD01_01.Top = 0.8947834!
           Me.fldSvcCD01_01.Width = 0.1770833!
           '
           'fldSvcCD01_02
           '
           Me.fldSvcCD01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcCD01_02.CanGrow = False
           Me.fldSvcCD01_02.Height = 0.1875!
           Me.fldSvcCD01_02.Left = 1.97792!
           Me.fldSvcCD01_02.MultiLine = False
           Me.fldSvcCD01_02.Name = "fldSvcCD01_02"
           Me.fldSvcCD01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcCD01_02.Text = Nothing
           Me.fldSvcCD01_02.Top = 0.8947834!
           Me.fldSvcCD01_02.Width = 0.1770833!
           '
           'fldSvcCD01_03
           '
           Me.fldSvcCD01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcCD01_03.CanGrow = False
           Me.fldSvcCD01_03.Height = 0.1875!
           Me.fldSvcCD01_03.Left = 2.155003!
           Me.fldSvcCD01_03.MultiLine = False
           Me.fldSvcCD01_03.Name = "fldSvcCD01_03"
           Me.fldSvcCD01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcCD01_03.Text = Nothing
           Me.fldSvcCD01_03.Top = 0.8947834!
           Me.fldSvcCD01_03.Width = 0.1770833!
           '
           'fldSvcCD01_04
           '
           Me.fldSvcCD01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcCD01_04.CanGrow = False
           Me.fldSvcCD01_04.Height = 0.1875!
           Me.fldSvcCD01_04.Left = 2.332086!
           Me.fldSvcCD01_04.MultiLine = False
           Me.fldSvcCD01_04.Name = "fldSvcCD01_04"
           Me.fldSvcCD01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcCD01_04.Text = Nothing
           Me.fldSvcCD01_04.Top = 0.8947834!
           Me.fldSvcCD01_04.Width = 0.1770833!
           '
           'fldSvcCD01_05
           '
           Me.fldSvcCD01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcCD01_05.CanGrow = False
           Me.fldSvcCD01_05.Height = 0.1875!
           Me.fldSvcCD01_05.Left = 2.50917!
           Me.fldSvcCD01_05.MultiLine = False
           Me.fldSvcCD01_05.Name = "fldSvcCD01_05"
           Me.fldSvcCD01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcCD01_05.Text = Nothing
           Me.fldSvcCD01_05.Top = 0.8947834!
           Me.fldSvcCD01_05.Width = 0.1770833!
           '
           'fldSvcCD01_06
           '
           Me.fldSvcCD01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcCD01_06.CanGrow = False
           Me.fldSvcCD01_06.Height = 0.1875!
           Me.fldSvcCD01_06.Left = 2.686253!
           Me.fldSvcCD01_06.MultiLine = False
           Me.fldSvcCD01_06.Name = "fldSvcCD01_06"
           Me.fldSvcCD01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcCD01_06.Text = Nothing
           Me.fldSvcCD01_06.Top = 0.8947834!
           Me.fldSvcCD01_06.Width = 0.1770833!
           '
           'fldTns01_01
           '
           Me.fldTns01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldTns01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldTns01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldTns01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldTns01_01.CanGrow = False
           Me.fldTns01_01.Height = 0.1875!
           Me.fldTns01_01.Left = 2.863336!
           Me.fldTns01_01.MultiLine = False
           Me.fldTns01_01.Name = "fldTns01_01"
           Me.fldTns01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldTns01_01.Text = "99"
           Me.fldTns01_01.Top = 0.8947834!
           Me.fldTns01_01.Width = 0.1874516!
           '
           'fldTns01_02
           '
           Me.fldTns01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldTns01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldTns01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldTns01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldTns01_02.CanGrow = False
           Me.fldTns01_02.Height = 0.1875!
           Me.fldTns01_02.Left = 3.04042!
           Me.fldTns01_02.MultiLine = False
           Me.fldTns01_02.Name = "fldTns01_02"
           Me.fldTns01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldTns01_02.Text = Nothing
           Me.fldTns01_02.Top = 0.8947834!
           Me.fldTns01_02.Width = 0.1770833!
           '
           'fldTns01_03
           '
           Me.fldTns01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldTns01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldTns01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldTns01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldTns01_03.CanGrow = False
           Me.fldTns01_03.Height = 0.1875!
           Me.fldTns01_03.Left = 3.217503!
           Me.fldTns01_03.MultiLine = False
           Me.fldTns01_03.Name = "fldTns01_03"
           Me.fldTns01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldTns01_03.Text = Nothing
           Me.fldTns01_03.Top = 0.8947834!
           Me.fldTns01_03.Width = 0.1770833!
           '
           'fldTns01_04
           '
           Me.fldTns01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldTns01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldTns01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldTns01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldTns01_04.CanGrow = False
           Me.fldTns01_04.Height = 0.1875!
           Me.fldTns01_04.Left = 3.394586!
           Me.fldTns01_04.MultiLine = False
           Me.fldTns01_04.Name = "fldTns01_04"
           Me.fldTns01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldTns01_04.Text = Nothing
           Me.fldTns01_04.Top = 0.8947834!
           Me.fldTns01_04.Width = 0.1770833!
           '
           'fldCnt01_01
           '
           Me.fldCnt01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldCnt01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldCnt01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldCnt01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldCnt01_01.CanGrow = False
           Me.fldCnt01_01.Height = 0.1875!
           Me.fldCnt01_01.Left = 3.57167!
           Me.fldCnt01_01.MultiLine = False
           Me.fldCnt01_01.Name = "fldCnt01_01"
           Me.fldCnt01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldCnt01_01.Text = "99"
           Me.fldCnt01_01.Top = 0.8947834!
           Me.fldCnt01_01.Width = 0.1873854!
           '
           'fldCnt01_02
           '
           Me.fldCnt01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldCnt01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldCnt01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldCnt01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldCnt01_02.CanGrow = False
           Me.fldCnt01_02.Height = 0.1875!
           Me.fldCnt01_02.Left = 3.748753!
           Me.fldCnt01_02.MultiLine = False
           Me.fldCnt01_02.Name = "fldCnt01_02"
           Me.fldCnt01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldCnt01_02.Text = Nothing
           Me.fldCnt01_02.Top = 0.8947834!
           Me.fldCnt01_02.Width = 0.1770833!
           '
           'fldSvcTns01_01
           '
           Me.fldSvcTns01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcTns01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcTns01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcTns01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcTns01_01.CanGrow = False
           Me.fldSvcTns01_01.Height = 0.1875!
           Me.fldSvcTns01_01.Left = 3.925836!
           Me.fldSvcTns01_01.MultiLine = False
           Me.fldSvcTns01_01.Name = "fldSvcTns01_01"
           Me.fldSvcTns01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcTns01_01.Text = "99"
           Me.fldSvcTns01_01.Top = 0.8947834!
           Me.fldSvcTns01_01.Width = 0.1875499!
           '
           'fldSvcTns01_02
           '
           Me.fldSvcTns01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcTns01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcTns01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcTns01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcTns01_02.CanGrow = False
           Me.fldSvcTns01_02.Height = 0.1875!
           Me.fldSvcTns01_02.Left = 4.10292!
           Me.fldSvcTns01_02.MultiLine = False
           Me.fldSvcTns01_02.Name = "fldSvcTns01_02"
           Me.fldSvcTns01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcTns01_02.Text = Nothing
           Me.fldSvcTns01_02.Top = 0.8947834!
           Me.fldSvcTns01_02.Width = 0.1770833!
           '
           'fldSvcTns01_03
           '
           Me.fldSvcTns01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcTns01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcTns01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcTns01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcTns01_03.CanGrow = False
           Me.fldSvcTns01_03.Height = 0.1875!
           Me.fldSvcTns01_03.Left = 4.280003!
           Me.fldSvcTns01_03.MultiLine = False
           Me.fldSvcTns01_03.Name = "fldSvcTns01_03"
           Me.fldSvcTns01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcTns01_03.Text = Nothing
           Me.fldSvcTns01_03.Top = 0.8947834!
           Me.fldSvcTns01_03.Width = 0.1770833!
           '
           'fldSvcTns01_04
           '
           Me.fldSvcTns01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcTns01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcTns01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcTns01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcTns01_04.CanGrow = False
           Me.fldSvcTns01_04.Height = 0.1875!
           Me.fldSvcTns01_04.Left = 4.457086!
           Me.fldSvcTns01_04.MultiLine = False
           Me.fldSvcTns01_04.Name = "fldSvcTns01_04"
           Me.fldSvcTns01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcTns01_04.Text = Nothing
           Me.fldSvcTns01_04.Top = 0.8947834!
           Me.fldSvcTns01_04.Width = 0.1770833!
           '
           'fldSvcTns01_05
           '
           Me.fldSvcTns01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcTns01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcTns01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcTns01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcTns01_05.CanGrow = False
           Me.fldSvcTns01_05.Height = 0.1875!
           Me.fldSvcTns01_05.Left = 4.63417!
           Me.fldSvcTns01_05.MultiLine = False
           Me.fldSvcTns01_05.Name = "fldSvcTns01_05"
           Me.fldSvcTns01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcTns01_05.Text = Nothing
           Me.fldSvcTns01_05.Top = 0.8947834!
           Me.fldSvcTns01_05.Width = 0.1770833!
           '
           'fldTekiyou01
           '
           Me.fldTekiyou01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldTekiyou01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldTekiyou01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldTekiyou01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldTekiyou01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldTekiyou01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldTekiyou01.CanGrow = False
           Me.fldTekiyou01.Height = 0.1875!
           Me.fldTekiyou01.Left = 4.811253!
           Me.fldTekiyou01.MultiLine = False
           Me.fldTekiyou01.Name = "fldTekiyou01"
           Me.fldTekiyou01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldTekiyou01.Text = "１２３４５６７８９●１２３４５６７"
           Me.fldTekiyou01.Top = 0.8947834!
           Me.fldTekiyou01.Width = 1.947917!
           '
           'fldSvcNxMei02
           '
           Me.fldSvcNxMei02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcNxMei02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcNxMei02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcNxMei02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcNxMei02.CanGrow = False
           Me.fldSvcNxMei02.Height = 0.1875!
           Me.fldSvcNxMei02.Left = 0.3945866!
           Me.fldSvcNxMei02.Name = "fldSvcNxMei02"
           Me.fldSvcNxMei02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcNxMei02.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
           Me.fldSvcNxMei02.Top = 1.082283!
           Me.fldSvcNxMei02.Width = 1.40625!
           '
           'fldSvcCD02_01
           '
           Me.fldSvcCD02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
           Me.fldSvcCD02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD02_01.CanGrow = False
           Me.fldSvcCD02_01.Height = 0.1875!
           Me.fldSvcCD02_01.Left = 1.800836!
           Me.fldSvcCD02_01.MultiLine = False
           Me.fldSvcCD02_01.Name = "fldSvcCD02_01"
           Me.fldSvcCD02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcCD02_01.Text = Nothing
           Me.fldSvcCD02_01.Top = 1.082283!
           Me.fldSvcCD02_01.Width = 0.1770833!
           '
           'fldSvcCD02_02
           '
           Me.fldSvcCD02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD02_02.CanGrow = False
           Me.fldSvcCD02_02.Height = 0.1875!
           Me.fldSvcCD02_02.Left = 1.97792!
           Me.fldSvcCD02_02.MultiLine = False
           Me.fldSvcCD02_02.Name = "fldSvcCD02_02"
           Me.fldSvcCD02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcCD02_02.Text = Nothing
           Me.fldSvcCD02_02.Top = 1.082283!
           Me.fldSvcCD02_02.Width = 0.1770833!
           '
           'fldSvcCD02_03
           '
           Me.fldSvcCD02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD02_03.CanGrow = False
           Me.fldSvcCD02_03.Height = 0.1875!
           Me.fldSvcCD02_03.Left = 2.155003!
           Me.fldSvcCD02_03.MultiLine = False
           Me.fldSvcCD02_03.Name = "fldSvcCD02_03"
           Me.fldSvcCD02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcCD02_03.Text = Nothing
           Me.fldSvcCD02_03.Top = 1.082283!
           Me.fldSvcCD02_03.Width = 0.1770833!
           '
           'fldSvcCD02_04
           '
           Me.fldSvcCD02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD02_04.CanGrow = False
           Me.fldSvcCD02_04.Height = 0.1875!
           Me.fldSvcCD02_04.Left = 2.332086!
           Me.fldSvcCD02_04.MultiLine = False
           Me.fldSvcCD02_04.Name = "fldSvcCD02_04"
           Me.fldSvcCD02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcCD02_04.Text = Nothing
           Me.fldSvcCD02_04.Top = 1.082283!
           Me.fldSvcCD02_04.Width = 0.1770833!
           '
           'fldSvcCD02_05
           '
           Me.fldSvcCD02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD02_05.CanGrow = False
           Me.fldSvcCD02_05.Height = 0.1875!
           Me.fldSvcCD02_05.Left = 2.50917!
           Me.fldSvcCD02_05.MultiLine = False
           Me.fldSvcCD02_05.Name = "fldSvcCD02_05"
           Me.fldSvcCD02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
               ""
           Me.fldSvcCD02_05.Text = Nothing
           Me.fldSvcCD02_05.Top = 1.082283!
           Me.fldSvcCD02_05.Width = 0.1770833!
           '
           'fldSvcCD02_06
           '
           Me.fldSvcCD02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
           Me.fldSvcCD02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
           Me.fldSvcCD02_06.CanGrow = False
           Me.fldSvcCD02_06.Height = 0.1875!
       End Sub

   End Class
