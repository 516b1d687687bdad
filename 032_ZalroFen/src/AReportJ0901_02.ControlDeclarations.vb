Imports IxtaTix.param_proc
Imports YJComPreview.ParamPreview
Imports YJComWait.WaitCount
Imports DordaVo.MBMisc
Imports DordaVo.PreProc
Imports DordaVo.PrintProc
Imports DordaVo.CommonProc

Partial Public Class AReportJ0901_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' WithEvents lets methods of this class handle these controls' events with a Handles clause.
    ''' Assigning a different control to a field moves those handlers onto the new control and off
    ''' the old one.
    ''' </summary>
    Private WithEvents fldKnsDayTnk As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' fldKnsMonTnk, like every TextBox field in this list, is an ActiveReports TextBox, so what it
    ''' prints comes from its DataField binding or from code that sets its Text or Value; the Label
    ''' fields hold the captions placed around those values.
    ''' </summary>
    Private WithEvents fldKnsMonTnk As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Label83 through Label90 and Label142 are reached only through these names; each field stays
    ''' Nothing until a control object is assigned to it, so reading or setting a property before
    ''' that raises a NullReferenceException.
    ''' </summary>
    Private WithEvents Label83 As DataDynamics.ActiveReports.Label
    Private WithEvents Label84 As DataDynamics.ActiveReports.Label
    Private WithEvents Label85 As DataDynamics.ActiveReports.Label
    Private WithEvents Label86 As DataDynamics.ActiveReports.Label
    Private WithEvents Label87 As DataDynamics.ActiveReports.Label
    Private WithEvents Label88 As DataDynamics.ActiveReports.Label
    Private WithEvents Label89 As DataDynamics.ActiveReports.Label
    Private WithEvents Label90 As DataDynamics.ActiveReports.Label
    Private WithEvents Label142 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' ActiveReports prints the page footer section at the bottom of every page, so the controls
    ''' placed in it repeat on each page.
    ''' </summary>
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' Every field from here to the end is a control typed as Label, TextBox or Line; PageFooter
    ''' above is the only section-typed field in this list.
    ''' </summary>
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldNyuinGhSum and the other fields ending in Sum are separate TextBox controls, so each
    ''' one's value is set on its own; a Handles clause names its field directly, so renaming a
    ''' field means changing every handler and reference that uses it.
    ''' </summary>
    Private WithEvents fldNyuinGhSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label91 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNyuinSienSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label92 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyhBrfSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label94 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyhLncSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label95 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyhSprSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label96 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKnsDaySum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label97 As DataDynamics.ActiveReports.Label
    Private WithEvents Label98 As DataDynamics.ActiveReports.Label
    Private WithEvents Label99 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldSyhGak, fldKnsGak and fldJipGak are three more TextBox controls, each declared next to a
    ''' Label field of its own, and nothing in these declarations links their values.
    ''' </summary>
    Private WithEvents fldSyhGak As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label100 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKnsGak As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label101 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJipGak As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label102 As DataDynamics.ActiveReports.Label
    Private WithEvents Label103 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Line14 is the only Line control in this list; it draws a segment between its X1,Y1 and X2,Y2
    ''' points and holds no data.
    ''' </summary>
    Private WithEvents Line14 As DataDynamics.ActiveReports.Line
    Private WithEvents Label122 As DataDynamics.ActiveReports.Label
    Private WithEvents Label123 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldTINyuSanY, fldTINyuSanM and fldTINyuSanD are three distinct TextBox controls with Label
    ''' fields declared between them, so each part is filled on its own and blanking one leaves the
    ''' other two unchanged.
    ''' </summary>
    Private WithEvents fldTINyuSanY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label124 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTINyuSanM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label125 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTINyuSanD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label126 As DataDynamics.ActiveReports.Label
    Private WithEvents Label127 As DataDynamics.ActiveReports.Label
    Private WithEvents Label128 As DataDynamics.ActiveReports.Label
    Private WithEvents Label129 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldTITaiY, fldTITaiM and fldTITaiD repeat the three-box pattern above, and fldTITaiSanY/M/D
    ''' further down repeat it again.
    ''' </summary>
    Private WithEvents fldTITaiY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label130 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label131 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label132 As DataDynamics.ActiveReports.Label
    Private WithEvents Label133 As DataDynamics.ActiveReports.Label
    Private WithEvents Label134 As DataDynamics.ActiveReports.Label
    Private WithEvents Label135 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiSanY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label136 As DataDynamics.ActiveReports.Label
    Private WithEvents Label137 As DataDynamics.ActiveReports.Label
    Private WithEvents Label138 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiSanM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label139 As DataDynamics.ActiveReports.Label
    Private WithEvents fldTITaiSanD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label140 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldDonichiSienSum follows the same Sum-name pattern as the boxes near the PageFooter field
    ''' but is declared apart from them, after the fldTITaiSan boxes.
    ''' </summary>
    Private WithEvents fldDonichiSienSum As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label143 As DataDynamics.ActiveReports.Label
    Private WithEvents Label141 As DataDynamics.ActiveReports.Label
    Private WithEvents Label144 As DataDynamics.ActiveReports.Label
    Private WithEvents Label145 As DataDynamics.ActiveReports.Label
    Private WithEvents Label146 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldNSKaisiY, fldNSKaisiM and fldNSKaisiD are the last three-box group, again with Label
    ''' fields declared between them.
    ''' </summary>
    Private WithEvents fldNSKaisiY As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label147 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNSKaisiM As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label148 As DataDynamics.ActiveReports.Label
    Private WithEvents fldNSKaisiD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label149 As DataDynamics.ActiveReports.Label
    Private WithEvents Label150 As DataDynamics.ActiveReports.Label
    Private WithEvents Label151 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Label152 ends the list; because the class is Partial, a field name may appear only once
    ''' across every Partial declaration of AReportJ0901_02, so a new control needs a name not
    ''' already used.
    ''' </summary>
    Private WithEvents Label152 As DataDynamics.ActiveReports.Label

End Class
