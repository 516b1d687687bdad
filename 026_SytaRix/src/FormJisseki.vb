' Declares the controls and per-run state for a Windows Forms screen, plus its constructor and
' disposal. The WithEvents fields hold a city combo box, GrapeCity date pickers with spin buttons,
' a CSV title box, a toolbar, a C1FlexGrid list and two radio buttons. The fields under the Fields
' region hold what one extraction needs: the selected business code, the current month, the
' service type and the CSV lines. Because these fields live on the form, they keep their values
' between runs.
Option Explicit On

Imports GrapeCity.Win.Editors
Imports C1.Win.C1FlexGrid
Imports JaldeTro.ClassComEvent
Imports IxtaTix.ClassComDB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormJisseki
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being WithEvents lets Handles clauses bind to each control, and assigning a new control to a
    ''' field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents ComboCityMei As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCityCD As System.Windows.Forms.Label
    Friend WithEvents LabelJigyoMei As System.Windows.Forms.Label
    Friend WithEvents LabelJigyoCD As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GcDateSvcFrom As GrapeCity.Win.Editors.GcDate
    Friend WithEvents SpinButton1 As GrapeCity.Win.Editors.SpinButton
    Friend WithEvents GcDateSvcTo As GrapeCity.Win.Editors.GcDate
    Friend WithEvents SpinButton2 As GrapeCity.Win.Editors.SpinButton
    Friend WithEvents GcDateRecept As GrapeCity.Win.Editors.GcDate
    Friend WithEvents SpinButton3 As GrapeCity.Win.Editors.SpinButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonShow As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GcTextCSVTitle As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TButtonCSV As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonAllSelect As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonAllCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonEnd As System.Windows.Forms.ToolStripButton
    Friend WithEvents FGridList As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckHelper As System.Windows.Forms.CheckBox
    Friend WithEvents RadioJisseki As System.Windows.Forms.RadioButton
    Friend WithEvents RadioKeikaku As System.Windows.Forms.RadioButton

#Region "フィールド"
    ''' <summary>
    ''' The DataSet is created along with the form, so it is never Nothing, though it has no tables
    ''' until something fills it.
    ''' </summary>
    Dim dsCity As New DataSet                   '自治体コード用データセット
    Dim hPrintProc As Process                   'プレビュー印刷に使う
    Dim EventOff As Boolean = True              'イベントは起動の時はOFFにしておく
    Dim HelperMeiOn As Boolean                  'ヘルパー表示オンオフ
    Dim CSVPath As String = ""                  'CSV出力先パス
    Dim TempPath As String = ""                 'CSV出力先パス
    '前処理で取得すべき情報
    Dim SelJigyoCD As String                    '選択された事業者コード
    Dim strJgSvcIDList As String                '指定された事業者内でのサービスリスト（併用している会社のサービス内容）
    Dim strSikyuID As String                    '取得中のサービスコード
    Dim strCurMonth As String                   '現在抽出中の年月
    Dim SvcSyuruiCD As String                   '現在抽出中のサービス種類コード
    Dim strYoshiki As String                    '様式符号(170500-170600-170700-190600-190700-660600-660700)
    Dim SvcKubun As SvcType                     '現在抽出中のサービス区分（居宅・施設・地域）
    Dim OyaTable As String                      '訪問サービスデータベース名
    Dim KoTable As String                       '訪問サービスデータベース名
    ''' <summary>
    ''' Both arrays stay Nothing until something assigns or ReDims them, so any code that indexes
    ''' them has to size them first.
    ''' </summary>
    Dim KihonRec() As String                    '事業者の基本データ
    Dim CSVLine() As String                     'CSVデータ
    ''' <summary>
    ''' The count starts at zero and is kept from one run to the next unless it is reset.
    ''' </summary>
    Dim DataCount As Integer
    Dim DataNon As Boolean                      'データなしは立つ
#End Region

#Region "ユーザー設定変数(readonly)"
    ''' <summary>
    ''' In VB, (7) declares eight slots, 0 to 7, and every slot stays Nothing until an instance is
    ''' assigned to it.
    ''' </summary>
    Private ComEvent(7) As JaldeTro.ClassComEvent     'ソートとバージョン対応
    '============================================================================
    Private ComDB As New IxtaTix.ClassComDB           'データベース用クラス
    '============================================================================
#End Region

    ''' <summary>
    ''' The WithEvents controls are only usable after InitializeComponent returns, so any setup in
    ''' the constructor must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose still runs when disposing the components
        ' throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects are not
            ' touched, and components can be Nothing when the form has no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
