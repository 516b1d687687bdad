' Holds the field references that an ActiveReports report class uses: text boxes, labels, lines,
' and the page header and page footer sections. Each one is declared WithEvents, so a handler
' elsewhere in the partial class that names it in a Handles clause is attached when the field is
' assigned and detached when it is replaced. No object is created here, so every field stays
' Nothing until something assigns it.
Partial Public Class AReportSJ111_04
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' The _02, _03 and _04 suffixes mark parallel rows. Rows _03 and _04 each have the same seven
    ''' boxes (SvcMeiKn, CntKn, TanisuKn, HiyouKn, KrnKyfRec, KrnRyoFtn, KrnJctJse), while row _02
    ''' here has only KrnRyoFtn and KrnJctJse. A column added to one full row must also be added to
    ''' the others to keep them aligned.
    ''' </summary>
    Private WithEvents fldKrnRyoFtn_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKrnJctJse_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcMeiKn_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCntKn_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTanisuKn_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHiyouKn_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKrnKyfRec_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKrnRyoFtn_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKrnJctJse_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSvcMeiKn_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldCntKn_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTanisuKn_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHiyouKn_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKrnKyfRec_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKrnRyoFtn_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKrnJctJse_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label62 As DataDynamics.ActiveReports.Label
	''' <summary>
	''' This SumS set and the SumG set further down match one-to-one across the same six columns:
	''' Cnt, Tanisu, Hiyou, KyfRec, RyoFtn and JctJse.
	''' </summary>
	Private WithEvents fldCntSumS As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTanisuSumS As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHiyouSumS As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfRecSumS As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldRyoFtnSumS As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJctJseSumS As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label63 As DataDynamics.ActiveReports.Label
	''' <summary>
	''' The Tkf set does not follow the sum sets. It has no Tanisu box, uses RiyouFtn where they use
	''' RyoFtn, and adds Syafuku. Code that walks the six sum columns by name cannot reuse the same
	''' list for Tkf.
	''' </summary>
	Private WithEvents fldCntTkf As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label64 As DataDynamics.ActiveReports.Label
	Private WithEvents fldHiyouTkf As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfRecTkf As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldRiyouFtnTkf As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSyafukuTkf As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJctJseTkf As DataDynamics.ActiveReports.TextBox
	Private WithEvents Line4 As DataDynamics.ActiveReports.Line
	Private WithEvents Line7 As DataDynamics.ActiveReports.Line
	Private WithEvents Label65 As DataDynamics.ActiveReports.Label
	Private WithEvents fldCntSumG As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldTanisuSumG As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldHiyouSumG As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldKyfRecSumG As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldRyoFtnSumG As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJctJseSumG As DataDynamics.ActiveReports.TextBox
	''' <summary>
	''' PageHeader and PageFooter are report sections, not controls, so WithEvents lets their
	''' section events, such as Format, be handled by name.
	''' </summary>
	Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
	Private WithEvents Label26 As DataDynamics.ActiveReports.Label
	Private WithEvents Label66 As DataDynamics.ActiveReports.Label
	Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
	Private WithEvents Label20 As DataDynamics.ActiveReports.Label
	Private WithEvents Label21 As DataDynamics.ActiveReports.Label
	''' <summary>
	''' fldJgyNo_01 through fldJgyNo_10 are ten separate boxes with zero-padded two-digit suffixes.
	''' A name built from an index must be padded, for example 3 becomes fldJgyNo_03, and only 1 to
	''' 10 exist.
	''' </summary>
	Private WithEvents fldJgyNo_01 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_02 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_03 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_04 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_05 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_06 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_07 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_08 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_09 As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyNo_10 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label22 As DataDynamics.ActiveReports.Label
	Private WithEvents Label23 As DataDynamics.ActiveReports.Label
	Private WithEvents Label24 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJgyPostCD As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label27 As DataDynamics.ActiveReports.Label
	Private WithEvents Label28 As DataDynamics.ActiveReports.Label
	''' <summary>
	''' The year, month and day are three separate boxes, declared between labels, so a date goes
	''' into three fields instead of one string.
	''' </summary>
	Private WithEvents fldYear1 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label29 As DataDynamics.ActiveReports.Label
	Private WithEvents fldMonth1 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label30 As DataDynamics.ActiveReports.Label
	Private WithEvents fldDay1 As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label31 As DataDynamics.ActiveReports.Label
	Private WithEvents Label32 As DataDynamics.ActiveReports.Label
	Private WithEvents Label33 As DataDynamics.ActiveReports.Label
	Private WithEvents fldSyucyouMei As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label50 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJgyAddress As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldJgyTelephone As DataDynamics.ActiveReports.TextBox
#End Region

End Class
