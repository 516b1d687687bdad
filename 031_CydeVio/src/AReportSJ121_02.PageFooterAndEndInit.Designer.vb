Partial Public Class AReportSJ121_02
    Inherits DataDynamics.ActiveReports.ActiveReport


    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'Visual Basic スタイルのコード エディタを使用して変更してください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        Me.fldTkfScySky_01.Text = "99"
        Me.fldTkfScySky_01.Top = 0.2189961!
        Me.fldTkfScySky_01.Width = 0.1876803!
        Me.fldTkfScySky_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfScySky_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfScySky_02.CanGrow = False
        Me.fldTkfScySky_02.Height = 0.1875!
        Me.fldTkfScySky_02.Left = 2.686647!
        Me.fldTkfScySky_02.MultiLine = False
        Me.fldTkfScySky_02.Name = "fldTkfScySky_02"
        Me.fldTkfScySky_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTkfScySky_02.Text = Nothing
        Me.fldTkfScySky_02.Top = 0.2189961!
        Me.fldTkfScySky_02.Width = 0.1770833!
        Me.fldTkfScySky_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfScySky_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfScySky_03.CanGrow = False
        Me.fldTkfScySky_03.Height = 0.1875!
        Me.fldTkfScySky_03.Left = 2.86373!
        Me.fldTkfScySky_03.MultiLine = False
        Me.fldTkfScySky_03.Name = "fldTkfScySky_03"
        Me.fldTkfScySky_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTkfScySky_03.Text = Nothing
        Me.fldTkfScySky_03.Top = 0.2189961!
        Me.fldTkfScySky_03.Width = 0.1770833!
        Me.fldTkfScySky_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfScySky_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfScySky_04.CanGrow = False
        Me.fldTkfScySky_04.Height = 0.1875!
        Me.fldTkfScySky_04.Left = 3.040814!
        Me.fldTkfScySky_04.MultiLine = False
        Me.fldTkfScySky_04.Name = "fldTkfScySky_04"
        Me.fldTkfScySky_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTkfScySky_04.Text = Nothing
        Me.fldTkfScySky_04.Top = 0.2189961!
        Me.fldTkfScySky_04.Width = 0.1770833!
        Me.fldTkfScySky_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfScySky_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfScySky_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfScySky_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfScySky_05.CanGrow = False
        Me.fldTkfScySky_05.Height = 0.1875!
        Me.fldTkfScySky_05.Left = 3.217897!
        Me.fldTkfScySky_05.MultiLine = False
        Me.fldTkfScySky_05.Name = "fldTkfScySky_05"
        Me.fldTkfScySky_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTkfScySky_05.Text = Nothing
        Me.fldTkfScySky_05.Top = 0.2189961!
        Me.fldTkfScySky_05.Width = 0.1770833!
        Me.fldTkfSgk_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfSgk_01.CanGrow = False
        Me.fldTkfSgk_01.Height = 0.1875!
        Me.fldTkfSgk_01.Left = 3.39498!
        Me.fldTkfSgk_01.MultiLine = False
        Me.fldTkfSgk_01.Name = "fldTkfSgk_01"
        Me.fldTkfSgk_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldTkfSgk_01.Text = "99"
        Me.fldTkfSgk_01.Top = 0.2189961!
        Me.fldTkfSgk_01.Width = 0.1873038!
        Me.fldTkfSgk_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfSgk_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfSgk_02.CanGrow = False
        Me.fldTkfSgk_02.Height = 0.1875!
        Me.fldTkfSgk_02.Left = 3.572064!
        Me.fldTkfSgk_02.MultiLine = False
        Me.fldTkfSgk_02.Name = "fldTkfSgk_02"
        Me.fldTkfSgk_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" & _
            "-set: 1"
        Me.fldTkfSgk_02.Text = Nothing
        Me.fldTkfSgk_02.Top = 0.2189961!
        Me.fldTkfSgk_02.Width = 0.1770833!
        Me.fldTkfSgk_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfSgk_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfSgk_03.CanGrow = False
        Me.fldTkfSgk_03.Height = 0.1875!
        Me.fldTkfSgk_03.Left = 3.749147!
        Me.fldTkfSgk_03.MultiLine = False
        Me.fldTkfSgk_03.Name = "fldTkfSgk_03"
        Me.fldTkfSgk_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" & _
            "-set: 1"
        Me.fldTkfSgk_03.Text = Nothing
        Me.fldTkfSgk_03.Top = 0.2189961!
        Me.fldTkfSgk_03.Width = 0.1770833!
        Me.fldTkfSgk_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfSgk_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfSgk_04.CanGrow = False
        Me.fldTkfSgk_04.Height = 0.1875!
        Me.fldTkfSgk_04.Left = 3.92623!
        Me.fldTkfSgk_04.MultiLine = False
        Me.fldTkfSgk_04.Name = "fldTkfSgk_04"
        Me.fldTkfSgk_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" & _
            "-set: 1"
        Me.fldTkfSgk_04.Text = Nothing
        Me.fldTkfSgk_04.Top = 0.2189961!
        Me.fldTkfSgk_04.Width = 0.1770833!
        Me.fldTkfSgk_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfSgk_05.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldTkfSgk_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkfSgk_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkfSgk_05.CanGrow = False
        Me.fldTkfSgk_05.Height = 0.1875!
        Me.fldTkfSgk_05.Left = 4.103314!
        Me.fldTkfSgk_05.MultiLine = False
        Me.fldTkfSgk_05.Name = "fldTkfSgk_05"
        Me.fldTkfSgk_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" & _
            "-set: 1"
        Me.fldTkfSgk_05.Text = Nothing
        Me.fldTkfSgk_05.Top = 0.2189961!
        Me.fldTkfSgk_05.Width = 0.1770833!
        Me.fldPageCnt_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageCnt_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageCnt_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageCnt_01.CanGrow = False
        Me.fldPageCnt_01.Height = 0.1875!
        Me.fldPageCnt_01.Left = 5.342897!
        Me.fldPageCnt_01.MultiLine = False
        Me.fldPageCnt_01.Name = "fldPageCnt_01"
        Me.fldPageCnt_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" & _
            "-set: 1"
        Me.fldPageCnt_01.Text = Nothing
        Me.fldPageCnt_01.Top = 0.2189961!
        Me.fldPageCnt_01.Width = 0.1770833!
        Me.fldPageCnt_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageCnt_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageCnt_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageCnt_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageCnt_02.CanGrow = False
        Me.fldPageCnt_02.Height = 0.1875!
        Me.fldPageCnt_02.Left = 5.51998!
        Me.fldPageCnt_02.MultiLine = False
        Me.fldPageCnt_02.Name = "fldPageCnt_02"
        Me.fldPageCnt_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" & _
            "-set: 1"
        Me.fldPageCnt_02.Text = Nothing
        Me.fldPageCnt_02.Top = 0.2189961!
        Me.fldPageCnt_02.Width = 0.1770833!
        Me.Label184.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label184.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label184.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label184.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label184.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Height = 0.1875!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 5.697063!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label184.Text = "枚中"
        Me.Label184.Top = 0.2189961!
        Me.Label184.Width = 0.3541667!
        Me.fldPageNo_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageNo_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageNo_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageNo_01.CanGrow = False
        Me.fldPageNo_01.Height = 0.1875!
        Me.fldPageNo_01.Left = 6.05123!
        Me.fldPageNo_01.MultiLine = False
        Me.fldPageNo_01.Name = "fldPageNo_01"
        Me.fldPageNo_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" & _
            "-set: 1"
        Me.fldPageNo_01.Text = Nothing
        Me.fldPageNo_01.Top = 0.2189961!
        Me.fldPageNo_01.Width = 0.1770833!
        Me.fldPageNo_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageNo_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageNo_02.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldPageNo_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldPageNo_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.fldPageNo_02.CanGrow = False
        Me.fldPageNo_02.Height = 0.1875!
        Me.fldPageNo_02.Left = 6.228313!
        Me.fldPageNo_02.MultiLine = False
        Me.fldPageNo_02.Name = "fldPageNo_02"
        Me.fldPageNo_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char" & _
            "-set: 1"
        Me.fldPageNo_02.Text = Nothing
        Me.fldPageNo_02.Top = 0.2189961!
        Me.fldPageNo_02.Width = 0.1770833!
        Me.Label185.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label185.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label185.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label185.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label185.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label185.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Height = 0.1875!
        Me.Label185.HyperLink = Nothing
        Me.Label185.Left = 6.405397!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
            "le"
        Me.Label185.Text = "枚目"
        Me.Label185.Top = 0.2189961!
        Me.Label185.Width = 0.3541667!
        ' 
        'AReportSJ121_02
        ' 
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0.6496063!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0.2283465!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.020833!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Bla" & _
                    "ck; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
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
        CType(Me.fldNyuin1_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNyuin1_02, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.fldNyuin2_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNyuin2_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSybCD3_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSybCD3_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearS3_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearS3_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthS3_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthS3_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayS3_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayS3_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearE3_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldYearE3_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthE3_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldMonthE3_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayE3_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldDayE3_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoCnt3_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldRyoCnt3_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNyuin3_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldNyuin3_02, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.fldSvcCD08_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns08_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns08_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns08_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns08_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt08_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt08_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns08_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns08_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns08_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns08_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns08_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD09_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD09_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD09_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD09_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD09_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD09_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns09_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns09_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns09_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns09_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt09_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt09_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns09_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns09_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns09_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns09_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns09_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD10_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD10_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD10_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD10_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD10_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD10_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns10_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns10_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns10_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns10_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt10_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt10_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns10_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns10_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns10_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns10_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns10_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD11_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD11_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD11_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD11_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD11_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD11_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns11_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns11_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns11_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns11_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt11_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt11_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns11_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns11_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns11_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns11_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns11_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD12_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD12_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD12_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD12_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD12_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD12_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns12_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns12_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns12_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns12_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt12_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt12_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns12_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns12_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns12_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns12_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns12_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNxMei13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD13_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD13_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD13_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD13_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD13_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcCD13_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns13_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns13_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns13_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTns13_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt13_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldCnt13_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns13_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns13_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns13_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns13_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcTns13_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldTekiyou13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrMei01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrMei02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrMei03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrCD04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcSyrMei04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis04_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldSvcNis04_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns01_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns02_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns03_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns03_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fldKyfTns03_03, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
