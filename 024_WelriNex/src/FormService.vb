''' <summary>
''' 事業所サービス登録画面
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormService
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets the form handle these buttons' events through Handles clauses, and Friend
    ''' lets other code in the same assembly read or set which one is checked.
    ''' </summary>
    Friend WithEvents RadioSvc94Kibo02 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSvc94Kibo03 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSvc94Kibo01 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Radio buttons that share one container act as a single choice: with AutoCheck on, checking
    ''' one clears the others in that same container.
    ''' </summary>
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioSvc94Sisetu4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSvc94Sisetu3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSvc94Sisetu2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSvc94Sisetu1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioService15 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupYatin As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a GrapeCity numeric editor, so the entered amount is held as a number rather than as
    ''' free text.
    ''' </summary>
    Friend WithEvents GcNumberYatin As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents RadioService52 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioService53 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioService54 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A separate group box lets the buttons placed in it form a choice that is independent of
    ''' radio buttons in other containers.
    ''' </summary>
    Friend WithEvents GroupSvc33Sisetu As System.Windows.Forms.GroupBox
    Friend WithEvents RadioSvc33Sisetu2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSvc33Sisetu1 As System.Windows.Forms.RadioButton

    ' -------- ここから クラスレベル変数宣言

End Class
