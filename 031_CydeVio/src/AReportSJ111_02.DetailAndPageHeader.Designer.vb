Partial Public Class AReportSJ111_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.fldCntSk_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSk_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSk_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntSk_04.CanGrow = False
        Me.fldCntSk_04.Height = 0.2708333!
        Me.fldCntSk_04.Left = 2.103822!
        Me.fldCntSk_04.MultiLine = False
        Me.fldCntSk_04.Name = "fldCntSk_04"
        Me.fldCntSk_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-" & _
            "char-set: 1"
        Me.fldCntSk_04.Text = "999"
        Me.fldCntSk_04.Top = 5.250656!
        Me.fldCntSk_04.Width = 0.7395833!
        '
        'fldHiyouSk_04
        '
        Me.fldHiyouSk_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSk_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSk_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSk_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSk_04.CanGrow = False
        Me.fldHiyouSk_04.Height = 0.2708333!
        Me.fldHiyouSk_04.Left = 3.582989!
        Me.fldHiyouSk_04.MultiLine = False
        Me.fldHiyouSk_04.Name = "fldHiyouSk_04"
        Me.fldHiyouSk_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-" & _
            "char-set: 1"
        Me.fldHiyouSk_04.Text = "999,999,999"
        Me.fldHiyouSk_04.Top = 5.250656!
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
        Me.fldSkKyfRec_04.Left = 4.322572!
        Me.fldSkKyfRec_04.MultiLine = False
        Me.fldSkKyfRec_04.Name = "fldSkKyfRec_04"
        Me.fldSkKyfRec_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-" & _
            "char-set: 1"
        Me.fldSkKyfRec_04.Text = "999,999,999"
        Me.fldSkKyfRec_04.Top = 5.250656!
        Me.fldSkKyfRec_04.Width = 0.7395833!
        '
        'Label65
        '
        Me.Label65.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label65.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label65.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label65.Height = 0.2708333!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.4059055!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label65.Text = "合　　　計"
        Me.Label65.Top = 5.52149!
        Me.Label65.Width = 1.697917!
        '
        'fldCntSumG
        '
        Me.fldCntSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumG.CanGrow = False
        Me.fldCntSumG.Height = 0.2708333!
        Me.fldCntSumG.Left = 2.103822!
        Me.fldCntSumG.MultiLine = False
        Me.fldCntSumG.Name = "fldCntSumG"
        Me.fldCntSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-" & _
            "char-set: 1"
        Me.fldCntSumG.Text = "999"
        Me.fldCntSumG.Top = 5.52149!
        Me.fldCntSumG.Width = 0.7395833!
        '
        'fldTanisuSumG
        '
        Me.fldTanisuSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuSumG.CanGrow = False
        Me.fldTanisuSumG.Height = 0.2708333!
        Me.fldTanisuSumG.Left = 2.843405!
        Me.fldTanisuSumG.MultiLine = False
        Me.fldTanisuSumG.Name = "fldTanisuSumG"
        Me.fldTanisuSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-" & _
            "char-set: 1"
        Me.fldTanisuSumG.Text = "999,999,999"
        Me.fldTanisuSumG.Top = 5.52149!
        Me.fldTanisuSumG.Width = 0.7395833!
        '
        'fldHiyouSumG
        '
        Me.fldHiyouSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouSumG.CanGrow = False
        Me.fldHiyouSumG.Height = 0.2708333!
        Me.fldHiyouSumG.Left = 3.582989!
        Me.fldHiyouSumG.MultiLine = False
        Me.fldHiyouSumG.Name = "fldHiyouSumG"
        Me.fldHiyouSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-" & _
            "char-set: 1"
        Me.fldHiyouSumG.Text = "999,999,999"
        Me.fldHiyouSumG.Top = 5.52149!
        Me.fldHiyouSumG.Width = 0.7395833!
        '
        'fldKyfRecSumG
        '
        Me.fldKyfRecSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRecSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRecSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRecSumG.CanGrow = False
        Me.fldKyfRecSumG.Height = 0.2708333!
        Me.fldKyfRecSumG.Left = 4.322572!
        Me.fldKyfRecSumG.MultiLine = False
        Me.fldKyfRecSumG.Name = "fldKyfRecSumG"
        Me.fldKyfRecSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-" & _
            "char-set: 1"
        Me.fldKyfRecSumG.Text = "999,999,999"
        Me.fldKyfRecSumG.Top = 5.52149!
        Me.fldKyfRecSumG.Width = 0.7395833!
        '
        'Label68
        '
        Me.Label68.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label68.Height = 0.2708333!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 2.843405!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label68.Text = Nothing
        Me.Label68.Top = 4.438156!
        Me.Label68.Width = 0.7395833!
        '
        'Line8
        '
        Me.Line8.Height = 0.249754!
        Me.Line8.Left = 2.843405!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 4.448819!
        Me.Line8.Width = 0.7392719!
        Me.Line8.X1 = 2.843405!
        Me.Line8.X2 = 3.582677!
        Me.Line8.Y1 = 4.698573!
        Me.Line8.Y2 = 4.448819!
        '
        'Label69
        '
        Me.Label69.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Height = 0.2708333!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 2.843405!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label69.Text = Nothing
        Me.Label69.Top = 4.70899!
        Me.Label69.Width = 0.7395833!
        '
        'Line9
        '
        Me.Line9.Height = 0.260416!
        Me.Line9.Left = 2.843405!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 4.70899!
        Me.Line9.Width = 0.7392719!
        Me.Line9.X1 = 2.843405!
        Me.Line9.X2 = 3.582677!
        Me.Line9.Y1 = 4.969406!
        Me.Line9.Y2 = 4.70899!
        '
        'Label70
        '
        Me.Label70.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Height = 0.2708333!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 2.843405!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label70.Text = Nothing
        Me.Label70.Top = 4.979823!
        Me.Label70.Width = 0.7395833!
        '
        'Line10
        '
        Me.Line10.Height = 0.260417!
        Me.Line10.Left = 2.843405!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 4.979823!
        Me.Line10.Width = 0.7392719!
        Me.Line10.X1 = 2.843405!
        Me.Line10.X2 = 3.582677!
        Me.Line10.Y1 = 5.24024!
        Me.Line10.Y2 = 4.979823!
        '
        'Label71
        '
        Me.Label71.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Height = 0.2708333!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 2.843405!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label71.Text = Nothing
        Me.Label71.Top = 5.250656!
        Me.Label71.Width = 0.7395833!
        '
        'Line11
        '
        Me.Line11.Height = 0.2598419!
        Me.Line11.Left = 2.84252!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 5.251969!
        Me.Line11.Width = 0.7401569!
        Me.Line11.X1 = 2.84252!
        Me.Line11.X2 = 3.582677!
        Me.Line11.Y1 = 5.511811!
        Me.Line11.Y2 = 5.251969!
        '
        'Label72
        '
        Me.Label72.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label72.Height = 0.2708333!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 5.062156!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label72.Text = Nothing
        Me.Label72.Top = 4.438156!
        Me.Label72.Width = 0.7395833!
        '
        'Label73
        '
        Me.Label73.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Height = 0.2708333!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 5.062156!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label73.Text = Nothing
        Me.Label73.Top = 4.70899!
        Me.Label73.Width = 0.7395833!
        '
        'Label74
        '
        Me.Label74.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Height = 0.2708333!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 5.062156!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label74.Text = Nothing
        Me.Label74.Top = 4.979823!
        Me.Label74.Width = 0.7395833!
        '
        'Label75
        '
        Me.Label75.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Height = 0.2708333!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 5.062156!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label75.Text = Nothing
        Me.Label75.Top = 5.250656!
        Me.Label75.Width = 0.7395833!
        '
        'fldTkbTshSumG
        '
        Me.fldTkbTshSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkbTshSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTkbTshSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkbTshSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkbTshSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkbTshSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTkbTshSumG.CanGrow = False
        Me.fldTkbTshSumG.Height = 0.2708333!
        Me.fldTkbTshSumG.Left = 5.062156!
        Me.fldTkbTshSumG.MultiLine = False
        Me.fldTkbTshSumG.Name = "fldTkbTshSumG"
        Me.fldTkbTshSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-" & _
            "char-set: 1"
        Me.fldTkbTshSumG.Text = "999,999,999"
        Me.fldTkbTshSumG.Top = 5.52149!
        Me.fldTkbTshSumG.Width = 0.7395833!
        '
        'Line12
        '
        Me.Line12.Height = 0.249754!
        Me.Line12.Left = 5.062156!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 4.448819!
        Me.Line12.Width = 0.729166!
        Me.Line12.X1 = 5.062156!
        Me.Line12.X2 = 5.791322!
        Me.Line12.Y1 = 4.698573!
        Me.Line12.Y2 = 4.448819!
        '
        'Line13
        '
        Me.Line13.Height = 0.260416!
        Me.Line13.Left = 5.062156!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 4.70899!
        Me.Line13.Width = 0.729166!
        Me.Line13.X1 = 5.062156!
        Me.Line13.X2 = 5.791322!
        Me.Line13.Y1 = 4.969406!
        Me.Line13.Y2 = 4.70899!
        '
        'Line14
        '
        Me.Line14.Height = 0.260417!
        Me.Line14.Left = 5.062156!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 4.979823!
        Me.Line14.Width = 0.729166!
        Me.Line14.X1 = 5.062156!
        Me.Line14.X2 = 5.791322!
        Me.Line14.Y1 = 5.24024!
        Me.Line14.Y2 = 4.979823!
        '
        'Line15
        '
        Me.Line15.Height = 0.2611547!
        Me.Line15.Left = 5.062156!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 5.250656!
        Me.Line15.Width = 0.729166!
        Me.Line15.X1 = 5.062156!
        Me.Line15.X2 = 5.791322!
        Me.Line15.Y1 = 5.511811!
        Me.Line15.Y2 = 5.250656!
        '
        'Label76
        '
        Me.Label76.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label76.Height = 0.2708333!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 5.801739!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label76.Text = Nothing
        Me.Label76.Top = 4.438156!
        Me.Label76.Width = 0.7395833!
        '
        'Label77
        '
        Me.Label77.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Height = 0.2708333!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 5.801739!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label77.Text = Nothing
        Me.Label77.Top = 4.70899!
        Me.Label77.Width = 0.7395833!
        '
        'Label78
        '
        Me.Label78.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Height = 0.2708333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 5.801739!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label78.Text = Nothing
        Me.Label78.Top = 4.979823!
        Me.Label78.Width = 0.7395833!
        '
        'Label79
        '
        Me.Label79.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Height = 0.2708333!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 5.801739!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label79.Text = Nothing
        Me.Label79.Top = 5.250656!
        Me.Label79.Width = 0.7395833!
        '
        'fldRyoFtnSumG
        '
        Me.fldRyoFtnSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnSumG.CanGrow = False
        Me.fldRyoFtnSumG.Height = 0.2708333!
        Me.fldRyoFtnSumG.Left = 5.801739!
        Me.fldRyoFtnSumG.MultiLine = False
        Me.fldRyoFtnSumG.Name = "fldRyoFtnSumG"
        Me.fldRyoFtnSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-" & _
            "char-set: 1"
        Me.fldRyoFtnSumG.Text = "999,999,999"
        Me.fldRyoFtnSumG.Top = 5.52149!
        Me.fldRyoFtnSumG.Width = 0.7395833!
        '
        'Line16
        '
        Me.Line16.Height = 0.249754!
        Me.Line16.Left = 5.801739!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 4.448819!
        Me.Line16.Width = 0.729167!
        Me.Line16.X1 = 5.801739!
        Me.Line16.X2 = 6.530906!
        Me.Line16.Y1 = 4.698573!
        Me.Line16.Y2 = 4.448819!
        '
        'Line17
        '
        Me.Line17.Height = 0.260416!
        Me.Line17.Left = 5.801739!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 4.70899!
        Me.Line17.Width = 0.729167!
        Me.Line17.X1 = 5.801739!
        Me.Line17.X2 = 6.530906!
        Me.Line17.Y1 = 4.969406!
        Me.Line17.Y2 = 4.70899!
        '
        'Line18
        '
        Me.Line18.Height = 0.260417!
        Me.Line18.Left = 5.801739!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 4.979823!
        Me.Line18.Width = 0.729167!
        Me.Line18.X1 = 5.801739!
        Me.Line18.X2 = 6.530906!
        Me.Line18.Y1 = 5.24024!
        Me.Line18.Y2 = 4.979823!
        '
        'Line19
        '
        Me.Line19.Height = 0.2611547!
        Me.Line19.Left = 5.801739!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 5.250656!
        Me.Line19.Width = 0.729167!
        Me.Line19.X1 = 5.801739!
        Me.Line19.X2 = 6.530906!
        Me.Line19.Y1 = 5.511811!
        Me.Line19.Y2 = 5.250656!
        '
        'Label80
        '
        Me.Label80.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label80.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label80.Height = 0.2708333!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 6.541322!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label80.Text = Nothing
        Me.Label80.Top = 4.438156!
        Me.Label80.Width = 0.6458333!
        '
        'Label81
        '
        Me.Label81.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label81.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Height = 0.2708333!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 6.541322!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label81.Text = Nothing
        Me.Label81.Top = 4.70899!
        Me.Label81.Width = 0.6458333!
        '
        'Label82
        '
        Me.Label82.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label82.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Height = 0.2708333!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 6.541322!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label82.Text = Nothing
        Me.Label82.Top = 4.979823!
        Me.Label82.Width = 0.6458333!
        '
        'Label83
        '
        Me.Label83.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label83.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Height = 0.2708333!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 6.541322!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label83.Text = Nothing
        Me.Label83.Top = 5.250656!
        Me.Label83.Width = 0.6458333!
        '
        'fldJctJseSumG
        '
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
        Me.fldJctJseSumG.Left = 6.541322!
        Me.fldJctJseSumG.MultiLine = False
        Me.fldJctJseSumG.Name = "fldJctJseSumG"
        Me.fldJctJseSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: middle; ddo-" & _
            "char-set: 1"
        Me.fldJctJseSumG.Text = "9,999,999"
        Me.fldJctJseSumG.Top = 5.52149!
        Me.fldJctJseSumG.Width = 0.6458333!
        '
        'Line20
        '
        Me.Line20.Height = 0.249754!
        Me.Line20.Left = 6.541322!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 4.448819!
        Me.Line20.Width = 0.645834!
        Me.Line20.X1 = 6.541322!
        Me.Line20.X2 = 7.187156!
        Me.Line20.Y1 = 4.698573!
        Me.Line20.Y2 = 4.448819!
        '
        'Line21
        '
        Me.Line21.Height = 0.260416!
        Me.Line21.Left = 6.541322!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 4.70899!
        Me.Line21.Width = 0.645834!
        Me.Line21.X1 = 6.541322!
        Me.Line21.X2 = 7.187156!
        Me.Line21.Y1 = 4.969406!
        Me.Line21.Y2 = 4.70899!
        '
        'Line22
        '
        Me.Line22.Height = 0.260417!
        Me.Line22.Left = 6.541322!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 4.979823!
        Me.Line22.Width = 0.645834!
        Me.Line22.X1 = 6.541322!
        Me.Line22.X2 = 7.187156!
        Me.Line22.Y1 = 5.24024!
        Me.Line22.Y2 = 4.979823!
        '
        'Line23
        '
        Me.Line23.Height = 0.2611547!
        Me.Line23.Left = 6.541322!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 5.250656!
        Me.Line23.Width = 0.645834!
        Me.Line23.X1 = 6.541322!
        Me.Line23.X2 = 7.187156!
        Me.Line23.Y1 = 5.511811!
        Me.Line23.Y2 = 5.250656!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label26, Me.Label66, Me.Label20, Me.Label21, Me.fldJgyNo_01, Me.fldJgyNo_02, Me.fldJgyNo_03, Me.fldJgyNo_04, Me.fldJgyNo_05, Me.fldJgyNo_06, Me.fldJgyNo_07, Me.fldJgyNo_08, Me.fldJgyNo_09, Me.fldJgyNo_10, Me.Label22, Me.Label23, Me.Label24, Me.fldJgyPostCD, Me.Label27, Me.Label28, Me.fldYear1, Me.Label29, Me.fldMonth1, Me.Label30, Me.fldDay1, Me.Label31, Me.Label32, Me.Label33, Me.fldSyucyouMei, Me.Label50, Me.fldJgyAddress, Me.fldJgyTelephone, Me.fldJgyMei, Me.Label25, Me.fldJgyKanrisyaMei, Me.Label17, Me.fldYear2_01, Me.fldYear2_02, Me.Label18, Me.fldMonth2_01, Me.fldMonth2_02, Me.Label19, Me.CrossSectionBox1, Me.Label4, Me.Label58, Me.Label59, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.fldSeikyuSumH1_01, Me.fldSeikyuSumH1_02, Me.fldSeikyuSumH1_03, Me.fldSeikyuSumH1_04, Me.fldSeikyuSumH1_05, Me.fldSeikyuSumH1_06, Me.fldSeikyuSumH1_07, Me.fldSeikyuSumH1_08, Me.fldSeikyuSumH1_09})
        Me.PageHeader.Height = 4.909449!
        Me.PageHeader.Name = "PageHeader"
        '
        'Label26
        '
        Me.Label26.Height = 0.2500492!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 1.69685!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 16pt; font-weight: bold; text-align: center; vertic" & _
            "al-align: middle; ddo-char-set: 1"
        Me.Label26.Text = "介護給付費・訓練等給付費等請求書"
        Me.Label26.Top = 0.4055118!
        Me.Label26.Width = 3.729167!
        '
        'Label66
        '
        Me.Label66.Height = 0.1979167!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.1144357!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label66.Text = "(様式第一)"
        Me.Label66.Top = 0.0!
        Me.Label66.Width = 0.7916667!
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label20.Height = 2.510417!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.176378!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label20.Text = "請" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "求" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "者"
        Me.Label20.Top = 1.239764!
        Me.Label20.Width = 0.28125!
        '
        'Label21
        '
        Me.Label21.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label21.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label21.Height = 0.2291667!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.457628!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label21.Text = "指定事業所番号"
        Me.Label21.Top = 1.239764!
        Me.Label21.Width = 0.8541667!
        '
        'fldJgyNo_01
        '
        Me.fldJgyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_01.CanGrow = False
        Me.fldJgyNo_01.Height = 0.2291667!
        Me.fldJgyNo_01.Left = 4.311795!
        Me.fldJgyNo_01.MultiLine = False
        Me.fldJgyNo_01.Name = "fldJgyNo_01"
        Me.fldJgyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNo_01.Text = "9"
        Me.fldJgyNo_01.Top = 1.239764!
        Me.fldJgyNo_01.Width = 0.2811182!
        '
        'fldJgyNo_02
        '
        Me.fldJgyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Dot
        Me.fldJgyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNo_02.CanGrow = False
        Me.fldJgyNo_02.Height = 0.2291667!
        Me.fldJgyNo_02.Left = 4.592914!
        Me.fldJgyNo_02.MultiLine = False
        Me.fldJgyNo_02.Name = "fldJgyNo_02"
        Me.fldJgyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.fldJgyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.fldJgyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.fldJgyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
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
        Me.fldJgyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 14pt; text-align: center; vertical-align: middle" & _
            "; ddo-char-set: 1"
        Me.fldJgyNo_06.Text = "9"
        Me.fldJgyNo_06.Top = 1.239764!

    End Sub

End Class
