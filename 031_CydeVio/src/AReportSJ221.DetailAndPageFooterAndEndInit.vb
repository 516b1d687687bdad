Option Strict Off
Option Explicit On

Partial Public Class AReportSJ221
    Inherits DataDynamics.ActiveReports.ActiveReport

    '''<summary>
    '''アクティブ レポート デザイナ初期化ルーチン
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()

        '修正
        CType(Me.fldRcpKsfSvc02_02, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc02_02, DataDynamics.ActiveReports.ARControl).Left = 2.687041!
        Me.fldRcpKsfSvc02_02.MultiLine = False
        CType(Me.fldRcpKsfSvc02_02, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc02_02"
        Me.fldRcpKsfSvc02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc02_02.Text = Nothing
        CType(Me.fldRcpKsfSvc02_02, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc02_02, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvc02_03, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc02_03, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvc02_03, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc02_03, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc02_03.CanGrow = False
        CType(Me.fldRcpKsfSvc02_03, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc02_03, DataDynamics.ActiveReports.ARControl).Left = 2.864124!
        Me.fldRcpKsfSvc02_03.MultiLine = False
        CType(Me.fldRcpKsfSvc02_03, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc02_03"
        Me.fldRcpKsfSvc02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc02_03.Text = Nothing
        CType(Me.fldRcpKsfSvc02_03, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc02_03, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvc02_04, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc02_04, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvc02_04, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc02_04, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc02_04.CanGrow = False
        CType(Me.fldRcpKsfSvc02_04, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc02_04, DataDynamics.ActiveReports.ARControl).Left = 3.041208!
        Me.fldRcpKsfSvc02_04.MultiLine = False
        CType(Me.fldRcpKsfSvc02_04, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc02_04"
        Me.fldRcpKsfSvc02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc02_04.Text = Nothing
        CType(Me.fldRcpKsfSvc02_04, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc02_04, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvc02_05, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc02_05, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvc02_05, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc02_05, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc02_05.CanGrow = False
        CType(Me.fldRcpKsfSvc02_05, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc02_05, DataDynamics.ActiveReports.ARControl).Left = 3.218292!
        Me.fldRcpKsfSvc02_05.MultiLine = False
        CType(Me.fldRcpKsfSvc02_05, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc02_05"
        Me.fldRcpKsfSvc02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc02_05.Text = Nothing
        CType(Me.fldRcpKsfSvc02_05, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc02_05, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvc02_06, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc02_06, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvc02_06, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc02_06, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc02_06.CanGrow = False
        CType(Me.fldRcpKsfSvc02_06, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc02_06, DataDynamics.ActiveReports.ARControl).Left = 3.395374!
        Me.fldRcpKsfSvc02_06.MultiLine = False
        CType(Me.fldRcpKsfSvc02_06, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc02_06"
        Me.fldRcpKsfSvc02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc02_06.Text = Nothing
        CType(Me.fldRcpKsfSvc02_06, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc02_06, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvc03_01, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc03_01, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.fldRcpKsfSvc03_01, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc03_01, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_01.CanGrow = False
        CType(Me.fldRcpKsfSvc03_01, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc03_01, DataDynamics.ActiveReports.ARControl).Left = 3.572458!
        Me.fldRcpKsfSvc03_01.MultiLine = False
        CType(Me.fldRcpKsfSvc03_01, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc03_01"
        Me.fldRcpKsfSvc03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc03_01.Text = Nothing
        CType(Me.fldRcpKsfSvc03_01, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc03_01, DataDynamics.ActiveReports.ARControl).Width = 0.1873851!
        '修正
        CType(Me.fldRcpKsfSvc03_02, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc03_02, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvc03_02, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc03_02, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_02.CanGrow = False
        CType(Me.fldRcpKsfSvc03_02, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc03_02, DataDynamics.ActiveReports.ARControl).Left = 3.749542!
        Me.fldRcpKsfSvc03_02.MultiLine = False
        CType(Me.fldRcpKsfSvc03_02, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc03_02"
        Me.fldRcpKsfSvc03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc03_02.Text = Nothing
        CType(Me.fldRcpKsfSvc03_02, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc03_02, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvc03_03, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc03_03, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvc03_03, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc03_03, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_03.CanGrow = False
        CType(Me.fldRcpKsfSvc03_03, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc03_03, DataDynamics.ActiveReports.ARControl).Left = 3.926624!
        Me.fldRcpKsfSvc03_03.MultiLine = False
        CType(Me.fldRcpKsfSvc03_03, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc03_03"
        Me.fldRcpKsfSvc03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc03_03.Text = Nothing
        CType(Me.fldRcpKsfSvc03_03, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc03_03, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvc03_04, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc03_04, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvc03_04, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc03_04, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_04.CanGrow = False
        CType(Me.fldRcpKsfSvc03_04, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc03_04, DataDynamics.ActiveReports.ARControl).Left = 4.103708!
        Me.fldRcpKsfSvc03_04.MultiLine = False
        CType(Me.fldRcpKsfSvc03_04, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc03_04"
        Me.fldRcpKsfSvc03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc03_04.Text = Nothing
        CType(Me.fldRcpKsfSvc03_04, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc03_04, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvc03_05, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc03_05, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvc03_05, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc03_05, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_05.CanGrow = False
        CType(Me.fldRcpKsfSvc03_05, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc03_05, DataDynamics.ActiveReports.ARControl).Left = 4.280791!
        Me.fldRcpKsfSvc03_05.MultiLine = False
        CType(Me.fldRcpKsfSvc03_05, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc03_05"
        Me.fldRcpKsfSvc03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc03_05.Text = Nothing
        CType(Me.fldRcpKsfSvc03_05, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc03_05, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvc03_06, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc03_06, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvc03_06, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc03_06, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc03_06.CanGrow = False
        CType(Me.fldRcpKsfSvc03_06, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc03_06, DataDynamics.ActiveReports.ARControl).Left = 4.457873!
        Me.fldRcpKsfSvc03_06.MultiLine = False
        CType(Me.fldRcpKsfSvc03_06, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc03_06"
        Me.fldRcpKsfSvc03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc03_06.Text = Nothing
        CType(Me.fldRcpKsfSvc03_06, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc03_06, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvc04_01, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc04_01, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.fldRcpKsfSvc04_01, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc04_01, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_01.CanGrow = False
        CType(Me.fldRcpKsfSvc04_01, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc04_01, DataDynamics.ActiveReports.ARControl).Left = 4.634957!
        Me.fldRcpKsfSvc04_01.MultiLine = False
        CType(Me.fldRcpKsfSvc04_01, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc04_01"
        Me.fldRcpKsfSvc04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc04_01.Text = Nothing
        CType(Me.fldRcpKsfSvc04_01, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc04_01, DataDynamics.ActiveReports.ARControl).Width = 0.1874836!
        '修正
        CType(Me.fldRcpKsfSvc04_02, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc04_02, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvc04_02, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc04_02, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_02.CanGrow = False
        CType(Me.fldRcpKsfSvc04_02, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc04_02, DataDynamics.ActiveReports.ARControl).Left = 4.812041!
        Me.fldRcpKsfSvc04_02.MultiLine = False
        CType(Me.fldRcpKsfSvc04_02, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc04_02"
        Me.fldRcpKsfSvc04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc04_02.Text = Nothing
        CType(Me.fldRcpKsfSvc04_02, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc04_02, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvc04_03, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc04_03, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvc04_03, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc04_03, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_03.CanGrow = False
        CType(Me.fldRcpKsfSvc04_03, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc04_03, DataDynamics.ActiveReports.ARControl).Left = 4.989123!
        Me.fldRcpKsfSvc04_03.MultiLine = False
        CType(Me.fldRcpKsfSvc04_03, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc04_03"
        Me.fldRcpKsfSvc04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc04_03.Text = Nothing
        CType(Me.fldRcpKsfSvc04_03, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc04_03, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvc04_04, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc04_04, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvc04_04, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc04_04, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_04.CanGrow = False
        CType(Me.fldRcpKsfSvc04_04, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc04_04, DataDynamics.ActiveReports.ARControl).Left = 5.166207!
        Me.fldRcpKsfSvc04_04.MultiLine = False
        CType(Me.fldRcpKsfSvc04_04, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc04_04"
        Me.fldRcpKsfSvc04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc04_04.Text = Nothing
        CType(Me.fldRcpKsfSvc04_04, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc04_04, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvc04_05, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc04_05, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvc04_05, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc04_05, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_05.CanGrow = False
        CType(Me.fldRcpKsfSvc04_05, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc04_05, DataDynamics.ActiveReports.ARControl).Left = 5.343291!
        Me.fldRcpKsfSvc04_05.MultiLine = False
        CType(Me.fldRcpKsfSvc04_05, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc04_05"
        Me.fldRcpKsfSvc04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc04_05.Text = Nothing
        CType(Me.fldRcpKsfSvc04_05, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc04_05, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvc04_06, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc04_06, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvc04_06, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvc04_06, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvc04_06.CanGrow = False
        CType(Me.fldRcpKsfSvc04_06, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvc04_06, DataDynamics.ActiveReports.ARControl).Left = 5.520373!
        Me.fldRcpKsfSvc04_06.MultiLine = False
        CType(Me.fldRcpKsfSvc04_06, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvc04_06"
        Me.fldRcpKsfSvc04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvc04_06.Text = Nothing
        CType(Me.fldRcpKsfSvc04_06, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvc04_06, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvcSum_01, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvcSum_01, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.fldRcpKsfSvcSum_01, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvcSum_01, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_01.CanGrow = False
        CType(Me.fldRcpKsfSvcSum_01, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvcSum_01, DataDynamics.ActiveReports.ARControl).Left = 5.697457!
        Me.fldRcpKsfSvcSum_01.MultiLine = False
        CType(Me.fldRcpKsfSvcSum_01, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvcSum_01"
        Me.fldRcpKsfSvcSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvcSum_01.Text = Nothing
        CType(Me.fldRcpKsfSvcSum_01, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvcSum_01, DataDynamics.ActiveReports.ARControl).Width = 0.1875823!
        '修正
        CType(Me.fldRcpKsfSvcSum_02, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvcSum_02, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvcSum_02, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvcSum_02, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_02.CanGrow = False
        CType(Me.fldRcpKsfSvcSum_02, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvcSum_02, DataDynamics.ActiveReports.ARControl).Left = 5.87454!
        Me.fldRcpKsfSvcSum_02.MultiLine = False
        CType(Me.fldRcpKsfSvcSum_02, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvcSum_02"
        Me.fldRcpKsfSvcSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvcSum_02.Text = Nothing
        CType(Me.fldRcpKsfSvcSum_02, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvcSum_02, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvcSum_03, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvcSum_03, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvcSum_03, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvcSum_03, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_03.CanGrow = False
        CType(Me.fldRcpKsfSvcSum_03, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvcSum_03, DataDynamics.ActiveReports.ARControl).Left = 6.051623!
        Me.fldRcpKsfSvcSum_03.MultiLine = False
        CType(Me.fldRcpKsfSvcSum_03, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvcSum_03"
        Me.fldRcpKsfSvcSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvcSum_03.Text = Nothing
        CType(Me.fldRcpKsfSvcSum_03, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvcSum_03, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvcSum_04, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvcSum_04, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvcSum_04, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvcSum_04, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_04.CanGrow = False
        CType(Me.fldRcpKsfSvcSum_04, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvcSum_04, DataDynamics.ActiveReports.ARControl).Left = 6.228707!
        Me.fldRcpKsfSvcSum_04.MultiLine = False
        CType(Me.fldRcpKsfSvcSum_04, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvcSum_04"
        Me.fldRcpKsfSvcSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvcSum_04.Text = Nothing
        CType(Me.fldRcpKsfSvcSum_04, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvcSum_04, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvcSum_05, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvcSum_05, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvcSum_05, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvcSum_05, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_05.CanGrow = False
        CType(Me.fldRcpKsfSvcSum_05, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvcSum_05, DataDynamics.ActiveReports.ARControl).Left = 6.40579!
        Me.fldRcpKsfSvcSum_05.MultiLine = False
        CType(Me.fldRcpKsfSvcSum_05, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvcSum_05"
        Me.fldRcpKsfSvcSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvcSum_05.Text = Nothing
        CType(Me.fldRcpKsfSvcSum_05, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvcSum_05, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '修正
        CType(Me.fldRcpKsfSvcSum_06, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvcSum_06, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRcpKsfSvcSum_06, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvcSum_06, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.fldRcpKsfSvcSum_06, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRcpKsfSvcSum_06, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRcpKsfSvcSum_06.CanGrow = False
        CType(Me.fldRcpKsfSvcSum_06, DataDynamics.ActiveReports.ARControl).Height = 0.1875!
        CType(Me.fldRcpKsfSvcSum_06, DataDynamics.ActiveReports.ARControl).Left = 6.582873!
        Me.fldRcpKsfSvcSum_06.MultiLine = False
        CType(Me.fldRcpKsfSvcSum_06, DataDynamics.ActiveReports.ARControl).Name = "fldRcpKsfSvcSum_06"
        Me.fldRcpKsfSvcSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" & _
            " 1"
        Me.fldRcpKsfSvcSum_06.Text = Nothing
        CType(Me.fldRcpKsfSvcSum_06, DataDynamics.ActiveReports.ARControl).Top = 5.688288!
        CType(Me.fldRcpKsfSvcSum_06, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.fldPageCnt_01, Me.fldPageCnt_02, Me.Label184, Me.fldPageNo_01, Me.fldPageNo_02, Me.Label185})
        Me.PageFooter.Height = 0.3818898!
        Me.PageFooter.Name = "PageFooter"
        '
        'fldPageCnt_01
        '
        Me.fldPageCnt_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageCnt_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageCnt_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageCnt_01.CanGrow = False
        Me.fldPageCnt_01.Height = 0.1875!
        Me.fldPageCnt_01.Left = 5.344095!
        Me.fldPageCnt_01.MultiLine = False
        Me.fldPageCnt_01.Name = "fldPageCnt_01"
        Me.fldPageCnt_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldPageCnt_01.Text = Nothing
        Me.fldPageCnt_01.Top = 0.05275591!
        Me.fldPageCnt_01.Width = 0.1770833!
        '
        'fldPageCnt_02
        '
        Me.fldPageCnt_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageCnt_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageCnt_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageCnt_02.CanGrow = False
        Me.fldPageCnt_02.Height = 0.1875!
        Me.fldPageCnt_02.Left = 5.521178!
        Me.fldPageCnt_02.MultiLine = False
        Me.fldPageCnt_02.Name = "fldPageCnt_02"
        Me.fldPageCnt_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldPageCnt_02.Text = Nothing
        Me.fldPageCnt_02.Top = 0.05275591!
        Me.fldPageCnt_02.Width = 0.1770833!
        '
        'Label184
        '
        Me.Label184.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label184.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label184.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label184.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label184.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label184.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label184.Height = 0.1875!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 5.698261!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label184.Text = "枚中"
        Me.Label184.Top = 0.05275591!
        Me.Label184.Width = 0.3541667!
        '
        'fldPageNo_01
        '
        Me.fldPageNo_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageNo_01.CanGrow = False
        Me.fldPageNo_01.Height = 0.1875!
        Me.fldPageNo_01.Left = 6.052428!
        Me.fldPageNo_01.MultiLine = False
        Me.fldPageNo_01.Name = "fldPageNo_01"
        Me.fldPageNo_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldPageNo_01.Text = Nothing
        Me.fldPageNo_01.Top = 0.05275591!
        Me.fldPageNo_01.Width = 0.1770833!
        '
        'fldPageNo_02
        '
        Me.fldPageNo_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageNo_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldPageNo_02.CanGrow = False
        Me.fldPageNo_02.Height = 0.1875!
        Me.fldPageNo_02.Left = 6.229511!
        Me.fldPageNo_02.MultiLine = False
        Me.fldPageNo_02.Name = "fldPageNo_02"
        Me.fldPageNo_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: " & _
            "1"
        Me.fldPageNo_02.Text = Nothing
        Me.fldPageNo_02.Top = 0.05275591!
        Me.fldPageNo_02.Width = 0.1770833!
        '
        'Label185
        '
        Me.Label185.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label185.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label185.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label185.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label185.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label185.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label185.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label185.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label185.Height = 0.1875!
        Me.Label185.HyperLink = Nothing
        Me.Label185.Left = 6.406595!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label185.Text = "枚目"
        Me.Label185.Top = 0.05275591!
        Me.Label185.Width = 0.3541667!
        '
        'AReportSJ221
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0.6496063!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.019685!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: B" & _
                    "lack; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldScyCD_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldScyCD_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldScyCD_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldScyCD_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldScyCD_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldScyCD_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctNo_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctNo_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctNo_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctNo_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctNo_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJctNo_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYear_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYear_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonth_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonth_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyNo_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJidouMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoS_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMeiS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldChiikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnJgn_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnJgn_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnJgn_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnJgn_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoFtnJgn_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyNoK_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKekka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKekkaGaku_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKekkaGaku_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKekkaGaku_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKekkaGaku_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKekkaGaku_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldJgyMeiK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelYoshiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSybCD1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSybCD1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearS1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearS1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthS1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthS1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayS1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayS1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearE1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearE1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthE1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthE1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayE1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayE1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoCnt1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoCnt1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSybCD2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSybCD2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearS2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearS2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthS2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthS2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayS2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayS2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearE2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearE2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthE2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthE2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayE2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayE2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoCnt2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoCnt2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD02_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD03_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD03_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD03_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD03_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns03_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns03_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns03_01, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
