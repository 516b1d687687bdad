Partial Public Class AReportSJ211_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。 
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'fldTanisuSumS
        '
        Me.fldTanisuSumS.Name = "fldTanisuSumS"
        Me.fldTanisuSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _ 
            "; ddo-char-set: 1"
        Me.fldTanisuSumS.Text = "999,999,999"
        Me.fldTanisuSumS.Top = 2.818291!
        Me.fldTanisuSumS.Width = 0.7395833!
        '
        'fldHiyouSumS
        '
        Me.fldHiyouSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldHiyouSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldHiyouSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouSumS.CanGrow = false
        Me.fldHiyouSumS.Height = 0.2604495!
        Me.fldHiyouSumS.Left = 3.582596!
        Me.fldHiyouSumS.MultiLine = false
        Me.fldHiyouSumS.Name = "fldHiyouSumS"
        Me.fldHiyouSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _ 
            "; ddo-char-set: 1"
        Me.fldHiyouSumS.Text = "999,999,999"
        Me.fldHiyouSumS.Top = 2.818291!
        Me.fldHiyouSumS.Width = 0.7395833!
        '
        'fldKyfRecSumS
        '
        Me.fldKyfRecSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKyfRecSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRecSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldKyfRecSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRecSumS.CanGrow = false
        Me.fldKyfRecSumS.Height = 0.2604495!
        Me.fldKyfRecSumS.Left = 4.322179!
        Me.fldKyfRecSumS.MultiLine = false
        Me.fldKyfRecSumS.Name = "fldKyfRecSumS"
        Me.fldKyfRecSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _ 
            "; ddo-char-set: 1"
        Me.fldKyfRecSumS.Text = "999,999,999"
        Me.fldKyfRecSumS.Top = 2.818291!
        Me.fldKyfRecSumS.Width = 0.7395833!
        '
        'fldTbtRecSumS
        '
        Me.fldTbtRecSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldTbtRecSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTbtRecSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldTbtRecSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTbtRecSumS.CanGrow = false
        Me.fldTbtRecSumS.Height = 0.2604495!
        Me.fldTbtRecSumS.Left = 5.061762!
        Me.fldTbtRecSumS.MultiLine = false
        Me.fldTbtRecSumS.Name = "fldTbtRecSumS"
        Me.fldTbtRecSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _ 
            "; ddo-char-set: 1"
        Me.fldTbtRecSumS.Text = "999,999,999"
        Me.fldTbtRecSumS.Top = 2.818291!
        Me.fldTbtRecSumS.Width = 0.7395833!
        '
        'fldRyoFtnSumS
        '
        Me.fldRyoFtnSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldRyoFtnSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldRyoFtnSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnSumS.CanGrow = false
        Me.fldRyoFtnSumS.Height = 0.2604495!
        Me.fldRyoFtnSumS.Left = 5.801346!
        Me.fldRyoFtnSumS.MultiLine = false
        Me.fldRyoFtnSumS.Name = "fldRyoFtnSumS"
        Me.fldRyoFtnSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _ 
            "; ddo-char-set: 1"
        Me.fldRyoFtnSumS.Text = "999,999,999"
        Me.fldRyoFtnSumS.Top = 2.818291!
        Me.fldRyoFtnSumS.Width = 0.7395833!
        '
        'fldJctJseSumS
        '
        Me.fldJctJseSumS.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJctJseSumS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJseSumS.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJctJseSumS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJseSumS.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJctJseSumS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJseSumS.CanGrow = false
        Me.fldJctJseSumS.Height = 0.2604495!
        Me.fldJctJseSumS.Left = 6.540929!
        Me.fldJctJseSumS.MultiLine = false
        Me.fldJctJseSumS.Name = "fldJctJseSumS"
        Me.fldJctJseSumS.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _ 
            "; ddo-char-set: 1"
        Me.fldJctJseSumS.Text = "9,999,999"
        Me.fldJctJseSumS.Top = 2.818291!
        Me.fldJctJseSumS.Width = 0.6458333!
        '
        'Line4
        '
        Me.Line4.Height = 0.2440939!
        Me.Line4.Left = 2.843012!
        Me.Line4.LineWeight = 1!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 4.18504!
        Me.Line4.Width = 0.729167!
        Me.Line4.X1 = 2.843012!
        Me.Line4.X2 = 3.572179!
        Me.Line4.Y1 = 4.429134!
        Me.Line4.Y2 = 4.18504!
        '
        'Line6
        '
        Me.Line6.Height = 0.2440939!
        Me.Line6.Left = 5.061811!
        Me.Line6.LineWeight = 1!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 4.18504!
        Me.Line6.Width = 0.729167!
        Me.Line6.X1 = 5.061811!
        Me.Line6.X2 = 5.790978!
        Me.Line6.Y1 = 4.429134!
        Me.Line6.Y2 = 4.18504!
        '
        'Line7
        '
        Me.Line7.Height = 0.2440939!
        Me.Line7.Left = 5.801395!
        Me.Line7.LineWeight = 1!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 4.18504!
        Me.Line7.Width = 0.729166!
        Me.Line7.X1 = 5.801395!
        Me.Line7.X2 = 6.530561!
        Me.Line7.Y1 = 4.429134!
        Me.Line7.Y2 = 4.18504!
        '
        'Line8
        '
        Me.Line8.Height = 0.2440939!
        Me.Line8.Left = 3.582596!
        Me.Line8.LineWeight = 1!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 4.18504!
        Me.Line8.Width = 0.7291658!
        Me.Line8.X1 = 3.582596!
        Me.Line8.X2 = 4.311762!
        Me.Line8.Y1 = 4.429134!
        Me.Line8.Y2 = 4.18504!
        '
        'Line9
        '
        Me.Line9.Height = 0.2440939!
        Me.Line9.Left = 6.540978!
        Me.Line9.LineWeight = 1!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 4.18504!
        Me.Line9.Width = 0.645833!
        Me.Line9.X1 = 6.540978!
        Me.Line9.X2 = 7.186811!
        Me.Line9.Y1 = 4.429134!
        Me.Line9.Y2 = 4.18504!
        '
        'Line10
        '
        Me.Line10.Height = 0.2677171!
        Me.Line10.Left = 2.842979!
        Me.Line10.LineWeight = 1!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 3.102362!
        Me.Line10.Width = 0.7278872!
        Me.Line10.X1 = 2.842979!
        Me.Line10.X2 = 3.570866!
        Me.Line10.Y1 = 3.370079!
        Me.Line10.Y2 = 3.102362!
        '
        'Line11
        '
        Me.Line11.Height = 0.2604179!
        Me.Line11.Left = 2.842914!
        Me.Line11.LineWeight = 1!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 3.370291!
        Me.Line11.Width = 0.729167!
        Me.Line11.X1 = 2.842914!
        Me.Line11.X2 = 3.572081!
        Me.Line11.Y1 = 3.630709!
        Me.Line11.Y2 = 3.370291!
        '
        'Line12
        '
        Me.Line12.Height = 0.260416!
        Me.Line12.Left = 2.842914!
        Me.Line12.LineWeight = 1!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 3.641125!
        Me.Line12.Width = 0.729167!
        Me.Line12.X1 = 2.842914!
        Me.Line12.X2 = 3.572081!
        Me.Line12.Y1 = 3.901541!
        Me.Line12.Y2 = 3.641125!
        '
        'Line13
        '
        Me.Line13.Height = 0.2612703!
        Me.Line13.Left = 2.842914!
        Me.Line13.LineWeight = 1!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 3.911959!
        Me.Line13.Width = 0.729167!
        Me.Line13.X1 = 2.842914!
        Me.Line13.X2 = 3.572081!
        Me.Line13.Y1 = 4.173229!
        Me.Line13.Y2 = 3.911959!
        '
        'Line14
        '
        Me.Line14.Height = 0.2677171!
        Me.Line14.Left = 3.582563!
        Me.Line14.LineWeight = 1!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 3.102362!
        Me.Line14.Width = 0.729166!
        Me.Line14.X1 = 3.582563!
        Me.Line14.X2 = 4.311729!
        Me.Line14.Y1 = 3.370079!
        Me.Line14.Y2 = 3.102362!
        '
        'Line15
        '
        Me.Line15.Height = 0.2604179!
        Me.Line15.Left = 3.582498!
        Me.Line15.LineWeight = 1!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 3.370291!
        Me.Line15.Width = 0.729166!
        Me.Line15.X1 = 3.582498!
        Me.Line15.X2 = 4.311664!
        Me.Line15.Y1 = 3.630709!
        Me.Line15.Y2 = 3.370291!
        '
        'Line16
        '
        Me.Line16.Height = 0.260416!
        Me.Line16.Left = 3.582498!
        Me.Line16.LineWeight = 1!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 3.641125!
        Me.Line16.Width = 0.729166!
        Me.Line16.X1 = 3.582498!
        Me.Line16.X2 = 4.311664!
        Me.Line16.Y1 = 3.901541!
        Me.Line16.Y2 = 3.641125!
        '
        'Line17
        '
        Me.Line17.Height = 0.2612703!
        Me.Line17.Left = 3.582498!
        Me.Line17.LineWeight = 1!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 3.911959!
        Me.Line17.Width = 0.729166!
        Me.Line17.X1 = 3.582498!
        Me.Line17.X2 = 4.311664!
        Me.Line17.Y1 = 4.173229!
        Me.Line17.Y2 = 3.911959!
        '
        'Line18
        '
        Me.Line18.Height = 0.2677171!
        Me.Line18.Left = 5.061729!
        Me.Line18.LineWeight = 1!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 3.102362!
        Me.Line18.Width = 0.729167!
        Me.Line18.X1 = 5.061729!
        Me.Line18.X2 = 5.790896!
        Me.Line18.Y1 = 3.370079!
        Me.Line18.Y2 = 3.102362!
        '
        'Line19
        '
        Me.Line19.Height = 0.2604179!
        Me.Line19.Left = 5.061664!
        Me.Line19.LineWeight = 1!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 3.370291!
        Me.Line19.Width = 0.729167!
        Me.Line19.X1 = 5.061664!
        Me.Line19.X2 = 5.790831!
        Me.Line19.Y1 = 3.630709!
        Me.Line19.Y2 = 3.370291!
        '
        'Line20
        '
        Me.Line20.Height = 0.260416!
        Me.Line20.Left = 5.061664!
        Me.Line20.LineWeight = 1!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 3.641125!
        Me.Line20.Width = 0.729167!
        Me.Line20.X1 = 5.061664!
        Me.Line20.X2 = 5.790831!
        Me.Line20.Y1 = 3.901541!
        Me.Line20.Y2 = 3.641125!
        '
        'Line21
        '
        Me.Line21.Height = 0.2612703!
        Me.Line21.Left = 5.061664!
        Me.Line21.LineWeight = 1!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 3.911959!
        Me.Line21.Width = 0.729167!
        Me.Line21.X1 = 5.061664!
        Me.Line21.X2 = 5.790831!
        Me.Line21.Y1 = 4.173229!
        Me.Line21.Y2 = 3.911959!
        '
        'Line22
        '
        Me.Line22.Height = 0.2677171!
        Me.Line22.Left = 5.801313!
        Me.Line22.LineWeight = 1!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 3.102362!
        Me.Line22.Width = 0.729166!
        Me.Line22.X1 = 5.801313!
        Me.Line22.X2 = 6.530479!
        Me.Line22.Y1 = 3.370079!
        Me.Line22.Y2 = 3.102362!
        '
        'Line23
        '
        Me.Line23.Height = 0.2604179!
        Me.Line23.Left = 5.801248!
        Me.Line23.LineWeight = 1!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 3.370291!
        Me.Line23.Width = 0.729166!
        Me.Line23.X1 = 5.801248!
        Me.Line23.X2 = 6.530414!
        Me.Line23.Y1 = 3.630709!
        Me.Line23.Y2 = 3.370291!
        '
        'Line24
        '
        Me.Line24.Height = 0.260416!
        Me.Line24.Left = 5.801248!
        Me.Line24.LineWeight = 1!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 3.641125!
        Me.Line24.Width = 0.729166!
        Me.Line24.X1 = 5.801248!
        Me.Line24.X2 = 6.530414!
        Me.Line24.Y1 = 3.901541!
        Me.Line24.Y2 = 3.641125!
        '
        'Line25
        '
        Me.Line25.Height = 0.2612703!
        Me.Line25.Left = 5.801248!
        Me.Line25.LineWeight = 1!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 3.911959!
        Me.Line25.Width = 0.729166!
        Me.Line25.X1 = 5.801248!
        Me.Line25.X2 = 6.530414!
        Me.Line25.Y1 = 4.173229!
        Me.Line25.Y2 = 3.911959!
        '
        'Line26
        '
        Me.Line26.Height = 0.2795281!
        Me.Line26.Left = 6.540896!
        Me.Line26.LineWeight = 1!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 3.090551!
        Me.Line26.Width = 0.645833!
        Me.Line26.X1 = 6.540896!
        Me.Line26.X2 = 7.186729!
        Me.Line26.Y1 = 3.370079!
        Me.Line26.Y2 = 3.090551!
        '
        'Line27
        '
        Me.Line27.Height = 0.2604179!
        Me.Line27.Left = 6.540831!
        Me.Line27.LineWeight = 1!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 3.370291!
        Me.Line27.Width = 0.645833!
        Me.Line27.X1 = 6.540831!
        Me.Line27.X2 = 7.186664!
        Me.Line27.Y1 = 3.630709!
        Me.Line27.Y2 = 3.370291!
        '
        'Line28
        '
        Me.Line28.Height = 0.260416!
        Me.Line28.Left = 6.540831!
        Me.Line28.LineWeight = 1!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 3.641125!
        Me.Line28.Width = 0.645833!
        Me.Line28.X1 = 6.540831!
        Me.Line28.X2 = 7.186664!
        Me.Line28.Y1 = 3.901541!
        Me.Line28.Y2 = 3.641125!
        '
        'Line29
        '
        Me.Line29.Height = 0.2612703!
        Me.Line29.Left = 6.540831!
        Me.Line29.LineWeight = 1!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 3.911959!
        Me.Line29.Width = 0.645833!
        Me.Line29.X1 = 6.540831!
        Me.Line29.X2 = 7.186664!
        Me.Line29.Y1 = 4.173229!
        Me.Line29.Y2 = 3.911959!
        '
        'Label61
        '
        Me.Label61.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label61.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label61.Height = 1.104331!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.4054791!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: top"
        Me.Label61.Text = "高" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "障" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
            "害" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "福" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "祉" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "サ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "丨" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ビ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ス" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
            "費"
        Me.Label61.Top = 3.088977!
        Me.Label61.Width = 0.2291667!
        '
        'Label93
        '
        Me.Label93.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label93.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label93.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label93.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label93.Height = 1.083333!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 0.4055118!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle"
        Me.Label93.Text = "処 遇 改 善 助 成 金"
        Me.Label93.Top = 4.443291!
        Me.Label93.Width = 0.2291667!
        '
        'Line30
        '
        Me.Line30.Height = 0.260416!
        Me.Line30.Left = 2.843012!
        Me.Line30.LineWeight = 1!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 4.443291!
        Me.Line30.Width = 0.729167!
        Me.Line30.X1 = 2.843012!
        Me.Line30.X2 = 3.572179!
        Me.Line30.Y1 = 4.703707!
        Me.Line30.Y2 = 4.443291!
        '
        'Line31
        '
        Me.Line31.Height = 0.260416!
        Me.Line31.Left = 2.843012!
        Me.Line31.LineWeight = 1!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 4.714125!
        Me.Line31.Width = 0.729167!
        Me.Line31.X1 = 2.843012!
        Me.Line31.X2 = 3.572179!
        Me.Line31.Y1 = 4.974541!
        Me.Line31.Y2 = 4.714125!
        '
        'Line32
        '
        Me.Line32.Height = 0.2604179!
        Me.Line32.Left = 2.843012!
        Me.Line32.LineWeight = 1!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 4.984957!
        Me.Line32.Width = 0.729167!
        Me.Line32.X1 = 2.843012!
        Me.Line32.X2 = 3.572179!
        Me.Line32.Y1 = 5.245375!
        Me.Line32.Y2 = 4.984957!
        '
        'Line33
        '
        Me.Line33.Height = 0.2599568!
        Me.Line33.Left = 2.843012!
        Me.Line33.LineWeight = 1!
        Me.Line33.Name = "Line33"
        Me.Line33.Top = 5.255791!
        Me.Line33.Width = 0.729167!
        Me.Line33.X1 = 2.843012!
        Me.Line33.X2 = 3.572179!
        Me.Line33.Y1 = 5.515748!
        Me.Line33.Y2 = 5.255791!
        '
        'Line34
        '
        Me.Line34.Height = 0.260416!
        Me.Line34.Left = 5.061762!
        Me.Line34.LineWeight = 1!
        Me.Line34.Name = "Line34"
        Me.Line34.Top = 4.443291!
        Me.Line34.Width = 0.729167!
        Me.Line34.X1 = 5.061762!
        Me.Line34.X2 = 5.790929!
        Me.Line34.Y1 = 4.703707!
        Me.Line34.Y2 = 4.443291!
        '
        'Line35
        '
        Me.Line35.Height = 0.260416!
        Me.Line35.Left = 5.061762!
        Me.Line35.LineWeight = 1!
        Me.Line35.Name = "Line35"
        Me.Line35.Top = 4.714125!
        Me.Line35.Width = 0.729167!
        Me.Line35.X1 = 5.061762!
        Me.Line35.X2 = 5.790929!
        Me.Line35.Y1 = 4.974541!
        Me.Line35.Y2 = 4.714125!
        '
        'Line36
        '
        Me.Line36.Height = 0.2604179!
        Me.Line36.Left = 5.061762!
        Me.Line36.LineWeight = 1!
        Me.Line36.Name = "Line36"
        Me.Line36.Top = 4.984957!
        Me.Line36.Width = 0.729167!
        Me.Line36.X1 = 5.061762!
        Me.Line36.X2 = 5.790929!
        Me.Line36.Y1 = 5.245375!
        Me.Line36.Y2 = 4.984957!
        '
        'Line37
        '
        Me.Line37.Height = 0.2599568!
        Me.Line37.Left = 5.061762!
        Me.Line37.LineWeight = 1!
        Me.Line37.Name = "Line37"
        Me.Line37.Top = 5.255791!
        Me.Line37.Width = 0.729167!
        Me.Line37.X1 = 5.061762!
        Me.Line37.X2 = 5.790929!
        Me.Line37.Y1 = 5.515748!
        Me.Line37.Y2 = 5.255791!
        '
        'Line38
        '
        Me.Line38.Height = 0.260416!
        Me.Line38.Left = 5.801346!
        Me.Line38.LineWeight = 1!
        Me.Line38.Name = "Line38"
        Me.Line38.Top = 4.443291!
        Me.Line38.Width = 0.729166!
        Me.Line38.X1 = 5.801346!
        Me.Line38.X2 = 6.530512!
        Me.Line38.Y1 = 4.703707!
        Me.Line38.Y2 = 4.443291!
        '
        'Line39
        '
        Me.Line39.Height = 0.260416!
        Me.Line39.Left = 5.801346!
        Me.Line39.LineWeight = 1!
        Me.Line39.Name = "Line39"
        Me.Line39.Top = 4.714125!
        Me.Line39.Width = 0.729166!
        Me.Line39.X1 = 5.801346!
        Me.Line39.X2 = 6.530512!
        Me.Line39.Y1 = 4.974541!
        Me.Line39.Y2 = 4.714125!
        '
        'Line40
        '
        Me.Line40.Height = 0.2604179!
        Me.Line40.Left = 5.801346!
        Me.Line40.LineWeight = 1!
        Me.Line40.Name = "Line40"
        Me.Line40.Top = 4.984957!
        Me.Line40.Width = 0.729166!
        Me.Line40.X1 = 5.801346!
        Me.Line40.X2 = 6.530512!
        Me.Line40.Y1 = 5.245375!
        Me.Line40.Y2 = 4.984957!
        '
        'Line41
        '
        Me.Line41.Height = 0.2599568!
        Me.Line41.Left = 5.801346!
        Me.Line41.LineWeight = 1!
        Me.Line41.Name = "Line41"
        Me.Line41.Top = 5.255791!
        Me.Line41.Width = 0.729166!
        Me.Line41.X1 = 5.801346!
        Me.Line41.X2 = 6.530512!
        Me.Line41.Y1 = 5.515748!
        Me.Line41.Y2 = 5.255791!
        '
        'Line42
        '
        Me.Line42.Height = 0.260416!
        Me.Line42.Left = 6.540929!
        Me.Line42.LineWeight = 1!
        Me.Line42.Name = "Line42"
        Me.Line42.Top = 4.443291!
        Me.Line42.Width = 0.645833!
        Me.Line42.X1 = 6.540929!
        Me.Line42.X2 = 7.186762!
        Me.Line42.Y1 = 4.703707!
        Me.Line42.Y2 = 4.443291!
        '
        'Line43
        '
        Me.Line43.Height = 0.260416!
        Me.Line43.Left = 6.540929!
        Me.Line43.LineWeight = 1!
        Me.Line43.Name = "Line43"
        Me.Line43.Top = 4.714125!
        Me.Line43.Width = 0.645833!
        Me.Line43.X1 = 6.540929!
        Me.Line43.X2 = 7.186762!
        Me.Line43.Y1 = 4.974541!
        Me.Line43.Y2 = 4.714125!
        '
        'Line44
        '
        Me.Line44.Height = 0.2604179!
        Me.Line44.Left = 6.540929!
        Me.Line44.LineWeight = 1!
        Me.Line44.Name = "Line44"
        Me.Line44.Top = 4.984957!
        Me.Line44.Width = 0.645833!
        Me.Line44.X1 = 6.540929!
        Me.Line44.X2 = 7.186762!
        Me.Line44.Y1 = 5.245375!
        Me.Line44.Y2 = 4.984957!
        '
        'Line45
        '
        Me.Line45.Height = 0.2599568!
        Me.Line45.Left = 6.540929!
        Me.Line45.LineWeight = 1!
        Me.Line45.Name = "Line45"
        Me.Line45.Top = 5.255791!
        Me.Line45.Width = 0.645833!
        Me.Line45.X1 = 6.540929!
        Me.Line45.X2 = 7.186762!
        Me.Line45.Y1 = 5.515748!
        Me.Line45.Y2 = 5.255791!
        '
        'fldSvcMeiSf_01
        '
        Me.fldSvcMeiSf_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcMeiSf_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcMeiSf_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcMeiSf_01.CanGrow = false
        Me.fldSvcMeiSf_01.Height = 0.2811025!
        Me.fldSvcMeiSf_01.Left = 0.6346457!
        Me.fldSvcMeiSf_01.Name = "fldSvcMeiSf_01"
        Me.fldSvcMeiSf_01.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiSf_01.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiSf_01.Top = 3.088977!
        Me.fldSvcMeiSf_01.Width = 1.46875!
        '
        'fldCntSf_01
        '
        Me.fldCntSf_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntSf_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSf_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntSf_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSf_01.CanGrow = false
        Me.fldCntSf_01.Height = 0.2811025!
        Me.fldCntSf_01.Left = 2.103396!
        Me.fldCntSf_01.MultiLine = false
        Me.fldCntSf_01.Name = "fldCntSf_01"
        Me.fldCntSf_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _ 
            "; ddo-char-set: 1"
        Me.fldCntSf_01.Text = "999"
        Me.fldCntSf_01.Top = 3.088977!
        Me.fldCntSf_01.Width = 0.7395833!
        '
        'fldSgfKyfRec_01
        '
        Me.fldSgfKyfRec_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSgfKyfRec_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSgfKyfRec_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSgfKyfRec_01.CanGrow = false
        Me.fldSgfKyfRec_01.Height = 0.2811025!
        Me.fldSgfKyfRec_01.Left = 4.322146!
        Me.fldSgfKyfRec_01.MultiLine = false
        Me.fldSgfKyfRec_01.Name = "fldSgfKyfRec_01"
        Me.fldSgfKyfRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _ 
            "; ddo-char-set: 1"
        Me.fldSgfKyfRec_01.Text = "999,999,999"
        Me.fldSgfKyfRec_01.Top = 3.088977!
        Me.fldSgfKyfRec_01.Width = 0.7395833!
        '
        'Label77
        '
        Me.Label77.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label77.Height = 0.2811025!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 3.582563!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label77.Text = Nothing
        Me.Label77.Top = 3.088977!
        Me.Label77.Width = 0.7395833!
        '
        'Label81
        '
        Me.Label81.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label81.Height = 0.2811025!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 5.061729!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label81.Text = Nothing
        Me.Label81.Top = 3.088977!
        Me.Label81.Width = 0.7395833!
        '
        'Label85
        '
        Me.Label85.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label85.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label85.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label85.Height = 0.2811025!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 5.801313!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label85.Text = Nothing
        Me.Label85.Top = 3.088977!
        Me.Label85.Width = 0.7395833!
        '
        'Label89
        '
        Me.Label89.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label89.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label89.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label89.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label89.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label89.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label89.Height = 0.2811025!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 6.540896!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label89.Text = Nothing
        Me.Label89.Top = 3.088977!
        Me.Label89.Width = 0.6458333!
        '
        'fldSvcMeiSf_02
        '
        Me.fldSvcMeiSf_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcMeiSf_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcMeiSf_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_02.CanGrow = false
        Me.fldSvcMeiSf_02.Height = 0.2708333!
        Me.fldSvcMeiSf_02.Left = 0.6345804!
        Me.fldSvcMeiSf_02.Name = "fldSvcMeiSf_02"
        Me.fldSvcMeiSf_02.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiSf_02.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiSf_02.Top = 3.370291!
        Me.fldSvcMeiSf_02.Width = 1.46875!
        '
        'fldCntSf_02
        '
        Me.fldCntSf_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntSf_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSf_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntSf_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntSf_02.CanGrow = false
        Me.fldCntSf_02.Height = 0.2708333!
        Me.fldCntSf_02.Left = 2.103331!
        Me.fldCntSf_02.MultiLine = false
        Me.fldCntSf_02.Name = "fldCntSf_02"
        Me.fldCntSf_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _ 
            "; ddo-char-set: 1"
        Me.fldCntSf_02.Text = "999"
        Me.fldCntSf_02.Top = 3.370291!
        Me.fldCntSf_02.Width = 0.7395833!
        '
        'fldSgfKyfRec_02
        '
        Me.fldSgfKyfRec_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSgfKyfRec_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSgfKyfRec_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_02.CanGrow = false
        Me.fldSgfKyfRec_02.Height = 0.2708333!
        Me.fldSgfKyfRec_02.Left = 4.322081!
        Me.fldSgfKyfRec_02.MultiLine = false
        Me.fldSgfKyfRec_02.Name = "fldSgfKyfRec_02"
        Me.fldSgfKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _ 
            "; ddo-char-set: 1"
        Me.fldSgfKyfRec_02.Text = "999,999,999"
        Me.fldSgfKyfRec_02.Top = 3.370291!
        Me.fldSgfKyfRec_02.Width = 0.7395833!
        '
        'Label74
        '
        Me.Label74.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Height = 0.2708333!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 2.842914!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label74.Text = Nothing
        Me.Label74.Top = 3.370291!
        Me.Label74.Width = 0.7395833!
        '
        'Label78
        '
        Me.Label78.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Height = 0.2708333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 3.582498!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label78.Text = Nothing
        Me.Label78.Top = 3.370291!
        Me.Label78.Width = 0.7395833!
        '
        'Label82
        '
        Me.Label82.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Height = 0.2708333!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 5.061664!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label82.Text = Nothing
        Me.Label82.Top = 3.370291!
        Me.Label82.Width = 0.7395833!
        '
        'Label86
        '
        Me.Label86.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label86.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label86.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Height = 0.2708333!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 5.801248!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label86.Text = Nothing
        Me.Label86.Top = 3.370291!
        Me.Label86.Width = 0.7395833!
        '
        'Label90
        '
        Me.Label90.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label90.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label90.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label90.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Height = 0.2708333!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 6.540831!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label90.Text = Nothing
        Me.Label90.Top = 3.370291!
        Me.Label90.Width = 0.6458333!
        '
        'fldSvcMeiSf_03
        '
        Me.fldSvcMeiSf_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcMeiSf_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSvcMeiSf_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_03.CanGrow = false
        Me.fldSvcMeiSf_03.Height = 0.2708333!
        Me.fldSvcMeiSf_03.Left = 0.6345804!
        Me.fldSvcMeiSf_03.Name = "fldSvcMeiSf_03"
        Me.fldSvcMeiSf_03.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiSf_03.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiSf_03.Top = 3.641125!
        Me.fldSvcMeiSf_03.Width = 1.46875!
        '
        'fldCntSf_03
        '
        Me.fldCntSf_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntSf_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSf_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCntSf_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntSf_03.CanGrow = false
        Me.fldCntSf_03.Height = 0.2708333!
        Me.fldCntSf_03.Left = 2.103331!
        Me.fldCntSf_03.MultiLine = false
        Me.fldCntSf_03.Name = "fldCntSf_03"
        Me.fldCntSf_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _ 
            "; ddo-char-set: 1"
        Me.fldCntSf_03.Text = "999"
        Me.fldCntSf_03.Top = 3.641125!
        Me.fldCntSf_03.Width = 0.7395833!
        '
        'fldSgfKyfRec_03
        '
        Me.fldSgfKyfRec_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSgfKyfRec_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSgfKyfRec_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_03.CanGrow = false
        Me.fldSgfKyfRec_03.Height = 0.2708333!
        Me.fldSgfKyfRec_03.Left = 4.322081!
        Me.fldSgfKyfRec_03.MultiLine = false
        Me.fldSgfKyfRec_03.Name = "fldSgfKyfRec_03"
        Me.fldSgfKyfRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle" & _ 
            "; ddo-char-set: 1"
        Me.fldSgfKyfRec_03.Text = "999,999,999"
        Me.fldSgfKyfRec_03.Top = 3.641125!
        Me.fldSgfKyfRec_03.Width = 0.7395833!
        '
        'Label75
        '
        Me.Label75.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Height = 0.2708333!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 2.842914!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label75.Text = Nothing
        Me.Label75.Top = 3.641125!
        Me.Label75.Width = 0.7395833!
        '
        'Label79
        '
        Me.Label79.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Height = 0.2708333!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 3.582498!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label79.Text = Nothing
        Me.Label79.Top = 3.641125!
        Me.Label79.Width = 0.7395833!
        '
        'Label83
        '
        Me.Label83.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Height = 0.2708333!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 5.061664!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label83.Text = Nothing
        Me.Label83.Top = 3.641125!
        Me.Label83.Width = 0.7395833!
        '
        'Label87
        '
        Me.Label87.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
    End Sub

End Class
