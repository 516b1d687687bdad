<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportFJ511

    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " ActiveReports デザイナで生成されたコード "

    ''' <summary>
    ''' Parameterless constructor required by the ActiveReport designer. Keep the
    ''' InitializeComponent call, or the controls declared below stay Nothing.
    ''' </summary>
    Public Sub New()
        ' MyBase.New must be the first statement in a VB constructor, so the base report exists
        ' before InitializeComponent adds controls to it.
        MyBase.New()

        'この呼び出しは、ActiveReport デザイナで必要です。
        InitializeComponent()
    End Sub

    'ActiveReport は Dispose メソッドをオーバーライドしてコンポーネント一覧をクリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' This only forwards to the base. Anything disposable added to this class must be released
        ' here, before this call.
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更してください。
#End Region

#Region "Member(クラス内での共通処理用)"
    ''' <summary>
    ''' Starts as an empty string rather than Nothing.
    ''' </summary>
    Private strCurMonth As String = ""
#End Region
End Class
