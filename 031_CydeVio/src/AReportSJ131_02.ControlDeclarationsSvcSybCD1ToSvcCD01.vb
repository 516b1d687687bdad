' Declares the controls of an ActiveReports report: a Detail section plus labels and text boxes,
' each held in a private WithEvents field. Because they are WithEvents, any handler bound with a
' Handles clause to one of these fields stays attached when the field is given a new instance.
' Each field is Nothing until assigned, so code that reads a control must run after it has been
' set. The text boxes follow a fixed naming pattern: two blocks indexed 1 and 2 hold matching
' fields, and most boxes come in _01/_02 pairs. A closing group of six boxes uses the 01 suffix
' instead of the block index.
Partial Public Class AReportSJ131_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    'ActiveReportsのデザイナで設定されたオブジェクト
	Private WithEvents Detail As DataDynamics.ActiveReports.Detail
	Private WithEvents Label79 As DataDynamics.ActiveReports.Label
	''' <summary>
	''' Each text box in a block has a twin that shares its base name and differs only in the _01 or
	''' _02 suffix, so code that reaches these controls by name has to treat both suffixes alike.
	''' </summary>
	Private WithEvents fldSvcSybCD1_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcSybCD1_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label80 As DataDynamics.ActiveReports.Label
	Private WithEvents Label81 As DataDynamics.ActiveReports.Label
	''' <summary>
	''' The S-marked year, month and day pairs, and the E-marked pairs further down, keep the same
	''' year, month, day order. Each pair has a label declared just before it, so the label and box
	''' sequence can be read as one line of output.
	''' </summary>
	Private WithEvents fldYearS1_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldYearS1_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label82 As DataDynamics.ActiveReports.Label
	Private WithEvents fldMonthS1_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldMonthS1_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label83 As DataDynamics.ActiveReports.Label
	Private WithEvents fldDayS1_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldDayS1_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label84 As DataDynamics.ActiveReports.Label
	Private WithEvents Label85 As DataDynamics.ActiveReports.Label
	Private WithEvents Label86 As DataDynamics.ActiveReports.Label
	Private WithEvents fldYearE1_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldYearE1_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label87 As DataDynamics.ActiveReports.Label
	Private WithEvents fldMonthE1_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldMonthE1_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label88 As DataDynamics.ActiveReports.Label
	Private WithEvents fldDayE1_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldDayE1_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label89 As DataDynamics.ActiveReports.Label
	Private WithEvents Label90 As DataDynamics.ActiveReports.Label
	''' <summary>
	''' Each block closes with the Nyuin pair and then the Gaihaku pair, with one label declared
	''' ahead of each pair.
	''' </summary>
	Private WithEvents fldNyuin1_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldNyuin1_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label91 As DataDynamics.ActiveReports.Label
	Private WithEvents fldGaihaku1_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldGaihaku1_02 As DataDynamics.ActiveReports.TextBox
	''' <summary>
	''' From here the first block repeats with index 2 in place of 1, in the same order: service
	''' code pair, start date, end date, Nyuin, Gaihaku. Adding or renaming a field in one block
	''' leaves the two blocks out of step unless the other block is changed to match.
	''' </summary>
	Private WithEvents fldSvcSybCD2_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcSybCD2_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label92 As DataDynamics.ActiveReports.Label
	Private WithEvents Label93 As DataDynamics.ActiveReports.Label
	Private WithEvents fldYearS2_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldYearS2_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label94 As DataDynamics.ActiveReports.Label
	Private WithEvents fldMonthS2_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldMonthS2_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label95 As DataDynamics.ActiveReports.Label
	Private WithEvents fldDayS2_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldDayS2_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label96 As DataDynamics.ActiveReports.Label
	Private WithEvents Label97 As DataDynamics.ActiveReports.Label
	Private WithEvents Label98 As DataDynamics.ActiveReports.Label
	Private WithEvents fldYearE2_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldYearE2_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label99 As DataDynamics.ActiveReports.Label
	Private WithEvents fldMonthE2_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldMonthE2_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label100 As DataDynamics.ActiveReports.Label
	Private WithEvents fldDayE2_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldDayE2_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label101 As DataDynamics.ActiveReports.Label
	Private WithEvents Label102 As DataDynamics.ActiveReports.Label
	Private WithEvents fldNyuin2_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldNyuin2_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label103 As DataDynamics.ActiveReports.Label
	Private WithEvents fldGaihaku2_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldGaihaku2_02 As DataDynamics.ActiveReports.TextBox
	''' <summary>
	''' Seven labels are declared in a row here with no text box between them, unlike the
	''' label-then-box order used above.
	''' </summary>
	Private WithEvents Label116 As DataDynamics.ActiveReports.Label
	Private WithEvents Label117 As DataDynamics.ActiveReports.Label
	Private WithEvents Label118 As DataDynamics.ActiveReports.Label
	Private WithEvents Label119 As DataDynamics.ActiveReports.Label
	Private WithEvents Label120 As DataDynamics.ActiveReports.Label
	Private WithEvents Label121 As DataDynamics.ActiveReports.Label
	Private WithEvents Label122 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldSvcNxMei01 is a single box, while fldSvcCD01 is split across five boxes numbered _01 to
    ''' _05 rather than the two-box pairs used above. Code that fills or reads this group by suffix
    ''' must run from 01 through 05.
    ''' </summary>
    Private WithEvents fldSvcNxMei01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD01_05 As DataDynamics.ActiveReports.TextBox

End Class
