' Declares the service input form's screen state (month bounds, grid time defaults, edit and
' display modes, event flags) and the Dispose override that releases the designer's component
' container.
Option Explicit On


Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Editors.Fields

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    '画面変数
    Private strSQLWhere As String                      '条件式
    Private dteMonth1st As Date                        '表示月の1日
    Private dteMonthEnd As Date                        '表示月の月末
    Private DefStartTime As String                     'データグリッドの初期開始時間
    Private DefEndTime As String                       'データグリッドの初期終了時間
    Private DefKizami As String                        'データグリッドの時間刻み
    Private EditMode As EditType                       '編集タイプ（新規作成、編集）
    Private DispMode As DataType                       '表示タイプ（スケジュール、実績）
    Private KonetuMonthUmu As Integer = 0              '「月を設定するか否か」、「同一提供開始時間」のFlag （通常０：１する）
    Private EventOff As Boolean                        'イベントオフ
    Private CalenderSetOn As Boolean                   'カレンダー操作中オフ
    Private MonthKasanTani As Integer                  '月内の加算単位
    Private ResultEdit As EditResultType = EditResultType.None  '編集終了時の結果（カレンダーから変更したためのスケジュールリロード使用場合のみ）
    ''' <summary>
    ''' Declared with upper bound 8, so the array holds nine slots, indices 0 to 8.
    ''' </summary>
    Private ComEvent(8) As JaldeTro.ClassComEvent    'コメントイベント

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only on an explicit dispose: when disposing is False
            ' (finalizer path) or the container is Nothing, it is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if releasing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
