Partial Public Class AReportSJ121_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Me.fldDecRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn02_04.CanGrow = False
        Me.fldDecRyoFtn02_04.Height = 0.1875!
        Me.fldDecRyoFtn02_04.Left = 3.04111!
        Me.fldDecRyoFtn02_04.MultiLine = False
        Me.fldDecRyoFtn02_04.Name = "fldDecRyoFtn02_04"
        Me.fldDecRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtn02_04.Text = Nothing
        Me.fldDecRyoFtn02_04.Top = 5.490158!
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
        Me.fldDecRyoFtn02_05.Left = 3.218193!
        Me.fldDecRyoFtn02_05.MultiLine = False
        Me.fldDecRyoFtn02_05.Name = "fldDecRyoFtn02_05"
        Me.fldDecRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtn02_05.Text = Nothing
        Me.fldDecRyoFtn02_05.Top = 5.490158!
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
        Me.fldDecRyoFtn02_06.Left = 3.395276!
        Me.fldDecRyoFtn02_06.MultiLine = False
        Me.fldDecRyoFtn02_06.Name = "fldDecRyoFtn02_06"
        Me.fldDecRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtn02_06.Text = Nothing
        Me.fldDecRyoFtn02_06.Top = 5.490158!
        Me.fldDecRyoFtn02_06.Width = 0.1770833!
        '
        'fldDecRyoFtn03_01
        '
        Me.fldDecRyoFtn03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn03_01.CanGrow = False
        Me.fldDecRyoFtn03_01.Height = 0.1875!
        Me.fldDecRyoFtn03_01.Left = 3.57236!
        Me.fldDecRyoFtn03_01.MultiLine = False
        Me.fldDecRyoFtn03_01.Name = "fldDecRyoFtn03_01"
        Me.fldDecRyoFtn03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtn03_01.Text = Nothing
        Me.fldDecRyoFtn03_01.Top = 5.490158!
        Me.fldDecRyoFtn03_01.Width = 0.1873849!
        '
        'fldDecRyoFtn03_02
        '
        Me.fldDecRyoFtn03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn03_02.CanGrow = False
        Me.fldDecRyoFtn03_02.Height = 0.1875!
        Me.fldDecRyoFtn03_02.Left = 3.749443!
        Me.fldDecRyoFtn03_02.MultiLine = False
        Me.fldDecRyoFtn03_02.Name = "fldDecRyoFtn03_02"
        Me.fldDecRyoFtn03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtn03_02.Text = Nothing
        Me.fldDecRyoFtn03_02.Top = 5.490158!
        Me.fldDecRyoFtn03_02.Width = 0.1770833!
        '
        'fldDecRyoFtn03_03
        '
        Me.fldDecRyoFtn03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn03_03.CanGrow = False
        Me.fldDecRyoFtn03_03.Height = 0.1875!
        Me.fldDecRyoFtn03_03.Left = 3.926526!
        Me.fldDecRyoFtn03_03.MultiLine = False
        Me.fldDecRyoFtn03_03.Name = "fldDecRyoFtn03_03"
        Me.fldDecRyoFtn03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtn03_03.Text = Nothing
        Me.fldDecRyoFtn03_03.Top = 5.490158!
        Me.fldDecRyoFtn03_03.Width = 0.1770833!
        '
        'fldDecRyoFtn03_04
        '
        Me.fldDecRyoFtn03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn03_04.CanGrow = False
        Me.fldDecRyoFtn03_04.Height = 0.1875!
        Me.fldDecRyoFtn03_04.Left = 4.10361!
        Me.fldDecRyoFtn03_04.MultiLine = False
        Me.fldDecRyoFtn03_04.Name = "fldDecRyoFtn03_04"
        Me.fldDecRyoFtn03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtn03_04.Text = Nothing
        Me.fldDecRyoFtn03_04.Top = 5.490158!
        Me.fldDecRyoFtn03_04.Width = 0.1770833!
        '
        'fldDecRyoFtn03_05
        '
        Me.fldDecRyoFtn03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn03_05.CanGrow = False
        Me.fldDecRyoFtn03_05.Height = 0.1875!
        Me.fldDecRyoFtn03_05.Left = 4.280693!
        Me.fldDecRyoFtn03_05.MultiLine = False
        Me.fldDecRyoFtn03_05.Name = "fldDecRyoFtn03_05"
        Me.fldDecRyoFtn03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtn03_05.Text = Nothing
        Me.fldDecRyoFtn03_05.Top = 5.490158!
        Me.fldDecRyoFtn03_05.Width = 0.1770833!
        '
        'fldDecRyoFtn03_06
        '
        Me.fldDecRyoFtn03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn03_06.CanGrow = False
        Me.fldDecRyoFtn03_06.Height = 0.1875!
        Me.fldDecRyoFtn03_06.Left = 4.457776!
        Me.fldDecRyoFtn03_06.MultiLine = False
        Me.fldDecRyoFtn03_06.Name = "fldDecRyoFtn03_06"
        Me.fldDecRyoFtn03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtn03_06.Text = Nothing
        Me.fldDecRyoFtn03_06.Top = 5.490158!
        Me.fldDecRyoFtn03_06.Width = 0.1770833!
        '
        'fldDecRyoFtn04_01
        '
        Me.fldDecRyoFtn04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn04_01.CanGrow = False
        Me.fldDecRyoFtn04_01.Height = 0.1875!
        Me.fldDecRyoFtn04_01.Left = 4.63486!
        Me.fldDecRyoFtn04_01.MultiLine = False
        Me.fldDecRyoFtn04_01.Name = "fldDecRyoFtn04_01"
        Me.fldDecRyoFtn04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtn04_01.Text = Nothing
        Me.fldDecRyoFtn04_01.Top = 5.490158!
        Me.fldDecRyoFtn04_01.Width = 0.1874831!
        '
        'fldDecRyoFtn04_02
        '
        Me.fldDecRyoFtn04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn04_02.CanGrow = False
        Me.fldDecRyoFtn04_02.Height = 0.1875!
        Me.fldDecRyoFtn04_02.Left = 4.811943!
        Me.fldDecRyoFtn04_02.MultiLine = False
        Me.fldDecRyoFtn04_02.Name = "fldDecRyoFtn04_02"
        Me.fldDecRyoFtn04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtn04_02.Text = Nothing
        Me.fldDecRyoFtn04_02.Top = 5.490158!
        Me.fldDecRyoFtn04_02.Width = 0.1770833!
        '
        'fldDecRyoFtn04_03
        '
        Me.fldDecRyoFtn04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn04_03.CanGrow = False
        Me.fldDecRyoFtn04_03.Height = 0.1875!
        Me.fldDecRyoFtn04_03.Left = 4.989026!
        Me.fldDecRyoFtn04_03.MultiLine = False
        Me.fldDecRyoFtn04_03.Name = "fldDecRyoFtn04_03"
        Me.fldDecRyoFtn04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtn04_03.Text = Nothing
        Me.fldDecRyoFtn04_03.Top = 5.490158!
        Me.fldDecRyoFtn04_03.Width = 0.1770833!
        '
        'fldDecRyoFtn04_04
        '
        Me.fldDecRyoFtn04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn04_04.CanGrow = False
        Me.fldDecRyoFtn04_04.Height = 0.1875!
        Me.fldDecRyoFtn04_04.Left = 5.16611!
        Me.fldDecRyoFtn04_04.MultiLine = False
        Me.fldDecRyoFtn04_04.Name = "fldDecRyoFtn04_04"
        Me.fldDecRyoFtn04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtn04_04.Text = Nothing
        Me.fldDecRyoFtn04_04.Top = 5.490158!
        Me.fldDecRyoFtn04_04.Width = 0.1770833!
        '
        'fldDecRyoFtn04_05
        '
        Me.fldDecRyoFtn04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn04_05.CanGrow = False
        Me.fldDecRyoFtn04_05.Height = 0.1875!
        Me.fldDecRyoFtn04_05.Left = 5.343193!
        Me.fldDecRyoFtn04_05.MultiLine = False
        Me.fldDecRyoFtn04_05.Name = "fldDecRyoFtn04_05"
        Me.fldDecRyoFtn04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtn04_05.Text = Nothing
        Me.fldDecRyoFtn04_05.Top = 5.490158!
        Me.fldDecRyoFtn04_05.Width = 0.1770833!
        '
        'fldDecRyoFtn04_06
        '
        Me.fldDecRyoFtn04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn04_06.CanGrow = False
        Me.fldDecRyoFtn04_06.Height = 0.1875!
        Me.fldDecRyoFtn04_06.Left = 5.520276!
        Me.fldDecRyoFtn04_06.MultiLine = False
        Me.fldDecRyoFtn04_06.Name = "fldDecRyoFtn04_06"
        Me.fldDecRyoFtn04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtn04_06.Text = Nothing
        Me.fldDecRyoFtn04_06.Top = 5.490158!
        Me.fldDecRyoFtn04_06.Width = 0.1770833!
        '
        'fldDecRyoFtnSum_01
        '
        Me.fldDecRyoFtnSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_01.CanGrow = False
        Me.fldDecRyoFtnSum_01.Height = 0.1875!
        Me.fldDecRyoFtnSum_01.Left = 5.69736!
        Me.fldDecRyoFtnSum_01.MultiLine = False
        Me.fldDecRyoFtnSum_01.Name = "fldDecRyoFtnSum_01"
        Me.fldDecRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtnSum_01.Text = Nothing
        Me.fldDecRyoFtnSum_01.Top = 5.490158!
        Me.fldDecRyoFtnSum_01.Width = 0.1875818!
        '
        'fldDecRyoFtnSum_02
        '
        Me.fldDecRyoFtnSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtnSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtnSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtnSum_02.CanGrow = False
        Me.fldDecRyoFtnSum_02.Height = 0.1875!
        Me.fldDecRyoFtnSum_02.Left = 5.874443!
        Me.fldDecRyoFtnSum_02.MultiLine = False
        Me.fldDecRyoFtnSum_02.Name = "fldDecRyoFtnSum_02"
        Me.fldDecRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtnSum_02.Text = Nothing
        Me.fldDecRyoFtnSum_02.Top = 5.490158!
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
        Me.fldDecRyoFtnSum_03.Left = 6.051526!
        Me.fldDecRyoFtnSum_03.MultiLine = False
        Me.fldDecRyoFtnSum_03.Name = "fldDecRyoFtnSum_03"
        Me.fldDecRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtnSum_03.Text = Nothing
        Me.fldDecRyoFtnSum_03.Top = 5.490158!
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
        Me.fldDecRyoFtnSum_04.Left = 6.22861!
        Me.fldDecRyoFtnSum_04.MultiLine = False
        Me.fldDecRyoFtnSum_04.Name = "fldDecRyoFtnSum_04"
        Me.fldDecRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtnSum_04.Text = Nothing
        Me.fldDecRyoFtnSum_04.Top = 5.490158!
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
        Me.fldDecRyoFtnSum_05.Left = 6.405693!
        Me.fldDecRyoFtnSum_05.MultiLine = False
        Me.fldDecRyoFtnSum_05.Name = "fldDecRyoFtnSum_05"
        Me.fldDecRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtnSum_05.Text = Nothing
        Me.fldDecRyoFtnSum_05.Top = 5.490158!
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
        Me.fldDecRyoFtnSum_06.Left = 6.582776!
        Me.fldDecRyoFtnSum_06.MultiLine = False
        Me.fldDecRyoFtnSum_06.Name = "fldDecRyoFtnSum_06"
        Me.fldDecRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldDecRyoFtnSum_06.Text = Nothing
        Me.fldDecRyoFtnSum_06.Top = 5.490158!
        Me.fldDecRyoFtnSum_06.Width = 0.1770833!
        '
        'fldRcpKigKyf01_02
        '
        Me.fldRcpKigKyf01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf01_02.CanGrow = False
        Me.fldRcpKigKyf01_02.Height = 0.1875!
        Me.fldRcpKigKyf01_02.Left = 1.624443!
        Me.fldRcpKigKyf01_02.MultiLine = False
        Me.fldRcpKigKyf01_02.Name = "fldRcpKigKyf01_02"
        Me.fldRcpKigKyf01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf01_02.Text = Nothing
        Me.fldRcpKigKyf01_02.Top = 5.677658!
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
        Me.fldRcpKigKyf01_03.Left = 1.801526!
        Me.fldRcpKigKyf01_03.MultiLine = False
        Me.fldRcpKigKyf01_03.Name = "fldRcpKigKyf01_03"
        Me.fldRcpKigKyf01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf01_03.Text = Nothing
        Me.fldRcpKigKyf01_03.Top = 5.677658!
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
        Me.fldRcpKigKyf01_04.Left = 1.97861!
        Me.fldRcpKigKyf01_04.MultiLine = False
        Me.fldRcpKigKyf01_04.Name = "fldRcpKigKyf01_04"
        Me.fldRcpKigKyf01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf01_04.Text = Nothing
        Me.fldRcpKigKyf01_04.Top = 5.677658!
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
        Me.fldRcpKigKyf01_05.Left = 2.155693!
        Me.fldRcpKigKyf01_05.MultiLine = False
        Me.fldRcpKigKyf01_05.Name = "fldRcpKigKyf01_05"
        Me.fldRcpKigKyf01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf01_05.Text = Nothing
        Me.fldRcpKigKyf01_05.Top = 5.677658!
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
        Me.fldRcpKigKyf01_06.Left = 2.332776!
        Me.fldRcpKigKyf01_06.MultiLine = False
        Me.fldRcpKigKyf01_06.Name = "fldRcpKigKyf01_06"
        Me.fldRcpKigKyf01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf01_06.Text = Nothing
        Me.fldRcpKigKyf01_06.Top = 5.677658!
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
        Me.fldRcpKigKyf02_01.Left = 2.50986!
        Me.fldRcpKigKyf02_01.MultiLine = False
        Me.fldRcpKigKyf02_01.Name = "fldRcpKigKyf02_01"
        Me.fldRcpKigKyf02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf02_01.Text = Nothing
        Me.fldRcpKigKyf02_01.Top = 5.677658!
        Me.fldRcpKigKyf02_01.Width = 0.1876801!
        '
        'fldRcpKigKyf02_02
        '
        Me.fldRcpKigKyf02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf02_02.CanGrow = False
        Me.fldRcpKigKyf02_02.Height = 0.1875!
        Me.fldRcpKigKyf02_02.Left = 2.686943!
        Me.fldRcpKigKyf02_02.MultiLine = False
        Me.fldRcpKigKyf02_02.Name = "fldRcpKigKyf02_02"
        Me.fldRcpKigKyf02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf02_02.Text = Nothing
        Me.fldRcpKigKyf02_02.Top = 5.677658!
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
        Me.fldRcpKigKyf02_03.Left = 2.864026!
        Me.fldRcpKigKyf02_03.MultiLine = False
        Me.fldRcpKigKyf02_03.Name = "fldRcpKigKyf02_03"
        Me.fldRcpKigKyf02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf02_03.Text = Nothing
        Me.fldRcpKigKyf02_03.Top = 5.677658!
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
        Me.fldRcpKigKyf02_04.Left = 3.04111!
        Me.fldRcpKigKyf02_04.MultiLine = False
        Me.fldRcpKigKyf02_04.Name = "fldRcpKigKyf02_04"
        Me.fldRcpKigKyf02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf02_04.Text = Nothing
        Me.fldRcpKigKyf02_04.Top = 5.677658!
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
        Me.fldRcpKigKyf02_05.Left = 3.218193!
        Me.fldRcpKigKyf02_05.MultiLine = False
        Me.fldRcpKigKyf02_05.Name = "fldRcpKigKyf02_05"
        Me.fldRcpKigKyf02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf02_05.Text = Nothing
        Me.fldRcpKigKyf02_05.Top = 5.677658!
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
        Me.fldRcpKigKyf02_06.Left = 3.395276!
        Me.fldRcpKigKyf02_06.MultiLine = False
        Me.fldRcpKigKyf02_06.Name = "fldRcpKigKyf02_06"
        Me.fldRcpKigKyf02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf02_06.Text = Nothing
        Me.fldRcpKigKyf02_06.Top = 5.677658!
        Me.fldRcpKigKyf02_06.Width = 0.1770833!
        '
        'fldRcpKigKyf03_01
        '
        Me.fldRcpKigKyf03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf03_01.CanGrow = False
        Me.fldRcpKigKyf03_01.Height = 0.1875!
        Me.fldRcpKigKyf03_01.Left = 3.57236!
        Me.fldRcpKigKyf03_01.MultiLine = False
        Me.fldRcpKigKyf03_01.Name = "fldRcpKigKyf03_01"
        Me.fldRcpKigKyf03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf03_01.Text = Nothing
        Me.fldRcpKigKyf03_01.Top = 5.677658!
        Me.fldRcpKigKyf03_01.Width = 0.1873849!
        '
        'fldRcpKigKyf03_02
        '
        Me.fldRcpKigKyf03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf03_02.CanGrow = False
        Me.fldRcpKigKyf03_02.Height = 0.1875!
        Me.fldRcpKigKyf03_02.Left = 3.749443!
        Me.fldRcpKigKyf03_02.MultiLine = False
        Me.fldRcpKigKyf03_02.Name = "fldRcpKigKyf03_02"
        Me.fldRcpKigKyf03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf03_02.Text = Nothing
        Me.fldRcpKigKyf03_02.Top = 5.677658!
        Me.fldRcpKigKyf03_02.Width = 0.1770833!
        '
        'fldRcpKigKyf03_03
        '
        Me.fldRcpKigKyf03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf03_03.CanGrow = False
        Me.fldRcpKigKyf03_03.Height = 0.1875!
        Me.fldRcpKigKyf03_03.Left = 3.926526!
        Me.fldRcpKigKyf03_03.MultiLine = False
        Me.fldRcpKigKyf03_03.Name = "fldRcpKigKyf03_03"
        Me.fldRcpKigKyf03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf03_03.Text = Nothing
        Me.fldRcpKigKyf03_03.Top = 5.677658!
        Me.fldRcpKigKyf03_03.Width = 0.1770833!
        '
        'fldRcpKigKyf03_04
        '
        Me.fldRcpKigKyf03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf03_04.CanGrow = False
        Me.fldRcpKigKyf03_04.Height = 0.1875!
        Me.fldRcpKigKyf03_04.Left = 4.10361!
        Me.fldRcpKigKyf03_04.MultiLine = False
        Me.fldRcpKigKyf03_04.Name = "fldRcpKigKyf03_04"
        Me.fldRcpKigKyf03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf03_04.Text = Nothing
        Me.fldRcpKigKyf03_04.Top = 5.677658!
        Me.fldRcpKigKyf03_04.Width = 0.1770833!
        '
        'fldRcpKigKyf03_05
        '
        Me.fldRcpKigKyf03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf03_05.CanGrow = False
        Me.fldRcpKigKyf03_05.Height = 0.1875!
        Me.fldRcpKigKyf03_05.Left = 4.280693!
        Me.fldRcpKigKyf03_05.MultiLine = False
        Me.fldRcpKigKyf03_05.Name = "fldRcpKigKyf03_05"
        Me.fldRcpKigKyf03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf03_05.Text = Nothing
        Me.fldRcpKigKyf03_05.Top = 5.677658!
        Me.fldRcpKigKyf03_05.Width = 0.1770833!
        '
        'fldRcpKigKyf03_06
        '
        Me.fldRcpKigKyf03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf03_06.CanGrow = False
        Me.fldRcpKigKyf03_06.Height = 0.1875!
        Me.fldRcpKigKyf03_06.Left = 4.457776!
        Me.fldRcpKigKyf03_06.MultiLine = False
        Me.fldRcpKigKyf03_06.Name = "fldRcpKigKyf03_06"
        Me.fldRcpKigKyf03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf03_06.Text = Nothing
        Me.fldRcpKigKyf03_06.Top = 5.677658!
        Me.fldRcpKigKyf03_06.Width = 0.1770833!
        '
        'fldRcpKigKyf04_01
        '
        Me.fldRcpKigKyf04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf04_01.CanGrow = False
        Me.fldRcpKigKyf04_01.Height = 0.1875!
        Me.fldRcpKigKyf04_01.Left = 4.63486!
        Me.fldRcpKigKyf04_01.MultiLine = False
        Me.fldRcpKigKyf04_01.Name = "fldRcpKigKyf04_01"
        Me.fldRcpKigKyf04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf04_01.Text = Nothing
        Me.fldRcpKigKyf04_01.Top = 5.677658!
        Me.fldRcpKigKyf04_01.Width = 0.1874831!
        '
        'fldRcpKigKyf04_02
        '
        Me.fldRcpKigKyf04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf04_02.CanGrow = False
        Me.fldRcpKigKyf04_02.Height = 0.1875!
        Me.fldRcpKigKyf04_02.Left = 4.811943!
        Me.fldRcpKigKyf04_02.MultiLine = False
        Me.fldRcpKigKyf04_02.Name = "fldRcpKigKyf04_02"
        Me.fldRcpKigKyf04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf04_02.Text = Nothing
        Me.fldRcpKigKyf04_02.Top = 5.677658!
        Me.fldRcpKigKyf04_02.Width = 0.1770833!
        '
        'fldRcpKigKyf04_03
        '
        Me.fldRcpKigKyf04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf04_03.CanGrow = False
        Me.fldRcpKigKyf04_03.Height = 0.1875!
        Me.fldRcpKigKyf04_03.Left = 4.989026!
        Me.fldRcpKigKyf04_03.MultiLine = False
        Me.fldRcpKigKyf04_03.Name = "fldRcpKigKyf04_03"
        Me.fldRcpKigKyf04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf04_03.Text = Nothing
        Me.fldRcpKigKyf04_03.Top = 5.677658!
        Me.fldRcpKigKyf04_03.Width = 0.1770833!
        '
        'fldRcpKigKyf04_04
        '
        Me.fldRcpKigKyf04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf04_04.CanGrow = False
        Me.fldRcpKigKyf04_04.Height = 0.1875!
        Me.fldRcpKigKyf04_04.Left = 5.16611!
        Me.fldRcpKigKyf04_04.MultiLine = False
        Me.fldRcpKigKyf04_04.Name = "fldRcpKigKyf04_04"
        Me.fldRcpKigKyf04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf04_04.Text = Nothing
        Me.fldRcpKigKyf04_04.Top = 5.677658!
        Me.fldRcpKigKyf04_04.Width = 0.1770833!
        '
        'fldRcpKigKyf04_05
        '
        Me.fldRcpKigKyf04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf04_05.CanGrow = False
        Me.fldRcpKigKyf04_05.Height = 0.1875!
        Me.fldRcpKigKyf04_05.Left = 5.343193!
        Me.fldRcpKigKyf04_05.MultiLine = False
        Me.fldRcpKigKyf04_05.Name = "fldRcpKigKyf04_05"
        Me.fldRcpKigKyf04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf04_05.Text = Nothing
        Me.fldRcpKigKyf04_05.Top = 5.677658!
        Me.fldRcpKigKyf04_05.Width = 0.1770833!
        '
        'fldRcpKigKyf04_06
        '
        Me.fldRcpKigKyf04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKigKyf04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRcpKigKyf04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRcpKigKyf04_06.CanGrow = False
        Me.fldRcpKigKyf04_06.Height = 0.1875!
        Me.fldRcpKigKyf04_06.Left = 5.520276!
        Me.fldRcpKigKyf04_06.MultiLine = False
        Me.fldRcpKigKyf04_06.Name = "fldRcpKigKyf04_06"
        Me.fldRcpKigKyf04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1" & _
            ""
        Me.fldRcpKigKyf04_06.Text = Nothing
        Me.fldRcpKigKyf04_06.Top = 5.677658!
    End Sub
End Class
