Option Strict Off
Option Explicit On

Imports System
Imports System.Drawing
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ211_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'Visual Basic .NET を使用して変更できます。
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Label87
        '
        Me.Label87.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label87.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Height = 0.2708333!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 5.801248!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label87.Text = Nothing
        Me.Label87.Top = 3.641125!
        Me.Label87.Width = 0.7395833!
        '
        'Label91
        '
        Me.Label91.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label91.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Height = 0.2708333!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 6.540831!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label91.Text = Nothing
        Me.Label91.Top = 3.641125!
        Me.Label91.Width = 0.6458333!
        '
        'fldSvcMeiSf_04
        '
        Me.fldSvcMeiSf_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSf_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSf_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_04.CanGrow = False
        Me.fldSvcMeiSf_04.Height = 0.2708333!
        Me.fldSvcMeiSf_04.Left = 0.6345804!
        Me.fldSvcMeiSf_04.Name = "fldSvcMeiSf_04"
        Me.fldSvcMeiSf_04.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiSf_04.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiSf_04.Top = 3.911959!
        Me.fldSvcMeiSf_04.Width = 1.46875!
        '
        'fldCntSf_04
        '
        Me.fldCntSf_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSf_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSf_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSf_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntSf_04.CanGrow = False
        Me.fldCntSf_04.Height = 0.2708333!
        Me.fldCntSf_04.Left = 2.103331!
        Me.fldCntSf_04.MultiLine = False
        Me.fldCntSf_04.Name = "fldCntSf_04"
        Me.fldCntSf_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldCntSf_04.Text = "999"
        Me.fldCntSf_04.Top = 3.911959!
        Me.fldCntSf_04.Width = 0.7395833!
        '
        'fldSgfKyfRec_04
        '
        Me.fldSgfKyfRec_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSgfKyfRec_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSgfKyfRec_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_04.CanGrow = False
        Me.fldSgfKyfRec_04.Height = 0.2708333!
        Me.fldSgfKyfRec_04.Left = 4.322081!
        Me.fldSgfKyfRec_04.MultiLine = False
        Me.fldSgfKyfRec_04.Name = "fldSgfKyfRec_04"
        Me.fldSgfKyfRec_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldSgfKyfRec_04.Text = "999,999,999"
        Me.fldSgfKyfRec_04.Top = 3.911959!
        Me.fldSgfKyfRec_04.Width = 0.7395833!
        '
        'Label76
        '
        Me.Label76.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Height = 0.2708333!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 2.842914!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label76.Text = Nothing
        Me.Label76.Top = 3.911959!
        Me.Label76.Width = 0.7395833!
        '
        'Label80
        '
        Me.Label80.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Height = 0.2708333!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 3.582498!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label80.Text = Nothing
        Me.Label80.Top = 3.911959!
        Me.Label80.Width = 0.7395833!
        '
        'Label84
        '
        Me.Label84.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label84.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label84.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Height = 0.2708333!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 5.061664!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label84.Text = Nothing
        Me.Label84.Top = 3.911959!
        Me.Label84.Width = 0.7395833!
        '
        'Label88
        '
        Me.Label88.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Height = 0.2708333!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 5.801248!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label88.Text = Nothing
        Me.Label88.Top = 3.911959!
        Me.Label88.Width = 0.7395833!
        '
        'Label92
        '
        Me.Label92.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label92.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label92.Height = 0.2708333!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 6.540831!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label92.Text = Nothing
        Me.Label92.Top = 3.911959!
        Me.Label92.Width = 0.6458333!
        '
        'Label63
        '
        Me.Label63.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label63.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label63.Height = 0.2602361!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.4055118!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label63.Text = "小　　　計"
        Me.Label63.Top = 4.182677!
        Me.Label63.Width = 1.697917!
        '
        'Label70
        '
        Me.Label70.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label70.Height = 0.2708335!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 5.061811!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label70.Text = Nothing
        Me.Label70.Top = 4.182677!
        Me.Label70.Width = 0.7395835!
        '
        'fldCntTkf
        '
        Me.fldCntTkf.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntTkf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntTkf.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntTkf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntTkf.CanGrow = False
        Me.fldCntTkf.Height = 0.2602361!
        Me.fldCntTkf.Left = 2.103544!
        Me.fldCntTkf.MultiLine = False
        Me.fldCntTkf.Name = "fldCntTkf"
        Me.fldCntTkf.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldCntTkf.Text = "999"
        Me.fldCntTkf.Top = 4.182677!
        Me.fldCntTkf.Width = 0.7395833!
        '
        'Label64
        '
        Me.Label64.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label64.Height = 0.2602361!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 2.842914!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label64.Text = Nothing
        Me.Label64.Top = 4.182677!
        Me.Label64.Width = 0.7395833!
        '
        'fldKyfRecTkf
        '
        Me.fldKyfRecTkf.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecTkf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRecTkf.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecTkf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRecTkf.CanGrow = False
        Me.fldKyfRecTkf.Height = 0.2708335!
        Me.fldKyfRecTkf.Left = 4.322228!
        Me.fldKyfRecTkf.MultiLine = False
        Me.fldKyfRecTkf.Name = "fldKyfRecTkf"
        Me.fldKyfRecTkf.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldKyfRecTkf.Text = "999,999,999"
        Me.fldKyfRecTkf.Top = 4.182677!
        Me.fldKyfRecTkf.Width = 0.7395835!
        '
        'Label68
        '
        Me.Label68.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label68.Height = 0.2602361!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 3.582677!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label68.Text = Nothing
        Me.Label68.Top = 4.182677!
        Me.Label68.Width = 0.7395833!
        '
        'Label71
        '
        Me.Label71.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label71.Height = 0.2708335!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 5.801395!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label71.Text = Nothing
        Me.Label71.Top = 4.182677!
        Me.Label71.Width = 0.7395835!
        '
        'Label69
        '
        Me.Label69.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label69.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label69.Height = 0.2708335!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 6.540978!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label69.Text = Nothing
        Me.Label69.Top = 4.182677!
        Me.Label69.Width = 0.6458335!
        '
        'fldSvcMeiSk_01
        '
        Me.fldSvcMeiSk_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSk_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSk_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSk_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcMeiSk_01.CanGrow = False
        Me.fldSvcMeiSk_01.Height = 0.2708333!
        Me.fldSvcMeiSk_01.Left = 0.6346784!
        Me.fldSvcMeiSk_01.Name = "fldSvcMeiSk_01"
        Me.fldSvcMeiSk_01.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiSk_01.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiSk_01.Top = 4.443291!
        Me.fldSvcMeiSk_01.Width = 1.46875!
        '
        'fldCntSk_01
        '
        Me.fldCntSk_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSk_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSk_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSk_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSk_01.CanGrow = False
        Me.fldCntSk_01.Height = 0.2708333!
        Me.fldCntSk_01.Left = 2.103429!
        Me.fldCntSk_01.MultiLine = False
        Me.fldCntSk_01.Name = "fldCntSk_01"
        Me.fldCntSk_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldCntSk_01.Text = "999"
        Me.fldCntSk_01.Top = 4.443291!
        Me.fldCntSk_01.Width = 0.7395833!
        '
        'Label94
        '
        Me.Label94.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label94.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label94.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label94.Height = 0.2708333!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 2.843012!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label94.Text = Nothing
        Me.Label94.Top = 4.443291!
        Me.Label94.Width = 0.7395833!
        '
        'fldHiyouSk_01
        '
        Me.fldHiyouSk_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSk_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSk_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSk_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouSk_01.CanGrow = False
        Me.fldHiyouSk_01.Height = 0.2708333!
        Me.fldHiyouSk_01.Left = 3.582596!
        Me.fldHiyouSk_01.MultiLine = False
        Me.fldHiyouSk_01.Name = "fldHiyouSk_01"
        Me.fldHiyouSk_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldHiyouSk_01.Text = "999,999,999"
        Me.fldHiyouSk_01.Top = 4.443291!
        Me.fldHiyouSk_01.Width = 0.7395833!
        '
        'fldSkKyfRec_01
        '
        Me.fldSkKyfRec_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSkKyfRec_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSkKyfRec_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSkKyfRec_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSkKyfRec_01.CanGrow = False
        Me.fldSkKyfRec_01.Height = 0.2708333!
        Me.fldSkKyfRec_01.Left = 4.322179!
        Me.fldSkKyfRec_01.MultiLine = False
        Me.fldSkKyfRec_01.Name = "fldSkKyfRec_01"
        Me.fldSkKyfRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldSkKyfRec_01.Text = "999,999,999"
        Me.fldSkKyfRec_01.Top = 4.443291!
        Me.fldSkKyfRec_01.Width = 0.7395833!
        '
        'Label98
        '
        Me.Label98.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label98.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label98.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label98.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label98.Height = 0.2708333!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 5.061762!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label98.Text = Nothing
        Me.Label98.Top = 4.443291!
        Me.Label98.Width = 0.7395833!
        '
        'Label102
        '
        Me.Label102.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label102.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label102.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label102.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label102.Height = 0.2708333!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 5.801346!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label102.Text = Nothing
        Me.Label102.Top = 4.443291!
        Me.Label102.Width = 0.7395833!
        '
        'Label106
        '
        Me.Label106.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label106.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label106.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label106.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label106.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label106.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label106.Height = 0.2708333!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 6.540929!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label106.Text = Nothing
        Me.Label106.Top = 4.443291!
        Me.Label106.Width = 0.6458333!
        '
        'fldSvcMeiSk_02
        '
        Me.fldSvcMeiSk_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSk_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSk_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSk_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSk_02.CanGrow = False
        Me.fldSvcMeiSk_02.Height = 0.2708333!
        Me.fldSvcMeiSk_02.Left = 0.6346784!
        Me.fldSvcMeiSk_02.Name = "fldSvcMeiSk_02"
        Me.fldSvcMeiSk_02.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiSk_02.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiSk_02.Top = 4.714125!
        Me.fldSvcMeiSk_02.Width = 1.46875!
        '
        'fldCntSk_02
        '
        Me.fldCntSk_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSk_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSk_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSk_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntSk_02.CanGrow = False
        Me.fldCntSk_02.Height = 0.2708333!
        Me.fldCntSk_02.Left = 2.103429!
        Me.fldCntSk_02.MultiLine = False
        Me.fldCntSk_02.Name = "fldCntSk_02"
        Me.fldCntSk_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldCntSk_02.Text = "999"
        Me.fldCntSk_02.Top = 4.714125!
        Me.fldCntSk_02.Width = 0.7395833!
        '
        'Label95
        '
        Me.Label95.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label95.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label95.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label95.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label95.Height = 0.2708333!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 2.843012!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label95.Text = Nothing
        Me.Label95.Top = 4.714125!
        Me.Label95.Width = 0.7395833!
        '
        'fldHiyouSk_02
        '
        Me.fldHiyouSk_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSk_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSk_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSk_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSk_02.CanGrow = False
        Me.fldHiyouSk_02.Height = 0.2708333!
        Me.fldHiyouSk_02.Left = 3.582596!
        Me.fldHiyouSk_02.MultiLine = False
        Me.fldHiyouSk_02.Name = "fldHiyouSk_02"
        Me.fldHiyouSk_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldHiyouSk_02.Text = "999,999,999"
        Me.fldHiyouSk_02.Top = 4.714125!
        Me.fldHiyouSk_02.Width = 0.7395833!
        '
        'fldSkKyfRec_02
        '
        Me.fldSkKyfRec_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSkKyfRec_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSkKyfRec_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSkKyfRec_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSkKyfRec_02.CanGrow = False
        Me.fldSkKyfRec_02.Height = 0.2708333!
        Me.fldSkKyfRec_02.Left = 4.322179!
        Me.fldSkKyfRec_02.MultiLine = False
        Me.fldSkKyfRec_02.Name = "fldSkKyfRec_02"
        Me.fldSkKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldSkKyfRec_02.Text = "999,999,999"
        Me.fldSkKyfRec_02.Top = 4.714125!
        Me.fldSkKyfRec_02.Width = 0.7395833!
        '
        'Label99
        '
        Me.Label99.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label99.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label99.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Height = 0.2708333!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 5.061762!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label99.Text = Nothing
        Me.Label99.Top = 4.714125!
        Me.Label99.Width = 0.7395833!
        '
        'Label103
        '
        Me.Label103.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label103.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label103.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label103.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label103.Height = 0.2708333!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 5.801346!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label103.Text = Nothing
        Me.Label103.Top = 4.714125!
        Me.Label103.Width = 0.7395833!
        '
        'Label107
        '
        Me.Label107.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label107.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label107.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label107.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label107.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label107.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label107.Height = 0.2708333!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 6.540929!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label107.Text = Nothing
        Me.Label107.Top = 4.714125!
        Me.Label107.Width = 0.6458333!
        '
        'fldSvcMeiSk_03
        '
        Me.fldSvcMeiSk_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSk_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSk_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSk_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSk_03.CanGrow = False
        Me.fldSvcMeiSk_03.Height = 0.2708333!
        Me.fldSvcMeiSk_03.Left = 0.6346784!
        Me.fldSvcMeiSk_03.Name = "fldSvcMeiSk_03"
        Me.fldSvcMeiSk_03.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiSk_03.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiSk_03.Top = 4.984957!
        Me.fldSvcMeiSk_03.Width = 1.46875!
        '
        'fldCntSk_03
        '
        Me.fldCntSk_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSk_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSk_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSk_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntSk_03.CanGrow = False
        Me.fldCntSk_03.Height = 0.2708333!
        Me.fldCntSk_03.Left = 2.103429!
        Me.fldCntSk_03.MultiLine = False
        Me.fldCntSk_03.Name = "fldCntSk_03"
        Me.fldCntSk_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldCntSk_03.Text = "999"
        Me.fldCntSk_03.Top = 4.984957!
        Me.fldCntSk_03.Width = 0.7395833!
        '
        'Label96
        '
        Me.Label96.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label96.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label96.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label96.Height = 0.2708333!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 2.843012!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label96.Text = Nothing
        Me.Label96.Top = 4.984957!
        Me.Label96.Width = 0.7395833!
        '
        'fldHiyouSk_03
        '
        Me.fldHiyouSk_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSk_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSk_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSk_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSk_03.CanGrow = False
        Me.fldHiyouSk_03.Height = 0.2708333!
        Me.fldHiyouSk_03.Left = 3.582596!
        Me.fldHiyouSk_03.MultiLine = False
        Me.fldHiyouSk_03.Name = "fldHiyouSk_03"
        Me.fldHiyouSk_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldHiyouSk_03.Text = "999,999,999"
        Me.fldHiyouSk_03.Top = 4.984957!
        Me.fldHiyouSk_03.Width = 0.7395833!
        '
        'fldSkKyfRec_03
        '
        Me.fldSkKyfRec_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSkKyfRec_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSkKyfRec_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSkKyfRec_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSkKyfRec_03.CanGrow = False
        Me.fldSkKyfRec_03.Height = 0.2708333!
        Me.fldSkKyfRec_03.Left = 4.322179!
        Me.fldSkKyfRec_03.MultiLine = False
        Me.fldSkKyfRec_03.Name = "fldSkKyfRec_03"
        Me.fldSkKyfRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldSkKyfRec_03.Text = "999,999,999"
        Me.fldSkKyfRec_03.Top = 4.984957!
        Me.fldSkKyfRec_03.Width = 0.7395833!
        '
        'Label100
        '
        Me.Label100.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label100.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label100.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Height = 0.2708333!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 5.061762!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label100.Text = Nothing
        Me.Label100.Top = 4.984957!
        Me.Label100.Width = 0.7395833!
        '
        'Label104
        '
        Me.Label104.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label104.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label104.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label104.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label104.Height = 0.2708333!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 5.801346!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label104.Text = Nothing
        Me.Label104.Top = 4.984957!
        Me.Label104.Width = 0.7395833!
        '
        'Label108
        '
        Me.Label108.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label108.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label108.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label108.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label108.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label108.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label108.Height = 0.2708333!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 6.540929!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label108.Text = Nothing
        Me.Label108.Top = 4.984957!
        Me.Label108.Width = 0.6458333!
        '
        'fldSvcMeiSk_04
        '
        Me.fldSvcMeiSk_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSk_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSk_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSk_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSk_04.CanGrow = False
        Me.fldSvcMeiSk_04.Height = 0.2708333!
        Me.fldSvcMeiSk_04.Left = 0.6346784!
        Me.fldSvcMeiSk_04.Name = "fldSvcMeiSk_04"
        Me.fldSvcMeiSk_04.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiSk_04.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiSk_04.Top = 5.255791!
        Me.fldSvcMeiSk_04.Width = 1.46875!
        '
        'fldCntSk_04
        '
        Me.fldCntSk_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSk_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSk_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSk_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntSk_04.CanGrow = False
        Me.fldCntSk_04.Height = 0.2708333!
        Me.fldCntSk_04.Left = 2.103429!
        Me.fldCntSk_04.MultiLine = False
        Me.fldCntSk_04.Name = "fldCntSk_04"
        Me.fldCntSk_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldCntSk_04.Text = "999"
        Me.fldCntSk_04.Top = 5.255791!
        Me.fldCntSk_04.Width = 0.7395833!
        '
        'Label97
        '
        Me.Label97.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label97.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label97.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label97.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label97.Height = 0.2708333!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 2.843012!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label97.Text = Nothing
        Me.Label97.Top = 5.255791!
        Me.Label97.Width = 0.7395833!
        '
        'fldHiyouSk_04
        '
        Me.fldHiyouSk_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSk_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSk_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSk_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSk_04.CanGrow = False
        Me.fldHiyouSk_04.Height = 0.2708333!
        Me.fldHiyouSk_04.Left = 3.582596!
        Me.fldHiyouSk_04.MultiLine = False
        Me.fldHiyouSk_04.Name = "fldHiyouSk_04"
        Me.fldHiyouSk_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldHiyouSk_04.Text = "999,999,999"
        Me.fldHiyouSk_04.Top = 5.255791!
        Me.fldHiyouSk_04.Width = 0.7395833!
        '
        'fldSkKyfRec_04
        '
        Me.fldSkKyfRec_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSkKyfRec_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSkKyfRec_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSkKyfRec_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSkKyfRec_04.CanGrow = False
        Me.fldSkKyfRec_04.Height = 0.2708333!
        Me.fldSkKyfRec_04.Left = 4.322179!
        Me.fldSkKyfRec_04.MultiLine = False
        Me.fldSkKyfRec_04.Name = "fldSkKyfRec_04"
        Me.fldSkKyfRec_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middl" & _
            "e; ddo-char-set: 1"
        Me.fldSkKyfRec_04.Text = "999,999,999"
        Me.fldSkKyfRec_04.Top = 5.255791!
        Me.fldSkKyfRec_04.Width = 0.7395833!
        '
        'Label101
        '
        Me.Label101.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label101.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label101.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label101.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label101.Height = 0.2708333!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 5.061762!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label101.Text = Nothing
        Me.Label101.Top = 5.255791!
        Me.Label101.Width = 0.7395833!
        '
        'Label105
        '
        Me.Label105.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label105.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label105.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    End Sub

End Class
