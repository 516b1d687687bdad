' Tells an unbound ActiveReports report when its data has run out, and declares the text boxes,
' labels and cross-section box the report lays out. Each FetchData raise asks whether another
' record remains. The handler answers by comparing four cursor indexes against the lengths of
' their record arrays, so printing continues until every array has been walked through. The
' handler only reads the indexes and arrays and never moves them, so they must change between
' fetches for EOF to become True. Option Strict Off permits implicit narrowing and late binding
' anywhere in this partial class.
Option Strict Off
Option Explicit On

Partial Public Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Controls are held WithEvents so that handlers can bind to their events with Handles clauses.
    ''' Numbered sets such as fldJkyNo_01 to fldJkyNo_10 are separate controls, not an array, so
    ''' code that fills them must set each suffix by name.
    ''' </summary>
    Private WithEvents fldJctNo_06 As DataDynamics.ActiveReports.TextBox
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
    ''' The _01 to _05 suffixes make five independent boxes, so a value spread across them needs all
    ''' five assigned together.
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
    ''' <summary>
    ''' Page count and page number each use two boxes, _01 and _02, so both boxes of a pair must be
    ''' filled for the figure to appear complete.
    ''' </summary>
    Private WithEvents fldPageCnt_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageCnt_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label184 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label185 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' An ActiveReports CrossSectionBox draws one frame that starts in one report section and ends
    ''' in another, such as a header and its footer.
    ''' </summary>
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox

    ''' <summary>
    ''' Raised once for each record the report requests. Setting eArgs.EOF is the only way this
    ''' handler stops the report, and it does not supply field values itself.
    ''' </summary>
    Private Sub AReportSJ221_02_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        'データの最後に達したかどうか
        If (NissuIdx = NissuRecord.Length) And (MeisaiIdx = MeisaiRecord.Length) And (SyukeiIdx = SyukeiRecord.Length) And (SyoguKaizenIdx = SyoguKaizenRecord.Length) Then
            ' EOF is set only when all four indexes equal their array lengths exactly. Because the
            ' test uses And rather than AndAlso, all four Length reads always run, so each record
            ' array must be non-null here. For example, with NissuRecord of length 3 and NissuIdx
            ' at 3, but MeisaiRecord of length 5 and MeisaiIdx at 4, the test fails.
            eArgs.EOF = True
        Else
            ' Any array not yet fully consumed keeps the report fetching. An index that has moved
            ' past its array's length also lands here, so such an index would hold EOF at False.
            eArgs.EOF = False
        End If

    End Sub
End Class
