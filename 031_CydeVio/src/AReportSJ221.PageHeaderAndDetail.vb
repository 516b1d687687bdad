Partial Public Class AReportSJ221
    Inherits DataDynamics.ActiveReports.ActiveReport

    ' 原本に無かった部品。Detail の一覧 (ヘッダ・フッタに無い宣言済みの欄) と、fldJgyNoK_03 から fldSvcSybCD1_01 までの欄の配置を、
    ' 同じ名前の欄を持つ兄弟帳票 (2行目の欄, AReportSJ131, AReportSJ221_04) から位置を合わせて写した。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.fldJgyNoK_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_03.CanGrow = False
        Me.fldJgyNoK_03.Height = 0.2083333!
        Me.fldJgyNoK_03.Left = 2.832874!
        Me.fldJgyNoK_03.MultiLine = False
        Me.fldJgyNoK_03.Name = "fldJgyNoK_03"
        Me.fldJgyNoK_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyNoK_03.Text = Nothing
        Me.fldJgyNoK_03.Top = 3.104167!
        Me.fldJgyNoK_03.Width = 0.1770833!
        '
        'fldJgyNoK_04
        '
        Me.fldJgyNoK_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_04.CanGrow = False
        Me.fldJgyNoK_04.Height = 0.2083333!
        Me.fldJgyNoK_04.Left = 3.009958!
        Me.fldJgyNoK_04.MultiLine = False
        Me.fldJgyNoK_04.Name = "fldJgyNoK_04"
        Me.fldJgyNoK_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyNoK_04.Text = Nothing
        Me.fldJgyNoK_04.Top = 3.104167!
        Me.fldJgyNoK_04.Width = 0.1770833!
        '
        'fldJgyNoK_05
        '
        Me.fldJgyNoK_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_05.CanGrow = False
        Me.fldJgyNoK_05.Height = 0.2083333!
        Me.fldJgyNoK_05.Left = 3.187041!
        Me.fldJgyNoK_05.MultiLine = False
        Me.fldJgyNoK_05.Name = "fldJgyNoK_05"
        Me.fldJgyNoK_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyNoK_05.Text = Nothing
        Me.fldJgyNoK_05.Top = 3.104167!
        Me.fldJgyNoK_05.Width = 0.1770833!
        '
        'fldJgyNoK_06
        '
        Me.fldJgyNoK_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_06.CanGrow = False
        Me.fldJgyNoK_06.Height = 0.2083333!
        Me.fldJgyNoK_06.Left = 3.364124!
        Me.fldJgyNoK_06.MultiLine = False
        Me.fldJgyNoK_06.Name = "fldJgyNoK_06"
        Me.fldJgyNoK_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyNoK_06.Text = Nothing
        Me.fldJgyNoK_06.Top = 3.104167!
        Me.fldJgyNoK_06.Width = 0.1770833!
        '
        'fldJgyNoK_07
        '
        Me.fldJgyNoK_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_07.CanGrow = False
        Me.fldJgyNoK_07.Height = 0.2083333!
        Me.fldJgyNoK_07.Left = 3.541208!
        Me.fldJgyNoK_07.MultiLine = False
        Me.fldJgyNoK_07.Name = "fldJgyNoK_07"
        Me.fldJgyNoK_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyNoK_07.Text = Nothing
        Me.fldJgyNoK_07.Top = 3.104167!
        Me.fldJgyNoK_07.Width = 0.1770833!
        '
        'fldJgyNoK_08
        '
        Me.fldJgyNoK_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_08.CanGrow = False
        Me.fldJgyNoK_08.Height = 0.2083333!
        Me.fldJgyNoK_08.Left = 3.718291!
        Me.fldJgyNoK_08.MultiLine = False
        Me.fldJgyNoK_08.Name = "fldJgyNoK_08"
        Me.fldJgyNoK_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyNoK_08.Text = Nothing
        Me.fldJgyNoK_08.Top = 3.104167!
        Me.fldJgyNoK_08.Width = 0.1770833!
        '
        'fldJgyNoK_09
        '
        Me.fldJgyNoK_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_09.CanGrow = False
        Me.fldJgyNoK_09.Height = 0.2083333!
        Me.fldJgyNoK_09.Left = 3.895374!
        Me.fldJgyNoK_09.MultiLine = False
        Me.fldJgyNoK_09.Name = "fldJgyNoK_09"
        Me.fldJgyNoK_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyNoK_09.Text = Nothing
        Me.fldJgyNoK_09.Top = 3.104167!
        Me.fldJgyNoK_09.Width = 0.1770833!
        '
        'fldJgyNoK_10
        '
        Me.fldJgyNoK_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgyNoK_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgyNoK_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgyNoK_10.CanGrow = False
        Me.fldJgyNoK_10.Height = 0.2083333!
        Me.fldJgyNoK_10.Left = 4.072458!
        Me.fldJgyNoK_10.MultiLine = False
        Me.fldJgyNoK_10.Name = "fldJgyNoK_10"
        Me.fldJgyNoK_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyNoK_10.Text = Nothing
        Me.fldJgyNoK_10.Top = 3.104167!
        Me.fldJgyNoK_10.Width = 0.1770833!
        '
        'Label76
        '
        Me.Label76.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label76.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label76.Height = 0.2083333!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 4.249541!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label76.Text = "管理結果"
        Me.Label76.Top = 3.104167!
        Me.Label76.Width = 0.65625!
        '
        'fldKekka
        '
        Me.fldKekka.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekka.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekka.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekka.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekka.CanGrow = False
        Me.fldKekka.Height = 0.2083333!
        Me.fldKekka.Left = 4.905791!
        Me.fldKekka.MultiLine = False
        Me.fldKekka.Name = "fldKekka"
        Me.fldKekka.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKekka.Text = Nothing
        Me.fldKekka.Top = 3.104167!
        Me.fldKekka.Width = 0.1770833!
        '
        'Label77
        '
        Me.Label77.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label77.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label77.Height = 0.2083333!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 5.082875!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label77.Text = "管理結果額"
        Me.Label77.Top = 3.104167!
        Me.Label77.Width = 0.7916667!
        '
        'fldKekkaGaku_01
        '
        Me.fldKekkaGaku_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_01.CanGrow = False
        Me.fldKekkaGaku_01.Height = 0.2083333!
        Me.fldKekkaGaku_01.Left = 5.874541!
        Me.fldKekkaGaku_01.MultiLine = False
        Me.fldKekkaGaku_01.Name = "fldKekkaGaku_01"
        Me.fldKekkaGaku_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKekkaGaku_01.Text = Nothing
        Me.fldKekkaGaku_01.Top = 3.104167!
        Me.fldKekkaGaku_01.Width = 0.1770833!
        '
        'fldKekkaGaku_02
        '
        Me.fldKekkaGaku_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_02.CanGrow = False
        Me.fldKekkaGaku_02.Height = 0.2083333!
        Me.fldKekkaGaku_02.Left = 6.051625!
        Me.fldKekkaGaku_02.MultiLine = False
        Me.fldKekkaGaku_02.Name = "fldKekkaGaku_02"
        Me.fldKekkaGaku_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKekkaGaku_02.Text = Nothing
        Me.fldKekkaGaku_02.Top = 3.104167!
        Me.fldKekkaGaku_02.Width = 0.1770833!
        '
        'fldKekkaGaku_03
        '
        Me.fldKekkaGaku_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_03.CanGrow = False
        Me.fldKekkaGaku_03.Height = 0.2083333!
        Me.fldKekkaGaku_03.Left = 6.228708!
        Me.fldKekkaGaku_03.MultiLine = False
        Me.fldKekkaGaku_03.Name = "fldKekkaGaku_03"
        Me.fldKekkaGaku_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKekkaGaku_03.Text = Nothing
        Me.fldKekkaGaku_03.Top = 3.104167!
        Me.fldKekkaGaku_03.Width = 0.1770833!
        '
        'fldKekkaGaku_04
        '
        Me.fldKekkaGaku_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_04.CanGrow = False
        Me.fldKekkaGaku_04.Height = 0.2083333!
        Me.fldKekkaGaku_04.Left = 6.405791!
        Me.fldKekkaGaku_04.MultiLine = False
        Me.fldKekkaGaku_04.Name = "fldKekkaGaku_04"
        Me.fldKekkaGaku_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKekkaGaku_04.Text = Nothing
        Me.fldKekkaGaku_04.Top = 3.104167!
        Me.fldKekkaGaku_04.Width = 0.1770833!
        '
        'fldKekkaGaku_05
        '
        Me.fldKekkaGaku_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKekkaGaku_05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKekkaGaku_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKekkaGaku_05.CanGrow = False
        Me.fldKekkaGaku_05.Height = 0.2083333!
        Me.fldKekkaGaku_05.Left = 6.582875!
        Me.fldKekkaGaku_05.MultiLine = False
        Me.fldKekkaGaku_05.Name = "fldKekkaGaku_05"
        Me.fldKekkaGaku_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldKekkaGaku_05.Text = Nothing
        Me.fldKekkaGaku_05.Top = 3.104167!
        Me.fldKekkaGaku_05.Width = 0.1770833!
        '
        'Label78
        '
        Me.Label78.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label78.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label78.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label78.Height = 0.2083333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 1.425837!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middle"
        Me.Label78.Text = "事業所名称"
        Me.Label78.Top = 3.3125!
        Me.Label78.Width = 0.7708333!
        '
        'fldJgyMeiK
        '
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
        Me.fldJgyMeiK.Left = 2.196671!
        Me.fldJgyMeiK.MultiLine = False
        Me.fldJgyMeiK.Name = "fldJgyMeiK"
        Me.fldJgyMeiK.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; vertical-align: middle; ddo-char-set: 1"
        Me.fldJgyMeiK.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９"
        Me.fldJgyMeiK.Top = 3.3125!
        Me.fldJgyMeiK.Width = 4.5625!
        '
        'LabelYoshiki
        '
        Me.LabelYoshiki.Height = 0.1979167!
        Me.LabelYoshiki.HyperLink = Nothing
        Me.LabelYoshiki.Left = 0.1133371!
        Me.LabelYoshiki.Name = "LabelYoshiki"
        Me.LabelYoshiki.Style = "font-family: 'ＭＳ Ｐ明朝'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.LabelYoshiki.Text = "(様式第六)"
        Me.LabelYoshiki.Top = 0.0!
        Me.LabelYoshiki.Width = 0.7916667!
        '
        'CrossSectionBox1
        '
        Me.CrossSectionBox1.Bottom = 0.33!
        Me.CrossSectionBox1.Left = 0.039213!
        Me.CrossSectionBox1.LineWeight = 1.0!
        Me.CrossSectionBox1.Name = "CrossSectionBox1"
        Me.CrossSectionBox1.Right = 6.97!
        Me.CrossSectionBox1.Top = 0.21!
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label79, Me.fldSvcSybCD1_01, Me.fldSvcSybCD1_02, Me.Label80, Me.Label81, Me.fldYearS1_01, Me.fldYearS1_02, Me.Label82, Me.fldMonthS1_01, Me.fldMonthS1_02, _
            Me.Label83, Me.fldDayS1_01, Me.fldDayS1_02, Me.Label84, Me.Label85, Me.Label86, Me.fldYearE1_01, Me.fldYearE1_02, Me.Label87, Me.fldMonthE1_01, _
            Me.fldMonthE1_02, Me.Label88, Me.fldDayE1_01, Me.fldDayE1_02, Me.Label89, Me.Label90, Me.fldRyoCnt1_01, Me.fldRyoCnt1_02, Me.Label91, Me.fldSvcSybCD2_01, _
            Me.fldSvcSybCD2_02, Me.Label92, Me.Label93, Me.fldYearS2_01, Me.fldYearS2_02, Me.Label94, Me.fldMonthS2_01, Me.fldMonthS2_02, Me.Label95, Me.fldDayS2_01, _
            Me.fldDayS2_02, Me.Label96, Me.Label97, Me.Label98, Me.fldYearE2_01, Me.fldYearE2_02, Me.Label99, Me.fldMonthE2_01, Me.fldMonthE2_02, Me.Label100, _
            Me.fldDayE2_01, Me.fldDayE2_02, Me.Label101, Me.Label102, Me.fldRyoCnt2_01, Me.fldRyoCnt2_02, Me.Label103, Me.Label116, Me.Label117, Me.Label118, _
            Me.Label119, Me.Label120, Me.Label121, Me.Label122, Me.fldSvcNxMei01, Me.fldSvcCD01_01, Me.fldSvcCD01_02, Me.fldSvcCD01_03, Me.fldSvcCD01_04, Me.fldSvcCD01_05, _
            Me.fldSvcCD01_06, Me.fldTns01_01, Me.fldTns01_02, Me.fldTns01_03, Me.fldTns01_04, Me.fldCnt01_01, Me.fldCnt01_02, Me.fldSvcTns01_01, Me.fldSvcTns01_02, Me.fldSvcTns01_03, _
            Me.fldSvcTns01_04, Me.fldSvcTns01_05, Me.fldTekiyou01, Me.fldSvcNxMei02, Me.fldSvcCD02_01, Me.fldSvcCD02_02, Me.fldSvcCD02_03, Me.fldSvcCD02_04, Me.fldSvcCD02_05, Me.fldSvcCD02_06, _
            Me.fldTns02_01, Me.fldTns02_02, Me.fldTns02_03, Me.fldTns02_04, Me.fldCnt02_01, Me.fldCnt02_02, Me.fldSvcTns02_01, Me.fldSvcTns02_02, Me.fldSvcTns02_03, Me.fldSvcTns02_04, _
            Me.fldSvcTns02_05, Me.fldTekiyou02, Me.fldSvcNxMei03, Me.fldSvcCD03_01, Me.fldSvcCD03_02, Me.fldSvcCD03_03, Me.fldSvcCD03_04, Me.fldSvcCD03_05, Me.fldSvcCD03_06, Me.fldTns03_01, _
            Me.fldTns03_02, Me.fldTns03_03, Me.fldTns03_04, Me.fldCnt03_01, Me.fldCnt03_02, Me.fldSvcTns03_01, Me.fldSvcTns03_02, Me.fldSvcTns03_03, Me.fldSvcTns03_04, Me.fldSvcTns03_05, _
            Me.fldTekiyou03, Me.fldSvcNxMei04, Me.fldSvcCD04_01, Me.fldSvcCD04_02, Me.fldSvcCD04_03, Me.fldSvcCD04_04, Me.fldSvcCD04_05, Me.fldSvcCD04_06, Me.fldTns04_01, Me.fldTns04_02, _
            Me.fldTns04_03, Me.fldTns04_04, Me.fldCnt04_01, Me.fldCnt04_02, Me.fldSvcTns04_01, Me.fldSvcTns04_02, Me.fldSvcTns04_03, Me.fldSvcTns04_04, Me.fldSvcTns04_05, Me.fldTekiyou04, _
            Me.fldSvcNxMei05, Me.fldSvcCD05_01, Me.fldSvcCD05_02, Me.fldSvcCD05_03, Me.fldSvcCD05_04, Me.fldSvcCD05_05, Me.fldSvcCD05_06, Me.fldTns05_01, Me.fldTns05_02, Me.fldTns05_03, _
            Me.fldTns05_04, Me.fldCnt05_01, Me.fldCnt05_02, Me.fldSvcTns05_01, Me.fldSvcTns05_02, Me.fldSvcTns05_03, Me.fldSvcTns05_04, Me.fldSvcTns05_05, Me.fldTekiyou05, Me.fldSvcNxMei06, _
            Me.fldSvcCD06_01, Me.fldSvcCD06_02, Me.fldSvcCD06_03, Me.fldSvcCD06_04, Me.fldSvcCD06_05, Me.fldSvcCD06_06, Me.fldTns06_01, Me.fldTns06_02, Me.fldTns06_03, Me.fldTns06_04, _
            Me.fldCnt06_01, Me.fldCnt06_02, Me.fldSvcTns06_01, Me.fldSvcTns06_02, Me.fldSvcTns06_03, Me.fldSvcTns06_04, Me.fldSvcTns06_05, Me.fldTekiyou06, Me.fldSvcNxMei07, Me.fldSvcCD07_01, _
            Me.fldSvcCD07_02, Me.fldSvcCD07_03, Me.fldSvcCD07_04, Me.fldSvcCD07_05, Me.fldSvcCD07_06, Me.fldTns07_01, Me.fldTns07_02, Me.fldTns07_03, Me.fldTns07_04, Me.fldCnt07_01, _
            Me.fldCnt07_02, Me.fldSvcTns07_01, Me.fldSvcTns07_02, Me.fldSvcTns07_03, Me.fldSvcTns07_04, Me.fldSvcTns07_05, Me.fldTekiyou07, Me.fldSvcNxMei08, Me.fldSvcCD08_01, Me.fldSvcCD08_02, _
            Me.fldSvcCD08_03, Me.fldSvcCD08_04, Me.fldSvcCD08_05, Me.fldSvcCD08_06, Me.fldTns08_01, Me.fldTns08_02, Me.fldTns08_03, Me.fldTns08_04, Me.fldCnt08_01, Me.fldCnt08_02, _
            Me.fldSvcTns08_01, Me.fldSvcTns08_02, Me.fldSvcTns08_03, Me.fldSvcTns08_04, Me.fldSvcTns08_05, Me.fldTekiyou08, Me.fldSvcNxMei09, Me.fldSvcCD09_01, Me.fldSvcCD09_02, Me.fldSvcCD09_03, _
            Me.fldSvcCD09_04, Me.fldSvcCD09_05, Me.fldSvcCD09_06, Me.fldTns09_01, Me.fldTns09_02, Me.fldTns09_03, Me.fldTns09_04, Me.fldCnt09_01, Me.fldCnt09_02, Me.fldSvcTns09_01, _
            Me.fldSvcTns09_02, Me.fldSvcTns09_03, Me.fldSvcTns09_04, Me.fldSvcTns09_05, Me.fldTekiyou09, Me.fldSvcNxMei10, Me.fldSvcCD10_01, Me.fldSvcCD10_02, Me.fldSvcCD10_03, Me.fldSvcCD10_04, _
            Me.fldSvcCD10_05, Me.fldSvcCD10_06, Me.fldTns10_01, Me.fldTns10_02, Me.fldTns10_03, Me.fldTns10_04, Me.fldCnt10_01, Me.fldCnt10_02, Me.fldSvcTns10_01, Me.fldSvcTns10_02, _
            Me.fldSvcTns10_03, Me.fldSvcTns10_04, Me.fldSvcTns10_05, Me.fldTekiyou10, Me.fldSvcNxMei11, Me.fldSvcCD11_01, Me.fldSvcCD11_02, Me.fldSvcCD11_03, Me.fldSvcCD11_04, Me.fldSvcCD11_05, _
            Me.fldSvcCD11_06, Me.fldTns11_01, Me.fldTns11_02, Me.fldTns11_03, Me.fldTns11_04, Me.fldCnt11_01, Me.fldCnt11_02, Me.fldSvcTns11_01, Me.fldSvcTns11_02, Me.fldSvcTns11_03, _
            Me.fldSvcTns11_04, Me.fldSvcTns11_05, Me.fldTekiyou11, Me.fldSvcNxMei12, Me.fldSvcCD12_01, Me.fldSvcCD12_02, Me.fldSvcCD12_03, Me.fldSvcCD12_04, Me.fldSvcCD12_05, Me.fldSvcCD12_06, _
            Me.fldTns12_01, Me.fldTns12_02, Me.fldTns12_03, Me.fldTns12_04, Me.fldCnt12_01, Me.fldCnt12_02, Me.fldSvcTns12_01, Me.fldSvcTns12_02, Me.fldSvcTns12_03, Me.fldSvcTns12_04, _
            Me.fldSvcTns12_05, Me.fldTekiyou12, Me.fldSvcNxMei13, Me.fldSvcCD13_01, Me.fldSvcCD13_02, Me.fldSvcCD13_03, Me.fldSvcCD13_04, Me.fldSvcCD13_05, Me.fldSvcCD13_06, Me.fldTns13_01, _
            Me.fldTns13_02, Me.fldTns13_03, Me.fldTns13_04, Me.fldCnt13_01, Me.fldCnt13_02, Me.fldSvcTns13_01, Me.fldSvcTns13_02, Me.fldSvcTns13_03, Me.fldSvcTns13_04, Me.fldSvcTns13_05, _
            Me.fldTekiyou13, Me.Label191, Me.Label192, Me.Label194, Me.Label193, Me.Label123, Me.Label124, Me.fldSvcSyrCD01_01, Me.fldSvcSyrCD01_02, Me.fldSvcSyrMei01, _
            Me.fldSvcSyrCD02_01, Me.fldSvcSyrCD02_02, Me.fldSvcSyrMei02, Me.fldSvcSyrCD03_01, Me.fldSvcSyrCD03_02, Me.fldSvcSyrMei03, Me.fldSvcSyrCD04_01, Me.fldSvcSyrCD04_02, Me.fldSvcSyrMei04, Me.Label126, _
            Me.fldSvcNis01_01, Me.fldSvcNis01_02, Me.Label127, Me.fldSvcNis02_01, Me.fldSvcNis02_02, Me.Label128, Me.fldSvcNis03_01, Me.fldSvcNis03_02, Me.Label129, Me.fldSvcNis04_01, _
            Me.fldSvcNis04_02, Me.Label130, Me.Label125, Me.Label131, Me.fldKyfTns01_01, Me.fldKyfTns01_02, Me.fldKyfTns01_03, Me.fldKyfTns01_04, Me.fldKyfTns01_05, Me.fldKyfTns01_06, _
            Me.fldKyfTns02_01, Me.fldKyfTns02_02, Me.fldKyfTns02_03, Me.fldKyfTns02_04, Me.fldKyfTns02_05, Me.fldKyfTns02_06, Me.fldKyfTns03_01, Me.fldKyfTns03_02, Me.fldKyfTns03_03, Me.fldKyfTns03_04, _
            Me.fldKyfTns03_05, Me.fldKyfTns03_06, Me.fldKyfTns04_01, Me.fldKyfTns04_02, Me.fldKyfTns04_03, Me.fldKyfTns04_04, Me.fldKyfTns04_05, Me.fldKyfTns04_06, Me.fldKyfTnsSum_01, Me.fldKyfTnsSum_02, _
            Me.fldKyfTnsSum_03, Me.fldKyfTnsSum_04, Me.fldKyfTnsSum_05, Me.fldKyfTnsSum_06, Me.Label132, Me.fldTanTnk01_01, Me.fldTanTnk01_02, Me.fldTanTnk01_03, Me.fldTanTnk01_04, Me.Label133, _
            Me.fldTanTnk02_01, Me.fldTanTnk02_02, Me.fldTanTnk02_03, Me.fldTanTnk02_04, Me.Label134, Me.fldTanTnk03_01, Me.fldTanTnk03_02, Me.fldTanTnk03_03, Me.fldTanTnk03_04, Me.Label135, _
            Me.fldTanTnk04_01, Me.fldTanTnk04_02, Me.fldTanTnk04_03, Me.fldTanTnk04_04, Me.Label136, Me.Label137, Me.Line6, Me.Label138, Me.Line7, Me.Label139, _
            Me.Line8, Me.Label140, Me.Line9, Me.Label141, Me.Line10, Me.Label142, Me.Line11, Me.Label143, Me.fldKyfRtu01_01, Me.fldKyfRtu01_02, _
            Me.fldKyfRtu01_03, Me.Line12, Me.Line13, Me.Line14, Me.Line15, Me.Line16, Me.Line17, Me.Label150, Me.fldKyfRtu02_01, Me.fldKyfRtu02_02, _
            Me.fldKyfRtu02_03, Me.Label151, Me.fldKyfRtu03_01, Me.fldKyfRtu03_02, Me.fldKyfRtu03_03, Me.Label152, Me.fldKyfRtu04_01, Me.fldKyfRtu04_02, Me.fldKyfRtu04_03, Me.Label153, _
            Me.Label144, Me.Label145, Me.Label146, Me.Label147, Me.Label148, Me.Label149, Me.Label154, Me.fldHyoTtl01_01, Me.fldHyoTtl01_02, Me.fldHyoTtl01_03, _
            Me.fldHyoTtl01_04, Me.fldHyoTtl01_05, Me.fldHyoTtl01_06, Me.fldHyoTtl02_01, Me.fldHyoTtl02_02, Me.fldHyoTtl02_03, Me.fldHyoTtl02_04, Me.fldHyoTtl02_05, Me.fldHyoTtl02_06, Me.fldHyoTtl03_01, _
            Me.fldHyoTtl03_02, Me.fldHyoTtl03_03, Me.fldHyoTtl03_04, Me.fldHyoTtl03_05, Me.fldHyoTtl03_06, Me.fldHyoTtl04_01, Me.fldHyoTtl04_02, Me.fldHyoTtl04_03, Me.fldHyoTtl04_04, Me.fldHyoTtl04_05, _
            Me.fldHyoTtl04_06, Me.fldHyoTtlSum_01, Me.fldHyoTtlSum_02, Me.fldHyoTtlSum_03, Me.fldHyoTtlSum_04, Me.fldHyoTtlSum_05, Me.fldHyoTtlSum_06, Me.Label155, Me.Label156, Me.fldKyfSky01_01, _
            Me.fldKyfSky01_02, Me.fldKyfSky01_03, Me.fldKyfSky01_04, Me.fldKyfSky01_05, Me.fldKyfSky01_06, Me.fldKyfSky02_01, Me.fldKyfSky02_02, Me.fldKyfSky02_03, Me.fldKyfSky02_04, Me.fldKyfSky02_05, _
            Me.fldKyfSky02_06, Me.fldKyfSky03_01, Me.fldKyfSky03_02, Me.fldKyfSky03_03, Me.fldKyfSky03_04, Me.fldKyfSky03_05, Me.fldKyfSky03_06, Me.fldKyfSky04_01, Me.fldKyfSky04_02, Me.fldKyfSky04_03, _
            Me.fldKyfSky04_04, Me.fldKyfSky04_05, Me.fldKyfSky04_06, Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.Line23, Me.Label157, _
            Me.Label158, Me.Label159, Me.Label160, Me.Label161, Me.Label162, Me.Label163, Me.fldKyfRyoFtn01_01, Me.fldKyfRyoFtn01_02, Me.fldKyfRyoFtn01_03, Me.fldKyfRyoFtn01_04, _
            Me.fldKyfRyoFtn01_05, Me.fldKyfRyoFtn01_06, Me.fldKyfRyoFtn02_01, Me.fldKyfRyoFtn02_02, Me.fldKyfRyoFtn02_03, Me.fldKyfRyoFtn02_04, Me.fldKyfRyoFtn02_05, Me.fldKyfRyoFtn02_06, Me.fldKyfRyoFtn03_01, Me.fldKyfRyoFtn03_02, _
            Me.fldKyfRyoFtn03_03, Me.fldKyfRyoFtn03_04, Me.fldKyfRyoFtn03_05, Me.fldKyfRyoFtn03_06, Me.fldKyfRyoFtn04_01, Me.fldKyfRyoFtn04_02, Me.fldKyfRyoFtn04_03, Me.fldKyfRyoFtn04_04, Me.fldKyfRyoFtn04_05, Me.fldKyfRyoFtn04_06, _
            Me.Line24, Me.Line25, Me.Line26, Me.Line27, Me.Line28, Me.Label164, Me.Label165, Me.Label166, Me.Label167, Me.Label168, _
            Me.Label169, Me.Line29, Me.Label170, Me.fldJgnCyo01_01, Me.fldJgnCyo01_02, Me.fldJgnCyo01_03, Me.fldJgnCyo01_04, Me.fldJgnCyo01_05, Me.fldJgnCyo01_06, Me.fldJgnCyo02_01, _
            Me.fldJgnCyo02_02, Me.fldJgnCyo02_03, Me.fldJgnCyo02_04, Me.fldJgnCyo02_05, Me.fldJgnCyo02_06, Me.fldJgnCyo03_01, Me.fldJgnCyo03_02, Me.fldJgnCyo03_03, Me.fldJgnCyo03_04, Me.fldJgnCyo03_05, _
            Me.fldJgnCyo03_06, Me.fldJgnCyo04_01, Me.fldJgnCyo04_02, Me.fldJgnCyo04_03, Me.fldJgnCyo04_04, Me.fldJgnCyo04_05, Me.fldJgnCyo04_06, Me.fldJgnCyoSum_01, Me.fldJgnCyoSum_02, Me.fldJgnCyoSum_03, _
            Me.fldJgnCyoSum_04, Me.fldJgnCyoSum_05, Me.fldJgnCyoSum_06, Me.Label173, Me.Label174, Me.Label186, Me.Label189, Me.Label175, Me.Label176, Me.Label177, _
            Me.fldCyoRyoFtn01_01, Me.fldCyoRyoFtn01_02, Me.fldCyoRyoFtn01_03, Me.fldCyoRyoFtn01_04, Me.fldCyoRyoFtn01_05, Me.fldCyoRyoFtn01_06, Me.fldCyoRyoFtn02_01, Me.fldCyoRyoFtn02_02, Me.fldCyoRyoFtn02_03, Me.fldCyoRyoFtn02_04, _
            Me.fldCyoRyoFtn02_05, Me.fldCyoRyoFtn02_06, Me.fldCyoRyoFtn03_01, Me.fldCyoRyoFtn03_02, Me.fldCyoRyoFtn03_03, Me.fldCyoRyoFtn03_04, Me.fldCyoRyoFtn03_05, Me.fldCyoRyoFtn03_06, Me.fldCyoRyoFtn04_01, Me.fldCyoRyoFtn04_02, _
            Me.fldCyoRyoFtn04_03, Me.fldCyoRyoFtn04_04, Me.fldCyoRyoFtn04_05, Me.fldCyoRyoFtn04_06, Me.fldCyoRyoFtnSum_01, Me.fldCyoRyoFtnSum_02, Me.fldCyoRyoFtnSum_03, Me.fldCyoRyoFtnSum_04, Me.fldCyoRyoFtnSum_05, Me.fldCyoRyoFtnSum_06, _
            Me.fldJgkRyoFtn01_01, Me.fldJgkRyoFtn01_02, Me.fldJgkRyoFtn01_03, Me.fldJgkRyoFtn01_04, Me.fldJgkRyoFtn01_05, Me.fldJgkRyoFtn01_06, Me.fldJgkRyoFtn02_01, Me.fldJgkRyoFtn02_02, Me.fldJgkRyoFtn02_03, Me.fldJgkRyoFtn02_04, _
            Me.fldJgkRyoFtn02_05, Me.fldJgkRyoFtn02_06, Me.fldJgkRyoFtn03_01, Me.fldJgkRyoFtn03_02, Me.fldJgkRyoFtn03_03, Me.fldJgkRyoFtn03_04, Me.fldJgkRyoFtn03_05, Me.fldJgkRyoFtn03_06, Me.fldJgkRyoFtn04_01, Me.fldJgkRyoFtn04_02, _
            Me.fldJgkRyoFtn04_03, Me.fldJgkRyoFtn04_04, Me.fldJgkRyoFtn04_05, Me.fldJgkRyoFtn04_06, Me.fldJgkRyoFtnSum_01, Me.fldJgkRyoFtnSum_02, Me.fldJgkRyoFtnSum_03, Me.fldJgkRyoFtnSum_04, Me.fldJgkRyoFtnSum_05, Me.fldJgkRyoFtnSum_06, _
            Me.fldDecRyoFtn01_01, Me.fldDecRyoFtn01_02, Me.fldDecRyoFtn01_03, Me.fldDecRyoFtn01_04, Me.fldDecRyoFtn01_05, Me.fldDecRyoFtn01_06, Me.fldDecRyoFtn02_01, Me.fldDecRyoFtn02_02, Me.fldDecRyoFtn02_03, Me.fldDecRyoFtn02_04, _
            Me.fldDecRyoFtn02_05, Me.fldDecRyoFtn02_06, Me.fldDecRyoFtn03_01, Me.fldDecRyoFtn03_02, Me.fldDecRyoFtn03_03, Me.fldDecRyoFtn03_04, Me.fldDecRyoFtn03_05, Me.fldDecRyoFtn03_06, Me.fldDecRyoFtn04_01, Me.fldDecRyoFtn04_02, _
            Me.fldDecRyoFtn04_03, Me.fldDecRyoFtn04_04, Me.fldDecRyoFtn04_05, Me.fldDecRyoFtn04_06, Me.fldDecRyoFtnSum_01, Me.fldDecRyoFtnSum_02, Me.fldDecRyoFtnSum_03, Me.fldDecRyoFtnSum_04, Me.fldDecRyoFtnSum_05, Me.fldDecRyoFtnSum_06, _
            Me.fldRcpKigKyf01_01, Me.fldRcpKigKyf01_02, Me.fldRcpKigKyf01_03, Me.fldRcpKigKyf01_04, Me.fldRcpKigKyf01_05, Me.fldRcpKigKyf01_06, Me.fldRcpKigKyf02_01, Me.fldRcpKigKyf02_02, Me.fldRcpKigKyf02_03, Me.fldRcpKigKyf02_04, _
            Me.fldRcpKigKyf02_05, Me.fldRcpKigKyf02_06, Me.fldRcpKigKyf03_01, Me.fldRcpKigKyf03_02, Me.fldRcpKigKyf03_03, Me.fldRcpKigKyf03_04, Me.fldRcpKigKyf03_05, Me.fldRcpKigKyf03_06, Me.fldRcpKigKyf04_01, Me.fldRcpKigKyf04_02, _
            Me.fldRcpKigKyf04_03, Me.fldRcpKigKyf04_04, Me.fldRcpKigKyf04_05, Me.fldRcpKigKyf04_06, Me.fldRcpKigKyfSum_01, Me.fldRcpKigKyfSum_02, Me.fldRcpKigKyfSum_03, Me.fldRcpKigKyfSum_04, Me.fldRcpKigKyfSum_05, Me.fldRcpKigKyfSum_06, _
            Me.fldRcpTkbTsh01_01, Me.fldRcpTkbTsh01_02, Me.fldRcpTkbTsh01_03, Me.fldRcpTkbTsh01_04, Me.fldRcpTkbTsh01_05, Me.fldRcpTkbTsh01_06, Me.fldRcpTkbTsh02_01, Me.fldRcpTkbTsh02_02, Me.fldRcpTkbTsh02_03, Me.fldRcpTkbTsh02_04, _
            Me.fldRcpTkbTsh02_05, Me.fldRcpTkbTsh02_06, Me.fldRcpTkbTsh03_01, Me.fldRcpTkbTsh03_02, Me.fldRcpTkbTsh03_03, Me.fldRcpTkbTsh03_04, Me.fldRcpTkbTsh03_05, Me.fldRcpTkbTsh03_06, Me.fldRcpTkbTsh04_01, Me.fldRcpTkbTsh04_02, _
            Me.fldRcpTkbTsh04_03, Me.fldRcpTkbTsh04_04, Me.fldRcpTkbTsh04_05, Me.fldRcpTkbTsh04_06, Me.fldRcpTkbTshSum_01, Me.fldRcpTkbTshSum_02, Me.fldRcpTkbTshSum_03, Me.fldRcpTkbTshSum_04, Me.fldRcpTkbTshSum_05, Me.fldRcpTkbTshSum_06, _
            Me.fldJctJosRcp01_01, Me.fldJctJosRcp01_02, Me.fldJctJosRcp01_03, Me.fldJctJosRcp01_04, Me.fldJctJosRcp01_05, Me.fldJctJosRcp01_06, Me.fldJctJosRcp02_01, Me.fldJctJosRcp02_02, Me.fldJctJosRcp02_03, Me.fldJctJosRcp02_04, _
            Me.fldJctJosRcp02_05, Me.fldJctJosRcp02_06, Me.fldJctJosRcp03_01, Me.fldJctJosRcp03_02, Me.fldJctJosRcp03_03, Me.fldJctJosRcp03_04, Me.fldJctJosRcp03_05, Me.fldJctJosRcp03_06, Me.fldJctJosRcp04_01, Me.fldJctJosRcp04_02, _
            Me.fldJctJosRcp04_03, Me.fldJctJosRcp04_04, Me.fldJctJosRcp04_05, Me.fldJctJosRcp04_06, Me.fldJctJosRcpSum_01, Me.fldJctJosRcpSum_02, Me.fldJctJosRcpSum_03, Me.fldJctJosRcpSum_04, Me.fldJctJosRcpSum_05, Me.fldJctJosRcpSum_06, _
            Me.Label190, Me.fldRcpKsfSvc01_01, Me.fldRcpKsfSvc01_02, Me.fldRcpKsfSvc01_03, Me.fldRcpKsfSvc01_04, Me.fldRcpKsfSvc01_05, Me.fldRcpKsfSvc01_06, Me.fldRcpKsfSvc02_01, Me.fldRcpKsfSvc02_02, Me.fldRcpKsfSvc02_03, _
            Me.fldRcpKsfSvc02_04, Me.fldRcpKsfSvc02_05, Me.fldRcpKsfSvc02_06, Me.fldRcpKsfSvc03_01, Me.fldRcpKsfSvc03_02, Me.fldRcpKsfSvc03_03, Me.fldRcpKsfSvc03_04, Me.fldRcpKsfSvc03_05, Me.fldRcpKsfSvc03_06, Me.fldRcpKsfSvc04_01, _
            Me.fldRcpKsfSvc04_02, Me.fldRcpKsfSvc04_03, Me.fldRcpKsfSvc04_04, Me.fldRcpKsfSvc04_05, Me.fldRcpKsfSvc04_06, Me.fldRcpKsfSvcSum_01, Me.fldRcpKsfSvcSum_02, Me.fldRcpKsfSvcSum_03, Me.fldRcpKsfSvcSum_04, Me.fldRcpKsfSvcSum_05, _
            Me.fldRcpKsfSvcSum_06})
        Me.Detail.Height = 6.3133!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Label79
        '
        Me.Label79.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label79.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label79.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label79.Height = 0.375!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.2078741!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: middle"
        Me.Label79.Text = "サービス 種別"
        Me.Label79.Top = 0.0629922!
        Me.Label79.Width = 0.4479167!
        Me.fldSvcSybCD1_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD1_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcSybCD1_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcSybCD1_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSvcSybCD1_01.CanGrow = false
        Me.fldSvcSybCD1_01.Height = 0.1875!
        Me.fldSvcSybCD1_01.Left = 0.6557907!
        Me.fldSvcSybCD1_01.MultiLine = false
        Me.fldSvcSybCD1_01.Name = "fldSvcSybCD1_01"
    End Sub
End Class
