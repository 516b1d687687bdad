Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.fldHyoTtl03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl03_04.CanGrow = False
        Me.fldHyoTtl03_04.Height = 0.1875!
        Me.fldHyoTtl03_04.Left = 4.104397!
        Me.fldHyoTtl03_04.MultiLine = False
        Me.fldHyoTtl03_04.Name = "fldHyoTtl03_04"
        Me.fldHyoTtl03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldHyoTtl03_04.Text = Nothing
        Me.fldHyoTtl03_04.Top = 4.000788!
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
        Me.fldHyoTtl03_05.Left = 4.28148!
        Me.fldHyoTtl03_05.MultiLine = False
        Me.fldHyoTtl03_05.Name = "fldHyoTtl03_05"
        Me.fldHyoTtl03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldHyoTtl03_05.Text = Nothing
        Me.fldHyoTtl03_05.Top = 4.000788!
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
        Me.fldHyoTtl03_06.Left = 4.458563!
        Me.fldHyoTtl03_06.MultiLine = False
        Me.fldHyoTtl03_06.Name = "fldHyoTtl03_06"
        Me.fldHyoTtl03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldHyoTtl03_06.Text = Nothing
        Me.fldHyoTtl03_06.Top = 4.000788!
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
        Me.fldHyoTtl04_01.Left = 4.635647!
        Me.fldHyoTtl04_01.MultiLine = False
        Me.fldHyoTtl04_01.Name = "fldHyoTtl04_01"
        Me.fldHyoTtl04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldHyoTtl04_01.Text = "99"
        Me.fldHyoTtl04_01.Top = 4.000788!
        Me.fldHyoTtl04_01.Width = 0.1874836!
        '
        'fldHyoTtl04_02
        '
        Me.fldHyoTtl04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtl04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtl04_02.CanGrow = False
        Me.fldHyoTtl04_02.Height = 0.1875!
        Me.fldHyoTtl04_02.Left = 4.81273!
        Me.fldHyoTtl04_02.MultiLine = False
        Me.fldHyoTtl04_02.Name = "fldHyoTtl04_02"
        Me.fldHyoTtl04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldHyoTtl04_02.Text = Nothing
        Me.fldHyoTtl04_02.Top = 4.000788!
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
        Me.fldHyoTtl04_03.Left = 4.989813!
        Me.fldHyoTtl04_03.MultiLine = False
        Me.fldHyoTtl04_03.Name = "fldHyoTtl04_03"
        Me.fldHyoTtl04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldHyoTtl04_03.Text = Nothing
        Me.fldHyoTtl04_03.Top = 4.000788!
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
        Me.fldHyoTtl04_04.Left = 5.166897!
        Me.fldHyoTtl04_04.MultiLine = False
        Me.fldHyoTtl04_04.Name = "fldHyoTtl04_04"
        Me.fldHyoTtl04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldHyoTtl04_04.Text = Nothing
        Me.fldHyoTtl04_04.Top = 4.000788!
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
        Me.fldHyoTtl04_05.Left = 5.34398!
        Me.fldHyoTtl04_05.MultiLine = False
        Me.fldHyoTtl04_05.Name = "fldHyoTtl04_05"
        Me.fldHyoTtl04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldHyoTtl04_05.Text = Nothing
        Me.fldHyoTtl04_05.Top = 4.000788!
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
        Me.fldHyoTtl04_06.Left = 5.521063!
        Me.fldHyoTtl04_06.MultiLine = False
        Me.fldHyoTtl04_06.Name = "fldHyoTtl04_06"
        Me.fldHyoTtl04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldHyoTtl04_06.Text = Nothing
        Me.fldHyoTtl04_06.Top = 4.000788!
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
        Me.fldHyoTtlSum_01.Left = 5.698147!
        Me.fldHyoTtlSum_01.MultiLine = False
        Me.fldHyoTtlSum_01.Name = "fldHyoTtlSum_01"
        Me.fldHyoTtlSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldHyoTtlSum_01.Text = "99"
        Me.fldHyoTtlSum_01.Top = 4.000788!
        Me.fldHyoTtlSum_01.Width = 0.1875823!
        '
        'fldHyoTtlSum_02
        '
        Me.fldHyoTtlSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_02.CanGrow = False
        Me.fldHyoTtlSum_02.Height = 0.1875!
        Me.fldHyoTtlSum_02.Left = 5.87523!
        Me.fldHyoTtlSum_02.MultiLine = False
        Me.fldHyoTtlSum_02.Name = "fldHyoTtlSum_02"
        Me.fldHyoTtlSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldHyoTtlSum_02.Text = Nothing
        Me.fldHyoTtlSum_02.Top = 4.000788!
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
        Me.fldHyoTtlSum_03.Left = 6.052313!
        Me.fldHyoTtlSum_03.MultiLine = False
        Me.fldHyoTtlSum_03.Name = "fldHyoTtlSum_03"
        Me.fldHyoTtlSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldHyoTtlSum_03.Text = Nothing
        Me.fldHyoTtlSum_03.Top = 4.000788!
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
        Me.fldHyoTtlSum_04.Left = 6.229397!
        Me.fldHyoTtlSum_04.MultiLine = False
        Me.fldHyoTtlSum_04.Name = "fldHyoTtlSum_04"
        Me.fldHyoTtlSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldHyoTtlSum_04.Text = Nothing
        Me.fldHyoTtlSum_04.Top = 4.000788!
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
        Me.fldHyoTtlSum_05.Left = 6.40648!
        Me.fldHyoTtlSum_05.MultiLine = False
        Me.fldHyoTtlSum_05.Name = "fldHyoTtlSum_05"
        Me.fldHyoTtlSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldHyoTtlSum_05.Text = Nothing
        Me.fldHyoTtlSum_05.Top = 4.000788!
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
        Me.fldHyoTtlSum_06.Left = 6.583563!
        Me.fldHyoTtlSum_06.MultiLine = False
        Me.fldHyoTtlSum_06.Name = "fldHyoTtlSum_06"
        Me.fldHyoTtlSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldHyoTtlSum_06.Text = Nothing
        Me.fldHyoTtlSum_06.Top = 4.000788!
        Me.fldHyoTtlSum_06.Width = 0.1770833!
        '
        'Label156
        '
        Me.Label156.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label156.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label156.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label156.Height = 0.1875!
        Me.Label156.HyperLink = Nothing
        Me.Label156.Left = 0.396063!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label156.Text = "１割相当額"
        Me.Label156.Top = 4.188288!
        Me.Label156.Width = 1.052083!
        '
        'fldKyfSky01_01
        '
        Me.fldKyfSky01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_01.CanGrow = False
        Me.fldKyfSky01_01.Height = 0.1875!
        Me.fldKyfSky01_01.Left = 1.448147!
        Me.fldKyfSky01_01.MultiLine = False
        Me.fldKyfSky01_01.Name = "fldKyfSky01_01"
        Me.fldKyfSky01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky01_01.Text = Nothing
        Me.fldKyfSky01_01.Top = 4.188288!
        Me.fldKyfSky01_01.Width = 0.1875818!
        '
        'fldKyfSky01_02
        '
        Me.fldKyfSky01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_02.CanGrow = False
        Me.fldKyfSky01_02.Height = 0.1875!
        Me.fldKyfSky01_02.Left = 1.625229!
        Me.fldKyfSky01_02.MultiLine = False
        Me.fldKyfSky01_02.Name = "fldKyfSky01_02"
        Me.fldKyfSky01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky01_02.Text = Nothing
        Me.fldKyfSky01_02.Top = 4.188288!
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
        Me.fldKyfSky01_03.Left = 1.802312!
        Me.fldKyfSky01_03.MultiLine = False
        Me.fldKyfSky01_03.Name = "fldKyfSky01_03"
        Me.fldKyfSky01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky01_03.Text = Nothing
        Me.fldKyfSky01_03.Top = 4.188288!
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
        Me.fldKyfSky01_04.Left = 1.979397!
        Me.fldKyfSky01_04.MultiLine = False
        Me.fldKyfSky01_04.Name = "fldKyfSky01_04"
        Me.fldKyfSky01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky01_04.Text = Nothing
        Me.fldKyfSky01_04.Top = 4.188288!
        Me.fldKyfSky01_04.Width = 0.1770833!
        '
        'fldKyfSky01_05
        '
        Me.fldKyfSky01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_05.CanGrow = False
        Me.fldKyfSky01_05.Height = 0.1875!
        Me.fldKyfSky01_05.Left = 2.15648!
        Me.fldKyfSky01_05.MultiLine = False
        Me.fldKyfSky01_05.Name = "fldKyfSky01_05"
        Me.fldKyfSky01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky01_05.Text = Nothing
        Me.fldKyfSky01_05.Top = 4.188288!
        Me.fldKyfSky01_05.Width = 0.1770833!
        '
        'fldKyfSky01_06
        '
        Me.fldKyfSky01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky01_06.CanGrow = False
        Me.fldKyfSky01_06.Height = 0.1875!
        Me.fldKyfSky01_06.Left = 2.333563!
        Me.fldKyfSky01_06.MultiLine = False
        Me.fldKyfSky01_06.Name = "fldKyfSky01_06"
        Me.fldKyfSky01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky01_06.Text = Nothing
        Me.fldKyfSky01_06.Top = 4.188288!
        Me.fldKyfSky01_06.Width = 0.1770833!
        '
        'fldKyfSky02_01
        '
        Me.fldKyfSky02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky02_01.CanGrow = False
        Me.fldKyfSky02_01.Height = 0.1875!
        Me.fldKyfSky02_01.Left = 2.510647!
        Me.fldKyfSky02_01.MultiLine = False
        Me.fldKyfSky02_01.Name = "fldKyfSky02_01"
        Me.fldKyfSky02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky02_01.Text = Nothing
        Me.fldKyfSky02_01.Top = 4.188288!
        Me.fldKyfSky02_01.Width = 0.1876803!
        '
        'fldKyfSky02_02
        '
        Me.fldKyfSky02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky02_02.CanGrow = False
        Me.fldKyfSky02_02.Height = 0.1875!
        Me.fldKyfSky02_02.Left = 2.68773!
        Me.fldKyfSky02_02.MultiLine = False
        Me.fldKyfSky02_02.Name = "fldKyfSky02_02"
        Me.fldKyfSky02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky02_02.Text = Nothing
        Me.fldKyfSky02_02.Top = 4.188288!
        Me.fldKyfSky02_02.Width = 0.1770833!
        '
        'fldKyfSky02_03
        '
        Me.fldKyfSky02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky02_03.CanGrow = False
        Me.fldKyfSky02_03.Height = 0.1875!
        Me.fldKyfSky02_03.Left = 2.864813!
        Me.fldKyfSky02_03.MultiLine = False
        Me.fldKyfSky02_03.Name = "fldKyfSky02_03"
        Me.fldKyfSky02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky02_03.Text = Nothing
        Me.fldKyfSky02_03.Top = 4.188288!
        Me.fldKyfSky02_03.Width = 0.1770833!
        '
        'fldKyfSky02_04
        '
        Me.fldKyfSky02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky02_04.CanGrow = False
        Me.fldKyfSky02_04.Height = 0.1875!
        Me.fldKyfSky02_04.Left = 3.041897!
        Me.fldKyfSky02_04.MultiLine = False
        Me.fldKyfSky02_04.Name = "fldKyfSky02_04"
        Me.fldKyfSky02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky02_04.Text = Nothing
        Me.fldKyfSky02_04.Top = 4.188288!
        Me.fldKyfSky02_04.Width = 0.1770833!
        '
        'fldKyfSky02_05
        '
        Me.fldKyfSky02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky02_05.CanGrow = False
        Me.fldKyfSky02_05.Height = 0.1875!
        Me.fldKyfSky02_05.Left = 3.21898!
        Me.fldKyfSky02_05.MultiLine = False
        Me.fldKyfSky02_05.Name = "fldKyfSky02_05"
        Me.fldKyfSky02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky02_05.Text = Nothing
        Me.fldKyfSky02_05.Top = 4.188288!
        Me.fldKyfSky02_05.Width = 0.1770833!
        '
        'fldKyfSky02_06
        '
        Me.fldKyfSky02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky02_06.CanGrow = False
        Me.fldKyfSky02_06.Height = 0.1875!
        Me.fldKyfSky02_06.Left = 3.396063!
        Me.fldKyfSky02_06.MultiLine = False
        Me.fldKyfSky02_06.Name = "fldKyfSky02_06"
        Me.fldKyfSky02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky02_06.Text = Nothing
        Me.fldKyfSky02_06.Top = 4.188288!
        Me.fldKyfSky02_06.Width = 0.1770833!
        '
        'fldKyfSky03_01
        '
        Me.fldKyfSky03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky03_01.CanGrow = False
        Me.fldKyfSky03_01.Height = 0.1875!
        Me.fldKyfSky03_01.Left = 3.573147!
        Me.fldKyfSky03_01.MultiLine = False
        Me.fldKyfSky03_01.Name = "fldKyfSky03_01"
        Me.fldKyfSky03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky03_01.Text = Nothing
        Me.fldKyfSky03_01.Top = 4.188288!
        Me.fldKyfSky03_01.Width = 0.1873851!
        '
        'fldKyfSky03_02
        '
        Me.fldKyfSky03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky03_02.CanGrow = False
        Me.fldKyfSky03_02.Height = 0.1875!
        Me.fldKyfSky03_02.Left = 3.75023!
        Me.fldKyfSky03_02.MultiLine = False
        Me.fldKyfSky03_02.Name = "fldKyfSky03_02"
        Me.fldKyfSky03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky03_02.Text = Nothing
        Me.fldKyfSky03_02.Top = 4.188288!
        Me.fldKyfSky03_02.Width = 0.1770833!
        '
        'fldKyfSky03_03
        '
        Me.fldKyfSky03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky03_03.CanGrow = False
        Me.fldKyfSky03_03.Height = 0.1875!
        Me.fldKyfSky03_03.Left = 3.927313!
        Me.fldKyfSky03_03.MultiLine = False
        Me.fldKyfSky03_03.Name = "fldKyfSky03_03"
        Me.fldKyfSky03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky03_03.Text = Nothing
        Me.fldKyfSky03_03.Top = 4.188288!
        Me.fldKyfSky03_03.Width = 0.1770833!
        '
        'fldKyfSky03_04
        '
        Me.fldKyfSky03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky03_04.CanGrow = False
        Me.fldKyfSky03_04.Height = 0.1875!
        Me.fldKyfSky03_04.Left = 4.104397!
        Me.fldKyfSky03_04.MultiLine = False
        Me.fldKyfSky03_04.Name = "fldKyfSky03_04"
        Me.fldKyfSky03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky03_04.Text = Nothing
        Me.fldKyfSky03_04.Top = 4.188288!
        Me.fldKyfSky03_04.Width = 0.1770833!
        '
        'fldKyfSky03_05
        '
        Me.fldKyfSky03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky03_05.CanGrow = False
        Me.fldKyfSky03_05.Height = 0.1875!
        Me.fldKyfSky03_05.Left = 4.28148!
        Me.fldKyfSky03_05.MultiLine = False
        Me.fldKyfSky03_05.Name = "fldKyfSky03_05"
        Me.fldKyfSky03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky03_05.Text = Nothing
        Me.fldKyfSky03_05.Top = 4.188288!
        Me.fldKyfSky03_05.Width = 0.1770833!
        '
        'fldKyfSky03_06
        '
        Me.fldKyfSky03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky03_06.CanGrow = False
        Me.fldKyfSky03_06.Height = 0.1875!
        Me.fldKyfSky03_06.Left = 4.458563!
        Me.fldKyfSky03_06.MultiLine = False
        Me.fldKyfSky03_06.Name = "fldKyfSky03_06"
        Me.fldKyfSky03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky03_06.Text = Nothing
        Me.fldKyfSky03_06.Top = 4.188288!
        Me.fldKyfSky03_06.Width = 0.1770833!
        '
        'fldKyfSky04_01
        '
        Me.fldKyfSky04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky04_01.CanGrow = False
        Me.fldKyfSky04_01.Height = 0.1875!
        Me.fldKyfSky04_01.Left = 4.635647!
        Me.fldKyfSky04_01.MultiLine = False
        Me.fldKyfSky04_01.Name = "fldKyfSky04_01"
        Me.fldKyfSky04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky04_01.Text = Nothing
        Me.fldKyfSky04_01.Top = 4.188288!
        Me.fldKyfSky04_01.Width = 0.1874836!
        '
        'fldKyfSky04_02
        '
        Me.fldKyfSky04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky04_02.CanGrow = False
        Me.fldKyfSky04_02.Height = 0.1875!
        Me.fldKyfSky04_02.Left = 4.81273!
        Me.fldKyfSky04_02.MultiLine = False
        Me.fldKyfSky04_02.Name = "fldKyfSky04_02"
        Me.fldKyfSky04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky04_02.Text = Nothing
        Me.fldKyfSky04_02.Top = 4.188288!
        Me.fldKyfSky04_02.Width = 0.1770833!
        '
        'fldKyfSky04_03
        '
        Me.fldKyfSky04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky04_03.CanGrow = False
        Me.fldKyfSky04_03.Height = 0.1875!
        Me.fldKyfSky04_03.Left = 4.989813!
        Me.fldKyfSky04_03.MultiLine = False
        Me.fldKyfSky04_03.Name = "fldKyfSky04_03"
        Me.fldKyfSky04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky04_03.Text = Nothing
        Me.fldKyfSky04_03.Top = 4.188288!
        Me.fldKyfSky04_03.Width = 0.1770833!
        '
        'fldKyfSky04_04
        '
        Me.fldKyfSky04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky04_04.CanGrow = False
        Me.fldKyfSky04_04.Height = 0.1875!
        Me.fldKyfSky04_04.Left = 5.166897!
        Me.fldKyfSky04_04.MultiLine = False
        Me.fldKyfSky04_04.Name = "fldKyfSky04_04"
        Me.fldKyfSky04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky04_04.Text = Nothing
        Me.fldKyfSky04_04.Top = 4.188288!
        Me.fldKyfSky04_04.Width = 0.1770833!
        '
        'fldKyfSky04_05
        '
        Me.fldKyfSky04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky04_05.CanGrow = False
        Me.fldKyfSky04_05.Height = 0.1875!
        Me.fldKyfSky04_05.Left = 5.34398!
        Me.fldKyfSky04_05.MultiLine = False
        Me.fldKyfSky04_05.Name = "fldKyfSky04_05"
        Me.fldKyfSky04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky04_05.Text = Nothing
        Me.fldKyfSky04_05.Top = 4.188288!
        Me.fldKyfSky04_05.Width = 0.1770833!
        '
        'fldKyfSky04_06
        '
        Me.fldKyfSky04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfSky04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfSky04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfSky04_06.CanGrow = False
        Me.fldKyfSky04_06.Height = 0.1875!
        Me.fldKyfSky04_06.Left = 5.521063!
        Me.fldKyfSky04_06.MultiLine = False
        Me.fldKyfSky04_06.Name = "fldKyfSky04_06"
        Me.fldKyfSky04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldKyfSky04_06.Text = Nothing
        Me.fldKyfSky04_06.Top = 4.188288!
        Me.fldKyfSky04_06.Width = 0.1770833!
        '
        'Line18
        '
        Me.Line18.Height = 0.1875!
        Me.Line18.Left = 5.698147!
        Me.Line18.LineWeight = 2.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 4.188288!
        Me.Line18.Width = 0.177083!
        Me.Line18.X1 = 5.87523!
        Me.Line18.X2 = 5.698147!
        Me.Line18.Y1 = 4.188288!
        Me.Line18.Y2 = 4.375788!
        '
        'Line19
        '
        Me.Line19.Height = 0.1875!
        Me.Line19.Left = 5.87523!
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 4.188288!
        Me.Line19.Width = 0.177083!
        Me.Line19.X1 = 6.052313!
        Me.Line19.X2 = 5.87523!
        Me.Line19.Y1 = 4.188288!
        Me.Line19.Y2 = 4.375788!
        '
        'Line20
        '
        Me.Line20.Height = 0.1875!
        Me.Line20.Left = 6.052313!
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 4.188288!
        Me.Line20.Width = 0.177084!
        Me.Line20.X1 = 6.229397!
        Me.Line20.X2 = 6.052313!
        Me.Line20.Y1 = 4.188288!
        Me.Line20.Y2 = 4.375788!
        '
        'Line21
        '
        Me.Line21.Height = 0.1875!
        Me.Line21.Left = 6.229397!
        Me.Line21.LineWeight = 2.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 4.188288!
        Me.Line21.Width = 0.177083!
        Me.Line21.X1 = 6.40648!
        Me.Line21.X2 = 6.229397!
        Me.Line21.Y1 = 4.188288!
        Me.Line21.Y2 = 4.375788!
        '
        'Line22
        '
        Me.Line22.Height = 0.1875!
        Me.Line22.Left = 6.40648!
        Me.Line22.LineWeight = 2.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 4.188288!
        Me.Line22.Width = 0.177083!
        Me.Line22.X1 = 6.583563!
        Me.Line22.X2 = 6.40648!
        Me.Line22.Y1 = 4.188288!
        Me.Line22.Y2 = 4.375788!
        '
        'Line23
        '
        Me.Line23.Height = 0.1875!
        Me.Line23.Left = 6.583563!
        Me.Line23.LineWeight = 2.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 4.188288!
        Me.Line23.Width = 0.177084!
        Me.Line23.X1 = 6.760647!
        Me.Line23.X2 = 6.583563!
        Me.Line23.Y1 = 4.188288!
        Me.Line23.Y2 = 4.375788!
        '
        'Label157
        '
        Me.Label157.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label157.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label157.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label157.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label157.Height = 0.1875!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 5.698147!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label157.Text = Nothing
        Me.Label157.Top = 4.188288!
        Me.Label157.Width = 0.1770833!
        '
        'Label158
        '
        Me.Label158.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label158.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label158.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label158.Height = 0.1875!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 5.87523!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label158.Text = Nothing
        Me.Label158.Top = 4.188288!
        Me.Label158.Width = 0.1770833!
        '
        'Label159
        '
        Me.Label159.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label159.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label159.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label159.Height = 0.1875!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 6.052313!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label159.Text = Nothing
    End Sub
End Class
