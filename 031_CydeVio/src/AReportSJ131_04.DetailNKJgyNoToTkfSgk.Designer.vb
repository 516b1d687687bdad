Partial Public Class AReportSJ131_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ:  以下のプロシージャは ActiveReports デザイナで必要です。
    '       変更するには ActiveReports デザイナを使用してください。
    'プロシージャは、ActiveReports デザイナを使用して変更可能です。 
    '       コード エディタは使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.Label186.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label186.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label186.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Height = 0.4166667!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 0.207874!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5.5pt; text-align: center; vertical-align: midd" & _
    "le; ddo-char-set: 1"
        Me.Label186.Text = "日中介護等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "支援加算欄"
        Me.Label186.Top = 2.978544!
        Me.Label186.Width = 0.4480315!
        '
        'Label187
        '
        Me.Label187.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label187.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label187.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label187.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Height = 0.4166667!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 0.6557907!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 6.5pt; text-align: center; vertical-align: midd" & _
    "le; ddo-char-set: 1"
        Me.Label187.Text = "日中活動先事業所"
        Me.Label187.Top = 2.978544!
        Me.Label187.Width = 0.7918472!
        '
        'Label188
        '
        Me.Label188.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label188.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label188.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Height = 0.2083333!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 1.447638!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middl" & _
    "e"
        Me.Label188.Text = "指定事業所番号"
        Me.Label188.Top = 2.97874!
        Me.Label188.Width = 1.062205!
        '
        'Label189
        '
        Me.Label189.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Height = 0.2083333!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 1.447638!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middl" & _
    "e"
        Me.Label189.Text = "事業所名称"
        Me.Label189.Top = 3.187008!
        Me.Label189.Width = 0.7913386!
        '
        'fldNKJgyNo_01
        '
        Me.fldNKJgyNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_01.CanGrow = False
        Me.fldNKJgyNo_01.Height = 0.2083333!
        Me.fldNKJgyNo_01.Left = 2.509958!
        Me.fldNKJgyNo_01.MultiLine = False
        Me.fldNKJgyNo_01.Name = "fldNKJgyNo_01"
        Me.fldNKJgyNo_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.fldNKJgyNo_01.Text = Nothing
        Me.fldNKJgyNo_01.Top = 2.978544!
        Me.fldNKJgyNo_01.Width = 0.1770833!
        '
        'fldNKJgyNo_02
        '
        Me.fldNKJgyNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_02.CanGrow = False
        Me.fldNKJgyNo_02.Height = 0.2083333!
        Me.fldNKJgyNo_02.Left = 2.687041!
        Me.fldNKJgyNo_02.MultiLine = False
        Me.fldNKJgyNo_02.Name = "fldNKJgyNo_02"
        Me.fldNKJgyNo_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.fldNKJgyNo_02.Text = Nothing
        Me.fldNKJgyNo_02.Top = 2.978544!
        Me.fldNKJgyNo_02.Width = 0.1770833!
        '
        'fldNKJgyNo_03
        '
        Me.fldNKJgyNo_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_03.CanGrow = False
        Me.fldNKJgyNo_03.Height = 0.2083333!
        Me.fldNKJgyNo_03.Left = 2.864124!
        Me.fldNKJgyNo_03.MultiLine = False
        Me.fldNKJgyNo_03.Name = "fldNKJgyNo_03"
        Me.fldNKJgyNo_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.fldNKJgyNo_03.Text = Nothing
        Me.fldNKJgyNo_03.Top = 2.978544!
        Me.fldNKJgyNo_03.Width = 0.1770833!
        '
        'fldNKJgyNo_04
        '
        Me.fldNKJgyNo_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_04.CanGrow = False
        Me.fldNKJgyNo_04.Height = 0.2083333!
        Me.fldNKJgyNo_04.Left = 3.041208!
        Me.fldNKJgyNo_04.MultiLine = False
        Me.fldNKJgyNo_04.Name = "fldNKJgyNo_04"
        Me.fldNKJgyNo_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.fldNKJgyNo_04.Text = Nothing
        Me.fldNKJgyNo_04.Top = 2.978544!
        Me.fldNKJgyNo_04.Width = 0.1770833!
        '
        'fldNKJgyNo_05
        '
        Me.fldNKJgyNo_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_05.CanGrow = False
        Me.fldNKJgyNo_05.Height = 0.2083333!
        Me.fldNKJgyNo_05.Left = 3.218291!
        Me.fldNKJgyNo_05.MultiLine = False
        Me.fldNKJgyNo_05.Name = "fldNKJgyNo_05"
        Me.fldNKJgyNo_05.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.fldNKJgyNo_05.Text = Nothing
        Me.fldNKJgyNo_05.Top = 2.978544!
        Me.fldNKJgyNo_05.Width = 0.1770833!
        '
        'fldNKJgyNo_06
        '
        Me.fldNKJgyNo_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_06.CanGrow = False
        Me.fldNKJgyNo_06.Height = 0.2083333!
        Me.fldNKJgyNo_06.Left = 3.395374!
        Me.fldNKJgyNo_06.MultiLine = False
        Me.fldNKJgyNo_06.Name = "fldNKJgyNo_06"
        Me.fldNKJgyNo_06.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.fldNKJgyNo_06.Text = Nothing
        Me.fldNKJgyNo_06.Top = 2.978544!
        Me.fldNKJgyNo_06.Width = 0.1770833!
        '
        'fldNKJgyNo_07
        '
        Me.fldNKJgyNo_07.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_07.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_07.CanGrow = False
        Me.fldNKJgyNo_07.Height = 0.2083333!
        Me.fldNKJgyNo_07.Left = 3.572458!
        Me.fldNKJgyNo_07.MultiLine = False
        Me.fldNKJgyNo_07.Name = "fldNKJgyNo_07"
        Me.fldNKJgyNo_07.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.fldNKJgyNo_07.Text = Nothing
        Me.fldNKJgyNo_07.Top = 2.978544!
        Me.fldNKJgyNo_07.Width = 0.1770833!
        '
        'fldNKJgyNo_08
        '
        Me.fldNKJgyNo_08.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_08.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_08.CanGrow = False
        Me.fldNKJgyNo_08.Height = 0.2083333!
        Me.fldNKJgyNo_08.Left = 3.749541!
        Me.fldNKJgyNo_08.MultiLine = False
        Me.fldNKJgyNo_08.Name = "fldNKJgyNo_08"
        Me.fldNKJgyNo_08.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.fldNKJgyNo_08.Text = Nothing
        Me.fldNKJgyNo_08.Top = 2.978544!
        Me.fldNKJgyNo_08.Width = 0.1770833!
        '
        'fldNKJgyNo_09
        '
        Me.fldNKJgyNo_09.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_09.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_09.CanGrow = False
        Me.fldNKJgyNo_09.Height = 0.2083333!
        Me.fldNKJgyNo_09.Left = 3.926624!
        Me.fldNKJgyNo_09.MultiLine = False
        Me.fldNKJgyNo_09.Name = "fldNKJgyNo_09"
        Me.fldNKJgyNo_09.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.fldNKJgyNo_09.Text = Nothing
        Me.fldNKJgyNo_09.Top = 2.978544!
        Me.fldNKJgyNo_09.Width = 0.1770833!
        '
        'fldNKJgyNo_10
        '
        Me.fldNKJgyNo_10.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyNo_10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyNo_10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyNo_10.CanGrow = False
        Me.fldNKJgyNo_10.Height = 0.2083333!
        Me.fldNKJgyNo_10.Left = 4.103708!
        Me.fldNKJgyNo_10.MultiLine = False
        Me.fldNKJgyNo_10.Name = "fldNKJgyNo_10"
        Me.fldNKJgyNo_10.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.fldNKJgyNo_10.Text = Nothing
        Me.fldNKJgyNo_10.Top = 2.978544!
        Me.fldNKJgyNo_10.Width = 0.1770833!
        '
        'Label190
        '
        Me.Label190.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label190.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Height = 0.2083333!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 4.280791!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middl" & _
    "e"
        Me.Label190.Text = "当該事業所への通所日数"
        Me.Label190.Top = 2.978544!
        Me.Label190.Width = 1.5625!
        '
        'fldNKNissuu_01
        '
        Me.fldNKNissuu_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKNissuu_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKNissuu_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKNissuu_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKNissuu_01.CanGrow = False
        Me.fldNKNissuu_01.Height = 0.2083333!
        Me.fldNKNissuu_01.Left = 5.843291!
        Me.fldNKNissuu_01.MultiLine = False
        Me.fldNKNissuu_01.Name = "fldNKNissuu_01"
        Me.fldNKNissuu_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.fldNKNissuu_01.Text = Nothing
        Me.fldNKNissuu_01.Top = 2.978544!
        Me.fldNKNissuu_01.Width = 0.1770833!
        '
        'fldNKNissuu_02
        '
        Me.fldNKNissuu_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKNissuu_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKNissuu_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKNissuu_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKNissuu_02.CanGrow = False
        Me.fldNKNissuu_02.Height = 0.2083333!
        Me.fldNKNissuu_02.Left = 6.020374!
        Me.fldNKNissuu_02.MultiLine = False
        Me.fldNKNissuu_02.Name = "fldNKNissuu_02"
        Me.fldNKNissuu_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 12pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.fldNKNissuu_02.Text = Nothing
        Me.fldNKNissuu_02.Top = 2.978544!
        Me.fldNKNissuu_02.Width = 0.1770833!
        '
        'Label191
        '
        Me.Label191.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Height = 0.2083333!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 6.197458!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middl" & _
    "e"
        Me.Label191.Text = Nothing
        Me.Label191.Top = 2.978544!
        Me.Label191.Width = 0.5625!
        '
        'Line30
        '
        Me.Line30.Height = 0.208333!
        Me.Line30.Left = 6.197458!
        Me.Line30.LineWeight = 2.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 2.978544!
        Me.Line30.Width = 0.5625!
        Me.Line30.X1 = 6.197458!
        Me.Line30.X2 = 6.759958!
        Me.Line30.Y1 = 3.186877!
        Me.Line30.Y2 = 2.978544!
        '
        'fldNKJgyMei
        '
        Me.fldNKJgyMei.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyMei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyMei.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyMei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldNKJgyMei.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyMei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyMei.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldNKJgyMei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldNKJgyMei.CanGrow = False
        Me.fldNKJgyMei.Height = 0.2083333!
        Me.fldNKJgyMei.Left = 2.239124!
        Me.fldNKJgyMei.MultiLine = False
        Me.fldNKJgyMei.Name = "fldNKJgyMei"
        Me.fldNKJgyMei.Style = "font-family: 'ＭＳ ゴシック'; font-size: 11pt; vertical-align: middle; ddo-char-set: " & _
    "1"
        Me.fldNKJgyMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２"
        Me.fldNKJgyMei.Top = 3.186877!
        Me.fldNKJgyMei.Width = 4.520833!
        '
        'fldHyoTtlSum_01
        '
        Me.fldHyoTtlSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldHyoTtlSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_01.CanGrow = False
        Me.fldHyoTtlSum_01.Height = 0.1875!
        Me.fldHyoTtlSum_01.Left = 3.572589!
        Me.fldHyoTtlSum_01.MultiLine = False
        Me.fldHyoTtlSum_01.Name = "fldHyoTtlSum_01"
        Me.fldHyoTtlSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldHyoTtlSum_01.Text = "99"
        Me.fldHyoTtlSum_01.Top = 4.353445!
        Me.fldHyoTtlSum_01.Width = 0.1873851!
        '
        'fldHyoTtlSum_02
        '
        Me.fldHyoTtlSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_02.CanGrow = False
        Me.fldHyoTtlSum_02.Height = 0.1875!
        Me.fldHyoTtlSum_02.Left = 3.749672!
        Me.fldHyoTtlSum_02.MultiLine = False
        Me.fldHyoTtlSum_02.Name = "fldHyoTtlSum_02"
        Me.fldHyoTtlSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldHyoTtlSum_02.Text = Nothing
        Me.fldHyoTtlSum_02.Top = 4.353445!
        Me.fldHyoTtlSum_02.Width = 0.1770833!
        '
        'fldHyoTtlSum_03
        '
        Me.fldHyoTtlSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_03.CanGrow = False
        Me.fldHyoTtlSum_03.Height = 0.1875!
        Me.fldHyoTtlSum_03.Left = 3.926755!
        Me.fldHyoTtlSum_03.MultiLine = False
        Me.fldHyoTtlSum_03.Name = "fldHyoTtlSum_03"
        Me.fldHyoTtlSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldHyoTtlSum_03.Text = Nothing
        Me.fldHyoTtlSum_03.Top = 4.353445!
        Me.fldHyoTtlSum_03.Width = 0.1770833!
        '
        'fldHyoTtlSum_04
        '
        Me.fldHyoTtlSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_04.CanGrow = False
        Me.fldHyoTtlSum_04.Height = 0.1875!
        Me.fldHyoTtlSum_04.Left = 4.103839!
        Me.fldHyoTtlSum_04.MultiLine = False
        Me.fldHyoTtlSum_04.Name = "fldHyoTtlSum_04"
        Me.fldHyoTtlSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldHyoTtlSum_04.Text = Nothing
        Me.fldHyoTtlSum_04.Top = 4.353445!
        Me.fldHyoTtlSum_04.Width = 0.1770833!
        '
        'fldHyoTtlSum_05
        '
        Me.fldHyoTtlSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_05.CanGrow = False
        Me.fldHyoTtlSum_05.Height = 0.1875!
        Me.fldHyoTtlSum_05.Left = 4.280922!
        Me.fldHyoTtlSum_05.MultiLine = False
        Me.fldHyoTtlSum_05.Name = "fldHyoTtlSum_05"
        Me.fldHyoTtlSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldHyoTtlSum_05.Text = Nothing
        Me.fldHyoTtlSum_05.Top = 4.353445!
        Me.fldHyoTtlSum_05.Width = 0.1770833!
        '
        'fldHyoTtlSum_06
        '
        Me.fldHyoTtlSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldHyoTtlSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_06.CanGrow = False
        Me.fldHyoTtlSum_06.Height = 0.1875!
        Me.fldHyoTtlSum_06.Left = 4.458005!
        Me.fldHyoTtlSum_06.MultiLine = False
        Me.fldHyoTtlSum_06.Name = "fldHyoTtlSum_06"
        Me.fldHyoTtlSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldHyoTtlSum_06.Text = Nothing
        Me.fldHyoTtlSum_06.Top = 4.353445!
        Me.fldHyoTtlSum_06.Width = 0.1770833!
        '
        'Label157
        '
        Me.Label157.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label157.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label157.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label157.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label157.Height = 0.1875!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 3.572589!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: mid" & _
    "dle"
        Me.Label157.Text = Nothing
        Me.Label157.Top = 4.540945!
        Me.Label157.Width = 0.1770833!
        '
        'Label158
        '
        Me.Label158.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label158.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label158.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label158.Height = 0.1875!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 3.749672!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: mid" & _
    "dle"
        Me.Label158.Text = Nothing
        Me.Label158.Top = 4.540945!
        Me.Label158.Width = 0.1770833!
        '
        'Label159
        '
        Me.Label159.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label159.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label159.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label159.Height = 0.1875!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 3.926755!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: mid" & _
    "dle"
        Me.Label159.Text = Nothing
        Me.Label159.Top = 4.540945!
        Me.Label159.Width = 0.1770833!
        '
        'Label160
        '
        Me.Label160.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label160.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label160.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label160.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label160.Height = 0.1875!
        Me.Label160.HyperLink = Nothing
        Me.Label160.Left = 4.103839!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: mid" & _
    "dle"
        Me.Label160.Text = Nothing
        Me.Label160.Top = 4.540945!
        Me.Label160.Width = 0.1770833!
        '
        'Label161
        '
        Me.Label161.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label161.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label161.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label161.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label161.Height = 0.1875!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 4.280922!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: mid" & _
    "dle"
        Me.Label161.Text = Nothing
        Me.Label161.Top = 4.540945!
        Me.Label161.Width = 0.1770833!
        '
        'Label162
        '
        Me.Label162.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label162.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label162.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label162.Height = 0.1875!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 4.458005!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: mid" & _
    "dle"
        Me.Label162.Text = Nothing
        Me.Label162.Top = 4.540945!
        Me.Label162.Width = 0.1770833!
        '
        'Label1
        '
        Me.Label1.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label1.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label1.Height = 0.1875!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.207!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middl" & _
    "e"
        Me.Label1.Text = "特定障害者特別給付費"
        Me.Label1.Top = 6.112!
        Me.Label1.Width = 1.770866!
        '
        'Label2
        '
        Me.Label2.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label2.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label2.Height = 0.1875!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.207!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middl" & _
    "e"
        Me.Label2.Text = "給付費請求額"
        Me.Label2.Top = 6.299403!
        Me.Label2.Width = 0.8854332!
        '
        'fldTkfScySky_01
        '
        Me.fldTkfScySky_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_01.CanGrow = False
        Me.fldTkfScySky_01.Height = 0.1875!
        Me.fldTkfScySky_01.Left = 0.207!
        Me.fldTkfScySky_01.MultiLine = False
        Me.fldTkfScySky_01.Name = "fldTkfScySky_01"
        Me.fldTkfScySky_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldTkfScySky_01.Text = Nothing
        Me.fldTkfScySky_01.Top = 6.486804!
        Me.fldTkfScySky_01.Width = 0.187451!
        '
        'fldTkfScySky_02
        '
        Me.fldTkfScySky_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfScySky_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_02.CanGrow = False
        Me.fldTkfScySky_02.Height = 0.1875!
        Me.fldTkfScySky_02.Left = 0.3841646!
        Me.fldTkfScySky_02.MultiLine = False
        Me.fldTkfScySky_02.Name = "fldTkfScySky_02"
        Me.fldTkfScySky_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldTkfScySky_02.Text = Nothing
        Me.fldTkfScySky_02.Top = 6.486804!
        Me.fldTkfScySky_02.Width = 0.1770833!
        '
        'fldTkfScySky_03
        '
        Me.fldTkfScySky_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfScySky_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_03.CanGrow = False
        Me.fldTkfScySky_03.Height = 0.1875!
        Me.fldTkfScySky_03.Left = 0.561249!
        Me.fldTkfScySky_03.MultiLine = False
        Me.fldTkfScySky_03.Name = "fldTkfScySky_03"
        Me.fldTkfScySky_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldTkfScySky_03.Text = Nothing
        Me.fldTkfScySky_03.Top = 6.486804!
        Me.fldTkfScySky_03.Width = 0.1770833!
        '
        'fldTkfScySky_04
        '
        Me.fldTkfScySky_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfScySky_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_04.CanGrow = False
        Me.fldTkfScySky_04.Height = 0.1875!
        Me.fldTkfScySky_04.Left = 0.7383317!
        Me.fldTkfScySky_04.MultiLine = False
        Me.fldTkfScySky_04.Name = "fldTkfScySky_04"
        Me.fldTkfScySky_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldTkfScySky_04.Text = Nothing
        Me.fldTkfScySky_04.Top = 6.486804!
        Me.fldTkfScySky_04.Width = 0.1770833!
        '
        'fldTkfScySky_05
        '
        Me.fldTkfScySky_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfScySky_05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_05.CanGrow = False
        Me.fldTkfScySky_05.Height = 0.1875!
        Me.fldTkfScySky_05.Left = 0.9154146!
        Me.fldTkfScySky_05.MultiLine = False
        Me.fldTkfScySky_05.Name = "fldTkfScySky_05"
        Me.fldTkfScySky_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldTkfScySky_05.Text = Nothing
        Me.fldTkfScySky_05.Top = 6.486804!
        Me.fldTkfScySky_05.Width = 0.1770833!
        '
        'Label3
        '
        Me.Label3.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label3.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label3.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label3.Height = 0.1875!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 1.092433!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: middl" & _
    "e"
        Me.Label3.Text = "実費算定額"
        Me.Label3.Top = 6.299403!
        Me.Label3.Width = 0.8854334!
        '
        'fldTkfSgk_01
        '
        Me.fldTkfSgk_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_01.CanGrow = False
        Me.fldTkfSgk_01.Height = 0.1875!
        Me.fldTkfSgk_01.Left = 1.092433!
        Me.fldTkfSgk_01.MultiLine = False
        Me.fldTkfSgk_01.Name = "fldTkfSgk_01"
        Me.fldTkfSgk_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldTkfSgk_01.Text = Nothing
        Me.fldTkfSgk_01.Top = 6.486804!
        Me.fldTkfSgk_01.Width = 0.187451!
        '
        'fldTkfSgk_02
        '
        Me.fldTkfSgk_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfSgk_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_02.CanGrow = False
        Me.fldTkfSgk_02.Height = 0.1875!
        Me.fldTkfSgk_02.Left = 1.269369!
        Me.fldTkfSgk_02.MultiLine = False
        Me.fldTkfSgk_02.Name = "fldTkfSgk_02"
        Me.fldTkfSgk_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldTkfSgk_02.Text = Nothing
        Me.fldTkfSgk_02.Top = 6.486804!
        Me.fldTkfSgk_02.Width = 0.1770833!
        '
        'fldTkfSgk_03
        '
        Me.fldTkfSgk_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfSgk_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_03.CanGrow = False
        Me.fldTkfSgk_03.Height = 0.1875!
        Me.fldTkfSgk_03.Left = 1.446453!
        Me.fldTkfSgk_03.MultiLine = False
        Me.fldTkfSgk_03.Name = "fldTkfSgk_03"
        Me.fldTkfSgk_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldTkfSgk_03.Text = Nothing
        Me.fldTkfSgk_03.Top = 6.486804!
        Me.fldTkfSgk_03.Width = 0.1770833!
        '
        'fldTkfSgk_04
        '
        Me.fldTkfSgk_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfSgk_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))

    End Sub
End Class
