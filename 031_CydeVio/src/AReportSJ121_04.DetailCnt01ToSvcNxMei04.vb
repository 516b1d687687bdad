Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports System.Drawing.Printing
Imports System.Drawing
Imports System


Partial Public Class AReportSJ121_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    '''<summary>
    '''デザイナーが必要とするメソッド - このメソッドの内容をコード エディターで変更しないでください
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'fldCnt01_02
        '
        Me.fldCnt01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCnt01_02.CanGrow = False
        Me.fldCnt01_02.Height = 0.1770833!
        Me.fldCnt01_02.Left = 3.749541!
        Me.fldCnt01_02.MultiLine = False
        Me.fldCnt01_02.Name = "fldCnt01_02"
        Me.fldCnt01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldCnt01_02.Text = Nothing
        Me.fldCnt01_02.Top = 0.8546422!
        Me.fldCnt01_02.Width = 0.1770833!
        '
        'fldSvcTns01_01
        '
        Me.fldSvcTns01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcTns01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcTns01_01.CanGrow = False
        Me.fldSvcTns01_01.Height = 0.1770833!
        Me.fldSvcTns01_01.Left = 3.926624!
        Me.fldSvcTns01_01.MultiLine = False
        Me.fldSvcTns01_01.Name = "fldSvcTns01_01"
        Me.fldSvcTns01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcTns01_01.Text = "99"
        Me.fldSvcTns01_01.Top = 0.8546422!
        Me.fldSvcTns01_01.Width = 0.1875494!
        '
        'fldSvcTns01_02
        '
        Me.fldSvcTns01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcTns01_02.CanGrow = False
        Me.fldSvcTns01_02.Height = 0.1770833!
        Me.fldSvcTns01_02.Left = 4.103708!
        Me.fldSvcTns01_02.MultiLine = False
        Me.fldSvcTns01_02.Name = "fldSvcTns01_02"
        Me.fldSvcTns01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns01_02.Text = Nothing
        Me.fldSvcTns01_02.Top = 0.8546422!
        Me.fldSvcTns01_02.Width = 0.1770833!
        '
        'fldSvcTns01_03
        '
        Me.fldSvcTns01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcTns01_03.CanGrow = False
        Me.fldSvcTns01_03.Height = 0.1770833!
        Me.fldSvcTns01_03.Left = 4.280791!
        Me.fldSvcTns01_03.MultiLine = False
        Me.fldSvcTns01_03.Name = "fldSvcTns01_03"
        Me.fldSvcTns01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns01_03.Text = Nothing
        Me.fldSvcTns01_03.Top = 0.8546422!
        Me.fldSvcTns01_03.Width = 0.1770833!
        '
        'fldSvcTns01_04
        '
        Me.fldSvcTns01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcTns01_04.CanGrow = False
        Me.fldSvcTns01_04.Height = 0.1770833!
        Me.fldSvcTns01_04.Left = 4.457874!
        Me.fldSvcTns01_04.MultiLine = False
        Me.fldSvcTns01_04.Name = "fldSvcTns01_04"
        Me.fldSvcTns01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns01_04.Text = Nothing
        Me.fldSvcTns01_04.Top = 0.8546422!
        Me.fldSvcTns01_04.Width = 0.1770833!
        '
        'fldSvcTns01_05
        '
        Me.fldSvcTns01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcTns01_05.CanGrow = False
        Me.fldSvcTns01_05.Height = 0.1770833!
        Me.fldSvcTns01_05.Left = 4.634958!
        Me.fldSvcTns01_05.MultiLine = False
        Me.fldSvcTns01_05.Name = "fldSvcTns01_05"
        Me.fldSvcTns01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns01_05.Text = Nothing
        Me.fldSvcTns01_05.Top = 0.8546422!
        Me.fldSvcTns01_05.Width = 0.1770833!
        '
        'fldTekiyou01
        '
        Me.fldTekiyou01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTekiyou01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTekiyou01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTekiyou01.CanGrow = False
        Me.fldTekiyou01.Height = 0.1770833!
        Me.fldTekiyou01.Left = 4.812041!
        Me.fldTekiyou01.MultiLine = False
        Me.fldTekiyou01.Name = "fldTekiyou01"
        Me.fldTekiyou01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou01.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou01.Top = 0.8546422!
        Me.fldTekiyou01.Width = 1.947917!
        '
        'fldSvcNxMei02
        '
        Me.fldSvcNxMei02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcNxMei02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei02.CanGrow = False
        Me.fldSvcNxMei02.Height = 0.1875668!
        Me.fldSvcNxMei02.Left = 0.395374!
        Me.fldSvcNxMei02.Name = "fldSvcNxMei02"
        Me.fldSvcNxMei02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei02.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei02.Top = 1.031725!
        Me.fldSvcNxMei02.Width = 1.40625!
        '
        'fldSvcCD02_01
        '
        Me.fldSvcCD02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcCD02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_01.CanGrow = False
        Me.fldSvcCD02_01.Height = 0.1770833!
        Me.fldSvcCD02_01.Left = 1.801624!
        Me.fldSvcCD02_01.MultiLine = False
        Me.fldSvcCD02_01.Name = "fldSvcCD02_01"
        Me.fldSvcCD02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD02_01.Text = Nothing
        Me.fldSvcCD02_01.Top = 1.031725!
        Me.fldSvcCD02_01.Width = 0.1770833!
        '
        'fldSvcCD02_02
        '
        Me.fldSvcCD02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_02.CanGrow = False
        Me.fldSvcCD02_02.Height = 0.1770833!
        Me.fldSvcCD02_02.Left = 1.978708!
        Me.fldSvcCD02_02.MultiLine = False
        Me.fldSvcCD02_02.Name = "fldSvcCD02_02"
        Me.fldSvcCD02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD02_02.Text = Nothing
        Me.fldSvcCD02_02.Top = 1.031725!
        Me.fldSvcCD02_02.Width = 0.1770833!
        '
        'fldSvcCD02_03
        '
        Me.fldSvcCD02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_03.CanGrow = False
        Me.fldSvcCD02_03.Height = 0.1770833!
        Me.fldSvcCD02_03.Left = 2.155791!
        Me.fldSvcCD02_03.MultiLine = False
        Me.fldSvcCD02_03.Name = "fldSvcCD02_03"
        Me.fldSvcCD02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD02_03.Text = Nothing
        Me.fldSvcCD02_03.Top = 1.031725!
        Me.fldSvcCD02_03.Width = 0.1770833!
        '
        'fldSvcCD02_04
        '
        Me.fldSvcCD02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_04.CanGrow = False
        Me.fldSvcCD02_04.Height = 0.1770833!
        Me.fldSvcCD02_04.Left = 2.332874!
        Me.fldSvcCD02_04.MultiLine = False
        Me.fldSvcCD02_04.Name = "fldSvcCD02_04"
        Me.fldSvcCD02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD02_04.Text = Nothing
        Me.fldSvcCD02_04.Top = 1.031725!
        Me.fldSvcCD02_04.Width = 0.1770833!
        '
        'fldSvcCD02_05
        '
        Me.fldSvcCD02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_05.CanGrow = False
        Me.fldSvcCD02_05.Height = 0.1770833!
        Me.fldSvcCD02_05.Left = 2.509958!
        Me.fldSvcCD02_05.MultiLine = False
        Me.fldSvcCD02_05.Name = "fldSvcCD02_05"
        Me.fldSvcCD02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD02_05.Text = Nothing
        Me.fldSvcCD02_05.Top = 1.031725!
        Me.fldSvcCD02_05.Width = 0.1770833!
        '
        'fldSvcCD02_06
        '
        Me.fldSvcCD02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD02_06.CanGrow = False
        Me.fldSvcCD02_06.Height = 0.1770833!
        Me.fldSvcCD02_06.Left = 2.687041!
        Me.fldSvcCD02_06.MultiLine = False
        Me.fldSvcCD02_06.Name = "fldSvcCD02_06"
        Me.fldSvcCD02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD02_06.Text = Nothing
        Me.fldSvcCD02_06.Top = 1.031725!
        Me.fldSvcCD02_06.Width = 0.1770833!
        '
        'fldTns02_01
        '
        Me.fldTns02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTns02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_01.CanGrow = False
        Me.fldTns02_01.Height = 0.1770833!
        Me.fldTns02_01.Left = 2.864124!
        Me.fldTns02_01.MultiLine = False
        Me.fldTns02_01.Name = "fldTns02_01"
        Me.fldTns02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns02_01.Text = Nothing
        Me.fldTns02_01.Top = 1.031725!
        Me.fldTns02_01.Width = 0.1874509!
        '
        'fldTns02_02
        '
        Me.fldTns02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_02.CanGrow = False
        Me.fldTns02_02.Height = 0.1770833!
        Me.fldTns02_02.Left = 3.041208!
        Me.fldTns02_02.MultiLine = False
        Me.fldTns02_02.Name = "fldTns02_02"
        Me.fldTns02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns02_02.Text = Nothing
        Me.fldTns02_02.Top = 1.031725!
        Me.fldTns02_02.Width = 0.1770833!
        '
        'fldTns02_03
        '
        Me.fldTns02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_03.CanGrow = False
        Me.fldTns02_03.Height = 0.1770833!
        Me.fldTns02_03.Left = 3.218291!
        Me.fldTns02_03.MultiLine = False
        Me.fldTns02_03.Name = "fldTns02_03"
        Me.fldTns02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns02_03.Text = Nothing
        Me.fldTns02_03.Top = 1.031725!
        Me.fldTns02_03.Width = 0.1770833!
        '
        'fldTns02_04
        '
        Me.fldTns02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns02_04.CanGrow = False
        Me.fldTns02_04.Height = 0.1770833!
        Me.fldTns02_04.Left = 3.395374!
        Me.fldTns02_04.MultiLine = False
        Me.fldTns02_04.Name = "fldTns02_04"
        Me.fldTns02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns02_04.Text = Nothing
        Me.fldTns02_04.Top = 1.031725!
        Me.fldTns02_04.Width = 0.1770833!
        '
        'fldCnt02_01
        '
        Me.fldCnt02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCnt02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt02_01.CanGrow = False
        Me.fldCnt02_01.Height = 0.1770833!
        Me.fldCnt02_01.Left = 3.572458!
        Me.fldCnt02_01.MultiLine = False
        Me.fldCnt02_01.Name = "fldCnt02_01"
        Me.fldCnt02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt02_01.Text = Nothing
        Me.fldCnt02_01.Top = 1.031725!
        Me.fldCnt02_01.Width = 0.1873849!
        '
        'fldCnt02_02
        '
        Me.fldCnt02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt02_02.CanGrow = False
        Me.fldCnt02_02.Height = 0.1770833!
        Me.fldCnt02_02.Left = 3.749541!
        Me.fldCnt02_02.MultiLine = False
        Me.fldCnt02_02.Name = "fldCnt02_02"
        Me.fldCnt02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt02_02.Text = Nothing
        Me.fldCnt02_02.Top = 1.031725!
        Me.fldCnt02_02.Width = 0.1770833!
        '
        'fldSvcTns02_01
        '
        Me.fldSvcTns02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcTns02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_01.CanGrow = False
        Me.fldSvcTns02_01.Height = 0.1770833!
        Me.fldSvcTns02_01.Left = 3.926624!
        Me.fldSvcTns02_01.MultiLine = False
        Me.fldSvcTns02_01.Name = "fldSvcTns02_01"
        Me.fldSvcTns02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns02_01.Text = Nothing
        Me.fldSvcTns02_01.Top = 1.031725!
        Me.fldSvcTns02_01.Width = 0.1875494!
        '
        'fldSvcTns02_02
        '
        Me.fldSvcTns02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_02.CanGrow = False
        Me.fldSvcTns02_02.Height = 0.1770833!
        Me.fldSvcTns02_02.Left = 4.103708!
        Me.fldSvcTns02_02.MultiLine = False
        Me.fldSvcTns02_02.Name = "fldSvcTns02_02"
        Me.fldSvcTns02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns02_02.Text = Nothing
        Me.fldSvcTns02_02.Top = 1.031725!
        Me.fldSvcTns02_02.Width = 0.1770833!
        '
        'fldSvcTns02_03
        '
        Me.fldSvcTns02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_03.CanGrow = False
        Me.fldSvcTns02_03.Height = 0.1770833!
        Me.fldSvcTns02_03.Left = 4.280791!
        Me.fldSvcTns02_03.MultiLine = False
        Me.fldSvcTns02_03.Name = "fldSvcTns02_03"
        Me.fldSvcTns02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns02_03.Text = Nothing
        Me.fldSvcTns02_03.Top = 1.031725!
        Me.fldSvcTns02_03.Width = 0.1770833!
        '
        'fldSvcTns02_04
        '
        Me.fldSvcTns02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_04.CanGrow = False
        Me.fldSvcTns02_04.Height = 0.1770833!
        Me.fldSvcTns02_04.Left = 4.457874!
        Me.fldSvcTns02_04.MultiLine = False
        Me.fldSvcTns02_04.Name = "fldSvcTns02_04"
        Me.fldSvcTns02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns02_04.Text = Nothing
        Me.fldSvcTns02_04.Top = 1.031725!
        Me.fldSvcTns02_04.Width = 0.1770833!
        '
        'fldSvcTns02_05
        '
        Me.fldSvcTns02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns02_05.CanGrow = False
        Me.fldSvcTns02_05.Height = 0.1770833!
        Me.fldSvcTns02_05.Left = 4.634958!
        Me.fldSvcTns02_05.MultiLine = False
        Me.fldSvcTns02_05.Name = "fldSvcTns02_05"
        Me.fldSvcTns02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns02_05.Text = Nothing
        Me.fldSvcTns02_05.Top = 1.031725!
        Me.fldSvcTns02_05.Width = 0.1770833!
        '
        'fldTekiyou02
        '
        Me.fldTekiyou02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTekiyou02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTekiyou02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou02.CanGrow = False
        Me.fldTekiyou02.Height = 0.1770833!
        Me.fldTekiyou02.Left = 4.812041!
        Me.fldTekiyou02.MultiLine = False
        Me.fldTekiyou02.Name = "fldTekiyou02"
        Me.fldTekiyou02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou02.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou02.Top = 1.031725!
        Me.fldTekiyou02.Width = 1.947917!
        '
        'fldSvcNxMei03
        '
        Me.fldSvcNxMei03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcNxMei03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei03.CanGrow = False
        Me.fldSvcNxMei03.Height = 0.187648!
        Me.fldSvcNxMei03.Left = 0.395374!
        Me.fldSvcNxMei03.Name = "fldSvcNxMei03"
        Me.fldSvcNxMei03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 7pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcNxMei03.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８"
        Me.fldSvcNxMei03.Top = 1.208809!
        Me.fldSvcNxMei03.Width = 1.40625!
        '
        'fldSvcCD03_01
        '
        Me.fldSvcCD03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcCD03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_01.CanGrow = False
        Me.fldSvcCD03_01.Height = 0.1770833!
        Me.fldSvcCD03_01.Left = 1.801624!
        Me.fldSvcCD03_01.MultiLine = False
        Me.fldSvcCD03_01.Name = "fldSvcCD03_01"
        Me.fldSvcCD03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_01.Text = Nothing
        Me.fldSvcCD03_01.Top = 1.208809!
        Me.fldSvcCD03_01.Width = 0.1770833!
        '
        'fldSvcCD03_02
        '
        Me.fldSvcCD03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_02.CanGrow = False
        Me.fldSvcCD03_02.Height = 0.1770833!
        Me.fldSvcCD03_02.Left = 1.978708!
        Me.fldSvcCD03_02.MultiLine = False
        Me.fldSvcCD03_02.Name = "fldSvcCD03_02"
        Me.fldSvcCD03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_02.Text = Nothing
        Me.fldSvcCD03_02.Top = 1.208809!
        Me.fldSvcCD03_02.Width = 0.1770833!
        '
        'fldSvcCD03_03
        '
        Me.fldSvcCD03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_03.CanGrow = False
        Me.fldSvcCD03_03.Height = 0.1770833!
        Me.fldSvcCD03_03.Left = 2.155791!
        Me.fldSvcCD03_03.MultiLine = False
        Me.fldSvcCD03_03.Name = "fldSvcCD03_03"
        Me.fldSvcCD03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_03.Text = Nothing
        Me.fldSvcCD03_03.Top = 1.208809!
        Me.fldSvcCD03_03.Width = 0.1770833!
        '
        'fldSvcCD03_04
        '
        Me.fldSvcCD03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_04.CanGrow = False
        Me.fldSvcCD03_04.Height = 0.1770833!
        Me.fldSvcCD03_04.Left = 2.332874!
        Me.fldSvcCD03_04.MultiLine = False
        Me.fldSvcCD03_04.Name = "fldSvcCD03_04"
        Me.fldSvcCD03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_04.Text = Nothing
        Me.fldSvcCD03_04.Top = 1.208809!
        Me.fldSvcCD03_04.Width = 0.1770833!
        '
        'fldSvcCD03_05
        '
        Me.fldSvcCD03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_05.CanGrow = False
        Me.fldSvcCD03_05.Height = 0.1770833!
        Me.fldSvcCD03_05.Left = 2.509958!
        Me.fldSvcCD03_05.MultiLine = False
        Me.fldSvcCD03_05.Name = "fldSvcCD03_05"
        Me.fldSvcCD03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_05.Text = Nothing
        Me.fldSvcCD03_05.Top = 1.208809!
        Me.fldSvcCD03_05.Width = 0.1770833!
        '
        'fldSvcCD03_06
        '
        Me.fldSvcCD03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcCD03_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcCD03_06.CanGrow = False
        Me.fldSvcCD03_06.Height = 0.1770833!
        Me.fldSvcCD03_06.Left = 2.687041!
        Me.fldSvcCD03_06.MultiLine = False
        Me.fldSvcCD03_06.Name = "fldSvcCD03_06"
        Me.fldSvcCD03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcCD03_06.Text = Nothing
        Me.fldSvcCD03_06.Top = 1.208809!
        Me.fldSvcCD03_06.Width = 0.1770833!
        '
        'fldTns03_01
        '
        Me.fldTns03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTns03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_01.CanGrow = False
        Me.fldTns03_01.Height = 0.1770833!
        Me.fldTns03_01.Left = 2.864124!
        Me.fldTns03_01.MultiLine = False
        Me.fldTns03_01.Name = "fldTns03_01"
        Me.fldTns03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns03_01.Text = Nothing
        Me.fldTns03_01.Top = 1.208809!
        Me.fldTns03_01.Width = 0.1874509!
        '
        'fldTns03_02
        '
        Me.fldTns03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_02.CanGrow = False
        Me.fldTns03_02.Height = 0.1770833!
        Me.fldTns03_02.Left = 3.041208!
        Me.fldTns03_02.MultiLine = False
        Me.fldTns03_02.Name = "fldTns03_02"
        Me.fldTns03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns03_02.Text = Nothing
        Me.fldTns03_02.Top = 1.208809!
        Me.fldTns03_02.Width = 0.1770833!
        '
        'fldTns03_03
        '
        Me.fldTns03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_03.CanGrow = False
        Me.fldTns03_03.Height = 0.1770833!
        Me.fldTns03_03.Left = 3.218291!
        Me.fldTns03_03.MultiLine = False
        Me.fldTns03_03.Name = "fldTns03_03"
        Me.fldTns03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns03_03.Text = Nothing
        Me.fldTns03_03.Top = 1.208809!
        Me.fldTns03_03.Width = 0.1770833!
        '
        'fldTns03_04
        '
        Me.fldTns03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTns03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTns03_04.CanGrow = False
        Me.fldTns03_04.Height = 0.1770833!
        Me.fldTns03_04.Left = 3.395374!
        Me.fldTns03_04.MultiLine = False
        Me.fldTns03_04.Name = "fldTns03_04"
        Me.fldTns03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldTns03_04.Text = Nothing
        Me.fldTns03_04.Top = 1.208809!
        Me.fldTns03_04.Width = 0.1770833!
        '
        'fldCnt03_01
        '
        Me.fldCnt03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldCnt03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt03_01.CanGrow = False
        Me.fldCnt03_01.Height = 0.1770833!
        Me.fldCnt03_01.Left = 3.572458!
        Me.fldCnt03_01.MultiLine = False
        Me.fldCnt03_01.Name = "fldCnt03_01"
        Me.fldCnt03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt03_01.Text = Nothing
        Me.fldCnt03_01.Top = 1.208809!
        Me.fldCnt03_01.Width = 0.1873849!
        '
        'fldCnt03_02
        '
        Me.fldCnt03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCnt03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCnt03_02.CanGrow = False
        Me.fldCnt03_02.Height = 0.1770833!
        Me.fldCnt03_02.Left = 3.749541!
        Me.fldCnt03_02.MultiLine = False
        Me.fldCnt03_02.Name = "fldCnt03_02"
        Me.fldCnt03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldCnt03_02.Text = Nothing
        Me.fldCnt03_02.Top = 1.208809!
        Me.fldCnt03_02.Width = 0.1770833!
        '
        'fldSvcTns03_01
        '
        Me.fldSvcTns03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcTns03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_01.CanGrow = False
        Me.fldSvcTns03_01.Height = 0.1770833!
        Me.fldSvcTns03_01.Left = 3.926624!
        Me.fldSvcTns03_01.MultiLine = False
        Me.fldSvcTns03_01.Name = "fldSvcTns03_01"
        Me.fldSvcTns03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns03_01.Text = Nothing
        Me.fldSvcTns03_01.Top = 1.208809!
        Me.fldSvcTns03_01.Width = 0.1875494!
        '
        'fldSvcTns03_02
        '
        Me.fldSvcTns03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_02.CanGrow = False
        Me.fldSvcTns03_02.Height = 0.1770833!
        Me.fldSvcTns03_02.Left = 4.103708!
        Me.fldSvcTns03_02.MultiLine = False
        Me.fldSvcTns03_02.Name = "fldSvcTns03_02"
        Me.fldSvcTns03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns03_02.Text = Nothing
        Me.fldSvcTns03_02.Top = 1.208809!
        Me.fldSvcTns03_02.Width = 0.1770833!
        '
        'fldSvcTns03_03
        '
        Me.fldSvcTns03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_03.CanGrow = False
        Me.fldSvcTns03_03.Height = 0.1770833!
        Me.fldSvcTns03_03.Left = 4.280791!
        Me.fldSvcTns03_03.MultiLine = False
        Me.fldSvcTns03_03.Name = "fldSvcTns03_03"
        Me.fldSvcTns03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns03_03.Text = Nothing
        Me.fldSvcTns03_03.Top = 1.208809!
        Me.fldSvcTns03_03.Width = 0.1770833!
        '
        'fldSvcTns03_04
        '
        Me.fldSvcTns03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_04.CanGrow = False
        Me.fldSvcTns03_04.Height = 0.1770833!
        Me.fldSvcTns03_04.Left = 4.457874!
        Me.fldSvcTns03_04.MultiLine = False
        Me.fldSvcTns03_04.Name = "fldSvcTns03_04"
        Me.fldSvcTns03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns03_04.Text = Nothing
        Me.fldSvcTns03_04.Top = 1.208809!
        Me.fldSvcTns03_04.Width = 0.1770833!
        '
        'fldSvcTns03_05
        '
        Me.fldSvcTns03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcTns03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcTns03_05.CanGrow = False
        Me.fldSvcTns03_05.Height = 0.1770833!
        Me.fldSvcTns03_05.Left = 4.634958!
        Me.fldSvcTns03_05.MultiLine = False
        Me.fldSvcTns03_05.Name = "fldSvcTns03_05"
        Me.fldSvcTns03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldSvcTns03_05.Text = Nothing
        Me.fldSvcTns03_05.Top = 1.208809!
        Me.fldSvcTns03_05.Width = 0.1770833!
        '
        'fldTekiyou03
        '
        Me.fldTekiyou03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTekiyou03.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTekiyou03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTekiyou03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTekiyou03.CanGrow = False
        Me.fldTekiyou03.Height = 0.1770833!
        Me.fldTekiyou03.Left = 4.812041!
        Me.fldTekiyou03.MultiLine = False
        Me.fldTekiyou03.Name = "fldTekiyou03"
        Me.fldTekiyou03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldTekiyou03.Text = "１２３４５６７８９●１２３４５６７"
        Me.fldTekiyou03.Top = 1.208809!
        Me.fldTekiyou03.Width = 1.947917!
        '
        'fldSvcNxMei04
        '
        Me.fldSvcNxMei04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldSvcNxMei04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcNxMei04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcNxMei04.CanGrow = False
        Me.fldSvcNxMei04.Height = 0.1873366!
        Me.fldSvcNxMei04.Left = 0.395374!
        Me.fldSvcNxMei04.Name = "fldSvcNxMei04"

    End Sub

End Class
