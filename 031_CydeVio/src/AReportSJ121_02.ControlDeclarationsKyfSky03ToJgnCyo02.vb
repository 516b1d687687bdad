Partial Public Class AReportSJ121_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Controls"
    ''' <summary>
    ''' WithEvents lets Handles clauses in any file of this partial class bind to these controls.
    ''' Assigning a new instance to one of these fields moves its handlers to that instance and
    ''' detaches them from the old one.
    ''' </summary>
    Private WithEvents fldKyfSky03_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each of these fields stays Nothing until an instance is assigned to it. Any code in another
    ''' file of this partial class that reads a field before then gets a NullReferenceException, and
    ''' a Handles clause on it stays unbound until then.
    ''' </summary>
    Private WithEvents fldKyfSky03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky03_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The KyfSky04 row reuses the same column suffixes 01 to 06 as the KyfSky03 row above it. Code
    ''' that composes names can therefore step the row number from 03 to 04 and keep the column loop
    ''' unchanged.
    ''' </summary>
    Private WithEvents fldKyfSky04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfSky04_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line18 to Line23 are six Line controls. Their bare running numbers do not follow the row and
    ''' column suffix pattern of the text boxes, so a name built from row and column numbers can
    ''' never reach them.
    ''' </summary>
    Private WithEvents Line18 As DataDynamics.ActiveReports.Line
    Private WithEvents Line19 As DataDynamics.ActiveReports.Line
    Private WithEvents Line20 As DataDynamics.ActiveReports.Line
    Private WithEvents Line21 As DataDynamics.ActiveReports.Line
    Private WithEvents Line22 As DataDynamics.ActiveReports.Line
    Private WithEvents Line23 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Label157 to Label163 are seven consecutive labels. Label164 continues the sequence further
    ''' down, so inserting a label here means renumbering the later ones or breaking the contiguous
    ''' run.
    ''' </summary>
    Private WithEvents Label157 As DataDynamics.ActiveReports.Label
    Private WithEvents Label158 As DataDynamics.ActiveReports.Label
    Private WithEvents Label159 As DataDynamics.ActiveReports.Label
    Private WithEvents Label160 As DataDynamics.ActiveReports.Label
    Private WithEvents Label161 As DataDynamics.ActiveReports.Label
    Private WithEvents Label162 As DataDynamics.ActiveReports.Label
    Private WithEvents Label163 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Each name ends in a row number and then a column number, and every row here has six columns,
    ''' like the rows above. Any code that builds control names from these numbers relies on the
    ''' pattern staying intact.
    ''' </summary>
    Private WithEvents fldKyfRyoFtn01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKyfRyoFtn04_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line24 to Line28 continue the running numbers straight on from Line23. Line29 appears
    ''' separately after Label169, so these numbers do not show the order in which the fields are
    ''' declared.
    ''' </summary>
    Private WithEvents Line24 As DataDynamics.ActiveReports.Line
    Private WithEvents Line25 As DataDynamics.ActiveReports.Line
    Private WithEvents Line26 As DataDynamics.ActiveReports.Line
    Private WithEvents Line27 As DataDynamics.ActiveReports.Line
    Private WithEvents Line28 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Label164 to Label169 are six labels in a row, and Label170 follows after Line29. Like the
    ''' Line fields, they carry only a running number and no row or column part.
    ''' </summary>
    Private WithEvents Label164 As DataDynamics.ActiveReports.Label
    Private WithEvents Label165 As DataDynamics.ActiveReports.Label
    Private WithEvents Label166 As DataDynamics.ActiveReports.Label
    Private WithEvents Label167 As DataDynamics.ActiveReports.Label
    Private WithEvents Label168 As DataDynamics.ActiveReports.Label
    Private WithEvents Label169 As DataDynamics.ActiveReports.Label
    Private WithEvents Line29 As DataDynamics.ActiveReports.Line
    Private WithEvents Label170 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The JgnCyo group uses the same two-digit row then column suffix and starts again at row 01.
    ''' For example, fldJgnCyo01_03 names row 1, column 3 of this group, not the third field
    ''' overall.
    ''' </summary>
    Private WithEvents fldJgnCyo01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo01_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The JgnCyo02 row is declared here with suffixes _01 through _05. Code that composes names
    ''' for this row finds matching fields only within that range.
    ''' </summary>
    Private WithEvents fldJgnCyo02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgnCyo02_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' All fields in this region are Private. Only code in this class's own partial files can use
    ''' them directly, and anything outside the class reaches the controls only through whatever the
    ''' class itself exposes.
    ''' </summary>
    Private WithEvents fldJgnCyo02_05 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
