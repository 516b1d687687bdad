Partial Public Class AReportSJ131_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AReportSJ131_03))
        Me.fldRyoFtnJgn_02.Height = 0.2083333!
        Me.fldRyoFtnJgn_02.Left = 1.843028!
        Me.fldRyoFtnJgn_02.MultiLine = False
        Me.fldRyoFtnJgn_02.Name = "fldRyoFtnJgn_02"
        Me.fldRyoFtnJgn_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldRyoFtnJgn_02.Text = Nothing
        Me.fldRyoFtnJgn_02.Top = 2.90625!
        Me.fldRyoFtnJgn_02.Width = 0.1770833!
        Me.fldRyoFtnJgn_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_03.CanGrow = False
        Me.fldRyoFtnJgn_03.Height = 0.2083333!
        Me.fldRyoFtnJgn_03.Left = 2.020112!
        Me.fldRyoFtnJgn_03.MultiLine = False
        Me.fldRyoFtnJgn_03.Name = "fldRyoFtnJgn_03"
        Me.fldRyoFtnJgn_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldRyoFtnJgn_03.Text = Nothing
        Me.fldRyoFtnJgn_03.Top = 2.90625!
        Me.fldRyoFtnJgn_03.Width = 0.1770833!
        Me.fldRyoFtnJgn_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_04.CanGrow = False
        Me.fldRyoFtnJgn_04.Height = 0.2083333!
        Me.fldRyoFtnJgn_04.Left = 2.197195!
        Me.fldRyoFtnJgn_04.MultiLine = False
        Me.fldRyoFtnJgn_04.Name = "fldRyoFtnJgn_04"
        Me.fldRyoFtnJgn_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldRyoFtnJgn_04.Text = Nothing
        Me.fldRyoFtnJgn_04.Top = 2.90625!
        Me.fldRyoFtnJgn_04.Width = 0.1770833!
        Me.fldRyoFtnJgn_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnJgn_05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnJgn_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnJgn_05.CanGrow = False
        Me.fldRyoFtnJgn_05.Height = 0.2083333!
        Me.fldRyoFtnJgn_05.Left = 2.374278!
        Me.fldRyoFtnJgn_05.MultiLine = False
        Me.fldRyoFtnJgn_05.Name = "fldRyoFtnJgn_05"
        Me.fldRyoFtnJgn_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldRyoFtnJgn_05.Text = Nothing
        Me.fldRyoFtnJgn_05.Top = 2.90625!
        Me.fldRyoFtnJgn_05.Width = 0.1770833!
        Me.Label73.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label73.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label73.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label73.Height = 0.2083333!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 3.176378!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label73.Text = "障害程度区分"
        Me.Label73.Top = 2.906299!
        Me.Label73.Width = 1.479167!
        Me.fldSyougaiKbn.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSyougaiKbn.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSyougaiKbn.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSyougaiKbn.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSyougaiKbn.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSyougaiKbn.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSyougaiKbn.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSyougaiKbn.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSyougaiKbn.CanGrow = False
        Me.fldSyougaiKbn.Height = 0.2083333!
        Me.fldSyougaiKbn.Left = 4.655545!
        Me.fldSyougaiKbn.MultiLine = False
        Me.fldSyougaiKbn.Name = "fldSyougaiKbn"
        Me.fldSyougaiKbn.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldSyougaiKbn.Text = "１２"
        Me.fldSyougaiKbn.Top = 2.906299!
        Me.fldSyougaiKbn.Width = 0.34375!
        Me.Label74.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label74.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label74.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label74.Height = 0.4166667!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 0.2076115!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label74.Text = "利用者負担上限額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "管理事業所"
        Me.Label74.Top = 3.322917!
        Me.Label74.Width = 1.21875!
        Me.Label75.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label75.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label75.Height = 0.2083333!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 1.426362!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label75.Text = "指定事業所番号"
        Me.Label75.Top = 3.322917!
        Me.Label75.Width = 1.052083!
        Me.fldJgyNoK_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_01.CanGrow = False
        Me.fldJgyNoK_01.Height = 0.2083333!
        Me.fldJgyNoK_01.Left = 2.478445!
        Me.fldJgyNoK_01.MultiLine = False
        Me.fldJgyNoK_01.Name = "fldJgyNoK_01"
        Me.fldJgyNoK_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_01.Text = Nothing
        Me.fldJgyNoK_01.Top = 3.322917!
        Me.fldJgyNoK_01.Width = 0.1770833!
        Me.fldJgyNoK_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_02.CanGrow = False
        Me.fldJgyNoK_02.Height = 0.2083333!
        Me.fldJgyNoK_02.Left = 2.655528!
        Me.fldJgyNoK_02.MultiLine = False
        Me.fldJgyNoK_02.Name = "fldJgyNoK_02"
        Me.fldJgyNoK_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_02.Text = Nothing
        Me.fldJgyNoK_02.Top = 3.322917!
        Me.fldJgyNoK_02.Width = 0.1770833!
        Me.fldJgyNoK_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_03.CanGrow = False
        Me.fldJgyNoK_03.Height = 0.2083333!
        Me.fldJgyNoK_03.Left = 2.832612!
        Me.fldJgyNoK_03.MultiLine = False
        Me.fldJgyNoK_03.Name = "fldJgyNoK_03"
        Me.fldJgyNoK_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_03.Text = Nothing
        Me.fldJgyNoK_03.Top = 3.322917!
        Me.fldJgyNoK_03.Width = 0.1770833!
        Me.fldJgyNoK_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_04.CanGrow = False
        Me.fldJgyNoK_04.Height = 0.2083333!
        Me.fldJgyNoK_04.Left = 3.009695!
        Me.fldJgyNoK_04.MultiLine = False
        Me.fldJgyNoK_04.Name = "fldJgyNoK_04"
        Me.fldJgyNoK_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_04.Text = Nothing
        Me.fldJgyNoK_04.Top = 3.322917!
        Me.fldJgyNoK_04.Width = 0.1770833!
        Me.fldJgyNoK_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_05.CanGrow = False
        Me.fldJgyNoK_05.Height = 0.2083333!
        Me.fldJgyNoK_05.Left = 3.186778!
        Me.fldJgyNoK_05.MultiLine = False
        Me.fldJgyNoK_05.Name = "fldJgyNoK_05"
        Me.fldJgyNoK_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_05.Text = Nothing
        Me.fldJgyNoK_05.Top = 3.322917!
        Me.fldJgyNoK_05.Width = 0.1770833!
        Me.fldJgyNoK_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_06.CanGrow = False
        Me.fldJgyNoK_06.Height = 0.2083333!
        Me.fldJgyNoK_06.Left = 3.363862!
        Me.fldJgyNoK_06.MultiLine = False
        Me.fldJgyNoK_06.Name = "fldJgyNoK_06"
        Me.fldJgyNoK_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_06.Text = Nothing
        Me.fldJgyNoK_06.Top = 3.322917!
        Me.fldJgyNoK_06.Width = 0.1770833!
        Me.fldJgyNoK_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_07.CanGrow = False
        Me.fldJgyNoK_07.Height = 0.2083333!
        Me.fldJgyNoK_07.Left = 3.540945!
        Me.fldJgyNoK_07.MultiLine = False
        Me.fldJgyNoK_07.Name = "fldJgyNoK_07"
        Me.fldJgyNoK_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_07.Text = Nothing
        Me.fldJgyNoK_07.Top = 3.322917!
        Me.fldJgyNoK_07.Width = 0.1770833!
        Me.fldJgyNoK_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_08.CanGrow = False
        Me.fldJgyNoK_08.Height = 0.2083333!
        Me.fldJgyNoK_08.Left = 3.718028!
        Me.fldJgyNoK_08.MultiLine = False
        Me.fldJgyNoK_08.Name = "fldJgyNoK_08"
        Me.fldJgyNoK_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_08.Text = Nothing
        Me.fldJgyNoK_08.Top = 3.322917!
        Me.fldJgyNoK_08.Width = 0.1770833!
        Me.fldJgyNoK_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_09.CanGrow = False
        Me.fldJgyNoK_09.Height = 0.2083333!
        Me.fldJgyNoK_09.Left = 3.895112!
        Me.fldJgyNoK_09.MultiLine = False
        Me.fldJgyNoK_09.Name = "fldJgyNoK_09"
        Me.fldJgyNoK_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_09.Text = Nothing
        Me.fldJgyNoK_09.Top = 3.322917!
        Me.fldJgyNoK_09.Width = 0.1770833!
        Me.fldJgyNoK_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_10.CanGrow = False
        Me.fldJgyNoK_10.Height = 0.2083333!
        Me.fldJgyNoK_10.Left = 4.072195!
        Me.fldJgyNoK_10.MultiLine = False
        Me.fldJgyNoK_10.Name = "fldJgyNoK_10"
        Me.fldJgyNoK_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldJgyNoK_10.Text = Nothing
        Me.fldJgyNoK_10.Top = 3.322917!
        Me.fldJgyNoK_10.Width = 0.1770833!
        Me.Label76.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label76.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label76.Height = 0.2083333!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 4.249279!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label76.Text = "管理結果"
        Me.Label76.Top = 3.322917!
        Me.Label76.Width = 0.65625!
        Me.fldKekka.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekka.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekka.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekka.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekka.CanGrow = False
        Me.fldKekka.Height = 0.2083333!
        Me.fldKekka.Left = 4.905529!
        Me.fldKekka.MultiLine = False
        Me.fldKekka.Name = "fldKekka"
        Me.fldKekka.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldKekka.Text = Nothing
        Me.fldKekka.Top = 3.322917!
        Me.fldKekka.Width = 0.1770833!
        Me.Label77.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label77.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label77.Height = 0.2083333!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 5.082612!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label77.Text = "管理結果額"
        Me.Label77.Top = 3.322917!
        Me.Label77.Width = 0.7916667!
        Me.fldKekkaGaku_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_01.CanGrow = False
        Me.fldKekkaGaku_01.Height = 0.2083333!
        Me.fldKekkaGaku_01.Left = 5.874279!
        Me.fldKekkaGaku_01.MultiLine = False
        Me.fldKekkaGaku_01.Name = "fldKekkaGaku_01"
        Me.fldKekkaGaku_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldKekkaGaku_01.Text = Nothing
        Me.fldKekkaGaku_01.Top = 3.322917!
        Me.fldKekkaGaku_01.Width = 0.1770833!
        Me.fldKekkaGaku_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_02.CanGrow = False
        Me.fldKekkaGaku_02.Height = 0.2083333!
        Me.fldKekkaGaku_02.Left = 6.051362!
        Me.fldKekkaGaku_02.MultiLine = False
        Me.fldKekkaGaku_02.Name = "fldKekkaGaku_02"
        Me.fldKekkaGaku_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldKekkaGaku_02.Text = Nothing
        Me.fldKekkaGaku_02.Top = 3.322917!
        Me.fldKekkaGaku_02.Width = 0.1770833!
        Me.fldKekkaGaku_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_03.CanGrow = False
        Me.fldKekkaGaku_03.Height = 0.2083333!
        Me.fldKekkaGaku_03.Left = 6.228445!
        Me.fldKekkaGaku_03.MultiLine = False
        Me.fldKekkaGaku_03.Name = "fldKekkaGaku_03"
        Me.fldKekkaGaku_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldKekkaGaku_03.Text = Nothing
        Me.fldKekkaGaku_03.Top = 3.322917!
        Me.fldKekkaGaku_03.Width = 0.1770833!
        Me.fldKekkaGaku_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_04.CanGrow = False
        Me.fldKekkaGaku_04.Height = 0.2083333!
        Me.fldKekkaGaku_04.Left = 6.405529!
        Me.fldKekkaGaku_04.MultiLine = False
        Me.fldKekkaGaku_04.Name = "fldKekkaGaku_04"
        Me.fldKekkaGaku_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldKekkaGaku_04.Text = Nothing
        Me.fldKekkaGaku_04.Top = 3.322917!
        Me.fldKekkaGaku_04.Width = 0.1770833!
        Me.fldKekkaGaku_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_05.CanGrow = False
        Me.fldKekkaGaku_05.Height = 0.2083333!
        Me.fldKekkaGaku_05.Left = 6.582612!
        Me.fldKekkaGaku_05.MultiLine = False
        Me.fldKekkaGaku_05.Name = "fldKekkaGaku_05"
        Me.fldKekkaGaku_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; d" & _
            "do-char-set: 1"
        Me.fldKekkaGaku_05.Text = Nothing
        Me.fldKekkaGaku_05.Top = 3.322917!
        Me.fldKekkaGaku_05.Width = 0.1770833!
        Me.Label78.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label78.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label78.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label78.Height = 0.2083333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 1.426362!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label78.Text = "事業所名称"
        Me.Label78.Top = 3.53125!
        Me.Label78.Width = 0.7708333!
        Me.fldJgyMeiK.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiK.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMeiK.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiK.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyMeiK.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiK.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMeiK.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyMeiK.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyMeiK.CanGrow = False
        Me.fldJgyMeiK.Height = 0.2083333!
        Me.fldJgyMeiK.Left = 2.197195!
        Me.fldJgyMeiK.MultiLine = False
        Me.fldJgyMeiK.Name = "fldJgyMeiK"
        Me.fldJgyMeiK.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyMeiK.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９"
        Me.fldJgyMeiK.Top = 3.53125!
        Me.fldJgyMeiK.Width = 4.5625!
        Me.Label192.Height = 0.1979167!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 0.0930282!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label192.Text = "(様式第三)"
        Me.Label192.Top = 0!
        Me.Label192.Width = 0.7916667!
        Me.CrossSectionBox1.Bottom = 0.03110236!
        Me.CrossSectionBox1.Left = 0.01913361!
        Me.CrossSectionBox1.LineWeight = 1.0!
        Me.CrossSectionBox1.Name = "CrossSectionBox1"
        Me.CrossSectionBox1.Right = 6.949132!
        Me.CrossSectionBox1.Top = 0.21!
        Me.PageFooter.Height = 0.0625!
        Me.PageFooter.Name = "PageFooter"
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0.6496063!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0.4133858!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.010417!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font" & _
                    "-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'Times New Roman'; font-style: italic; font-variant: inherit; font-weight: bold;" & _
                    " font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: 'inherit'; font-style: inherit; font-variant: inherit; font-weight: bold; font" & _
                    "-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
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
        CType(Me.fldTekiyou06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD07_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD07_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD07_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD07_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD07_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD07_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns07_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns07_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns07_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns07_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt07_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt07_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns07_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns07_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns07_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns07_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns07_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD08_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD08_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD08_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD08_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD08_05, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
