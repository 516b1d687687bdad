'*************************************************************************************************
'　システム名: ＪＣＫｼｽﾃﾑ
'　サブシステム名: 調書・報告書
'　プログラム名: 青色申告決算書（損益計算書）)
'　プログラム名(ASP.NET版): a_rpt_sj221.aspx
'　作成日: 2013.05.04
'*************************************************************************************************
Option Strict Off
Option Explicit On

Partial Public Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Windows フォーム デザイナで生成されたコード "

    Private WithEvents fldKyfTns04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTns04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfTnsSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label132 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTanTnk01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label133 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTanTnk02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label134 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTanTnk03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label135 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTanTnk04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTanTnk04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label136 As DataDynamics.ActiveReports.Label
    Private WithEvents Label137 As DataDynamics.ActiveReports.Label
    Private WithEvents Line6 As DataDynamics.ActiveReports.Line
    Private WithEvents Label138 As DataDynamics.ActiveReports.Label
    Private WithEvents Line7 As DataDynamics.ActiveReports.Line
    Private WithEvents Label139 As DataDynamics.ActiveReports.Label
    Private WithEvents Line8 As DataDynamics.ActiveReports.Line
    Private WithEvents Label140 As DataDynamics.ActiveReports.Label
    Private WithEvents Line9 As DataDynamics.ActiveReports.Line
    Private WithEvents Label141 As DataDynamics.ActiveReports.Label
    Private WithEvents Line10 As DataDynamics.ActiveReports.Line
    Private WithEvents Label142 As DataDynamics.ActiveReports.Label
    Private WithEvents Line11 As DataDynamics.ActiveReports.Line
    Private WithEvents Label143 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKyfRtu01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line12 As DataDynamics.ActiveReports.Line
    Private WithEvents Line13 As DataDynamics.ActiveReports.Line
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents Line15 As DataDynamics.ActiveReports.Line
    Private WithEvents Line16 As DataDynamics.ActiveReports.Line
    Private WithEvents Line17 As DataDynamics.ActiveReports.Line
    Private WithEvents Label150 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKyfRtu02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label151 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKyfRtu03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label152 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKyfRtu04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRtu04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label153 As DataDynamics.ActiveReports.Label
    Private WithEvents Label144 As DataDynamics.ActiveReports.Label
    Private WithEvents Label145 As DataDynamics.ActiveReports.Label
    Private WithEvents Label146 As DataDynamics.ActiveReports.Label
    Private WithEvents Label147 As DataDynamics.ActiveReports.Label
    Private WithEvents Label148 As DataDynamics.ActiveReports.Label
    Private WithEvents Label149 As DataDynamics.ActiveReports.Label
    Private WithEvents Label154 As DataDynamics.ActiveReports.Label
    Private WithEvents fldHyoTtl01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtl01_04 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
