Partial Public Class AReportSJ221_03
       Inherits DataDynamics.ActiveReports.ActiveReport

#Region "デザイナー変数"
       ''' <summary>
       ''' Each name encodes row then column, so fldJgkRyoFtn01_03 is row 01, column 03. Rows run
       ''' 01 to 04 and columns 01 to 06, so renaming one field breaks that pattern for any code
       ''' that addresses the grid by suffix. WithEvents lets handlers in this class attach to a
       ''' field with a Handles clause.
       ''' </summary>
       Private WithEvents fldJgkRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn02_06 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn03_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn03_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn03_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn03_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn03_05 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn03_06 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn04_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn04_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn04_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn04_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn04_05 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtn04_06 As DataDynamics.ActiveReports.TextBox
       ''' <summary>
       ''' The Sum fields reuse the six column suffixes of the grid above, one per column. Adding a
       ''' column to rows 01 to 04 therefore needs a matching Sum field with the same suffix.
       ''' </summary>
       Private WithEvents fldJgkRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldJgkRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
       ''' <summary>
       ''' This block has the same shape as the fldJgkRyoFtn block: four rows of six columns plus a
       ''' Sum row. Code that pairs the two blocks by suffix stays aligned only while both keep
       ''' this shape.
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
       Private WithEvents fldDecRyoFtn03_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtn03_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtn03_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtn03_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtn03_05 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtn03_06 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtn04_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtn04_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtn04_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtn04_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtn04_05 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtn04_06 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtnSum_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtnSum_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtnSum_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtnSum_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtnSum_05 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldDecRyoFtnSum_06 As DataDynamics.ActiveReports.TextBox
       ''' <summary>
       ''' These fields follow the same row_column suffix scheme. Unlike the two blocks above, no
       ''' Sum fields are declared for them, so code that walks every block expecting a Sum row
       ''' must treat this one separately.
       ''' </summary>
       Private WithEvents fldRcpKigKyf01_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldRcpKigKyf01_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldRcpKigKyf01_03 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldRcpKigKyf01_04 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldRcpKigKyf01_05 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldRcpKigKyf01_06 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldRcpKigKyf02_01 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldRcpKigKyf02_02 As DataDynamics.ActiveReports.TextBox
       Private WithEvents fldRcpKigKyf02_03 As DataDynamics.ActiveReports.TextBox
#End Region

   End Class
