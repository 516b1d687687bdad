Partial Public Class AReportSJ221_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()

        Me.fldCyoRyoFtn02_04.Left = 3.041897!
        Me.fldCyoRyoFtn02_04.MultiLine = False
        Me.fldCyoRyoFtn02_04.Name = "fldCyoRyoFtn02_04"
        Me.fldCyoRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn02_04.Text = Nothing
        Me.fldCyoRyoFtn02_04.Top = 4.750788!
        Me.fldCyoRyoFtn02_04.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_05
        '
        Me.fldCyoRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_05.CanGrow = False
        Me.fldCyoRyoFtn02_05.Height = 0.1875!
        Me.fldCyoRyoFtn02_05.Left = 3.21898!
        Me.fldCyoRyoFtn02_05.MultiLine = False
        Me.fldCyoRyoFtn02_05.Name = "fldCyoRyoFtn02_05"
        Me.fldCyoRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn02_05.Text = Nothing
        Me.fldCyoRyoFtn02_05.Top = 4.750788!
        Me.fldCyoRyoFtn02_05.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_06
        '
        Me.fldCyoRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_06.CanGrow = False
        Me.fldCyoRyoFtn02_06.Height = 0.1875!
        Me.fldCyoRyoFtn02_06.Left = 3.396063!
        Me.fldCyoRyoFtn02_06.MultiLine = False
        Me.fldCyoRyoFtn02_06.Name = "fldCyoRyoFtn02_06"
        Me.fldCyoRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn02_06.Text = Nothing
        Me.fldCyoRyoFtn02_06.Top = 4.750788!
        Me.fldCyoRyoFtn02_06.Width = 0.1770833!
        '
        'fldCyoRyoFtn03_01
        '
        Me.fldCyoRyoFtn03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_01.CanGrow = False
        Me.fldCyoRyoFtn03_01.Height = 0.1875!
        Me.fldCyoRyoFtn03_01.Left = 3.573147!
        Me.fldCyoRyoFtn03_01.MultiLine = False
        Me.fldCyoRyoFtn03_01.Name = "fldCyoRyoFtn03_01"
        Me.fldCyoRyoFtn03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn03_01.Text = Nothing
        Me.fldCyoRyoFtn03_01.Top = 4.750788!
        Me.fldCyoRyoFtn03_01.Width = 0.1873851!
        '
        'fldCyoRyoFtn03_02
        '
        Me.fldCyoRyoFtn03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_02.CanGrow = False
        Me.fldCyoRyoFtn03_02.Height = 0.1875!
        Me.fldCyoRyoFtn03_02.Left = 3.75023!
        Me.fldCyoRyoFtn03_02.MultiLine = False
        Me.fldCyoRyoFtn03_02.Name = "fldCyoRyoFtn03_02"
        Me.fldCyoRyoFtn03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn03_02.Text = Nothing
        Me.fldCyoRyoFtn03_02.Top = 4.750788!
        Me.fldCyoRyoFtn03_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn03_03
        '
        Me.fldCyoRyoFtn03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_03.CanGrow = False
        Me.fldCyoRyoFtn03_03.Height = 0.1875!
        Me.fldCyoRyoFtn03_03.Left = 3.927313!
        Me.fldCyoRyoFtn03_03.MultiLine = False
        Me.fldCyoRyoFtn03_03.Name = "fldCyoRyoFtn03_03"
        Me.fldCyoRyoFtn03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn03_03.Text = Nothing
        Me.fldCyoRyoFtn03_03.Top = 4.750788!
        Me.fldCyoRyoFtn03_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn03_04
        '
        Me.fldCyoRyoFtn03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_04.CanGrow = False
        Me.fldCyoRyoFtn03_04.Height = 0.1875!
        Me.fldCyoRyoFtn03_04.Left = 4.104397!
        Me.fldCyoRyoFtn03_04.MultiLine = False
        Me.fldCyoRyoFtn03_04.Name = "fldCyoRyoFtn03_04"
        Me.fldCyoRyoFtn03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn03_04.Text = Nothing
        Me.fldCyoRyoFtn03_04.Top = 4.750788!
        Me.fldCyoRyoFtn03_04.Width = 0.1770833!
        '
        'fldCyoRyoFtn03_05
        '
        Me.fldCyoRyoFtn03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_05.CanGrow = False
        Me.fldCyoRyoFtn03_05.Height = 0.1875!
        Me.fldCyoRyoFtn03_05.Left = 4.28148!
        Me.fldCyoRyoFtn03_05.MultiLine = False
        Me.fldCyoRyoFtn03_05.Name = "fldCyoRyoFtn03_05"
        Me.fldCyoRyoFtn03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn03_05.Text = Nothing
        Me.fldCyoRyoFtn03_05.Top = 4.750788!
        Me.fldCyoRyoFtn03_05.Width = 0.1770833!
        '
        'fldCyoRyoFtn03_06
        '
        Me.fldCyoRyoFtn03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn03_06.CanGrow = False
        Me.fldCyoRyoFtn03_06.Height = 0.1875!
        Me.fldCyoRyoFtn03_06.Left = 4.458563!
        Me.fldCyoRyoFtn03_06.MultiLine = False
        Me.fldCyoRyoFtn03_06.Name = "fldCyoRyoFtn03_06"
        Me.fldCyoRyoFtn03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn03_06.Text = Nothing
        Me.fldCyoRyoFtn03_06.Top = 4.750788!
        Me.fldCyoRyoFtn03_06.Width = 0.1770833!
        '
        'fldCyoRyoFtn04_01
        '
        Me.fldCyoRyoFtn04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_01.CanGrow = False
        Me.fldCyoRyoFtn04_01.Height = 0.1875!
        Me.fldCyoRyoFtn04_01.Left = 4.635647!
        Me.fldCyoRyoFtn04_01.MultiLine = False
        Me.fldCyoRyoFtn04_01.Name = "fldCyoRyoFtn04_01"
        Me.fldCyoRyoFtn04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn04_01.Text = Nothing
        Me.fldCyoRyoFtn04_01.Top = 4.750788!
        Me.fldCyoRyoFtn04_01.Width = 0.1874836!
        '
        'fldCyoRyoFtn04_02
        '
        Me.fldCyoRyoFtn04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_02.CanGrow = False
        Me.fldCyoRyoFtn04_02.Height = 0.1875!
        Me.fldCyoRyoFtn04_02.Left = 4.81273!
        Me.fldCyoRyoFtn04_02.MultiLine = False
        Me.fldCyoRyoFtn04_02.Name = "fldCyoRyoFtn04_02"
        Me.fldCyoRyoFtn04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn04_02.Text = Nothing
        Me.fldCyoRyoFtn04_02.Top = 4.750788!
        Me.fldCyoRyoFtn04_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn04_03
        '
        Me.fldCyoRyoFtn04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_03.CanGrow = False
        Me.fldCyoRyoFtn04_03.Height = 0.1875!
        Me.fldCyoRyoFtn04_03.Left = 4.989813!
        Me.fldCyoRyoFtn04_03.MultiLine = False
        Me.fldCyoRyoFtn04_03.Name = "fldCyoRyoFtn04_03"
        Me.fldCyoRyoFtn04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn04_03.Text = Nothing
        Me.fldCyoRyoFtn04_03.Top = 4.750788!
        Me.fldCyoRyoFtn04_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn04_04
        '
        Me.fldCyoRyoFtn04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_04.CanGrow = False
        Me.fldCyoRyoFtn04_04.Height = 0.1875!
        Me.fldCyoRyoFtn04_04.Left = 5.166897!
        Me.fldCyoRyoFtn04_04.MultiLine = False
        Me.fldCyoRyoFtn04_04.Name = "fldCyoRyoFtn04_04"
        Me.fldCyoRyoFtn04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn04_04.Text = Nothing
        Me.fldCyoRyoFtn04_04.Top = 4.750788!
        Me.fldCyoRyoFtn04_04.Width = 0.1770833!
        '
        'fldCyoRyoFtn04_05
        '
        Me.fldCyoRyoFtn04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_05.CanGrow = False
        Me.fldCyoRyoFtn04_05.Height = 0.1875!
        Me.fldCyoRyoFtn04_05.Left = 5.34398!
        Me.fldCyoRyoFtn04_05.MultiLine = False
        Me.fldCyoRyoFtn04_05.Name = "fldCyoRyoFtn04_05"
        Me.fldCyoRyoFtn04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCyoRyoFtn04_05.Text = Nothing
        Me.fldCyoRyoFtn04_05.Top = 4.750788!
        Me.fldCyoRyoFtn04_05.Width = 0.1770833!
        '
        'fldCyoRyoFtn04_06
        '
        Me.fldCyoRyoFtn04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_06.CanGrow = False
        Me.fldCyoRyoFtn04_06.Height = 0.1875!
        Me.fldCyoRyoFtn04_06.Left = 5.521063!
        Me.fldCyoRyoFtn04_06.MultiLine = False
        Me.fldCyoRyoFtn04_06.Name = "fldCyoRyoFtn04_06"
        Me.fldCyoRyoFtn04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtn04_06.Text = Nothing
        Me.fldCyoRyoFtn04_06.Top = 4.750788!
        Me.fldCyoRyoFtn04_06.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_01
        '
        Me.fldCyoRyoFtnSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_01.CanGrow = False
        Me.fldCyoRyoFtnSum_01.Height = 0.1875!
        Me.fldCyoRyoFtnSum_01.Left = 5.698147!
        Me.fldCyoRyoFtnSum_01.MultiLine = False
        Me.fldCyoRyoFtnSum_01.Name = "fldCyoRyoFtnSum_01"
        Me.fldCyoRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtnSum_01.Text = Nothing
        Me.fldCyoRyoFtnSum_01.Top = 4.750788!
        Me.fldCyoRyoFtnSum_01.Width = 0.1875823!
        '
        'fldCyoRyoFtnSum_02
        '
        Me.fldCyoRyoFtnSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_02.CanGrow = False
        Me.fldCyoRyoFtnSum_02.Height = 0.1875!
        Me.fldCyoRyoFtnSum_02.Left = 5.87523!
        Me.fldCyoRyoFtnSum_02.MultiLine = False
        Me.fldCyoRyoFtnSum_02.Name = "fldCyoRyoFtnSum_02"
        Me.fldCyoRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtnSum_02.Text = Nothing
        Me.fldCyoRyoFtnSum_02.Top = 4.750788!
        Me.fldCyoRyoFtnSum_02.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_03
        '
        Me.fldCyoRyoFtnSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_03.CanGrow = False
        Me.fldCyoRyoFtnSum_03.Height = 0.1875!
        Me.fldCyoRyoFtnSum_03.Left = 6.052313!
        Me.fldCyoRyoFtnSum_03.MultiLine = False
        Me.fldCyoRyoFtnSum_03.Name = "fldCyoRyoFtnSum_03"
        Me.fldCyoRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtnSum_03.Text = Nothing
        Me.fldCyoRyoFtnSum_03.Top = 4.750788!
        Me.fldCyoRyoFtnSum_03.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_04
        '
        Me.fldCyoRyoFtnSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_04.CanGrow = False
        Me.fldCyoRyoFtnSum_04.Height = 0.1875!
        Me.fldCyoRyoFtnSum_04.Left = 6.229397!
        Me.fldCyoRyoFtnSum_04.MultiLine = False
        Me.fldCyoRyoFtnSum_04.Name = "fldCyoRyoFtnSum_04"
        Me.fldCyoRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtnSum_04.Text = Nothing
        Me.fldCyoRyoFtnSum_04.Top = 4.750788!
        Me.fldCyoRyoFtnSum_04.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_05
        '
        Me.fldCyoRyoFtnSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_05.CanGrow = False
        Me.fldCyoRyoFtnSum_05.Height = 0.1875!
        Me.fldCyoRyoFtnSum_05.Left = 6.40648!
        Me.fldCyoRyoFtnSum_05.MultiLine = False
        Me.fldCyoRyoFtnSum_05.Name = "fldCyoRyoFtnSum_05"
        Me.fldCyoRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtnSum_05.Text = Nothing
        Me.fldCyoRyoFtnSum_05.Top = 4.750788!
        Me.fldCyoRyoFtnSum_05.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_06
        '
        Me.fldCyoRyoFtnSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_06.CanGrow = False
        Me.fldCyoRyoFtnSum_06.Height = 0.1875!
        Me.fldCyoRyoFtnSum_06.Left = 6.583563!
        Me.fldCyoRyoFtnSum_06.MultiLine = False
        Me.fldCyoRyoFtnSum_06.Name = "fldCyoRyoFtnSum_06"
        Me.fldCyoRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" & _
            ": 1"
        Me.fldCyoRyoFtnSum_06.Text = Nothing
        Me.fldCyoRyoFtnSum_06.Top = 4.750788!
        Me.fldCyoRyoFtnSum_06.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_01
        '
        Me.fldJgkRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_01.CanGrow = False
        Me.fldJgkRyoFtn01_01.Height = 0.1875!
        Me.fldJgkRyoFtn01_01.Left = 1.448147!
        Me.fldJgkRyoFtn01_01.MultiLine = False
        Me.fldJgkRyoFtn01_01.Name = "fldJgkRyoFtn01_01"
        Me.fldJgkRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn01_01.Text = Nothing
        Me.fldJgkRyoFtn01_01.Top = 4.938288!
        Me.fldJgkRyoFtn01_01.Width = 0.1875818!
        '
        'fldJgkRyoFtn01_02
        '
        Me.fldJgkRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_02.CanGrow = False
        Me.fldJgkRyoFtn01_02.Height = 0.1875!
        Me.fldJgkRyoFtn01_02.Left = 1.625229!
        Me.fldJgkRyoFtn01_02.MultiLine = False
        Me.fldJgkRyoFtn01_02.Name = "fldJgkRyoFtn01_02"
        Me.fldJgkRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn01_02.Text = Nothing
        Me.fldJgkRyoFtn01_02.Top = 4.938288!
        Me.fldJgkRyoFtn01_02.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_03
        '
        Me.fldJgkRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_03.CanGrow = False
        Me.fldJgkRyoFtn01_03.Height = 0.1875!
        Me.fldJgkRyoFtn01_03.Left = 1.802312!
        Me.fldJgkRyoFtn01_03.MultiLine = False
        Me.fldJgkRyoFtn01_03.Name = "fldJgkRyoFtn01_03"
        Me.fldJgkRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn01_03.Text = Nothing
        Me.fldJgkRyoFtn01_03.Top = 4.938288!
        Me.fldJgkRyoFtn01_03.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_04
        '
        Me.fldJgkRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_04.CanGrow = False
        Me.fldJgkRyoFtn01_04.Height = 0.1875!
        Me.fldJgkRyoFtn01_04.Left = 1.979397!
        Me.fldJgkRyoFtn01_04.MultiLine = False
        Me.fldJgkRyoFtn01_04.Name = "fldJgkRyoFtn01_04"
        Me.fldJgkRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn01_04.Text = Nothing
        Me.fldJgkRyoFtn01_04.Top = 4.938288!
        Me.fldJgkRyoFtn01_04.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_05
        '
        Me.fldJgkRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_05.CanGrow = False
        Me.fldJgkRyoFtn01_05.Height = 0.1875!
        Me.fldJgkRyoFtn01_05.Left = 2.15648!
        Me.fldJgkRyoFtn01_05.MultiLine = False
        Me.fldJgkRyoFtn01_05.Name = "fldJgkRyoFtn01_05"
        Me.fldJgkRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn01_05.Text = Nothing
        Me.fldJgkRyoFtn01_05.Top = 4.938288!
        Me.fldJgkRyoFtn01_05.Width = 0.1770833!
        '
        'fldJgkRyoFtn01_06
        '
        Me.fldJgkRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_06.CanGrow = False
        Me.fldJgkRyoFtn01_06.Height = 0.1875!
        Me.fldJgkRyoFtn01_06.Left = 2.333563!
        Me.fldJgkRyoFtn01_06.MultiLine = False
        Me.fldJgkRyoFtn01_06.Name = "fldJgkRyoFtn01_06"
        Me.fldJgkRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn01_06.Text = Nothing
        Me.fldJgkRyoFtn01_06.Top = 4.938288!
        Me.fldJgkRyoFtn01_06.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_01
        '
        Me.fldJgkRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_01.CanGrow = False
        Me.fldJgkRyoFtn02_01.Height = 0.1875!
        Me.fldJgkRyoFtn02_01.Left = 2.510647!
        Me.fldJgkRyoFtn02_01.MultiLine = False
        Me.fldJgkRyoFtn02_01.Name = "fldJgkRyoFtn02_01"
        Me.fldJgkRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn02_01.Text = Nothing
        Me.fldJgkRyoFtn02_01.Top = 4.938288!
        Me.fldJgkRyoFtn02_01.Width = 0.1876803!
        '
        'fldJgkRyoFtn02_02
        '
        Me.fldJgkRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_02.CanGrow = False
        Me.fldJgkRyoFtn02_02.Height = 0.1875!
        Me.fldJgkRyoFtn02_02.Left = 2.68773!
        Me.fldJgkRyoFtn02_02.MultiLine = False
        Me.fldJgkRyoFtn02_02.Name = "fldJgkRyoFtn02_02"
        Me.fldJgkRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn02_02.Text = Nothing
        Me.fldJgkRyoFtn02_02.Top = 4.938288!
        Me.fldJgkRyoFtn02_02.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_03
        '
        Me.fldJgkRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_03.CanGrow = False
        Me.fldJgkRyoFtn02_03.Height = 0.1875!
        Me.fldJgkRyoFtn02_03.Left = 2.864813!
        Me.fldJgkRyoFtn02_03.MultiLine = False
        Me.fldJgkRyoFtn02_03.Name = "fldJgkRyoFtn02_03"
        Me.fldJgkRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn02_03.Text = Nothing
        Me.fldJgkRyoFtn02_03.Top = 4.938288!
        Me.fldJgkRyoFtn02_03.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_04
        '
        Me.fldJgkRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_04.CanGrow = False
        Me.fldJgkRyoFtn02_04.Height = 0.1875!
        Me.fldJgkRyoFtn02_04.Left = 3.041897!
        Me.fldJgkRyoFtn02_04.MultiLine = False
        Me.fldJgkRyoFtn02_04.Name = "fldJgkRyoFtn02_04"
        Me.fldJgkRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn02_04.Text = Nothing
        Me.fldJgkRyoFtn02_04.Top = 4.938288!
        Me.fldJgkRyoFtn02_04.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_05
        '
        Me.fldJgkRyoFtn02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_05.CanGrow = False
        Me.fldJgkRyoFtn02_05.Height = 0.1875!
        Me.fldJgkRyoFtn02_05.Left = 3.21898!
        Me.fldJgkRyoFtn02_05.MultiLine = False
        Me.fldJgkRyoFtn02_05.Name = "fldJgkRyoFtn02_05"
        Me.fldJgkRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn02_05.Text = Nothing
        Me.fldJgkRyoFtn02_05.Top = 4.938288!
        Me.fldJgkRyoFtn02_05.Width = 0.1770833!
        '
        'fldJgkRyoFtn02_06
        '
        Me.fldJgkRyoFtn02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn02_06.CanGrow = False
        Me.fldJgkRyoFtn02_06.Height = 0.1875!
        Me.fldJgkRyoFtn02_06.Left = 3.396063!
        Me.fldJgkRyoFtn02_06.MultiLine = False
        Me.fldJgkRyoFtn02_06.Name = "fldJgkRyoFtn02_06"
        Me.fldJgkRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn02_06.Text = Nothing
        Me.fldJgkRyoFtn02_06.Top = 4.938288!
        Me.fldJgkRyoFtn02_06.Width = 0.1770833!
        '
        'fldJgkRyoFtn03_01
        '
        Me.fldJgkRyoFtn03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn03_01.CanGrow = False
        Me.fldJgkRyoFtn03_01.Height = 0.1875!
        Me.fldJgkRyoFtn03_01.Left = 3.573147!
        Me.fldJgkRyoFtn03_01.MultiLine = False
        Me.fldJgkRyoFtn03_01.Name = "fldJgkRyoFtn03_01"
        Me.fldJgkRyoFtn03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn03_01.Text = Nothing
        Me.fldJgkRyoFtn03_01.Top = 4.938288!
        Me.fldJgkRyoFtn03_01.Width = 0.1873851!
        '
        'fldJgkRyoFtn03_02
        '
        Me.fldJgkRyoFtn03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn03_02.CanGrow = False
        Me.fldJgkRyoFtn03_02.Height = 0.1875!
        Me.fldJgkRyoFtn03_02.Left = 3.75023!
        Me.fldJgkRyoFtn03_02.MultiLine = False
        Me.fldJgkRyoFtn03_02.Name = "fldJgkRyoFtn03_02"
        Me.fldJgkRyoFtn03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn03_02.Text = Nothing
        Me.fldJgkRyoFtn03_02.Top = 4.938288!
        Me.fldJgkRyoFtn03_02.Width = 0.1770833!
        '
        'fldJgkRyoFtn03_03
        '
        Me.fldJgkRyoFtn03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn03_03.CanGrow = False
        Me.fldJgkRyoFtn03_03.Height = 0.1875!
        Me.fldJgkRyoFtn03_03.Left = 3.927313!
        Me.fldJgkRyoFtn03_03.MultiLine = False
        Me.fldJgkRyoFtn03_03.Name = "fldJgkRyoFtn03_03"
        Me.fldJgkRyoFtn03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn03_03.Text = Nothing
        Me.fldJgkRyoFtn03_03.Top = 4.938288!
        Me.fldJgkRyoFtn03_03.Width = 0.1770833!
        '
        'fldJgkRyoFtn03_04
        '
        Me.fldJgkRyoFtn03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn03_04.CanGrow = False
        Me.fldJgkRyoFtn03_04.Height = 0.1875!
        Me.fldJgkRyoFtn03_04.Left = 4.104397!
        Me.fldJgkRyoFtn03_04.MultiLine = False
        Me.fldJgkRyoFtn03_04.Name = "fldJgkRyoFtn03_04"
        Me.fldJgkRyoFtn03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn03_04.Text = Nothing
        Me.fldJgkRyoFtn03_04.Top = 4.938288!
        Me.fldJgkRyoFtn03_04.Width = 0.1770833!
        '
        'fldJgkRyoFtn03_05
        '
        Me.fldJgkRyoFtn03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn03_05.CanGrow = False
        Me.fldJgkRyoFtn03_05.Height = 0.1875!
        Me.fldJgkRyoFtn03_05.Left = 4.28148!
        Me.fldJgkRyoFtn03_05.MultiLine = False
        Me.fldJgkRyoFtn03_05.Name = "fldJgkRyoFtn03_05"
        Me.fldJgkRyoFtn03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn03_05.Text = Nothing
        Me.fldJgkRyoFtn03_05.Top = 4.938288!
        Me.fldJgkRyoFtn03_05.Width = 0.1770833!
        '
        'fldJgkRyoFtn03_06
        '
        Me.fldJgkRyoFtn03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn03_06.CanGrow = False
        Me.fldJgkRyoFtn03_06.Height = 0.1875!
        Me.fldJgkRyoFtn03_06.Left = 4.458563!
        Me.fldJgkRyoFtn03_06.MultiLine = False
        Me.fldJgkRyoFtn03_06.Name = "fldJgkRyoFtn03_06"
        Me.fldJgkRyoFtn03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn03_06.Text = Nothing
        Me.fldJgkRyoFtn03_06.Top = 4.938288!
        Me.fldJgkRyoFtn03_06.Width = 0.1770833!
        '
        'fldJgkRyoFtn04_01
        '
        Me.fldJgkRyoFtn04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn04_01.CanGrow = False
        Me.fldJgkRyoFtn04_01.Height = 0.1875!
        Me.fldJgkRyoFtn04_01.Left = 4.635647!
        Me.fldJgkRyoFtn04_01.MultiLine = False
        Me.fldJgkRyoFtn04_01.Name = "fldJgkRyoFtn04_01"
        Me.fldJgkRyoFtn04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn04_01.Text = Nothing
        Me.fldJgkRyoFtn04_01.Top = 4.938288!
        Me.fldJgkRyoFtn04_01.Width = 0.1874836!
        '
        'fldJgkRyoFtn04_02
        '
        Me.fldJgkRyoFtn04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn04_02.CanGrow = False
        Me.fldJgkRyoFtn04_02.Height = 0.1875!
        Me.fldJgkRyoFtn04_02.Left = 4.81273!
        Me.fldJgkRyoFtn04_02.MultiLine = False
        Me.fldJgkRyoFtn04_02.Name = "fldJgkRyoFtn04_02"
        Me.fldJgkRyoFtn04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn04_02.Text = Nothing
        Me.fldJgkRyoFtn04_02.Top = 4.938288!
        Me.fldJgkRyoFtn04_02.Width = 0.1770833!
        '
        'fldJgkRyoFtn04_03
        '
        Me.fldJgkRyoFtn04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn04_03.CanGrow = False
        Me.fldJgkRyoFtn04_03.Height = 0.1875!
        Me.fldJgkRyoFtn04_03.Left = 4.989813!
        Me.fldJgkRyoFtn04_03.MultiLine = False
        Me.fldJgkRyoFtn04_03.Name = "fldJgkRyoFtn04_03"
        Me.fldJgkRyoFtn04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn04_03.Text = Nothing
        Me.fldJgkRyoFtn04_03.Top = 4.938288!
        Me.fldJgkRyoFtn04_03.Width = 0.1770833!
        '
        'fldJgkRyoFtn04_04
        '
        Me.fldJgkRyoFtn04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn04_04.CanGrow = False
        Me.fldJgkRyoFtn04_04.Height = 0.1875!
        Me.fldJgkRyoFtn04_04.Left = 5.166897!
        Me.fldJgkRyoFtn04_04.MultiLine = False
        Me.fldJgkRyoFtn04_04.Name = "fldJgkRyoFtn04_04"
        Me.fldJgkRyoFtn04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn04_04.Text = Nothing
        Me.fldJgkRyoFtn04_04.Top = 4.938288!
        Me.fldJgkRyoFtn04_04.Width = 0.1770833!
        '
        'fldJgkRyoFtn04_05
        '
        Me.fldJgkRyoFtn04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn04_05.CanGrow = False
        Me.fldJgkRyoFtn04_05.Height = 0.1875!
        Me.fldJgkRyoFtn04_05.Left = 5.34398!
        Me.fldJgkRyoFtn04_05.MultiLine = False
        Me.fldJgkRyoFtn04_05.Name = "fldJgkRyoFtn04_05"
        Me.fldJgkRyoFtn04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgkRyoFtn04_05.Text = Nothing
        Me.fldJgkRyoFtn04_05.Top = 4.938288!
        Me.fldJgkRyoFtn04_05.Width = 0.1770833!
        '
        'fldJgkRyoFtn04_06
        '
        Me.fldJgkRyoFtn04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))

    End Sub

End Class
