Partial Class AReportSJ111_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'fldJgyNo_02
        '
        Me.fldJgyNo_02.Name = "fldJgyNo_02"
        Me.fldJgyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_02.Text = "9"
        Me.fldJgyNo_02.Top = 1.239764!
        Me.fldJgyNo_02.Width = 0.2708333!
        '
        'fldJgyNo_03
        '
        Me.fldJgyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_03.CanGrow = False
        Me.fldJgyNo_03.Height = 0.2291667!
        Me.fldJgyNo_03.Left = 4.863747!
        Me.fldJgyNo_03.MultiLine = False
        Me.fldJgyNo_03.Name = "fldJgyNo_03"
        Me.fldJgyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_03.Text = "9"
        Me.fldJgyNo_03.Top = 1.239764!
        Me.fldJgyNo_03.Width = 0.2708333!
        '
        'fldJgyNo_04
        '
        Me.fldJgyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_04.CanGrow = False
        Me.fldJgyNo_04.Height = 0.2291667!
        Me.fldJgyNo_04.Left = 5.13458!
        Me.fldJgyNo_04.MultiLine = False
        Me.fldJgyNo_04.Name = "fldJgyNo_04"
        Me.fldJgyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_04.Text = "9"
        Me.fldJgyNo_04.Top = 1.239764!
        Me.fldJgyNo_04.Width = 0.2708333!
        '
        'fldJgyNo_05
        '
        Me.fldJgyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_05.CanGrow = False
        Me.fldJgyNo_05.Height = 0.2291667!
        Me.fldJgyNo_05.Left = 5.405414!
        Me.fldJgyNo_05.MultiLine = False
        Me.fldJgyNo_05.Name = "fldJgyNo_05"
        Me.fldJgyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_05.Text = "9"
        Me.fldJgyNo_05.Top = 1.239764!
        Me.fldJgyNo_05.Width = 0.2708333!
        '
        'fldJgyNo_06
        '
        Me.fldJgyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_06.CanGrow = False
        Me.fldJgyNo_06.Height = 0.2291667!
        Me.fldJgyNo_06.Left = 5.676247!
        Me.fldJgyNo_06.MultiLine = False
        Me.fldJgyNo_06.Name = "fldJgyNo_06"
        Me.fldJgyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_06.Text = "9"
        Me.fldJgyNo_06.Top = 1.239764!
        Me.fldJgyNo_06.Width = 0.2708333!
        '
        'fldJgyNo_07
        '
        Me.fldJgyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_07.CanGrow = False
        Me.fldJgyNo_07.Height = 0.2291667!
        Me.fldJgyNo_07.Left = 5.94708!
        Me.fldJgyNo_07.MultiLine = False
        Me.fldJgyNo_07.Name = "fldJgyNo_07"
        Me.fldJgyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_07.Text = "9"
        Me.fldJgyNo_07.Top = 1.239764!
        Me.fldJgyNo_07.Width = 0.2708333!
        '
        'fldJgyNo_08
        '
        Me.fldJgyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_08.CanGrow = False
        Me.fldJgyNo_08.Height = 0.2291667!
        Me.fldJgyNo_08.Left = 6.217914!
        Me.fldJgyNo_08.MultiLine = False
        Me.fldJgyNo_08.Name = "fldJgyNo_08"
        Me.fldJgyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_08.Text = "9"
        Me.fldJgyNo_08.Top = 1.239764!
        Me.fldJgyNo_08.Width = 0.2708333!
        '
        'fldJgyNo_09
        '
        Me.fldJgyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_09.CanGrow = False
        Me.fldJgyNo_09.Height = 0.2291667!
        Me.fldJgyNo_09.Left = 6.488747!
        Me.fldJgyNo_09.MultiLine = False
        Me.fldJgyNo_09.Name = "fldJgyNo_09"
        Me.fldJgyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_09.Text = "9"
        Me.fldJgyNo_09.Top = 1.239764!
        Me.fldJgyNo_09.Width = 0.2708333!
        '
        'fldJgyNo_10
        '
        Me.fldJgyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_10.CanGrow = False
        Me.fldJgyNo_10.Height = 0.2291667!
        Me.fldJgyNo_10.Left = 6.75958!
        Me.fldJgyNo_10.MultiLine = False
        Me.fldJgyNo_10.Name = "fldJgyNo_10"
        Me.fldJgyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldJgyNo_10.Text = "9"
        Me.fldJgyNo_10.Top = 1.239764!
        Me.fldJgyNo_10.Width = 0.2813652!
        '
        'Label22
        '
        Me.Label22.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label22.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label22.Height = 0.90625!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 3.457628!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label22.Text = "住　所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（所在地）"
        Me.Label22.Top = 1.46893!
        Me.Label22.Width = 0.8541667!
        '
        'Label23
        '
        Me.Label23.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label23.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label23.Height = 0.2291667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.457628!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label23.Text = "電話番号"
        Me.Label23.Top = 2.37518!
        Me.Label23.Width = 0.8541667!
        '
        'Label24
        '
        Me.Label24.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label24.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label24.Height = 0.6979167!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.457628!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label24.Text = "名　称"
        Me.Label24.Top = 2.604347!
        Me.Label24.Width = 0.8541667!
        '
        'fldJgyPostCD
        '
        Me.fldJgyPostCD.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyPostCD.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyPostCD.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyPostCD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyPostCD.CanGrow = False
        Me.fldJgyPostCD.Height = 0.1770833!
        Me.fldJgyPostCD.Left = 4.520129!
        Me.fldJgyPostCD.MultiLine = False
        Me.fldJgyPostCD.Name = "fldJgyPostCD"
        Me.fldJgyPostCD.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: top; ddo-char-set: 1"
        Me.fldJgyPostCD.Text = "１２３４５６７８９●１２３４５６"
        Me.fldJgyPostCD.Top = 1.46893!
        Me.fldJgyPostCD.Width = 2.520817!
        '
        'Label27
        '
        Me.Label27.Height = 0.2395833!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 5.707612!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.Label27.Text = "年"
        Me.Label27.Top = 0.7916667!
        Me.Label27.Width = 0.1875!
        '
        'Label28
        '
        Me.Label28.Height = 0.2395833!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.957612!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.Label28.Text = "平成"
        Me.Label28.Top = 0.7916667!
        Me.Label28.Width = 0.375!
        '
        'fldYear1
        '
        Me.fldYear1.CanGrow = False
        Me.fldYear1.Height = 0.2395833!
        Me.fldYear1.Left = 5.332612!
        Me.fldYear1.MultiLine = False
        Me.fldYear1.Name = "fldYear1"
        Me.fldYear1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldYear1.Text = "８８"
        Me.fldYear1.Top = 0.7916667!
        Me.fldYear1.Width = 0.375!
        '
        'Label29
        '
        Me.Label29.Height = 0.2395833!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 6.270112!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.Label29.Text = "月"
        Me.Label29.Top = 0.7916667!
        Me.Label29.Width = 0.1875!
        '
        'fldMonth1
        '
        Me.fldMonth1.CanGrow = False
        Me.fldMonth1.Height = 0.2395833!
        Me.fldMonth1.Left = 5.895112!
        Me.fldMonth1.MultiLine = False
        Me.fldMonth1.Name = "fldMonth1"
        Me.fldMonth1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldMonth1.Text = "８８"
        Me.fldMonth1.Top = 0.7916667!
        Me.fldMonth1.Width = 0.375!
        '
        'Label30
        '
        Me.Label30.Height = 0.2395833!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 6.832612!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.Label30.Text = "日"
        Me.Label30.Top = 0.7916667!
        Me.Label30.Width = 0.1875!
        '
        'fldDay1
        '
        Me.fldDay1.CanGrow = False
        Me.fldDay1.Height = 0.2395833!
        Me.fldDay1.Left = 6.457612!
        Me.fldDay1.MultiLine = False
        Me.fldDay1.Name = "fldDay1"
        Me.fldDay1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldDay1.Text = "８８"
        Me.fldDay1.Top = 0.7916667!
        Me.fldDay1.Width = 0.375!
        '
        'Label31
        '
        Me.Label31.Height = 0.2395833!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.3221949!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: 'ＭＳ 明朝'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.Label31.Text = "（ 請 求 先 ）"
        Me.Label31.Top = 0.96875!
        Me.Label31.Width = 1.197884!
        '
        'Label32
        '
        Me.Label32.Height = 0.1978513!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 2.728347!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "font-family: 'ＭＳ 明朝'; font-size: 12pt; text-align: center; vertical-align: bot" & _
            "tom; ddo-char-set: 1"
        Me.Label32.Text = "殿"
        Me.Label32.Top = 2.239764!
        Me.Label32.Width = 0.1873031!
        '
        'Label33
        '
        Me.Label33.Height = 0.1979167!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.4055283!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: left; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.Label33.Text = "下記のとおり請求します。"
        Me.Label33.Top = 3.364583!
        Me.Label33.Width = 1.583333!
        '
        'fldSyucyouMei
        '
        Me.fldSyucyouMei.CanGrow = False
        Me.fldSyucyouMei.Height = 0.5196851!
        Me.fldSyucyouMei.Left = 0.4055118!
        Me.fldSyucyouMei.Name = "fldSyucyouMei"
        Me.fldSyucyouMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: bottom; ddo-char-se" & _
            "t: 1"
        Me.fldSyucyouMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９"
        Me.fldSyucyouMei.Top = 1.917323!
        Me.fldSyucyouMei.Width = 2.244094!
        '
        'Label50
        '
        Me.Label50.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label50.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label50.Height = 0.1770833!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 4.311795!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: t" & _
            "op"
        Me.Label50.Text = "〒"
        Me.Label50.Top = 1.46893!
        Me.Label50.Width = 0.2083333!
        '
        'fldJgyAddress
        '
        Me.fldJgyAddress.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyAddress.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyAddress.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyAddress.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyAddress.CanGrow = False
        Me.fldJgyAddress.Height = 0.7291667!
        Me.fldJgyAddress.Left = 4.311795!
        Me.fldJgyAddress.Name = "fldJgyAddress"
        Me.fldJgyAddress.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgyAddress.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldJgyAddress.Top = 1.646014!
        Me.fldJgyAddress.Width = 2.72915!
        '
        'fldJgyTelephone
        '
        Me.fldJgyTelephone.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyTelephone.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyTelephone.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyTelephone.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyTelephone.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyTelephone.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyTelephone.CanGrow = False
        Me.fldJgyTelephone.Height = 0.2291667!
        Me.fldJgyTelephone.Left = 4.311795!
        Me.fldJgyTelephone.Name = "fldJgyTelephone"
        Me.fldJgyTelephone.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgyTelephone.Text = "12345-1234-12345"
        Me.fldJgyTelephone.Top = 2.37518!
        Me.fldJgyTelephone.Width = 2.72915!
        '
        'fldJgyMei
        '
        Me.fldJgyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.CanGrow = False
        Me.fldJgyMei.Height = 0.6979167!
        Me.fldJgyMei.Left = 4.311795!
        Me.fldJgyMei.Name = "fldJgyMei"
        Me.fldJgyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgyMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldJgyMei.Top = 2.604347!
        Me.fldJgyMei.Width = 2.72915!
        '
        'Label25
        '
        Me.Label25.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label25.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label25.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label25.Height = 0.4479167!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.457628!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label25.Text = "職・氏名"
        Me.Label25.Top = 3.302264!
        Me.Label25.Width = 0.8541667!
        '
        'fldJgyKanrisyaMei
        '
        Me.fldJgyKanrisyaMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyKanrisyaMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyKanrisyaMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyKanrisyaMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyKanrisyaMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.CanGrow = False
        Me.fldJgyKanrisyaMei.Height = 0.4479167!
        Me.fldJgyKanrisyaMei.Left = 4.311795!
        Me.fldJgyKanrisyaMei.Name = "fldJgyKanrisyaMei"
        Me.fldJgyKanrisyaMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldJgyKanrisyaMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２"
        Me.fldJgyKanrisyaMei.Top = 3.302264!
        Me.fldJgyKanrisyaMei.Width = 2.72915!
        '
        'Label17
        '
        Me.Label17.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label17.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label17.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label17.Height = 0.4166667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.4055283!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label17.Text = "平成"
        Me.Label17.Top = 3.902778!
        Me.Label17.Width = 0.5!
        '
        'fldYear2_01
        '
        Me.fldYear2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYear2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear2_01.CanGrow = False
        Me.fldYear2_01.Height = 0.4166667!
        Me.fldYear2_01.Left = 0.9055278!
        Me.fldYear2_01.MultiLine = False
        Me.fldYear2_01.Name = "fldYear2_01"
        Me.fldYear2_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldYear2_01.Text = "8"
        Me.fldYear2_01.Top = 3.902778!
        Me.fldYear2_01.Width = 0.25!
        '
        'fldYear2_02
        '
        Me.fldYear2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYear2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldYear2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear2_02.CanGrow = False
        Me.fldYear2_02.Height = 0.4166667!
        Me.fldYear2_02.Left = 1.155528!
        Me.fldYear2_02.MultiLine = False
        Me.fldYear2_02.Name = "fldYear2_02"
        Me.fldYear2_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldYear2_02.Text = "8"
        Me.fldYear2_02.Top = 3.902778!
        Me.fldYear2_02.Width = 0.25!
        '
        'Label18
        '
        Me.Label18.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label18.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label18.Height = 0.4166667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.405528!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label18.Text = "年"
        Me.Label18.Top = 3.902778!
        Me.Label18.Width = 0.5!
        '
        'fldMonth2_01
        '
        Me.fldMonth2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonth2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth2_01.CanGrow = False
        Me.fldMonth2_01.Height = 0.4166667!
        Me.fldMonth2_01.Left = 1.905528!
        Me.fldMonth2_01.MultiLine = False
        Me.fldMonth2_01.Name = "fldMonth2_01"
        Me.fldMonth2_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldMonth2_01.Text = "8"
        Me.fldMonth2_01.Top = 3.902778!
        Me.fldMonth2_01.Width = 0.25!
        '
        'fldMonth2_02
        '
        Me.fldMonth2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonth2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldMonth2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth2_02.CanGrow = False
        Me.fldMonth2_02.Height = 0.4166667!
        Me.fldMonth2_02.Left = 2.155528!
        Me.fldMonth2_02.MultiLine = False
        Me.fldMonth2_02.Name = "fldMonth2_02"
        Me.fldMonth2_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldMonth2_02.Text = "8"
        Me.fldMonth2_02.Top = 3.902778!
        Me.fldMonth2_02.Width = 0.25!
        '
        'Label19
        '
        Me.Label19.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label19.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label19.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label19.Height = 0.4166667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.405528!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label19.Text = "月分"
        Me.Label19.Top = 3.902778!
        Me.Label19.Width = 0.5!
        '
        'Label4
        '
        Me.Label4.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Height = 0.4166667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.4055283!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.Label4.Text = "請求金額"
        Me.Label4.Top = 4.4375!
        Me.Label4.Width = 1.0!
        '
        'Label58
        '
        Me.Label58.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label58.Height = 0.1349413!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 1.405528!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label58.Text = Nothing
        Me.Label58.Top = 4.4375!
        Me.Label58.Width = 0.5!
        '
        'Label59
        '
        Me.Label59.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label59.Height = 0.1349413!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 1.905528!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label59.Text = Nothing
        Me.Label59.Top = 4.4375!
        Me.Label59.Width = 0.5!
        '
        'Label5
        '
        Me.Label5.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label5.Height = 0.1349413!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.405528!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label5.Text = "百万"
        Me.Label5.Top = 4.4375!
        Me.Label5.Width = 0.5!
        '
        'Label6
        '
        Me.Label6.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label6.Height = 0.1349413!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.905528!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label6.Text = Nothing
        Me.Label6.Top = 4.4375!
        Me.Label6.Width = 0.5!
        '
        'Label7
        '
        Me.Label7.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label7.Height = 0.1349413!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.405528!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label7.Text = Nothing
        Me.Label7.Top = 4.4375!
        Me.Label7.Width = 0.5!
        '
        'Label8
        '
        Me.Label8.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label8.Height = 0.1349413!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.905528!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label8.Text = "千"
        Me.Label8.Top = 4.4375!
        Me.Label8.Width = 0.5!
        '
        'Label9
        '
        Me.Label9.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label9.Height = 0.1349413!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.405529!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label9.Text = Nothing
        Me.Label9.Top = 4.4375!
        Me.Label9.Width = 0.5!
        '
        'Label10
        '
        Me.Label10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label10.Height = 0.1349413!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.905529!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label10.Text = Nothing
        Me.Label10.Top = 4.4375!
        Me.Label10.Width = 0.5!
        '
        'Label11
        '
        Me.Label11.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label11.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label11.Height = 0.1349413!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.405529!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label11.Text = "円"
        Me.Label11.Top = 4.4375!
        Me.Label11.Width = 0.5!
        '
        'fldSeikyuSumH1_01
        '
        Me.fldSeikyuSumH1_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_01.CanGrow = False
        Me.fldSeikyuSumH1_01.Height = 0.3125!
        Me.fldSeikyuSumH1_01.Left = 1.405528!
        Me.fldSeikyuSumH1_01.MultiLine = False
        Me.fldSeikyuSumH1_01.Name = "fldSeikyuSumH1_01"
        Me.fldSeikyuSumH1_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_01.Text = "9"
        Me.fldSeikyuSumH1_01.Top = 4.541667!
        Me.fldSeikyuSumH1_01.Width = 0.5!
        '
        'fldSeikyuSumH1_02
        '
        Me.fldSeikyuSumH1_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_02.CanGrow = False
        Me.fldSeikyuSumH1_02.Height = 0.3125!
        Me.fldSeikyuSumH1_02.Left = 1.905528!
        Me.fldSeikyuSumH1_02.MultiLine = False
        Me.fldSeikyuSumH1_02.Name = "fldSeikyuSumH1_02"
        Me.fldSeikyuSumH1_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_02.Text = "9"
        Me.fldSeikyuSumH1_02.Top = 4.541667!
        Me.fldSeikyuSumH1_02.Width = 0.5!
        '
        'fldSeikyuSumH1_03
        '
        Me.fldSeikyuSumH1_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_03.CanGrow = False
        Me.fldSeikyuSumH1_03.Height = 0.3125!
        Me.fldSeikyuSumH1_03.Left = 2.405528!
        Me.fldSeikyuSumH1_03.MultiLine = False
        Me.fldSeikyuSumH1_03.Name = "fldSeikyuSumH1_03"
        Me.fldSeikyuSumH1_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_03.Text = "9"
        Me.fldSeikyuSumH1_03.Top = 4.541667!
        Me.fldSeikyuSumH1_03.Width = 0.5!
        '
        'fldSeikyuSumH1_04
        '
        Me.fldSeikyuSumH1_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_04.CanGrow = False
        Me.fldSeikyuSumH1_04.Height = 0.3125!
        Me.fldSeikyuSumH1_04.Left = 2.905528!
        Me.fldSeikyuSumH1_04.MultiLine = False
        Me.fldSeikyuSumH1_04.Name = "fldSeikyuSumH1_04"
        Me.fldSeikyuSumH1_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: m" & _
            "iddle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_04.Text = "9"
        Me.fldSeikyuSumH1_04.Top = 4.541667!
        Me.fldSeikyuSumH1_04.Width = 0.5!

    End Sub
End Class
