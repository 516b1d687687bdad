Partial Public Class AReportSJ131_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "フィールド定義(ClassNK)"

    ''' <summary>
    ''' Every control here is declared WithEvents so that any part of this partial class can
    ''' attach handlers with a Handles clause. Each field stays Nothing until an instance is
    ''' assigned, so reading one earlier throws a NullReferenceException.
    ''' </summary>
    Private WithEvents fldNKJgyNo_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label190 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNKNissuu_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNKNissuu_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label191 As DataDynamics.ActiveReports.Label
    Private WithEvents Line30 As DataDynamics.ActiveReports.Line
    Private WithEvents Label144 As DataDynamics.ActiveReports.Label
    Private WithEvents Label145 As DataDynamics.ActiveReports.Label
    Private WithEvents Label146 As DataDynamics.ActiveReports.Label
    Private WithEvents Label147 As DataDynamics.ActiveReports.Label
    Private WithEvents Label148 As DataDynamics.ActiveReports.Label
    Private WithEvents Label149 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' These names are shared by every file of this partial class. Renaming or removing a field
    ''' here breaks, at compile time, any other part that refers to it.
    ''' </summary>
    Private WithEvents fldHyoTtlSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldHyoTtlSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label157 As DataDynamics.ActiveReports.Label
    Private WithEvents Label158 As DataDynamics.ActiveReports.Label
    Private WithEvents Label159 As DataDynamics.ActiveReports.Label
    Private WithEvents Label160 As DataDynamics.ActiveReports.Label
    Private WithEvents Label161 As DataDynamics.ActiveReports.Label
    Private WithEvents Label162 As DataDynamics.ActiveReports.Label
    Private WithEvents Label164 As DataDynamics.ActiveReports.Label
    Private WithEvents Label165 As DataDynamics.ActiveReports.Label
    Private WithEvents Label166 As DataDynamics.ActiveReports.Label
    Private WithEvents Label167 As DataDynamics.ActiveReports.Label
    Private WithEvents Label168 As DataDynamics.ActiveReports.Label
    Private WithEvents Label169 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Assigning a new instance to a WithEvents field moves its Handles-bound handlers from the
    ''' old control to the new one. Swapping a control at run time therefore keeps its events
    ''' wired.
    ''' </summary>
    Private WithEvents fldJgnCyoSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyoSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCyoRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgkRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label193 As DataDynamics.ActiveReports.Label
    Private WithEvents Label194 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The fields are Private, so only code in this class, across all of its partial files, can
    ''' reach them. Code outside the report cannot set these values directly.
    ''' </summary>
    Private WithEvents fldDecRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtn02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldDecRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label176 As DataDynamics.ActiveReports.Label
    Private WithEvents fldRcpKigKyf01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRcpKigKyf01_02 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
