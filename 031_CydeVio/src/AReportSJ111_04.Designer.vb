Imports System.Data.SqlClient
Imports System.Runtime.InteropServices

Imports YJComPreview
Imports DordaVo

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportSJ111_04
    Inherits DataDynamics.ActiveReports.ActiveReport

End Class
