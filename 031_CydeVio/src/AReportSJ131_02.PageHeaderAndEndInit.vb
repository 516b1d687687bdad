Imports System.ComponentModel
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ131_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportSJ131_02))
        CType(Me.fldRyoFtnJgn_01, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.fldRyoFtnJgn_01, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRyoFtnJgn_01, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRyoFtnJgn_01, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRyoFtnJgn_01, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_01.CanGrow = False
        CType(Me.fldRyoFtnJgn_01, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldRyoFtnJgn_01, DataDynamics.ActiveReports.ARControl).Left = 1.665945!
        Me.fldRyoFtnJgn_01.MultiLine = False
        CType(Me.fldRyoFtnJgn_01, DataDynamics.ActiveReports.ARControl).Name = "fldRyoFtnJgn_01"
        Me.fldRyoFtnJgn_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldRyoFtnJgn_01.Text = "9"
        CType(Me.fldRyoFtnJgn_01, DataDynamics.ActiveReports.ARControl).Top = 2.90625!
        CType(Me.fldRyoFtnJgn_01, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldRyoFtnJgn_02, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRyoFtnJgn_02, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.fldRyoFtnJgn_02, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRyoFtnJgn_02, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRyoFtnJgn_02, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRyoFtnJgn_02, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_02.CanGrow = False
        CType(Me.fldRyoFtnJgn_02, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldRyoFtnJgn_02, DataDynamics.ActiveReports.ARControl).Left = 1.843028!
        Me.fldRyoFtnJgn_02.MultiLine = False
        CType(Me.fldRyoFtnJgn_02, DataDynamics.ActiveReports.ARControl).Name = "fldRyoFtnJgn_02"
        Me.fldRyoFtnJgn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldRyoFtnJgn_02.Text = Nothing
        CType(Me.fldRyoFtnJgn_02, DataDynamics.ActiveReports.ARControl).Top = 2.90625!
        CType(Me.fldRyoFtnJgn_02, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldRyoFtnJgn_03, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRyoFtnJgn_03, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.fldRyoFtnJgn_03, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRyoFtnJgn_03, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRyoFtnJgn_03, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRyoFtnJgn_03, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_03.CanGrow = False
        CType(Me.fldRyoFtnJgn_03, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldRyoFtnJgn_03, DataDynamics.ActiveReports.ARControl).Left = 2.020112!
        Me.fldRyoFtnJgn_03.MultiLine = False
        CType(Me.fldRyoFtnJgn_03, DataDynamics.ActiveReports.ARControl).Name = "fldRyoFtnJgn_03"
        Me.fldRyoFtnJgn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldRyoFtnJgn_03.Text = Nothing
        CType(Me.fldRyoFtnJgn_03, DataDynamics.ActiveReports.ARControl).Top = 2.90625!
        CType(Me.fldRyoFtnJgn_03, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldRyoFtnJgn_04, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRyoFtnJgn_04, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.fldRyoFtnJgn_04, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRyoFtnJgn_04, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRyoFtnJgn_04, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRyoFtnJgn_04, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_04.CanGrow = False
        CType(Me.fldRyoFtnJgn_04, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldRyoFtnJgn_04, DataDynamics.ActiveReports.ARControl).Left = 2.197195!
        Me.fldRyoFtnJgn_04.MultiLine = False
        CType(Me.fldRyoFtnJgn_04, DataDynamics.ActiveReports.ARControl).Name = "fldRyoFtnJgn_04"
        Me.fldRyoFtnJgn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldRyoFtnJgn_04.Text = Nothing
        CType(Me.fldRyoFtnJgn_04, DataDynamics.ActiveReports.ARControl).Top = 2.90625!
        CType(Me.fldRyoFtnJgn_04, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldRyoFtnJgn_05, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRyoFtnJgn_05, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.fldRyoFtnJgn_05, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRyoFtnJgn_05, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldRyoFtnJgn_05, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRyoFtnJgn_05, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.fldRyoFtnJgn_05, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldRyoFtnJgn_05, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_05.CanGrow = False
        CType(Me.fldRyoFtnJgn_05, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldRyoFtnJgn_05, DataDynamics.ActiveReports.ARControl).Left = 2.374278!
        Me.fldRyoFtnJgn_05.MultiLine = False
        CType(Me.fldRyoFtnJgn_05, DataDynamics.ActiveReports.ARControl).Name = "fldRyoFtnJgn_05"
        Me.fldRyoFtnJgn_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldRyoFtnJgn_05.Text = Nothing
        CType(Me.fldRyoFtnJgn_05, DataDynamics.ActiveReports.ARControl).Top = 2.90625!
        CType(Me.fldRyoFtnJgn_05, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        Me.Label73.HyperLink = Nothing
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Left = 3.176378!
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Name = "Label73"
        Me.Label73.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label73.Text = "障害程度区分"
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Top = 2.906299!
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Width = 1.479167!
        CType(Me.fldSyougaiKbn, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldSyougaiKbn, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.fldSyougaiKbn, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldSyougaiKbn, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldSyougaiKbn, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldSyougaiKbn, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.fldSyougaiKbn, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldSyougaiKbn, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSyougaiKbn.CanGrow = False
        CType(Me.fldSyougaiKbn, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldSyougaiKbn, DataDynamics.ActiveReports.ARControl).Left = 4.655545!
        Me.fldSyougaiKbn.MultiLine = False
        CType(Me.fldSyougaiKbn, DataDynamics.ActiveReports.ARControl).Name = "fldSyougaiKbn"
        Me.fldSyougaiKbn.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSyougaiKbn.Text = "１２"
        CType(Me.fldSyougaiKbn, DataDynamics.ActiveReports.ARControl).Top = 2.906299!
        CType(Me.fldSyougaiKbn, DataDynamics.ActiveReports.ARControl).Width = 0.34375!
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Height = 0.4166667!
        Me.Label74.HyperLink = Nothing
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Left = 0.2076115!
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Name = "Label74"
        Me.Label74.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label74.Text = "利用者負担上限額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "管理事業所"
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Width = 1.21875!
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        Me.Label75.HyperLink = Nothing
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Left = 1.426362!
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Name = "Label75"
        Me.Label75.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label75.Text = "指定事業所番号"
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Width = 1.052083!
        CType(Me.fldJgyNoK_01, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_01, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldJgyNoK_01, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_01, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_01.CanGrow = False
        CType(Me.fldJgyNoK_01, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldJgyNoK_01, DataDynamics.ActiveReports.ARControl).Left = 2.478445!
        Me.fldJgyNoK_01.MultiLine = False
        CType(Me.fldJgyNoK_01, DataDynamics.ActiveReports.ARControl).Name = "fldJgyNoK_01"
        Me.fldJgyNoK_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_01.Text = Nothing
        CType(Me.fldJgyNoK_01, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldJgyNoK_01, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldJgyNoK_02, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_02, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldJgyNoK_02, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_02, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_02.CanGrow = False
        CType(Me.fldJgyNoK_02, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldJgyNoK_02, DataDynamics.ActiveReports.ARControl).Left = 2.655528!
        Me.fldJgyNoK_02.MultiLine = False
        CType(Me.fldJgyNoK_02, DataDynamics.ActiveReports.ARControl).Name = "fldJgyNoK_02"
        Me.fldJgyNoK_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_02.Text = Nothing
        CType(Me.fldJgyNoK_02, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldJgyNoK_02, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldJgyNoK_03, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_03, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldJgyNoK_03, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_03, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_03.CanGrow = False
        CType(Me.fldJgyNoK_03, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldJgyNoK_03, DataDynamics.ActiveReports.ARControl).Left = 2.832612!
        Me.fldJgyNoK_03.MultiLine = False
        CType(Me.fldJgyNoK_03, DataDynamics.ActiveReports.ARControl).Name = "fldJgyNoK_03"
        Me.fldJgyNoK_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_03.Text = Nothing
        CType(Me.fldJgyNoK_03, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldJgyNoK_03, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldJgyNoK_04, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_04, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldJgyNoK_04, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_04, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_04.CanGrow = False
        CType(Me.fldJgyNoK_04, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldJgyNoK_04, DataDynamics.ActiveReports.ARControl).Left = 3.009695!
        Me.fldJgyNoK_04.MultiLine = False
        CType(Me.fldJgyNoK_04, DataDynamics.ActiveReports.ARControl).Name = "fldJgyNoK_04"
        Me.fldJgyNoK_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_04.Text = Nothing
        CType(Me.fldJgyNoK_04, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldJgyNoK_04, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldJgyNoK_05, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_05, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldJgyNoK_05, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_05, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_05.CanGrow = False
        CType(Me.fldJgyNoK_05, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldJgyNoK_05, DataDynamics.ActiveReports.ARControl).Left = 3.186778!
        Me.fldJgyNoK_05.MultiLine = False
        CType(Me.fldJgyNoK_05, DataDynamics.ActiveReports.ARControl).Name = "fldJgyNoK_05"
        Me.fldJgyNoK_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_05.Text = Nothing
        CType(Me.fldJgyNoK_05, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldJgyNoK_05, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldJgyNoK_06, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_06, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldJgyNoK_06, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_06, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_06.CanGrow = False
        CType(Me.fldJgyNoK_06, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldJgyNoK_06, DataDynamics.ActiveReports.ARControl).Left = 3.363862!
        Me.fldJgyNoK_06.MultiLine = False
        CType(Me.fldJgyNoK_06, DataDynamics.ActiveReports.ARControl).Name = "fldJgyNoK_06"
        Me.fldJgyNoK_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_06.Text = Nothing
        CType(Me.fldJgyNoK_06, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldJgyNoK_06, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldJgyNoK_07, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_07, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldJgyNoK_07, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_07, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_07.CanGrow = False
        CType(Me.fldJgyNoK_07, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldJgyNoK_07, DataDynamics.ActiveReports.ARControl).Left = 3.540945!
        Me.fldJgyNoK_07.MultiLine = False
        CType(Me.fldJgyNoK_07, DataDynamics.ActiveReports.ARControl).Name = "fldJgyNoK_07"
        Me.fldJgyNoK_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_07.Text = Nothing
        CType(Me.fldJgyNoK_07, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldJgyNoK_07, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldJgyNoK_08, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_08, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldJgyNoK_08, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_08, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_08.CanGrow = False
        CType(Me.fldJgyNoK_08, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldJgyNoK_08, DataDynamics.ActiveReports.ARControl).Left = 3.718028!
        Me.fldJgyNoK_08.MultiLine = False
        CType(Me.fldJgyNoK_08, DataDynamics.ActiveReports.ARControl).Name = "fldJgyNoK_08"
        Me.fldJgyNoK_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_08.Text = Nothing
        CType(Me.fldJgyNoK_08, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldJgyNoK_08, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldJgyNoK_09, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_09, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldJgyNoK_09, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_09, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_09.CanGrow = False
        CType(Me.fldJgyNoK_09, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldJgyNoK_09, DataDynamics.ActiveReports.ARControl).Left = 3.895112!
        Me.fldJgyNoK_09.MultiLine = False
        CType(Me.fldJgyNoK_09, DataDynamics.ActiveReports.ARControl).Name = "fldJgyNoK_09"
        Me.fldJgyNoK_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_09.Text = Nothing
        CType(Me.fldJgyNoK_09, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldJgyNoK_09, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldJgyNoK_10, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_10, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldJgyNoK_10, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyNoK_10, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_10.CanGrow = False
        CType(Me.fldJgyNoK_10, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldJgyNoK_10, DataDynamics.ActiveReports.ARControl).Left = 4.072195!
        Me.fldJgyNoK_10.MultiLine = False
        CType(Me.fldJgyNoK_10, DataDynamics.ActiveReports.ARControl).Name = "fldJgyNoK_10"
        Me.fldJgyNoK_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_10.Text = Nothing
        CType(Me.fldJgyNoK_10, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldJgyNoK_10, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        Me.Label76.HyperLink = Nothing
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Left = 4.249279!
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Name = "Label76"
        Me.Label76.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label76.Text = "管理結果"
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Width = 0.65625!
        CType(Me.fldKekka, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldKekka, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldKekka, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldKekka, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekka.CanGrow = False
        CType(Me.fldKekka, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldKekka, DataDynamics.ActiveReports.ARControl).Left = 4.905529!
        Me.fldKekka.MultiLine = False
        CType(Me.fldKekka, DataDynamics.ActiveReports.ARControl).Name = "fldKekka"
        Me.fldKekka.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldKekka.Text = Nothing
        CType(Me.fldKekka, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldKekka, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        Me.Label77.HyperLink = Nothing
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Left = 5.082612!
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Name = "Label77"
        Me.Label77.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label77.Text = "管理結果額"
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Width = 0.7916667!
        CType(Me.fldKekkaGaku_01, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldKekkaGaku_01, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldKekkaGaku_01, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldKekkaGaku_01, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_01.CanGrow = False
        CType(Me.fldKekkaGaku_01, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldKekkaGaku_01, DataDynamics.ActiveReports.ARControl).Left = 5.874279!
        Me.fldKekkaGaku_01.MultiLine = False
        CType(Me.fldKekkaGaku_01, DataDynamics.ActiveReports.ARControl).Name = "fldKekkaGaku_01"
        Me.fldKekkaGaku_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldKekkaGaku_01.Text = Nothing
        CType(Me.fldKekkaGaku_01, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldKekkaGaku_01, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldKekkaGaku_02, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldKekkaGaku_02, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldKekkaGaku_02, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldKekkaGaku_02, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_02.CanGrow = False
        CType(Me.fldKekkaGaku_02, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldKekkaGaku_02, DataDynamics.ActiveReports.ARControl).Left = 6.051362!
        Me.fldKekkaGaku_02.MultiLine = False
        CType(Me.fldKekkaGaku_02, DataDynamics.ActiveReports.ARControl).Name = "fldKekkaGaku_02"
        Me.fldKekkaGaku_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldKekkaGaku_02.Text = Nothing
        CType(Me.fldKekkaGaku_02, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldKekkaGaku_02, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldKekkaGaku_03, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldKekkaGaku_03, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldKekkaGaku_03, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldKekkaGaku_03, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_03.CanGrow = False
        CType(Me.fldKekkaGaku_03, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldKekkaGaku_03, DataDynamics.ActiveReports.ARControl).Left = 6.228445!
        Me.fldKekkaGaku_03.MultiLine = False
        CType(Me.fldKekkaGaku_03, DataDynamics.ActiveReports.ARControl).Name = "fldKekkaGaku_03"
        Me.fldKekkaGaku_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldKekkaGaku_03.Text = Nothing
        CType(Me.fldKekkaGaku_03, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldKekkaGaku_03, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldKekkaGaku_04, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldKekkaGaku_04, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldKekkaGaku_04, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldKekkaGaku_04, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_04.CanGrow = False
        CType(Me.fldKekkaGaku_04, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldKekkaGaku_04, DataDynamics.ActiveReports.ARControl).Left = 6.405529!
        Me.fldKekkaGaku_04.MultiLine = False
        CType(Me.fldKekkaGaku_04, DataDynamics.ActiveReports.ARControl).Name = "fldKekkaGaku_04"
        Me.fldKekkaGaku_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldKekkaGaku_04.Text = Nothing
        CType(Me.fldKekkaGaku_04, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldKekkaGaku_04, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.fldKekkaGaku_05, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldKekkaGaku_05, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldKekkaGaku_05, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldKekkaGaku_05, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.fldKekkaGaku_05, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldKekkaGaku_05, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_05.CanGrow = False
        CType(Me.fldKekkaGaku_05, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldKekkaGaku_05, DataDynamics.ActiveReports.ARControl).Left = 6.582612!
        Me.fldKekkaGaku_05.MultiLine = False
        CType(Me.fldKekkaGaku_05, DataDynamics.ActiveReports.ARControl).Name = "fldKekkaGaku_05"
        Me.fldKekkaGaku_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldKekkaGaku_05.Text = Nothing
        CType(Me.fldKekkaGaku_05, DataDynamics.ActiveReports.ARControl).Top = 3.322917!
        CType(Me.fldKekkaGaku_05, DataDynamics.ActiveReports.ARControl).Width = 0.1770833!
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        Me.Label78.HyperLink = Nothing
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Left = 1.426362!
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Name = "Label78"
        Me.Label78.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label78.Text = "事業所名称"
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Top = 3.53125!
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Width = 0.7708333!
        CType(Me.fldJgyMeiK, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyMeiK, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.fldJgyMeiK, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyMeiK, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.fldJgyMeiK, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyMeiK, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        CType(Me.fldJgyMeiK, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.fldJgyMeiK, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMeiK.CanGrow = False
        CType(Me.fldJgyMeiK, DataDynamics.ActiveReports.ARControl).Height = 0.2083333!
        CType(Me.fldJgyMeiK, DataDynamics.ActiveReports.ARControl).Left = 2.197195!
        Me.fldJgyMeiK.MultiLine = False
        CType(Me.fldJgyMeiK, DataDynamics.ActiveReports.ARControl).Name = "fldJgyMeiK"
        Me.fldJgyMeiK.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyMeiK.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９"
        CType(Me.fldJgyMeiK, DataDynamics.ActiveReports.ARControl).Top = 3.53125!
        CType(Me.fldJgyMeiK, DataDynamics.ActiveReports.ARControl).Width = 4.5625!
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Height = 0.1979167!
        Me.Label192.HyperLink = Nothing
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Left = 0.0930282!
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Name = "Label192"
        Me.Label192.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label192.Text = "(様式第三)"
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Top = 0!
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Width = 0.7916667!
        CType(Me.CrossSectionBox1, DataDynamics.ActiveReports.CrossSectionControl).Bottom = 0.03110236!
        CType(Me.CrossSectionBox1, DataDynamics.ActiveReports.CrossSectionControl).Left = 0.01913361!
        CType(Me.CrossSectionBox1, DataDynamics.ActiveReports.CrossSectionControl).LineWeight = 1.0!
        CType(Me.CrossSectionBox1, DataDynamics.ActiveReports.ARControl).Name = "CrossSectionBox1"
        CType(Me.CrossSectionBox1, DataDynamics.ActiveReports.CrossSectionControl).Right = 6.949133!
        CType(Me.CrossSectionBox1, DataDynamics.ActiveReports.CrossSectionControl).Top = 0.21!
        CType(Me.PageFooter, DataDynamics.ActiveReports.Section).Height = 0.0625!
        CType(Me.PageFooter, DataDynamics.ActiveReports.Section).Name = "PageFooter"
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.6496063!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.3031496!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.010417!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; font-weight:" & _
                    " bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("", "Heading4", "Normal"))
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
        CType(Me.fldNyuin1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNyuin1_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldGaihaku1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldGaihaku1_02, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.fldNyuin2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNyuin2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldGaihaku2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldGaihaku2_02, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.fldSvcTns03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns03_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns03_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns03_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD04_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD04_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD04_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD04_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns04_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns04_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns04_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns04_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns04_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD05_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD05_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD05_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD05_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD05_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD05_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns05_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns05_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns05_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns05_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt05_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt05_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns05_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns05_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns05_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns05_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns05_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD06_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD06_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD06_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD06_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD06_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD06_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns06_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns06_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns06_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns06_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt06_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt06_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns06_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns06_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns06_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns06_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns06_05, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
