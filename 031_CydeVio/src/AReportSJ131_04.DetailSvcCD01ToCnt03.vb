Partial Public Class AReportSJ131_04
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        '
        'fldSvcCD01_04
        '
        Me.fldSvcCD01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_04.CanGrow = False
        Me.fldSvcCD01_04.Height = 0.1875!
        Me.fldSvcCD01_04.Left = 2.334448!
        Me.fldSvcCD01_04.MultiLine = False
        Me.fldSvcCD01_04.Name = "fldSvcCD01_04"
        Me.fldSvcCD01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD01_04.Text = Nothing
        Me.fldSvcCD01_04.Top = 0.8963583!
        Me.fldSvcCD01_04.Width = 0.1770833!
        '
        'fldSvcCD01_05
        '
        Me.fldSvcCD01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_05.CanGrow = False
        Me.fldSvcCD01_05.Height = 0.1875!
        Me.fldSvcCD01_05.Left = 2.511532!
        Me.fldSvcCD01_05.MultiLine = False
        Me.fldSvcCD01_05.Name = "fldSvcCD01_05"
        Me.fldSvcCD01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcCD01_05.Text = Nothing
        Me.fldSvcCD01_05.Top = 0.8963583!
        Me.fldSvcCD01_05.Width = 0.1770833!
        '
        'fldSvcCD01_06
        '
        Me.fldSvcCD01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD01_06.CanGrow = False
        Me.fldSvcCD01_06.Height = 0.1875!
        Me.fldSvcCD01_06.Left = 2.688615!
        Me.fldSvcCD01_06.MultiLine = False
        Me.fldSvcCD01_06.Name = "fldSvcCD01_06"
        Me.fldSvcCD01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD01_06.Text = Nothing
        Me.fldSvcCD01_06.Top = 0.8963583!
        Me.fldSvcCD01_06.Width = 0.1770833!
        '
        'fldTns01_01
        '
        Me.fldTns01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns01_01.CanGrow = False
        Me.fldTns01_01.Height = 0.1875!
        Me.fldTns01_01.Left = 2.865698!
        Me.fldTns01_01.MultiLine = False
        Me.fldTns01_01.Name = "fldTns01_01"
        Me.fldTns01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns01_01.Text = "99"
        Me.fldTns01_01.Top = 0.8963583!
        Me.fldTns01_01.Width = 0.1874516!
        '
        'fldTns01_02
        '
        Me.fldTns01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns01_02.CanGrow = False
        Me.fldTns01_02.Height = 0.1875!
        Me.fldTns01_02.Left = 3.042782!
        Me.fldTns01_02.MultiLine = False
        Me.fldTns01_02.Name = "fldTns01_02"
        Me.fldTns01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns01_02.Text = Nothing
        Me.fldTns01_02.Top = 0.8963583!
        Me.fldTns01_02.Width = 0.1770833!
        '
        'fldTns01_03
        '
        Me.fldTns01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns01_03.CanGrow = False
        Me.fldTns01_03.Height = 0.1875!
        Me.fldTns01_03.Left = 3.219865!
        Me.fldTns01_03.MultiLine = False
        Me.fldTns01_03.Name = "fldTns01_03"
        Me.fldTns01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns01_03.Text = Nothing
        Me.fldTns01_03.Top = 0.8963583!
        Me.fldTns01_03.Width = 0.1770833!
        '
        'fldTns01_04
        '
        Me.fldTns01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns01_04.CanGrow = False
        Me.fldTns01_04.Height = 0.1875!
        Me.fldTns01_04.Left = 3.396948!
        Me.fldTns01_04.MultiLine = False
        Me.fldTns01_04.Name = "fldTns01_04"
        Me.fldTns01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns01_04.Text = Nothing
        Me.fldTns01_04.Top = 0.8963583!
        Me.fldTns01_04.Width = 0.1770833!
        '
        'fldCnt01_01
        '
        Me.fldCnt01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt01_01.CanGrow = False
        Me.fldCnt01_01.Height = 0.1875!
        Me.fldCnt01_01.Left = 3.574032!
        Me.fldCnt01_01.MultiLine = False
        Me.fldCnt01_01.Name = "fldCnt01_01"
        Me.fldCnt01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt01_01.Text = "99"
        Me.fldCnt01_01.Top = 0.8963583!
        Me.fldCnt01_01.Width = 0.1873854!
        '
        'fldCnt01_02
        '
        Me.fldCnt01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt01_02.CanGrow = False
        Me.fldCnt01_02.Height = 0.1875!
        Me.fldCnt01_02.Left = 3.751115!
        Me.fldCnt01_02.MultiLine = False
        Me.fldCnt01_02.Name = "fldCnt01_02"
        Me.fldCnt01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt01_02.Text = Nothing
        Me.fldCnt01_02.Top = 0.8963583!
        Me.fldCnt01_02.Width = 0.1770833!
        '
        'fldSvcTns01_01
        '
        Me.fldSvcTns01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns01_01.CanGrow = False
        Me.fldSvcTns01_01.Height = 0.1875!
        Me.fldSvcTns01_01.Left = 3.928198!
        Me.fldSvcTns01_01.MultiLine = False
        Me.fldSvcTns01_01.Name = "fldSvcTns01_01"
        Me.fldSvcTns01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns01_01.Text = "99"
        Me.fldSvcTns01_01.Top = 0.8963583!
        Me.fldSvcTns01_01.Width = 0.1875499!
        '
        'fldSvcTns01_02
        '
        Me.fldSvcTns01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns01_02.CanGrow = False
        Me.fldSvcTns01_02.Height = 0.1875!
        Me.fldSvcTns01_02.Left = 4.105282!
        Me.fldSvcTns01_02.MultiLine = False
        Me.fldSvcTns01_02.Name = "fldSvcTns01_02"
        Me.fldSvcTns01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns01_02.Text = Nothing
        Me.fldSvcTns01_02.Top = 0.8963583!
        Me.fldSvcTns01_02.Width = 0.1770833!
        '
        'fldSvcTns01_03
        '
        Me.fldSvcTns01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns01_03.CanGrow = False
        Me.fldSvcTns01_03.Height = 0.1875!
        Me.fldSvcTns01_03.Left = 4.282365!
        Me.fldSvcTns01_03.MultiLine = False
        Me.fldSvcTns01_03.Name = "fldSvcTns01_03"
        Me.fldSvcTns01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns01_03.Text = Nothing
        Me.fldSvcTns01_03.Top = 0.8963583!
        Me.fldSvcTns01_03.Width = 0.1770833!
        '
        'fldSvcTns01_04
        '
        Me.fldSvcTns01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns01_04.CanGrow = False
        Me.fldSvcTns01_04.Height = 0.1875!
        Me.fldSvcTns01_04.Left = 4.459448!
        Me.fldSvcTns01_04.MultiLine = False
        Me.fldSvcTns01_04.Name = "fldSvcTns01_04"
        Me.fldSvcTns01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns01_04.Text = Nothing
        Me.fldSvcTns01_04.Top = 0.8963583!
        Me.fldSvcTns01_04.Width = 0.1770833!
        '
        'fldSvcTns01_05
        '
        Me.fldSvcTns01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns01_05.CanGrow = False
        Me.fldSvcTns01_05.Height = 0.1875!
        Me.fldSvcTns01_05.Left = 4.636532!
        Me.fldSvcTns01_05.MultiLine = False
        Me.fldSvcTns01_05.Name = "fldSvcTns01_05"
        Me.fldSvcTns01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns01_05.Text = Nothing
        Me.fldSvcTns01_05.Top = 0.8963583!
        Me.fldSvcTns01_05.Width = 0.1770833!
        '
        'fldTekiyou01
        '
        Me.fldTekiyou01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou01.CanGrow = False
        Me.fldTekiyou01.Height = 0.1875!
        Me.fldTekiyou01.Left = 4.813615!
        Me.fldTekiyou01.MultiLine = False
        Me.fldTekiyou01.Name = "fldTekiyou01"
        Me.fldTekiyou01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou01.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou01.Top = 0.8963583!
        Me.fldTekiyou01.Width = 1.947917!
        '
        'fldSvcNxMei02
        '
        Me.fldSvcNxMei02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei02.CanGrow = False
        Me.fldSvcNxMei02.Height = 0.1875!
        Me.fldSvcNxMei02.Left = 0.3969488!
        Me.fldSvcNxMei02.Name = "fldSvcNxMei02"
        Me.fldSvcNxMei02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei02.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei02.Top = 1.083858!
        Me.fldSvcNxMei02.Width = 1.40625!
        '
        'fldSvcCD02_01
        '
        Me.fldSvcCD02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_01.CanGrow = False
        Me.fldSvcCD02_01.Height = 0.1875!
        Me.fldSvcCD02_01.Left = 1.803198!
        Me.fldSvcCD02_01.MultiLine = False
        Me.fldSvcCD02_01.Name = "fldSvcCD02_01"
        Me.fldSvcCD02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD02_01.Text = Nothing
        Me.fldSvcCD02_01.Top = 1.083858!
        Me.fldSvcCD02_01.Width = 0.1770833!
        '
        'fldSvcCD02_02
        '
        Me.fldSvcCD02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_02.CanGrow = False
        Me.fldSvcCD02_02.Height = 0.1875!
        Me.fldSvcCD02_02.Left = 1.980282!
        Me.fldSvcCD02_02.MultiLine = False
        Me.fldSvcCD02_02.Name = "fldSvcCD02_02"
        Me.fldSvcCD02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD02_02.Text = Nothing
        Me.fldSvcCD02_02.Top = 1.083858!
        Me.fldSvcCD02_02.Width = 0.1770833!
        '
        'fldSvcCD02_03
        '
        Me.fldSvcCD02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_03.CanGrow = False
        Me.fldSvcCD02_03.Height = 0.1875!
        Me.fldSvcCD02_03.Left = 2.157365!
        Me.fldSvcCD02_03.MultiLine = False
        Me.fldSvcCD02_03.Name = "fldSvcCD02_03"
        Me.fldSvcCD02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD02_03.Text = Nothing
        Me.fldSvcCD02_03.Top = 1.083858!
        Me.fldSvcCD02_03.Width = 0.1770833!
        '
        'fldSvcCD02_04
        '
        Me.fldSvcCD02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_04.CanGrow = False
        Me.fldSvcCD02_04.Height = 0.1875!
        Me.fldSvcCD02_04.Left = 2.334448!
        Me.fldSvcCD02_04.MultiLine = False
        Me.fldSvcCD02_04.Name = "fldSvcCD02_04"
        Me.fldSvcCD02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD02_04.Text = Nothing
        Me.fldSvcCD02_04.Top = 1.083858!
        Me.fldSvcCD02_04.Width = 0.1770833!
        '
        'fldSvcCD02_05
        '
        Me.fldSvcCD02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_05.CanGrow = False
        Me.fldSvcCD02_05.Height = 0.1875!
        Me.fldSvcCD02_05.Left = 2.511532!
        Me.fldSvcCD02_05.MultiLine = False
        Me.fldSvcCD02_05.Name = "fldSvcCD02_05"
        Me.fldSvcCD02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD02_05.Text = Nothing
        Me.fldSvcCD02_05.Top = 1.083858!
        Me.fldSvcCD02_05.Width = 0.1770833!
        '
        'fldSvcCD02_06
        '
        Me.fldSvcCD02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_06.CanGrow = False
        Me.fldSvcCD02_06.Height = 0.1875!
        Me.fldSvcCD02_06.Left = 2.688615!
        Me.fldSvcCD02_06.MultiLine = False
        Me.fldSvcCD02_06.Name = "fldSvcCD02_06"
        Me.fldSvcCD02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD02_06.Text = Nothing
        Me.fldSvcCD02_06.Top = 1.083858!
        Me.fldSvcCD02_06.Width = 0.1770833!
        '
        'fldTns02_01
        '
        Me.fldTns02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_01.CanGrow = False
        Me.fldTns02_01.Height = 0.1875!
        Me.fldTns02_01.Left = 2.865698!
        Me.fldTns02_01.MultiLine = False
        Me.fldTns02_01.Name = "fldTns02_01"
        Me.fldTns02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns02_01.Text = Nothing
        Me.fldTns02_01.Top = 1.083858!
        Me.fldTns02_01.Width = 0.1874516!
        '
        'fldTns02_02
        '
        Me.fldTns02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_02.CanGrow = False
        Me.fldTns02_02.Height = 0.1875!
        Me.fldTns02_02.Left = 3.042782!
        Me.fldTns02_02.MultiLine = False
        Me.fldTns02_02.Name = "fldTns02_02"
        Me.fldTns02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns02_02.Text = Nothing
        Me.fldTns02_02.Top = 1.083858!
        Me.fldTns02_02.Width = 0.1770833!
        '
        'fldTns02_03
        '
        Me.fldTns02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_03.CanGrow = False
        Me.fldTns02_03.Height = 0.1875!
        Me.fldTns02_03.Left = 3.219865!
        Me.fldTns02_03.MultiLine = False
        Me.fldTns02_03.Name = "fldTns02_03"
        Me.fldTns02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns02_03.Text = Nothing
        Me.fldTns02_03.Top = 1.083858!
        Me.fldTns02_03.Width = 0.1770833!
        '
        'fldTns02_04
        '
        Me.fldTns02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_04.CanGrow = False
        Me.fldTns02_04.Height = 0.1875!
        Me.fldTns02_04.Left = 3.396948!
        Me.fldTns02_04.MultiLine = False
        Me.fldTns02_04.Name = "fldTns02_04"
        Me.fldTns02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns02_04.Text = Nothing
        Me.fldTns02_04.Top = 1.083858!
        Me.fldTns02_04.Width = 0.1770833!
        '
        'fldCnt02_01
        '
        Me.fldCnt02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt02_01.CanGrow = False
        Me.fldCnt02_01.Height = 0.1875!
        Me.fldCnt02_01.Left = 3.574032!
        Me.fldCnt02_01.MultiLine = False
        Me.fldCnt02_01.Name = "fldCnt02_01"
        Me.fldCnt02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt02_01.Text = Nothing
        Me.fldCnt02_01.Top = 1.083858!
        Me.fldCnt02_01.Width = 0.1873854!
        '
        'fldCnt02_02
        '
        Me.fldCnt02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt02_02.CanGrow = False
        Me.fldCnt02_02.Height = 0.1875!
        Me.fldCnt02_02.Left = 3.751115!
        Me.fldCnt02_02.MultiLine = False
        Me.fldCnt02_02.Name = "fldCnt02_02"
        Me.fldCnt02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt02_02.Text = Nothing
        Me.fldCnt02_02.Top = 1.083858!
        Me.fldCnt02_02.Width = 0.1770833!
        '
        'fldSvcTns02_01
        '
        Me.fldSvcTns02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcTns02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_01.CanGrow = False
        Me.fldSvcTns02_01.Height = 0.1875!
        Me.fldSvcTns02_01.Left = 3.928198!
        Me.fldSvcTns02_01.MultiLine = False
        Me.fldSvcTns02_01.Name = "fldSvcTns02_01"
        Me.fldSvcTns02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns02_01.Text = Nothing
        Me.fldSvcTns02_01.Top = 1.083858!
        Me.fldSvcTns02_01.Width = 0.1875499!
        '
        'fldSvcTns02_02
        '
        Me.fldSvcTns02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_02.CanGrow = False
        Me.fldSvcTns02_02.Height = 0.1875!
        Me.fldSvcTns02_02.Left = 4.105282!
        Me.fldSvcTns02_02.MultiLine = False
        Me.fldSvcTns02_02.Name = "fldSvcTns02_02"
        Me.fldSvcTns02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns02_02.Text = Nothing
        Me.fldSvcTns02_02.Top = 1.083858!
        Me.fldSvcTns02_02.Width = 0.1770833!
        '
        'fldSvcTns02_03
        '
        Me.fldSvcTns02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_03.CanGrow = False
        Me.fldSvcTns02_03.Height = 0.1875!
        Me.fldSvcTns02_03.Left = 4.282365!
        Me.fldSvcTns02_03.MultiLine = False
        Me.fldSvcTns02_03.Name = "fldSvcTns02_03"
        Me.fldSvcTns02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns02_03.Text = Nothing
        Me.fldSvcTns02_03.Top = 1.083858!
        Me.fldSvcTns02_03.Width = 0.1770833!
        '
        'fldSvcTns02_04
        '
        Me.fldSvcTns02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_04.CanGrow = False
        Me.fldSvcTns02_04.Height = 0.1875!
        Me.fldSvcTns02_04.Left = 4.459448!
        Me.fldSvcTns02_04.MultiLine = False
        Me.fldSvcTns02_04.Name = "fldSvcTns02_04"
        Me.fldSvcTns02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns02_04.Text = Nothing
        Me.fldSvcTns02_04.Top = 1.083858!
        Me.fldSvcTns02_04.Width = 0.1770833!
        '
        'fldSvcTns02_05
        '
        Me.fldSvcTns02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_05.CanGrow = False
        Me.fldSvcTns02_05.Height = 0.1875!
        Me.fldSvcTns02_05.Left = 4.636532!
        Me.fldSvcTns02_05.MultiLine = False
        Me.fldSvcTns02_05.Name = "fldSvcTns02_05"
        Me.fldSvcTns02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns02_05.Text = Nothing
        Me.fldSvcTns02_05.Top = 1.083858!
        Me.fldSvcTns02_05.Width = 0.1770833!
        '
        'fldTekiyou02
        '
        Me.fldTekiyou02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTekiyou02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou02.CanGrow = False
        Me.fldTekiyou02.Height = 0.1875!
        Me.fldTekiyou02.Left = 4.813615!
        Me.fldTekiyou02.MultiLine = False
        Me.fldTekiyou02.Name = "fldTekiyou02"
        Me.fldTekiyou02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou02.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou02.Top = 1.083858!
        Me.fldTekiyou02.Width = 1.947917!
        '
        'fldSvcNxMei03
        '
        Me.fldSvcNxMei03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcNxMei03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei03.CanGrow = False
        Me.fldSvcNxMei03.Height = 0.1875!
        Me.fldSvcNxMei03.Left = 0.3969488!
        Me.fldSvcNxMei03.Name = "fldSvcNxMei03"
        Me.fldSvcNxMei03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei03.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei03.Top = 1.271358!
        Me.fldSvcNxMei03.Width = 1.40625!
        '
        'fldSvcCD03_01
        '
        Me.fldSvcCD03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcCD03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_01.CanGrow = False
        Me.fldSvcCD03_01.Height = 0.1875!
        Me.fldSvcCD03_01.Left = 1.803198!
        Me.fldSvcCD03_01.MultiLine = False
        Me.fldSvcCD03_01.Name = "fldSvcCD03_01"
        Me.fldSvcCD03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_01.Text = Nothing
        Me.fldSvcCD03_01.Top = 1.271358!
        Me.fldSvcCD03_01.Width = 0.1770833!
        '
        'fldSvcCD03_02
        '
        Me.fldSvcCD03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_02.CanGrow = False
        Me.fldSvcCD03_02.Height = 0.1875!
        Me.fldSvcCD03_02.Left = 1.980282!
        Me.fldSvcCD03_02.MultiLine = False
        Me.fldSvcCD03_02.Name = "fldSvcCD03_02"
        Me.fldSvcCD03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_02.Text = Nothing
        Me.fldSvcCD03_02.Top = 1.271358!
        Me.fldSvcCD03_02.Width = 0.1770833!
        '
        'fldSvcCD03_03
        '
        Me.fldSvcCD03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_03.CanGrow = False
        Me.fldSvcCD03_03.Height = 0.1875!
        Me.fldSvcCD03_03.Left = 2.157365!
        Me.fldSvcCD03_03.MultiLine = False
        Me.fldSvcCD03_03.Name = "fldSvcCD03_03"
        Me.fldSvcCD03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_03.Text = Nothing
        Me.fldSvcCD03_03.Top = 1.271358!
        Me.fldSvcCD03_03.Width = 0.1770833!
        '
        'fldSvcCD03_04
        '
        Me.fldSvcCD03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_04.CanGrow = False
        Me.fldSvcCD03_04.Height = 0.1875!
        Me.fldSvcCD03_04.Left = 2.334448!
        Me.fldSvcCD03_04.MultiLine = False
        Me.fldSvcCD03_04.Name = "fldSvcCD03_04"
        Me.fldSvcCD03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_04.Text = Nothing
        Me.fldSvcCD03_04.Top = 1.271358!
        Me.fldSvcCD03_04.Width = 0.1770833!
        '
        'fldSvcCD03_05
        '
        Me.fldSvcCD03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_05.CanGrow = False
        Me.fldSvcCD03_05.Height = 0.1875!
        Me.fldSvcCD03_05.Left = 2.511532!
        Me.fldSvcCD03_05.MultiLine = False
        Me.fldSvcCD03_05.Name = "fldSvcCD03_05"
        Me.fldSvcCD03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_05.Text = Nothing
        Me.fldSvcCD03_05.Top = 1.271358!
        Me.fldSvcCD03_05.Width = 0.1770833!
        '
        'fldSvcCD03_06
        '
        Me.fldSvcCD03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_06.CanGrow = False
        Me.fldSvcCD03_06.Height = 0.1875!
        Me.fldSvcCD03_06.Left = 2.688615!
        Me.fldSvcCD03_06.MultiLine = False
        Me.fldSvcCD03_06.Name = "fldSvcCD03_06"
        Me.fldSvcCD03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_06.Text = Nothing
        Me.fldSvcCD03_06.Top = 1.271358!
        Me.fldSvcCD03_06.Width = 0.1770833!
        '
        'fldTns03_01
        '
        Me.fldTns03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTns03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_01.CanGrow = False
        Me.fldTns03_01.Height = 0.1875!
        Me.fldTns03_01.Left = 2.865698!
        Me.fldTns03_01.MultiLine = False
        Me.fldTns03_01.Name = "fldTns03_01"
        Me.fldTns03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns03_01.Text = Nothing
        Me.fldTns03_01.Top = 1.271358!
        Me.fldTns03_01.Width = 0.1874516!
        '
        'fldTns03_02
        '
        Me.fldTns03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_02.CanGrow = False
        Me.fldTns03_02.Height = 0.1875!
        Me.fldTns03_02.Left = 3.042782!
        Me.fldTns03_02.MultiLine = False
        Me.fldTns03_02.Name = "fldTns03_02"
        Me.fldTns03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns03_02.Text = Nothing
        Me.fldTns03_02.Top = 1.271358!
        Me.fldTns03_02.Width = 0.1770833!
        '
        'fldTns03_03
        '
        Me.fldTns03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_03.CanGrow = False
        Me.fldTns03_03.Height = 0.1875!
        Me.fldTns03_03.Left = 3.219865!
        Me.fldTns03_03.MultiLine = False
        Me.fldTns03_03.Name = "fldTns03_03"
        Me.fldTns03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns03_03.Text = Nothing
        Me.fldTns03_03.Top = 1.271358!
        Me.fldTns03_03.Width = 0.1770833!
        '
        'fldTns03_04
        '
        Me.fldTns03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_04.CanGrow = False
        Me.fldTns03_04.Height = 0.1875!
        Me.fldTns03_04.Left = 3.396948!
        Me.fldTns03_04.MultiLine = False
        Me.fldTns03_04.Name = "fldTns03_04"
        Me.fldTns03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns03_04.Text = Nothing
        Me.fldTns03_04.Top = 1.271358!
        Me.fldTns03_04.Width = 0.1770833!
        '
        'fldCnt03_01
        '
        Me.fldCnt03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCnt03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt03_01.CanGrow = False
        Me.fldCnt03_01.Height = 0.1875!
        Me.fldCnt03_01.Left = 3.574032!
        Me.fldCnt03_01.MultiLine = False
        Me.fldCnt03_01.Name = "fldCnt03_01"
        Me.fldCnt03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt03_01.Text = Nothing
        Me.fldCnt03_01.Top = 1.271358!
        Me.fldCnt03_01.Width = 0.1873854!
        '
        'fldCnt03_02
        '
        Me.fldCnt03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    End Sub

#End Region

End Class
