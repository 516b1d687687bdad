Imports System.ComponentModel
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ111_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'fldJgyTelephone
        '
        Me.fldJgyTelephone.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyTelephone.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyTelephone.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyTelephone.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyTelephone.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyTelephone.CanGrow = False
        Me.fldJgyTelephone.Height = 0.2291667!
        Me.fldJgyTelephone.Left = 4.311795!
        Me.fldJgyTelephone.Name = "fldJgyTelephone"
        Me.fldJgyTelephone.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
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
        Me.fldJgyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●" & _
            "１２３４５６７８９●１２３４５６７８９●１２３４"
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
        Me.Label25.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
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
        Me.fldJgyKanrisyaMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; vertical-align: middle; ddo-char-set: 1"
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
        Me.Label17.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e"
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
        Me.fldYear2_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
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
        Me.fldYear2_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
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
        Me.Label18.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e"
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
        Me.fldMonth2_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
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
        Me.fldMonth2_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 18pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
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
        Me.Label19.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e"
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
        Me.Label4.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 12pt; text-align: center; vertical-align: middl" & _
            "e"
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
        Me.fldSeikyuSumH1_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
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
        Me.fldSeikyuSumH1_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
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
        Me.fldSeikyuSumH1_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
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
        Me.fldSeikyuSumH1_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_04.Text = "9"
        Me.fldSeikyuSumH1_04.Top = 4.541667!
        Me.fldSeikyuSumH1_04.Width = 0.5!
        '
        'fldSeikyuSumH1_05
        '
        Me.fldSeikyuSumH1_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_05.CanGrow = False
        Me.fldSeikyuSumH1_05.Height = 0.3125!
        Me.fldSeikyuSumH1_05.Left = 3.405528!
        Me.fldSeikyuSumH1_05.MultiLine = False
        Me.fldSeikyuSumH1_05.Name = "fldSeikyuSumH1_05"
        Me.fldSeikyuSumH1_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_05.Text = "9"
        Me.fldSeikyuSumH1_05.Top = 4.541667!
        Me.fldSeikyuSumH1_05.Width = 0.5!
        '
        'fldSeikyuSumH1_06
        '
        Me.fldSeikyuSumH1_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_06.CanGrow = False
        Me.fldSeikyuSumH1_06.Height = 0.3125!
        Me.fldSeikyuSumH1_06.Left = 3.905528!
        Me.fldSeikyuSumH1_06.MultiLine = False
        Me.fldSeikyuSumH1_06.Name = "fldSeikyuSumH1_06"
        Me.fldSeikyuSumH1_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_06.Text = "9"
        Me.fldSeikyuSumH1_06.Top = 4.541667!
        Me.fldSeikyuSumH1_06.Width = 0.5!
        '
        'fldSeikyuSumH1_07
        '
        Me.fldSeikyuSumH1_07.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_07.CanGrow = False
        Me.fldSeikyuSumH1_07.Height = 0.3125!
        Me.fldSeikyuSumH1_07.Left = 4.405529!
        Me.fldSeikyuSumH1_07.MultiLine = False
        Me.fldSeikyuSumH1_07.Name = "fldSeikyuSumH1_07"
        Me.fldSeikyuSumH1_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_07.Text = "9"
        Me.fldSeikyuSumH1_07.Top = 4.541667!
        Me.fldSeikyuSumH1_07.Width = 0.5!
        '
        'fldSeikyuSumH1_08
        '
        Me.fldSeikyuSumH1_08.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_08.CanGrow = False
        Me.fldSeikyuSumH1_08.Height = 0.3125!
        Me.fldSeikyuSumH1_08.Left = 4.905529!
        Me.fldSeikyuSumH1_08.MultiLine = False
        Me.fldSeikyuSumH1_08.Name = "fldSeikyuSumH1_08"
        Me.fldSeikyuSumH1_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_08.Text = "9"
        Me.fldSeikyuSumH1_08.Top = 4.541667!
        Me.fldSeikyuSumH1_08.Width = 0.5!
        '
        'fldSeikyuSumH1_09
        '
        Me.fldSeikyuSumH1_09.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSeikyuSumH1_09.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSeikyuSumH1_09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSeikyuSumH1_09.CanGrow = False
        Me.fldSeikyuSumH1_09.Height = 0.3125!
        Me.fldSeikyuSumH1_09.Left = 5.405529!
        Me.fldSeikyuSumH1_09.MultiLine = False
        Me.fldSeikyuSumH1_09.Name = "fldSeikyuSumH1_09"
        Me.fldSeikyuSumH1_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 22pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 1"
        Me.fldSeikyuSumH1_09.Text = "9"
        Me.fldSeikyuSumH1_09.Top = 4.541667!
        Me.fldSeikyuSumH1_09.Width = 0.5!
        '
        'CrossSectionBox1
        '
        Me.CrossSectionBox1.Bottom = 0.12!
        Me.CrossSectionBox1.Left = 0.04!
        Me.CrossSectionBox1.LineWeight = 1.0!
        Me.CrossSectionBox1.Name = "CrossSectionBox1"
        Me.CrossSectionBox1.Right = 7.39!
        Me.CrossSectionBox1.Top = 0.2!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.1666667!
        Me.PageFooter.Name = "PageFooter"
        '
        'AReportSJ111_04
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.4166666!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.7086614!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.4375!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoratio" & _
                    "n: none; font-weight: normal; font-size: 10pt; color: Black; font-family: MS UI " & _
                    "Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKg_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKg_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKg_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKg_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigKyfRec_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigRyoFtn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigJctJse_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKg_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKg_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKg_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKg_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigKyfRec_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigRyoFtn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigJctJse_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKg_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKg_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKg_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKg_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigKyfRec_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigRyoFtn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigJctJse_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKg_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKg_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKg_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKg_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigKyfRec_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigRyoFtn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigJctJse_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKg_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKg_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKg_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKg_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigKyfRec_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigRyoFtn_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigJctJse_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKg_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKg_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKg_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKg_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigKyfRec_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigRyoFtn_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigJctJse_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKg_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKg_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKg_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKg_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigKyfRec_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigRyoFtn_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKigJctJse_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnKyfRec_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnRyoFtn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnJctJse_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnKyfRec_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnRyoFtn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnJctJse_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnKyfRec_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnRyoFtn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnJctJse_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiKn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntKn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuKn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouKn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnKyfRec_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnRyoFtn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKrnJctJse_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiTs_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcMeiTs_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntTs_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuTs_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouTs_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTskKyfRec_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntTs_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuTs_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouTs_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTskKyfRec_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTskJctJse_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTskJctJse_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRecSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctJseSumS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRecTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRiyouFtnTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSyafukuTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctJseTkf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCntSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTanisuSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldHiyouSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfRecSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctJseSumG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyPostCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYear1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSyucyouMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyTelephone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyKanrisyaMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYear2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYear2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonth2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonth2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSeikyuSumH1_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
