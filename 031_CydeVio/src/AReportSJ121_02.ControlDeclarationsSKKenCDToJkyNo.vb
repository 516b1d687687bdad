' Declares, as private WithEvents fields of the ActiveReports report class AReportSJ121_02, the
' page header and footer sections plus the Label and TextBox controls the report draws. Being
' Partial, these declarations merge with any other Partial AReportSJ121_02 declarations into one
' class. The class also takes its base type, DataDynamics.ActiveReports.ActiveReport, from here.
' No field is created here, because none uses New. Each one stays Nothing until something assigns
' a control to it. Most TextBox fields come in runs that share a stem and differ only by a
' two-digit suffix, so code that fills them by name must keep that naming.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Partial Public Class AReportSJ121_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " フィールドの宣言定義 () "
    ''' <summary>
    ''' Controls in this run differ only by suffix. Renaming one changes the name any by-name lookup
    ''' or Handles clause must use.
    ''' </summary>
    Private WithEvents fldSKKenCD_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKKenCD_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKKenCD_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKKenCD_06 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Labels carry fixed caption text. The numbered TextBox runs between them are the fields that
    ''' take per-record values.
    ''' </summary>
    Private WithEvents Label193 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The Svc runs have two boxes each (_01, _02), while the Gaku runs below have six. The two
    ''' kinds of field are not laid out one-to-one.
    ''' </summary>
    Private WithEvents fldSKSvc01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKSvc01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKSvc02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKSvc02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label194 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Gaku01 through Gaku04 each span suffixes _01 to _06. Code that walks them in nested loops
    ''' needs both bounds to match these declarations.
    ''' </summary>
    Private WithEvents fldSKGaku01_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku01_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku01_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku01_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku01_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku01_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku02_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku02_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku02_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku02_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku02_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku02_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label195 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The Svc03 and Svc04 pairs repeat the two-box shape of Svc01 and Svc02 above.
    ''' </summary>
    Private WithEvents fldSKSvc03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKSvc03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKSvc04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKSvc04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label196 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Gaku03 and Gaku04 repeat the six-box shape of Gaku01 and Gaku02.
    ''' </summary>
    Private WithEvents fldSKGaku03_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku03_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku03_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku03_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku03_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku03_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku04_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku04_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku04_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku04_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku04_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSKGaku04_06 As DataDynamics.ActiveReports.TextBox
#End Region


    ''' <summary>
    ''' PageHeader and PageFooter are ActiveReports section objects rather than drawable controls.
    ''' WithEvents lets code use Handles on their section events, such as Format.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' Any field declared WithEvents that is later reassigned has its Handles-bound handlers moved
    ''' to the new instance automatically.
    ''' </summary>
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Label60 As DataDynamics.ActiveReports.Label
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' ScyCD and JctNo each run _01 to _06, the same width as the Gaku runs.
    ''' </summary>
    Private WithEvents fldScyCD_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldScyCD_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJctNo_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label63 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Year and Month each have two boxes, _01 and _02. Each sits after its own Label (Label63 and
    ''' Label64).
    ''' </summary>
    Private WithEvents fldYear_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYear_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label64 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonth_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label65 As DataDynamics.ActiveReports.Label
    Private WithEvents Label66 As DataDynamics.ActiveReports.Label
    Private WithEvents Label67 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The JkyNo run has four boxes, _01 to _04. Unlike the six-box runs above, code filling it
    ''' must stop at _04.
    ''' </summary>
    Private WithEvents fldJkyNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJkyNo_04 As DataDynamics.ActiveReports.TextBox
End Class
