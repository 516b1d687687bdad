Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document


Partial Public Class AReportSJ211_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.fldCntSf_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-" & _
    "align: middle; ddo-char-set: 1"
        Me.fldCntSf_02.Text = "999"
        Me.fldCntSf_02.Top = 3.37!
        Me.fldCntSf_02.Width = 0.7395833!
        Me.fldSgfKyfRec_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSgfKyfRec_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSgfKyfRec_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_02.CanGrow = False
        Me.fldSgfKyfRec_02.Height = 0.2708333!
        Me.fldSgfKyfRec_02.Left = 5.062!
        Me.fldSgfKyfRec_02.MultiLine = False
        Me.fldSgfKyfRec_02.Name = "fldSgfKyfRec_02"
        Me.fldSgfKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-" & _
    "align: middle; ddo-char-set: 1"
        Me.fldSgfKyfRec_02.Text = "999,999,999"
        Me.fldSgfKyfRec_02.Top = 3.37!
        Me.fldSgfKyfRec_02.Width = 0.7395833!
        Me.Label74.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Height = 0.2708333!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 3.583!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label74.Text = Nothing
        Me.Label74.Top = 3.37!
        Me.Label74.Width = 0.7395833!
        Me.Label78.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Height = 0.2708333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 4.322!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label78.Text = Nothing
        Me.Label78.Top = 3.371!
        Me.Label78.Width = 0.7395833!
        Me.Label86.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label86.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label86.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Height = 0.2708333!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 5.801248!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label86.Text = Nothing
        Me.Label86.Top = 3.370291!
        Me.Label86.Width = 0.7395833!
        Me.Label90.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label90.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Height = 0.2708333!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 6.540831!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label90.Text = Nothing
        Me.Label90.Top = 3.370291!
        Me.Label90.Width = 0.6458333!
        Me.fldSvcMeiSf_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSf_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSf_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_03.CanGrow = False
        Me.fldSvcMeiSf_03.Height = 0.2708333!
        Me.fldSvcMeiSf_03.Left = 0.6345804!
        Me.fldSvcMeiSf_03.Name = "fldSvcMeiSf_03"
        Me.fldSvcMeiSf_03.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiSf_03.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiSf_03.Top = 3.641125!
        Me.fldSvcMeiSf_03.Width = 2.23042!
        Me.fldCntSf_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSf_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSf_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSf_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntSf_03.CanGrow = False
        Me.fldCntSf_03.Height = 0.2708333!
        Me.fldCntSf_03.Left = 2.855!
        Me.fldCntSf_03.MultiLine = False
        Me.fldCntSf_03.Name = "fldCntSf_03"
        Me.fldCntSf_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-al" & _
    "ign: middle; ddo-char-set: 1"
        Me.fldCntSf_03.Text = "999"
        Me.fldCntSf_03.Top = 3.641!
        Me.fldCntSf_03.Width = 0.7395833!
        Me.fldSgfKyfRec_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSgfKyfRec_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSgfKyfRec_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_03.CanGrow = False
        Me.fldSgfKyfRec_03.Height = 0.2708333!
        Me.fldSgfKyfRec_03.Left = 5.062!
        Me.fldSgfKyfRec_03.MultiLine = False
        Me.fldSgfKyfRec_03.Name = "fldSgfKyfRec_03"
        Me.fldSgfKyfRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-al" & _
    "ign: middle; ddo-char-set: 1"
        Me.fldSgfKyfRec_03.Text = "999,999,999"
        Me.fldSgfKyfRec_03.Top = 3.641!
        Me.fldSgfKyfRec_03.Width = 0.7395833!
        Me.Label75.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Height = 0.2708333!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 3.583!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label75.Text = Nothing
        Me.Label75.Top = 3.641!
        Me.Label75.Width = 0.7395833!
        Me.Label79.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Height = 0.2708333!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 4.322!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label79.Text = Nothing
        Me.Label79.Top = 3.641!
        Me.Label79.Width = 0.7395833!
        Me.Label87.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label87.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label87.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label87.Height = 0.2708333!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 5.801248!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label87.Text = Nothing
        Me.Label87.Top = 3.641125!
        Me.Label87.Width = 0.7395833!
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
        Me.Label91.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label91.Text = Nothing
        Me.Label91.Top = 3.641125!
        Me.Label91.Width = 0.6458333!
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
        Me.fldSvcMeiSf_04.Width = 2.23042!
        Me.fldCntSf_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSf_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSf_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSf_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntSf_04.CanGrow = False
        Me.fldCntSf_04.Height = 0.2708333!
        Me.fldCntSf_04.Left = 2.855!
        Me.fldCntSf_04.MultiLine = False
        Me.fldCntSf_04.Name = "fldCntSf_04"
        Me.fldCntSf_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-al" & _
    "ign: middle; ddo-char-set: 1"
        Me.fldCntSf_04.Text = "999"
        Me.fldCntSf_04.Top = 3.912!
        Me.fldCntSf_04.Width = 0.7395833!
        Me.fldSgfKyfRec_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSgfKyfRec_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSgfKyfRec_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_04.CanGrow = False
        Me.fldSgfKyfRec_04.Height = 0.2708333!
        Me.fldSgfKyfRec_04.Left = 5.062!
        Me.fldSgfKyfRec_04.MultiLine = False
        Me.fldSgfKyfRec_04.Name = "fldSgfKyfRec_04"
        Me.fldSgfKyfRec_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-al" & _
    "ign: middle; ddo-char-set: 1"
        Me.fldSgfKyfRec_04.Text = "999,999,999"
        Me.fldSgfKyfRec_04.Top = 3.914!
        Me.fldSgfKyfRec_04.Width = 0.7395833!
        Me.Label76.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Height = 0.2708333!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 3.583!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label76.Text = Nothing
        Me.Label76.Top = 3.912!
        Me.Label76.Width = 0.7395833!
        Me.Label80.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Height = 0.2708333!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 4.322!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label80.Text = Nothing
        Me.Label80.Top = 3.912!
        Me.Label80.Width = 0.7395833!
        Me.Label88.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Height = 0.2708333!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 5.801248!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label88.Text = Nothing
        Me.Label88.Top = 3.911959!
        Me.Label88.Width = 0.7395833!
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
        Me.Label92.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label92.Text = Nothing
        Me.Label92.Top = 3.911959!
        Me.Label92.Width = 0.6458333!
        Me.Label63.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label63.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label63.Height = 0.2602361!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.4055118!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label63.Text = "小　　　計"
        Me.Label63.Top = 4.182677!
        Me.Label63.Width = 2.459488!
        Me.fldCntTkf.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntTkf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntTkf.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntTkf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntTkf.CanGrow = False
        Me.fldCntTkf.Height = 0.2602361!
        Me.fldCntTkf.Left = 2.855!
        Me.fldCntTkf.MultiLine = False
        Me.fldCntTkf.Name = "fldCntTkf"
        Me.fldCntTkf.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-al" & _
    "ign: middle; ddo-char-set: 1"
        Me.fldCntTkf.Text = "999"
        Me.fldCntTkf.Top = 4.183!
        Me.fldCntTkf.Width = 0.7395833!
        Me.Label64.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label64.Height = 0.2602361!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 3.583!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label64.Text = Nothing
        Me.Label64.Top = 4.183!
        Me.Label64.Width = 0.7395833!
        Me.fldKyfRecTkf.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecTkf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRecTkf.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecTkf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRecTkf.CanGrow = False
        Me.fldKyfRecTkf.Height = 0.2708335!
        Me.fldKyfRecTkf.Left = 5.062!
        Me.fldKyfRecTkf.MultiLine = False
        Me.fldKyfRecTkf.Name = "fldKyfRecTkf"
        Me.fldKyfRecTkf.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-al" & _
    "ign: middle; ddo-char-set: 1"
        Me.fldKyfRecTkf.Text = "999,999,999"
        Me.fldKyfRecTkf.Top = 4.183!
        Me.fldKyfRecTkf.Width = 0.7395835!
        Me.Label68.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label68.Height = 0.2602361!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 4.322!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label68.Text = Nothing
        Me.Label68.Top = 4.183!
        Me.Label68.Width = 0.7395833!
        Me.Label71.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label71.Height = 0.2708335!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 5.801395!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label71.Text = Nothing
        Me.Label71.Top = 4.182677!
        Me.Label71.Width = 0.7395835!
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
        Me.Label69.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label69.Text = Nothing
        Me.Label69.Top = 4.182677!
        Me.Label69.Width = 0.6458335!
        Me.Label65.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label65.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label65.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label65.Height = 0.2708333!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.4055118!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-al" & _
    "ign: middle"
        Me.Label65.Text = "合　　　計"
        Me.Label65.Top = 4.442914!
        Me.Label65.Width = 2.459488!
        Me.fldCntSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumG.CanGrow = False
        Me.fldCntSumG.Height = 0.2708333!
        Me.fldCntSumG.Left = 2.855!
        Me.fldCntSumG.MultiLine = False
        Me.fldCntSumG.Name = "fldCntSumG"
        Me.fldCntSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-al" & _
    "ign: middle; ddo-char-set: 1"
        Me.fldCntSumG.Text = "999"
        Me.fldCntSumG.Top = 4.443!
        Me.fldCntSumG.Width = 0.7395833!
        Me.fldTanisuSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuSumG.CanGrow = False
        Me.fldTanisuSumG.Height = 0.2708333!
        Me.fldTanisuSumG.Left = 3.583!
        Me.fldTanisuSumG.MultiLine = False
        Me.fldTanisuSumG.Name = "fldTanisuSumG"
        Me.fldTanisuSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-al" & _
    "ign: middle; ddo-char-set: 1"
        Me.fldTanisuSumG.Text = "999,999,999"
        Me.fldTanisuSumG.Top = 4.443!
        Me.fldTanisuSumG.Width = 0.7395833!
        Me.fldHiyouSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouSumG.CanGrow = False
        Me.fldHiyouSumG.Height = 0.2708333!
        Me.fldHiyouSumG.Left = 4.322!
        Me.fldHiyouSumG.MultiLine = False
        Me.fldHiyouSumG.Name = "fldHiyouSumG"
        Me.fldHiyouSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-al" & _
    "ign: middle; ddo-char-set: 1"
        Me.fldHiyouSumG.Text = "999,999,999"
        Me.fldHiyouSumG.Top = 4.443!
        Me.fldHiyouSumG.Width = 0.7395833!
        Me.fldKyfRecSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRecSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRecSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRecSumG.CanGrow = False
        Me.fldKyfRecSumG.Height = 0.2708333!
        Me.fldKyfRecSumG.Left = 5.062!
        Me.fldKyfRecSumG.MultiLine = False
        Me.fldKyfRecSumG.Name = "fldKyfRecSumG"
        Me.fldKyfRecSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-al" & _
    "ign: middle; ddo-char-set: 1"
        Me.fldKyfRecSumG.Text = "999,999,999"
        Me.fldKyfRecSumG.Top = 4.443!
        Me.fldKyfRecSumG.Width = 0.7395833!
        Me.fldRyoFtnSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnSumG.CanGrow = False
        Me.fldRyoFtnSumG.Height = 0.2708333!
        Me.fldRyoFtnSumG.Left = 5.801346!
        Me.fldRyoFtnSumG.MultiLine = False
        Me.fldRyoFtnSumG.Name = "fldRyoFtnSumG"
        Me.fldRyoFtnSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-al" & _
    "ign: middle; ddo-char-set: 1"
        Me.fldRyoFtnSumG.Text = "999,999,999"
        Me.fldRyoFtnSumG.Top = 4.442914!
        Me.fldRyoFtnSumG.Width = 0.7395833!
        Me.fldJctJseSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJseSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJseSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJseSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJseSumG.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJseSumG.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJseSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJseSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJseSumG.CanGrow = False
        Me.fldJctJseSumG.Height = 0.2708333!
        Me.fldJctJseSumG.Left = 6.540929!
        Me.fldJctJseSumG.MultiLine = False
        Me.fldJctJseSumG.Name = "fldJctJseSumG"
        Me.fldJctJseSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-al" & _
    "ign: middle; ddo-char-set: 1"
        Me.fldJctJseSumG.Text = "9,999,999"
        Me.fldJctJseSumG.Top = 4.442914!
        Me.fldJctJseSumG.Width = 0.6458333!
        Me.PageFooter.Height = 0.1875!
        Me.PageFooter.Name = "PageFooter"
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.4173228!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0.6692914!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.427083!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; colo" & _
            "r: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNo_05, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
