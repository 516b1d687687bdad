Partial Public Class AReportSJ211
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'fldSgfKyfRec_01
        '
        Me.fldSgfKyfRec_01.Left = 4.322179!
        Me.fldSgfKyfRec_01.MultiLine = False
        Me.fldSgfKyfRec_01.Name = "fldSgfKyfRec_01"
        Me.fldSgfKyfRec_01.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldSgfKyfRec_01.Text = "999,999,999"
        Me.fldSgfKyfRec_01.Top = 3.446834!
        Me.fldSgfKyfRec_01.Width = 0.7395833!
        '
        'fldSvcMeiSf_02
        '
        Me.fldSvcMeiSf_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSf_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSf_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_02.CanGrow = False
        Me.fldSvcMeiSf_02.Height = 0.3020833!
        Me.fldSvcMeiSf_02.Left = 0.6346784!
        Me.fldSvcMeiSf_02.Name = "fldSvcMeiSf_02"
        Me.fldSvcMeiSf_02.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiSf_02.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiSf_02.Top = 3.748918!
        Me.fldSvcMeiSf_02.Width = 1.46875!
        '
        'fldCntSf_02
        '
        Me.fldCntSf_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSf_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSf_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSf_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntSf_02.CanGrow = False
        Me.fldCntSf_02.Height = 0.3020833!
        Me.fldCntSf_02.Left = 2.103429!
        Me.fldCntSf_02.MultiLine = False
        Me.fldCntSf_02.Name = "fldCntSf_02"
        Me.fldCntSf_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldCntSf_02.Text = "999"
        Me.fldCntSf_02.Top = 3.748918!
        Me.fldCntSf_02.Width = 0.7395833!
        '
        'fldSgfKyfRec_02
        '
        Me.fldSgfKyfRec_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSgfKyfRec_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSgfKyfRec_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_02.CanGrow = False
        Me.fldSgfKyfRec_02.Height = 0.3020833!
        Me.fldSgfKyfRec_02.Left = 4.322179!
        Me.fldSgfKyfRec_02.MultiLine = False
        Me.fldSgfKyfRec_02.Name = "fldSgfKyfRec_02"
        Me.fldSgfKyfRec_02.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldSgfKyfRec_02.Text = "999,999,999"
        Me.fldSgfKyfRec_02.Top = 3.748918!
        Me.fldSgfKyfRec_02.Width = 0.7395833!
        '
        'fldSvcMeiSf_03
        '
        Me.fldSvcMeiSf_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSf_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSf_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_03.CanGrow = False
        Me.fldSvcMeiSf_03.Height = 0.3020833!
        Me.fldSvcMeiSf_03.Left = 0.6346784!
        Me.fldSvcMeiSf_03.Name = "fldSvcMeiSf_03"
        Me.fldSvcMeiSf_03.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiSf_03.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiSf_03.Top = 4.051001!
        Me.fldSvcMeiSf_03.Width = 1.46875!
        '
        'fldCntSf_03
        '
        Me.fldCntSf_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSf_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSf_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSf_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntSf_03.CanGrow = False
        Me.fldCntSf_03.Height = 0.3020833!
        Me.fldCntSf_03.Left = 2.103429!
        Me.fldCntSf_03.MultiLine = False
        Me.fldCntSf_03.Name = "fldCntSf_03"
        Me.fldCntSf_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldCntSf_03.Text = "999"
        Me.fldCntSf_03.Top = 4.051001!
        Me.fldCntSf_03.Width = 0.7395833!
        '
        'fldSgfKyfRec_03
        '
        Me.fldSgfKyfRec_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSgfKyfRec_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSgfKyfRec_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_03.CanGrow = False
        Me.fldSgfKyfRec_03.Height = 0.3020833!
        Me.fldSgfKyfRec_03.Left = 4.322179!
        Me.fldSgfKyfRec_03.MultiLine = False
        Me.fldSgfKyfRec_03.Name = "fldSgfKyfRec_03"
        Me.fldSgfKyfRec_03.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldSgfKyfRec_03.Text = "999,999,999"
        Me.fldSgfKyfRec_03.Top = 4.051001!
        Me.fldSgfKyfRec_03.Width = 0.7395833!
        '
        'fldSvcMeiSf_04
        '
        Me.fldSvcMeiSf_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSf_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSvcMeiSf_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSvcMeiSf_04.CanGrow = False
        Me.fldSvcMeiSf_04.Height = 0.3020833!
        Me.fldSvcMeiSf_04.Left = 0.6346784!
        Me.fldSvcMeiSf_04.Name = "fldSvcMeiSf_04"
        Me.fldSvcMeiSf_04.Style = "font-family: 'ＭＳ ゴシック'; vertical-align: middle; ddo-char-set: 1"
        Me.fldSvcMeiSf_04.Text = "１２３４５６７８９●１２３４５６７８９●"
        Me.fldSvcMeiSf_04.Top = 4.353084!
        Me.fldSvcMeiSf_04.Width = 1.46875!
        '
        'fldCntSf_04
        '
        Me.fldCntSf_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSf_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSf_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSf_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCntSf_04.CanGrow = False
        Me.fldCntSf_04.Height = 0.3020833!
        Me.fldCntSf_04.Left = 2.103429!
        Me.fldCntSf_04.MultiLine = False
        Me.fldCntSf_04.Name = "fldCntSf_04"
        Me.fldCntSf_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldCntSf_04.Text = "999"
        Me.fldCntSf_04.Top = 4.353084!
        Me.fldCntSf_04.Width = 0.7395833!
        '
        'fldSgfKyfRec_04
        '
        Me.fldSgfKyfRec_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSgfKyfRec_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldSgfKyfRec_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldSgfKyfRec_04.CanGrow = False
        Me.fldSgfKyfRec_04.Height = 0.3020833!
        Me.fldSgfKyfRec_04.Left = 4.322179!
        Me.fldSgfKyfRec_04.MultiLine = False
        Me.fldSgfKyfRec_04.Name = "fldSgfKyfRec_04"
        Me.fldSgfKyfRec_04.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldSgfKyfRec_04.Text = "999,999,999"
        Me.fldSgfKyfRec_04.Top = 4.353084!
        Me.fldSgfKyfRec_04.Width = 0.7395833!
        '
        'fldCntTkf
        '
        Me.fldCntTkf.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntTkf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntTkf.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntTkf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntTkf.CanGrow = False
        Me.fldCntTkf.Height = 0.3020833!
        Me.fldCntTkf.Left = 2.103429!
        Me.fldCntTkf.MultiLine = False
        Me.fldCntTkf.Name = "fldCntTkf"
        Me.fldCntTkf.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldCntTkf.Text = "999"
        Me.fldCntTkf.Top = 4.655168!
        Me.fldCntTkf.Width = 0.7395833!
        '
        'Label64
        '
        Me.Label64.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label64.Height = 0.3020833!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 2.843012!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label64.Text = Nothing
        Me.Label64.Top = 4.655168!
        Me.Label64.Width = 0.7395833!
        '
        'fldKyfRecTkf
        '
        Me.fldKyfRecTkf.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecTkf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRecTkf.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecTkf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRecTkf.CanGrow = False
        Me.fldKyfRecTkf.Height = 0.3020833!
        Me.fldKyfRecTkf.Left = 4.322179!
        Me.fldKyfRecTkf.MultiLine = False
        Me.fldKyfRecTkf.Name = "fldKyfRecTkf"
        Me.fldKyfRecTkf.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldKyfRecTkf.Text = "999,999,999"
        Me.fldKyfRecTkf.Top = 4.655168!
        Me.fldKyfRecTkf.Width = 0.7395833!
        '
        'fldCntSumG
        '
        Me.fldCntSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCntSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCntSumG.CanGrow = False
        Me.fldCntSumG.Height = 0.3020833!
        Me.fldCntSumG.Left = 2.103429!
        Me.fldCntSumG.MultiLine = False
        Me.fldCntSumG.Name = "fldCntSumG"
        Me.fldCntSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldCntSumG.Text = "999"
        Me.fldCntSumG.Top = 4.957251!
        Me.fldCntSumG.Width = 0.7395833!
        '
        'fldTanisuSumG
        '
        Me.fldTanisuSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTanisuSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTanisuSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTanisuSumG.CanGrow = False
        Me.fldTanisuSumG.Height = 0.3020833!
        Me.fldTanisuSumG.Left = 2.843012!
        Me.fldTanisuSumG.MultiLine = False
        Me.fldTanisuSumG.Name = "fldTanisuSumG"
        Me.fldTanisuSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldTanisuSumG.Text = "999,999,999"
        Me.fldTanisuSumG.Top = 4.957251!
        Me.fldTanisuSumG.Width = 0.7395833!
        '
        'fldHiyouSumG
        '
        Me.fldHiyouSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHiyouSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHiyouSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHiyouSumG.CanGrow = False
        Me.fldHiyouSumG.Height = 0.3020833!
        Me.fldHiyouSumG.Left = 3.582595!
        Me.fldHiyouSumG.MultiLine = False
        Me.fldHiyouSumG.Name = "fldHiyouSumG"
        Me.fldHiyouSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldHiyouSumG.Text = "999,999,999"
        Me.fldHiyouSumG.Top = 4.957251!
        Me.fldHiyouSumG.Width = 0.7395833!
        '
        'fldKyfRecSumG
        '
        Me.fldKyfRecSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRecSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldKyfRecSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldKyfRecSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldKyfRecSumG.CanGrow = False
        Me.fldKyfRecSumG.Height = 0.3020833!
        Me.fldKyfRecSumG.Left = 4.322179!
        Me.fldKyfRecSumG.MultiLine = False
        Me.fldKyfRecSumG.Name = "fldKyfRecSumG"
        Me.fldKyfRecSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldKyfRecSumG.Text = "999,999,999"
        Me.fldKyfRecSumG.Top = 4.957251!
        Me.fldKyfRecSumG.Width = 0.7395833!
        '
        'fldTkbTshSumG
        '
        Me.fldTkbTshSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkbTshSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTkbTshSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkbTshSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldTkbTshSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldTkbTshSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldTkbTshSumG.CanGrow = False
        Me.fldTkbTshSumG.Height = 0.3020833!
        Me.fldTkbTshSumG.Left = 5.061762!
        Me.fldTkbTshSumG.MultiLine = False
        Me.fldTkbTshSumG.Name = "fldTkbTshSumG"
        Me.fldTkbTshSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldTkbTshSumG.Text = "999,999,999"
        Me.fldTkbTshSumG.Top = 4.957251!
        Me.fldTkbTshSumG.Width = 0.7395833!
        '
        'fldRyoFtnSumG
        '
        Me.fldRyoFtnSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldRyoFtnSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldRyoFtnSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldRyoFtnSumG.CanGrow = False
        Me.fldRyoFtnSumG.Height = 0.3020833!
        Me.fldRyoFtnSumG.Left = 5.801346!
        Me.fldRyoFtnSumG.MultiLine = False
        Me.fldRyoFtnSumG.Name = "fldRyoFtnSumG"
        Me.fldRyoFtnSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldRyoFtnSumG.Text = "999,999,999"
        Me.fldRyoFtnSumG.Top = 4.957251!
        Me.fldRyoFtnSumG.Width = 0.7395833!
        '
        'fldJctJseSumG
        '
        Me.fldJctJseSumG.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJseSumG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJseSumG.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJseSumG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJctJseSumG.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJseSumG.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJseSumG.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJctJseSumG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJctJseSumG.CanGrow = False
        Me.fldJctJseSumG.Height = 0.3020833!
        Me.fldJctJseSumG.Left = 6.540929!
        Me.fldJctJseSumG.MultiLine = False
        Me.fldJctJseSumG.Name = "fldJctJseSumG"
        Me.fldJctJseSumG.Style = "font-family: 'ＭＳ ゴシック'; font-size: 9pt; text-align: right; vertical-align: " &
            "middle; ddo-char-set: 1"
        Me.fldJctJseSumG.Text = "9,999,999"
        Me.fldJctJseSumG.Top = 4.957251!
        Me.fldJctJseSumG.Width = 0.6458333!
        '
        'Line4
        '
        Me.Line4.Height = 0.302083!
        Me.Line4.Left = 2.843012!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 4.655168!
        Me.Line4.Width = 0.739583!
        Me.Line4.X1 = 2.843012!
        Me.Line4.X2 = 3.582595!
        Me.Line4.Y1 = 4.957251!
        Me.Line4.Y2 = 4.655168!
        '
        'Line6
        '
        Me.Line6.Height = 0.302083!
        Me.Line6.Left = 5.061762!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 4.655168!
        Me.Line6.Width = 0.739584!
        Me.Line6.X1 = 5.061762!
        Me.Line6.X2 = 5.801346!
        Me.Line6.Y1 = 4.957251!
        Me.Line6.Y2 = 4.655168!
        '
        'Line7
        '
        Me.Line7.Height = 0.302083!
        Me.Line7.Left = 5.801346!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 4.655168!
        Me.Line7.Width = 0.739583!
        Me.Line7.X1 = 5.801346!
        Me.Line7.X2 = 6.540929!
        Me.Line7.Y1 = 4.957251!
        Me.Line7.Y2 = 4.655168!
        '
        'Label61
        '
        Me.Label61.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label61.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label61.Height = 1.208333!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.4055118!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label61.Text = "高 額 障 害 福 祉 サ 丨 ビ ス 費"
        Me.Label61.Top = 3.446834!
        Me.Label61.Width = 0.2291667!
        '
        'Label63
        '
        Me.Label63.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label63.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label63.Height = 0.3020833!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.4055118!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label63.Text = "小　　　計"
        Me.Label63.Top = 4.655168!
        Me.Label63.Width = 1.697917!
        '
        'Label65
        '
        Me.Label65.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label65.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label65.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label65.Height = 0.3020833!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.4055118!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label65.Text = "合　　　計"
        Me.Label65.Top = 4.957251!
        Me.Label65.Width = 1.697917!
        '
        'Label68
        '
        Me.Label68.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label68.Height = 0.3020833!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 3.582595!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label68.Text = Nothing
        Me.Label68.Top = 4.655168!
        Me.Label68.Width = 0.7395833!
        '
        'Line8
        '
        Me.Line8.Height = 0.302083!
        Me.Line8.Left = 3.582595!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 4.655168!
        Me.Line8.Width = 0.7395837!
        Me.Line8.X1 = 3.582595!
        Me.Line8.X2 = 4.322179!
        Me.Line8.Y1 = 4.957251!
        Me.Line8.Y2 = 4.655168!
        '
        'Label69
        '
        Me.Label69.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label69.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label69.Height = 0.3020833!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 6.540929!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label69.Text = Nothing
        Me.Label69.Top = 4.655168!
        Me.Label69.Width = 0.6458333!
        '
        'Line9
        '
        Me.Line9.Height = 0.302083!
        Me.Line9.Left = 6.540929!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 4.655168!
        Me.Line9.Width = 0.645833!
        Me.Line9.X1 = 6.540929!
        Me.Line9.X2 = 7.186762!
        Me.Line9.Y1 = 4.957251!
        Me.Line9.Y2 = 4.655168!
        '
        'Label73
        '
        Me.Label73.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label73.Height = 0.3020833!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 2.843012!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label73.Text = Nothing
        Me.Label73.Top = 3.446834!
        Me.Label73.Width = 0.7395833!
        '
        'Line10
        '
        Me.Line10.Height = 0.302084!
        Me.Line10.Left = 2.843012!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 3.446834!
        Me.Line10.Width = 0.739583!
        Me.Line10.X1 = 2.843012!
        Me.Line10.X2 = 3.582595!
        Me.Line10.Y1 = 3.748918!
        Me.Line10.Y2 = 3.446834!
        '
        'Label74
        '
        Me.Label74.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Height = 0.3020833!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 2.843012!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label74.Text = Nothing
        Me.Label74.Top = 3.748918!
        Me.Label74.Width = 0.7395833!
        '
        'Line11
        '
        Me.Line11.Height = 0.302083!
        Me.Line11.Left = 2.843012!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 3.748918!
        Me.Line11.Width = 0.739583!
        Me.Line11.X1 = 2.843012!
        Me.Line11.X2 = 3.582595!
        Me.Line11.Y1 = 4.051001!
        Me.Line11.Y2 = 3.748918!
        '
        'Label75
        '
        Me.Label75.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Height = 0.3020833!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 2.843012!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label75.Text = Nothing
        Me.Label75.Top = 4.051001!
        Me.Label75.Width = 0.7395833!
        '
        'Line12
        '
        Me.Line12.Height = 0.302083!
        Me.Line12.Left = 2.843012!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 4.051001!
        Me.Line12.Width = 0.739583!
        Me.Line12.X1 = 2.843012!
        Me.Line12.X2 = 3.582595!
        Me.Line12.Y1 = 4.353084!
        Me.Line12.Y2 = 4.051001!
        '
        'Label76
        '
        Me.Label76.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Height = 0.3020833!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 2.843012!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label76.Text = Nothing
        Me.Label76.Top = 4.353084!
        Me.Label76.Width = 0.7395833!
        '
        'Line13
        '
        Me.Line13.Height = 0.302084!
        Me.Line13.Left = 2.843012!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 4.353084!
        Me.Line13.Width = 0.739583!
        Me.Line13.X1 = 2.843012!
        Me.Line13.X2 = 3.582595!
        Me.Line13.Y1 = 4.655168!
        Me.Line13.Y2 = 4.353084!
        '
        'Label77
        '
        Me.Label77.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label77.Height = 0.3020833!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 3.582595!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label77.Text = Nothing
        Me.Label77.Top = 3.446834!
        Me.Label77.Width = 0.7395833!
        '
        'Line14
        '
        Me.Line14.Height = 0.302084!
        Me.Line14.Left = 3.582595!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 3.446834!
        Me.Line14.Width = 0.7395837!
        Me.Line14.X1 = 3.582595!
        Me.Line14.X2 = 4.322179!
        Me.Line14.Y1 = 3.748918!
        Me.Line14.Y2 = 3.446834!
        '
        'Label78
        '
        Me.Label78.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Height = 0.3020833!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 3.582595!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label78.Text = Nothing
        Me.Label78.Top = 3.748918!
        Me.Label78.Width = 0.7395833!
        '
        'Line15
        '
        Me.Line15.Height = 0.302083!
        Me.Line15.Left = 3.582595!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 3.748918!
        Me.Line15.Width = 0.7395837!
        Me.Line15.X1 = 3.582595!
        Me.Line15.X2 = 4.322179!
        Me.Line15.Y1 = 4.051001!
        Me.Line15.Y2 = 3.748918!
        '
        'Label79
        '
        Me.Label79.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Height = 0.3020833!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 3.582595!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label79.Text = Nothing
        Me.Label79.Top = 4.051001!
        Me.Label79.Width = 0.7395833!
        '
        'Line16
        '
        Me.Line16.Height = 0.302083!
        Me.Line16.Left = 3.582595!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 4.051001!
        Me.Line16.Width = 0.7395837!
        Me.Line16.X1 = 3.582595!
        Me.Line16.X2 = 4.322179!
        Me.Line16.Y1 = 4.353084!
        Me.Line16.Y2 = 4.051001!
        '
        'Label80
        '
        Me.Label80.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Height = 0.3020833!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 3.582595!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label80.Text = Nothing
        Me.Label80.Top = 4.353084!
        Me.Label80.Width = 0.7395833!
        '
        'Line17
        '
        Me.Line17.Height = 0.302084!
        Me.Line17.Left = 3.582595!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 4.353084!
        Me.Line17.Width = 0.7395837!
        Me.Line17.X1 = 3.582595!
        Me.Line17.X2 = 4.322179!
        Me.Line17.Y1 = 4.655168!
        Me.Line17.Y2 = 4.353084!
        '
        'Label81
        '
        Me.Label81.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label81.Height = 0.3020833!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 5.061762!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label81.Text = Nothing
        Me.Label81.Top = 3.446834!
        Me.Label81.Width = 0.7395833!
        '
        'Line18
        '
        Me.Line18.Height = 0.302084!
        Me.Line18.Left = 5.061762!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 3.446834!
        Me.Line18.Width = 0.739584!
        Me.Line18.X1 = 5.061762!
        Me.Line18.X2 = 5.801346!
        Me.Line18.Y1 = 3.748918!
        Me.Line18.Y2 = 3.446834!
        '
        'Label82
        '
        Me.Label82.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Height = 0.3020833!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 5.061762!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label82.Text = Nothing
        Me.Label82.Top = 3.748918!
        Me.Label82.Width = 0.7395833!
        '
        'Line19
        '
        Me.Line19.Height = 0.302083!
        Me.Line19.Left = 5.061762!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 3.748918!
        Me.Line19.Width = 0.739584!
        Me.Line19.X1 = 5.061762!
        Me.Line19.X2 = 5.801346!
        Me.Line19.Y1 = 4.051001!
        Me.Line19.Y2 = 3.748918!
        '
        'Label83
        '
        Me.Label83.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Height = 0.3020833!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 5.061762!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label83.Text = Nothing
        Me.Label83.Top = 4.051001!
        Me.Label83.Width = 0.7395833!
        '
        'Line20
        '
        Me.Line20.Height = 0.302083!
        Me.Line20.Left = 5.061762!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 4.051001!
        Me.Line20.Width = 0.739584!
        Me.Line20.X1 = 5.061762!
        Me.Line20.X2 = 5.801346!
        Me.Line20.Y1 = 4.353084!
        Me.Line20.Y2 = 4.051001!
        '
        'Label84
        '
        Me.Label84.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label84.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label84.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Height = 0.3020833!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 5.061762!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label84.Text = Nothing
        Me.Label84.Top = 4.353084!
        Me.Label84.Width = 0.7395833!
        '
        'Line21
        '
        Me.Line21.Height = 0.302084!
        Me.Line21.Left = 5.061762!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 4.353084!
        Me.Line21.Width = 0.739584!
        Me.Line21.X1 = 5.061762!
        Me.Line21.X2 = 5.801346!
        Me.Line21.Y1 = 4.655168!
        Me.Line21.Y2 = 4.353084!
        '
        'Label85
        '
        Me.Label85.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label85.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label85.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label85.Height = 0.3020833!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 5.801346!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 11pt; text-align: center; vertical-align: m" &
            "iddle"
        Me.Label85.Text = Nothing
        Me.Label85.Top = 3.446834!
        Me.Label85.Width = 0.7395833!
        '
        'Line22
        '
        Me.Line22.Height = 0.302084!
        Me.Line22.Left = 5.801346!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 3.446834!
        Me.Line22.Width = 0.739583!
        Me.Line22.X1 = 5.801346!
        Me.Line22.X2 = 6.540929!
        Me.Line22.Y1 = 3.748918!
        Me.Line22.Y2 = 3.446834!
        '
        'Label86
        '
        Me.Label86.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label86.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label86.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Height = 0.3020833!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 5.801346!
        Me.Label86.Name = "Label86"
    End Sub
End Class
