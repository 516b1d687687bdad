' Gives an ActiveReports report its declared layout controls and its end-of-data test. The report
' runs without a bound data source, so it raises FetchData once per record. The handler keeps
' answering "not finished" until three record arrays, NissuRecord, MeisaiRecord and SyukeiRecord,
' have each been walked to their end by the index paired with them. Those arrays and indices are
' shared state of the class that the fetch test only reads.
Partial Public Class AReportSJ221_03
    Inherits DataDynamics.ActiveReports.ActiveReport

	''' <summary>
	''' The labels and text boxes below are the report's layout controls, declared WithEvents so
	''' that handlers can be attached to their events. Groups with numbered suffixes such as _01 to
	''' _10 are separate boxes, each addressed on its own.
	''' </summary>
	Private WithEvents Label63 As DataDynamics.ActiveReports.Label
	Private WithEvents fldYear_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldYear_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label64 As DataDynamics.ActiveReports.Label
	Private WithEvents fldMonth_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldMonth_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label65 As DataDynamics.ActiveReports.Label
	Private WithEvents Label66 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJkyNo_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_07 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_08 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_09 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJkyNo_10 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label68 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJkyMei As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label69 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJidouMei As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoS_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoS_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoS_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoS_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoS_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoS_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoS_07 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoS_08 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoS_09 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoS_10 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyMeiS As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label70 As DataDynamics.ActiveReports.Label
	Private WithEvents fldChiikiKbn As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label72 As DataDynamics.ActiveReports.Label
	''' <summary>
	''' The five numbered boxes in this group and the five in fldKekkaGaku form fixed-width runs, so
	''' a value laid into them needs one part per box.
	''' </summary>
	Private WithEvents fldRyoFtnJgn_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldRyoFtnJgn_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldRyoFtnJgn_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldRyoFtnJgn_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldRyoFtnJgn_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label74 As DataDynamics.ActiveReports.Label
	Private WithEvents Label75 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJgyNoK_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoK_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoK_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoK_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoK_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoK_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoK_07 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoK_08 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoK_09 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNoK_10 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label76 As DataDynamics.ActiveReports.Label
	Private WithEvents fldKekka As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label77 As DataDynamics.ActiveReports.Label
	Private WithEvents fldKekkaGaku_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKekkaGaku_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKekkaGaku_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKekkaGaku_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKekkaGaku_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label78 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJgyMeiK As DataDynamics.ActiveReports.TextBox
	Private WithEvents LabelYoshiki As DataDynamics.ActiveReports.Label
	Private WithEvents fldPageCnt_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldPageCnt_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label184 As DataDynamics.ActiveReports.Label
	Private WithEvents fldPageNo_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldPageNo_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label185 As DataDynamics.ActiveReports.Label
	Private WithEvents Label156 As DataDynamics.ActiveReports.Label
	''' <summary>
	''' The cross-section box is the only control here of its kind, and it is not a text or label
	''' control.
	''' </summary>
	Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox

	'帳票出力時のデータ取得処理（FetchData)
	Private Sub AReportSJ221_03_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
		' All three cursors must sit exactly at their array's Length to end the report. For
		' example, with NissuRecord.Length 3 and NissuIdx 3, MeisaiRecord.Length 5 and MeisaiIdx
		' 5, but SyukeiRecord.Length 2 and SyukeiIdx 1, the test fails and another record is
		' requested. Once SyukeiIdx reaches 2, EOF becomes True. If every array is empty and every
		' index is 0, the report ends on the first fetch with no records. Because And evaluates
		' all three comparisons, each array must be non-Nothing before the first fetch, or reading
		' its Length throws.
		If NissuIdx = NissuRecord.Length And MeisaiIdx = MeisaiRecord.Length And SyukeiIdx = SyukeiRecord.Length Then
			' Setting EOF to True tells ActiveReports that no record is supplied on this call, so
			' the run stops here.
			eArgs.EOF = True
		Else
			' EOF is written on every call, so each fetch gives an explicit answer and the report
			' asks for one more record.
			eArgs.EOF = False
		End If
	End Sub
End Class
