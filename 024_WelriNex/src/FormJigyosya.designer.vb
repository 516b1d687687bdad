<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormJigyosya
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField2 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateLiteralField5 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraYearField2 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField6 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField2 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormJigyosya))
        Dim MaskPatternField1 As GrapeCity.Win.Editors.Fields.MaskPatternField = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        Dim MaskLiteralField1 As GrapeCity.Win.Editors.Fields.MaskLiteralField = New GrapeCity.Win.Editors.Fields.MaskLiteralField()
        Dim MaskPatternField2 As GrapeCity.Win.Editors.Fields.MaskPatternField = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        Dim MaskLiteralField2 As GrapeCity.Win.Editors.Fields.MaskLiteralField = New GrapeCity.Win.Editors.Fields.MaskLiteralField()
        Dim MaskPatternField3 As GrapeCity.Win.Editors.Fields.MaskPatternField = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        Dim MaskPatternField4 As GrapeCity.Win.Editors.Fields.MaskPatternField = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        Dim MaskLiteralField3 As GrapeCity.Win.Editors.Fields.MaskLiteralField = New GrapeCity.Win.Editors.Fields.MaskLiteralField()
        Dim MaskPatternField5 As GrapeCity.Win.Editors.Fields.MaskPatternField = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        Dim MaskLiteralField4 As GrapeCity.Win.Editors.Fields.MaskLiteralField = New GrapeCity.Win.Editors.Fields.MaskLiteralField()
        Dim MaskPatternField6 As GrapeCity.Win.Editors.Fields.MaskPatternField = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        Dim MaskPatternField7 As GrapeCity.Win.Editors.Fields.MaskPatternField = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        Dim MaskLiteralField5 As GrapeCity.Win.Editors.Fields.MaskLiteralField = New GrapeCity.Win.Editors.Fields.MaskLiteralField()
        Dim MaskPatternField8 As GrapeCity.Win.Editors.Fields.MaskPatternField = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonBack = New System.Windows.Forms.Button()
        Me.GcIme1 = New GrapeCity.Win.Editors.GcIme()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelMode = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CheckTo = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GcDateTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.GcDateFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.FGridMain = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelKenName = New System.Windows.Forms.Label()
        Me.GcTextKenName = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextKenCD = New GrapeCity.Win.Editors.GcTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboAGenmen = New System.Windows.Forms.ComboBox()
        Me.LabelSyogu = New System.Windows.Forms.Label()
        Me.LabelKenCD = New System.Windows.Forms.Label()
        Me.GcTextBikou = New GrapeCity.Win.Editors.GcTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GcTextKanriPost = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextKanriKana = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextKanriName = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcMaskFax = New GrapeCity.Win.Editors.GcMask()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GcMaskTel = New GrapeCity.Win.Editors.GcMask()
        Me.GcTextAddress = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcMaskPostCD = New GrapeCity.Win.Editors.GcMask()
        Me.GcTextJigyosyaKana = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextJigyosyaName = New GrapeCity.Win.Editors.GcTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboKyuuchi = New System.Windows.Forms.ComboBox()
        Me.GcTextJigyosyaNo = New GrapeCity.Win.Editors.GcTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShapeSyogu = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGridMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.GcTextKenName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextKenCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextBikou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextKanriPost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextKanriKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextKanriName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcMaskFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcMaskTel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcMaskPostCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextJigyosyaKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextJigyosyaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextJigyosyaNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonSave
        '
        Me.ButtonSave.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonSave.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonSave.Enabled = False
        Me.ButtonSave.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(676, 648)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(150, 35)
        Me.ButtonSave.TabIndex = 3
        Me.ButtonSave.Text = "保存"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'ButtonBack
        '
        Me.ButtonBack.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonBack.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonBack.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonBack.Location = New System.Drawing.Point(832, 648)
        Me.ButtonBack.Name = "ButtonBack"
        Me.ButtonBack.Size = New System.Drawing.Size(150, 35)
        Me.ButtonBack.TabIndex = 4
        Me.ButtonBack.Text = "戻る"
        Me.ButtonBack.UseVisualStyleBackColor = False
        '
        'GcIme1
        '
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.LabelMode)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Location = New System.Drawing.Point(48, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(114, 59)
        Me.Panel1.TabIndex = 0
        '
        'LabelMode
        '
        Me.LabelMode.BackColor = System.Drawing.Color.Black
        Me.LabelMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelMode.ForeColor = System.Drawing.Color.Yellow
        Me.LabelMode.Location = New System.Drawing.Point(17, 25)
        Me.LabelMode.Name = "LabelMode"
        Me.LabelMode.Size = New System.Drawing.Size(80, 25)
        Me.LabelMode.TabIndex = 2
        Me.LabelMode.Text = "新規作成"
        Me.LabelMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(24, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "登録モード"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(114, 59)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RectangleShape1.BorderWidth = 2
        Me.RectangleShape1.CornerRadius = 10
        Me.RectangleShape1.Enabled = False
        Me.RectangleShape1.Location = New System.Drawing.Point(2, 2)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(110, 55)
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel2.Controls.Add(Me.CheckTo)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.GcDateTo)
        Me.Panel2.Controls.Add(Me.GcDateFrom)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.ButtonDelete)
        Me.Panel2.Controls.Add(Me.ButtonAdd)
        Me.Panel2.Controls.Add(Me.FGridMain)
        Me.Panel2.Controls.Add(Me.ShapeContainer3)
        Me.Panel2.Location = New System.Drawing.Point(180, 23)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(594, 119)
        Me.Panel2.TabIndex = 1
        '
        'CheckTo
        '
        Me.CheckTo.AutoSize = True
        Me.CheckTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CheckTo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckTo.Location = New System.Drawing.Point(357, 54)
        Me.CheckTo.Name = "CheckTo"
        Me.CheckTo.Size = New System.Drawing.Size(65, 17)
        Me.CheckTo.TabIndex = 7
        Me.CheckTo.Text = "終了日"
        Me.CheckTo.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(548, 29)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 14)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "～"
        '
        'GcDateTo
        '
        Me.GcDateTo.AlternateText.DisplayNull.Text = "無期限"
        Me.GcDateTo.BackColor = System.Drawing.Color.White
        Me.GcDateTo.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateTo.DisabledBackColor = System.Drawing.Color.White
        Me.GcDateTo.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateTo.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateTo.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateTo.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateTo.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateTo.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.GcDateTo.DropDownCalendar.ShowTodayMark = False
        Me.GcDateTo.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateTo.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateTo.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateTo.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        DateEraField1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateEraYearField1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField2.Text = "年"
        DateMonthField1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField3.Text = "月"
        DateDayField1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField4.Text = "日"
        Me.GcDateTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField1, DateEraYearField1, DateLiteralField2, DateMonthField1, DateLiteralField3, DateDayField1, DateLiteralField4})
        Me.GcDateTo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateTo.Location = New System.Drawing.Point(430, 52)
        Me.GcDateTo.Name = "GcDateTo"
        Me.GcDateTo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.GcDateTo.Size = New System.Drawing.Size(140, 21)
        Me.GcDateTo.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateTo.TabIndex = 8
        Me.GcDateTo.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'GcDateFrom
        '
        Me.GcDateFrom.AlternateText.DisplayNull.Text = "無期限"
        Me.GcDateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateFrom.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateFrom.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateFrom.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateFrom.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateFrom.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateFrom.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateFrom.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateFrom.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateFrom.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.GcDateFrom.DropDownCalendar.ShowTodayMark = False
        Me.GcDateFrom.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateFrom.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateFrom.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateFrom.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        DateEraField2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateEraYearField2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField6.Text = "年"
        DateMonthField2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField7.Text = "月"
        DateDayField2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField8.Text = "日"
        Me.GcDateFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateLiteralField5, DateEraYearField2, DateLiteralField6, DateMonthField2, DateLiteralField7, DateDayField2, DateLiteralField8})
        Me.GcDateFrom.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateFrom.Location = New System.Drawing.Point(402, 25)
        Me.GcDateFrom.Name = "GcDateFrom"
        Me.GcDateFrom.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.GcDateFrom.Size = New System.Drawing.Size(140, 21)
        Me.GcDateFrom.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateFrom.TabIndex = 5
        Me.GcDateFrom.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(355, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "開始日"
        '
        'ButtonDelete
        '
        Me.ButtonDelete.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDelete.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDelete.Location = New System.Drawing.Point(297, 52)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(50, 21)
        Me.ButtonDelete.TabIndex = 3
        Me.ButtonDelete.Text = "削除"
        Me.ButtonDelete.UseVisualStyleBackColor = False
        '
        'ButtonAdd
        '
        Me.ButtonAdd.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAdd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAdd.Location = New System.Drawing.Point(297, 25)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(50, 21)
        Me.ButtonAdd.TabIndex = 2
        Me.ButtonAdd.Text = "追加"
        Me.ButtonAdd.UseVisualStyleBackColor = False
        '
        'FGridMain
        '
        Me.FGridMain.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridMain.AllowEditing = False
        Me.FGridMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FGridMain.ColumnInfo = resources.GetString("FGridMain.ColumnInfo")
        Me.FGridMain.ExtendLastCol = True
        Me.FGridMain.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridMain.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridMain.Location = New System.Drawing.Point(25, 9)
        Me.FGridMain.Name = "FGridMain"
        Me.FGridMain.Rows.DefaultSize = 16
        Me.FGridMain.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridMain.Size = New System.Drawing.Size(265, 100)
        Me.FGridMain.StyleInfo = resources.GetString("FGridMain.StyleInfo")
        Me.FGridMain.TabIndex = 1
        Me.FGridMain.TabStop = False
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer3.Size = New System.Drawing.Size(594, 119)
        Me.ShapeContainer3.TabIndex = 0
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape2.BorderWidth = 2
        Me.RectangleShape2.CornerRadius = 10
        Me.RectangleShape2.Enabled = False
        Me.RectangleShape2.Location = New System.Drawing.Point(2, 2)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(590, 115)
        '
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel3.Controls.Add(Me.LabelKenName)
        Me.Panel3.Controls.Add(Me.GcTextKenName)
        Me.Panel3.Controls.Add(Me.GcTextKenCD)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.ComboAGenmen)
        Me.Panel3.Controls.Add(Me.LabelSyogu)
        Me.Panel3.Controls.Add(Me.LabelKenCD)
        Me.Panel3.Controls.Add(Me.GcTextBikou)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.GcTextKanriPost)
        Me.Panel3.Controls.Add(Me.GcTextKanriKana)
        Me.Panel3.Controls.Add(Me.GcTextKanriName)
        Me.Panel3.Controls.Add(Me.GcMaskFax)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.GcMaskTel)
        Me.Panel3.Controls.Add(Me.GcTextAddress)
        Me.Panel3.Controls.Add(Me.GcMaskPostCD)
        Me.Panel3.Controls.Add(Me.GcTextJigyosyaKana)
        Me.Panel3.Controls.Add(Me.GcTextJigyosyaName)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.ComboKyuuchi)
        Me.Panel3.Controls.Add(Me.GcTextJigyosyaNo)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.ShapeContainer4)
        Me.Panel3.Location = New System.Drawing.Point(28, 168)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(944, 439)
        Me.Panel3.TabIndex = 2
        '
        'LabelKenName
        '
        Me.LabelKenName.AutoSize = True
        Me.LabelKenName.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.LabelKenName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKenName.Location = New System.Drawing.Point(523, 85)
        Me.LabelKenName.Name = "LabelKenName"
        Me.LabelKenName.Size = New System.Drawing.Size(89, 12)
        Me.LabelKenName.TabIndex = 10
        Me.LabelKenName.Text = "　　　都道府県名"
        '
        'GcTextKenName
        '
        Me.GcTextKenName.BackColor = System.Drawing.Color.White
        Me.GcTextKenName.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextKenName.DisabledBackColor = System.Drawing.Color.White
        Me.GcTextKenName.DropDown.AllowDrop = False
        Me.GcTextKenName.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        Me.GcTextKenName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextKenName.HighlightText = True
        Me.GcTextKenName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextKenName.Location = New System.Drawing.Point(630, 80)
        Me.GcTextKenName.MaxLength = 15
        Me.GcTextKenName.Name = "GcTextKenName"
        Me.GcTextKenName.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextKenName.Size = New System.Drawing.Size(222, 21)
        Me.GcTextKenName.TabIndex = 11
        Me.GcTextKenName.Text = "みみみみみみみみみみみみみみみ"
        '
        'GcTextKenCD
        '
        Me.GcTextKenCD.AllowSpace = GrapeCity.Win.Editors.AllowSpace.None
        Me.GcTextKenCD.AutoConvert = False
        Me.GcTextKenCD.BackColor = System.Drawing.Color.White
        Me.GcTextKenCD.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextKenCD.DisabledBackColor = System.Drawing.Color.White
        Me.GcTextKenCD.DropDown.AllowDrop = False
        Me.GcTextKenCD.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        Me.GcTextKenCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextKenCD.Format = "9"
        Me.GcTextKenCD.HighlightText = True
        Me.GcTextKenCD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.GcTextKenCD.Location = New System.Drawing.Point(630, 53)
        Me.GcTextKenCD.MaxLength = 6
        Me.GcTextKenCD.Name = "GcTextKenCD"
        Me.GcTextKenCD.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextKenCD.Size = New System.Drawing.Size(60, 21)
        Me.GcTextKenCD.TabIndex = 9
        Me.GcTextKenCD.Text = "222222"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(47, 94)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(86, 12)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Ａ型減免の有無"
        '
        'ComboAGenmen
        '
        Me.ComboAGenmen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboAGenmen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboAGenmen.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboAGenmen.FormattingEnabled = True
        Me.ComboAGenmen.Location = New System.Drawing.Point(155, 90)
        Me.ComboAGenmen.Name = "ComboAGenmen"
        Me.ComboAGenmen.Size = New System.Drawing.Size(95, 21)
        Me.ComboAGenmen.TabIndex = 6
        '
        'LabelSyogu
        '
        Me.LabelSyogu.AutoSize = True
        Me.LabelSyogu.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.LabelSyogu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSyogu.ForeColor = System.Drawing.Color.Teal
        Me.LabelSyogu.Location = New System.Drawing.Point(523, 36)
        Me.LabelSyogu.Name = "LabelSyogu"
        Me.LabelSyogu.Size = New System.Drawing.Size(83, 12)
        Me.LabelSyogu.TabIndex = 7
        Me.LabelSyogu.Text = "処遇改善助成"
        '
        'LabelKenCD
        '
        Me.LabelKenCD.AutoSize = True
        Me.LabelKenCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.LabelKenCD.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKenCD.Location = New System.Drawing.Point(523, 59)
        Me.LabelKenCD.Name = "LabelKenCD"
        Me.LabelKenCD.Size = New System.Drawing.Size(101, 12)
        Me.LabelKenCD.TabIndex = 8
        Me.LabelKenCD.Text = "請求都道府県番号"
        '
        'GcTextBikou
        '
        Me.GcTextBikou.BackColor = System.Drawing.Color.White
        Me.GcTextBikou.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextBikou.DisabledBackColor = System.Drawing.Color.White
        Me.GcTextBikou.DropDown.AllowDrop = False
        Me.GcTextBikou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextBikou.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextBikou.Location = New System.Drawing.Point(155, 360)
        Me.GcTextBikou.MaxLength = 80
        Me.GcTextBikou.Multiline = True
        Me.GcTextBikou.Name = "GcTextBikou"
        Me.GcTextBikou.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextBikou.Size = New System.Drawing.Size(745, 34)
        Me.GcTextBikou.TabIndex = 31
        Me.GcTextBikou.Text = "みみみみみみみみみみみみみみみみみみみみみみみみみみみみみみ"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(48, 371)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(37, 12)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "備　考"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(48, 335)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 12)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "管理者役職名"
        '
        'GcTextKanriPost
        '
        Me.GcTextKanriPost.BackColor = System.Drawing.Color.White
        Me.GcTextKanriPost.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextKanriPost.DisabledBackColor = System.Drawing.Color.White
        Me.GcTextKanriPost.DropDown.AllowDrop = False
        Me.GcTextKanriPost.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextKanriPost.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextKanriPost.Location = New System.Drawing.Point(155, 330)
        Me.GcTextKanriPost.MaxLength = 30
        Me.GcTextKanriPost.Name = "GcTextKanriPost"
        Me.GcTextKanriPost.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextKanriPost.Size = New System.Drawing.Size(745, 21)
        Me.GcTextKanriPost.TabIndex = 29
        Me.GcTextKanriPost.Text = "みみみみみみみみみみみみみみみみみみみみみみみみみみみみみみ"
        '
        'GcTextKanriKana
        '
        Me.GcTextKanriKana.BackColor = System.Drawing.Color.White
        Me.GcTextKanriKana.DisabledBackColor = System.Drawing.SystemColors.Window
        Me.GcTextKanriKana.DropDown.AllowDrop = False
        Me.GcTextKanriKana.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextKanriKana.Format = "H"
        Me.GcTextKanriKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.GcTextKanriKana.Location = New System.Drawing.Point(155, 300)
        Me.GcTextKanriKana.MaxLength = 30
        Me.GcTextKanriKana.Name = "GcTextKanriKana"
        Me.GcTextKanriKana.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextKanriKana.Size = New System.Drawing.Size(745, 21)
        Me.GcTextKanriKana.TabIndex = 27
        Me.GcTextKanriKana.Text = "MMMMMMMMMMMMMMMMMMMMMMMMMMMMMM"
        '
        'GcTextKanriName
        '
        Me.GcTextKanriName.BackColor = System.Drawing.Color.White
        Me.GcTextKanriName.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextKanriName.DisabledBackColor = System.Drawing.Color.White
        Me.GcTextKanriName.DropDown.AllowDrop = False
        Me.GcTextKanriName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextKanriName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextKanriName.Location = New System.Drawing.Point(155, 270)
        Me.GcTextKanriName.MaxLength = 30
        Me.GcTextKanriName.Name = "GcTextKanriName"
        Me.GcTextKanriName.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextKanriName.Size = New System.Drawing.Size(745, 21)
        Me.GcTextKanriName.TabIndex = 25
        Me.GcTextKanriName.Text = "みみみみみみみみみみみみみみみみみみみみみみみみみみみみみみ"
        '
        'GcMaskFax
        '
        Me.GcMaskFax.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        MaskPatternField1.MaxLength = 5
        MaskPatternField1.MinLength = 5
        MaskPatternField1.Pattern = "\D"
        MaskPatternField1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        MaskLiteralField1.Text = "-"
        MaskPatternField2.MaxLength = 4
        MaskPatternField2.MinLength = 4
        MaskPatternField2.Pattern = "\D"
        MaskPatternField2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        MaskLiteralField2.Text = "-"
        MaskPatternField3.MaxLength = 5
        MaskPatternField3.MinLength = 5
        MaskPatternField3.Pattern = "\D"
        MaskPatternField3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcMaskFax.Fields.AddRange(New GrapeCity.Win.Editors.Fields.MaskField() {MaskPatternField1, MaskLiteralField1, MaskPatternField2, MaskLiteralField2, MaskPatternField3})
        Me.GcMaskFax.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcMaskFax.HighlightText = GrapeCity.Win.Editors.HighlightText.All
        Me.GcMaskFax.Location = New System.Drawing.Point(367, 240)
        Me.GcMaskFax.Name = "GcMaskFax"
        Me.GcMaskFax.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.GcMaskFax, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {CType(Me.GcMaskFax, Object), CType(Me.GcMaskFax, Object)}, New String() {"NextFieldThenControl", "PreviousFieldThenControl"}))
        Me.GcMaskFax.Size = New System.Drawing.Size(125, 21)
        Me.GcMaskFax.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcMaskFax.TabIndex = 23
        Me.GcMaskFax.Value = "22222222222222"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(331, 245)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 12)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "ＦＡＸ"
        '
        'GcMaskTel
        '
        Me.GcMaskTel.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        MaskPatternField4.MaxLength = 5
        MaskPatternField4.MinLength = 5
        MaskPatternField4.Pattern = "\D"
        MaskPatternField4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        MaskLiteralField3.Text = "-"
        MaskPatternField5.MaxLength = 4
        MaskPatternField5.MinLength = 4
        MaskPatternField5.Pattern = "\D"
        MaskPatternField5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        MaskLiteralField4.Text = "-"
        MaskPatternField6.MaxLength = 5
        MaskPatternField6.MinLength = 5
        MaskPatternField6.Pattern = "\D"
        MaskPatternField6.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcMaskTel.Fields.AddRange(New GrapeCity.Win.Editors.Fields.MaskField() {MaskPatternField4, MaskLiteralField3, MaskPatternField5, MaskLiteralField4, MaskPatternField6})
        Me.GcMaskTel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcMaskTel.HighlightText = GrapeCity.Win.Editors.HighlightText.All
        Me.GcMaskTel.Location = New System.Drawing.Point(155, 240)
        Me.GcMaskTel.Name = "GcMaskTel"
        Me.GcMaskTel.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.GcMaskTel, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {CType(Me.GcMaskTel, Object), CType(Me.GcMaskTel, Object)}, New String() {"NextFieldThenControl", "PreviousFieldThenControl"}))
        Me.GcMaskTel.Size = New System.Drawing.Size(125, 21)
        Me.GcMaskTel.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcMaskTel.TabIndex = 21
        Me.GcMaskTel.Value = "22222222222222"
        '
        'GcTextAddress
        '
        Me.GcTextAddress.BackColor = System.Drawing.Color.White
        Me.GcTextAddress.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextAddress.DisabledBackColor = System.Drawing.Color.White
        Me.GcTextAddress.DropDown.AllowDrop = False
        Me.GcTextAddress.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextAddress.Location = New System.Drawing.Point(155, 210)
        Me.GcTextAddress.MaxLength = 40
        Me.GcTextAddress.Name = "GcTextAddress"
        Me.GcTextAddress.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextAddress.Size = New System.Drawing.Size(745, 21)
        Me.GcTextAddress.TabIndex = 19
        Me.GcTextAddress.Text = "みみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみ"
        '
        'GcMaskPostCD
        '
        Me.GcMaskPostCD.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        MaskPatternField7.MaxLength = 3
        MaskPatternField7.MinLength = 3
        MaskPatternField7.Pattern = "\D"
        MaskPatternField7.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcMaskPostCD.DefaultActiveField = MaskPatternField7
        MaskLiteralField5.Text = "-"
        MaskPatternField8.MaxLength = 4
        MaskPatternField8.MinLength = 4
        MaskPatternField8.Pattern = "\D"
        MaskPatternField8.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcMaskPostCD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.MaskField() {MaskPatternField7, MaskLiteralField5, MaskPatternField8})
        Me.GcMaskPostCD.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcMaskPostCD.HighlightText = GrapeCity.Win.Editors.HighlightText.All
        Me.GcMaskPostCD.Location = New System.Drawing.Point(155, 180)
        Me.GcMaskPostCD.Name = "GcMaskPostCD"
        Me.GcMaskPostCD.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.GcMaskPostCD, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter, CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {CType(Me.GcMaskPostCD, Object), CType(Me.GcMaskPostCD, Object)}, New String() {"NextFieldThenControl", "PreviousFieldThenControl"}))
        Me.GcMaskPostCD.Size = New System.Drawing.Size(70, 21)
        Me.GcMaskPostCD.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcMaskPostCD.TabIndex = 17
        Me.GcMaskPostCD.Value = "2222222"
        '
        'GcTextJigyosyaKana
        '
        Me.GcTextJigyosyaKana.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextJigyosyaKana.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextJigyosyaKana.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextJigyosyaKana.DropDown.AllowDrop = False
        Me.GcTextJigyosyaKana.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextJigyosyaKana.Format = "H"
        Me.GcTextJigyosyaKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.GcTextJigyosyaKana.Location = New System.Drawing.Point(155, 150)
        Me.GcTextJigyosyaKana.MaxLength = 100
        Me.GcTextJigyosyaKana.Name = "GcTextJigyosyaKana"
        Me.GcTextJigyosyaKana.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextJigyosyaKana.Size = New System.Drawing.Size(745, 21)
        Me.GcTextJigyosyaKana.TabIndex = 15
        Me.GcTextJigyosyaKana.Text = "MMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMMM"
        '
        'GcTextJigyosyaName
        '
        Me.GcTextJigyosyaName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextJigyosyaName.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextJigyosyaName.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextJigyosyaName.DropDown.AllowDrop = False
        Me.GcTextJigyosyaName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextJigyosyaName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextJigyosyaName.Location = New System.Drawing.Point(155, 120)
        Me.GcTextJigyosyaName.MaxLength = 50
        Me.GcTextJigyosyaName.Name = "GcTextJigyosyaName"
        Me.GcTextJigyosyaName.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextJigyosyaName.Size = New System.Drawing.Size(745, 21)
        Me.GcTextJigyosyaName.TabIndex = 13
        Me.GcTextJigyosyaName.Text = "みみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみ"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(48, 304)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 12)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "管理者カナ名"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(48, 275)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "管理者名"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(48, 245)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "ＴＥＬ"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(48, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 12)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "住　所"
        '
        'ComboKyuuchi
        '
        Me.ComboKyuuchi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboKyuuchi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboKyuuchi.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboKyuuchi.FormattingEnabled = True
        Me.ComboKyuuchi.Location = New System.Drawing.Point(155, 60)
        Me.ComboKyuuchi.Name = "ComboKyuuchi"
        Me.ComboKyuuchi.Size = New System.Drawing.Size(95, 21)
        Me.ComboKyuuchi.TabIndex = 4
        '
        'GcTextJigyosyaNo
        '
        Me.GcTextJigyosyaNo.AllowSpace = GrapeCity.Win.Editors.AllowSpace.None
        Me.GcTextJigyosyaNo.AutoConvert = False
        Me.GcTextJigyosyaNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextJigyosyaNo.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextJigyosyaNo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextJigyosyaNo.DropDown.AllowDrop = False
        Me.GcTextJigyosyaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextJigyosyaNo.Format = "9"
        Me.GcTextJigyosyaNo.HighlightText = True
        Me.GcTextJigyosyaNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.GcTextJigyosyaNo.Location = New System.Drawing.Point(155, 30)
        Me.GcTextJigyosyaNo.MaxLength = 10
        Me.GcTextJigyosyaNo.Name = "GcTextJigyosyaNo"
        Me.GcTextJigyosyaNo.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextJigyosyaNo.Size = New System.Drawing.Size(95, 21)
        Me.GcTextJigyosyaNo.TabIndex = 2
        Me.GcTextJigyosyaNo.Text = "2222222222"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(48, 185)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "郵便番号"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(48, 155)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 12)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "事業者カナ名"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(48, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "事業者名"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(48, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "級地区分"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(48, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "事業者番号"
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShapeSyogu, Me.RectangleShape3})
        Me.ShapeContainer4.Size = New System.Drawing.Size(944, 439)
        Me.ShapeContainer4.TabIndex = 0
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShapeSyogu
        '
        Me.RectangleShapeSyogu.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.RectangleShapeSyogu.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShapeSyogu.BorderColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.RectangleShapeSyogu.BorderWidth = 2
        Me.RectangleShapeSyogu.CornerRadius = 10
        Me.RectangleShapeSyogu.Enabled = False
        Me.RectangleShapeSyogu.Location = New System.Drawing.Point(500, 25)
        Me.RectangleShapeSyogu.Name = "RectangleShapeSyogu"
        Me.RectangleShapeSyogu.Size = New System.Drawing.Size(400, 85)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RectangleShape3.BorderWidth = 2
        Me.RectangleShape3.CornerRadius = 50
        Me.RectangleShape3.Enabled = False
        Me.RectangleShape3.Location = New System.Drawing.Point(2, 2)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(940, 435)
        '
        'GcShortcut1
        '
        '
        'FormJigyosya
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonBack)
        Me.Controls.Add(Me.ButtonSave)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormJigyosya"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormJigyosya"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGridMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.GcTextKenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextKenCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextBikou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextKanriPost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextKanriKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextKanriName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcMaskFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcMaskTel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcMaskPostCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextJigyosyaKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextJigyosyaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextJigyosyaNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonBack As System.Windows.Forms.Button
    Friend WithEvents GcIme1 As GrapeCity.Win.Editors.GcIme
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelMode As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GcDateTo As GrapeCity.Win.Editors.GcDate
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents GcDateFrom As GrapeCity.Win.Editors.GcDate
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents CheckTo As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents FGridMain As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelSyogu As System.Windows.Forms.Label
    Friend WithEvents LabelKenCD As System.Windows.Forms.Label
    Friend WithEvents GcTextBikou As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GcTextKanriPost As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextKanriKana As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextKanriName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcMaskFax As GrapeCity.Win.Editors.GcMask
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GcMaskTel As GrapeCity.Win.Editors.GcMask
    Friend WithEvents GcTextAddress As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcMaskPostCD As GrapeCity.Win.Editors.GcMask
    Friend WithEvents GcTextJigyosyaKana As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextJigyosyaName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboKyuuchi As System.Windows.Forms.ComboBox
    Friend WithEvents GcTextJigyosyaNo As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShapeSyogu As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboAGenmen As System.Windows.Forms.ComboBox
    Friend WithEvents GcTextKenCD As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextKenName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents LabelKenName As System.Windows.Forms.Label
End Class
