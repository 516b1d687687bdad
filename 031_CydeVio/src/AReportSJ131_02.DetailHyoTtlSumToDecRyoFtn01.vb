Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ131_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        '
        'Label148
        '
        Me.Label148.Height = 0.1875!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 4.280791!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middl" &
            "e"
        Me.Label148.Text = Nothing
        Me.Label148.Top = 4.353544!
        Me.Label148.Width = 0.1770833!
        '
        'Label149
        '
        Me.Label149.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label149.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label149.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label149.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label149.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label149.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label149.Height = 0.1875!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 4.457874!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middl" &
            "e"
        Me.Label149.Text = Nothing
        Me.Label149.Top = 4.353544!
        Me.Label149.Width = 0.1770833!
        '
        'fldHyoTtlSum_01
        '
        Me.fldHyoTtlSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoTtlSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_01.CanGrow = False
        Me.fldHyoTtlSum_01.Height = 0.1875!
        Me.fldHyoTtlSum_01.Left = 3.572458!
        Me.fldHyoTtlSum_01.MultiLine = False
        Me.fldHyoTtlSum_01.Name = "fldHyoTtlSum_01"
        Me.fldHyoTtlSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldHyoTtlSum_01.Text = "99"
        Me.fldHyoTtlSum_01.Top = 4.541044!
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
        Me.fldHyoTtlSum_02.Left = 3.749541!
        Me.fldHyoTtlSum_02.MultiLine = False
        Me.fldHyoTtlSum_02.Name = "fldHyoTtlSum_02"
        Me.fldHyoTtlSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldHyoTtlSum_02.Text = Nothing
        Me.fldHyoTtlSum_02.Top = 4.541044!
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
        Me.fldHyoTtlSum_03.Left = 3.926624!
        Me.fldHyoTtlSum_03.MultiLine = False
        Me.fldHyoTtlSum_03.Name = "fldHyoTtlSum_03"
        Me.fldHyoTtlSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldHyoTtlSum_03.Text = Nothing
        Me.fldHyoTtlSum_03.Top = 4.541044!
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
        Me.fldHyoTtlSum_04.Left = 4.103708!
        Me.fldHyoTtlSum_04.MultiLine = False
        Me.fldHyoTtlSum_04.Name = "fldHyoTtlSum_04"
        Me.fldHyoTtlSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldHyoTtlSum_04.Text = Nothing
        Me.fldHyoTtlSum_04.Top = 4.541044!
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
        Me.fldHyoTtlSum_05.Left = 4.280791!
        Me.fldHyoTtlSum_05.MultiLine = False
        Me.fldHyoTtlSum_05.Name = "fldHyoTtlSum_05"
        Me.fldHyoTtlSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldHyoTtlSum_05.Text = Nothing
        Me.fldHyoTtlSum_05.Top = 4.541044!
        Me.fldHyoTtlSum_05.Width = 0.1770833!
        '
        'fldHyoTtlSum_06
        '
        Me.fldHyoTtlSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldHyoTtlSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldHyoTtlSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldHyoTtlSum_06.CanGrow = False
        Me.fldHyoTtlSum_06.Height = 0.1875!
        Me.fldHyoTtlSum_06.Left = 4.457874!
        Me.fldHyoTtlSum_06.MultiLine = False
        Me.fldHyoTtlSum_06.Name = "fldHyoTtlSum_06"
        Me.fldHyoTtlSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldHyoTtlSum_06.Text = Nothing
        Me.fldHyoTtlSum_06.Top = 4.541044!
        Me.fldHyoTtlSum_06.Width = 0.1770833!
        '
        'Label157
        '
        Me.Label157.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label157.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label157.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label157.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label157.Height = 0.1875!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 3.572458!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label157.Text = Nothing
        Me.Label157.Top = 4.728544!
        Me.Label157.Width = 0.1770833!
        '
        'Label158
        '
        Me.Label158.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label158.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label158.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label158.Height = 0.1875!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 3.749541!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label158.Text = Nothing
        Me.Label158.Top = 4.728544!
        Me.Label158.Width = 0.1770833!
        '
        'Label159
        '
        Me.Label159.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label159.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label159.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label159.Height = 0.1875!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 3.926624!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label159.Text = Nothing
        Me.Label159.Top = 4.728544!
        Me.Label159.Width = 0.1770833!
        '
        'Label160
        '
        Me.Label160.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label160.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label160.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label160.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label160.Height = 0.1875!
        Me.Label160.HyperLink = Nothing
        Me.Label160.Left = 4.103708!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label160.Text = Nothing
        Me.Label160.Top = 4.728544!
        Me.Label160.Width = 0.1770833!
        '
        'Label161
        '
        Me.Label161.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label161.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label161.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label161.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label161.Height = 0.1875!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 4.280791!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label161.Text = Nothing
        Me.Label161.Top = 4.728544!
        Me.Label161.Width = 0.1770833!
        '
        'Label162
        '
        Me.Label162.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label162.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label162.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label162.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label162.Height = 0.1875!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 4.457874!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label162.Text = Nothing
        Me.Label162.Top = 4.728544!
        Me.Label162.Width = 0.1770833!
        '
        'Label164
        '
        Me.Label164.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label164.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label164.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label164.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label164.Height = 0.1875!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 3.572458!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label164.Text = Nothing
        Me.Label164.Top = 4.916044!
        Me.Label164.Width = 0.1770833!
        '
        'Label165
        '
        Me.Label165.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label165.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label165.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label165.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label165.Height = 0.1875!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 3.749541!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label165.Text = Nothing
        Me.Label165.Top = 4.916044!
        Me.Label165.Width = 0.1770833!
        '
        'Label166
        '
        Me.Label166.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label166.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label166.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label166.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label166.Height = 0.1875!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 3.926624!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label166.Text = Nothing
        Me.Label166.Top = 4.916044!
        Me.Label166.Width = 0.1770833!
        '
        'Label167
        '
        Me.Label167.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label167.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label167.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Height = 0.1875!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 4.103708!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label167.Text = Nothing
        Me.Label167.Top = 4.916044!
        Me.Label167.Width = 0.1770833!
        '
        'Label168
        '
        Me.Label168.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label168.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label168.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Height = 0.1875!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 4.280791!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label168.Text = Nothing
        Me.Label168.Top = 4.916044!
        Me.Label168.Width = 0.1770833!
        '
        'Label169
        '
        Me.Label169.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label169.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label169.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label169.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label169.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label169.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label169.Height = 0.1875!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 4.457874!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5pt; text-align: center; vertical-align: middle"
        Me.Label169.Text = Nothing
        Me.Label169.Top = 4.916044!
        Me.Label169.Width = 0.1770833!
        '
        'fldJgnCyoSum_01
        '
        Me.fldJgnCyoSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgnCyoSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_01.CanGrow = False
        Me.fldJgnCyoSum_01.Height = 0.1875!
        Me.fldJgnCyoSum_01.Left = 3.572458!
        Me.fldJgnCyoSum_01.MultiLine = False
        Me.fldJgnCyoSum_01.Name = "fldJgnCyoSum_01"
        Me.fldJgnCyoSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgnCyoSum_01.Text = Nothing
        Me.fldJgnCyoSum_01.Top = 5.103544!
        Me.fldJgnCyoSum_01.Width = 0.1873851!
        '
        'fldJgnCyoSum_02
        '
        Me.fldJgnCyoSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_02.CanGrow = False
        Me.fldJgnCyoSum_02.Height = 0.1875!
        Me.fldJgnCyoSum_02.Left = 3.749541!
        Me.fldJgnCyoSum_02.MultiLine = False
        Me.fldJgnCyoSum_02.Name = "fldJgnCyoSum_02"
        Me.fldJgnCyoSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgnCyoSum_02.Text = Nothing
        Me.fldJgnCyoSum_02.Top = 5.103544!
        Me.fldJgnCyoSum_02.Width = 0.1770833!
        '
        'fldJgnCyoSum_03
        '
        Me.fldJgnCyoSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_03.CanGrow = False
        Me.fldJgnCyoSum_03.Height = 0.1875!
        Me.fldJgnCyoSum_03.Left = 3.926624!
        Me.fldJgnCyoSum_03.MultiLine = False
        Me.fldJgnCyoSum_03.Name = "fldJgnCyoSum_03"
        Me.fldJgnCyoSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgnCyoSum_03.Text = Nothing
        Me.fldJgnCyoSum_03.Top = 5.103544!
        Me.fldJgnCyoSum_03.Width = 0.1770833!
        '
        'fldJgnCyoSum_04
        '
        Me.fldJgnCyoSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_04.CanGrow = False
        Me.fldJgnCyoSum_04.Height = 0.1875!
        Me.fldJgnCyoSum_04.Left = 4.103708!
        Me.fldJgnCyoSum_04.MultiLine = False
        Me.fldJgnCyoSum_04.Name = "fldJgnCyoSum_04"
        Me.fldJgnCyoSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgnCyoSum_04.Text = Nothing
        Me.fldJgnCyoSum_04.Top = 5.103544!
        Me.fldJgnCyoSum_04.Width = 0.1770833!
        '
        'fldJgnCyoSum_05
        '
        Me.fldJgnCyoSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_05.CanGrow = False
        Me.fldJgnCyoSum_05.Height = 0.1875!
        Me.fldJgnCyoSum_05.Left = 4.280791!
        Me.fldJgnCyoSum_05.MultiLine = False
        Me.fldJgnCyoSum_05.Name = "fldJgnCyoSum_05"
        Me.fldJgnCyoSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgnCyoSum_05.Text = Nothing
        Me.fldJgnCyoSum_05.Top = 5.103544!
        Me.fldJgnCyoSum_05.Width = 0.1770833!
        '
        'fldJgnCyoSum_06
        '
        Me.fldJgnCyoSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgnCyoSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgnCyoSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgnCyoSum_06.CanGrow = False
        Me.fldJgnCyoSum_06.Height = 0.1875!
        Me.fldJgnCyoSum_06.Left = 4.457874!
        Me.fldJgnCyoSum_06.MultiLine = False
        Me.fldJgnCyoSum_06.Name = "fldJgnCyoSum_06"
        Me.fldJgnCyoSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgnCyoSum_06.Text = Nothing
        Me.fldJgnCyoSum_06.Top = 5.103544!
        Me.fldJgnCyoSum_06.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_01
        '
        Me.fldCyoRyoFtnSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_01.CanGrow = False
        Me.fldCyoRyoFtnSum_01.Height = 0.1875!
        Me.fldCyoRyoFtnSum_01.Left = 3.572458!
        Me.fldCyoRyoFtnSum_01.MultiLine = False
        Me.fldCyoRyoFtnSum_01.Name = "fldCyoRyoFtnSum_01"
        Me.fldCyoRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldCyoRyoFtnSum_01.Text = Nothing
        Me.fldCyoRyoFtnSum_01.Top = 5.291044!
        Me.fldCyoRyoFtnSum_01.Width = 0.1873851!
        '
        'fldCyoRyoFtnSum_02
        '
        Me.fldCyoRyoFtnSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_02.CanGrow = False
        Me.fldCyoRyoFtnSum_02.Height = 0.1875!
        Me.fldCyoRyoFtnSum_02.Left = 3.749541!
        Me.fldCyoRyoFtnSum_02.MultiLine = False
        Me.fldCyoRyoFtnSum_02.Name = "fldCyoRyoFtnSum_02"
        Me.fldCyoRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldCyoRyoFtnSum_02.Text = Nothing
        Me.fldCyoRyoFtnSum_02.Top = 5.291044!
        Me.fldCyoRyoFtnSum_02.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_03
        '
        Me.fldCyoRyoFtnSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_03.CanGrow = False
        Me.fldCyoRyoFtnSum_03.Height = 0.1875!
        Me.fldCyoRyoFtnSum_03.Left = 3.926624!
        Me.fldCyoRyoFtnSum_03.MultiLine = False
        Me.fldCyoRyoFtnSum_03.Name = "fldCyoRyoFtnSum_03"
        Me.fldCyoRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldCyoRyoFtnSum_03.Text = Nothing
        Me.fldCyoRyoFtnSum_03.Top = 5.291044!
        Me.fldCyoRyoFtnSum_03.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_04
        '
        Me.fldCyoRyoFtnSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_04.CanGrow = False
        Me.fldCyoRyoFtnSum_04.Height = 0.1875!
        Me.fldCyoRyoFtnSum_04.Left = 4.103708!
        Me.fldCyoRyoFtnSum_04.MultiLine = False
        Me.fldCyoRyoFtnSum_04.Name = "fldCyoRyoFtnSum_04"
        Me.fldCyoRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldCyoRyoFtnSum_04.Text = Nothing
        Me.fldCyoRyoFtnSum_04.Top = 5.291044!
        Me.fldCyoRyoFtnSum_04.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_05
        '
        Me.fldCyoRyoFtnSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_05.CanGrow = False
        Me.fldCyoRyoFtnSum_05.Height = 0.1875!
        Me.fldCyoRyoFtnSum_05.Left = 4.280791!
        Me.fldCyoRyoFtnSum_05.MultiLine = False
        Me.fldCyoRyoFtnSum_05.Name = "fldCyoRyoFtnSum_05"
        Me.fldCyoRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldCyoRyoFtnSum_05.Text = Nothing
        Me.fldCyoRyoFtnSum_05.Top = 5.291044!
        Me.fldCyoRyoFtnSum_05.Width = 0.1770833!
        '
        'fldCyoRyoFtnSum_06
        '
        Me.fldCyoRyoFtnSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldCyoRyoFtnSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldCyoRyoFtnSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldCyoRyoFtnSum_06.CanGrow = False
        Me.fldCyoRyoFtnSum_06.Height = 0.1875!
        Me.fldCyoRyoFtnSum_06.Left = 4.457874!
        Me.fldCyoRyoFtnSum_06.MultiLine = False
        Me.fldCyoRyoFtnSum_06.Name = "fldCyoRyoFtnSum_06"
        Me.fldCyoRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldCyoRyoFtnSum_06.Text = Nothing
        Me.fldCyoRyoFtnSum_06.Top = 5.291044!
        Me.fldCyoRyoFtnSum_06.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_01
        '
        Me.fldJgkRyoFtnSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_01.CanGrow = False
        Me.fldJgkRyoFtnSum_01.Height = 0.1875!
        Me.fldJgkRyoFtnSum_01.Left = 3.572458!
        Me.fldJgkRyoFtnSum_01.MultiLine = False
        Me.fldJgkRyoFtnSum_01.Name = "fldJgkRyoFtnSum_01"
        Me.fldJgkRyoFtnSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgkRyoFtnSum_01.Text = Nothing
        Me.fldJgkRyoFtnSum_01.Top = 5.478544!
        Me.fldJgkRyoFtnSum_01.Width = 0.1873851!
        '
        'fldJgkRyoFtnSum_02
        '
        Me.fldJgkRyoFtnSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_02.CanGrow = False
        Me.fldJgkRyoFtnSum_02.Height = 0.1875!
        Me.fldJgkRyoFtnSum_02.Left = 3.749541!
        Me.fldJgkRyoFtnSum_02.MultiLine = False
        Me.fldJgkRyoFtnSum_02.Name = "fldJgkRyoFtnSum_02"
        Me.fldJgkRyoFtnSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgkRyoFtnSum_02.Text = Nothing
        Me.fldJgkRyoFtnSum_02.Top = 5.478544!
        Me.fldJgkRyoFtnSum_02.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_03
        '
        Me.fldJgkRyoFtnSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_03.CanGrow = False
        Me.fldJgkRyoFtnSum_03.Height = 0.1875!
        Me.fldJgkRyoFtnSum_03.Left = 3.926624!
        Me.fldJgkRyoFtnSum_03.MultiLine = False
        Me.fldJgkRyoFtnSum_03.Name = "fldJgkRyoFtnSum_03"
        Me.fldJgkRyoFtnSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgkRyoFtnSum_03.Text = Nothing
        Me.fldJgkRyoFtnSum_03.Top = 5.478544!
        Me.fldJgkRyoFtnSum_03.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_04
        '
        Me.fldJgkRyoFtnSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_04.CanGrow = False
        Me.fldJgkRyoFtnSum_04.Height = 0.1875!
        Me.fldJgkRyoFtnSum_04.Left = 4.103708!
        Me.fldJgkRyoFtnSum_04.MultiLine = False
        Me.fldJgkRyoFtnSum_04.Name = "fldJgkRyoFtnSum_04"
        Me.fldJgkRyoFtnSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgkRyoFtnSum_04.Text = Nothing
        Me.fldJgkRyoFtnSum_04.Top = 5.478544!
        Me.fldJgkRyoFtnSum_04.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_05
        '
        Me.fldJgkRyoFtnSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_05.CanGrow = False
        Me.fldJgkRyoFtnSum_05.Height = 0.1875!
        Me.fldJgkRyoFtnSum_05.Left = 4.280791!
        Me.fldJgkRyoFtnSum_05.MultiLine = False
        Me.fldJgkRyoFtnSum_05.Name = "fldJgkRyoFtnSum_05"
        Me.fldJgkRyoFtnSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgkRyoFtnSum_05.Text = Nothing
        Me.fldJgkRyoFtnSum_05.Top = 5.478544!
        Me.fldJgkRyoFtnSum_05.Width = 0.1770833!
        '
        'fldJgkRyoFtnSum_06
        '
        Me.fldJgkRyoFtnSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldJgkRyoFtnSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldJgkRyoFtnSum_06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldJgkRyoFtnSum_06.CanGrow = False
        Me.fldJgkRyoFtnSum_06.Height = 0.1875!
        Me.fldJgkRyoFtnSum_06.Left = 4.457874!
        Me.fldJgkRyoFtnSum_06.MultiLine = False
        Me.fldJgkRyoFtnSum_06.Name = "fldJgkRyoFtnSum_06"
        Me.fldJgkRyoFtnSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldJgkRyoFtnSum_06.Text = Nothing
        Me.fldJgkRyoFtnSum_06.Top = 5.478544!
        Me.fldJgkRyoFtnSum_06.Width = 0.1770833!
        '
        'Label193
        '
        Me.Label193.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label193.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label193.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label193.Height = 0.1875!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 0.395374!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label193.Text = "決定利用者負担額"
        Me.Label193.Top = 5.666044!
        Me.Label193.Width = 1.052083!
        '
        'Label194
        '
        Me.Label194.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label194.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label194.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label194.Height = 0.375!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 0.395374!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 7pt; text-align: center; vertical-align: middle"
        Me.Label194.Text = "請求額"
        Me.Label194.Top = 5.853544!
        Me.Label194.Width = 0.3958333!
        '
        'fldDecRyoFtn01_01
        '
        Me.fldDecRyoFtn01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn01_01.CanGrow = False
        Me.fldDecRyoFtn01_01.Height = 0.1875!
        Me.fldDecRyoFtn01_01.Left = 1.447458!
        Me.fldDecRyoFtn01_01.MultiLine = False
        Me.fldDecRyoFtn01_01.Name = "fldDecRyoFtn01_01"
        Me.fldDecRyoFtn01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldDecRyoFtn01_01.Text = Nothing
        Me.fldDecRyoFtn01_01.Top = 5.666044!
        Me.fldDecRyoFtn01_01.Width = 0.1875817!
        '
        'fldDecRyoFtn01_02
        '
        Me.fldDecRyoFtn01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn01_02.CanGrow = False
        Me.fldDecRyoFtn01_02.Height = 0.1875!
        Me.fldDecRyoFtn01_02.Left = 1.624541!
        Me.fldDecRyoFtn01_02.MultiLine = False
        Me.fldDecRyoFtn01_02.Name = "fldDecRyoFtn01_02"
        Me.fldDecRyoFtn01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldDecRyoFtn01_02.Text = Nothing
        Me.fldDecRyoFtn01_02.Top = 5.666044!
        Me.fldDecRyoFtn01_02.Width = 0.1770833!
        '
        'fldDecRyoFtn01_03
        '
        Me.fldDecRyoFtn01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn01_03.CanGrow = False
        Me.fldDecRyoFtn01_03.Height = 0.1875!
        Me.fldDecRyoFtn01_03.Left = 1.801624!
        Me.fldDecRyoFtn01_03.MultiLine = False
        Me.fldDecRyoFtn01_03.Name = "fldDecRyoFtn01_03"
        Me.fldDecRyoFtn01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldDecRyoFtn01_03.Text = Nothing
        Me.fldDecRyoFtn01_03.Top = 5.666044!
        Me.fldDecRyoFtn01_03.Width = 0.1770833!
        '
        'fldDecRyoFtn01_04
        '
        Me.fldDecRyoFtn01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn01_04.CanGrow = False
        Me.fldDecRyoFtn01_04.Height = 0.1875!
        Me.fldDecRyoFtn01_04.Left = 1.978708!
        Me.fldDecRyoFtn01_04.MultiLine = False
        Me.fldDecRyoFtn01_04.Name = "fldDecRyoFtn01_04"
        Me.fldDecRyoFtn01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldDecRyoFtn01_04.Text = Nothing
        Me.fldDecRyoFtn01_04.Top = 5.666044!
        Me.fldDecRyoFtn01_04.Width = 0.1770833!
        '
        'fldDecRyoFtn01_05
        '
        Me.fldDecRyoFtn01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ThickSolid
        Me.fldDecRyoFtn01_05.CanGrow = False
        Me.fldDecRyoFtn01_05.Height = 0.1875!
        Me.fldDecRyoFtn01_05.Left = 2.155791!
        Me.fldDecRyoFtn01_05.MultiLine = False
        Me.fldDecRyoFtn01_05.Name = "fldDecRyoFtn01_05"
        Me.fldDecRyoFtn01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set:" &
            " 1"
        Me.fldDecRyoFtn01_05.Text = Nothing
        Me.fldDecRyoFtn01_05.Top = 5.666044!
        Me.fldDecRyoFtn01_05.Width = 0.1770833!
        '
        'fldDecRyoFtn01_06
        '
        Me.fldDecRyoFtn01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fldDecRyoFtn01_06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.fldDecRyoFtn01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub

End Class
