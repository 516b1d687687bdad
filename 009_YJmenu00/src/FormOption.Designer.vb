Imports GrapeCity.Win.Editors.Fields
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOption
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DateHourField1 As GrapeCity.Win.Editors.Fields.DateHourField = New GrapeCity.Win.Editors.Fields.DateHourField()
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMinuteField1 As GrapeCity.Win.Editors.Fields.DateMinuteField = New GrapeCity.Win.Editors.Fields.DateMinuteField()
        Dim DateHourField2 As GrapeCity.Win.Editors.Fields.DateHourField = New GrapeCity.Win.Editors.Fields.DateHourField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMinuteField2 As GrapeCity.Win.Editors.Fields.DateMinuteField = New GrapeCity.Win.Editors.Fields.DateMinuteField()
        Dim DateHourField3 As GrapeCity.Win.Editors.Fields.DateHourField = New GrapeCity.Win.Editors.Fields.DateHourField()
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMinuteField3 As GrapeCity.Win.Editors.Fields.DateMinuteField = New GrapeCity.Win.Editors.Fields.DateMinuteField()
        Dim DateHourField4 As GrapeCity.Win.Editors.Fields.DateHourField = New GrapeCity.Win.Editors.Fields.DateHourField()
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMinuteField4 As GrapeCity.Win.Editors.Fields.DateMinuteField = New GrapeCity.Win.Editors.Fields.DateMinuteField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOption))
        Me.ButtonKitei = New System.Windows.Forms.Button()
        Me.ButtonSet = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GcDateKyotakuFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.GcDateKyotakuTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.GcDateNiccyuuTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.GcDateNiccyuuFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboKyotaku = New System.Windows.Forms.ComboBox()
        Me.ComboNiccyuu = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.GcDateKyotakuFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateKyotakuTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateNiccyuuTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateNiccyuuFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonKitei
        '
        Me.ButtonKitei.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonKitei.Location = New System.Drawing.Point(10, 308)
        Me.ButtonKitei.Name = "ButtonKitei"
        Me.ButtonKitei.Size = New System.Drawing.Size(100, 30)
        Me.ButtonKitei.TabIndex = 17
        Me.ButtonKitei.Text = "規定値に戻す"
        Me.ButtonKitei.UseVisualStyleBackColor = False
        '
        'ButtonSet
        '
        Me.ButtonSet.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSet.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonSet.Location = New System.Drawing.Point(265, 308)
        Me.ButtonSet.Name = "ButtonSet"
        Me.ButtonSet.Size = New System.Drawing.Size(100, 30)
        Me.ButtonSet.TabIndex = 18
        Me.ButtonSet.Text = "設定"
        Me.ButtonSet.UseVisualStyleBackColor = False
        '
        'ButtonCancel
        '
        Me.ButtonCancel.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(371, 308)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(100, 30)
        Me.ButtonCancel.TabIndex = 19
        Me.ButtonCancel.Text = "キャンセル"
        Me.ButtonCancel.UseVisualStyleBackColor = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(484, 350)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.RectangleShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape4.BorderColor = System.Drawing.Color.Green
        Me.RectangleShape4.BorderWidth = 2
        Me.RectangleShape4.CornerRadius = 5
        Me.RectangleShape4.Enabled = False
        Me.RectangleShape4.Location = New System.Drawing.Point(40, 107)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(115, 25)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Green
        Me.RectangleShape3.BorderWidth = 2
        Me.RectangleShape3.CornerRadius = 10
        Me.RectangleShape3.Enabled = False
        Me.RectangleShape3.Location = New System.Drawing.Point(10, 120)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(460, 70)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RectangleShape2.BorderWidth = 2
        Me.RectangleShape2.CornerRadius = 5
        Me.RectangleShape2.Enabled = False
        Me.RectangleShape2.Location = New System.Drawing.Point(40, 8)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(115, 25)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RectangleShape1.BorderWidth = 2
        Me.RectangleShape1.CornerRadius = 10
        Me.RectangleShape1.Enabled = False
        Me.RectangleShape1.Location = New System.Drawing.Point(10, 20)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(460, 70)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(68, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "居宅介護"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(51, 114)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "日中活動（通所）"
        '
        'GcDateKyotakuFrom
        '
        Me.GcDateKyotakuFrom.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateKyotakuFrom.DisabledBackColor = System.Drawing.SystemColors.Window
        Me.GcDateKyotakuFrom.DropDown.AllowDrop = False
        Me.GcDateKyotakuFrom.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField1.Text = ":"
        Me.GcDateKyotakuFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateHourField1, DateLiteralField1, DateMinuteField1})
        Me.GcDateKyotakuFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateKyotakuFrom.Location = New System.Drawing.Point(96, 50)
        Me.GcDateKyotakuFrom.Name = "GcDateKyotakuFrom"
        Me.GcDateKyotakuFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateKyotakuFrom.Size = New System.Drawing.Size(60, 24)
        Me.GcDateKyotakuFrom.TabIndex = 3
        Me.GcDateKyotakuFrom.Value = New Date(2010, 7, 30, 9, 26, 32, 0)
        '
        'GcDateKyotakuTo
        '
        Me.GcDateKyotakuTo.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateKyotakuTo.DisabledBackColor = System.Drawing.SystemColors.Window
        Me.GcDateKyotakuTo.DropDown.AllowDrop = False
        Me.GcDateKyotakuTo.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField2.Text = ":"
        Me.GcDateKyotakuTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateHourField2, DateLiteralField2, DateMinuteField2})
        Me.GcDateKyotakuTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateKyotakuTo.Location = New System.Drawing.Point(225, 50)
        Me.GcDateKyotakuTo.Name = "GcDateKyotakuTo"
        Me.GcDateKyotakuTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateKyotakuTo.Size = New System.Drawing.Size(60, 24)
        Me.GcDateKyotakuTo.TabIndex = 5
        Me.GcDateKyotakuTo.Value = New Date(2010, 7, 30, 9, 26, 32, 0)
        '
        'GcDateNiccyuuTo
        '
        Me.GcDateNiccyuuTo.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateNiccyuuTo.DisabledBackColor = System.Drawing.SystemColors.Window
        Me.GcDateNiccyuuTo.DropDown.AllowDrop = False
        Me.GcDateNiccyuuTo.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField3.Text = ":"
        Me.GcDateNiccyuuTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateHourField3, DateLiteralField3, DateMinuteField3})
        Me.GcDateNiccyuuTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateNiccyuuTo.Location = New System.Drawing.Point(225, 150)
        Me.GcDateNiccyuuTo.Name = "GcDateNiccyuuTo"
        Me.GcDateNiccyuuTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateNiccyuuTo.Size = New System.Drawing.Size(60, 24)
        Me.GcDateNiccyuuTo.TabIndex = 13
        Me.GcDateNiccyuuTo.Value = New Date(2010, 7, 30, 9, 26, 32, 0)
        '
        'GcDateNiccyuuFrom
        '
        Me.GcDateNiccyuuFrom.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateNiccyuuFrom.DisabledBackColor = System.Drawing.SystemColors.Window
        Me.GcDateNiccyuuFrom.DropDown.AllowDrop = False
        Me.GcDateNiccyuuFrom.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField4.Text = ":"
        Me.GcDateNiccyuuFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateHourField4, DateLiteralField4, DateMinuteField4})
        Me.GcDateNiccyuuFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateNiccyuuFrom.Location = New System.Drawing.Point(96, 150)
        Me.GcDateNiccyuuFrom.Name = "GcDateNiccyuuFrom"
        Me.GcDateNiccyuuFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateNiccyuuFrom.Size = New System.Drawing.Size(60, 24)
        Me.GcDateNiccyuuFrom.TabIndex = 11
        Me.GcDateNiccyuuFrom.Value = New Date(2010, 7, 30, 9, 26, 32, 0)
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(33, 57)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(57, 12)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "開始時間"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(162, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "終了時間"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(33, 157)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 12)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "開始時間"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(162, 157)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 12)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "終了時間"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(304, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 12)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "単位時間"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(304, 157)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 12)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "単位時間"
        '
        'ComboKyotaku
        '
        Me.ComboKyotaku.BackColor = System.Drawing.SystemColors.Window
        Me.ComboKyotaku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboKyotaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboKyotaku.FormattingEnabled = True
        Me.ComboKyotaku.Location = New System.Drawing.Point(367, 50)
        Me.ComboKyotaku.Name = "ComboKyotaku"
        Me.ComboKyotaku.Size = New System.Drawing.Size(50, 24)
        Me.ComboKyotaku.TabIndex = 7
        '
        'ComboNiccyuu
        '
        Me.ComboNiccyuu.BackColor = System.Drawing.SystemColors.Window
        Me.ComboNiccyuu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboNiccyuu.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboNiccyuu.FormattingEnabled = True
        Me.ComboNiccyuu.Location = New System.Drawing.Point(367, 150)
        Me.ComboNiccyuu.Name = "ComboNiccyuu"
        Me.ComboNiccyuu.Size = New System.Drawing.Size(50, 24)
        Me.ComboNiccyuu.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(417, 57)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 12)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "（分）"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(417, 157)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 12)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "（分）"
        '
        'FormOption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(484, 350)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ComboNiccyuu)
        Me.Controls.Add(Me.ComboKyotaku)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.GcDateNiccyuuFrom)
        Me.Controls.Add(Me.GcDateNiccyuuTo)
        Me.Controls.Add(Me.GcDateKyotakuTo)
        Me.Controls.Add(Me.GcDateKyotakuFrom)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonSet)
        Me.Controls.Add(Me.ButtonKitei)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormOption"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormOption"
        CType(Me.GcDateKyotakuFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateKyotakuTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateNiccyuuTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateNiccyuuFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonKitei As System.Windows.Forms.Button
    Friend WithEvents ButtonSet As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GcDateKyotakuFrom As GrapeCity.Win.Editors.GcDate
    Friend WithEvents GcDateKyotakuTo As GrapeCity.Win.Editors.GcDate
    Friend WithEvents GcDateNiccyuuTo As GrapeCity.Win.Editors.GcDate
    Friend WithEvents GcDateNiccyuuFrom As GrapeCity.Win.Editors.GcDate
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboKyotaku As System.Windows.Forms.ComboBox
    Friend WithEvents ComboNiccyuu As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
