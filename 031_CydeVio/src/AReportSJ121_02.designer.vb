Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.DataSources
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ121_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()


        'ActiveReport はデザイナ サーフェイスをサポートします。コンポーネント作成コードは
        'InitializeComponent プロシージャに格納されます。
        InitializeComponent()


    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
