Imports YJComPreview

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ121_03
    Inherits ActiveReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Me.Label136.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Height = 0.1875!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 5.343291!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label136.Text = "円/単位"
        Me.Label136.Top = 3.802907!
        Me.Label136.Width = 0.3541667!
        '
        'Label137
        '
        Me.Label137.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label137.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label137.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label137.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label137.Height = 0.1875!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 5.697458!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label137.Text = Nothing
        Me.Label137.Top = 3.802907!
        Me.Label137.Width = 0.1770833!
        '
        'Line6
        '
        Me.Line6.Height = 0.1875!
        Me.Line6.Left = 5.697458!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 3.802907!
        Me.Line6.Width = 0.177083!
        Me.Line6.X1 = 5.874541!
        Me.Line6.X2 = 5.697458!
        Me.Line6.Y1 = 3.802907!
        Me.Line6.Y2 = 3.990407!
        '
        'Label138
        '
        Me.Label138.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label138.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label138.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Height = 0.1875!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 5.874541!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label138.Text = Nothing
        Me.Label138.Top = 3.802907!
        Me.Label138.Width = 0.1770833!
        '
        'Line7
        '
        Me.Line7.Height = 0.1875!
        Me.Line7.Left = 5.874541!
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 3.802907!
        Me.Line7.Width = 0.177083!
        Me.Line7.X1 = 6.051624!
        Me.Line7.X2 = 5.874541!
        Me.Line7.Y1 = 3.802907!
        Me.Line7.Y2 = 3.990407!
        '
        'Label139
        '
        Me.Label139.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label139.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label139.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Height = 0.1875!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 6.051624!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label139.Text = Nothing
        Me.Label139.Top = 3.802907!
        Me.Label139.Width = 0.1770833!
        '
        'Line8
        '
        Me.Line8.Height = 0.1875!
        Me.Line8.Left = 6.051624!
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 3.802907!
        Me.Line8.Width = 0.177084!
        Me.Line8.X1 = 6.228708!
        Me.Line8.X2 = 6.051624!
        Me.Line8.Y1 = 3.802907!
        Me.Line8.Y2 = 3.990407!
        '
        'Label140
        '
        Me.Label140.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label140.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label140.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Height = 0.1875!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 6.228708!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label140.Text = Nothing
        Me.Label140.Top = 3.802907!
        Me.Label140.Width = 0.1770833!
        '
        'Line9
        '
        Me.Line9.Height = 0.1875!
        Me.Line9.Left = 6.228708!
        Me.Line9.LineWeight = 2.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 3.802907!
        Me.Line9.Width = 0.177083!
        Me.Line9.X1 = 6.405791!
        Me.Line9.X2 = 6.228708!
        Me.Line9.Y1 = 3.802907!
        Me.Line9.Y2 = 3.990407!
        '
        'Label141
        '
        Me.Label141.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label141.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label141.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Height = 0.1875!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 6.405791!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label141.Text = Nothing
        Me.Label141.Top = 3.802907!
        Me.Label141.Width = 0.1770833!
        '
        'Line10
        '
        Me.Line10.Height = 0.1875!
        Me.Line10.Left = 6.405791!
        Me.Line10.LineWeight = 2.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 3.802907!
        Me.Line10.Width = 0.177083!
        Me.Line10.X1 = 6.582874!
        Me.Line10.X2 = 6.405791!
        Me.Line10.Y1 = 3.802907!
        Me.Line10.Y2 = 3.990407!
        '
        'Label142
        '
        Me.Label142.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label142.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label142.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label142.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label142.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label142.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label142.Height = 0.1875!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 6.582874!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label142.Text = Nothing
        Me.Label142.Top = 3.802907!
        Me.Label142.Width = 0.1770833!
        '
        'Line11
        '
        Me.Line11.Height = 0.1875!
        Me.Line11.Left = 6.582874!
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 3.802907!
        Me.Line11.Width = 0.177084!
        Me.Line11.X1 = 6.759958!
        Me.Line11.X2 = 6.582874!
        Me.Line11.Y1 = 3.802907!
        Me.Line11.Y2 = 3.990407!
        '
        'Label154
        '
        Me.Label154.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label154.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label154.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label154.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Height = 0.1875!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 0.3952756!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label154.Text = "総費用額"
        Me.Label154.Top = 3.990551!
        Me.Label154.Width = 1.052083!
        '
        'fldHyoTtl01_01
        '
        Me.fldHyoTtl01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoTtl01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_01.CanGrow = False
        Me.fldHyoTtl01_01.Height = 0.1875!
        Me.fldHyoTtl01_01.Left = 1.44736!
        Me.fldHyoTtl01_01.MultiLine = False
        Me.fldHyoTtl01_01.Name = "fldHyoTtl01_01"
        Me.fldHyoTtl01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldHyoTtl01_01.Text = "99"
        Me.fldHyoTtl01_01.Top = 3.990551!
        Me.fldHyoTtl01_01.Width = 0.1875815!
        '
        'fldHyoTtl01_02
        '
        Me.fldHyoTtl01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_02.CanGrow = False
        Me.fldHyoTtl01_02.Height = 0.1875!
        Me.fldHyoTtl01_02.Left = 1.624443!
        Me.fldHyoTtl01_02.MultiLine = False
        Me.fldHyoTtl01_02.Name = "fldHyoTtl01_02"
        Me.fldHyoTtl01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl01_02.Text = Nothing
        Me.fldHyoTtl01_02.Top = 3.990551!
        Me.fldHyoTtl01_02.Width = 0.1770833!
        '
        'fldHyoTtl01_03
        '
        Me.fldHyoTtl01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_03.CanGrow = False
        Me.fldHyoTtl01_03.Height = 0.1875!
        Me.fldHyoTtl01_03.Left = 1.801526!
        Me.fldHyoTtl01_03.MultiLine = False
        Me.fldHyoTtl01_03.Name = "fldHyoTtl01_03"
        Me.fldHyoTtl01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl01_03.Text = Nothing
        Me.fldHyoTtl01_03.Top = 3.990551!
        Me.fldHyoTtl01_03.Width = 0.1770833!
        '
        'fldHyoTtl01_04
        '
        Me.fldHyoTtl01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_04.CanGrow = False
        Me.fldHyoTtl01_04.Height = 0.1875!
        Me.fldHyoTtl01_04.Left = 1.97861!
        Me.fldHyoTtl01_04.MultiLine = False
        Me.fldHyoTtl01_04.Name = "fldHyoTtl01_04"
        Me.fldHyoTtl01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl01_04.Text = Nothing
        Me.fldHyoTtl01_04.Top = 3.990551!
        Me.fldHyoTtl01_04.Width = 0.1770833!
        '
        'fldHyoTtl01_05
        '
        Me.fldHyoTtl01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_05.CanGrow = False
        Me.fldHyoTtl01_05.Height = 0.1875!
        Me.fldHyoTtl01_05.Left = 2.155693!
        Me.fldHyoTtl01_05.MultiLine = False
        Me.fldHyoTtl01_05.Name = "fldHyoTtl01_05"
        Me.fldHyoTtl01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl01_05.Text = Nothing
        Me.fldHyoTtl01_05.Top = 3.990551!
        Me.fldHyoTtl01_05.Width = 0.1770833!
        '
        'fldHyoTtl01_06
        '
        Me.fldHyoTtl01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl01_06.CanGrow = False
        Me.fldHyoTtl01_06.Height = 0.1875!
        Me.fldHyoTtl01_06.Left = 2.332776!
        Me.fldHyoTtl01_06.MultiLine = False
        Me.fldHyoTtl01_06.Name = "fldHyoTtl01_06"
        Me.fldHyoTtl01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl01_06.Text = Nothing
        Me.fldHyoTtl01_06.Top = 3.990551!
        Me.fldHyoTtl01_06.Width = 0.1770833!
        '
        'fldHyoTtl02_01
        '
        Me.fldHyoTtl02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoTtl02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_01.CanGrow = False
        Me.fldHyoTtl02_01.Height = 0.1875!
        Me.fldHyoTtl02_01.Left = 2.50986!
        Me.fldHyoTtl02_01.MultiLine = False
        Me.fldHyoTtl02_01.Name = "fldHyoTtl02_01"
        Me.fldHyoTtl02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl02_01.Text = "99"
        Me.fldHyoTtl02_01.Top = 3.990551!
        Me.fldHyoTtl02_01.Width = 0.1876801!
        '
        'fldHyoTtl02_02
        '
        Me.fldHyoTtl02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_02.CanGrow = False
        Me.fldHyoTtl02_02.Height = 0.1875!
        Me.fldHyoTtl02_02.Left = 2.686943!
        Me.fldHyoTtl02_02.MultiLine = False
        Me.fldHyoTtl02_02.Name = "fldHyoTtl02_02"
        Me.fldHyoTtl02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl02_02.Text = Nothing
        Me.fldHyoTtl02_02.Top = 3.990551!
        Me.fldHyoTtl02_02.Width = 0.1770833!
        '
        'fldHyoTtl02_03
        '
        Me.fldHyoTtl02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_03.CanGrow = False
        Me.fldHyoTtl02_03.Height = 0.1875!
        Me.fldHyoTtl02_03.Left = 2.864026!
        Me.fldHyoTtl02_03.MultiLine = False
        Me.fldHyoTtl02_03.Name = "fldHyoTtl02_03"
        Me.fldHyoTtl02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl02_03.Text = Nothing
        Me.fldHyoTtl02_03.Top = 3.990551!
        Me.fldHyoTtl02_03.Width = 0.1770833!
        '
        'fldHyoTtl02_04
        '
        Me.fldHyoTtl02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_04.CanGrow = False
        Me.fldHyoTtl02_04.Height = 0.1875!
        Me.fldHyoTtl02_04.Left = 3.04111!
        Me.fldHyoTtl02_04.MultiLine = False
        Me.fldHyoTtl02_04.Name = "fldHyoTtl02_04"
        Me.fldHyoTtl02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl02_04.Text = Nothing
        Me.fldHyoTtl02_04.Top = 3.990551!
        Me.fldHyoTtl02_04.Width = 0.1770833!
        '
        'fldHyoTtl02_05
        '
        Me.fldHyoTtl02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_05.CanGrow = False
        Me.fldHyoTtl02_05.Height = 0.1875!
        Me.fldHyoTtl02_05.Left = 3.218193!
        Me.fldHyoTtl02_05.MultiLine = False
        Me.fldHyoTtl02_05.Name = "fldHyoTtl02_05"
        Me.fldHyoTtl02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl02_05.Text = Nothing
        Me.fldHyoTtl02_05.Top = 3.990551!
        Me.fldHyoTtl02_05.Width = 0.1770833!
        '
        'fldHyoTtl02_06
        '
        Me.fldHyoTtl02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl02_06.CanGrow = False
        Me.fldHyoTtl02_06.Height = 0.1875!
        Me.fldHyoTtl02_06.Left = 3.395276!
        Me.fldHyoTtl02_06.MultiLine = False
        Me.fldHyoTtl02_06.Name = "fldHyoTtl02_06"
        Me.fldHyoTtl02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl02_06.Text = Nothing
        Me.fldHyoTtl02_06.Top = 3.990551!
        Me.fldHyoTtl02_06.Width = 0.1770833!
        '
        'fldHyoTtl03_01
        '
        Me.fldHyoTtl03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoTtl03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_01.CanGrow = False
        Me.fldHyoTtl03_01.Height = 0.1875!
        Me.fldHyoTtl03_01.Left = 3.57236!
        Me.fldHyoTtl03_01.MultiLine = False
        Me.fldHyoTtl03_01.Name = "fldHyoTtl03_01"
        Me.fldHyoTtl03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl03_01.Text = "99"
        Me.fldHyoTtl03_01.Top = 3.990551!
        Me.fldHyoTtl03_01.Width = 0.1873849!
        '
        'fldHyoTtl03_02
        '
        Me.fldHyoTtl03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_02.CanGrow = False
        Me.fldHyoTtl03_02.Height = 0.1875!
        Me.fldHyoTtl03_02.Left = 3.749443!
        Me.fldHyoTtl03_02.MultiLine = False
        Me.fldHyoTtl03_02.Name = "fldHyoTtl03_02"
        Me.fldHyoTtl03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl03_02.Text = Nothing
        Me.fldHyoTtl03_02.Top = 3.990551!
        Me.fldHyoTtl03_02.Width = 0.1770833!
        '
        'fldHyoTtl03_03
        '
        Me.fldHyoTtl03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_03.CanGrow = False
        Me.fldHyoTtl03_03.Height = 0.1875!
        Me.fldHyoTtl03_03.Left = 3.926526!
        Me.fldHyoTtl03_03.MultiLine = False
        Me.fldHyoTtl03_03.Name = "fldHyoTtl03_03"
        Me.fldHyoTtl03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl03_03.Text = Nothing
        Me.fldHyoTtl03_03.Top = 3.990551!
        Me.fldHyoTtl03_03.Width = 0.1770833!
        '
        'fldHyoTtl03_04
        '
        Me.fldHyoTtl03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_04.CanGrow = False
        Me.fldHyoTtl03_04.Height = 0.1875!
        Me.fldHyoTtl03_04.Left = 4.10361!
        Me.fldHyoTtl03_04.MultiLine = False
        Me.fldHyoTtl03_04.Name = "fldHyoTtl03_04"
        Me.fldHyoTtl03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl03_04.Text = Nothing
        Me.fldHyoTtl03_04.Top = 3.990551!
        Me.fldHyoTtl03_04.Width = 0.1770833!
        '
        'fldHyoTtl03_05
        '
        Me.fldHyoTtl03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_05.CanGrow = False
        Me.fldHyoTtl03_05.Height = 0.1875!
        Me.fldHyoTtl03_05.Left = 4.280693!
        Me.fldHyoTtl03_05.MultiLine = False
        Me.fldHyoTtl03_05.Name = "fldHyoTtl03_05"
        Me.fldHyoTtl03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl03_05.Text = Nothing
        Me.fldHyoTtl03_05.Top = 3.990551!
        Me.fldHyoTtl03_05.Width = 0.1770833!
        '
        'fldHyoTtl03_06
        '
        Me.fldHyoTtl03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_06.CanGrow = False
        Me.fldHyoTtl03_06.Height = 0.1875!
        Me.fldHyoTtl03_06.Left = 4.457776!
        Me.fldHyoTtl03_06.MultiLine = False
        Me.fldHyoTtl03_06.Name = "fldHyoTtl03_06"
        Me.fldHyoTtl03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl03_06.Text = Nothing
        Me.fldHyoTtl03_06.Top = 3.990551!
        Me.fldHyoTtl03_06.Width = 0.1770833!
        '
        'fldHyoTtl04_01
        '
        Me.fldHyoTtl04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoTtl04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_01.CanGrow = False
        Me.fldHyoTtl04_01.Height = 0.1875!
        Me.fldHyoTtl04_01.Left = 4.63486!
        Me.fldHyoTtl04_01.MultiLine = False
        Me.fldHyoTtl04_01.Name = "fldHyoTtl04_01"
        Me.fldHyoTtl04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl04_01.Text = "99"
        Me.fldHyoTtl04_01.Top = 3.990551!
        Me.fldHyoTtl04_01.Width = 0.1874831!
        '
        'fldHyoTtl04_02
        '
        Me.fldHyoTtl04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_02.CanGrow = False
        Me.fldHyoTtl04_02.Height = 0.1875!
        Me.fldHyoTtl04_02.Left = 4.811943!
        Me.fldHyoTtl04_02.MultiLine = False
        Me.fldHyoTtl04_02.Name = "fldHyoTtl04_02"
        Me.fldHyoTtl04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl04_02.Text = Nothing
        Me.fldHyoTtl04_02.Top = 3.990551!
        Me.fldHyoTtl04_02.Width = 0.1770833!
        '
        'fldHyoTtl04_03
        '
        Me.fldHyoTtl04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_03.CanGrow = False
        Me.fldHyoTtl04_03.Height = 0.1875!
        Me.fldHyoTtl04_03.Left = 4.989026!
        Me.fldHyoTtl04_03.MultiLine = False
        Me.fldHyoTtl04_03.Name = "fldHyoTtl04_03"
        Me.fldHyoTtl04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl04_03.Text = Nothing
        Me.fldHyoTtl04_03.Top = 3.990551!
        Me.fldHyoTtl04_03.Width = 0.1770833!
        '
        'fldHyoTtl04_04
        '
        Me.fldHyoTtl04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_04.CanGrow = False
        Me.fldHyoTtl04_04.Height = 0.1875!
        Me.fldHyoTtl04_04.Left = 5.16611!
        Me.fldHyoTtl04_04.MultiLine = False
        Me.fldHyoTtl04_04.Name = "fldHyoTtl04_04"
        Me.fldHyoTtl04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl04_04.Text = Nothing
        Me.fldHyoTtl04_04.Top = 3.990551!
        Me.fldHyoTtl04_04.Width = 0.1770833!
        '
        'fldHyoTtl04_05
        '
        Me.fldHyoTtl04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_05.CanGrow = False
        Me.fldHyoTtl04_05.Height = 0.1875!
        Me.fldHyoTtl04_05.Left = 5.343193!
        Me.fldHyoTtl04_05.MultiLine = False
        Me.fldHyoTtl04_05.Name = "fldHyoTtl04_05"
        Me.fldHyoTtl04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl04_05.Text = Nothing
        Me.fldHyoTtl04_05.Top = 3.990551!
        Me.fldHyoTtl04_05.Width = 0.1770833!
        '
        'fldHyoTtl04_06
        '
        Me.fldHyoTtl04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_06.CanGrow = False
        Me.fldHyoTtl04_06.Height = 0.1875!
        Me.fldHyoTtl04_06.Left = 5.520276!
        Me.fldHyoTtl04_06.MultiLine = False
        Me.fldHyoTtl04_06.Name = "fldHyoTtl04_06"
        Me.fldHyoTtl04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtl04_06.Text = Nothing
        Me.fldHyoTtl04_06.Top = 3.990551!
        Me.fldHyoTtl04_06.Width = 0.1770833!
        '
        'fldHyoTtlSum_01
        '
        Me.fldHyoTtlSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoTtlSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_01.CanGrow = False
        Me.fldHyoTtlSum_01.Height = 0.1875!
        Me.fldHyoTtlSum_01.Left = 5.69736!
        Me.fldHyoTtlSum_01.MultiLine = False
        Me.fldHyoTtlSum_01.Name = "fldHyoTtlSum_01"
        Me.fldHyoTtlSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtlSum_01.Text = "99"
        Me.fldHyoTtlSum_01.Top = 3.990551!
        Me.fldHyoTtlSum_01.Width = 0.1875818!
        '
        'fldHyoTtlSum_02
        '
        Me.fldHyoTtlSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_02.CanGrow = False
        Me.fldHyoTtlSum_02.Height = 0.1875!
        Me.fldHyoTtlSum_02.Left = 5.874443!
        Me.fldHyoTtlSum_02.MultiLine = False
        Me.fldHyoTtlSum_02.Name = "fldHyoTtlSum_02"
        Me.fldHyoTtlSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtlSum_02.Text = Nothing
        Me.fldHyoTtlSum_02.Top = 3.990551!
        Me.fldHyoTtlSum_02.Width = 0.1770833!
        '
        'fldHyoTtlSum_03
        '
        Me.fldHyoTtlSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_03.CanGrow = False
        Me.fldHyoTtlSum_03.Height = 0.1875!
        Me.fldHyoTtlSum_03.Left = 6.051526!
        Me.fldHyoTtlSum_03.MultiLine = False
        Me.fldHyoTtlSum_03.Name = "fldHyoTtlSum_03"
        Me.fldHyoTtlSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtlSum_03.Text = Nothing
        Me.fldHyoTtlSum_03.Top = 3.990551!
        Me.fldHyoTtlSum_03.Width = 0.1770833!
        '
        'fldHyoTtlSum_04
        '
        Me.fldHyoTtlSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_04.CanGrow = False
        Me.fldHyoTtlSum_04.Height = 0.1875!
        Me.fldHyoTtlSum_04.Left = 6.22861!
        Me.fldHyoTtlSum_04.MultiLine = False
        Me.fldHyoTtlSum_04.Name = "fldHyoTtlSum_04"
        Me.fldHyoTtlSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtlSum_04.Text = Nothing
        Me.fldHyoTtlSum_04.Top = 3.990551!
        Me.fldHyoTtlSum_04.Width = 0.1770833!
        '
        'fldHyoTtlSum_05
        '
        Me.fldHyoTtlSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_05.CanGrow = False
        Me.fldHyoTtlSum_05.Height = 0.1875!
        Me.fldHyoTtlSum_05.Left = 6.405693!
        Me.fldHyoTtlSum_05.MultiLine = False
        Me.fldHyoTtlSum_05.Name = "fldHyoTtlSum_05"
        Me.fldHyoTtlSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtlSum_05.Text = Nothing
        Me.fldHyoTtlSum_05.Top = 3.990551!
        Me.fldHyoTtlSum_05.Width = 0.1770833!
        '
        'fldHyoTtlSum_06
        '
        Me.fldHyoTtlSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoTtlSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_06.CanGrow = False
        Me.fldHyoTtlSum_06.Height = 0.1875!
        Me.fldHyoTtlSum_06.Left = 6.582776!
        Me.fldHyoTtlSum_06.MultiLine = False
        Me.fldHyoTtlSum_06.Name = "fldHyoTtlSum_06"
        Me.fldHyoTtlSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldHyoTtlSum_06.Text = Nothing
        Me.fldHyoTtlSum_06.Top = 3.990551!
        Me.fldHyoTtlSum_06.Width = 0.1770833!
        '
        'Label155
        '
        Me.Label155.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label155.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label155.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label155.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label155.Height = 0.1873494!
        Me.Label155.HyperLink = Nothing
        Me.Label155.Left = 0.3952756!
        Me.Label155.Name = "Label155"
        Me.Label155.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle; " &
    "ddo-char-set: 1; ddo-font-vertical: none"
        Me.Label155.Text = "１割相当額"
        Me.Label155.Top = 4.178051!
        Me.Label155.Width = 1.051181!
        '
        'fldKyfSky01_01
        '
        Me.fldKyfSky01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_01.CanGrow = False
        Me.fldKyfSky01_01.Height = 0.1875!
        Me.fldKyfSky01_01.Left = 1.44736!
        Me.fldKyfSky01_01.MultiLine = False
        Me.fldKyfSky01_01.Name = "fldKyfSky01_01"
        Me.fldKyfSky01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldKyfSky01_01.Text = Nothing
        Me.fldKyfSky01_01.Top = 4.178051!
        Me.fldKyfSky01_01.Width = 0.1875815!
        '
        'fldKyfSky01_02
        '
        Me.fldKyfSky01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_02.CanGrow = False
        Me.fldKyfSky01_02.Height = 0.1875!
        Me.fldKyfSky01_02.Left = 1.624443!
        Me.fldKyfSky01_02.MultiLine = False
        Me.fldKyfSky01_02.Name = "fldKyfSky01_02"
        Me.fldKyfSky01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldKyfSky01_02.Text = Nothing
        Me.fldKyfSky01_02.Top = 4.178051!
        Me.fldKyfSky01_02.Width = 0.1770833!
        '
        'fldKyfSky01_03
        '
        Me.fldKyfSky01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_03.CanGrow = False
        Me.fldKyfSky01_03.Height = 0.1875!
        Me.fldKyfSky01_03.Left = 1.801526!
        Me.fldKyfSky01_03.MultiLine = False
        Me.fldKyfSky01_03.Name = "fldKyfSky01_03"
        Me.fldKyfSky01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldKyfSky01_03.Text = Nothing
        Me.fldKyfSky01_03.Top = 4.178051!
        Me.fldKyfSky01_03.Width = 0.1770833!
        '
        'fldKyfSky01_04
        '
        Me.fldKyfSky01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_04.CanGrow = False
        Me.fldKyfSky01_04.Height = 0.1875!
        Me.fldKyfSky01_04.Left = 1.97861!
        Me.fldKyfSky01_04.MultiLine = False
        Me.fldKyfSky01_04.Name = "fldKyfSky01_04"
        Me.fldKyfSky01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldKyfSky01_04.Text = Nothing
        Me.fldKyfSky01_04.Top = 4.178051!
        Me.fldKyfSky01_04.Width = 0.1770833!
    End Sub

End Class
