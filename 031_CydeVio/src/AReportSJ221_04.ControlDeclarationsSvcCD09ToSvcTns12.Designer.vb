Partial Public Class AReportSJ221_04
	Inherits DataDynamics.ActiveReports.ActiveReport

#Region "固有プロパティの定義"
       ''' <summary>
       ''' WithEvents lets Handles clauses attach to these boxes, and assigning a new TextBox to a
       ''' field moves those handlers to it. Dropping WithEvents breaks any Handles clause that
       ''' names a field.
       ''' </summary>
       Private WithEvents fldSvcCD09_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD09_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD09_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD09_05 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD09_06 As DataDynamics.ActiveReports.TextBox

       ''' <summary>
       ''' There are four unit boxes and two count boxes per row, each again indexed by position
       ''' from _01.
       ''' </summary>
       Private WithEvents fldTns09_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldTns09_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldTns09_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldTns09_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldCnt09_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldCnt09_02 As DataDynamics.ActiveReports.TextBox
       ''' <summary>
       ''' There are five service unit boxes per row, kept apart from the unit boxes above.
       ''' </summary>
       Private WithEvents fldSvcTns09_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns09_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns09_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns09_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns09_05 As DataDynamics.ActiveReports.TextBox

       ''' <summary>
       ''' This is the single remarks box for row 9.
       ''' </summary>
       Private WithEvents fldTekiyou09 As DataDynamics.ActiveReports.TextBox

       ''' <summary>
       ''' The two-digit number after the field kind is the detail row, and the number after the
       ''' underscore is the box's position within that row. Rows 10 to 12 repeat the layout of row
       ''' 10, so a change to one row's boxes usually has to be made in each row.
       ''' </summary>
       Private WithEvents fldSvcNxMei10 As DataDynamics.ActiveReports.TextBox
       ''' <summary>
       ''' The six code boxes of a row hold one service code between them, one box per position, in
       ''' order from _01 to _06.
       ''' </summary>
       Private WithEvents fldSvcCD10_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD10_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD10_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD10_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD10_05 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD10_06 As DataDynamics.ActiveReports.TextBox

       Private WithEvents fldTns10_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldTns10_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldTns10_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldTns10_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldCnt10_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldCnt10_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns10_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns10_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns10_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns10_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns10_05 As DataDynamics.ActiveReports.TextBox

       Private WithEvents fldTekiyou10 As DataDynamics.ActiveReports.TextBox

       Private WithEvents fldSvcNxMei11 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD11_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD11_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD11_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD11_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD11_05 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD11_06 As DataDynamics.ActiveReports.TextBox

       Private WithEvents fldTns11_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldTns11_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldTns11_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldTns11_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldCnt11_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldCnt11_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns11_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns11_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns11_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns11_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns11_05 As DataDynamics.ActiveReports.TextBox

       Private WithEvents fldTekiyou11 As DataDynamics.ActiveReports.TextBox

       Private WithEvents fldSvcNxMei12 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD12_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD12_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD12_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD12_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD12_05 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcCD12_06 As DataDynamics.ActiveReports.TextBox

       Private WithEvents fldTns12_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldTns12_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldTns12_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldTns12_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldCnt12_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldCnt12_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns12_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns12_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns12_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldSvcTns12_04 As DataDynamics.ActiveReports.TextBox
#End Region
End Class
