Option Strict Off
Option Explicit On

Imports YJComPreview
Imports IxtaTix

Imports YJComWait
Imports System.Drawing.Printing

Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Each field name is prefix, two-digit row number, then underscore and column number. For
    ''' example, fldSvcCD03_02 is the second SvcCD column of row 03, and fldTekiyou03 is that row's
    ''' single remarks field.
    ''' </summary>
    Private WithEvents fldTns01_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Because these fields are declared WithEvents, a method of this class can name any of them in
    ''' a Handles clause, and assigning a different TextBox to a field moves those handlers from the
    ''' old instance to the new one.
    ''' </summary>
    Private WithEvents fldCnt01_01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Under the naming rule above, fldCnt01_02 is the second Cnt column of row 01, not a Cnt field
    ''' of a second row.
    ''' </summary>
    Private WithEvents fldCnt01_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Each row has five SvcTns columns, _01 to _05, one fewer than SvcCD, so code that pairs these
    ''' two groups by column number must not expect an SvcTns _06.
    ''' </summary>
    Private WithEvents fldSvcTns01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns01_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' fldTekiyou01 has no column suffix because each row has exactly one remarks field. It closes
    ''' row 01, and the next declaration opens row 02.
    ''' </summary>
    Private WithEvents fldTekiyou01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Every full row declares the same set: one SvcNxMei, six SvcCD, four Tns, two Cnt, five
    ''' SvcTns and one Tekiyou. Rows 02 to 04 each have exactly these 19 fields. A column added to
    ''' one row must be added with the same suffix to every row, or the rows stop matching.
    ''' </summary>
    Private WithEvents fldSvcNxMei02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' SvcCD is the widest group, running from _01 to _06, while Tns stops at _04. A column index
    ''' taken from one group is therefore not always valid in another.
    ''' </summary>
    Private WithEvents fldSvcCD02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD02_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Tns sits between SvcCD and Cnt in every full row, and declarations keep that same group
    ''' order row after row.
    ''' </summary>
    Private WithEvents fldTns02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns02_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The column number restarts at 01 for each group, so the two Cnt columns are always _01 and
    ''' _02, whatever their position in the row.
    ''' </summary>
    Private WithEvents fldCnt02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt02_02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 02's SvcTns block starts here, so fldSvcTns02_03 is the third of its five SvcTns
    ''' columns.
    ''' </summary>
    Private WithEvents fldSvcTns02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns02_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' fldTekiyou02 ends row 02 as its nineteenth field. The count comes from 1 SvcNxMei plus 6
    ''' SvcCD plus 4 Tns plus 2 Cnt plus 5 SvcTns plus 1 Tekiyou.
    ''' </summary>
    Private WithEvents fldTekiyou02 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Like Tekiyou, SvcNxMei has no column suffix and appears once per row. Each row opens with
    ''' it, directly ahead of its SvcCD block.
    ''' </summary>
    Private WithEvents fldSvcNxMei03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns03_04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' In row 03, fldCnt03_01 and fldCnt03_02 come after the four Tns columns, matching the
    ''' position of the Cnt pair in row 02.
    ''' </summary>
    Private WithEvents fldCnt03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 04 repeats row 02's suffixes with 04 substituted. For example, fldSvcTns04_05 is row
    ''' 04's last SvcTns column, just as fldSvcTns02_05 is in row 02.
    ''' </summary>
    Private WithEvents fldSvcNxMei04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD04_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTns04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldCnt04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcTns04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTekiyou04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Row 05 opens the same way, with its SvcNxMei field followed by SvcCD columns counted from
    ''' _01.
    ''' </summary>
    Private WithEvents fldSvcNxMei05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSvcCD05_05 As DataDynamics.ActiveReports.TextBox
End Class
