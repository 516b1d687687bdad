Partial Public Class AReportSJ121
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
 Private Sub InitializeComponentPart19()
        Me.fldAtpRyoFtn04_04.Height = 0.1875!
        Me.fldAtpRyoFtn04_04.Left = 5.166208!
        Me.fldAtpRyoFtn04_04.MultiLine = False
        Me.fldAtpRyoFtn04_04.Name = "fldAtpRyoFtn04_04"
        Me.fldAtpRyoFtn04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn04_04.Text = Nothing
        Me.fldAtpRyoFtn04_04.Top = 5.291536!
        Me.fldAtpRyoFtn04_04.Width = 0.1770833!
        '
        'fldAtpRyoFtn04_05
        '
        Me.fldAtpRyoFtn04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtn04_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtn04_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn04_05.CanGrow = False
        Me.fldAtpRyoFtn04_05.Height = 0.1875!
        Me.fldAtpRyoFtn04_05.Left = 5.343291!
        Me.fldAtpRyoFtn04_05.MultiLine = False
        Me.fldAtpRyoFtn04_05.Name = "fldAtpRyoFtn04_05"
        Me.fldAtpRyoFtn04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn04_05.Text = Nothing
        Me.fldAtpRyoFtn04_05.Top = 5.291536!
        Me.fldAtpRyoFtn04_05.Width = 0.1770833!
        '
        'fldAtpRyoFtn04_06
        '
        Me.fldAtpRyoFtn04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtn04_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtn04_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtn04_06.CanGrow = False
        Me.fldAtpRyoFtn04_06.Height = 0.1875!
        Me.fldAtpRyoFtn04_06.Left = 5.520374!
        Me.fldAtpRyoFtn04_06.MultiLine = False
        Me.fldAtpRyoFtn04_06.Name = "fldAtpRyoFtn04_06"
        Me.fldAtpRyoFtn04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtn04_06.Text = Nothing
        Me.fldAtpRyoFtn04_06.Top = 5.291536!
        Me.fldAtpRyoFtn04_06.Width = 0.1770833!
        '
        'fldAtpRyoFtnSum_01
        '
        Me.fldAtpRyoFtnSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtnSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpRyoFtnSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtnSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_01.CanGrow = False
        Me.fldAtpRyoFtnSum_01.Height = 0.1875!
        Me.fldAtpRyoFtnSum_01.Left = 5.697458!
        Me.fldAtpRyoFtnSum_01.MultiLine = False
        Me.fldAtpRyoFtnSum_01.Name = "fldAtpRyoFtnSum_01"
        Me.fldAtpRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtnSum_01.Text = Nothing
        Me.fldAtpRyoFtnSum_01.Top = 5.291536!
        Me.fldAtpRyoFtnSum_01.Width = 0.1875818!
        '
        'fldAtpRyoFtnSum_02
        '
        Me.fldAtpRyoFtnSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtnSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtnSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_02.CanGrow = False
        Me.fldAtpRyoFtnSum_02.Height = 0.1875!
        Me.fldAtpRyoFtnSum_02.Left = 5.874541!
        Me.fldAtpRyoFtnSum_02.MultiLine = False
        Me.fldAtpRyoFtnSum_02.Name = "fldAtpRyoFtnSum_02"
        Me.fldAtpRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtnSum_02.Text = Nothing
        Me.fldAtpRyoFtnSum_02.Top = 5.291536!
        Me.fldAtpRyoFtnSum_02.Width = 0.1770833!
        '
        'fldAtpRyoFtnSum_03
        '
        Me.fldAtpRyoFtnSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtnSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtnSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_03.CanGrow = False
        Me.fldAtpRyoFtnSum_03.Height = 0.1875!
        Me.fldAtpRyoFtnSum_03.Left = 6.051624!
        Me.fldAtpRyoFtnSum_03.MultiLine = False
        Me.fldAtpRyoFtnSum_03.Name = "fldAtpRyoFtnSum_03"
        Me.fldAtpRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtnSum_03.Text = Nothing
        Me.fldAtpRyoFtnSum_03.Top = 5.291536!
        Me.fldAtpRyoFtnSum_03.Width = 0.1770833!
        '
        'fldAtpRyoFtnSum_04
        '
        Me.fldAtpRyoFtnSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtnSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtnSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_04.CanGrow = False
        Me.fldAtpRyoFtnSum_04.Height = 0.1875!
        Me.fldAtpRyoFtnSum_04.Left = 6.228708!
        Me.fldAtpRyoFtnSum_04.MultiLine = False
        Me.fldAtpRyoFtnSum_04.Name = "fldAtpRyoFtnSum_04"
        Me.fldAtpRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtnSum_04.Text = Nothing
        Me.fldAtpRyoFtnSum_04.Top = 5.291536!
        Me.fldAtpRyoFtnSum_04.Width = 0.1770833!
        '
        'fldAtpRyoFtnSum_05
        '
        Me.fldAtpRyoFtnSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtnSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtnSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_05.CanGrow = False
        Me.fldAtpRyoFtnSum_05.Height = 0.1875!
        Me.fldAtpRyoFtnSum_05.Left = 6.405791!
        Me.fldAtpRyoFtnSum_05.MultiLine = False
        Me.fldAtpRyoFtnSum_05.Name = "fldAtpRyoFtnSum_05"
        Me.fldAtpRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtnSum_05.Text = Nothing
        Me.fldAtpRyoFtnSum_05.Top = 5.291536!
        Me.fldAtpRyoFtnSum_05.Width = 0.1770833!
        '
        'fldAtpRyoFtnSum_06
        '
        Me.fldAtpRyoFtnSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtnSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtnSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldAtpRyoFtnSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldAtpRyoFtnSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldAtpRyoFtnSum_06.CanGrow = False
        Me.fldAtpRyoFtnSum_06.Height = 0.1875!
        Me.fldAtpRyoFtnSum_06.Left = 6.582874!
        Me.fldAtpRyoFtnSum_06.MultiLine = False
        Me.fldAtpRyoFtnSum_06.Name = "fldAtpRyoFtnSum_06"
        Me.fldAtpRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldAtpRyoFtnSum_06.Text = Nothing
        Me.fldAtpRyoFtnSum_06.Top = 5.291536!
        Me.fldAtpRyoFtnSum_06.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_01
        '
        Me.fldCyoRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_01.CanGrow = False
        Me.fldCyoRyoFtn01_01.Height = 0.1875!
        Me.fldCyoRyoFtn01_01.Left = 1.447458!
        Me.fldCyoRyoFtn01_01.MultiLine = False
        Me.fldCyoRyoFtn01_01.Name = "fldCyoRyoFtn01_01"
        Me.fldCyoRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn01_01.Text = Nothing
        Me.fldCyoRyoFtn01_01.Top = 5.479036!
        Me.fldCyoRyoFtn01_01.Width = 0.1875816!
        '
        'fldCyoRyoFtn01_02
        '
        Me.fldCyoRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_02.CanGrow = False
        Me.fldCyoRyoFtn01_02.Height = 0.1875!
        Me.fldCyoRyoFtn01_02.Left = 1.624541!
        Me.fldCyoRyoFtn01_02.MultiLine = False
        Me.fldCyoRyoFtn01_02.Name = "fldCyoRyoFtn01_02"
        Me.fldCyoRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn01_02.Text = Nothing
        Me.fldCyoRyoFtn01_02.Top = 5.479036!
        Me.fldCyoRyoFtn01_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_03
        '
        Me.fldCyoRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_03.CanGrow = False
        Me.fldCyoRyoFtn01_03.Height = 0.1875!
        Me.fldCyoRyoFtn01_03.Left = 1.801624!
        Me.fldCyoRyoFtn01_03.MultiLine = False
        Me.fldCyoRyoFtn01_03.Name = "fldCyoRyoFtn01_03"
        Me.fldCyoRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn01_03.Text = Nothing
        Me.fldCyoRyoFtn01_03.Top = 5.479036!
        Me.fldCyoRyoFtn01_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_04
        '
        Me.fldCyoRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_04.CanGrow = False
        Me.fldCyoRyoFtn01_04.Height = 0.1875!
        Me.fldCyoRyoFtn01_04.Left = 1.978708!
        Me.fldCyoRyoFtn01_04.MultiLine = False
        Me.fldCyoRyoFtn01_04.Name = "fldCyoRyoFtn01_04"
        Me.fldCyoRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn01_04.Text = Nothing
        Me.fldCyoRyoFtn01_04.Top = 5.479036!
        Me.fldCyoRyoFtn01_04.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_05
        '
        Me.fldCyoRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_05.CanGrow = False
        Me.fldCyoRyoFtn01_05.Height = 0.1875!
        Me.fldCyoRyoFtn01_05.Left = 2.155791!
        Me.fldCyoRyoFtn01_05.MultiLine = False
        Me.fldCyoRyoFtn01_05.Name = "fldCyoRyoFtn01_05"
        Me.fldCyoRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn01_05.Text = Nothing
        Me.fldCyoRyoFtn01_05.Top = 5.479036!
        Me.fldCyoRyoFtn01_05.Width = 0.1770833!
        '
        'fldCyoRyoFtn01_06
        '
        Me.fldCyoRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn01_06.CanGrow = False
        Me.fldCyoRyoFtn01_06.Height = 0.1875!
        Me.fldCyoRyoFtn01_06.Left = 2.332874!
        Me.fldCyoRyoFtn01_06.MultiLine = False
        Me.fldCyoRyoFtn01_06.Name = "fldCyoRyoFtn01_06"
        Me.fldCyoRyoFtn01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn01_06.Text = Nothing
        Me.fldCyoRyoFtn01_06.Top = 5.479036!
        Me.fldCyoRyoFtn01_06.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_01
        '
        Me.fldCyoRyoFtn02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_01.CanGrow = False
        Me.fldCyoRyoFtn02_01.Height = 0.1875!
        Me.fldCyoRyoFtn02_01.Left = 2.509958!
        Me.fldCyoRyoFtn02_01.MultiLine = False
        Me.fldCyoRyoFtn02_01.Name = "fldCyoRyoFtn02_01"
        Me.fldCyoRyoFtn02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn02_01.Text = Nothing
        Me.fldCyoRyoFtn02_01.Top = 5.479036!
        Me.fldCyoRyoFtn02_01.Width = 0.1876803!
        '
        'fldCyoRyoFtn02_02
        '
        Me.fldCyoRyoFtn02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_02.CanGrow = False
        Me.fldCyoRyoFtn02_02.Height = 0.1875!
        Me.fldCyoRyoFtn02_02.Left = 2.687041!
        Me.fldCyoRyoFtn02_02.MultiLine = False
        Me.fldCyoRyoFtn02_02.Name = "fldCyoRyoFtn02_02"
        Me.fldCyoRyoFtn02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn02_02.Text = Nothing
        Me.fldCyoRyoFtn02_02.Top = 5.479036!
        Me.fldCyoRyoFtn02_02.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_03
        '
        Me.fldCyoRyoFtn02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_03.CanGrow = False
        Me.fldCyoRyoFtn02_03.Height = 0.1875!
        Me.fldCyoRyoFtn02_03.Left = 2.864124!
        Me.fldCyoRyoFtn02_03.MultiLine = False
        Me.fldCyoRyoFtn02_03.Name = "fldCyoRyoFtn02_03"
        Me.fldCyoRyoFtn02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn02_03.Text = Nothing
        Me.fldCyoRyoFtn02_03.Top = 5.479036!
        Me.fldCyoRyoFtn02_03.Width = 0.1770833!
        '
        'fldCyoRyoFtn02_04
        '
        Me.fldCyoRyoFtn02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn02_04.CanGrow = False
        Me.fldCyoRyoFtn02_04.Height = 0.1875!
        Me.fldCyoRyoFtn02_04.Left = 3.041208!
        Me.fldCyoRyoFtn02_04.MultiLine = False
        Me.fldCyoRyoFtn02_04.Name = "fldCyoRyoFtn02_04"
        Me.fldCyoRyoFtn02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn02_04.Text = Nothing
        Me.fldCyoRyoFtn02_04.Top = 5.479036!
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
        Me.fldCyoRyoFtn02_05.Left = 3.218291!
        Me.fldCyoRyoFtn02_05.MultiLine = False
        Me.fldCyoRyoFtn02_05.Name = "fldCyoRyoFtn02_05"
        Me.fldCyoRyoFtn02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn02_05.Text = Nothing
        Me.fldCyoRyoFtn02_05.Top = 5.479036!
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
        Me.fldCyoRyoFtn02_06.Left = 3.395374!
        Me.fldCyoRyoFtn02_06.MultiLine = False
        Me.fldCyoRyoFtn02_06.Name = "fldCyoRyoFtn02_06"
        Me.fldCyoRyoFtn02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn02_06.Text = Nothing
        Me.fldCyoRyoFtn02_06.Top = 5.479036!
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
        Me.fldCyoRyoFtn03_01.Left = 3.572458!
        Me.fldCyoRyoFtn03_01.MultiLine = False
        Me.fldCyoRyoFtn03_01.Name = "fldCyoRyoFtn03_01"
        Me.fldCyoRyoFtn03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn03_01.Text = Nothing
        Me.fldCyoRyoFtn03_01.Top = 5.479036!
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
        Me.fldCyoRyoFtn03_02.Left = 3.749541!
        Me.fldCyoRyoFtn03_02.MultiLine = False
        Me.fldCyoRyoFtn03_02.Name = "fldCyoRyoFtn03_02"
        Me.fldCyoRyoFtn03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn03_02.Text = Nothing
        Me.fldCyoRyoFtn03_02.Top = 5.479036!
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
        Me.fldCyoRyoFtn03_03.Left = 3.926624!
        Me.fldCyoRyoFtn03_03.MultiLine = False
        Me.fldCyoRyoFtn03_03.Name = "fldCyoRyoFtn03_03"
        Me.fldCyoRyoFtn03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn03_03.Text = Nothing
        Me.fldCyoRyoFtn03_03.Top = 5.479036!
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
        Me.fldCyoRyoFtn03_04.Left = 4.103708!
        Me.fldCyoRyoFtn03_04.MultiLine = False
        Me.fldCyoRyoFtn03_04.Name = "fldCyoRyoFtn03_04"
        Me.fldCyoRyoFtn03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn03_04.Text = Nothing
        Me.fldCyoRyoFtn03_04.Top = 5.479036!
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
        Me.fldCyoRyoFtn03_05.Left = 4.280791!
        Me.fldCyoRyoFtn03_05.MultiLine = False
        Me.fldCyoRyoFtn03_05.Name = "fldCyoRyoFtn03_05"
        Me.fldCyoRyoFtn03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn03_05.Text = Nothing
        Me.fldCyoRyoFtn03_05.Top = 5.479036!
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
        Me.fldCyoRyoFtn03_06.Left = 4.457874!
        Me.fldCyoRyoFtn03_06.MultiLine = False
        Me.fldCyoRyoFtn03_06.Name = "fldCyoRyoFtn03_06"
        Me.fldCyoRyoFtn03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn03_06.Text = Nothing
        Me.fldCyoRyoFtn03_06.Top = 5.479036!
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
        Me.fldCyoRyoFtn04_01.Left = 4.634958!
        Me.fldCyoRyoFtn04_01.MultiLine = False
        Me.fldCyoRyoFtn04_01.Name = "fldCyoRyoFtn04_01"
        Me.fldCyoRyoFtn04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn04_01.Text = Nothing
        Me.fldCyoRyoFtn04_01.Top = 5.479036!
        Me.fldCyoRyoFtn04_01.Width = 0.1874831!
        '
        'fldCyoRyoFtn04_02
        '
        Me.fldCyoRyoFtn04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtn04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtn04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtn04_02.CanGrow = False
        Me.fldCyoRyoFtn04_02.Height = 0.1875!
        Me.fldCyoRyoFtn04_02.Left = 4.812041!
        Me.fldCyoRyoFtn04_02.MultiLine = False
        Me.fldCyoRyoFtn04_02.Name = "fldCyoRyoFtn04_02"
        Me.fldCyoRyoFtn04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn04_02.Text = Nothing
        Me.fldCyoRyoFtn04_02.Top = 5.479036!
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
        Me.fldCyoRyoFtn04_03.Left = 4.989124!
        Me.fldCyoRyoFtn04_03.MultiLine = False
        Me.fldCyoRyoFtn04_03.Name = "fldCyoRyoFtn04_03"
        Me.fldCyoRyoFtn04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn04_03.Text = Nothing
        Me.fldCyoRyoFtn04_03.Top = 5.479036!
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
        Me.fldCyoRyoFtn04_04.Left = 5.166208!
        Me.fldCyoRyoFtn04_04.MultiLine = False
        Me.fldCyoRyoFtn04_04.Name = "fldCyoRyoFtn04_04"
        Me.fldCyoRyoFtn04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn04_04.Text = Nothing
        Me.fldCyoRyoFtn04_04.Top = 5.479036!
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
        Me.fldCyoRyoFtn04_05.Left = 5.343291!
        Me.fldCyoRyoFtn04_05.MultiLine = False
        Me.fldCyoRyoFtn04_05.Name = "fldCyoRyoFtn04_05"
        Me.fldCyoRyoFtn04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn04_05.Text = Nothing
        Me.fldCyoRyoFtn04_05.Top = 5.479036!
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
        Me.fldCyoRyoFtn04_06.Left = 5.520374!
        Me.fldCyoRyoFtn04_06.MultiLine = False
        Me.fldCyoRyoFtn04_06.Name = "fldCyoRyoFtn04_06"
        Me.fldCyoRyoFtn04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtn04_06.Text = Nothing
        Me.fldCyoRyoFtn04_06.Top = 5.479036!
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
        Me.fldCyoRyoFtnSum_01.Left = 5.697458!
        Me.fldCyoRyoFtnSum_01.MultiLine = False
        Me.fldCyoRyoFtnSum_01.Name = "fldCyoRyoFtnSum_01"
        Me.fldCyoRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtnSum_01.Text = Nothing
        Me.fldCyoRyoFtnSum_01.Top = 5.479036!
        Me.fldCyoRyoFtnSum_01.Width = 0.1875818!
        '
        'fldCyoRyoFtnSum_02
        '
        Me.fldCyoRyoFtnSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_02.CanGrow = False
        Me.fldCyoRyoFtnSum_02.Height = 0.1875!
        Me.fldCyoRyoFtnSum_02.Left = 5.874541!
        Me.fldCyoRyoFtnSum_02.MultiLine = False
        Me.fldCyoRyoFtnSum_02.Name = "fldCyoRyoFtnSum_02"
        Me.fldCyoRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtnSum_02.Text = Nothing
        Me.fldCyoRyoFtnSum_02.Top = 5.479036!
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
        Me.fldCyoRyoFtnSum_03.Left = 6.051624!
        Me.fldCyoRyoFtnSum_03.MultiLine = False
        Me.fldCyoRyoFtnSum_03.Name = "fldCyoRyoFtnSum_03"
        Me.fldCyoRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtnSum_03.Text = Nothing
        Me.fldCyoRyoFtnSum_03.Top = 5.479036!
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
        Me.fldCyoRyoFtnSum_04.Left = 6.228708!
        Me.fldCyoRyoFtnSum_04.MultiLine = False
        Me.fldCyoRyoFtnSum_04.Name = "fldCyoRyoFtnSum_04"
        Me.fldCyoRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtnSum_04.Text = Nothing
        Me.fldCyoRyoFtnSum_04.Top = 5.479036!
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
        Me.fldCyoRyoFtnSum_05.Left = 6.405791!
        Me.fldCyoRyoFtnSum_05.MultiLine = False
        Me.fldCyoRyoFtnSum_05.Name = "fldCyoRyoFtnSum_05"
        Me.fldCyoRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtnSum_05.Text = Nothing
        Me.fldCyoRyoFtnSum_05.Top = 5.479036!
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
        Me.fldCyoRyoFtnSum_06.Left = 6.582874!
        Me.fldCyoRyoFtnSum_06.MultiLine = False
        Me.fldCyoRyoFtnSum_06.Name = "fldCyoRyoFtnSum_06"
        Me.fldCyoRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldCyoRyoFtnSum_06.Text = Nothing
        Me.fldCyoRyoFtnSum_06.Top = 5.479036!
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
        Me.fldJgkRyoFtn01_01.Left = 1.447458!
        Me.fldJgkRyoFtn01_01.MultiLine = False
        Me.fldJgkRyoFtn01_01.Name = "fldJgkRyoFtn01_01"
        Me.fldJgkRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldJgkRyoFtn01_01.Text = Nothing
        Me.fldJgkRyoFtn01_01.Top = 5.666536!
        Me.fldJgkRyoFtn01_01.Width = 0.1875816!
        '
        'fldJgkRyoFtn01_02
        '
        Me.fldJgkRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtn01_02.CanGrow = False
        Me.fldJgkRyoFtn01_02.Height = 0.1875!
        Me.fldJgkRyoFtn01_02.Left = 1.624541!
        Me.fldJgkRyoFtn01_02.MultiLine = False
        Me.fldJgkRyoFtn01_02.Name = "fldJgkRyoFtn01_02"
        Me.fldJgkRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldJgkRyoFtn01_02.Text = Nothing
        Me.fldJgkRyoFtn01_02.Top = 5.666536!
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
        Me.fldJgkRyoFtn01_03.Left = 1.801624!
        Me.fldJgkRyoFtn01_03.MultiLine = False
        Me.fldJgkRyoFtn01_03.Name = "fldJgkRyoFtn01_03"
        Me.fldJgkRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldJgkRyoFtn01_03.Text = Nothing
        Me.fldJgkRyoFtn01_03.Top = 5.666536!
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
        Me.fldJgkRyoFtn01_04.Left = 1.978708!
        Me.fldJgkRyoFtn01_04.MultiLine = False
        Me.fldJgkRyoFtn01_04.Name = "fldJgkRyoFtn01_04"
        Me.fldJgkRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-" & _
            "set: 1"
        Me.fldJgkRyoFtn01_04.Text = Nothing
        Me.fldJgkRyoFtn01_04.Top = 5.666536!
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
        Me.fldJgkRyoFtn01_05.Left = 2.155791!
        Me.fldJgkRyoFtn01_05.MultiLine = False
        Me.fldJgkRyoFtn01_05.Name = "fldJgkRyoFtn01_05"
    End Sub
End Class
