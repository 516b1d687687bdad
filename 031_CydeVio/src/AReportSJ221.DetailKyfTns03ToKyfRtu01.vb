Partial Public Class AReportSJ221
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.fldKyfTns03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_05.CanGrow = False
        Me.fldKyfTns03_05.Height = 0.1875!
        Me.fldKyfTns03_05.Left = 4.280791!
        Me.fldKyfTns03_05.MultiLine = False
        Me.fldKyfTns03_05.Name = "fldKyfTns03_05"
        Me.fldKyfTns03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns03_05.Text = Nothing
        Me.fldKyfTns03_05.Top = 3.625788!
        Me.fldKyfTns03_05.Width = 0.1770833!
        '
        'fldKyfTns03_06
        '
        Me.fldKyfTns03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns03_06.CanGrow = False
        Me.fldKyfTns03_06.Height = 0.1875!
        Me.fldKyfTns03_06.Left = 4.457873!
        Me.fldKyfTns03_06.MultiLine = False
        Me.fldKyfTns03_06.Name = "fldKyfTns03_06"
        Me.fldKyfTns03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns03_06.Text = Nothing
        Me.fldKyfTns03_06.Top = 3.625788!
        Me.fldKyfTns03_06.Width = 0.1770833!
        '
        'fldKyfTns04_01
        '
        Me.fldKyfTns04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfTns04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_01.CanGrow = False
        Me.fldKyfTns04_01.Height = 0.1875!
        Me.fldKyfTns04_01.Left = 4.634957!
        Me.fldKyfTns04_01.MultiLine = False
        Me.fldKyfTns04_01.Name = "fldKyfTns04_01"
        Me.fldKyfTns04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns04_01.Text = Nothing
        Me.fldKyfTns04_01.Top = 3.625788!
        Me.fldKyfTns04_01.Width = 0.1874836!
        '
        'fldKyfTns04_02
        '
        Me.fldKyfTns04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_02.CanGrow = False
        Me.fldKyfTns04_02.Height = 0.1875!
        Me.fldKyfTns04_02.Left = 4.812041!
        Me.fldKyfTns04_02.MultiLine = False
        Me.fldKyfTns04_02.Name = "fldKyfTns04_02"
        Me.fldKyfTns04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns04_02.Text = Nothing
        Me.fldKyfTns04_02.Top = 3.625788!
        Me.fldKyfTns04_02.Width = 0.1770833!
        '
        'fldKyfTns04_03
        '
        Me.fldKyfTns04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_03.CanGrow = False
        Me.fldKyfTns04_03.Height = 0.1875!
        Me.fldKyfTns04_03.Left = 4.989123!
        Me.fldKyfTns04_03.MultiLine = False
        Me.fldKyfTns04_03.Name = "fldKyfTns04_03"
        Me.fldKyfTns04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns04_03.Text = Nothing
        Me.fldKyfTns04_03.Top = 3.625788!
        Me.fldKyfTns04_03.Width = 0.1770833!
        '
        'fldKyfTns04_04
        '
        Me.fldKyfTns04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_04.CanGrow = False
        Me.fldKyfTns04_04.Height = 0.1875!
        Me.fldKyfTns04_04.Left = 5.166207!
        Me.fldKyfTns04_04.MultiLine = False
        Me.fldKyfTns04_04.Name = "fldKyfTns04_04"
        Me.fldKyfTns04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns04_04.Text = Nothing
        Me.fldKyfTns04_04.Top = 3.625788!
        Me.fldKyfTns04_04.Width = 0.1770833!
        '
        'fldKyfTns04_05
        '
        Me.fldKyfTns04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_05.CanGrow = False
        Me.fldKyfTns04_05.Height = 0.1875!
        Me.fldKyfTns04_05.Left = 5.343291!
        Me.fldKyfTns04_05.MultiLine = False
        Me.fldKyfTns04_05.Name = "fldKyfTns04_05"
        Me.fldKyfTns04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns04_05.Text = Nothing
        Me.fldKyfTns04_05.Top = 3.625788!
        Me.fldKyfTns04_05.Width = 0.1770833!
        '
        'fldKyfTns04_06
        '
        Me.fldKyfTns04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTns04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTns04_06.CanGrow = False
        Me.fldKyfTns04_06.Height = 0.1875!
        Me.fldKyfTns04_06.Left = 5.520373!
        Me.fldKyfTns04_06.MultiLine = False
        Me.fldKyfTns04_06.Name = "fldKyfTns04_06"
        Me.fldKyfTns04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKyfTns04_06.Text = Nothing
        Me.fldKyfTns04_06.Top = 3.625788!
        Me.fldKyfTns04_06.Width = 0.1770833!
        '
        'fldKyfTnsSum_01
        '
        Me.fldKyfTnsSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfTnsSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_01.CanGrow = False
        Me.fldKyfTnsSum_01.Height = 0.1875!
        Me.fldKyfTnsSum_01.Left = 5.697457!
        Me.fldKyfTnsSum_01.MultiLine = False
        Me.fldKyfTnsSum_01.Name = "fldKyfTnsSum_01"
        Me.fldKyfTnsSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldKyfTnsSum_01.Text = Nothing
        Me.fldKyfTnsSum_01.Top = 3.625788!
        Me.fldKyfTnsSum_01.Width = 0.1875823!
        '
        'fldKyfTnsSum_02
        '
        Me.fldKyfTnsSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_02.CanGrow = False
        Me.fldKyfTnsSum_02.Height = 0.1875!
        Me.fldKyfTnsSum_02.Left = 5.87454!
        Me.fldKyfTnsSum_02.MultiLine = False
        Me.fldKyfTnsSum_02.Name = "fldKyfTnsSum_02"
        Me.fldKyfTnsSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldKyfTnsSum_02.Text = Nothing
        Me.fldKyfTnsSum_02.Top = 3.625788!
        Me.fldKyfTnsSum_02.Width = 0.1770833!
        '
        'fldKyfTnsSum_03
        '
        Me.fldKyfTnsSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_03.CanGrow = False
        Me.fldKyfTnsSum_03.Height = 0.1875!
        Me.fldKyfTnsSum_03.Left = 6.051623!
        Me.fldKyfTnsSum_03.MultiLine = False
        Me.fldKyfTnsSum_03.Name = "fldKyfTnsSum_03"
        Me.fldKyfTnsSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldKyfTnsSum_03.Text = Nothing
        Me.fldKyfTnsSum_03.Top = 3.625788!
        Me.fldKyfTnsSum_03.Width = 0.1770833!
        '
        'fldKyfTnsSum_04
        '
        Me.fldKyfTnsSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_04.CanGrow = False
        Me.fldKyfTnsSum_04.Height = 0.1875!
        Me.fldKyfTnsSum_04.Left = 6.228707!
        Me.fldKyfTnsSum_04.MultiLine = False
        Me.fldKyfTnsSum_04.Name = "fldKyfTnsSum_04"
        Me.fldKyfTnsSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldKyfTnsSum_04.Text = Nothing
        Me.fldKyfTnsSum_04.Top = 3.625788!
        Me.fldKyfTnsSum_04.Width = 0.1770833!
        '
        'fldKyfTnsSum_05
        '
        Me.fldKyfTnsSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_05.CanGrow = False
        Me.fldKyfTnsSum_05.Height = 0.1875!
        Me.fldKyfTnsSum_05.Left = 6.40579!
        Me.fldKyfTnsSum_05.MultiLine = False
        Me.fldKyfTnsSum_05.Name = "fldKyfTnsSum_05"
        Me.fldKyfTnsSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldKyfTnsSum_05.Text = Nothing
        Me.fldKyfTnsSum_05.Top = 3.625788!
        Me.fldKyfTnsSum_05.Width = 0.1770833!
        '
        'fldKyfTnsSum_06
        '
        Me.fldKyfTnsSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfTnsSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfTnsSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfTnsSum_06.CanGrow = False
        Me.fldKyfTnsSum_06.Height = 0.1875!
        Me.fldKyfTnsSum_06.Left = 6.582873!
        Me.fldKyfTnsSum_06.MultiLine = False
        Me.fldKyfTnsSum_06.Name = "fldKyfTnsSum_06"
        Me.fldKyfTnsSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldKyfTnsSum_06.Text = Nothing
        Me.fldKyfTnsSum_06.Top = 3.625788!
        Me.fldKyfTnsSum_06.Width = 0.1770833!
        '
        'Label132
        '
        Me.Label132.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label132.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label132.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label132.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Height = 0.1875!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 0.3953741!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label132.Text = "単位数単価"
        Me.Label132.Top = 3.813288!
        Me.Label132.Width = 1.052083!
        '
        'fldTanTnk01_01
        '
        Me.fldTanTnk01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanTnk01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_01.CanGrow = False
        Me.fldTanTnk01_01.Height = 0.1875!
        Me.fldTanTnk01_01.Left = 1.447458!
        Me.fldTanTnk01_01.MultiLine = False
        Me.fldTanTnk01_01.Name = "fldTanTnk01_01"
        Me.fldTanTnk01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk01_01.Text = Nothing
        Me.fldTanTnk01_01.Top = 3.813288!
        Me.fldTanTnk01_01.Width = 0.1875818!
        '
        'fldTanTnk01_02
        '
        Me.fldTanTnk01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_02.CanGrow = False
        Me.fldTanTnk01_02.Height = 0.1875!
        Me.fldTanTnk01_02.Left = 1.62454!
        Me.fldTanTnk01_02.MultiLine = False
        Me.fldTanTnk01_02.Name = "fldTanTnk01_02"
        Me.fldTanTnk01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk01_02.Text = Nothing
        Me.fldTanTnk01_02.Top = 3.813288!
        Me.fldTanTnk01_02.Width = 0.1770833!
        '
        'fldTanTnk01_03
        '
        Me.fldTanTnk01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_03.CanGrow = False
        Me.fldTanTnk01_03.Height = 0.1875!
        Me.fldTanTnk01_03.Left = 1.801624!
        Me.fldTanTnk01_03.MultiLine = False
        Me.fldTanTnk01_03.Name = "fldTanTnk01_03"
        Me.fldTanTnk01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk01_03.Text = Nothing
        Me.fldTanTnk01_03.Top = 3.813288!
        Me.fldTanTnk01_03.Width = 0.1770833!
        '
        'fldTanTnk01_04
        '
        Me.fldTanTnk01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk01_04.CanGrow = False
        Me.fldTanTnk01_04.Height = 0.1875!
        Me.fldTanTnk01_04.Left = 1.978708!
        Me.fldTanTnk01_04.MultiLine = False
        Me.fldTanTnk01_04.Name = "fldTanTnk01_04"
        Me.fldTanTnk01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk01_04.Text = Nothing
        Me.fldTanTnk01_04.Top = 3.813288!
        Me.fldTanTnk01_04.Width = 0.1770833!
        '
        'Label133
        '
        Me.Label133.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label133.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label133.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Height = 0.1875!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 2.155791!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label133.Text = "円/単位"
        Me.Label133.Top = 3.813288!
        Me.Label133.Width = 0.3541667!
        '
        'fldTanTnk02_01
        '
        Me.fldTanTnk02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanTnk02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk02_01.CanGrow = False
        Me.fldTanTnk02_01.Height = 0.1875!
        Me.fldTanTnk02_01.Left = 2.509958!
        Me.fldTanTnk02_01.MultiLine = False
        Me.fldTanTnk02_01.Name = "fldTanTnk02_01"
        Me.fldTanTnk02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk02_01.Text = Nothing
        Me.fldTanTnk02_01.Top = 3.813288!
        Me.fldTanTnk02_01.Width = 0.1876803!
        '
        'fldTanTnk02_02
        '
        Me.fldTanTnk02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk02_02.CanGrow = False
        Me.fldTanTnk02_02.Height = 0.1875!
        Me.fldTanTnk02_02.Left = 2.687041!
        Me.fldTanTnk02_02.MultiLine = False
        Me.fldTanTnk02_02.Name = "fldTanTnk02_02"
        Me.fldTanTnk02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk02_02.Text = Nothing
        Me.fldTanTnk02_02.Top = 3.813288!
        Me.fldTanTnk02_02.Width = 0.1770833!
        '
        'fldTanTnk02_03
        '
        Me.fldTanTnk02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk02_03.CanGrow = False
        Me.fldTanTnk02_03.Height = 0.1875!
        Me.fldTanTnk02_03.Left = 2.864124!
        Me.fldTanTnk02_03.MultiLine = False
        Me.fldTanTnk02_03.Name = "fldTanTnk02_03"
        Me.fldTanTnk02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk02_03.Text = Nothing
        Me.fldTanTnk02_03.Top = 3.813288!
        Me.fldTanTnk02_03.Width = 0.1770833!
        '
        'fldTanTnk02_04
        '
        Me.fldTanTnk02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk02_04.CanGrow = False
        Me.fldTanTnk02_04.Height = 0.1875!
        Me.fldTanTnk02_04.Left = 3.041208!
        Me.fldTanTnk02_04.MultiLine = False
        Me.fldTanTnk02_04.Name = "fldTanTnk02_04"
        Me.fldTanTnk02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk02_04.Text = Nothing
        Me.fldTanTnk02_04.Top = 3.813288!
        Me.fldTanTnk02_04.Width = 0.1770833!
        '
        'Label134
        '
        Me.Label134.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label134.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label134.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Height = 0.1875!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 3.218292!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label134.Text = "円/単位"
        Me.Label134.Top = 3.813288!
        Me.Label134.Width = 0.3541667!
        '
        'fldTanTnk03_01
        '
        Me.fldTanTnk03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanTnk03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk03_01.CanGrow = False
        Me.fldTanTnk03_01.Height = 0.1875!
        Me.fldTanTnk03_01.Left = 3.572458!
        Me.fldTanTnk03_01.MultiLine = False
        Me.fldTanTnk03_01.Name = "fldTanTnk03_01"
        Me.fldTanTnk03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk03_01.Text = Nothing
        Me.fldTanTnk03_01.Top = 3.813288!
        Me.fldTanTnk03_01.Width = 0.1873851!
        '
        'fldTanTnk03_02
        '
        Me.fldTanTnk03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk03_02.CanGrow = False
        Me.fldTanTnk03_02.Height = 0.1875!
        Me.fldTanTnk03_02.Left = 3.749542!
        Me.fldTanTnk03_02.MultiLine = False
        Me.fldTanTnk03_02.Name = "fldTanTnk03_02"
        Me.fldTanTnk03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk03_02.Text = Nothing
        Me.fldTanTnk03_02.Top = 3.813288!
        Me.fldTanTnk03_02.Width = 0.1770833!
        '
        'fldTanTnk03_03
        '
        Me.fldTanTnk03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk03_03.CanGrow = False
        Me.fldTanTnk03_03.Height = 0.1875!
        Me.fldTanTnk03_03.Left = 3.926624!
        Me.fldTanTnk03_03.MultiLine = False
        Me.fldTanTnk03_03.Name = "fldTanTnk03_03"
        Me.fldTanTnk03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk03_03.Text = Nothing
        Me.fldTanTnk03_03.Top = 3.813288!
        Me.fldTanTnk03_03.Width = 0.1770833!
        '
        'fldTanTnk03_04
        '
        Me.fldTanTnk03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk03_04.CanGrow = False
        Me.fldTanTnk03_04.Height = 0.1875!
        Me.fldTanTnk03_04.Left = 4.103708!
        Me.fldTanTnk03_04.MultiLine = False
        Me.fldTanTnk03_04.Name = "fldTanTnk03_04"
        Me.fldTanTnk03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk03_04.Text = Nothing
        Me.fldTanTnk03_04.Top = 3.813288!
        Me.fldTanTnk03_04.Width = 0.1770833!
        '
        'Label135
        '
        Me.Label135.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label135.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label135.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label135.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label135.Height = 0.1875!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 4.280791!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label135.Text = "円/単位"
        Me.Label135.Top = 3.813288!
        Me.Label135.Width = 0.3541667!
        '
        'fldTanTnk04_01
        '
        Me.fldTanTnk04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanTnk04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk04_01.CanGrow = False
        Me.fldTanTnk04_01.Height = 0.1875!
        Me.fldTanTnk04_01.Left = 4.634957!
        Me.fldTanTnk04_01.MultiLine = False
        Me.fldTanTnk04_01.Name = "fldTanTnk04_01"
        Me.fldTanTnk04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk04_01.Text = Nothing
        Me.fldTanTnk04_01.Top = 3.813288!
        Me.fldTanTnk04_01.Width = 0.1874836!
        '
        'fldTanTnk04_02
        '
        Me.fldTanTnk04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk04_02.CanGrow = False
        Me.fldTanTnk04_02.Height = 0.1875!
        Me.fldTanTnk04_02.Left = 4.812041!
        Me.fldTanTnk04_02.MultiLine = False
        Me.fldTanTnk04_02.Name = "fldTanTnk04_02"
        Me.fldTanTnk04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk04_02.Text = Nothing
        Me.fldTanTnk04_02.Top = 3.813288!
        Me.fldTanTnk04_02.Width = 0.1770833!
        '
        'fldTanTnk04_03
        '
        Me.fldTanTnk04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk04_03.CanGrow = False
        Me.fldTanTnk04_03.Height = 0.1875!
        Me.fldTanTnk04_03.Left = 4.989123!
        Me.fldTanTnk04_03.MultiLine = False
        Me.fldTanTnk04_03.Name = "fldTanTnk04_03"
        Me.fldTanTnk04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk04_03.Text = Nothing
        Me.fldTanTnk04_03.Top = 3.813288!
        Me.fldTanTnk04_03.Width = 0.1770833!
        '
        'fldTanTnk04_04
        '
        Me.fldTanTnk04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanTnk04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanTnk04_04.CanGrow = False
        Me.fldTanTnk04_04.Height = 0.1875!
        Me.fldTanTnk04_04.Left = 5.166207!
        Me.fldTanTnk04_04.MultiLine = False
        Me.fldTanTnk04_04.Name = "fldTanTnk04_04"
        Me.fldTanTnk04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldTanTnk04_04.Text = Nothing
        Me.fldTanTnk04_04.Top = 3.813288!
        Me.fldTanTnk04_04.Width = 0.1770833!
        '
        'Label136
        '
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
        Me.Label136.Top = 3.813288!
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
        Me.Label137.Left = 5.697457!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label137.Text = Nothing
        Me.Label137.Top = 3.813288!
        Me.Label137.Width = 0.1770833!
        '
        'Line6
        '
        Me.Line6.Height = 0.1875002!
        Me.Line6.Left = 5.697457!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 3.813288!
        Me.Line6.Width = 0.177083!
        Me.Line6.X1 = 5.87454!
        Me.Line6.X2 = 5.697457!
        Me.Line6.Y1 = 3.813288!
        Me.Line6.Y2 = 4.000788!
        '
        'Label138
        '
        Me.Label138.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label138.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label138.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Height = 0.1875!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 5.87454!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label138.Text = Nothing
        Me.Label138.Top = 3.813288!
        Me.Label138.Width = 0.1770833!
        '
        'Line7
        '
        Me.Line7.Height = 0.1875002!
        Me.Line7.Left = 5.87454!
        Me.Line7.LineWeight = 2.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 3.813288!
        Me.Line7.Width = 0.177083!
        Me.Line7.X1 = 6.051623!
        Me.Line7.X2 = 5.87454!
        Me.Line7.Y1 = 3.813288!
        Me.Line7.Y2 = 4.000788!
        '
        'Label139
        '
        Me.Label139.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label139.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label139.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Height = 0.1875!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 6.051623!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label139.Text = Nothing
        Me.Label139.Top = 3.813288!
        Me.Label139.Width = 0.1770833!
        '
        'Line8
        '
        Me.Line8.Height = 0.1875002!
        Me.Line8.Left = 6.051623!
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 3.813288!
        Me.Line8.Width = 0.177084!
        Me.Line8.X1 = 6.228707!
        Me.Line8.X2 = 6.051623!
        Me.Line8.Y1 = 3.813288!
        Me.Line8.Y2 = 4.000788!
        '
        'Label140
        '
        Me.Label140.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label140.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label140.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Height = 0.1875!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 6.228707!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label140.Text = Nothing
        Me.Label140.Top = 3.813288!
        Me.Label140.Width = 0.1770833!
        '
        'Line9
        '
        Me.Line9.Height = 0.1875002!
        Me.Line9.Left = 6.228707!
        Me.Line9.LineWeight = 2.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 3.813288!
        Me.Line9.Width = 0.177083!
        Me.Line9.X1 = 6.40579!
        Me.Line9.X2 = 6.228707!
        Me.Line9.Y1 = 3.813288!
        Me.Line9.Y2 = 4.000788!
        '
        'Label141
        '
        Me.Label141.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label141.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label141.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Height = 0.1875!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 6.40579!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label141.Text = Nothing
        Me.Label141.Top = 3.813288!
        Me.Label141.Width = 0.1770833!
        '
        'Line10
        '
        Me.Line10.Height = 0.1875002!
        Me.Line10.Left = 6.40579!
        Me.Line10.LineWeight = 2.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 3.813288!
        Me.Line10.Width = 0.177083!
        Me.Line10.X1 = 6.582873!
        Me.Line10.X2 = 6.40579!
        Me.Line10.Y1 = 3.813288!
        Me.Line10.Y2 = 4.000788!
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
        Me.Label142.Left = 6.582873!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label142.Text = Nothing
        Me.Label142.Top = 3.813288!
        Me.Label142.Width = 0.1770833!
        '
        'Line11
        '
        Me.Line11.Height = 0.1875002!
        Me.Line11.Left = 6.582873!
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 3.813288!
        Me.Line11.Width = 0.177084!
        Me.Line11.X1 = 6.759957!
        Me.Line11.X2 = 6.582873!
        Me.Line11.Y1 = 3.813288!
        Me.Line11.Y2 = 4.000788!
        '
        'Label143
        '
        Me.Label143.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label143.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label143.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label143.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Height = 0.1875!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 0.3953741!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label143.Text = "給付率"
        Me.Label143.Top = 4.000788!
        Me.Label143.Width = 1.052083!
        '
        'fldKyfRtu01_01
        '
        Me.fldKyfRtu01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRtu01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRtu01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRtu01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRtu01_01.CanGrow = False
        Me.fldKyfRtu01_01.Height = 0.1875!
        Me.fldKyfRtu01_01.Left = 1.447458!
        Me.fldKyfRtu01_01.MultiLine = False
        Me.fldKyfRtu01_01.Name = "fldKyfRtu01_01"
        Me.fldKyfRtu01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.fldKyfRtu01_01.Text = Nothing
        Me.fldKyfRtu01_01.Top = 4.000788!
        Me.fldKyfRtu01_01.Width = 0.1875818!
        '
        'fldKyfRtu01_02
        '
        Me.fldKyfRtu01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRtu01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRtu01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
