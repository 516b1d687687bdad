Option Strict Off
Option Explicit On

Partial Public Class AReportJ0301
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "レポートコントロール変数"
#End Region


End Class
