Partial Public Class AReportSJ221
    Inherits DataDynamics.ActiveReports.ActiveReport

    '''<summary>
    '''A required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
		Me.fldJctJosRcp01_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp01_02.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp01_02.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp01_02.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp01_02.CanGrow = false
		Me.fldJctJosRcp01_02.Height = 0.1875!
		Me.fldJctJosRcp01_02.Left = 1.62454!
		Me.fldJctJosRcp01_02.MultiLine = false
		Me.fldJctJosRcp01_02.Name = "fldJctJosRcp01_02"
		Me.fldJctJosRcp01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp01_02.Text = Nothing
		Me.fldJctJosRcp01_02.Top = 6.063288!
		Me.fldJctJosRcp01_02.Width = 0.1770833!
		'
		'fldJctJosRcp01_03
		'
		Me.fldJctJosRcp01_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp01_03.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp01_03.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp01_03.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp01_03.CanGrow = false
		Me.fldJctJosRcp01_03.Height = 0.1875!
		Me.fldJctJosRcp01_03.Left = 1.801624!
		Me.fldJctJosRcp01_03.MultiLine = false
		Me.fldJctJosRcp01_03.Name = "fldJctJosRcp01_03"
		Me.fldJctJosRcp01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp01_03.Text = Nothing
		Me.fldJctJosRcp01_03.Top = 6.063288!
		Me.fldJctJosRcp01_03.Width = 0.1770833!
		'
		'fldJctJosRcp01_04
		'
		Me.fldJctJosRcp01_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp01_04.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp01_04.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp01_04.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp01_04.CanGrow = false
		Me.fldJctJosRcp01_04.Height = 0.1875!
		Me.fldJctJosRcp01_04.Left = 1.978708!
		Me.fldJctJosRcp01_04.MultiLine = false
		Me.fldJctJosRcp01_04.Name = "fldJctJosRcp01_04"
		Me.fldJctJosRcp01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp01_04.Text = Nothing
		Me.fldJctJosRcp01_04.Top = 6.063288!
		Me.fldJctJosRcp01_04.Width = 0.1770833!
		'
		'fldJctJosRcp01_05
		'
		Me.fldJctJosRcp01_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp01_05.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp01_05.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp01_05.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp01_05.CanGrow = false
		Me.fldJctJosRcp01_05.Height = 0.1875!
		Me.fldJctJosRcp01_05.Left = 2.155791!
		Me.fldJctJosRcp01_05.MultiLine = false
		Me.fldJctJosRcp01_05.Name = "fldJctJosRcp01_05"
		Me.fldJctJosRcp01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp01_05.Text = Nothing
		Me.fldJctJosRcp01_05.Top = 6.063288!
		Me.fldJctJosRcp01_05.Width = 0.1770833!
		'
		'fldJctJosRcp01_06
		'
		Me.fldJctJosRcp01_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp01_06.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp01_06.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp01_06.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp01_06.CanGrow = false
		Me.fldJctJosRcp01_06.Height = 0.1875!
		Me.fldJctJosRcp01_06.Left = 2.332874!
		Me.fldJctJosRcp01_06.MultiLine = false
		Me.fldJctJosRcp01_06.Name = "fldJctJosRcp01_06"
		Me.fldJctJosRcp01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp01_06.Text = Nothing
		Me.fldJctJosRcp01_06.Top = 6.063288!
		Me.fldJctJosRcp01_06.Width = 0.1770833!
		'
		'fldJctJosRcp02_01
		'
		Me.fldJctJosRcp02_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_01.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_01.Border.LeftStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_01.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_01.CanGrow = false
		Me.fldJctJosRcp02_01.Height = 0.1875!
		Me.fldJctJosRcp02_01.Left = 2.509958!
		Me.fldJctJosRcp02_01.MultiLine = false
		Me.fldJctJosRcp02_01.Name = "fldJctJosRcp02_01"
		Me.fldJctJosRcp02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp02_01.Text = Nothing
		Me.fldJctJosRcp02_01.Top = 6.063288!
		Me.fldJctJosRcp02_01.Width = 0.1876803!
		'
		'fldJctJosRcp02_02
		'
		Me.fldJctJosRcp02_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_02.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_02.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_02.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_02.CanGrow = false
		Me.fldJctJosRcp02_02.Height = 0.1875!
		Me.fldJctJosRcp02_02.Left = 2.687041!
		Me.fldJctJosRcp02_02.MultiLine = false
		Me.fldJctJosRcp02_02.Name = "fldJctJosRcp02_02"
		Me.fldJctJosRcp02_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp02_02.Text = Nothing
		Me.fldJctJosRcp02_02.Top = 6.063288!
		Me.fldJctJosRcp02_02.Width = 0.1770833!
		'
		'fldJctJosRcp02_03
		'
		Me.fldJctJosRcp02_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_03.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_03.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_03.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_03.CanGrow = false
		Me.fldJctJosRcp02_03.Height = 0.1875!
		Me.fldJctJosRcp02_03.Left = 2.864124!
		Me.fldJctJosRcp02_03.MultiLine = false
		Me.fldJctJosRcp02_03.Name = "fldJctJosRcp02_03"
		Me.fldJctJosRcp02_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp02_03.Text = Nothing
		Me.fldJctJosRcp02_03.Top = 6.063288!
		Me.fldJctJosRcp02_03.Width = 0.1770833!
		'
		'fldJctJosRcp02_04
		'
		Me.fldJctJosRcp02_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_04.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_04.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_04.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_04.CanGrow = false
		Me.fldJctJosRcp02_04.Height = 0.1875!
		Me.fldJctJosRcp02_04.Left = 3.041208!
		Me.fldJctJosRcp02_04.MultiLine = false
		Me.fldJctJosRcp02_04.Name = "fldJctJosRcp02_04"
		Me.fldJctJosRcp02_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp02_04.Text = Nothing
		Me.fldJctJosRcp02_04.Top = 6.063288!
		Me.fldJctJosRcp02_04.Width = 0.1770833!
		'
		'fldJctJosRcp02_05
		'
		Me.fldJctJosRcp02_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_05.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_05.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_05.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_05.CanGrow = false
		Me.fldJctJosRcp02_05.Height = 0.1875!
		Me.fldJctJosRcp02_05.Left = 3.218292!
		Me.fldJctJosRcp02_05.MultiLine = false
		Me.fldJctJosRcp02_05.Name = "fldJctJosRcp02_05"
		Me.fldJctJosRcp02_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp02_05.Text = Nothing
		Me.fldJctJosRcp02_05.Top = 6.063288!
		Me.fldJctJosRcp02_05.Width = 0.1770833!
		'
		'fldJctJosRcp02_06
		'
		Me.fldJctJosRcp02_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_06.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_06.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp02_06.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp02_06.CanGrow = false
		Me.fldJctJosRcp02_06.Height = 0.1875!
		Me.fldJctJosRcp02_06.Left = 3.395374!
		Me.fldJctJosRcp02_06.MultiLine = false
		Me.fldJctJosRcp02_06.Name = "fldJctJosRcp02_06"
		Me.fldJctJosRcp02_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp02_06.Text = Nothing
		Me.fldJctJosRcp02_06.Top = 6.063288!
		Me.fldJctJosRcp02_06.Width = 0.1770833!
		'
		'fldJctJosRcp03_01
		'
		Me.fldJctJosRcp03_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_01.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_01.Border.LeftStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_01.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_01.CanGrow = false
		Me.fldJctJosRcp03_01.Height = 0.1875!
		Me.fldJctJosRcp03_01.Left = 3.572458!
		Me.fldJctJosRcp03_01.MultiLine = false
		Me.fldJctJosRcp03_01.Name = "fldJctJosRcp03_01"
		Me.fldJctJosRcp03_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp03_01.Text = Nothing
		Me.fldJctJosRcp03_01.Top = 6.063288!
		Me.fldJctJosRcp03_01.Width = 0.1873851!
		'
		'fldJctJosRcp03_02
		'
		Me.fldJctJosRcp03_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_02.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_02.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_02.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_02.CanGrow = false
		Me.fldJctJosRcp03_02.Height = 0.1875!
		Me.fldJctJosRcp03_02.Left = 3.749542!
		Me.fldJctJosRcp03_02.MultiLine = false
		Me.fldJctJosRcp03_02.Name = "fldJctJosRcp03_02"
		Me.fldJctJosRcp03_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp03_02.Text = Nothing
		Me.fldJctJosRcp03_02.Top = 6.063288!
		Me.fldJctJosRcp03_02.Width = 0.1770833!
		'
		'fldJctJosRcp03_03
		'
		Me.fldJctJosRcp03_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_03.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_03.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_03.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_03.CanGrow = false
		Me.fldJctJosRcp03_03.Height = 0.1875!
		Me.fldJctJosRcp03_03.Left = 3.926624!
		Me.fldJctJosRcp03_03.MultiLine = false
		Me.fldJctJosRcp03_03.Name = "fldJctJosRcp03_03"
		Me.fldJctJosRcp03_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp03_03.Text = Nothing
		Me.fldJctJosRcp03_03.Top = 6.063288!
		Me.fldJctJosRcp03_03.Width = 0.1770833!
		'
		'fldJctJosRcp03_04
		'
		Me.fldJctJosRcp03_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_04.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_04.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_04.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_04.CanGrow = false
		Me.fldJctJosRcp03_04.Height = 0.1875!
		Me.fldJctJosRcp03_04.Left = 4.103708!
		Me.fldJctJosRcp03_04.MultiLine = false
		Me.fldJctJosRcp03_04.Name = "fldJctJosRcp03_04"
		Me.fldJctJosRcp03_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp03_04.Text = Nothing
		Me.fldJctJosRcp03_04.Top = 6.063288!
		Me.fldJctJosRcp03_04.Width = 0.1770833!
		'
		'fldJctJosRcp03_05
		'
		Me.fldJctJosRcp03_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_05.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_05.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_05.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_05.CanGrow = false
		Me.fldJctJosRcp03_05.Height = 0.1875!
		Me.fldJctJosRcp03_05.Left = 4.280791!
		Me.fldJctJosRcp03_05.MultiLine = false
		Me.fldJctJosRcp03_05.Name = "fldJctJosRcp03_05"
		Me.fldJctJosRcp03_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp03_05.Text = Nothing
		Me.fldJctJosRcp03_05.Top = 6.063288!
		Me.fldJctJosRcp03_05.Width = 0.1770833!
		'
		'fldJctJosRcp03_06
		'
		Me.fldJctJosRcp03_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_06.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_06.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp03_06.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp03_06.CanGrow = false
		Me.fldJctJosRcp03_06.Height = 0.1875!
		Me.fldJctJosRcp03_06.Left = 4.457873!
		Me.fldJctJosRcp03_06.MultiLine = false
		Me.fldJctJosRcp03_06.Name = "fldJctJosRcp03_06"
		Me.fldJctJosRcp03_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp03_06.Text = Nothing
		Me.fldJctJosRcp03_06.Top = 6.063288!
		Me.fldJctJosRcp03_06.Width = 0.1770833!
		'
		'fldJctJosRcp04_01
		'
		Me.fldJctJosRcp04_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_01.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_01.Border.LeftStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_01.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_01.CanGrow = false
		Me.fldJctJosRcp04_01.Height = 0.1875!
		Me.fldJctJosRcp04_01.Left = 4.634957!
		Me.fldJctJosRcp04_01.MultiLine = false
		Me.fldJctJosRcp04_01.Name = "fldJctJosRcp04_01"
		Me.fldJctJosRcp04_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp04_01.Text = Nothing
		Me.fldJctJosRcp04_01.Top = 6.063288!
		Me.fldJctJosRcp04_01.Width = 0.1874836!
		'
		'fldJctJosRcp04_02
		'
		Me.fldJctJosRcp04_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_02.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_02.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_02.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_02.CanGrow = false
		Me.fldJctJosRcp04_02.Height = 0.1875!
		Me.fldJctJosRcp04_02.Left = 4.812041!
		Me.fldJctJosRcp04_02.MultiLine = false
		Me.fldJctJosRcp04_02.Name = "fldJctJosRcp04_02"
		Me.fldJctJosRcp04_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp04_02.Text = Nothing
		Me.fldJctJosRcp04_02.Top = 6.063288!
		Me.fldJctJosRcp04_02.Width = 0.1770833!
		'
		'fldJctJosRcp04_03
		'
		Me.fldJctJosRcp04_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_03.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_03.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_03.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_03.CanGrow = false
		Me.fldJctJosRcp04_03.Height = 0.1875!
		Me.fldJctJosRcp04_03.Left = 4.989123!
		Me.fldJctJosRcp04_03.MultiLine = false
		Me.fldJctJosRcp04_03.Name = "fldJctJosRcp04_03"
		Me.fldJctJosRcp04_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp04_03.Text = Nothing
		Me.fldJctJosRcp04_03.Top = 6.063288!
		Me.fldJctJosRcp04_03.Width = 0.1770833!
		'
		'fldJctJosRcp04_04
		'
		Me.fldJctJosRcp04_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_04.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_04.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_04.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_04.CanGrow = false
		Me.fldJctJosRcp04_04.Height = 0.1875!
		Me.fldJctJosRcp04_04.Left = 5.166207!
		Me.fldJctJosRcp04_04.MultiLine = false
		Me.fldJctJosRcp04_04.Name = "fldJctJosRcp04_04"
		Me.fldJctJosRcp04_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp04_04.Text = Nothing
		Me.fldJctJosRcp04_04.Top = 6.063288!
		Me.fldJctJosRcp04_04.Width = 0.1770833!
		'
		'fldJctJosRcp04_05
		'
		Me.fldJctJosRcp04_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_05.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_05.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_05.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_05.CanGrow = false
		Me.fldJctJosRcp04_05.Height = 0.1875!
		Me.fldJctJosRcp04_05.Left = 5.343291!
		Me.fldJctJosRcp04_05.MultiLine = false
		Me.fldJctJosRcp04_05.Name = "fldJctJosRcp04_05"
		Me.fldJctJosRcp04_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp04_05.Text = Nothing
		Me.fldJctJosRcp04_05.Top = 6.063288!
		Me.fldJctJosRcp04_05.Width = 0.1770833!
		'
		'fldJctJosRcp04_06
		'
		Me.fldJctJosRcp04_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_06.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_06.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcp04_06.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcp04_06.CanGrow = false
		Me.fldJctJosRcp04_06.Height = 0.1875!
		Me.fldJctJosRcp04_06.Left = 5.520373!
		Me.fldJctJosRcp04_06.MultiLine = false
		Me.fldJctJosRcp04_06.Name = "fldJctJosRcp04_06"
		Me.fldJctJosRcp04_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcp04_06.Text = Nothing
		Me.fldJctJosRcp04_06.Top = 6.063288!
		Me.fldJctJosRcp04_06.Width = 0.1770833!
		'
		'fldJctJosRcpSum_01
		'
		Me.fldJctJosRcpSum_01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_01.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_01.Border.LeftStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_01.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_01.CanGrow = false
		Me.fldJctJosRcpSum_01.Height = 0.1875!
		Me.fldJctJosRcpSum_01.Left = 5.697457!
		Me.fldJctJosRcpSum_01.MultiLine = false
		Me.fldJctJosRcpSum_01.Name = "fldJctJosRcpSum_01"
		Me.fldJctJosRcpSum_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcpSum_01.Text = Nothing
		Me.fldJctJosRcpSum_01.Top = 6.063288!
		Me.fldJctJosRcpSum_01.Width = 0.1875823!
		'
		'fldJctJosRcpSum_02
		'
		Me.fldJctJosRcpSum_02.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_02.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_02.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_02.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_02.CanGrow = false
		Me.fldJctJosRcpSum_02.Height = 0.1875!
		Me.fldJctJosRcpSum_02.Left = 5.87454!
		Me.fldJctJosRcpSum_02.MultiLine = false
		Me.fldJctJosRcpSum_02.Name = "fldJctJosRcpSum_02"
		Me.fldJctJosRcpSum_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcpSum_02.Text = Nothing
		Me.fldJctJosRcpSum_02.Top = 6.063288!
		Me.fldJctJosRcpSum_02.Width = 0.1770833!
		'
		'fldJctJosRcpSum_03
		'
		Me.fldJctJosRcpSum_03.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_03.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_03.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_03.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_03.CanGrow = false
		Me.fldJctJosRcpSum_03.Height = 0.1875!
		Me.fldJctJosRcpSum_03.Left = 6.051623!
		Me.fldJctJosRcpSum_03.MultiLine = false
		Me.fldJctJosRcpSum_03.Name = "fldJctJosRcpSum_03"
		Me.fldJctJosRcpSum_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcpSum_03.Text = Nothing
		Me.fldJctJosRcpSum_03.Top = 6.063288!
		Me.fldJctJosRcpSum_03.Width = 0.1770833!
		'
		'fldJctJosRcpSum_04
		'
		Me.fldJctJosRcpSum_04.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_04.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_04.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_04.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_04.CanGrow = false
		Me.fldJctJosRcpSum_04.Height = 0.1875!
		Me.fldJctJosRcpSum_04.Left = 6.228707!
		Me.fldJctJosRcpSum_04.MultiLine = false
		Me.fldJctJosRcpSum_04.Name = "fldJctJosRcpSum_04"
		Me.fldJctJosRcpSum_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcpSum_04.Text = Nothing
		Me.fldJctJosRcpSum_04.Top = 6.063288!
		Me.fldJctJosRcpSum_04.Width = 0.1770833!
		'
		'fldJctJosRcpSum_05
		'
		Me.fldJctJosRcpSum_05.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_05.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_05.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_05.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_05.CanGrow = false
		Me.fldJctJosRcpSum_05.Height = 0.1875!
		Me.fldJctJosRcpSum_05.Left = 6.40579!
		Me.fldJctJosRcpSum_05.MultiLine = false
		Me.fldJctJosRcpSum_05.Name = "fldJctJosRcpSum_05"
		Me.fldJctJosRcpSum_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcpSum_05.Text = Nothing
		Me.fldJctJosRcpSum_05.Top = 6.063288!
		Me.fldJctJosRcpSum_05.Width = 0.1770833!
		'
		'fldJctJosRcpSum_06
		'
		Me.fldJctJosRcpSum_06.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_06.Border.BottomStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_06.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_06.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_06.Border.RightStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldJctJosRcpSum_06.Border.TopStyle = CType(6,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldJctJosRcpSum_06.CanGrow = false
		Me.fldJctJosRcpSum_06.Height = 0.1875!
		Me.fldJctJosRcpSum_06.Left = 6.582873!
		Me.fldJctJosRcpSum_06.MultiLine = false
		Me.fldJctJosRcpSum_06.Name = "fldJctJosRcpSum_06"
		Me.fldJctJosRcpSum_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldJctJosRcpSum_06.Text = Nothing
		Me.fldJctJosRcpSum_06.Top = 6.063288!
		Me.fldJctJosRcpSum_06.Width = 0.1770833!
		'
		'Label190
		'
		Me.Label190.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label190.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.Label190.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label190.Border.TopStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.Label190.Height = 0.1875!
		Me.Label190.HyperLink = Nothing
		Me.Label190.Left = 0.582874!
		Me.Label190.Name = "Label190"
		Me.Label190.Style = "font-family: 'ＭＳ Ｐ明朝'; font-size: 5.5pt; text-align: center; vertical-align: middl"& _ 
	"e"
		Me.Label190.Text = "高額障害福祉サービス費"
		Me.Label190.Top = 5.688288!
		Me.Label190.Width = 0.8645833!
		'
		'fldRcpKsfSvc01_01
		'
		Me.fldRcpKsfSvc01_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc01_01.Border.LeftStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc01_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc01_01.Border.TopStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc01_01.CanGrow = false
		Me.fldRcpKsfSvc01_01.Height = 0.1875!
		Me.fldRcpKsfSvc01_01.Left = 1.447458!
		Me.fldRcpKsfSvc01_01.MultiLine = false
		Me.fldRcpKsfSvc01_01.Name = "fldRcpKsfSvc01_01"
		Me.fldRcpKsfSvc01_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldRcpKsfSvc01_01.Text = Nothing
		Me.fldRcpKsfSvc01_01.Top = 5.688288!
		Me.fldRcpKsfSvc01_01.Width = 0.1875818!
		'
		'fldRcpKsfSvc01_02
		'
		Me.fldRcpKsfSvc01_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc01_02.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc01_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc01_02.Border.TopStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc01_02.CanGrow = false
		Me.fldRcpKsfSvc01_02.Height = 0.1875!
		Me.fldRcpKsfSvc01_02.Left = 1.62454!
		Me.fldRcpKsfSvc01_02.MultiLine = false
		Me.fldRcpKsfSvc01_02.Name = "fldRcpKsfSvc01_02"
		Me.fldRcpKsfSvc01_02.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldRcpKsfSvc01_02.Text = Nothing
		Me.fldRcpKsfSvc01_02.Top = 5.688288!
		Me.fldRcpKsfSvc01_02.Width = 0.1770833!
		'
		'fldRcpKsfSvc01_03
		'
		Me.fldRcpKsfSvc01_03.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc01_03.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc01_03.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc01_03.Border.TopStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc01_03.CanGrow = false
		Me.fldRcpKsfSvc01_03.Height = 0.1875!
		Me.fldRcpKsfSvc01_03.Left = 1.801624!
		Me.fldRcpKsfSvc01_03.MultiLine = false
		Me.fldRcpKsfSvc01_03.Name = "fldRcpKsfSvc01_03"
		Me.fldRcpKsfSvc01_03.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldRcpKsfSvc01_03.Text = Nothing
		Me.fldRcpKsfSvc01_03.Top = 5.688288!
		Me.fldRcpKsfSvc01_03.Width = 0.1770833!
		'
		'fldRcpKsfSvc01_04
		'
		Me.fldRcpKsfSvc01_04.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc01_04.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc01_04.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc01_04.Border.TopStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc01_04.CanGrow = false
		Me.fldRcpKsfSvc01_04.Height = 0.1875!
		Me.fldRcpKsfSvc01_04.Left = 1.978708!
		Me.fldRcpKsfSvc01_04.MultiLine = false
		Me.fldRcpKsfSvc01_04.Name = "fldRcpKsfSvc01_04"
		Me.fldRcpKsfSvc01_04.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldRcpKsfSvc01_04.Text = Nothing
		Me.fldRcpKsfSvc01_04.Top = 5.688288!
		Me.fldRcpKsfSvc01_04.Width = 0.1770833!
		'
		'fldRcpKsfSvc01_05
		'
		Me.fldRcpKsfSvc01_05.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc01_05.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc01_05.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc01_05.Border.TopStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc01_05.CanGrow = false
		Me.fldRcpKsfSvc01_05.Height = 0.1875!
		Me.fldRcpKsfSvc01_05.Left = 2.155791!
		Me.fldRcpKsfSvc01_05.MultiLine = false
		Me.fldRcpKsfSvc01_05.Name = "fldRcpKsfSvc01_05"
		Me.fldRcpKsfSvc01_05.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldRcpKsfSvc01_05.Text = Nothing
		Me.fldRcpKsfSvc01_05.Top = 5.688288!
		Me.fldRcpKsfSvc01_05.Width = 0.1770833!
		'
		'fldRcpKsfSvc01_06
		'
		Me.fldRcpKsfSvc01_06.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc01_06.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc01_06.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc01_06.Border.TopStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc01_06.CanGrow = false
		Me.fldRcpKsfSvc01_06.Height = 0.1875!
		Me.fldRcpKsfSvc01_06.Left = 2.332874!
		Me.fldRcpKsfSvc01_06.MultiLine = false
		Me.fldRcpKsfSvc01_06.Name = "fldRcpKsfSvc01_06"
		Me.fldRcpKsfSvc01_06.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldRcpKsfSvc01_06.Text = Nothing
		Me.fldRcpKsfSvc01_06.Top = 5.688288!
		Me.fldRcpKsfSvc01_06.Width = 0.1770833!
		'
		'fldRcpKsfSvc02_01
		'
		Me.fldRcpKsfSvc02_01.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc02_01.Border.LeftStyle = CType(7,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc02_01.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc02_01.Border.TopStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc02_01.CanGrow = false
		Me.fldRcpKsfSvc02_01.Height = 0.1875!
		Me.fldRcpKsfSvc02_01.Left = 2.509958!
		Me.fldRcpKsfSvc02_01.MultiLine = false
		Me.fldRcpKsfSvc02_01.Name = "fldRcpKsfSvc02_01"
		Me.fldRcpKsfSvc02_01.Style = "font-family: 'ＭＳ ゴシック'; text-align: center; vertical-align: middle; ddo-char-set: 1"
		Me.fldRcpKsfSvc02_01.Text = Nothing
		Me.fldRcpKsfSvc02_01.Top = 5.688288!
		Me.fldRcpKsfSvc02_01.Width = 0.1876803!
		'
		'fldRcpKsfSvc02_02
		'
		Me.fldRcpKsfSvc02_02.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc02_02.Border.LeftStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc02_02.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.fldRcpKsfSvc02_02.Border.TopStyle = CType(1,DataDynamics.ActiveReports.BorderLineStyle)
		Me.fldRcpKsfSvc02_02.CanGrow = false

	End Sub

End Class
