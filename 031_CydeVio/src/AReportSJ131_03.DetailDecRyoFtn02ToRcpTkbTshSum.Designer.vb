Partial Public Class AReportSJ131_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Me.fldDecRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn02_03.CanGrow = False
        Me.fldDecRyoFtn02_03.Height = 0.1875!
        Me.fldDecRyoFtn02_03.Left = 2.864255!
        Me.fldDecRyoFtn02_03.MultiLine = False
        Me.fldDecRyoFtn02_03.Name = "fldDecRyoFtn02_03"
        Me.fldDecRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldDecRyoFtn02_03.Text = Nothing
        Me.fldDecRyoFtn02_03.Top = 5.478445!
        Me.fldDecRyoFtn02_03.Width = 0.1770833!
        '
        'fldDecRyoFtn02_04
        '
        Me.fldDecRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn02_04.CanGrow = False
        Me.fldDecRyoFtn02_04.Height = 0.1875!
        Me.fldDecRyoFtn02_04.Left = 3.041339!
        Me.fldDecRyoFtn02_04.MultiLine = False
        Me.fldDecRyoFtn02_04.Name = "fldDecRyoFtn02_04"
        Me.fldDecRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldDecRyoFtn02_04.Text = Nothing
        Me.fldDecRyoFtn02_04.Top = 5.478445!
        Me.fldDecRyoFtn02_04.Width = 0.1770833!
        '
        'fldDecRyoFtn02_05
        '
        Me.fldDecRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn02_05.CanGrow = False
        Me.fldDecRyoFtn02_05.Height = 0.1875!
        Me.fldDecRyoFtn02_05.Left = 3.218422!
        Me.fldDecRyoFtn02_05.MultiLine = False
        Me.fldDecRyoFtn02_05.Name = "fldDecRyoFtn02_05"
        Me.fldDecRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldDecRyoFtn02_05.Text = Nothing
        Me.fldDecRyoFtn02_05.Top = 5.478445!
        Me.fldDecRyoFtn02_05.Width = 0.1770833!
        '
        'fldDecRyoFtn02_06
        '
        Me.fldDecRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn02_06.CanGrow = False
        Me.fldDecRyoFtn02_06.Height = 0.1875!
        Me.fldDecRyoFtn02_06.Left = 3.395505!
        Me.fldDecRyoFtn02_06.MultiLine = False
        Me.fldDecRyoFtn02_06.Name = "fldDecRyoFtn02_06"
        Me.fldDecRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldDecRyoFtn02_06.Text = Nothing
        Me.fldDecRyoFtn02_06.Top = 5.478445!
        Me.fldDecRyoFtn02_06.Width = 0.1770833!
        '
        'fldDecRyoFtnSum_01
        '
        Me.fldDecRyoFtnSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_01.CanGrow = False
        Me.fldDecRyoFtnSum_01.Height = 0.1875!
        Me.fldDecRyoFtnSum_01.Left = 3.572589!
        Me.fldDecRyoFtnSum_01.MultiLine = False
        Me.fldDecRyoFtnSum_01.Name = "fldDecRyoFtnSum_01"
        Me.fldDecRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldDecRyoFtnSum_01.Text = Nothing
        Me.fldDecRyoFtnSum_01.Top = 5.478445!
        Me.fldDecRyoFtnSum_01.Width = 0.1873851!
        '
        'fldDecRyoFtnSum_02
        '
        Me.fldDecRyoFtnSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtnSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_02.CanGrow = False
        Me.fldDecRyoFtnSum_02.Height = 0.1875!
        Me.fldDecRyoFtnSum_02.Left = 3.749672!
        Me.fldDecRyoFtnSum_02.MultiLine = False
        Me.fldDecRyoFtnSum_02.Name = "fldDecRyoFtnSum_02"
        Me.fldDecRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldDecRyoFtnSum_02.Text = Nothing
        Me.fldDecRyoFtnSum_02.Top = 5.478445!
        Me.fldDecRyoFtnSum_02.Width = 0.1770833!
        '
        'fldDecRyoFtnSum_03
        '
        Me.fldDecRyoFtnSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtnSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_03.CanGrow = False
        Me.fldDecRyoFtnSum_03.Height = 0.1875!
        Me.fldDecRyoFtnSum_03.Left = 3.926755!
        Me.fldDecRyoFtnSum_03.MultiLine = False
        Me.fldDecRyoFtnSum_03.Name = "fldDecRyoFtnSum_03"
        Me.fldDecRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldDecRyoFtnSum_03.Text = Nothing
        Me.fldDecRyoFtnSum_03.Top = 5.478445!
        Me.fldDecRyoFtnSum_03.Width = 0.1770833!
        '
        'fldDecRyoFtnSum_04
        '
        Me.fldDecRyoFtnSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtnSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_04.CanGrow = False
        Me.fldDecRyoFtnSum_04.Height = 0.1875!
        Me.fldDecRyoFtnSum_04.Left = 4.103839!
        Me.fldDecRyoFtnSum_04.MultiLine = False
        Me.fldDecRyoFtnSum_04.Name = "fldDecRyoFtnSum_04"
        Me.fldDecRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldDecRyoFtnSum_04.Text = Nothing
        Me.fldDecRyoFtnSum_04.Top = 5.478445!
        Me.fldDecRyoFtnSum_04.Width = 0.1770833!
        '
        'fldDecRyoFtnSum_05
        '
        Me.fldDecRyoFtnSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtnSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_05.CanGrow = False
        Me.fldDecRyoFtnSum_05.Height = 0.1875!
        Me.fldDecRyoFtnSum_05.Left = 4.280922!
        Me.fldDecRyoFtnSum_05.MultiLine = False
        Me.fldDecRyoFtnSum_05.Name = "fldDecRyoFtnSum_05"
        Me.fldDecRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldDecRyoFtnSum_05.Text = Nothing
        Me.fldDecRyoFtnSum_05.Top = 5.478445!
        Me.fldDecRyoFtnSum_05.Width = 0.1770833!
        '
        'fldDecRyoFtnSum_06
        '
        Me.fldDecRyoFtnSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtnSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_06.CanGrow = False
        Me.fldDecRyoFtnSum_06.Height = 0.1875!
        Me.fldDecRyoFtnSum_06.Left = 4.458005!
        Me.fldDecRyoFtnSum_06.MultiLine = False
        Me.fldDecRyoFtnSum_06.Name = "fldDecRyoFtnSum_06"
        Me.fldDecRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldDecRyoFtnSum_06.Text = Nothing
        Me.fldDecRyoFtnSum_06.Top = 5.478445!
        Me.fldDecRyoFtnSum_06.Width = 0.1770833!
        '
        'Label176
        '
        Me.Label176.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label176.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label176.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label176.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label176.Height = 0.1875!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 0.7913386!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label176.Text = "給付費"
        Me.Label176.Top = 5.665945!
        Me.Label176.Width = 0.65625!
        '
        'fldRcpKigKyf01_01
        '
        Me.fldRcpKigKyf01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf01_01.CanGrow = False
        Me.fldRcpKigKyf01_01.Height = 0.1875!
        Me.fldRcpKigKyf01_01.Left = 1.447589!
        Me.fldRcpKigKyf01_01.MultiLine = False
        Me.fldRcpKigKyf01_01.Name = "fldRcpKigKyf01_01"
        Me.fldRcpKigKyf01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyf01_01.Text = Nothing
        Me.fldRcpKigKyf01_01.Top = 5.665945!
        Me.fldRcpKigKyf01_01.Width = 0.1875817!
        '
        'fldRcpKigKyf01_02
        '
        Me.fldRcpKigKyf01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf01_02.CanGrow = False
        Me.fldRcpKigKyf01_02.Height = 0.1875!
        Me.fldRcpKigKyf01_02.Left = 1.624672!
        Me.fldRcpKigKyf01_02.MultiLine = False
        Me.fldRcpKigKyf01_02.Name = "fldRcpKigKyf01_02"
        Me.fldRcpKigKyf01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyf01_02.Text = Nothing
        Me.fldRcpKigKyf01_02.Top = 5.665945!
        Me.fldRcpKigKyf01_02.Width = 0.1770833!
        '
        'fldRcpKigKyf01_03
        '
        Me.fldRcpKigKyf01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf01_03.CanGrow = False
        Me.fldRcpKigKyf01_03.Height = 0.1875!
        Me.fldRcpKigKyf01_03.Left = 1.801755!
        Me.fldRcpKigKyf01_03.MultiLine = False
        Me.fldRcpKigKyf01_03.Name = "fldRcpKigKyf01_03"
        Me.fldRcpKigKyf01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyf01_03.Text = Nothing
        Me.fldRcpKigKyf01_03.Top = 5.665945!
        Me.fldRcpKigKyf01_03.Width = 0.1770833!
        '
        'fldRcpKigKyf01_04
        '
        Me.fldRcpKigKyf01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf01_04.CanGrow = False
        Me.fldRcpKigKyf01_04.Height = 0.1875!
        Me.fldRcpKigKyf01_04.Left = 1.978839!
        Me.fldRcpKigKyf01_04.MultiLine = False
        Me.fldRcpKigKyf01_04.Name = "fldRcpKigKyf01_04"
        Me.fldRcpKigKyf01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyf01_04.Text = Nothing
        Me.fldRcpKigKyf01_04.Top = 5.665945!
        Me.fldRcpKigKyf01_04.Width = 0.1770833!
        '
        'fldRcpKigKyf01_05
        '
        Me.fldRcpKigKyf01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf01_05.CanGrow = False
        Me.fldRcpKigKyf01_05.Height = 0.1875!
        Me.fldRcpKigKyf01_05.Left = 2.155922!
        Me.fldRcpKigKyf01_05.MultiLine = False
        Me.fldRcpKigKyf01_05.Name = "fldRcpKigKyf01_05"
        Me.fldRcpKigKyf01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyf01_05.Text = Nothing
        Me.fldRcpKigKyf01_05.Top = 5.665945!
        Me.fldRcpKigKyf01_05.Width = 0.1770833!
        '
        'fldRcpKigKyf01_06
        '
        Me.fldRcpKigKyf01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf01_06.CanGrow = False
        Me.fldRcpKigKyf01_06.Height = 0.1875!
        Me.fldRcpKigKyf01_06.Left = 2.333005!
        Me.fldRcpKigKyf01_06.MultiLine = False
        Me.fldRcpKigKyf01_06.Name = "fldRcpKigKyf01_06"
        Me.fldRcpKigKyf01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyf01_06.Text = Nothing
        Me.fldRcpKigKyf01_06.Top = 5.665945!
        Me.fldRcpKigKyf01_06.Width = 0.1770833!
        '
        'fldRcpKigKyf02_01
        '
        Me.fldRcpKigKyf02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf02_01.CanGrow = False
        Me.fldRcpKigKyf02_01.Height = 0.1875!
        Me.fldRcpKigKyf02_01.Left = 2.510089!
        Me.fldRcpKigKyf02_01.MultiLine = False
        Me.fldRcpKigKyf02_01.Name = "fldRcpKigKyf02_01"
        Me.fldRcpKigKyf02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyf02_01.Text = Nothing
        Me.fldRcpKigKyf02_01.Top = 5.665945!
        Me.fldRcpKigKyf02_01.Width = 0.1876803!
        '
        'fldRcpKigKyf02_02
        '
        Me.fldRcpKigKyf02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf02_02.CanGrow = False
        Me.fldRcpKigKyf02_02.Height = 0.1875!
        Me.fldRcpKigKyf02_02.Left = 2.687172!
        Me.fldRcpKigKyf02_02.MultiLine = False
        Me.fldRcpKigKyf02_02.Name = "fldRcpKigKyf02_02"
        Me.fldRcpKigKyf02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyf02_02.Text = Nothing
        Me.fldRcpKigKyf02_02.Top = 5.665945!
        Me.fldRcpKigKyf02_02.Width = 0.1770833!
        '
        'fldRcpKigKyf02_03
        '
        Me.fldRcpKigKyf02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf02_03.CanGrow = False
        Me.fldRcpKigKyf02_03.Height = 0.1875!
        Me.fldRcpKigKyf02_03.Left = 2.864255!
        Me.fldRcpKigKyf02_03.MultiLine = False
        Me.fldRcpKigKyf02_03.Name = "fldRcpKigKyf02_03"
        Me.fldRcpKigKyf02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyf02_03.Text = Nothing
        Me.fldRcpKigKyf02_03.Top = 5.665945!
        Me.fldRcpKigKyf02_03.Width = 0.1770833!
        '
        'fldRcpKigKyf02_04
        '
        Me.fldRcpKigKyf02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf02_04.CanGrow = False
        Me.fldRcpKigKyf02_04.Height = 0.1875!
        Me.fldRcpKigKyf02_04.Left = 3.041339!
        Me.fldRcpKigKyf02_04.MultiLine = False
        Me.fldRcpKigKyf02_04.Name = "fldRcpKigKyf02_04"
        Me.fldRcpKigKyf02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyf02_04.Text = Nothing
        Me.fldRcpKigKyf02_04.Top = 5.665945!
        Me.fldRcpKigKyf02_04.Width = 0.1770833!
        '
        'fldRcpKigKyf02_05
        '
        Me.fldRcpKigKyf02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf02_05.CanGrow = False
        Me.fldRcpKigKyf02_05.Height = 0.1875!
        Me.fldRcpKigKyf02_05.Left = 3.218422!
        Me.fldRcpKigKyf02_05.MultiLine = False
        Me.fldRcpKigKyf02_05.Name = "fldRcpKigKyf02_05"
        Me.fldRcpKigKyf02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyf02_05.Text = Nothing
        Me.fldRcpKigKyf02_05.Top = 5.665945!
        Me.fldRcpKigKyf02_05.Width = 0.1770833!
        '
        'fldRcpKigKyf02_06
        '
        Me.fldRcpKigKyf02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf02_06.CanGrow = False
        Me.fldRcpKigKyf02_06.Height = 0.1875!
        Me.fldRcpKigKyf02_06.Left = 3.395505!
        Me.fldRcpKigKyf02_06.MultiLine = False
        Me.fldRcpKigKyf02_06.Name = "fldRcpKigKyf02_06"
        Me.fldRcpKigKyf02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyf02_06.Text = Nothing
        Me.fldRcpKigKyf02_06.Top = 5.665945!
        Me.fldRcpKigKyf02_06.Width = 0.1770833!
        '
        'fldRcpKigKyfSum_01
        '
        Me.fldRcpKigKyfSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_01.CanGrow = False
        Me.fldRcpKigKyfSum_01.Height = 0.1875!
        Me.fldRcpKigKyfSum_01.Left = 3.572589!
        Me.fldRcpKigKyfSum_01.MultiLine = False
        Me.fldRcpKigKyfSum_01.Name = "fldRcpKigKyfSum_01"
        Me.fldRcpKigKyfSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyfSum_01.Text = Nothing
        Me.fldRcpKigKyfSum_01.Top = 5.665945!
        Me.fldRcpKigKyfSum_01.Width = 0.1873851!
        '
        'fldRcpKigKyfSum_02
        '
        Me.fldRcpKigKyfSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_02.CanGrow = False
        Me.fldRcpKigKyfSum_02.Height = 0.1875!
        Me.fldRcpKigKyfSum_02.Left = 3.749672!
        Me.fldRcpKigKyfSum_02.MultiLine = False
        Me.fldRcpKigKyfSum_02.Name = "fldRcpKigKyfSum_02"
        Me.fldRcpKigKyfSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyfSum_02.Text = Nothing
        Me.fldRcpKigKyfSum_02.Top = 5.665945!
        Me.fldRcpKigKyfSum_02.Width = 0.1770833!
        '
        'fldRcpKigKyfSum_03
        '
        Me.fldRcpKigKyfSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_03.CanGrow = False
        Me.fldRcpKigKyfSum_03.Height = 0.1875!
        Me.fldRcpKigKyfSum_03.Left = 3.926755!
        Me.fldRcpKigKyfSum_03.MultiLine = False
        Me.fldRcpKigKyfSum_03.Name = "fldRcpKigKyfSum_03"
        Me.fldRcpKigKyfSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyfSum_03.Text = Nothing
        Me.fldRcpKigKyfSum_03.Top = 5.665945!
        Me.fldRcpKigKyfSum_03.Width = 0.1770833!
        '
        'fldRcpKigKyfSum_04
        '
        Me.fldRcpKigKyfSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_04.CanGrow = False
        Me.fldRcpKigKyfSum_04.Height = 0.1875!
        Me.fldRcpKigKyfSum_04.Left = 4.103839!
        Me.fldRcpKigKyfSum_04.MultiLine = False
        Me.fldRcpKigKyfSum_04.Name = "fldRcpKigKyfSum_04"
        Me.fldRcpKigKyfSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyfSum_04.Text = Nothing
        Me.fldRcpKigKyfSum_04.Top = 5.665945!
        Me.fldRcpKigKyfSum_04.Width = 0.1770833!
        '
        'fldRcpKigKyfSum_05
        '
        Me.fldRcpKigKyfSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_05.CanGrow = False
        Me.fldRcpKigKyfSum_05.Height = 0.1875!
        Me.fldRcpKigKyfSum_05.Left = 4.280922!
        Me.fldRcpKigKyfSum_05.MultiLine = False
        Me.fldRcpKigKyfSum_05.Name = "fldRcpKigKyfSum_05"
        Me.fldRcpKigKyfSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyfSum_05.Text = Nothing
        Me.fldRcpKigKyfSum_05.Top = 5.665945!
        Me.fldRcpKigKyfSum_05.Width = 0.1770833!
        '
        'fldRcpKigKyfSum_06
        '
        Me.fldRcpKigKyfSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyfSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyfSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyfSum_06.CanGrow = False
        Me.fldRcpKigKyfSum_06.Height = 0.1875!
        Me.fldRcpKigKyfSum_06.Left = 4.458005!
        Me.fldRcpKigKyfSum_06.MultiLine = False
        Me.fldRcpKigKyfSum_06.Name = "fldRcpKigKyfSum_06"
        Me.fldRcpKigKyfSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpKigKyfSum_06.Text = Nothing
        Me.fldRcpKigKyfSum_06.Top = 5.665945!
        Me.fldRcpKigKyfSum_06.Width = 0.1770833!
        '
        'Label195
        '
        Me.Label195.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label195.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label195.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label195.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label195.Height = 0.1875!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 0.7913386!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label195.Text = "特別対策費"
        Me.Label195.Top = 5.853445!
        Me.Label195.Width = 0.65625!
        '
        'fldRcpTkbTsh01_01
        '
        Me.fldRcpTkbTsh01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpTkbTsh01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_01.CanGrow = False
        Me.fldRcpTkbTsh01_01.Height = 0.1875!
        Me.fldRcpTkbTsh01_01.Left = 1.447589!
        Me.fldRcpTkbTsh01_01.MultiLine = False
        Me.fldRcpTkbTsh01_01.Name = "fldRcpTkbTsh01_01"
        Me.fldRcpTkbTsh01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpTkbTsh01_01.Text = Nothing
        Me.fldRcpTkbTsh01_01.Top = 5.853445!
        Me.fldRcpTkbTsh01_01.Width = 0.1875817!
        '
        'fldRcpTkbTsh01_02
        '
        Me.fldRcpTkbTsh01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_02.CanGrow = False
        Me.fldRcpTkbTsh01_02.Height = 0.1875!
        Me.fldRcpTkbTsh01_02.Left = 1.624672!
        Me.fldRcpTkbTsh01_02.MultiLine = False
        Me.fldRcpTkbTsh01_02.Name = "fldRcpTkbTsh01_02"
        Me.fldRcpTkbTsh01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpTkbTsh01_02.Text = Nothing
        Me.fldRcpTkbTsh01_02.Top = 5.853445!
        Me.fldRcpTkbTsh01_02.Width = 0.1770833!
        '
        'fldRcpTkbTsh01_03
        '
        Me.fldRcpTkbTsh01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_03.CanGrow = False
        Me.fldRcpTkbTsh01_03.Height = 0.1875!
        Me.fldRcpTkbTsh01_03.Left = 1.801755!
        Me.fldRcpTkbTsh01_03.MultiLine = False
        Me.fldRcpTkbTsh01_03.Name = "fldRcpTkbTsh01_03"
        Me.fldRcpTkbTsh01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpTkbTsh01_03.Text = Nothing
        Me.fldRcpTkbTsh01_03.Top = 5.853445!
        Me.fldRcpTkbTsh01_03.Width = 0.1770833!
        '
        'fldRcpTkbTsh01_04
        '
        Me.fldRcpTkbTsh01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_04.CanGrow = False
        Me.fldRcpTkbTsh01_04.Height = 0.1875!
        Me.fldRcpTkbTsh01_04.Left = 1.978839!
        Me.fldRcpTkbTsh01_04.MultiLine = False
        Me.fldRcpTkbTsh01_04.Name = "fldRcpTkbTsh01_04"
        Me.fldRcpTkbTsh01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpTkbTsh01_04.Text = Nothing
        Me.fldRcpTkbTsh01_04.Top = 5.853445!
        Me.fldRcpTkbTsh01_04.Width = 0.1770833!
        '
        'fldRcpTkbTsh01_05
        '
        Me.fldRcpTkbTsh01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_05.CanGrow = False
        Me.fldRcpTkbTsh01_05.Height = 0.1875!
        Me.fldRcpTkbTsh01_05.Left = 2.155922!
        Me.fldRcpTkbTsh01_05.MultiLine = False
        Me.fldRcpTkbTsh01_05.Name = "fldRcpTkbTsh01_05"
        Me.fldRcpTkbTsh01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpTkbTsh01_05.Text = Nothing
        Me.fldRcpTkbTsh01_05.Top = 5.853445!
        Me.fldRcpTkbTsh01_05.Width = 0.1770833!
        '
        'fldRcpTkbTsh01_06
        '
        Me.fldRcpTkbTsh01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh01_06.CanGrow = False
        Me.fldRcpTkbTsh01_06.Height = 0.1875!
        Me.fldRcpTkbTsh01_06.Left = 2.333005!
        Me.fldRcpTkbTsh01_06.MultiLine = False
        Me.fldRcpTkbTsh01_06.Name = "fldRcpTkbTsh01_06"
        Me.fldRcpTkbTsh01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpTkbTsh01_06.Text = Nothing
        Me.fldRcpTkbTsh01_06.Top = 5.853445!
        Me.fldRcpTkbTsh01_06.Width = 0.1770833!
        '
        'fldRcpTkbTsh02_01
        '
        Me.fldRcpTkbTsh02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpTkbTsh02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_01.CanGrow = False
        Me.fldRcpTkbTsh02_01.Height = 0.1875!
        Me.fldRcpTkbTsh02_01.Left = 2.510089!
        Me.fldRcpTkbTsh02_01.MultiLine = False
        Me.fldRcpTkbTsh02_01.Name = "fldRcpTkbTsh02_01"
        Me.fldRcpTkbTsh02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpTkbTsh02_01.Text = Nothing
        Me.fldRcpTkbTsh02_01.Top = 5.853445!
        Me.fldRcpTkbTsh02_01.Width = 0.1876803!
        '
        'fldRcpTkbTsh02_02
        '
        Me.fldRcpTkbTsh02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_02.CanGrow = False
        Me.fldRcpTkbTsh02_02.Height = 0.1875!
        Me.fldRcpTkbTsh02_02.Left = 2.687172!
        Me.fldRcpTkbTsh02_02.MultiLine = False
        Me.fldRcpTkbTsh02_02.Name = "fldRcpTkbTsh02_02"
        Me.fldRcpTkbTsh02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpTkbTsh02_02.Text = Nothing
        Me.fldRcpTkbTsh02_02.Top = 5.853445!
        Me.fldRcpTkbTsh02_02.Width = 0.1770833!
        '
        'fldRcpTkbTsh02_03
        '
        Me.fldRcpTkbTsh02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_03.CanGrow = False
        Me.fldRcpTkbTsh02_03.Height = 0.1875!
        Me.fldRcpTkbTsh02_03.Left = 2.864255!
        Me.fldRcpTkbTsh02_03.MultiLine = False
        Me.fldRcpTkbTsh02_03.Name = "fldRcpTkbTsh02_03"
        Me.fldRcpTkbTsh02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpTkbTsh02_03.Text = Nothing
        Me.fldRcpTkbTsh02_03.Top = 5.853445!
        Me.fldRcpTkbTsh02_03.Width = 0.1770833!
        '
        'fldRcpTkbTsh02_04
        '
        Me.fldRcpTkbTsh02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_04.CanGrow = False
        Me.fldRcpTkbTsh02_04.Height = 0.1875!
        Me.fldRcpTkbTsh02_04.Left = 3.041339!
        Me.fldRcpTkbTsh02_04.MultiLine = False
        Me.fldRcpTkbTsh02_04.Name = "fldRcpTkbTsh02_04"
        Me.fldRcpTkbTsh02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpTkbTsh02_04.Text = Nothing
        Me.fldRcpTkbTsh02_04.Top = 5.853445!
        Me.fldRcpTkbTsh02_04.Width = 0.1770833!
        '
        'fldRcpTkbTsh02_05
        '
        Me.fldRcpTkbTsh02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_05.CanGrow = False
        Me.fldRcpTkbTsh02_05.Height = 0.1875!
        Me.fldRcpTkbTsh02_05.Left = 3.218422!
        Me.fldRcpTkbTsh02_05.MultiLine = False
        Me.fldRcpTkbTsh02_05.Name = "fldRcpTkbTsh02_05"
        Me.fldRcpTkbTsh02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpTkbTsh02_05.Text = Nothing
        Me.fldRcpTkbTsh02_05.Top = 5.853445!
        Me.fldRcpTkbTsh02_05.Width = 0.1770833!
        '
        'fldRcpTkbTsh02_06
        '
        Me.fldRcpTkbTsh02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTsh02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTsh02_06.CanGrow = False
        Me.fldRcpTkbTsh02_06.Height = 0.1875!
        Me.fldRcpTkbTsh02_06.Left = 3.395505!
        Me.fldRcpTkbTsh02_06.MultiLine = False
        Me.fldRcpTkbTsh02_06.Name = "fldRcpTkbTsh02_06"
        Me.fldRcpTkbTsh02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpTkbTsh02_06.Text = Nothing
        Me.fldRcpTkbTsh02_06.Top = 5.853445!
        Me.fldRcpTkbTsh02_06.Width = 0.1770833!
        '
        'fldRcpTkbTshSum_01
        '
        Me.fldRcpTkbTshSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpTkbTshSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_01.CanGrow = False
        Me.fldRcpTkbTshSum_01.Height = 0.1875!
        Me.fldRcpTkbTshSum_01.Left = 3.572589!
        Me.fldRcpTkbTshSum_01.MultiLine = False
        Me.fldRcpTkbTshSum_01.Name = "fldRcpTkbTshSum_01"
        Me.fldRcpTkbTshSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
        Me.fldRcpTkbTshSum_01.Text = Nothing
        Me.fldRcpTkbTshSum_01.Top = 5.853445!
        Me.fldRcpTkbTshSum_01.Width = 0.1873851!
        '
        'fldRcpTkbTshSum_02
        '
        Me.fldRcpTkbTshSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpTkbTshSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpTkbTshSum_02.CanGrow = False
        Me.fldRcpTkbTshSum_02.Height = 0.1875!
        Me.fldRcpTkbTshSum_02.Left = 3.749672!
        Me.fldRcpTkbTshSum_02.MultiLine = False
        Me.fldRcpTkbTshSum_02.Name = "fldRcpTkbTshSum_02"
        Me.fldRcpTkbTshSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " &
    "1"
    End Sub
End Class
