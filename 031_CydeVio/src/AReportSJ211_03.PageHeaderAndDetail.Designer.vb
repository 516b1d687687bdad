Partial Public Class AReportSJ211_03
    Inherits DataDynamics.ActiveReports.ActiveReport
	
	'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
	'ActiveReports デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'fldMonth1
        '
        Me.fldMonth1.Height = 0.2395833!
        Me.fldMonth1.Left = 5.895374!
        Me.fldMonth1.MultiLine = false
        Me.fldMonth1.Name = "fldMonth1"
        Me.fldMonth1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: mi"& _ 
    "ddle; ddo-char-set: 1"
        Me.fldMonth1.Text = "８８"
        Me.fldMonth1.Top = 0.7917323!
        Me.fldMonth1.Width = 0.375!
        '
        'Label30
        '
        Me.Label30.Height = 0.2395833!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 6.832874!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "font-family: 'ＭＳ 明朝'; font-size: 11pt; text-align: center; vertical-align: mi"& _ 
    "ddle; ddo-char-set: 1"
        Me.Label30.Text = "日"
        Me.Label30.Top = 0.7917323!
        Me.Label30.Width = 0.1875!
        '
        'fldDay1
        '
        Me.fldDay1.CanGrow = false
        Me.fldDay1.Height = 0.2395833!
        Me.fldDay1.Left = 6.457874!
        Me.fldDay1.MultiLine = false
        Me.fldDay1.Name = "fldDay1"
        Me.fldDay1.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: right; vertical-align: mi"& _ 
    "ddle; ddo-char-set: 1"
        Me.fldDay1.Text = "８８"
        Me.fldDay1.Top = 0.7917323!
        Me.fldDay1.Width = 0.375!
        '
        'Label31
        '
        Me.Label31.Height = 0.2395833!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.3221949!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "font-family: 'ＭＳ 明朝'; font-size: 12pt; text-align: center; vertical-align: mi"& _ 
    "ddle; ddo-char-set: 1"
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
        Me.Label32.Style = "font-family: 'ＭＳ 明朝'; font-size: 12pt; text-align: center; vertical-align: bot"& _ 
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
        Me.Label33.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: left; vertical-align: middle; ddo-char-set:"& _ 
    " 1"
        Me.Label33.Text = "下記のとおり請求します。"
        Me.Label33.Top = 3.364583!
        Me.Label33.Width = 1.583333!
        '
        'fldSyucyouMei
        '
        Me.fldSyucyouMei.CanGrow = false
        Me.fldSyucyouMei.Height = 0.5196851!
        Me.fldSyucyouMei.Left = 0.4055118!
        Me.fldSyucyouMei.Name = "fldSyucyouMei"
        Me.fldSyucyouMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: bottom; ddo-char-s"& _ 
    "et: 1"
        Me.fldSyucyouMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９"
        Me.fldSyucyouMei.Top = 1.917323!
        Me.fldSyucyouMei.Width = 2.244094!
        '
        'Label50
        '
        Me.Label50.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label50.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label50.Height = 0.1770833!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 4.311795!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: t"& _ 
    "op"
        Me.Label50.Text = "〒"
        Me.Label50.Top = 1.46893!
        Me.Label50.Width = 0.2083333!
        '
        'fldJgyAddress
        '
        Me.fldJgyAddress.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgyAddress.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyAddress.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgyAddress.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyAddress.CanGrow = false
        Me.fldJgyAddress.Height = 0.7291667!
        Me.fldJgyAddress.Left = 4.311795!
        Me.fldJgyAddress.Name = "fldJgyAddress"
        Me.fldJgyAddress.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-se"& _ 
    "t: 1"
        Me.fldJgyAddress.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldJgyAddress.Top = 1.646014!
        Me.fldJgyAddress.Width = 2.72915!
        '
        'fldJgyTelephone
        '
        Me.fldJgyTelephone.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgyTelephone.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyTelephone.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgyTelephone.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyTelephone.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgyTelephone.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyTelephone.CanGrow = false
        Me.fldJgyTelephone.Height = 0.2291667!
        Me.fldJgyTelephone.Left = 4.311795!
        Me.fldJgyTelephone.Name = "fldJgyTelephone"
        Me.fldJgyTelephone.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-se"& _ 
    "t: 1"
        Me.fldJgyTelephone.Text = "12345-1234-12345"
        Me.fldJgyTelephone.Top = 2.37518!
        Me.fldJgyTelephone.Width = 2.72915!
        '
        'fldJgyMei
        '
        Me.fldJgyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMei.CanGrow = false
        Me.fldJgyMei.Height = 0.6979167!
        Me.fldJgyMei.Left = 4.311795!
        Me.fldJgyMei.Name = "fldJgyMei"
        Me.fldJgyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set"& _ 
    ": 1"
        Me.fldJgyMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４"
        Me.fldJgyMei.Top = 2.604347!
        Me.fldJgyMei.Width = 2.72915!
        '
        'Label66
        '
        Me.Label66.Height = 0.1979167!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.1242782!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle; ddo-char-se"& _ 
    "t: 1"
        Me.Label66.Text = "(様式第九)"
        Me.Label66.Top = 0!
        Me.Label66.Width = 0.7916667!
        '
        'Label25
        '
        Me.Label25.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label25.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label25.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label25.Height = 0.4479167!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.457628!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mi"& _ 
    "ddle"
        Me.Label25.Text = "職・氏名"
        Me.Label25.Top = 3.302264!
        Me.Label25.Width = 0.8541667!
        '
        'fldJgyKanrisyaMei
        '
        Me.fldJgyKanrisyaMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgyKanrisyaMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgyKanrisyaMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgyKanrisyaMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgyKanrisyaMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyKanrisyaMei.CanGrow = false
        Me.fldJgyKanrisyaMei.Height = 0.4479167!
        Me.fldJgyKanrisyaMei.Left = 4.311795!
        Me.fldJgyKanrisyaMei.Name = "fldJgyKanrisyaMei"
        Me.fldJgyKanrisyaMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-se"& _ 
    "t: 1"
        Me.fldJgyKanrisyaMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２"
        Me.fldJgyKanrisyaMei.Top = 3.302264!
        Me.fldJgyKanrisyaMei.Width = 2.72915!
        '
        'Label17
        '
        Me.Label17.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label17.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label17.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label17.Height = 0.4166667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.4055283!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: mi"& _ 
    "ddle"
        Me.Label17.Text = "平成"
        Me.Label17.Top = 3.902778!
        Me.Label17.Width = 0.5!
        '
        'fldYear2_01
        '
        Me.fldYear2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYear2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYear2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYear2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYear2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear2_01.CanGrow = false
        Me.fldYear2_01.Height = 0.4166667!
        Me.fldYear2_01.Left = 0.9055278!
        Me.fldYear2_01.MultiLine = false
        Me.fldYear2_01.Name = "fldYear2_01"
        Me.fldYear2_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: "& _ 
    "middle; ddo-char-set: 1"
        Me.fldYear2_01.Text = "8"
        Me.fldYear2_01.Top = 3.902778!
        Me.fldYear2_01.Width = 0.25!
        '
        'fldYear2_02
        '
        Me.fldYear2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYear2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYear2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldYear2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldYear2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldYear2_02.CanGrow = false
        Me.fldYear2_02.Height = 0.4166667!
        Me.fldYear2_02.Left = 1.155528!
        Me.fldYear2_02.MultiLine = false
        Me.fldYear2_02.Name = "fldYear2_02"
        Me.fldYear2_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: "& _ 
    "middle; ddo-char-set: 1"
        Me.fldYear2_02.Text = "8"
        Me.fldYear2_02.Top = 3.902778!
        Me.fldYear2_02.Width = 0.25!
        '
        'Label18
        '
        Me.Label18.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label18.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label18.Height = 0.4166667!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.405528!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: mi"& _ 
    "ddle"
        Me.Label18.Text = "年"
        Me.Label18.Top = 3.902778!
        Me.Label18.Width = 0.5!
        '
        'fldMonth2_01
        '
        Me.fldMonth2_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonth2_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth2_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonth2_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonth2_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonth2_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth2_01.CanGrow = false
        Me.fldMonth2_01.Height = 0.4166667!
        Me.fldMonth2_01.Left = 1.905528!
        Me.fldMonth2_01.MultiLine = false
        Me.fldMonth2_01.Name = "fldMonth2_01"
        Me.fldMonth2_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: "& _ 
    "middle; ddo-char-set: 1"
        Me.fldMonth2_01.Text = "8"
        Me.fldMonth2_01.Top = 3.902778!
        Me.fldMonth2_01.Width = 0.25!
        '
        'fldMonth2_02
        '
        Me.fldMonth2_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonth2_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth2_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonth2_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldMonth2_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldMonth2_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldMonth2_02.CanGrow = false
        Me.fldMonth2_02.Height = 0.4166667!
        Me.fldMonth2_02.Left = 2.155528!
        Me.fldMonth2_02.MultiLine = false
        Me.fldMonth2_02.Name = "fldMonth2_02"
        Me.fldMonth2_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: "& _ 
    "middle; ddo-char-set: 1"
        Me.fldMonth2_02.Text = "8"
        Me.fldMonth2_02.Top = 3.902778!
        Me.fldMonth2_02.Width = 0.25!
        '
        'Label19
        '
        Me.Label19.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label19.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label19.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label19.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label19.Height = 0.4166667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 2.405528!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: mi"& _ 
    "ddle"
        Me.Label19.Text = "月分"
        Me.Label19.Top = 3.902778!
        Me.Label19.Width = 0.5!
        '
        'Label4
        '
        Me.Label4.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Height = 0.4166667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.4055283!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: mi"& _ 
    "ddle"
        Me.Label4.Text = "請求金額"
        Me.Label4.Top = 4.4375!
        Me.Label4.Width = 1!
        '
        'Label58
        '
        Me.Label58.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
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
        Me.Label59.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label59.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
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
        Me.Label5.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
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
        Me.Label6.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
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
        Me.Label7.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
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
        Me.Label8.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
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
        Me.Label9.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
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
        Me.Label10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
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
        Me.Label11.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label11.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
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
        Me.fldSeikyuSumH1_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_01.CanGrow = false
        Me.fldSeikyuSumH1_01.Height = 0.3125!
        Me.fldSeikyuSumH1_01.Left = 1.405528!
        Me.fldSeikyuSumH1_01.MultiLine = false
        Me.fldSeikyuSumH1_01.Name = "fldSeikyuSumH1_01"
        Me.fldSeikyuSumH1_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: "& _ 
    "middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_01.Text = "9"
        Me.fldSeikyuSumH1_01.Top = 4.541667!
        Me.fldSeikyuSumH1_01.Width = 0.5!
        '
        'fldSeikyuSumH1_02
        '
        Me.fldSeikyuSumH1_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_02.CanGrow = false
        Me.fldSeikyuSumH1_02.Height = 0.3125!
        Me.fldSeikyuSumH1_02.Left = 1.905528!
        Me.fldSeikyuSumH1_02.MultiLine = false
        Me.fldSeikyuSumH1_02.Name = "fldSeikyuSumH1_02"
        Me.fldSeikyuSumH1_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: "& _ 
    "middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_02.Text = "9"
        Me.fldSeikyuSumH1_02.Top = 4.541667!
        Me.fldSeikyuSumH1_02.Width = 0.5!
        '
        'fldSeikyuSumH1_03
        '
        Me.fldSeikyuSumH1_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_03.CanGrow = false
        Me.fldSeikyuSumH1_03.Height = 0.3125!
        Me.fldSeikyuSumH1_03.Left = 2.405528!
        Me.fldSeikyuSumH1_03.MultiLine = false
        Me.fldSeikyuSumH1_03.Name = "fldSeikyuSumH1_03"
        Me.fldSeikyuSumH1_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: "& _ 
    "middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_03.Text = "9"
        Me.fldSeikyuSumH1_03.Top = 4.541667!
        Me.fldSeikyuSumH1_03.Width = 0.5!
        '
        'fldSeikyuSumH1_04
        '
        Me.fldSeikyuSumH1_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_04.CanGrow = false
        Me.fldSeikyuSumH1_04.Height = 0.3125!
        Me.fldSeikyuSumH1_04.Left = 2.905528!
        Me.fldSeikyuSumH1_04.MultiLine = false
        Me.fldSeikyuSumH1_04.Name = "fldSeikyuSumH1_04"
        Me.fldSeikyuSumH1_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: "& _ 
    "middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_04.Text = "9"
        Me.fldSeikyuSumH1_04.Top = 4.541667!
        Me.fldSeikyuSumH1_04.Width = 0.5!
        '
        'fldSeikyuSumH1_05
        '
        Me.fldSeikyuSumH1_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_05.CanGrow = false
        Me.fldSeikyuSumH1_05.Height = 0.3125!
        Me.fldSeikyuSumH1_05.Left = 3.405528!
        Me.fldSeikyuSumH1_05.MultiLine = false
        Me.fldSeikyuSumH1_05.Name = "fldSeikyuSumH1_05"
        Me.fldSeikyuSumH1_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: "& _ 
    "middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_05.Text = "9"
        Me.fldSeikyuSumH1_05.Top = 4.541667!
        Me.fldSeikyuSumH1_05.Width = 0.5!
        '
        'fldSeikyuSumH1_06
        '
        Me.fldSeikyuSumH1_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_06.CanGrow = false
        Me.fldSeikyuSumH1_06.Height = 0.3125!
        Me.fldSeikyuSumH1_06.Left = 3.905528!
        Me.fldSeikyuSumH1_06.MultiLine = false
        Me.fldSeikyuSumH1_06.Name = "fldSeikyuSumH1_06"
        Me.fldSeikyuSumH1_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: "& _ 
    "middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_06.Text = "9"
        Me.fldSeikyuSumH1_06.Top = 4.541667!
        Me.fldSeikyuSumH1_06.Width = 0.5!
        '
        'fldSeikyuSumH1_07
        '
        Me.fldSeikyuSumH1_07.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_07.CanGrow = false
        Me.fldSeikyuSumH1_07.Height = 0.3125!
        Me.fldSeikyuSumH1_07.Left = 4.405529!
        Me.fldSeikyuSumH1_07.MultiLine = false
        Me.fldSeikyuSumH1_07.Name = "fldSeikyuSumH1_07"
        Me.fldSeikyuSumH1_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: "& _ 
    "middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_07.Text = "9"
        Me.fldSeikyuSumH1_07.Top = 4.541667!
        Me.fldSeikyuSumH1_07.Width = 0.5!
        '
        'fldSeikyuSumH1_08
        '
        Me.fldSeikyuSumH1_08.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_08.CanGrow = false
        Me.fldSeikyuSumH1_08.Height = 0.3125!
        Me.fldSeikyuSumH1_08.Left = 4.905529!
        Me.fldSeikyuSumH1_08.MultiLine = false
        Me.fldSeikyuSumH1_08.Name = "fldSeikyuSumH1_08"
        Me.fldSeikyuSumH1_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: "& _ 
    "middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_08.Text = "9"
        Me.fldSeikyuSumH1_08.Top = 4.541667!
        Me.fldSeikyuSumH1_08.Width = 0.5!
        '
        'fldSeikyuSumH1_09
        '
        Me.fldSeikyuSumH1_09.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_09.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldSeikyuSumH1_09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_09.CanGrow = false
        Me.fldSeikyuSumH1_09.Height = 0.3125!
        Me.fldSeikyuSumH1_09.Left = 5.405529!
        Me.fldSeikyuSumH1_09.MultiLine = false
        Me.fldSeikyuSumH1_09.Name = "fldSeikyuSumH1_09"
        Me.fldSeikyuSumH1_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: "& _ 
    "middle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_09.Text = "9"
        Me.fldSeikyuSumH1_09.Top = 4.541667!
        Me.fldSeikyuSumH1_09.Width = 0.5!
        '
        'CrossSectionBox1
        '
        Me.CrossSectionBox1.Bottom = 0.14!
        Me.CrossSectionBox1.Left = 0.04!
        Me.CrossSectionBox1.LineWeight = 1!
        Me.CrossSectionBox1.Name = "CrossSectionBox1"
        Me.CrossSectionBox1.Right = 7.39!
        Me.CrossSectionBox1.Top = 0.2!
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label73, Me.Label1, Me.Label51, Me.Label52, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label60, Me.fldSvcMeiKg_01, Me.fldCntKg_01, Me.fldTanisuKg_01, Me.fldHiyouKg_01, Me.fldKigKyfRec_01, Me.fldKigTbtRec_01, Me.fldKigRyoFtn_01, Me.fldKigJctJse_01, Me.fldSvcMeiKg_02, Me.fldCntKg_02, Me.fldTanisuKg_02, Me.fldHiyouKg_02, Me.fldKigKyfRec_02, Me.fldKigTbtRec_02, Me.fldKigRyoFtn_02, Me.fldKigJctJse_02, Me.fldSvcMeiKg_03, Me.fldCntKg_03, Me.fldTanisuKg_03, Me.fldHiyouKg_03, Me.fldKigKyfRec_03, Me.fldKigTbtRec_03, Me.fldKigRyoFtn_03, Me.fldKigJctJse_03, Me.fldSvcMeiKg_04, Me.fldCntKg_04, Me.fldTanisuKg_04, Me.fldHiyouKg_04, Me.fldKigKyfRec_04, Me.fldKigTbtRec_04, Me.fldKigRyoFtn_04, Me.fldKigJctJse_04, Me.fldSvcMeiKg_05, Me.fldCntKg_05, Me.fldTanisuKg_05, Me.fldHiyouKg_05, Me.fldKigKyfRec_05, Me.fldKigTbtRec_05, Me.fldKigRyoFtn_05, Me.fldKigJctJse_05, Me.fldSvcMeiKg_06, Me.fldCntKg_06, Me.fldTanisuKg_06, Me.fldHiyouKg_06, Me.fldKigKyfRec_06, Me.fldKigTbtRec_06, Me.fldKigRyoFtn_06, Me.fldKigJctJse_06, Me.fldSvcMeiKn_01, Me.fldCntKn_01, Me.fldTanisuKn_01, Me.fldHiyouKn_01, Me.fldKrnKyfRec_01, Me.fldKrnTbtRec_01, Me.fldKrnRyoFtn_01, Me.fldKrnJctJse_01, Me.fldSvcMeiKn_02, Me.fldCntKn_02, Me.fldTanisuKn_02, Me.fldHiyouKn_02, Me.fldKrnKyfRec_02, Me.fldKrnTbtRec_02, Me.fldKrnRyoFtn_02, Me.fldKrnJctJse_02, Me.fldSvcMeiKn_03, Me.fldCntKn_03, Me.fldTanisuKn_03, Me.fldHiyouKn_03, Me.fldKrnKyfRec_03, Me.fldKrnTbtRec_03, Me.fldKrnRyoFtn_03, Me.fldKrnJctJse_03, Me.Label67, Me.Label72, Me.fldCntSumS, Me.fldTanisuSumS, Me.fldHiyouSumS, Me.fldKyfRecSumS, Me.fldTbtRecSumS, Me.fldRyoFtnSumS, Me.fldJctJseSumS, Me.Line4, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Line14, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.Line23, Me.Line24, Me.Line25, Me.Line26, Me.Line27, Me.Line28, Me.Line29, Me.Label61, Me.fldSvcMeiSf_01, Me.fldCntSf_01, Me.fldSgfKyfRec_01, Me.Label77, Me.Label81, Me.Label85, Me.Label89, Me.fldSvcMeiSf_02, Me.fldCntSf_02, Me.fldSgfKyfRec_02, Me.Label74, Me.Label78, Me.Label82, Me.Label86, Me.Label90, Me.fldSvcMeiSf_03, Me.fldCntSf_03, Me.fldSgfKyfRec_03, Me.Label75, Me.Label79, Me.Label83, Me.Label87, Me.Label91, Me.fldSvcMeiSf_04, Me.fldCntSf_04, Me.fldSgfKyfRec_04, Me.Label76, Me.Label80, Me.Label84, Me.Label88, Me.Label92, Me.Label63, Me.Label70, Me.fldCntTkf, Me.Label64, Me.fldKyfRecTkf, Me.Label68, Me.Label71, Me.Label69, Me.Label65, Me.fldCntSumG, Me.fldTanisuSumG, Me.fldHiyouSumG, Me.fldKyfRecSumG, Me.fldTkbTshSumG, Me.fldRyoFtnSumG, Me.fldJctJseSumG})
        Me.Detail.Height = 4.859663!
        Me.Detail.Name = "Detail"
        '
        'Label73
        '
        Me.Label73.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label73.Height = 0.2811025!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 2.842979!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mi"& _ 
    "ddle"
        Me.Label73.Text = Nothing
        Me.Label73.Top = 3.088977!
        Me.Label73.Width = 0.7395833!
        '
        'Label1
        '
        Me.Label1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Height = 0.3229167!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.4055118!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: mi"& _ 
    "ddle"
        Me.Label1.Text = "区　　　分"
        Me.Label1.Top = 0.05787402!
        Me.Label1.Width = 1.697917!
        '
        'Label51
        '
        Me.Label51.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label51.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label51.Height = 0.3229167!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 2.103429!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: mid"& _ 
    "dle"
        Me.Label51.Text = "件数"
        Me.Label51.Top = 0.05787402!
        Me.Label51.Width = 0.7395833!
        '
        'Label52
        '
        Me.Label52.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label52.Height = 0.3229167!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 2.843012!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: mid"& _ 
    "dle"
End Sub
End Class
