Partial Public Class AReportSJ121
    Inherits DataDynamics.ActiveReports.ActiveReport

    '''<summary>
    '''fldJgnCyo02_06 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyo02_06 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyo03_01 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyo03_01 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyo03_02 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyo03_02 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyo03_03 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyo03_03 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyo03_04 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyo03_04 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyo03_05 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyo03_05 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyo03_06 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyo03_06 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyo04_01 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyo04_01 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyo04_02 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyo04_02 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyo04_03 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyo04_03 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyo04_04 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyo04_04 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyo04_05 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyo04_05 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyo04_06 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyo04_06 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyoSum_01 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyoSum_01 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyoSum_02 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyoSum_02 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyoSum_03 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyoSum_03 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyoSum_04 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyoSum_04 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyoSum_05 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyoSum_05 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldJgnCyoSum_06 コントロール。
    '''</summary>
    Private WithEvents fldJgnCyoSum_06 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''Label190 コントロール。
    '''</summary>
    Private WithEvents Label190 As DataDynamics.ActiveReports.Label
    '''<summary>
    '''Label171 コントロール。
    '''</summary>
    Private WithEvents Label171 As DataDynamics.ActiveReports.Label
    '''<summary>
    '''Label172 コントロール。
    '''</summary>
    Private WithEvents Label172 As DataDynamics.ActiveReports.Label
    '''<summary>
    '''Label173 コントロール。
    '''</summary>
    Private WithEvents Label173 As DataDynamics.ActiveReports.Label
    '''<summary>
    '''Label174 コントロール。
    '''</summary>
    Private WithEvents Label174 As DataDynamics.ActiveReports.Label
    '''<summary>
    '''Label186 コントロール。
    '''</summary>
    Private WithEvents Label186 As DataDynamics.ActiveReports.Label
    '''<summary>
    '''Label189 コントロール。
    '''</summary>
    Private WithEvents Label189 As DataDynamics.ActiveReports.Label
    '''<summary>
    '''Label175 コントロール。
    '''</summary>
    Private WithEvents Label175 As DataDynamics.ActiveReports.Label
    '''<summary>
    '''Label176 コントロール。
    '''</summary>
    Private WithEvents Label176 As DataDynamics.ActiveReports.Label
    '''<summary>
    '''Label177 コントロール。
    '''</summary>
    Private WithEvents Label177 As DataDynamics.ActiveReports.Label
    '''<summary>
    '''fldAtpJgyGen01_01 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen01_01 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen01_02 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen01_02 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen01_03 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen01_03 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen01_04 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen01_04 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen01_05 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen01_05 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen01_06 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen01_06 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen02_01 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen02_01 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen02_02 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen02_02 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen02_03 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen02_03 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen02_04 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen02_04 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen02_05 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen02_05 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen02_06 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen02_06 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen03_01 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen03_01 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen03_02 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen03_02 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen03_03 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen03_03 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen03_04 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen03_04 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen03_05 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen03_05 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen03_06 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen03_06 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen04_01 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen04_01 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen04_02 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen04_02 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen04_03 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen04_03 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen04_04 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen04_04 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen04_05 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen04_05 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGen04_06 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGen04_06 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGenSum_01 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGenSum_01 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGenSum_02 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGenSum_02 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGenSum_03 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGenSum_03 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGenSum_04 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGenSum_04 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGenSum_05 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGenSum_05 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpJgyGenSum_06 コントロール。
    '''</summary>
    Private WithEvents fldAtpJgyGenSum_06 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpRyoFtn01_01 コントロール。
    '''</summary>
    Private WithEvents fldAtpRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpRyoFtn01_02 コントロール。
    '''</summary>
    Private WithEvents fldAtpRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpRyoFtn01_03 コントロール。
    '''</summary>
    Private WithEvents fldAtpRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpRyoFtn01_04 コントロール。
    '''</summary>
    Private WithEvents fldAtpRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpRyoFtn01_05 コントロール。
    '''</summary>
    Private WithEvents fldAtpRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpRyoFtn01_06 コントロール。
    '''</summary>
    Private WithEvents fldAtpRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpRyoFtn02_01 コントロール。
    '''</summary>
    Private WithEvents fldAtpRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpRyoFtn02_02 コントロール。
    '''</summary>
    Private WithEvents fldAtpRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpRyoFtn02_03 コントロール。
    '''</summary>
    Private WithEvents fldAtpRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpRyoFtn02_04 コントロール。
    '''</summary>
    Private WithEvents fldAtpRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
    '''<summary>
    '''fldAtpRyoFtn02_05 コントロール。
    '''</summary>
    Private WithEvents fldAtpRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
End Class
