Partial Public Class AReportSJ131_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは Active Reports デザイナで必要です。
    'Active Reports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'fldCyoRyoFtn01_05
        '
        Me.fldCyoRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCyoRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_05.CanGrow = false
        Me.fldCyoRyoFtn01_05.Height = 0.1875!
        Me.fldCyoRyoFtn01_05.Left = 2.155791!
        Me.fldCyoRyoFtn01_05.MultiLine = false
        Me.fldCyoRyoFtn01_05.Name = "fldCyoRyoFtn01_05"
        Me.fldCyoRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn01_05.Text = Nothing
        Me.fldCyoRyoFtn01_05.Top = 5.291044!
        Me.fldCyoRyoFtn01_05.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_06
        '
        Me.fldCyoRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCyoRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCyoRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_06.CanGrow = false
        Me.fldCyoRyoFtn01_06.Height = 0.1875!
        Me.fldCyoRyoFtn01_06.Left = 2.332874!
        Me.fldCyoRyoFtn01_06.MultiLine = false
        Me.fldCyoRyoFtn01_06.Name = "fldCyoRyoFtn01_06"
        Me.fldCyoRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn01_06.Text = Nothing
        Me.fldCyoRyoFtn01_06.Top = 5.291044!
        Me.fldCyoRyoFtn01_06.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_01
        '
        Me.fldCyoRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCyoRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCyoRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_01.CanGrow = false
        Me.fldCyoRyoFtn02_01.Height = 0.1875!
        Me.fldCyoRyoFtn02_01.Left = 2.509958!
        Me.fldCyoRyoFtn02_01.MultiLine = false
        Me.fldCyoRyoFtn02_01.Name = "fldCyoRyoFtn02_01"
        Me.fldCyoRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn02_01.Text = Nothing
        Me.fldCyoRyoFtn02_01.Top = 5.291044!
        Me.fldCyoRyoFtn02_01.Width = 0.1876803!
        '
        'fldCyoRyoFtn02_02
        '
        Me.fldCyoRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCyoRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCyoRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_02.CanGrow = false
        Me.fldCyoRyoFtn02_02.Height = 0.1875!
        Me.fldCyoRyoFtn02_02.Left = 2.687041!
        Me.fldCyoRyoFtn02_02.MultiLine = false
        Me.fldCyoRyoFtn02_02.Name = "fldCyoRyoFtn02_02"
        Me.fldCyoRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn02_02.Text = Nothing
        Me.fldCyoRyoFtn02_02.Top = 5.291044!
        Me.fldCyoRyoFtn02_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_03
        '
        Me.fldCyoRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCyoRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCyoRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_03.CanGrow = false
        Me.fldCyoRyoFtn02_03.Height = 0.1875!
        Me.fldCyoRyoFtn02_03.Left = 2.864124!
        Me.fldCyoRyoFtn02_03.MultiLine = false
        Me.fldCyoRyoFtn02_03.Name = "fldCyoRyoFtn02_03"
        Me.fldCyoRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn02_03.Text = Nothing
        Me.fldCyoRyoFtn02_03.Top = 5.291044!
        Me.fldCyoRyoFtn02_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_04
        '
        Me.fldCyoRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCyoRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCyoRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_04.CanGrow = false
        Me.fldCyoRyoFtn02_04.Height = 0.1875!
        Me.fldCyoRyoFtn02_04.Left = 3.041208!
        Me.fldCyoRyoFtn02_04.MultiLine = false
        Me.fldCyoRyoFtn02_04.Name = "fldCyoRyoFtn02_04"
        Me.fldCyoRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn02_04.Text = Nothing
        Me.fldCyoRyoFtn02_04.Top = 5.291044!
        Me.fldCyoRyoFtn02_04.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_05
        '
        Me.fldCyoRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCyoRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCyoRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_05.CanGrow = false
        Me.fldCyoRyoFtn02_05.Height = 0.1875!
        Me.fldCyoRyoFtn02_05.Left = 3.218291!
        Me.fldCyoRyoFtn02_05.MultiLine = false
        Me.fldCyoRyoFtn02_05.Name = "fldCyoRyoFtn02_05"
        Me.fldCyoRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn02_05.Text = Nothing
        Me.fldCyoRyoFtn02_05.Top = 5.291044!
        Me.fldCyoRyoFtn02_05.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_06
        '
        Me.fldCyoRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCyoRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldCyoRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_06.CanGrow = false
        Me.fldCyoRyoFtn02_06.Height = 0.1875!
        Me.fldCyoRyoFtn02_06.Left = 3.395374!
        Me.fldCyoRyoFtn02_06.MultiLine = false
        Me.fldCyoRyoFtn02_06.Name = "fldCyoRyoFtn02_06"
        Me.fldCyoRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn02_06.Text = Nothing
        Me.fldCyoRyoFtn02_06.Top = 5.291044!
        Me.fldCyoRyoFtn02_06.Width = 0.1770833!
        '
        'Label175
        '
        Me.Label175.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label175.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label175.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label175.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label175.Height = 0.1875!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 0.395374!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 6pt; text-align: center; vertical-align: middle"
        Me.Label175.Text = "上限額管理後利用者負担額"
        Me.Label175.Top = 5.478544!
        Me.Label175.Width = 1.052083!
        '
        'fldJgkRyoFtn01_01
        '
        Me.fldJgkRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_01.CanGrow = false
        Me.fldJgkRyoFtn01_01.Height = 0.1875!
        Me.fldJgkRyoFtn01_01.Left = 1.447458!
        Me.fldJgkRyoFtn01_01.MultiLine = false
        Me.fldJgkRyoFtn01_01.Name = "fldJgkRyoFtn01_01"
        Me.fldJgkRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn01_01.Text = Nothing
        Me.fldJgkRyoFtn01_01.Top = 5.478544!
        Me.fldJgkRyoFtn01_01.Width = 0.1875817!
        '
        'fldJgkRyoFtn01_02
        '
        Me.fldJgkRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_02.CanGrow = false
        Me.fldJgkRyoFtn01_02.Height = 0.1875!
        Me.fldJgkRyoFtn01_02.Left = 1.624541!
        Me.fldJgkRyoFtn01_02.MultiLine = false
        Me.fldJgkRyoFtn01_02.Name = "fldJgkRyoFtn01_02"
        Me.fldJgkRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn01_02.Text = Nothing
        Me.fldJgkRyoFtn01_02.Top = 5.478544!
        Me.fldJgkRyoFtn01_02.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_03
        '
        Me.fldJgkRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_03.CanGrow = false
        Me.fldJgkRyoFtn01_03.Height = 0.1875!
        Me.fldJgkRyoFtn01_03.Left = 1.801624!
        Me.fldJgkRyoFtn01_03.MultiLine = false
        Me.fldJgkRyoFtn01_03.Name = "fldJgkRyoFtn01_03"
        Me.fldJgkRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn01_03.Text = Nothing
        Me.fldJgkRyoFtn01_03.Top = 5.478544!
        Me.fldJgkRyoFtn01_03.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_04
        '
        Me.fldJgkRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_04.CanGrow = false
        Me.fldJgkRyoFtn01_04.Height = 0.1875!
        Me.fldJgkRyoFtn01_04.Left = 1.978708!
        Me.fldJgkRyoFtn01_04.MultiLine = false
        Me.fldJgkRyoFtn01_04.Name = "fldJgkRyoFtn01_04"
        Me.fldJgkRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn01_04.Text = Nothing
        Me.fldJgkRyoFtn01_04.Top = 5.478544!
        Me.fldJgkRyoFtn01_04.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_05
        '
        Me.fldJgkRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_05.CanGrow = false
        Me.fldJgkRyoFtn01_05.Height = 0.1875!
        Me.fldJgkRyoFtn01_05.Left = 2.155791!
        Me.fldJgkRyoFtn01_05.MultiLine = false
        Me.fldJgkRyoFtn01_05.Name = "fldJgkRyoFtn01_05"
        Me.fldJgkRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn01_05.Text = Nothing
        Me.fldJgkRyoFtn01_05.Top = 5.478544!
        Me.fldJgkRyoFtn01_05.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_06
        '
        Me.fldJgkRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_06.CanGrow = false
        Me.fldJgkRyoFtn01_06.Height = 0.1875!
        Me.fldJgkRyoFtn01_06.Left = 2.332874!
        Me.fldJgkRyoFtn01_06.MultiLine = false
        Me.fldJgkRyoFtn01_06.Name = "fldJgkRyoFtn01_06"
        Me.fldJgkRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn01_06.Text = Nothing
        Me.fldJgkRyoFtn01_06.Top = 5.478544!
        Me.fldJgkRyoFtn01_06.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_01
        '
        Me.fldJgkRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_01.CanGrow = false
        Me.fldJgkRyoFtn02_01.Height = 0.1875!
        Me.fldJgkRyoFtn02_01.Left = 2.509958!
        Me.fldJgkRyoFtn02_01.MultiLine = false
        Me.fldJgkRyoFtn02_01.Name = "fldJgkRyoFtn02_01"
        Me.fldJgkRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn02_01.Text = Nothing
        Me.fldJgkRyoFtn02_01.Top = 5.478544!
        Me.fldJgkRyoFtn02_01.Width = 0.1876803!
        '
        'fldJgkRyoFtn02_02
        '
        Me.fldJgkRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_02.CanGrow = false
        Me.fldJgkRyoFtn02_02.Height = 0.1875!
        Me.fldJgkRyoFtn02_02.Left = 2.687041!
        Me.fldJgkRyoFtn02_02.MultiLine = false
        Me.fldJgkRyoFtn02_02.Name = "fldJgkRyoFtn02_02"
        Me.fldJgkRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn02_02.Text = Nothing
        Me.fldJgkRyoFtn02_02.Top = 5.478544!
        Me.fldJgkRyoFtn02_02.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_03
        '
        Me.fldJgkRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_03.CanGrow = false
        Me.fldJgkRyoFtn02_03.Height = 0.1875!
        Me.fldJgkRyoFtn02_03.Left = 2.864124!
        Me.fldJgkRyoFtn02_03.MultiLine = false
        Me.fldJgkRyoFtn02_03.Name = "fldJgkRyoFtn02_03"
        Me.fldJgkRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn02_03.Text = Nothing
        Me.fldJgkRyoFtn02_03.Top = 5.478544!
        Me.fldJgkRyoFtn02_03.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_04
        '
        Me.fldJgkRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_04.CanGrow = false
        Me.fldJgkRyoFtn02_04.Height = 0.1875!
        Me.fldJgkRyoFtn02_04.Left = 3.041208!
        Me.fldJgkRyoFtn02_04.MultiLine = false
        Me.fldJgkRyoFtn02_04.Name = "fldJgkRyoFtn02_04"
        Me.fldJgkRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn02_04.Text = Nothing
        Me.fldJgkRyoFtn02_04.Top = 5.478544!
        Me.fldJgkRyoFtn02_04.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_05
        '
        Me.fldJgkRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_05.CanGrow = false
        Me.fldJgkRyoFtn02_05.Height = 0.1875!
        Me.fldJgkRyoFtn02_05.Left = 3.218291!
        Me.fldJgkRyoFtn02_05.MultiLine = false
        Me.fldJgkRyoFtn02_05.Name = "fldJgkRyoFtn02_05"
        Me.fldJgkRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn02_05.Text = Nothing
        Me.fldJgkRyoFtn02_05.Top = 5.478544!
        Me.fldJgkRyoFtn02_05.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_06
        '
        Me.fldJgkRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldJgkRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_06.CanGrow = false
        Me.fldJgkRyoFtn02_06.Height = 0.1875!
        Me.fldJgkRyoFtn02_06.Left = 3.395374!
        Me.fldJgkRyoFtn02_06.MultiLine = false
        Me.fldJgkRyoFtn02_06.Name = "fldJgkRyoFtn02_06"
        Me.fldJgkRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn02_06.Text = Nothing
        Me.fldJgkRyoFtn02_06.Top = 5.478544!
        Me.fldJgkRyoFtn02_06.Width = 0.1770833!
        '
        'Label186
        '
        Me.Label186.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label186.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label186.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label186.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label186.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label186.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label186.Height = 0.4166667!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 0.207874!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label186.Text = "日中介護等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "支援加算欄"
        Me.Label186.Top = 2.978544!
        Me.Label186.Width = 0.4480315!
        '
        'Label187
        '
        Me.Label187.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label187.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label187.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label187.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label187.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label187.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label187.Height = 0.4166667!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 0.6557907!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label187.Text = "日中活動先事業所"
        Me.Label187.Top = 2.978544!
        Me.Label187.Width = 0.7918472!
        '
        'Label188
        '
        Me.Label188.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label188.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label188.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label188.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label188.Height = 0.2083333!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 1.447638!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label188.Text = "指定事業所番号"
        Me.Label188.Top = 2.97874!
        Me.Label188.Width = 1.062205!
        '
        'Label189
        '
        Me.Label189.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label189.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label189.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label189.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label189.Height = 0.2083333!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 1.447638!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label189.Text = "事業所名称"
        Me.Label189.Top = 3.187008!
        Me.Label189.Width = 0.7913386!
        '
        'fldNKJgyNo_01
        '
        Me.fldNKJgyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKJgyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKJgyNo_01.CanGrow = false
        Me.fldNKJgyNo_01.Height = 0.2083333!
        Me.fldNKJgyNo_01.Left = 2.509958!
        Me.fldNKJgyNo_01.MultiLine = false
        Me.fldNKJgyNo_01.Name = "fldNKJgyNo_01"
        Me.fldNKJgyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNKJgyNo_01.Text = Nothing
        Me.fldNKJgyNo_01.Top = 2.978544!
        Me.fldNKJgyNo_01.Width = 0.1770833!
        '
        'fldNKJgyNo_02
        '
        Me.fldNKJgyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKJgyNo_02.CanGrow = false
        Me.fldNKJgyNo_02.Height = 0.2083333!
        Me.fldNKJgyNo_02.Left = 2.687041!
        Me.fldNKJgyNo_02.MultiLine = false
        Me.fldNKJgyNo_02.Name = "fldNKJgyNo_02"
        Me.fldNKJgyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNKJgyNo_02.Text = Nothing
        Me.fldNKJgyNo_02.Top = 2.978544!
        Me.fldNKJgyNo_02.Width = 0.1770833!
        '
        'fldNKJgyNo_03
        '
        Me.fldNKJgyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKJgyNo_03.CanGrow = false
        Me.fldNKJgyNo_03.Height = 0.2083333!
        Me.fldNKJgyNo_03.Left = 2.864124!
        Me.fldNKJgyNo_03.MultiLine = false
        Me.fldNKJgyNo_03.Name = "fldNKJgyNo_03"
        Me.fldNKJgyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNKJgyNo_03.Text = Nothing
        Me.fldNKJgyNo_03.Top = 2.978544!
        Me.fldNKJgyNo_03.Width = 0.1770833!
        '
        'fldNKJgyNo_04
        '
        Me.fldNKJgyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKJgyNo_04.CanGrow = false
        Me.fldNKJgyNo_04.Height = 0.2083333!
        Me.fldNKJgyNo_04.Left = 3.041208!
        Me.fldNKJgyNo_04.MultiLine = false
        Me.fldNKJgyNo_04.Name = "fldNKJgyNo_04"
        Me.fldNKJgyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNKJgyNo_04.Text = Nothing
        Me.fldNKJgyNo_04.Top = 2.978544!
        Me.fldNKJgyNo_04.Width = 0.1770833!
        '
        'fldNKJgyNo_05
        '
        Me.fldNKJgyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKJgyNo_05.CanGrow = false
        Me.fldNKJgyNo_05.Height = 0.2083333!
        Me.fldNKJgyNo_05.Left = 3.218291!
        Me.fldNKJgyNo_05.MultiLine = false
        Me.fldNKJgyNo_05.Name = "fldNKJgyNo_05"
        Me.fldNKJgyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNKJgyNo_05.Text = Nothing
        Me.fldNKJgyNo_05.Top = 2.978544!
        Me.fldNKJgyNo_05.Width = 0.1770833!
        '
        'fldNKJgyNo_06
        '
        Me.fldNKJgyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKJgyNo_06.CanGrow = false
        Me.fldNKJgyNo_06.Height = 0.2083333!
        Me.fldNKJgyNo_06.Left = 3.395374!
        Me.fldNKJgyNo_06.MultiLine = false
        Me.fldNKJgyNo_06.Name = "fldNKJgyNo_06"
        Me.fldNKJgyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNKJgyNo_06.Text = Nothing
        Me.fldNKJgyNo_06.Top = 2.978544!
        Me.fldNKJgyNo_06.Width = 0.1770833!
        '
        'fldNKJgyNo_07
        '
        Me.fldNKJgyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKJgyNo_07.CanGrow = false
        Me.fldNKJgyNo_07.Height = 0.2083333!
        Me.fldNKJgyNo_07.Left = 3.572458!
        Me.fldNKJgyNo_07.MultiLine = false
        Me.fldNKJgyNo_07.Name = "fldNKJgyNo_07"
        Me.fldNKJgyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNKJgyNo_07.Text = Nothing
        Me.fldNKJgyNo_07.Top = 2.978544!
        Me.fldNKJgyNo_07.Width = 0.1770833!
        '
        'fldNKJgyNo_08
        '
        Me.fldNKJgyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKJgyNo_08.CanGrow = false
        Me.fldNKJgyNo_08.Height = 0.2083333!
        Me.fldNKJgyNo_08.Left = 3.749541!
        Me.fldNKJgyNo_08.MultiLine = false
        Me.fldNKJgyNo_08.Name = "fldNKJgyNo_08"
        Me.fldNKJgyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNKJgyNo_08.Text = Nothing
        Me.fldNKJgyNo_08.Top = 2.978544!
        Me.fldNKJgyNo_08.Width = 0.1770833!
        '
        'fldNKJgyNo_09
        '
        Me.fldNKJgyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKJgyNo_09.CanGrow = false
        Me.fldNKJgyNo_09.Height = 0.2083333!
        Me.fldNKJgyNo_09.Left = 3.926624!
        Me.fldNKJgyNo_09.MultiLine = false
        Me.fldNKJgyNo_09.Name = "fldNKJgyNo_09"
        Me.fldNKJgyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNKJgyNo_09.Text = Nothing
        Me.fldNKJgyNo_09.Top = 2.978544!
        Me.fldNKJgyNo_09.Width = 0.1770833!
        '
        'fldNKJgyNo_10
        '
        Me.fldNKJgyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKJgyNo_10.CanGrow = false
        Me.fldNKJgyNo_10.Height = 0.2083333!
        Me.fldNKJgyNo_10.Left = 4.103708!
        Me.fldNKJgyNo_10.MultiLine = false
        Me.fldNKJgyNo_10.Name = "fldNKJgyNo_10"
        Me.fldNKJgyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNKJgyNo_10.Text = Nothing
        Me.fldNKJgyNo_10.Top = 2.978544!
        Me.fldNKJgyNo_10.Width = 0.1770833!
        '
        'Label190
        '
        Me.Label190.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label190.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label190.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label190.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label190.Height = 0.2083333!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 4.280791!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label190.Text = "当該事業所への通所日数"
        Me.Label190.Top = 2.978544!
        Me.Label190.Width = 1.5625!
        '
        'fldNKNissuu_01
        '
        Me.fldNKNissuu_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKNissuu_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKNissuu_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKNissuu_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKNissuu_01.CanGrow = false
        Me.fldNKNissuu_01.Height = 0.2083333!
        Me.fldNKNissuu_01.Left = 5.843291!
        Me.fldNKNissuu_01.MultiLine = false
        Me.fldNKNissuu_01.Name = "fldNKNissuu_01"
        Me.fldNKNissuu_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNKNissuu_01.Text = Nothing
        Me.fldNKNissuu_01.Top = 2.978544!
        Me.fldNKNissuu_01.Width = 0.1770833!
        '
        'fldNKNissuu_02
        '
        Me.fldNKNissuu_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKNissuu_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKNissuu_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKNissuu_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKNissuu_02.CanGrow = false
        Me.fldNKNissuu_02.Height = 0.2083333!
        Me.fldNKNissuu_02.Left = 6.020374!
        Me.fldNKNissuu_02.MultiLine = false
        Me.fldNKNissuu_02.Name = "fldNKNissuu_02"
        Me.fldNKNissuu_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldNKNissuu_02.Text = Nothing
        Me.fldNKNissuu_02.Top = 2.978544!
        Me.fldNKNissuu_02.Width = 0.1770833!
        '
        'Label191
        '
        Me.Label191.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label191.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label191.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label191.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label191.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label191.Height = 0.2083333!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 6.197458!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label191.Text = Nothing
        Me.Label191.Top = 2.978544!
        Me.Label191.Width = 0.5625!
        '
        'Line30
        '
        Me.Line30.Height = 0.208333!
        Me.Line30.Left = 6.197458!
        Me.Line30.LineWeight = 2!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 2.978544!
        Me.Line30.Width = 0.5625!
        Me.Line30.X1 = 6.197458!
        Me.Line30.X2 = 6.759958!
        Me.Line30.Y1 = 3.186877!
        Me.Line30.Y2 = 2.978544!
        '
        'fldNKJgyMei
        '
        Me.fldNKJgyMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKJgyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKJgyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.fldNKJgyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldNKJgyMei.CanGrow = false
        Me.fldNKJgyMei.Height = 0.2083333!
        Me.fldNKJgyMei.Left = 2.239124!
        Me.fldNKJgyMei.MultiLine = false
        Me.fldNKJgyMei.Name = "fldNKJgyMei"
        Me.fldNKJgyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldNKJgyMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２"
        Me.fldNKJgyMei.Top = 3.186877!
        Me.fldNKJgyMei.Width = 4.520833!
        '
        'Label144
        '
        Me.Label144.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label144.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label144.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label144.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Height = 0.1875!
        Me.Label144.HyperLink = Nothing
        Me.Label144.Left = 3.572458!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label144.Text = Nothing
        Me.Label144.Top = 4.353544!
        Me.Label144.Width = 0.1770833!
        '
        'Label145
        '
        Me.Label145.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label145.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label145.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label145.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label145.Height = 0.1875!
        Me.Label145.HyperLink = Nothing
        Me.Label145.Left = 3.749541!
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label145.Text = Nothing
        Me.Label145.Top = 4.353544!
        Me.Label145.Width = 0.1770833!
        '
        'Label146
        '
        Me.Label146.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label146.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label146.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label146.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label146.Height = 0.1875!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 3.926624!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label146.Text = Nothing
        Me.Label146.Top = 4.353544!
        Me.Label146.Width = 0.1770833!
        '
        'Label147
        '
        Me.Label147.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label147.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label147.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label147.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label147.Height = 0.1875!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 4.103708!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label147.Text = Nothing
        Me.Label147.Top = 4.353544!
        Me.Label147.Width = 0.1770833!
        '
        'Label148
        '
        Me.Label148.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label148.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Label148.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid

    End Sub

End Class
