Partial Public Class AReportRJ411
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports Designer generated code"
    'レポートのレイアウトを組み立てる。Part1 で各セクション・コントロールを生成し、Part2～Part9 が
    'その配置・書式を設定する。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        InitializeComponentPart1()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart1()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label188 = New DataDynamics.ActiveReports.Label
        Me.Label193 = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Label72 = New DataDynamics.ActiveReports.Label
        Me.fldRyoFtnJgn_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnJgn_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnJgn_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnJgn_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnJgn_05 = New DataDynamics.ActiveReports.TextBox
        Me.Label123 = New DataDynamics.ActiveReports.Label
        Me.Label124 = New DataDynamics.ActiveReports.Label
        Me.Label126 = New DataDynamics.ActiveReports.Label
        Me.Label131 = New DataDynamics.ActiveReports.Label
        Me.Label132 = New DataDynamics.ActiveReports.Label
        Me.Label143 = New DataDynamics.ActiveReports.Label
        Me.Label172 = New DataDynamics.ActiveReports.Label
        Me.Label191 = New DataDynamics.ActiveReports.Label
        Me.fldJgkRet = New DataDynamics.ActiveReports.TextBox
        Me.Label192 = New DataDynamics.ActiveReports.Label
        Me.Label194 = New DataDynamics.ActiveReports.Label
        Me.Label195 = New DataDynamics.ActiveReports.Label
        Me.fldNo01 = New DataDynamics.ActiveReports.TextBox
        Me.fldNo02 = New DataDynamics.ActiveReports.TextBox
        Me.fldNo03 = New DataDynamics.ActiveReports.TextBox
        Me.fldNo04 = New DataDynamics.ActiveReports.TextBox
        Me.fldNo05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyMei01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyMei02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyMei03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyMei04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyMei05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku02_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku03_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku03_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku03_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku03_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku03_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku03_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku04_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku04_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku04_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku04_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku04_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku04_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku05_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku05_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku05_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku05_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku05_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku05_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn02_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn03_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn03_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn03_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn03_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn03_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn03_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn04_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn04_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn04_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn04_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn04_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn04_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn05_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn05_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn05_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn05_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn05_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn05_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn01_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn01_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn01_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn01_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn01_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn01_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn02_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn02_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn02_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn02_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn02_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn02_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn03_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn03_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn03_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn03_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn03_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn03_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn04_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn04_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn04_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn04_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn04_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn04_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn05_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn05_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn05_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn05_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn05_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn05_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label199 = New DataDynamics.ActiveReports.Label
        Me.Label200 = New DataDynamics.ActiveReports.Label
        Me.Label201 = New DataDynamics.ActiveReports.Label
        Me.Label202 = New DataDynamics.ActiveReports.Label
        Me.Label203 = New DataDynamics.ActiveReports.Label
        Me.Label204 = New DataDynamics.ActiveReports.Label
        Me.Label205 = New DataDynamics.ActiveReports.Label
        Me.fldNo06 = New DataDynamics.ActiveReports.TextBox
        Me.fldNo07 = New DataDynamics.ActiveReports.TextBox
        Me.fldNo08 = New DataDynamics.ActiveReports.TextBox
        Me.fldNo09 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo07 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo08 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNo09 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyMei06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyMei07 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyMei08 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyMei09 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku06_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku06_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku06_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku06_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku06_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku06_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku07_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku07_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku07_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku07_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku07_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku07_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku08_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku08_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku08_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku08_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku08_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku08_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku09_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku09_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku09_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku09_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku09_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGaku09_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn06_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn06_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn06_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn06_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn06_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn06_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn07_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn07_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn07_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn07_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn07_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn07_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn08_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn08_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn08_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn08_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn08_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn08_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn09_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn09_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn09_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn09_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn09_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtn09_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn06_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn06_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn06_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn06_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn06_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn06_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn07_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn07_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn07_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn07_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn07_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn07_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn08_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn08_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn08_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn08_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn08_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn08_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn09_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn09_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn09_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn09_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn09_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtn09_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label210 = New DataDynamics.ActiveReports.Label
        Me.fldSvcGakuSum_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGakuSum_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGakuSum_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGakuSum_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGakuSum_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldSvcGakuSum_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnSum_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnSum_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnSum_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnSum_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnSum_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldRyoFtnSum_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtnSum_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtnSum_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtnSum_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtnSum_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtnSum_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgkRyoFtnSum_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label211 = New DataDynamics.ActiveReports.Label
        Me.fldKakuninbi = New DataDynamics.ActiveReports.TextBox
        Me.Label212 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.fldJgyNoS_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyNoS_10 = New DataDynamics.ActiveReports.TextBox
        Me.fldJgyMeiS = New DataDynamics.ActiveReports.TextBox
        Me.Label189 = New DataDynamics.ActiveReports.Label
        Me.fldCityCD_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldCityCD_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldCityCD_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldCityCD_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldCityCD_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldCityCD_06 = New DataDynamics.ActiveReports.TextBox
        Me.Label190 = New DataDynamics.ActiveReports.Label
        Me.Label67 = New DataDynamics.ActiveReports.Label
        Me.fldJkyNo_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_02 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_03 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_04 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_05 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_06 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_07 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_08 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_09 = New DataDynamics.ActiveReports.TextBox
        Me.fldJkyNo_10 = New DataDynamics.ActiveReports.TextBox
        Me.Label68 = New DataDynamics.ActiveReports.Label
        Me.fldJkyMei = New DataDynamics.ActiveReports.TextBox
        Me.Label69 = New DataDynamics.ActiveReports.Label
        Me.fldJidouMei = New DataDynamics.ActiveReports.TextBox
        Me.fldNengou = New DataDynamics.ActiveReports.TextBox
        Me.fldYear_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldYear_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label64 = New DataDynamics.ActiveReports.Label
        Me.fldMonth_01 = New DataDynamics.ActiveReports.TextBox
        Me.fldMonth_02 = New DataDynamics.ActiveReports.TextBox
        Me.Label65 = New DataDynamics.ActiveReports.Label
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnJgn_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnJgn_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnJgn_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnJgn_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnJgn_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNo01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNo02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNo03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNo04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNo05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku05_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku05_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku05_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku05_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku05_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku05_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn05_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn05_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn05_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn05_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn05_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn05_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn01_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn01_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn01_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn01_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn01_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn01_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn02_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn02_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn02_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn02_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn02_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn02_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn03_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn03_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn03_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn03_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn03_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn03_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn04_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn04_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn04_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn04_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn04_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn04_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn05_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn05_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn05_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn05_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn05_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn05_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNo06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNo07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNo08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNo09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNo09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMei09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku06_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku06_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku06_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku06_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku06_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku06_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku07_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku07_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku07_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku07_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku07_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku07_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku08_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku08_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku08_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku08_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku08_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku08_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku09_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku09_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku09_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku09_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku09_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGaku09_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn06_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn06_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn06_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn06_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn06_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn06_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn07_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn07_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn07_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn07_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn07_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn07_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn08_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn08_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn08_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn08_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn08_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn08_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn09_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn09_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn09_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn09_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn09_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtn09_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn06_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn06_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn06_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn06_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn06_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn06_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn07_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn07_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn07_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn07_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn07_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn07_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn08_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn08_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn08_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn08_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn08_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn08_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn09_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn09_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn09_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn09_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn09_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtn09_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGakuSum_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGakuSum_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGakuSum_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGakuSum_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGakuSum_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldSvcGakuSum_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnSum_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnSum_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnSum_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnSum_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnSum_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldRyoFtnSum_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtnSum_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtnSum_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtnSum_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtnSum_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtnSum_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgkRyoFtnSum_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldKakuninbi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyNoS_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJgyMeiS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCityCD_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCityCD_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCityCD_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCityCD_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCityCD_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldCityCD_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyNo_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJkyMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldJidouMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldNengou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYear_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldYear_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonth_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fldMonth_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub

#End Region

End Class
