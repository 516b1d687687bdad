' Holds the form's state (filter text, month start and end, default times, edit and display modes,
' a contract data set and an event array) and calls InitializeComponent when the form is created.
Option Explicit On

Imports JaldeTro.ClassComEvent
Imports JaldeTro.ClassComEventWin
Imports DordaVo.ClassComProc
Imports YJComWait.ClassComWait
Imports IxtaTix.ClassMasterChk
Imports QuaroVia.ClassNsvr

Partial Public Class FormServiceInput


#Region "変数"
    Private strSQLWhere As String
    '月初　月末
    Private dteMonth1st As DateTime
    Private dteMonthEnd As DateTime
    'デフォルト開始終了時刻
    Private DefStartTime As String
    Private DefEndTime As String
    Private DefKizami As String

    Private EditMode As EditType
    Private DispMode As DataType


    Private EventOff As Boolean '再表示フラグ判定

    Private CalenderSetOn As Boolean

    '契約情報用
    Private dsKeiyaku As DataSet

    '施設用
    Private MonthKasanTani As Integer

    ''' <summary>
    ''' Starts as None, so the result reads None until something assigns it.
    ''' </summary>
    Private ResultEdit As EditResultType = EditResultType.None

#End Region

#Region "イベント定義"
    ''' <summary>
    ''' A Visual Basic array bound of 13 gives fourteen elements, indexed 0 through 13.
    ''' </summary>
    Private ComEvent(13) As JaldeTro.ClassComEvent

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
