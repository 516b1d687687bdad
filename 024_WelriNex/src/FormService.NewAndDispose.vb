' Holds the form's shared state (flags, selected service code and name, kana search and event
' handlers, two DataSets), builds the designer controls on construction, and on disposal releases
' designer components before the base form.
Option Explicit On

Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports JaldeTro
Imports GrapeCity.Win.Editors

Partial Public Class FormService
    Inherits System.Windows.Forms.Form

    Private EventFlg As Boolean = True  '選択行変更イベントの実行判断フラグ ※Gridのイベント処理中に実行しない
    Private SaveFlg As Boolean = False  'スプレッドの項目に変更があったか？


    'サービス利用日数CDの選択行保持用
    Dim SelectServiceCD As String = ""
    Dim SelectServiceName As String = ""
    ''' <summary>
    ''' Starts as "00" rather than empty, unlike the current selection fields.
    ''' </summary>
    Dim SelectOldServiceCD As String = "00"

    'かな検索用
    Private ComKanaEvent As New ClassComKanaEvent

    'イベントクラス
    Private ComEvent(177) As ClassComEvent


    'DB
    Dim dsService As New DataSet
    Dim dsHontaiSisetu As New DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose, not from the finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
