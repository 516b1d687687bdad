' Holds the designer-side part of a Windows Forms form, which builds its controls in the
' constructor and releases its component container on disposal. It also keeps the form's initial
' state: an edit mode starting at TYPE_OFF, two flags, event-helper objects and two empty
' DataSets.
Option Explicit On
Option Strict Off

Imports IxtaTix.TalraliaJyuryo
Imports JaldeTro
Imports DordaVo
Imports IxtaTix

Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Editors.Fields

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormKihon
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placing the base call in Finally lets the form's own disposal run even if disposing
            ' the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelJidouAge As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboZokuGara As System.Windows.Forms.ComboBox
    Friend WithEvents GcIme1 As GrapeCity.Win.Editors.GcIme
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut

#Region "変数宣言"
    Private EditMode As EditType = EditType.TYPE_OFF
    Private ScreenFlg As Boolean = False
    Private EventFlg As Boolean = True

    Private ComPostCDEvent As ClassComPostCDEvent = New ClassComPostCDEvent
    ''' <summary>
    ''' Visual Basic bounds are inclusive, so this holds 13 slots (0–12) and ComKanaEvent holds 4;
    ''' every element stays Nothing until assigned.
    ''' </summary>
    Private ComEvent(12) As ClassComEvent
    Private ComKanaEvent(3) As ClassComKanaEvent

    Private dsJukyu As DataSet = New DataSet
    Private dsZokugara As New DataSet

#End Region

End Class
