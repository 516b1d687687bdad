Imports OleDb
Imports System.Runtime.InteropServices
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports IxtaTix

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ1501_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    'クラス Detail の Private 変数を定義します。
    'フィールド fldDay の Private 変数を定義します。
    'フィールド fldWDay の Private 変数を定義します。
    'フィールド fldSrvJyokyo の Private 変数を定義します。
    'フィールド fldSyokuTk の Private 変数を定義します。
    'フィールド lblConfSeal の Private 変数を定義します。
    'フィールド fldBikou の Private 変数を定義します。
    'フィールド fldNyuinSien の Private 変数を定義します。
    'フィールド fldKitakuSien の Private 変数を定義します。
    'フィールド fldNtKaigo の Private 変数を定義します。
    'クラス PageHeader の Private 変数を定義します。
    'ラベル Label8 の Private 変数を定義します。
    'ラベル Label6 の Private 変数を定義します。
    'ラベル Label2 の Private 変数を定義します。
    'フィールド fldJkyNo_01 の Private 変数を定義します。
    'フィールド fldJkyNo_02 の Private 変数を定義します。
    'フィールド fldJkyNo_03 の Private 変数を定義します。
    'フィールド fldJkyNo_04 の Private 変数を定義します。
    'フィールド fldJkyNo_05 の Private 変数を定義します。
    'フィールド fldJkyNo_06 の Private 変数を定義します。
    'フィールド fldJkyNo_07 の Private 変数を定義します。
    'フィールド fldJkyNo_08 の Private 変数を定義します。
    'フィールド fldJkyNo_09 の Private 変数を定義します。
    'フィールド fldJkyNo_10 の Private 変数を定義します。
    'ラベル Label3 の Private 変数を定義します。
    'フィールド fldJkyMei の Private 変数を定義します。
    'ラベル Label4 の Private 変数を定義します。
    'フィールド fldJgyNo_01 の Private 変数を定義します。
    'フィールド fldJgyNo_02 の Private 変数を定義します。
    'フィールド fldJgyNo_03 の Private 変数を定義します。
    'フィールド fldJgyNo_04 の Private 変数を定義します。
    'フィールド fldJgyNo_05 の Private 変数を定義します。
    'フィールド fldJgyNo_06 の Private 変数を定義します。
    'フィールド fldJgyNo_07 の Private 変数を定義します。
    'フィールド fldJgyNo_08 の Private 変数を定義します。
    'フィールド fldJgyNo_09 の Private 変数を定義します。
    'フィールド fldJgyNo_10 の Private 変数を定義します。
    'ラベル Label1 の Private 変数を定義します。
    'ラベル Label7 の Private 変数を定義します。
    'フィールド fldTopMonth の Private 変数を定義します。
    'フィールド fldTopYear の Private 変数を定義します。
    'ラベル Label5 の Private 変数を定義します。
    'フィールド fldJgyMei の Private 変数を定義します。
    'ラベル Label9 の Private 変数を定義します。
    'ラベル Label10 の Private 変数を定義します。
    'ラベル Label13 の Private 変数を定義します。
    'ラベル Label12 の Private 変数を定義します。
    'ラベル Label69 の Private 変数を定義します。
    'ラベル Label89 の Private 変数を定義します。
    'ラベル Label90 の Private 変数を定義します。
    'ラベル Label142 の Private 変数を定義します。
    'ラベル Label143 の Private 変数を定義します。
    'ラベル Label144 の Private 変数を定義します。
    'ラベル Label145 の Private 変数を定義します。
    'クラス PageFooter の Private 変数を定義します。
    'ラベル Label32 の Private 変数を定義します。
    'ラベル Label44 の Private 変数を定義します。
    'ラベル Label93 の Private 変数を定義します。
    'ラベル Label103 の Private 変数を定義します。
    'ラインオブジェクト Line14 の Private 変数を定義します。
    'ラベル Label104 の Private 変数を定義します。
    'フィールド fldSKKaisiY の Private 変数を定義します。
    'ラベル Label105 の Private 変数を定義します。
    'フィールド fldSKKaisiM の Private 変数を定義します。
    'ラベル Label106 の Private 変数を定義します。
    'フィールド fldSKKaisiD の Private 変数を定義します。
    'ラベル Label107 の Private 変数を定義します。
    'ラベル Label108 の Private 変数を定義します。
    'ラベル Label109 の Private 変数を定義します。
    'ラベル Label110 の Private 変数を定義します。
    'フィールド fldSK30DtY の Private 変数を定義します。
    'ラベル Label111 の Private 変数を定義します。
    'フィールド fldSK30DtM の Private 変数を定義します。
    'ラベル Label112 の Private 変数を定義します。
    'フィールド fldSK30DtD の Private 変数を定義します。
    'ラベル Label113 の Private 変数を定義します。
    'ラベル Label114 の Private 変数を定義します。
    'ラベル Label115 の Private 変数を定義します。
    'ラベル Label116 の Private 変数を定義します。
    'フィールド fldSKSanNissu の Private 変数を定義します。
    'ラベル Label119 の Private 変数を定義します。
    'ラベル Label121 の Private 変数を定義します。
    'フィールド fldSyokuTkSum の Private 変数を定義します。
    'ラベル Label141 の Private 変数を定義します。
    'フィールド fldNyuinSienSum の Private 変数を定義します。
    'フィールド fldKitakuSienSum の Private 変数を定義します。
    'フィールド fldNtKaigoSum の Private 変数を定義します。
    'ラベル Label146 の Private 変数を定義します。
    'ラベル Label147 の Private 変数を定義します。
    'ラベル Label148 の Private 変数を定義します。
    'ラベル Label149 の Private 変数を定義します。
    'ラベル Label150 の Private 変数を定義します。
    'フィールド fldTINyuSanY の Private 変数を定義します。
    'ラベル Label151 の Private 変数を定義します。
    'フィールド fldTINyuSanM の Private 変数を定義します。
    'ラベル Label152 の Private 変数を定義します。
    'フィールド fldTINyuSanD の Private 変数を定義します。
    'ラベル Label153 の Private 変数を定義します。
    'ラベル Label154 の Private 変数を定義します。
    'ラベル Label155 の Private 変数を定義します。
    'ラベル Label156 の Private 変数を定義します。
    'フィールド fldTITaiY の Private 変数を定義します。
    'ラベル Label157 の Private 変数を定義します。
    'フィールド fldTITaiM の Private 変数を定義します。
    'ラベル Label158 の Private 変数を定義します。
    'フィールド fldTITaiD の Private 変数を定義します。
    'ラベル Label159 の Private 変数を定義します。
    'ラベル Label160 の Private 変数を定義します。
    'ラベル Label161 の Private 変数を定義します。
    'ラベル Label162 の Private 変数を定義します。
    'フィールド fldTITaiSanD の Private 変数を定義します。
    'ラベル Label163 の Private 変数を定義します。
    'ラベル Label164 の Private 変数を定義します。
    'ラベル Label165 の Private 変数を定義します。
    'ラベル Label166 の Private 変数を定義します。
    'ラベル Label167 の Private 変数を定義します。

    ''' <summary>
    ''' 31 is the day count of the longest month, so one detail row per day fits every month.
    ''' Lowering it would drop the last days of 31-day months, for example the 31st of January.
    ''' </summary>
    Private Const MAX_ROWS As Long = 31

    ''' <summary>
    ''' This attribute makes the debugger step over the constructor under Just My Code, so
    ''' breakpoints set in it are not hit while debugging user code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The ActiveReport base must be constructed before InitializeComponent adds sections and
        ' controls to it. Visual Basic requires this call to be the first statement of the
        ' constructor.
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' This override only forwards to the base class. Any resource this class comes to own, such as
    ''' an OleDb connection, must be released here before the base call.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Passing disposing unchanged keeps the standard .NET dispose pattern: True means an
        ' explicit Dispose call, False means a call from the finalizer.
        MyBase.Dispose(disposing)
    End Sub

End Class
