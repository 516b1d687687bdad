' Designer-generated partial half of a Windows Forms form that declares its grid, panel, label,
' button, combo and GrapeCity editor controls along with the form-level state the rest of the
' class shares: input flags, page counters, event-suppression switches, DataSets, DataViews and a
' ComEvent array. Construction only runs InitializeComponent, and Dispose releases the components
' container before handing off to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormEdit
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so Handles clauses elsewhere in the class can bind to these controls'
    ''' events.
    ''' </summary>
    Friend WithEvents FGridGoukei As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents FGridSyuukei As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents PanelNissuKanri As System.Windows.Forms.Panel
    Friend WithEvents LabelNissuKanriState As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ButtonInpNissuKanri As System.Windows.Forms.Button
    Friend WithEvents PanelNiccyu As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ComboNiccyuJigyoMei As System.Windows.Forms.ComboBox
    Friend WithEvents GcTextNiccyuJigyoCD As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GcNumberTusyoNissu As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PanelAGen As System.Windows.Forms.Panel
    Friend WithEvents LabelJyukyuAGen As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents LabelJigyoAGen As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PanelTokutei As System.Windows.Forms.Panel
    Friend WithEvents FGridTokutei As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents LabelTokuteiYen As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PanelSyougaiKbn As System.Windows.Forms.Panel
    Friend WithEvents LabelSyougaiKbn As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ButtonReTotal As System.Windows.Forms.Button
    Friend WithEvents PanelJogen As System.Windows.Forms.Panel

    '個別フォーム用変数
    Dim SeikyuInput As Boolean      '請求入力有・無
    Dim JogenInput As Boolean       '上限入力有・無
    Dim KekkaGet As Boolean         '上限管理結果参照

    '取得値
    Dim JogenHeaderID As Integer    '上限管理ヘッダーID
    Dim SQLComWhere As String
    Dim SvcSyuruiList As String = ""   '利用者国保連種類限度額情報

    '現在ページ
    Dim CurPage As Integer = 1      '現在ページ
    ''' <summary>
    ''' Both counters start at 1 rather than 0, so paging begins as page 1 of 1 until they are
    ''' reassigned.
    ''' </summary>
    Dim AllPage As Integer = 1      '総ページ

    '状況制御用
    Dim EditOn As Boolean = False
    Dim EventOff As Boolean = False
    Dim OverFlow As Boolean = False
    Dim AGenAri As Boolean = False

    '事業所選択用
    Dim dsJogenJigyo As New DataSet
    ''' <summary>
    ''' These DataSets are created as the form is constructed, so they are never Nothing; the
    ''' DataViews below have no New and stay Nothing until assigned.
    ''' </summary>
    Dim dsNiccyuJigyo As New DataSet

    '上限対象サービス一覧
    Dim dsGetService As New DataSet

    '入力用データビュー
    Dim dvNissu As DataView
    Dim dvMeisai As DataView
    Dim dvSyukei As DataView

    '閉じるときの取消（例：利用者0件で抜ける時）
    Dim CloseCancel As Boolean = False

    'イベント定義
    Dim ComEvent(9) As JaldeTro.ClassComEvent

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False on the finalizer path, so managed components are released only on
            ' an explicit Dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base Dispose still runs even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
