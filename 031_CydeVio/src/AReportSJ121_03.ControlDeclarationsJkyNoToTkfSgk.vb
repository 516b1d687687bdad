' Holds text boxes and labels of an ActiveReports report as private WithEvents fields of this
' partial class, so any part of the class can fill them or handle their events through Handles
' clauses. Each field stays Nothing until a control is assigned to it, and touching a property
' before then raises NullReferenceException. Assigning a different control to a WithEvents field
' moves any Handles-bound handlers from the old control to the new one.
Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' The numbered suffixes mark ordered series of separate text boxes, not an array. Code that
    ''' fills a series must name each field in turn, and adding or removing a member means changing
    ''' every place that lists the series.
    ''' </summary>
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
    ''' <summary>
    ''' This series runs from _01 to _10, ten fields. Loops or index maps written for it must stay
    ''' at ten entries.
    ''' </summary>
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
    Private WithEvents Label71 As DataDynamics.ActiveReports.Label

    Private WithEvents fldATypGenJ As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label72 As DataDynamics.ActiveReports.Label

    ''' <summary>
    ''' This series has five members, not ten. Code reused from the ten-member series must be cut
    ''' down to match, or it will refer to fields that do not exist.
    ''' </summary>
    Private WithEvents fldRyoFtnJgn_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldRyoFtnJgn_05 As DataDynamics.ActiveReports.TextBox

    Private WithEvents Label73 As DataDynamics.ActiveReports.Label

    Private WithEvents fldATypGenR As DataDynamics.ActiveReports.TextBox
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
    ''' <summary>
    ''' Five members again, the same count as the series above. Keep any shared loop bounds in step
    ''' if either series changes length.
    ''' </summary>
    Private WithEvents fldKekkaGaku_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_02 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldKekkaGaku_03 As DataDynamics.ActiveReports.TextBox

    Private WithEvents fldKekkaGaku_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_05 As DataDynamics.ActiveReports.TextBox

    Private WithEvents Label78 As DataDynamics.ActiveReports.Label

    Private WithEvents fldJgyMeiK As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Unlike the numbered labels around it, this label has a descriptive name. Any code that names
    ''' labels directly must use this name exactly.
    ''' </summary>
    Private WithEvents LabelYoshiki As DataDynamics.ActiveReports.Label
    Private WithEvents Label179 As DataDynamics.ActiveReports.Label
    Private WithEvents Label180 As DataDynamics.ActiveReports.Label
    Private WithEvents Label181 As DataDynamics.ActiveReports.Label
    Private WithEvents Label182 As DataDynamics.ActiveReports.Label
    Private WithEvents Label183 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The series from here to the end differ in length: four, two, five and one members. Each
    ''' needs its own bounds rather than a shared count.
    ''' </summary>
    Private WithEvents fldTkfNgk_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfNgk_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfNgk_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfNgk_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfNis_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfNis_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This is the only member of its series, yet it still carries the _01 suffix. Code must use
    ''' that exact name.
    ''' </summary>
    Private WithEvents fldTkfSgk_01 As DataDynamics.ActiveReports.TextBox
End Class
