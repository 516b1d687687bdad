Partial Public Class AReportSJ131_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'fldDecRyoFtn02_04
        '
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
        Me.fldDecRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldDecRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldDecRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldDecRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldDecRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldDecRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyf01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyf01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyf01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyf01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyf01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyf01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyf02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyf02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyf02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyf02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyf02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyf02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyfSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyfSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyfSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyfSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyfSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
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
        Me.fldRcpKigKyfSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldRcpKigKyfSum_06.Text = Nothing
        Me.fldRcpKigKyfSum_06.Top = 5.665945!
        Me.fldRcpKigKyfSum_06.Width = 0.1770833!
        '
        'Label177
        '
        Me.Label177.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label177.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label177.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label177.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label177.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label177.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.Label177.Height = 0.1875!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 0.396!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label177.Text = "自治体助成分請求額"
        Me.Label177.Top = 5.853!
        Me.Label177.Width = 1.052083!
        '
        'fldJctJosRcp01_01
        '
        Me.fldJctJosRcp01_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_01.CanGrow = False
        Me.fldJctJosRcp01_01.Height = 0.1875!
        Me.fldJctJosRcp01_01.Left = 1.448!
        Me.fldJctJosRcp01_01.MultiLine = False
        Me.fldJctJosRcp01_01.Name = "fldJctJosRcp01_01"
        Me.fldJctJosRcp01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldJctJosRcp01_01.Text = Nothing
        Me.fldJctJosRcp01_01.Top = 5.853!
        Me.fldJctJosRcp01_01.Width = 0.1875817!
        '
        'fldJctJosRcp01_02
        '
        Me.fldJctJosRcp01_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_02.CanGrow = False
        Me.fldJctJosRcp01_02.Height = 0.1875!
        Me.fldJctJosRcp01_02.Left = 1.625!
        Me.fldJctJosRcp01_02.MultiLine = False
        Me.fldJctJosRcp01_02.Name = "fldJctJosRcp01_02"
        Me.fldJctJosRcp01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldJctJosRcp01_02.Text = Nothing
        Me.fldJctJosRcp01_02.Top = 5.853!
        Me.fldJctJosRcp01_02.Width = 0.1770833!
        '
        'fldJctJosRcp01_03
        '
        Me.fldJctJosRcp01_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_03.CanGrow = False
        Me.fldJctJosRcp01_03.Height = 0.1875!
        Me.fldJctJosRcp01_03.Left = 1.802!
        Me.fldJctJosRcp01_03.MultiLine = False
        Me.fldJctJosRcp01_03.Name = "fldJctJosRcp01_03"
        Me.fldJctJosRcp01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldJctJosRcp01_03.Text = Nothing
        Me.fldJctJosRcp01_03.Top = 5.853!
        Me.fldJctJosRcp01_03.Width = 0.1770833!
        '
        'fldJctJosRcp01_04
        '
        Me.fldJctJosRcp01_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_04.CanGrow = False
        Me.fldJctJosRcp01_04.Height = 0.1875!
        Me.fldJctJosRcp01_04.Left = 1.979!
        Me.fldJctJosRcp01_04.MultiLine = False
        Me.fldJctJosRcp01_04.Name = "fldJctJosRcp01_04"
        Me.fldJctJosRcp01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldJctJosRcp01_04.Text = Nothing
        Me.fldJctJosRcp01_04.Top = 5.853!
        Me.fldJctJosRcp01_04.Width = 0.1770833!
        '
        'fldJctJosRcp01_05
        '
        Me.fldJctJosRcp01_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_05.CanGrow = False
        Me.fldJctJosRcp01_05.Height = 0.1875!
        Me.fldJctJosRcp01_05.Left = 2.156!
        Me.fldJctJosRcp01_05.MultiLine = False
        Me.fldJctJosRcp01_05.Name = "fldJctJosRcp01_05"
        Me.fldJctJosRcp01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldJctJosRcp01_05.Text = Nothing
        Me.fldJctJosRcp01_05.Top = 5.853!
        Me.fldJctJosRcp01_05.Width = 0.1770833!
        '
        'fldJctJosRcp01_06
        '
        Me.fldJctJosRcp01_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp01_06.CanGrow = False
        Me.fldJctJosRcp01_06.Height = 0.1875!
        Me.fldJctJosRcp01_06.Left = 2.333!
        Me.fldJctJosRcp01_06.MultiLine = False
        Me.fldJctJosRcp01_06.Name = "fldJctJosRcp01_06"
        Me.fldJctJosRcp01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldJctJosRcp01_06.Text = Nothing
        Me.fldJctJosRcp01_06.Top = 5.853!
        Me.fldJctJosRcp01_06.Width = 0.1770833!
        '
        'fldJctJosRcp02_01
        '
        Me.fldJctJosRcp02_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_01.CanGrow = False
        Me.fldJctJosRcp02_01.Height = 0.1875!
        Me.fldJctJosRcp02_01.Left = 2.51!
        Me.fldJctJosRcp02_01.MultiLine = False
        Me.fldJctJosRcp02_01.Name = "fldJctJosRcp02_01"
        Me.fldJctJosRcp02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldJctJosRcp02_01.Text = Nothing
        Me.fldJctJosRcp02_01.Top = 5.853!
        Me.fldJctJosRcp02_01.Width = 0.1876803!
        '
        'fldJctJosRcp02_02
        '
        Me.fldJctJosRcp02_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_02.CanGrow = False
        Me.fldJctJosRcp02_02.Height = 0.1875!
        Me.fldJctJosRcp02_02.Left = 2.687!
        Me.fldJctJosRcp02_02.MultiLine = False
        Me.fldJctJosRcp02_02.Name = "fldJctJosRcp02_02"
        Me.fldJctJosRcp02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldJctJosRcp02_02.Text = Nothing
        Me.fldJctJosRcp02_02.Top = 5.853!
        Me.fldJctJosRcp02_02.Width = 0.1770833!
        '
        'fldJctJosRcp02_03
        '
        Me.fldJctJosRcp02_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_03.CanGrow = False
        Me.fldJctJosRcp02_03.Height = 0.1875!
        Me.fldJctJosRcp02_03.Left = 2.864!
        Me.fldJctJosRcp02_03.MultiLine = False
        Me.fldJctJosRcp02_03.Name = "fldJctJosRcp02_03"
        Me.fldJctJosRcp02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldJctJosRcp02_03.Text = Nothing
        Me.fldJctJosRcp02_03.Top = 5.853!
        Me.fldJctJosRcp02_03.Width = 0.1770833!
        '
        'fldJctJosRcp02_04
        '
        Me.fldJctJosRcp02_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_04.CanGrow = False
        Me.fldJctJosRcp02_04.Height = 0.1875!
        Me.fldJctJosRcp02_04.Left = 3.041!
        Me.fldJctJosRcp02_04.MultiLine = False
        Me.fldJctJosRcp02_04.Name = "fldJctJosRcp02_04"
        Me.fldJctJosRcp02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldJctJosRcp02_04.Text = Nothing
        Me.fldJctJosRcp02_04.Top = 5.853!
        Me.fldJctJosRcp02_04.Width = 0.1770833!
        '
        'fldJctJosRcp02_05
        '
        Me.fldJctJosRcp02_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_05.CanGrow = False
        Me.fldJctJosRcp02_05.Height = 0.1875!
        Me.fldJctJosRcp02_05.Left = 3.218!
        Me.fldJctJosRcp02_05.MultiLine = False
        Me.fldJctJosRcp02_05.Name = "fldJctJosRcp02_05"
        Me.fldJctJosRcp02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldJctJosRcp02_05.Text = Nothing
        Me.fldJctJosRcp02_05.Top = 5.853!
        Me.fldJctJosRcp02_05.Width = 0.1770833!
        '
        'fldJctJosRcp02_06
        '
        Me.fldJctJosRcp02_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcp02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJosRcp02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcp02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
        Me.fldJctJosRcp02_06.CanGrow = False
        Me.fldJctJosRcp02_06.Height = 0.1875!
        Me.fldJctJosRcp02_06.Left = 3.396!
        Me.fldJctJosRcp02_06.MultiLine = False
        Me.fldJctJosRcp02_06.Name = "fldJctJosRcp02_06"
        Me.fldJctJosRcp02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
    " 1"
        Me.fldJctJosRcp02_06.Text = Nothing
        Me.fldJctJosRcp02_06.Top = 5.853!
        Me.fldJctJosRcp02_06.Width = 0.1770833!
        '
        'fldJctJosRcpSum_01
        '
        Me.fldJctJosRcpSum_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJosRcpSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJosRcpSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Double
    End Sub

End Class
