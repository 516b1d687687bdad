' Declares part of a Windows Forms form: the Dispose override, the control fields exposed with
' WithEvents, state fields for the form, and the constructor. Dispose releases the components
' container only when called with disposing True, then always passes control to the base Form's
' Dispose. The state fields cover edit mode, display mode, month boundary dates, default time
' strings, a DataSet and an edit result, and no code here reads or writes them.
Imports YJcsvn00.FILE_Grp
Imports YJcsvn00.MODULE_Grp
Imports DordaVo.Comp
Imports JaldeTro.ComEventID
Imports YJComWait.G_

'==========================================================================================
'
'　　処理名　：　利用者入力
'        日付　：　2013/07/16
'
'==========================================================================================
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes MyBase.Dispose run even if components.Dispose throws, so the base form
        ' is released either way.
        Try
            ' The disposing check skips the release on a finalizer call, where other managed
            ' objects must not be touched; the Nothing check covers a form that never created a
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event procedures to these controls, and assigning a
    ''' new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents LabelKyufuSum As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents LabelRiyoSeikyuSum As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents LabelHiyoSum As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents LabelServiceSum As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents LabelRiyoFutanSum As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerPacks shapes such as the RectangleShape fields below are drawn only when placed inside
    ''' a ShapeContainer.
    ''' </summary>
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents FGridHiyoMonthList As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ButtonAllDelete As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonEdit As System.Windows.Forms.Button
    Friend WithEvents LabelRiyoFutan As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LabelTanisu As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GcDateTimeTo As GrapeCity.Win.Editors.GcDate
    Friend WithEvents GcDateTimeFrom As GrapeCity.Win.Editors.GcDate
    Friend WithEvents ComboTimeTo As System.Windows.Forms.ComboBox
    Friend WithEvents ComboTimeFrom As System.Windows.Forms.ComboBox
    Friend WithEvents LabelJikanSu As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelServiceCD As System.Windows.Forms.Label
    Friend WithEvents LabelFutanTani As System.Windows.Forms.Label

#Region "メンバ定数"

#End Region

#Region "メンバー変数"
    Dim strSQLWhere As String
    ''' <summary>
    ''' Until assigned, both month dates hold Date.MinValue.
    ''' </summary>
    Dim dteMonth1st As Date
    Dim dteMonthEnd As Date

    ''' <summary>
    ''' These default strings start as Nothing until set.
    ''' </summary>
    Dim DefStartTime As String
    Dim DefEndTime As String
    Dim DefKizami As String

    '編集モード
    Private EditMode As EditType
    Private DispMode As DataType
    '
    Private EventOff As Boolean
    '
    Private CalenderSetOn As Boolean

    ''' <summary>
    ''' Created empty with each form instance, so the field is never Nothing, even before any data
    ''' is loaded.
    ''' </summary>
    Dim dsSvcCD As New DataSet      '契約済サービス
    ''' <summary>
    ''' Starts as EditResultType.None and stays so unless other code changes it.
    ''' </summary>
    Dim ResultEdit As EditResultType = EditResultType.None

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' Bound 4 gives five elements, indices 0 to 4, each Nothing until assigned.
    ''' </summary>
    Dim ComEvent(4) As JaldeTro.ClassComEvent

    ''' <summary>
    ''' The parameterless constructor runs InitializeComponent before any other setup code.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

End Class
