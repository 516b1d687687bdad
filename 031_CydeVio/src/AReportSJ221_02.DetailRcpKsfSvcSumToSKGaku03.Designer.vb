Partial Public Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    'メモ: 以下のプロシージャは Active Reports デザイナで必要です。
    'Active Reports デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.fldRcpKsfSvcSum_06.CanGrow = False
        Me.fldRcpKsfSvcSum_06.Height = 0.1875!
        Me.fldRcpKsfSvcSum_06.Left = 6.583661!
        Me.fldRcpKsfSvcSum_06.MultiLine = False
        Me.fldRcpKsfSvcSum_06.Name = "fldRcpKsfSvcSum_06"
        Me.fldRcpKsfSvcSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.fldRcpKsfSvcSum_06.Text = Nothing
        Me.fldRcpKsfSvcSum_06.Top = 5.688288!
        Me.fldRcpKsfSvcSum_06.Width = 0.1770833!
        '
        'Label191
        '
        Me.Label191.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label191.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label191.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label191.Height = 0.1875!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 6.406578!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: midd" & _
    "le"
        Me.Label191.Text = Nothing
        Me.Label191.Top = 0.06299213!
        Me.Label191.Width = 0.1770833!
        '
        'Label192
        '
        Me.Label192.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label192.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label192.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label192.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label192.Height = 0.1875!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 6.406578!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: midd" & _
    "le"
        Me.Label192.Text = Nothing
        Me.Label192.Top = 0.2504922!
        Me.Label192.Width = 0.1770833!
        '
        'Label194
        '
        Me.Label194.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label194.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label194.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label194.Height = 0.1875!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 6.583661!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: midd" & _
    "le"
        Me.Label194.Text = Nothing
        Me.Label194.Top = 0.06299213!
        Me.Label194.Width = 0.1770833!
        '
        'Label193
        '
        Me.Label193.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label193.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label193.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label193.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label193.Height = 0.1875!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 6.583661!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: midd" & _
    "le"
        Me.Label193.Text = Nothing
        Me.Label193.Top = 0.2504922!
        Me.Label193.Width = 0.1770833!
        '
        'Label195
        '
        Me.Label195.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label195.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label195.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label195.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label195.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label195.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label195.Height = 0.5625!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 0.2086614!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: midd" & _
    "le"
        Me.Label195.Text = "助成金"
        Me.Label195.Top = 6.344538!
        Me.Label195.Width = 1.239583!
        '
        'Label196
        '
        Me.Label196.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label196.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label196.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label196.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label196.Height = 0.375!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 1.448245!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 8pt; text-align: center; vertical-align: midd" & _
    "le"
        Me.Label196.Text = "請求先都道府県番号"
        Me.Label196.Top = 6.344538!
        Me.Label196.Width = 1.0625!
        '
        'fldSKKenCD_01
        '
        Me.fldSKKenCD_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_01.CanGrow = False
        Me.fldSKKenCD_01.Height = 0.1875!
        Me.fldSKKenCD_01.Left = 1.448245!
        Me.fldSKKenCD_01.MultiLine = False
        Me.fldSKKenCD_01.Name = "fldSKKenCD_01"
        Me.fldSKKenCD_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKKenCD_01.Text = Nothing
        Me.fldSKKenCD_01.Top = 6.719535!
        Me.fldSKKenCD_01.Width = 0.1770833!
        '
        'fldSKKenCD_02
        '
        Me.fldSKKenCD_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKKenCD_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_02.CanGrow = False
        Me.fldSKKenCD_02.Height = 0.1875!
        Me.fldSKKenCD_02.Left = 1.625328!
        Me.fldSKKenCD_02.MultiLine = False
        Me.fldSKKenCD_02.Name = "fldSKKenCD_02"
        Me.fldSKKenCD_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKKenCD_02.Text = Nothing
        Me.fldSKKenCD_02.Top = 6.719535!
        Me.fldSKKenCD_02.Width = 0.1770833!
        '
        'fldSKKenCD_03
        '
        Me.fldSKKenCD_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKKenCD_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_03.CanGrow = False
        Me.fldSKKenCD_03.Height = 0.1875!
        Me.fldSKKenCD_03.Left = 1.802411!
        Me.fldSKKenCD_03.MultiLine = False
        Me.fldSKKenCD_03.Name = "fldSKKenCD_03"
        Me.fldSKKenCD_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKKenCD_03.Text = Nothing
        Me.fldSKKenCD_03.Top = 6.719535!
        Me.fldSKKenCD_03.Width = 0.1770833!
        '
        'fldSKKenCD_04
        '
        Me.fldSKKenCD_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKKenCD_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_04.CanGrow = False
        Me.fldSKKenCD_04.Height = 0.1875!
        Me.fldSKKenCD_04.Left = 1.979495!
        Me.fldSKKenCD_04.MultiLine = False
        Me.fldSKKenCD_04.Name = "fldSKKenCD_04"
        Me.fldSKKenCD_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKKenCD_04.Text = Nothing
        Me.fldSKKenCD_04.Top = 6.719535!
        Me.fldSKKenCD_04.Width = 0.1770833!
        '
        'fldSKKenCD_05
        '
        Me.fldSKKenCD_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKKenCD_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_05.CanGrow = False
        Me.fldSKKenCD_05.Height = 0.1875!
        Me.fldSKKenCD_05.Left = 2.156578!
        Me.fldSKKenCD_05.MultiLine = False
        Me.fldSKKenCD_05.Name = "fldSKKenCD_05"
        Me.fldSKKenCD_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKKenCD_05.Text = Nothing
        Me.fldSKKenCD_05.Top = 6.719535!
        Me.fldSKKenCD_05.Width = 0.1770833!
        '
        'fldSKKenCD_06
        '
        Me.fldSKKenCD_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKKenCD_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKKenCD_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKKenCD_06.CanGrow = False
        Me.fldSKKenCD_06.Height = 0.1875!
        Me.fldSKKenCD_06.Left = 2.333661!
        Me.fldSKKenCD_06.MultiLine = False
        Me.fldSKKenCD_06.Name = "fldSKKenCD_06"
        Me.fldSKKenCD_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKKenCD_06.Text = Nothing
        Me.fldSKKenCD_06.Top = 6.719535!
        Me.fldSKKenCD_06.Width = 0.1770833!
        '
        'Label197
        '
        Me.Label197.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label197.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label197.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label197.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label197.Height = 0.1875!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 2.510745!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 4pt; text-align: center; vertical-align: midd" & _
    "le"
        Me.Label197.Text = "サービス種類"
        Me.Label197.Top = 6.344538!
        Me.Label197.Width = 0.3541667!
        '
        'fldSKSvc01_01
        '
        Me.fldSKSvc01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc01_01.CanGrow = False
        Me.fldSKSvc01_01.Height = 0.1875!
        Me.fldSKSvc01_01.Left = 2.510745!
        Me.fldSKSvc01_01.MultiLine = False
        Me.fldSKSvc01_01.Name = "fldSKSvc01_01"
        Me.fldSKSvc01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKSvc01_01.Text = Nothing
        Me.fldSKSvc01_01.Top = 6.532035!
        Me.fldSKSvc01_01.Width = 0.1770833!
        '
        'fldSKSvc01_02
        '
        Me.fldSKSvc01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKSvc01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc01_02.CanGrow = False
        Me.fldSKSvc01_02.Height = 0.1875!
        Me.fldSKSvc01_02.Left = 2.687828!
        Me.fldSKSvc01_02.MultiLine = False
        Me.fldSKSvc01_02.Name = "fldSKSvc01_02"
        Me.fldSKSvc01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKSvc01_02.Text = Nothing
        Me.fldSKSvc01_02.Top = 6.532035!
        Me.fldSKSvc01_02.Width = 0.1770833!
        '
        'fldSKSvc02_01
        '
        Me.fldSKSvc02_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc02_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc02_01.CanGrow = False
        Me.fldSKSvc02_01.Height = 0.1875!
        Me.fldSKSvc02_01.Left = 2.510745!
        Me.fldSKSvc02_01.MultiLine = False
        Me.fldSKSvc02_01.Name = "fldSKSvc02_01"
        Me.fldSKSvc02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKSvc02_01.Text = Nothing
        Me.fldSKSvc02_01.Top = 6.719535!
        Me.fldSKSvc02_01.Width = 0.1770833!
        '
        'fldSKSvc02_02
        '
        Me.fldSKSvc02_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc02_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKSvc02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc02_02.CanGrow = False
        Me.fldSKSvc02_02.Height = 0.1875!
        Me.fldSKSvc02_02.Left = 2.687828!
        Me.fldSKSvc02_02.MultiLine = False
        Me.fldSKSvc02_02.Name = "fldSKSvc02_02"
        Me.fldSKSvc02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKSvc02_02.Text = Nothing
        Me.fldSKSvc02_02.Top = 6.719535!
        Me.fldSKSvc02_02.Width = 0.1770833!
        '
        'Label198
        '
        Me.Label198.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label198.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label198.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label198.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label198.Height = 0.1875!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 2.864911!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
    "le"
        Me.Label198.Text = "請求額"
        Me.Label198.Top = 6.344538!
        Me.Label198.Width = 1.0625!
        '
        'fldSKGaku01_01
        '
        Me.fldSKGaku01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku01_01.CanGrow = False
        Me.fldSKGaku01_01.Height = 0.1875!
        Me.fldSKGaku01_01.Left = 2.864911!
        Me.fldSKGaku01_01.MultiLine = False
        Me.fldSKGaku01_01.Name = "fldSKGaku01_01"
        Me.fldSKGaku01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku01_01.Text = "99"
        Me.fldSKGaku01_01.Top = 6.532035!
        Me.fldSKGaku01_01.Width = 0.1874512!
        '
        'fldSKGaku01_02
        '
        Me.fldSKGaku01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku01_02.CanGrow = False
        Me.fldSKGaku01_02.Height = 0.1875!
        Me.fldSKGaku01_02.Left = 3.041995!
        Me.fldSKGaku01_02.MultiLine = False
        Me.fldSKGaku01_02.Name = "fldSKGaku01_02"
        Me.fldSKGaku01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku01_02.Text = Nothing
        Me.fldSKGaku01_02.Top = 6.532035!
        Me.fldSKGaku01_02.Width = 0.1770833!
        '
        'fldSKGaku01_03
        '
        Me.fldSKGaku01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku01_03.CanGrow = False
        Me.fldSKGaku01_03.Height = 0.1875!
        Me.fldSKGaku01_03.Left = 3.219078!
        Me.fldSKGaku01_03.MultiLine = False
        Me.fldSKGaku01_03.Name = "fldSKGaku01_03"
        Me.fldSKGaku01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku01_03.Text = Nothing
        Me.fldSKGaku01_03.Top = 6.532035!
        Me.fldSKGaku01_03.Width = 0.1770833!
        '
        'fldSKGaku01_04
        '
        Me.fldSKGaku01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku01_04.CanGrow = False
        Me.fldSKGaku01_04.Height = 0.1875!
        Me.fldSKGaku01_04.Left = 3.396161!
        Me.fldSKGaku01_04.MultiLine = False
        Me.fldSKGaku01_04.Name = "fldSKGaku01_04"
        Me.fldSKGaku01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku01_04.Text = Nothing
        Me.fldSKGaku01_04.Top = 6.532035!
        Me.fldSKGaku01_04.Width = 0.1770833!
        '
        'fldSKGaku01_05
        '
        Me.fldSKGaku01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku01_05.CanGrow = False
        Me.fldSKGaku01_05.Height = 0.1875!
        Me.fldSKGaku01_05.Left = 3.573245!
        Me.fldSKGaku01_05.MultiLine = False
        Me.fldSKGaku01_05.Name = "fldSKGaku01_05"
        Me.fldSKGaku01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku01_05.Text = Nothing
        Me.fldSKGaku01_05.Top = 6.532035!
        Me.fldSKGaku01_05.Width = 0.1770833!
        '
        'fldSKGaku01_06
        '
        Me.fldSKGaku01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku01_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku01_06.CanGrow = False
        Me.fldSKGaku01_06.Height = 0.1875!
        Me.fldSKGaku01_06.Left = 3.750328!
        Me.fldSKGaku01_06.MultiLine = False
        Me.fldSKGaku01_06.Name = "fldSKGaku01_06"
        Me.fldSKGaku01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku01_06.Text = Nothing
        Me.fldSKGaku01_06.Top = 6.532035!
        Me.fldSKGaku01_06.Width = 0.1770833!
        '
        'fldSKGaku02_01
        '
        Me.fldSKGaku02_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku02_01.CanGrow = False
        Me.fldSKGaku02_01.Height = 0.1875!
        Me.fldSKGaku02_01.Left = 2.864911!
        Me.fldSKGaku02_01.MultiLine = False
        Me.fldSKGaku02_01.Name = "fldSKGaku02_01"
        Me.fldSKGaku02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku02_01.Text = Nothing
        Me.fldSKGaku02_01.Top = 6.719535!
        Me.fldSKGaku02_01.Width = 0.1874512!
        '
        'fldSKGaku02_02
        '
        Me.fldSKGaku02_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku02_02.CanGrow = False
        Me.fldSKGaku02_02.Height = 0.1875!
        Me.fldSKGaku02_02.Left = 3.041995!
        Me.fldSKGaku02_02.MultiLine = False
        Me.fldSKGaku02_02.Name = "fldSKGaku02_02"
        Me.fldSKGaku02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku02_02.Text = Nothing
        Me.fldSKGaku02_02.Top = 6.719535!
        Me.fldSKGaku02_02.Width = 0.1770833!
        '
        'fldSKGaku02_03
        '
        Me.fldSKGaku02_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku02_03.CanGrow = False
        Me.fldSKGaku02_03.Height = 0.1875!
        Me.fldSKGaku02_03.Left = 3.219078!
        Me.fldSKGaku02_03.MultiLine = False
        Me.fldSKGaku02_03.Name = "fldSKGaku02_03"
        Me.fldSKGaku02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku02_03.Text = Nothing
        Me.fldSKGaku02_03.Top = 6.719535!
        Me.fldSKGaku02_03.Width = 0.1770833!
        '
        'fldSKGaku02_04
        '
        Me.fldSKGaku02_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku02_04.CanGrow = False
        Me.fldSKGaku02_04.Height = 0.1875!
        Me.fldSKGaku02_04.Left = 3.396161!
        Me.fldSKGaku02_04.MultiLine = False
        Me.fldSKGaku02_04.Name = "fldSKGaku02_04"
        Me.fldSKGaku02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku02_04.Text = Nothing
        Me.fldSKGaku02_04.Top = 6.719535!
        Me.fldSKGaku02_04.Width = 0.1770833!
        '
        'fldSKGaku02_05
        '
        Me.fldSKGaku02_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku02_05.CanGrow = False
        Me.fldSKGaku02_05.Height = 0.1875!
        Me.fldSKGaku02_05.Left = 3.573245!
        Me.fldSKGaku02_05.MultiLine = False
        Me.fldSKGaku02_05.Name = "fldSKGaku02_05"
        Me.fldSKGaku02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku02_05.Text = Nothing
        Me.fldSKGaku02_05.Top = 6.719535!
        Me.fldSKGaku02_05.Width = 0.1770833!
        '
        'fldSKGaku02_06
        '
        Me.fldSKGaku02_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku02_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku02_06.CanGrow = False
        Me.fldSKGaku02_06.Height = 0.1875!
        Me.fldSKGaku02_06.Left = 3.750328!
        Me.fldSKGaku02_06.MultiLine = False
        Me.fldSKGaku02_06.Name = "fldSKGaku02_06"
        Me.fldSKGaku02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku02_06.Text = Nothing
        Me.fldSKGaku02_06.Top = 6.719535!
        Me.fldSKGaku02_06.Width = 0.1770833!
        '
        'Label199
        '
        Me.Label199.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label199.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label199.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label199.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label199.Height = 0.1875!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 3.927411!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 4pt; text-align: center; vertical-align: midd" & _
    "le"
        Me.Label199.Text = "サービス種類"
        Me.Label199.Top = 6.344538!
        Me.Label199.Width = 0.3541667!
        '
        'fldSKSvc03_01
        '
        Me.fldSKSvc03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc03_01.CanGrow = False
        Me.fldSKSvc03_01.Height = 0.1875!
        Me.fldSKSvc03_01.Left = 3.927411!
        Me.fldSKSvc03_01.MultiLine = False
        Me.fldSKSvc03_01.Name = "fldSKSvc03_01"
        Me.fldSKSvc03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKSvc03_01.Text = Nothing
        Me.fldSKSvc03_01.Top = 6.532035!
        Me.fldSKSvc03_01.Width = 0.1770833!
        '
        'fldSKSvc03_02
        '
        Me.fldSKSvc03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKSvc03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc03_02.CanGrow = False
        Me.fldSKSvc03_02.Height = 0.1875!
        Me.fldSKSvc03_02.Left = 4.104495!
        Me.fldSKSvc03_02.MultiLine = False
        Me.fldSKSvc03_02.Name = "fldSKSvc03_02"
        Me.fldSKSvc03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKSvc03_02.Text = Nothing
        Me.fldSKSvc03_02.Top = 6.532035!
        Me.fldSKSvc03_02.Width = 0.1770833!
        '
        'fldSKSvc04_01
        '
        Me.fldSKSvc04_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc04_01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc04_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc04_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc04_01.CanGrow = False
        Me.fldSKSvc04_01.Height = 0.1875!
        Me.fldSKSvc04_01.Left = 3.927411!
        Me.fldSKSvc04_01.MultiLine = False
        Me.fldSKSvc04_01.Name = "fldSKSvc04_01"
        Me.fldSKSvc04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKSvc04_01.Text = Nothing
        Me.fldSKSvc04_01.Top = 6.719535!
        Me.fldSKSvc04_01.Width = 0.1770833!
        '
        'fldSKSvc04_02
        '
        Me.fldSKSvc04_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc04_02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc04_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKSvc04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKSvc04_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKSvc04_02.CanGrow = False
        Me.fldSKSvc04_02.Height = 0.1875!
        Me.fldSKSvc04_02.Left = 4.104495!
        Me.fldSKSvc04_02.MultiLine = False
        Me.fldSKSvc04_02.Name = "fldSKSvc04_02"
        Me.fldSKSvc04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKSvc04_02.Text = Nothing
        Me.fldSKSvc04_02.Top = 6.719535!
        Me.fldSKSvc04_02.Width = 0.1770833!
        '
        'Label200
        '
        Me.Label200.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label200.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label200.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label200.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label200.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label200.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label200.Height = 0.1875!
        Me.Label200.HyperLink = Nothing
        Me.Label200.Left = 4.281578!
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 9pt; text-align: center; vertical-align: midd" & _
    "le"
        Me.Label200.Text = "請求額"
        Me.Label200.Top = 6.344538!
        Me.Label200.Width = 1.0625!
        '
        'fldSKGaku03_01
        '
        Me.fldSKGaku03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku03_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku03_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku03_01.CanGrow = False
        Me.fldSKGaku03_01.Height = 0.1875!
        Me.fldSKGaku03_01.Left = 4.281578!
        Me.fldSKGaku03_01.MultiLine = False
        Me.fldSKGaku03_01.Name = "fldSKGaku03_01"
        Me.fldSKGaku03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku03_01.Text = "99"
        Me.fldSKGaku03_01.Top = 6.532035!
        Me.fldSKGaku03_01.Width = 0.18732!
        '
        'fldSKGaku03_02
        '
        Me.fldSKGaku03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku03_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku03_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku03_02.CanGrow = False
        Me.fldSKGaku03_02.Height = 0.1875!
        Me.fldSKGaku03_02.Left = 4.458661!
        Me.fldSKGaku03_02.MultiLine = False
        Me.fldSKGaku03_02.Name = "fldSKGaku03_02"
        Me.fldSKGaku03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku03_02.Text = Nothing
        Me.fldSKGaku03_02.Top = 6.532035!
        Me.fldSKGaku03_02.Width = 0.1770833!
        '
        'fldSKGaku03_03
        '
        Me.fldSKGaku03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku03_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku03_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku03_03.CanGrow = False
        Me.fldSKGaku03_03.Height = 0.1875!
        Me.fldSKGaku03_03.Left = 4.635745!
        Me.fldSKGaku03_03.MultiLine = False
        Me.fldSKGaku03_03.Name = "fldSKGaku03_03"
        Me.fldSKGaku03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku03_03.Text = Nothing
        Me.fldSKGaku03_03.Top = 6.532035!
        Me.fldSKGaku03_03.Width = 0.1770833!
        '
        'fldSKGaku03_04
        '
        Me.fldSKGaku03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku03_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku03_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku03_04.CanGrow = False
        Me.fldSKGaku03_04.Height = 0.1875!
        Me.fldSKGaku03_04.Left = 4.812828!
        Me.fldSKGaku03_04.MultiLine = False
        Me.fldSKGaku03_04.Name = "fldSKGaku03_04"
        Me.fldSKGaku03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku03_04.Text = Nothing
        Me.fldSKGaku03_04.Top = 6.532035!
        Me.fldSKGaku03_04.Width = 0.1770833!
        '
        'fldSKGaku03_05
        '
        Me.fldSKGaku03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku03_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSKGaku03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku03_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldSKGaku03_05.CanGrow = False
        Me.fldSKGaku03_05.Height = 0.1875!
        Me.fldSKGaku03_05.Left = 4.989911!
        Me.fldSKGaku03_05.MultiLine = False
        Me.fldSKGaku03_05.Name = "fldSKGaku03_05"
        Me.fldSKGaku03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-se" & _
    "t: 1"
        Me.fldSKGaku03_05.Text = Nothing
        Me.fldSKGaku03_05.Top = 6.532035!
        Me.fldSKGaku03_05.Width = 0.1770833!
        '
        'fldSKGaku03_06
        '
        Me.fldSKGaku03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSKGaku03_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
    End Sub

End Class
