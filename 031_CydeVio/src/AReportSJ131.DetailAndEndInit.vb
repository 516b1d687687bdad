Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ131
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReport Designer generated code"
    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更できます。
    '    コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.fldCnt09_01.Text = Nothing
        Me.fldCnt09_01.Top = 2.394784!
        Me.fldCnt09_01.Width = 0.1873854!
        Me.fldCnt09_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt09_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt09_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt09_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt09_02.CanGrow = false
        Me.fldCnt09_02.Height = 0.1875!
        Me.fldCnt09_02.Left = 3.748753!
        Me.fldCnt09_02.MultiLine = false
        Me.fldCnt09_02.Name = "fldCnt09_02"
        Me.fldCnt09_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldCnt09_02.Text = Nothing
        Me.fldCnt09_02.Top = 2.394784!
        Me.fldCnt09_02.Width = 0.1770833!
        Me.fldSvcTns09_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns09_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_01.CanGrow = false
        Me.fldSvcTns09_01.Height = 0.1875!
        Me.fldSvcTns09_01.Left = 3.925836!
        Me.fldSvcTns09_01.MultiLine = false
        Me.fldSvcTns09_01.Name = "fldSvcTns09_01"
        Me.fldSvcTns09_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcTns09_01.Text = Nothing
        Me.fldSvcTns09_01.Top = 2.394784!
        Me.fldSvcTns09_01.Width = 0.1875499!
        Me.fldSvcTns09_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_02.CanGrow = false
        Me.fldSvcTns09_02.Height = 0.1875!
        Me.fldSvcTns09_02.Left = 4.10292!
        Me.fldSvcTns09_02.MultiLine = false
        Me.fldSvcTns09_02.Name = "fldSvcTns09_02"
        Me.fldSvcTns09_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcTns09_02.Text = Nothing
        Me.fldSvcTns09_02.Top = 2.394784!
        Me.fldSvcTns09_02.Width = 0.1770833!
        Me.fldSvcTns09_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_03.CanGrow = false
        Me.fldSvcTns09_03.Height = 0.1875!
        Me.fldSvcTns09_03.Left = 4.280003!
        Me.fldSvcTns09_03.MultiLine = false
        Me.fldSvcTns09_03.Name = "fldSvcTns09_03"
        Me.fldSvcTns09_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcTns09_03.Text = Nothing
        Me.fldSvcTns09_03.Top = 2.394784!
        Me.fldSvcTns09_03.Width = 0.1770833!
        Me.fldSvcTns09_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_04.CanGrow = false
        Me.fldSvcTns09_04.Height = 0.1875!
        Me.fldSvcTns09_04.Left = 4.457086!
        Me.fldSvcTns09_04.MultiLine = false
        Me.fldSvcTns09_04.Name = "fldSvcTns09_04"
        Me.fldSvcTns09_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcTns09_04.Text = Nothing
        Me.fldSvcTns09_04.Top = 2.394784!
        Me.fldSvcTns09_04.Width = 0.1770833!
        Me.fldSvcTns09_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns09_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns09_05.CanGrow = false
        Me.fldSvcTns09_05.Height = 0.1875!
        Me.fldSvcTns09_05.Left = 4.63417!
        Me.fldSvcTns09_05.MultiLine = false
        Me.fldSvcTns09_05.Name = "fldSvcTns09_05"
        Me.fldSvcTns09_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcTns09_05.Text = Nothing
        Me.fldSvcTns09_05.Top = 2.394784!
        Me.fldSvcTns09_05.Width = 0.1770833!
        Me.fldTekiyou09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou09.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou09.CanGrow = false
        Me.fldTekiyou09.Height = 0.1875!
        Me.fldTekiyou09.Left = 4.811253!
        Me.fldTekiyou09.MultiLine = false
        Me.fldTekiyou09.Name = "fldTekiyou09"
        Me.fldTekiyou09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou09.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou09.Top = 2.394784!
        Me.fldTekiyou09.Width = 1.947917!
        Me.fldSvcNxMei10.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei10.CanGrow = false
        Me.fldSvcNxMei10.Height = 0.1875!
        Me.fldSvcNxMei10.Left = 0.3945866!
        Me.fldSvcNxMei10.Name = "fldSvcNxMei10"
        Me.fldSvcNxMei10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei10.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei10.Top = 2.582284!
        Me.fldSvcNxMei10.Width = 1.40625!
        Me.fldSvcCD10_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD10_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD10_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_01.CanGrow = false
        Me.fldSvcCD10_01.Height = 0.1875!
        Me.fldSvcCD10_01.Left = 1.800836!
        Me.fldSvcCD10_01.MultiLine = false
        Me.fldSvcCD10_01.Name = "fldSvcCD10_01"
        Me.fldSvcCD10_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcCD10_01.Text = Nothing
        Me.fldSvcCD10_01.Top = 2.582284!
        Me.fldSvcCD10_01.Width = 0.1770833!
        Me.fldSvcCD10_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD10_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_02.CanGrow = false
        Me.fldSvcCD10_02.Height = 0.1875!
        Me.fldSvcCD10_02.Left = 1.97792!
        Me.fldSvcCD10_02.MultiLine = false
        Me.fldSvcCD10_02.Name = "fldSvcCD10_02"
        Me.fldSvcCD10_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcCD10_02.Text = Nothing
        Me.fldSvcCD10_02.Top = 2.582284!
        Me.fldSvcCD10_02.Width = 0.1770833!
        Me.fldSvcCD10_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD10_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_03.CanGrow = false
        Me.fldSvcCD10_03.Height = 0.1875!
        Me.fldSvcCD10_03.Left = 2.155003!
        Me.fldSvcCD10_03.MultiLine = false
        Me.fldSvcCD10_03.Name = "fldSvcCD10_03"
        Me.fldSvcCD10_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcCD10_03.Text = Nothing
        Me.fldSvcCD10_03.Top = 2.582284!
        Me.fldSvcCD10_03.Width = 0.1770833!
        Me.fldSvcCD10_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD10_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_04.CanGrow = false
        Me.fldSvcCD10_04.Height = 0.1875!
        Me.fldSvcCD10_04.Left = 2.332086!
        Me.fldSvcCD10_04.MultiLine = false
        Me.fldSvcCD10_04.Name = "fldSvcCD10_04"
        Me.fldSvcCD10_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcCD10_04.Text = Nothing
        Me.fldSvcCD10_04.Top = 2.582284!
        Me.fldSvcCD10_04.Width = 0.1770833!
        Me.fldSvcCD10_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD10_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_05.CanGrow = false
        Me.fldSvcCD10_05.Height = 0.1875!
        Me.fldSvcCD10_05.Left = 2.50917!
        Me.fldSvcCD10_05.MultiLine = false
        Me.fldSvcCD10_05.Name = "fldSvcCD10_05"
        Me.fldSvcCD10_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcCD10_05.Text = Nothing
        Me.fldSvcCD10_05.Top = 2.582284!
        Me.fldSvcCD10_05.Width = 0.1770833!
        Me.fldSvcCD10_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD10_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD10_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD10_06.CanGrow = false
        Me.fldSvcCD10_06.Height = 0.1875!
        Me.fldSvcCD10_06.Left = 2.686253!
        Me.fldSvcCD10_06.MultiLine = false
        Me.fldSvcCD10_06.Name = "fldSvcCD10_06"
        Me.fldSvcCD10_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcCD10_06.Text = Nothing
        Me.fldSvcCD10_06.Top = 2.582284!
        Me.fldSvcCD10_06.Width = 0.1770833!
        Me.fldTns10_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns10_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns10_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_01.CanGrow = false
        Me.fldTns10_01.Height = 0.1875!
        Me.fldTns10_01.Left = 2.863336!
        Me.fldTns10_01.MultiLine = false
        Me.fldTns10_01.Name = "fldTns10_01"
        Me.fldTns10_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldTns10_01.Text = Nothing
        Me.fldTns10_01.Top = 2.582284!
        Me.fldTns10_01.Width = 0.1874516!
        Me.fldTns10_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns10_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_02.CanGrow = false
        Me.fldTns10_02.Height = 0.1875!
        Me.fldTns10_02.Left = 3.04042!
        Me.fldTns10_02.MultiLine = false
        Me.fldTns10_02.Name = "fldTns10_02"
        Me.fldTns10_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldTns10_02.Text = Nothing
        Me.fldTns10_02.Top = 2.582284!
        Me.fldTns10_02.Width = 0.1770833!
        Me.fldTns10_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns10_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_03.CanGrow = false
        Me.fldTns10_03.Height = 0.1875!
        Me.fldTns10_03.Left = 3.217503!
        Me.fldTns10_03.MultiLine = false
        Me.fldTns10_03.Name = "fldTns10_03"
        Me.fldTns10_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldTns10_03.Text = Nothing
        Me.fldTns10_03.Top = 2.582284!
        Me.fldTns10_03.Width = 0.1770833!
        Me.fldTns10_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns10_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns10_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns10_04.CanGrow = false
        Me.fldTns10_04.Height = 0.1875!
        Me.fldTns10_04.Left = 3.394586!
        Me.fldTns10_04.MultiLine = false
        Me.fldTns10_04.Name = "fldTns10_04"
        Me.fldTns10_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldTns10_04.Text = Nothing
        Me.fldTns10_04.Top = 2.582284!
        Me.fldTns10_04.Width = 0.1770833!
        Me.fldCnt10_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt10_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt10_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt10_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt10_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt10_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt10_01.CanGrow = false
        Me.fldCnt10_01.Height = 0.1875!
        Me.fldCnt10_01.Left = 3.57167!
        Me.fldCnt10_01.MultiLine = false
        Me.fldCnt10_01.Name = "fldCnt10_01"
        Me.fldCnt10_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldCnt10_01.Text = Nothing
        Me.fldCnt10_01.Top = 2.582284!
        Me.fldCnt10_01.Width = 0.1873854!
        Me.fldCnt10_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt10_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt10_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt10_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt10_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt10_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt10_02.CanGrow = false
        Me.fldCnt10_02.Height = 0.1875!
        Me.fldCnt10_02.Left = 3.748753!
        Me.fldCnt10_02.MultiLine = false
        Me.fldCnt10_02.Name = "fldCnt10_02"
        Me.fldCnt10_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldCnt10_02.Text = Nothing
        Me.fldCnt10_02.Top = 2.582284!
        Me.fldCnt10_02.Width = 0.1770833!
        Me.fldSvcTns10_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns10_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns10_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_01.CanGrow = false
        Me.fldSvcTns10_01.Height = 0.1875!
        Me.fldSvcTns10_01.Left = 3.925836!
        Me.fldSvcTns10_01.MultiLine = false
        Me.fldSvcTns10_01.Name = "fldSvcTns10_01"
        Me.fldSvcTns10_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcTns10_01.Text = Nothing
        Me.fldSvcTns10_01.Top = 2.582284!
        Me.fldSvcTns10_01.Width = 0.1875499!
        Me.fldSvcTns10_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns10_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_02.CanGrow = false
        Me.fldSvcTns10_02.Height = 0.1875!
        Me.fldSvcTns10_02.Left = 4.10292!
        Me.fldSvcTns10_02.MultiLine = false
        Me.fldSvcTns10_02.Name = "fldSvcTns10_02"
        Me.fldSvcTns10_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcTns10_02.Text = Nothing
        Me.fldSvcTns10_02.Top = 2.582284!
        Me.fldSvcTns10_02.Width = 0.1770833!
        Me.fldSvcTns10_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns10_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_03.CanGrow = false
        Me.fldSvcTns10_03.Height = 0.1875!
        Me.fldSvcTns10_03.Left = 4.280003!
        Me.fldSvcTns10_03.MultiLine = false
        Me.fldSvcTns10_03.Name = "fldSvcTns10_03"
        Me.fldSvcTns10_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcTns10_03.Text = Nothing
        Me.fldSvcTns10_03.Top = 2.582284!
        Me.fldSvcTns10_03.Width = 0.1770833!
        Me.fldSvcTns10_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns10_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_04.CanGrow = false
        Me.fldSvcTns10_04.Height = 0.1875!
        Me.fldSvcTns10_04.Left = 4.457086!
        Me.fldSvcTns10_04.MultiLine = false
        Me.fldSvcTns10_04.Name = "fldSvcTns10_04"
        Me.fldSvcTns10_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcTns10_04.Text = Nothing
        Me.fldSvcTns10_04.Top = 2.582284!
        Me.fldSvcTns10_04.Width = 0.1770833!
        Me.fldSvcTns10_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns10_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns10_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns10_05.CanGrow = false
        Me.fldSvcTns10_05.Height = 0.1875!
        Me.fldSvcTns10_05.Left = 4.63417!
        Me.fldSvcTns10_05.MultiLine = false
        Me.fldSvcTns10_05.Name = "fldSvcTns10_05"
        Me.fldSvcTns10_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"& _ 
            ""
        Me.fldSvcTns10_05.Text = Nothing
        Me.fldSvcTns10_05.Top = 2.582284!
        Me.fldSvcTns10_05.Width = 0.1770833!
        Me.fldTekiyou10.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou10.CanGrow = false
        Me.fldTekiyou10.Height = 0.1875!
        Me.fldTekiyou10.Left = 4.811253!
        Me.fldTekiyou10.MultiLine = false
        Me.fldTekiyou10.Name = "fldTekiyou10"
        Me.fldTekiyou10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou10.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou10.Top = 2.582284!
        Me.fldTekiyou10.Width = 1.947917!
        Me.PageFooter.Height = 0.07340879!
        Me.PageFooter.Name = "PageFooter"
        Me.MasterReport = false
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0.6496063!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0.4133858!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.011811!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; fo"& _ 
                    "nt-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldScyCD_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldScyCD_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldScyCD_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldScyCD_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldScyCD_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldScyCD_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctNo_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctNo_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctNo_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctNo_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctNo_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctNo_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYear_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYear_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonth_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonth_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJidouMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMeiS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldChiikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnJgn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnJgn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnJgn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnJgn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnJgn_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSyougaiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKekka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKekkaGaku_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKekkaGaku_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKekkaGaku_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKekkaGaku_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKekkaGaku_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMeiK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrMei01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrMei02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTnsSum_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTnsSum_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTnsSum_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTnsSum_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTnsSum_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTnsSum_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanTnk02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRtu01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRtu01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRtu01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRtu02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRtu02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRtu02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHyoTtl02_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfSky02_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRyoFtn02_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgnCyo02_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCyoRyoFtn02_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgkRyoFtn01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgkRyoFtn01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgkRyoFtn01_03, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

#End Region

End Class
