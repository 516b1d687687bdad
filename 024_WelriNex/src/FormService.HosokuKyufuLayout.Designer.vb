Partial Class FormService
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        '
        'Label29
        '
        Me.Label29.Size = New System.Drawing.Size(29, 12)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "一月"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(117, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(17, 12)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "円"
        '
        'GcNumberYatin
        '
        Me.GcNumberYatin.BackColor = System.Drawing.Color.White
        Me.GcNumberYatin.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumberYatin.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberYatin.DropDown.AllowDrop = False
        Me.GcNumberYatin.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberYatin.Fields.IntegerPart.MaxDigits = 6
        Me.GcNumberYatin.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberYatin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberYatin.HighlightText = True
        Me.GcNumberYatin.Location = New System.Drawing.Point(59, 15)
        Me.GcNumberYatin.Name = "GcNumberYatin"
        Me.GcNumberYatin.Size = New System.Drawing.Size(52, 21)
        Me.GcNumberYatin.TabIndex = 1
        Me.GcNumberYatin.Value = CType(999999, Decimal)
        Me.GcNumberYatin.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'GroupKounetu
        '
        Me.GroupKounetu.Controls.Add(Me.Label19)
        Me.GroupKounetu.Controls.Add(Me.GcNumberLightMonth)
        Me.GroupKounetu.Controls.Add(Me.Label20)
        Me.GroupKounetu.Controls.Add(Me.GcNumberLightDay)
        Me.GroupKounetu.Controls.Add(Me.RadioLightMonth)
        Me.GroupKounetu.Controls.Add(Me.RadioLightDay)
        Me.GroupKounetu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupKounetu.Location = New System.Drawing.Point(10, 91)
        Me.GroupKounetu.Name = "GroupKounetu"
        Me.GroupKounetu.Size = New System.Drawing.Size(302, 43)
        Me.GroupKounetu.TabIndex = 1
        Me.GroupKounetu.TabStop = False
        Me.GroupKounetu.Text = "光熱水費"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(111, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(17, 12)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "円"
        '
        'GcNumberLightMonth
        '
        Me.GcNumberLightMonth.BackColor = System.Drawing.Color.White
        Me.GcNumberLightMonth.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumberLightMonth.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberLightMonth.DropDown.AllowDrop = False
        Me.GcNumberLightMonth.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberLightMonth.Fields.IntegerPart.MaxDigits = 5
        Me.GcNumberLightMonth.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberLightMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberLightMonth.HighlightText = True
        Me.GcNumberLightMonth.Location = New System.Drawing.Point(226, 15)
        Me.GcNumberLightMonth.Name = "GcNumberLightMonth"
        Me.GcNumberLightMonth.Size = New System.Drawing.Size(46, 21)
        Me.GcNumberLightMonth.TabIndex = 4
        Me.GcNumberLightMonth.Value = CType(99999, Decimal)
        Me.GcNumberLightMonth.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(278, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 12)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "円"
        '
        'GcNumberLightDay
        '
        Me.GcNumberLightDay.BackColor = System.Drawing.Color.White
        Me.GcNumberLightDay.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumberLightDay.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberLightDay.DropDown.AllowDrop = False
        Me.GcNumberLightDay.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberLightDay.Fields.IntegerPart.MaxDigits = 5
        Me.GcNumberLightDay.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberLightDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberLightDay.HighlightText = True
        Me.GcNumberLightDay.Location = New System.Drawing.Point(59, 15)
        Me.GcNumberLightDay.Name = "GcNumberLightDay"
        Me.GcNumberLightDay.Size = New System.Drawing.Size(46, 21)
        Me.GcNumberLightDay.TabIndex = 2
        Me.GcNumberLightDay.Value = CType(99999, Decimal)
        Me.GcNumberLightDay.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'RadioLightMonth
        '
        Me.RadioLightMonth.AutoSize = True
        Me.RadioLightMonth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioLightMonth.Location = New System.Drawing.Point(173, 18)
        Me.RadioLightMonth.Name = "RadioLightMonth"
        Me.RadioLightMonth.Size = New System.Drawing.Size(47, 16)
        Me.RadioLightMonth.TabIndex = 1
        Me.RadioLightMonth.Text = "一月"
        Me.RadioLightMonth.UseVisualStyleBackColor = True
        '
        'RadioLightDay
        '
        Me.RadioLightDay.AutoSize = True
        Me.RadioLightDay.Checked = True
        Me.RadioLightDay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioLightDay.Location = New System.Drawing.Point(6, 18)
        Me.RadioLightDay.Name = "RadioLightDay"
        Me.RadioLightDay.Size = New System.Drawing.Size(47, 16)
        Me.RadioLightDay.TabIndex = 0
        Me.RadioLightDay.TabStop = True
        Me.RadioLightDay.Text = "一日"
        Me.RadioLightDay.UseVisualStyleBackColor = True
        '
        'GroupSyoku
        '
        Me.GroupSyoku.Controls.Add(Me.Label18)
        Me.GroupSyoku.Controls.Add(Me.Label17)
        Me.GroupSyoku.Controls.Add(Me.Label16)
        Me.GroupSyoku.Controls.Add(Me.Label15)
        Me.GroupSyoku.Controls.Add(Me.Label14)
        Me.GroupSyoku.Controls.Add(Me.GcNumberFoodDay)
        Me.GroupSyoku.Controls.Add(Me.GcNumberSupper)
        Me.GroupSyoku.Controls.Add(Me.GcNumberLunch)
        Me.GroupSyoku.Controls.Add(Me.GcNumberBreakfast)
        Me.GroupSyoku.Controls.Add(Me.RadioFoodDay)
        Me.GroupSyoku.Controls.Add(Me.RadioFoodMeal)
        Me.GroupSyoku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupSyoku.Location = New System.Drawing.Point(10, 18)
        Me.GroupSyoku.Name = "GroupSyoku"
        Me.GroupSyoku.Size = New System.Drawing.Size(302, 67)
        Me.GroupSyoku.TabIndex = 0
        Me.GroupSyoku.TabStop = False
        Me.GroupSyoku.Text = "食費"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(140, 44)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(17, 12)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "円"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(278, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 12)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "円"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(209, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 12)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "夕"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(140, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 12)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "昼"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(71, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 12)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "朝"
        '
        'GcNumberFoodDay
        '
        Me.GcNumberFoodDay.BackColor = System.Drawing.Color.White
        Me.GcNumberFoodDay.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberFoodDay.DropDown.AllowDrop = False
        Me.GcNumberFoodDay.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberFoodDay.Fields.IntegerPart.MaxDigits = 4
        Me.GcNumberFoodDay.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberFoodDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberFoodDay.HighlightText = True
        Me.GcNumberFoodDay.Location = New System.Drawing.Point(94, 39)
        Me.GcNumberFoodDay.Name = "GcNumberFoodDay"
        Me.GcNumberFoodDay.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberFoodDay.Size = New System.Drawing.Size(40, 21)
        Me.GcNumberFoodDay.TabIndex = 9
        Me.GcNumberFoodDay.Value = CType(9999, Decimal)
        Me.GcNumberFoodDay.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'GcNumberSupper
        '
        Me.GcNumberSupper.BackColor = System.Drawing.Color.White
        Me.GcNumberSupper.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumberSupper.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberSupper.DropDown.AllowDrop = False
        Me.GcNumberSupper.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberSupper.Fields.IntegerPart.MaxDigits = 4
        Me.GcNumberSupper.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberSupper.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberSupper.HighlightText = True
        Me.GcNumberSupper.Location = New System.Drawing.Point(232, 15)
        Me.GcNumberSupper.Name = "GcNumberSupper"
        Me.GcNumberSupper.Size = New System.Drawing.Size(40, 21)
        Me.GcNumberSupper.TabIndex = 7
        Me.GcNumberSupper.Value = CType(9999, Decimal)
        Me.GcNumberSupper.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'GcNumberLunch
        '
        Me.GcNumberLunch.BackColor = System.Drawing.Color.White
        Me.GcNumberLunch.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumberLunch.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberLunch.DropDown.AllowDrop = False
        Me.GcNumberLunch.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberLunch.Fields.IntegerPart.MaxDigits = 4
        Me.GcNumberLunch.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberLunch.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberLunch.HighlightText = True
        Me.GcNumberLunch.Location = New System.Drawing.Point(163, 15)
        Me.GcNumberLunch.Name = "GcNumberLunch"
        Me.GcNumberLunch.Size = New System.Drawing.Size(40, 21)
        Me.GcNumberLunch.TabIndex = 5
        Me.GcNumberLunch.Value = CType(9999, Decimal)
        Me.GcNumberLunch.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'GcNumberBreakfast
        '
        Me.GcNumberBreakfast.BackColor = System.Drawing.Color.White
        Me.GcNumberBreakfast.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumberBreakfast.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberBreakfast.DropDown.AllowDrop = False
        Me.GcNumberBreakfast.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberBreakfast.Fields.IntegerPart.MaxDigits = 4
        Me.GcNumberBreakfast.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberBreakfast.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberBreakfast.HighlightText = True
        Me.GcNumberBreakfast.Location = New System.Drawing.Point(94, 15)
        Me.GcNumberBreakfast.Name = "GcNumberBreakfast"
        Me.GcNumberBreakfast.Size = New System.Drawing.Size(40, 21)
        Me.GcNumberBreakfast.TabIndex = 3
        Me.GcNumberBreakfast.Value = CType(9999, Decimal)
        Me.GcNumberBreakfast.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'RadioFoodDay
        '
        Me.RadioFoodDay.AutoSize = True
        Me.RadioFoodDay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioFoodDay.Location = New System.Drawing.Point(6, 42)
        Me.RadioFoodDay.Name = "RadioFoodDay"
        Me.RadioFoodDay.Size = New System.Drawing.Size(47, 16)
        Me.RadioFoodDay.TabIndex = 1
        Me.RadioFoodDay.Text = "一日"
        Me.RadioFoodDay.UseVisualStyleBackColor = True
        '
        'RadioFoodMeal
        '
        Me.RadioFoodMeal.AutoSize = True
        Me.RadioFoodMeal.Checked = True
        Me.RadioFoodMeal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioFoodMeal.Location = New System.Drawing.Point(6, 18)
        Me.RadioFoodMeal.Name = "RadioFoodMeal"
        Me.RadioFoodMeal.Size = New System.Drawing.Size(59, 16)
        Me.RadioFoodMeal.TabIndex = 0
        Me.RadioFoodMeal.TabStop = True
        Me.RadioFoodMeal.Text = "食事毎"
        Me.RadioFoodMeal.UseVisualStyleBackColor = True
        '
        'GroupSyougaiSisetu
        '
        Me.GroupSyougaiSisetu.BackColor = System.Drawing.Color.Beige
        Me.GroupSyougaiSisetu.Controls.Add(Me.CheckSyougaiSisetu)
        Me.GroupSyougaiSisetu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupSyougaiSisetu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupSyougaiSisetu.Location = New System.Drawing.Point(591, 5)
        Me.GroupSyougaiSisetu.Name = "GroupSyougaiSisetu"
        Me.GroupSyougaiSisetu.Size = New System.Drawing.Size(150, 153)
        Me.GroupSyougaiSisetu.TabIndex = 24
        Me.GroupSyougaiSisetu.TabStop = False
        '
        'CheckSyougaiSisetu
        '
        Me.CheckSyougaiSisetu.BackColor = System.Drawing.Color.Beige
        Me.CheckSyougaiSisetu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckSyougaiSisetu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckSyougaiSisetu.Location = New System.Drawing.Point(13, 14)
        Me.CheckSyougaiSisetu.Name = "CheckSyougaiSisetu"
        Me.CheckSyougaiSisetu.Size = New System.Drawing.Size(123, 30)
        Me.CheckSyougaiSisetu.TabIndex = 0
        Me.CheckSyougaiSisetu.Text = "本体施設が障害者支援施設"
        Me.CheckSyougaiSisetu.UseVisualStyleBackColor = False
        '
        'GroupSvcRiyoTeiin
        '
        Me.GroupSvcRiyoTeiin.BackColor = System.Drawing.Color.Beige
        Me.GroupSvcRiyoTeiin.Controls.Add(Me.Label9)
        Me.GroupSvcRiyoTeiin.Controls.Add(Me.GcNumberSvcRiyoTeiin)
        Me.GroupSvcRiyoTeiin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupSvcRiyoTeiin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupSvcRiyoTeiin.Location = New System.Drawing.Point(558, 5)
        Me.GroupSvcRiyoTeiin.Name = "GroupSvcRiyoTeiin"
        Me.GroupSvcRiyoTeiin.Size = New System.Drawing.Size(150, 153)
        Me.GroupSvcRiyoTeiin.TabIndex = 23
        Me.GroupSvcRiyoTeiin.TabStop = False
        Me.GroupSvcRiyoTeiin.Text = "サービス利用定員"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Beige
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(62, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 12)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "人"
        '
        'GcNumberSvcRiyoTeiin
        '
        Me.GcNumberSvcRiyoTeiin.BackColor = System.Drawing.Color.White
        Me.GcNumberSvcRiyoTeiin.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumberSvcRiyoTeiin.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberSvcRiyoTeiin.DropDown.AllowDrop = False
        Me.GcNumberSvcRiyoTeiin.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberSvcRiyoTeiin.Fields.IntegerPart.MaxDigits = 3
        Me.GcNumberSvcRiyoTeiin.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberSvcRiyoTeiin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberSvcRiyoTeiin.HighlightText = True
        Me.GcNumberSvcRiyoTeiin.Location = New System.Drawing.Point(16, 18)
        Me.GcNumberSvcRiyoTeiin.Name = "GcNumberSvcRiyoTeiin"
        Me.GcNumberSvcRiyoTeiin.Size = New System.Drawing.Size(40, 21)
        Me.GcNumberSvcRiyoTeiin.TabIndex = 0
        Me.GcNumberSvcRiyoTeiin.Value = CType(21, Decimal)
        Me.GcNumberSvcRiyoTeiin.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'GroupYakanSien
        '
        Me.GroupYakanSien.BackColor = System.Drawing.Color.Beige
        Me.GroupYakanSien.Controls.Add(Me.Label12)
        Me.GroupYakanSien.Controls.Add(Me.GcNumberYakanSien)
        Me.GroupYakanSien.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupYakanSien.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupYakanSien.Location = New System.Drawing.Point(523, 5)
        Me.GroupYakanSien.Name = "GroupYakanSien"
        Me.GroupYakanSien.Size = New System.Drawing.Size(135, 153)
        Me.GroupYakanSien.TabIndex = 22
        Me.GroupYakanSien.TabStop = False
        Me.GroupYakanSien.Text = "夜間支援対象利用者"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Beige
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(62, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 12)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "人"
        '
        'GcNumberYakanSien
        '
        Me.GcNumberYakanSien.BackColor = System.Drawing.Color.White
        Me.GcNumberYakanSien.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumberYakanSien.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberYakanSien.DropDown.AllowDrop = False
        Me.GcNumberYakanSien.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberYakanSien.Fields.IntegerPart.MaxDigits = 3
        Me.GcNumberYakanSien.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberYakanSien.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberYakanSien.HighlightText = True
        Me.GcNumberYakanSien.Location = New System.Drawing.Point(16, 18)
        Me.GcNumberYakanSien.Name = "GcNumberYakanSien"
        Me.GcNumberYakanSien.Size = New System.Drawing.Size(40, 21)
        Me.GcNumberYakanSien.TabIndex = 0
        Me.GcNumberYakanSien.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'PanelSvc94
        '
        Me.PanelSvc94.Controls.Add(Me.GroupBox33)
        Me.PanelSvc94.Controls.Add(Me.GroupBox34)
        Me.PanelSvc94.Location = New System.Drawing.Point(115, 13)
        Me.PanelSvc94.Name = "PanelSvc94"
        Me.PanelSvc94.Size = New System.Drawing.Size(402, 165)
        Me.PanelSvc94.TabIndex = 21
        Me.PanelSvc94.Visible = False
        '
        'GroupBox33
        '
        Me.GroupBox33.BackColor = System.Drawing.Color.Beige
        Me.GroupBox33.Controls.Add(Me.RadioSvc94Kibo04)
        Me.GroupBox33.Controls.Add(Me.RadioSvc94Kibo02)
        Me.GroupBox33.Controls.Add(Me.RadioSvc94Kibo03)
        Me.GroupBox33.Controls.Add(Me.RadioSvc94Kibo01)
        Me.GroupBox33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox33.Location = New System.Drawing.Point(241, 5)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(155, 153)
        Me.GroupBox33.TabIndex = 1
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "定員規模"
        '
        'RadioSvc94Kibo04
        '
        Me.RadioSvc94Kibo04.AutoSize = True
        Me.RadioSvc94Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc94Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc94Kibo04.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc94Kibo04.Name = "RadioSvc94Kibo04"
        Me.RadioSvc94Kibo04.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc94Kibo04.TabIndex = 3
        Me.RadioSvc94Kibo04.TabStop = True
        Me.RadioSvc94Kibo04.Text = "６１ 　 　　人以上"
        Me.RadioSvc94Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc94Kibo02
        '
        Me.RadioSvc94Kibo02.AutoSize = True
        Me.RadioSvc94Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc94Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc94Kibo02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc94Kibo02.Name = "RadioSvc94Kibo02"
        Me.RadioSvc94Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc94Kibo02.TabIndex = 1
        Me.RadioSvc94Kibo02.TabStop = True
        Me.RadioSvc94Kibo02.Text = "２１ ～ ４０人"
        Me.RadioSvc94Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc94Kibo03
        '
        Me.RadioSvc94Kibo03.AutoSize = True
        Me.RadioSvc94Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc94Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc94Kibo03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc94Kibo03.Name = "RadioSvc94Kibo03"
        Me.RadioSvc94Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc94Kibo03.TabIndex = 2
        Me.RadioSvc94Kibo03.TabStop = True
        Me.RadioSvc94Kibo03.Text = "４１ ～ ６０人"
        Me.RadioSvc94Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc94Kibo01
        '
        Me.RadioSvc94Kibo01.AutoSize = True
        Me.RadioSvc94Kibo01.Checked = True
        Me.RadioSvc94Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc94Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc94Kibo01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc94Kibo01.Name = "RadioSvc94Kibo01"
        Me.RadioSvc94Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc94Kibo01.TabIndex = 0
        Me.RadioSvc94Kibo01.TabStop = True
        Me.RadioSvc94Kibo01.Text = "　　 　 ２０人"
        Me.RadioSvc94Kibo01.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.BackColor = System.Drawing.Color.Beige
        Me.GroupBox34.Controls.Add(Me.RadioSvc94Sisetu4)
        Me.GroupBox34.Controls.Add(Me.RadioSvc94Sisetu3)
        Me.GroupBox34.Controls.Add(Me.RadioSvc94Sisetu2)
        Me.GroupBox34.Controls.Add(Me.RadioSvc94Sisetu1)
        Me.GroupBox34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox34.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox34.TabIndex = 0
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "施設区分"
        '
        'RadioSvc94Sisetu4
        '
        Me.RadioSvc94Sisetu4.AutoSize = True
        Me.RadioSvc94Sisetu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc94Sisetu4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc94Sisetu4.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc94Sisetu4.Name = "RadioSvc94Sisetu4"
        Me.RadioSvc94Sisetu4.Size = New System.Drawing.Size(71, 16)
        Me.RadioSvc94Sisetu4.TabIndex = 3
        Me.RadioSvc94Sisetu4.TabStop = True
        Me.RadioSvc94Sisetu4.Text = "通所分場"
        Me.RadioSvc94Sisetu4.UseVisualStyleBackColor = True
        '
        'RadioSvc94Sisetu3
        '
        Me.RadioSvc94Sisetu3.AutoSize = True
        Me.RadioSvc94Sisetu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc94Sisetu3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc94Sisetu3.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc94Sisetu3.Name = "RadioSvc94Sisetu3"
        Me.RadioSvc94Sisetu3.Size = New System.Drawing.Size(71, 16)
        Me.RadioSvc94Sisetu3.TabIndex = 2
        Me.RadioSvc94Sisetu3.TabStop = True
        Me.RadioSvc94Sisetu3.Text = "通所本体"
        Me.RadioSvc94Sisetu3.UseVisualStyleBackColor = True
        '
        'RadioSvc94Sisetu2
        '
        Me.RadioSvc94Sisetu2.AutoSize = True
        Me.RadioSvc94Sisetu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc94Sisetu2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc94Sisetu2.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc94Sisetu2.Name = "RadioSvc94Sisetu2"
        Me.RadioSvc94Sisetu2.Size = New System.Drawing.Size(71, 16)
        Me.RadioSvc94Sisetu2.TabIndex = 1
        Me.RadioSvc94Sisetu2.TabStop = True
        Me.RadioSvc94Sisetu2.Text = "入所分場"
        Me.RadioSvc94Sisetu2.UseVisualStyleBackColor = True
        '
        'RadioSvc94Sisetu1
        '
        Me.RadioSvc94Sisetu1.AutoSize = True
        Me.RadioSvc94Sisetu1.Checked = True
        Me.RadioSvc94Sisetu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc94Sisetu1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc94Sisetu1.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc94Sisetu1.Name = "RadioSvc94Sisetu1"
        Me.RadioSvc94Sisetu1.Size = New System.Drawing.Size(83, 16)
        Me.RadioSvc94Sisetu1.TabIndex = 0
        Me.RadioSvc94Sisetu1.TabStop = True
        Me.RadioSvc94Sisetu1.Text = "入所通所部"
        Me.RadioSvc94Sisetu1.UseVisualStyleBackColor = True
        '
        'PanelSvc93
        '
        Me.PanelSvc93.Controls.Add(Me.GroupBox32)
        Me.PanelSvc93.Location = New System.Drawing.Point(110, 13)
        Me.PanelSvc93.Name = "PanelSvc93"
        Me.PanelSvc93.Size = New System.Drawing.Size(241, 165)
        Me.PanelSvc93.TabIndex = 20
        Me.PanelSvc93.Visible = False
        '
        'GroupBox32
        '
        Me.GroupBox32.BackColor = System.Drawing.Color.Beige
        Me.GroupBox32.Controls.Add(Me.RadioSvc93Kibo04)
        Me.GroupBox32.Controls.Add(Me.RadioSvc93Kibo02)
        Me.GroupBox32.Controls.Add(Me.RadioSvc93Kibo03)
        Me.GroupBox32.Controls.Add(Me.RadioSvc93Kibo01)
        Me.GroupBox32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox32.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox32.TabIndex = 0
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "定員規模"
        '
        'RadioSvc93Kibo04
        '
        Me.RadioSvc93Kibo04.AutoSize = True
        Me.RadioSvc93Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc93Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc93Kibo04.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc93Kibo04.Name = "RadioSvc93Kibo04"
        Me.RadioSvc93Kibo04.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc93Kibo04.TabIndex = 3
        Me.RadioSvc93Kibo04.Text = "９１ 　 　　人以上"
        Me.RadioSvc93Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc93Kibo02
        '
        Me.RadioSvc93Kibo02.AutoSize = True
        Me.RadioSvc93Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc93Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc93Kibo02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc93Kibo02.Name = "RadioSvc93Kibo02"
        Me.RadioSvc93Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc93Kibo02.TabIndex = 1
        Me.RadioSvc93Kibo02.Text = "４１ ～ ６０人"
        Me.RadioSvc93Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc93Kibo03
        '
        Me.RadioSvc93Kibo03.AutoSize = True
        Me.RadioSvc93Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc93Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc93Kibo03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc93Kibo03.Name = "RadioSvc93Kibo03"
        Me.RadioSvc93Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc93Kibo03.TabIndex = 2
        Me.RadioSvc93Kibo03.Text = "６１ ～ ９０人"
        Me.RadioSvc93Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc93Kibo01
        '
        Me.RadioSvc93Kibo01.AutoSize = True
        Me.RadioSvc93Kibo01.Checked = True
        Me.RadioSvc93Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc93Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc93Kibo01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc93Kibo01.Name = "RadioSvc93Kibo01"
        Me.RadioSvc93Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc93Kibo01.TabIndex = 0
        Me.RadioSvc93Kibo01.TabStop = True
        Me.RadioSvc93Kibo01.Text = "　　 ～ ４０人"
        Me.RadioSvc93Kibo01.UseVisualStyleBackColor = True
        '
        'PanelSvc92
        '
        Me.PanelSvc92.Controls.Add(Me.GroupBox30)
        Me.PanelSvc92.Controls.Add(Me.GroupBox31)
        Me.PanelSvc92.Location = New System.Drawing.Point(105, 13)
        Me.PanelSvc92.Name = "PanelSvc92"
        Me.PanelSvc92.Size = New System.Drawing.Size(402, 165)
        Me.PanelSvc92.TabIndex = 19
        Me.PanelSvc92.Visible = False
        '
        'GroupBox30
        '
        Me.GroupBox30.BackColor = System.Drawing.Color.Beige
        Me.GroupBox30.Controls.Add(Me.RadioSvc92Kibo04)
        Me.GroupBox30.Controls.Add(Me.RadioSvc92Kibo02)
        Me.GroupBox30.Controls.Add(Me.RadioSvc92Kibo03)
        Me.GroupBox30.Controls.Add(Me.RadioSvc92Kibo01)
        Me.GroupBox30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox30.Location = New System.Drawing.Point(241, 5)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(155, 153)
        Me.GroupBox30.TabIndex = 1
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "定員規模"
        '
        'RadioSvc92Kibo04
        '
        Me.RadioSvc92Kibo04.AutoSize = True
        Me.RadioSvc92Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc92Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc92Kibo04.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc92Kibo04.Name = "RadioSvc92Kibo04"
        Me.RadioSvc92Kibo04.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc92Kibo04.TabIndex = 3
        Me.RadioSvc92Kibo04.TabStop = True
        Me.RadioSvc92Kibo04.Text = "６１ 　 　　人以上"
        Me.RadioSvc92Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc92Kibo02
        '
        Me.RadioSvc92Kibo02.AutoSize = True
        Me.RadioSvc92Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc92Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc92Kibo02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc92Kibo02.Name = "RadioSvc92Kibo02"
        Me.RadioSvc92Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc92Kibo02.TabIndex = 1
        Me.RadioSvc92Kibo02.TabStop = True
        Me.RadioSvc92Kibo02.Text = "２１ ～ ４０人"
        Me.RadioSvc92Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc92Kibo03
        '
        Me.RadioSvc92Kibo03.AutoSize = True
        Me.RadioSvc92Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc92Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc92Kibo03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc92Kibo03.Name = "RadioSvc92Kibo03"
        Me.RadioSvc92Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc92Kibo03.TabIndex = 2
        Me.RadioSvc92Kibo03.TabStop = True
        Me.RadioSvc92Kibo03.Text = "４１ ～ ６０人"
        Me.RadioSvc92Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc92Kibo01
        '
        Me.RadioSvc92Kibo01.AutoSize = True
        Me.RadioSvc92Kibo01.Checked = True
        Me.RadioSvc92Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc92Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc92Kibo01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc92Kibo01.Name = "RadioSvc92Kibo01"
        Me.RadioSvc92Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc92Kibo01.TabIndex = 0
        Me.RadioSvc92Kibo01.TabStop = True
        Me.RadioSvc92Kibo01.Text = "　　 　 ２０人"
        Me.RadioSvc92Kibo01.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.BackColor = System.Drawing.Color.Beige
        Me.GroupBox31.Controls.Add(Me.RadioSvc92Sisetu4)
        Me.GroupBox31.Controls.Add(Me.RadioSvc92Sisetu3)
        Me.GroupBox31.Controls.Add(Me.RadioSvc92Sisetu2)
        Me.GroupBox31.Controls.Add(Me.RadioSvc92Sisetu1)
        Me.GroupBox31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox31.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox31.TabIndex = 0
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "施設区分"
        '
        'RadioSvc92Sisetu4
        '
        Me.RadioSvc92Sisetu4.AutoSize = True
        Me.RadioSvc92Sisetu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc92Sisetu4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc92Sisetu4.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc92Sisetu4.Name = "RadioSvc92Sisetu4"
        Me.RadioSvc92Sisetu4.Size = New System.Drawing.Size(71, 16)
        Me.RadioSvc92Sisetu4.TabIndex = 3
        Me.RadioSvc92Sisetu4.TabStop = True
        Me.RadioSvc92Sisetu4.Text = "通所分場"
        Me.RadioSvc92Sisetu4.UseVisualStyleBackColor = True
        '
        'RadioSvc92Sisetu3
        '
        Me.RadioSvc92Sisetu3.AutoSize = True
        Me.RadioSvc92Sisetu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc92Sisetu3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc92Sisetu3.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc92Sisetu3.Name = "RadioSvc92Sisetu3"
        Me.RadioSvc92Sisetu3.Size = New System.Drawing.Size(71, 16)
        Me.RadioSvc92Sisetu3.TabIndex = 2
        Me.RadioSvc92Sisetu3.TabStop = True
        Me.RadioSvc92Sisetu3.Text = "通所本体"
        Me.RadioSvc92Sisetu3.UseVisualStyleBackColor = True
        '
        'RadioSvc92Sisetu2
        '
        Me.RadioSvc92Sisetu2.AutoSize = True
        Me.RadioSvc92Sisetu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc92Sisetu2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc92Sisetu2.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc92Sisetu2.Name = "RadioSvc92Sisetu2"
        Me.RadioSvc92Sisetu2.Size = New System.Drawing.Size(71, 16)
        Me.RadioSvc92Sisetu2.TabIndex = 1
        Me.RadioSvc92Sisetu2.TabStop = True
        Me.RadioSvc92Sisetu2.Text = "入所分場"
        Me.RadioSvc92Sisetu2.UseVisualStyleBackColor = True
        Me.RadioSvc92Sisetu2.Visible = False
        '
        'RadioSvc92Sisetu1
        '
        Me.RadioSvc92Sisetu1.AutoSize = True
        Me.RadioSvc92Sisetu1.Checked = True
        Me.RadioSvc92Sisetu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc92Sisetu1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc92Sisetu1.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc92Sisetu1.Name = "RadioSvc92Sisetu1"
        Me.RadioSvc92Sisetu1.Size = New System.Drawing.Size(83, 16)
        Me.RadioSvc92Sisetu1.TabIndex = 0
        Me.RadioSvc92Sisetu1.TabStop = True
        Me.RadioSvc92Sisetu1.Text = "入所通所部"
        Me.RadioSvc92Sisetu1.UseVisualStyleBackColor = True
        '
        'PanelSvc91
        '
        Me.PanelSvc91.Controls.Add(Me.GroupBox28)
        Me.PanelSvc91.Controls.Add(Me.GroupBox29)
        Me.PanelSvc91.Location = New System.Drawing.Point(100, 13)
        Me.PanelSvc91.Name = "PanelSvc91"
        Me.PanelSvc91.Size = New System.Drawing.Size(402, 165)
        Me.PanelSvc91.TabIndex = 18
        Me.PanelSvc91.Visible = False
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.Color.Beige
        Me.GroupBox28.Controls.Add(Me.RadioSvc91Kibo05)
        Me.GroupBox28.Controls.Add(Me.RadioSvc91Kibo06)
        Me.GroupBox28.Controls.Add(Me.RadioSvc91Kibo04)
        Me.GroupBox28.Controls.Add(Me.RadioSvc91Kibo02)
        Me.GroupBox28.Controls.Add(Me.RadioSvc91Kibo03)
        Me.GroupBox28.Controls.Add(Me.RadioSvc91Kibo01)
        Me.GroupBox28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox28.Location = New System.Drawing.Point(241, 5)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(155, 153)
        Me.GroupBox28.TabIndex = 1
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "定員規模"
        '
        'RadioSvc91Kibo05
        '
        Me.RadioSvc91Kibo05.AutoSize = True
        Me.RadioSvc91Kibo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc91Kibo05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc91Kibo05.Location = New System.Drawing.Point(9, 98)
        Me.RadioSvc91Kibo05.Name = "RadioSvc91Kibo05"
        Me.RadioSvc91Kibo05.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc91Kibo05.TabIndex = 4
        Me.RadioSvc91Kibo05.TabStop = True
        Me.RadioSvc91Kibo05.Text = "６１ ～ ９０人"
        Me.RadioSvc91Kibo05.UseVisualStyleBackColor = True
        '
        'RadioSvc91Kibo06
        '
        Me.RadioSvc91Kibo06.AutoSize = True
        Me.RadioSvc91Kibo06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc91Kibo06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc91Kibo06.Location = New System.Drawing.Point(9, 118)
        Me.RadioSvc91Kibo06.Name = "RadioSvc91Kibo06"
        Me.RadioSvc91Kibo06.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc91Kibo06.TabIndex = 5
        Me.RadioSvc91Kibo06.TabStop = True
        Me.RadioSvc91Kibo06.Text = "９１ ～１２０人"
        Me.RadioSvc91Kibo06.UseVisualStyleBackColor = True
        '
        'RadioSvc91Kibo04
        '
        Me.RadioSvc91Kibo04.AutoSize = True
        Me.RadioSvc91Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc91Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc91Kibo04.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc91Kibo04.Name = "RadioSvc91Kibo04"
        Me.RadioSvc91Kibo04.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc91Kibo04.TabIndex = 3
        Me.RadioSvc91Kibo04.Text = "１２１ 　　　人以上"
        Me.RadioSvc91Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc91Kibo02
        '
        Me.RadioSvc91Kibo02.AutoSize = True
        Me.RadioSvc91Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc91Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc91Kibo02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc91Kibo02.Name = "RadioSvc91Kibo02"
        Me.RadioSvc91Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc91Kibo02.TabIndex = 1
        Me.RadioSvc91Kibo02.TabStop = True
        Me.RadioSvc91Kibo02.Text = "２１ ～ ４０人"
        Me.RadioSvc91Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc91Kibo03
        '
        Me.RadioSvc91Kibo03.AutoSize = True
        Me.RadioSvc91Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc91Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc91Kibo03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc91Kibo03.Name = "RadioSvc91Kibo03"
        Me.RadioSvc91Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc91Kibo03.TabIndex = 2
        Me.RadioSvc91Kibo03.TabStop = True
        Me.RadioSvc91Kibo03.Text = "４１ ～ ６０人"
        Me.RadioSvc91Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc91Kibo01
        '
        Me.RadioSvc91Kibo01.AutoSize = True
        Me.RadioSvc91Kibo01.Checked = True

    End Sub

End Class
