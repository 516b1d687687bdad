Partial Class FormService
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim MaskPatternField1 As GrapeCity.Win.Editors.Fields.MaskPatternField = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        Dim MaskLiteralField1 As GrapeCity.Win.Editors.Fields.MaskLiteralField = New GrapeCity.Win.Editors.Fields.MaskLiteralField()
        Dim MaskPatternField2 As GrapeCity.Win.Editors.Fields.MaskPatternField = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        Dim MaskLiteralField2 As GrapeCity.Win.Editors.Fields.MaskLiteralField = New GrapeCity.Win.Editors.Fields.MaskLiteralField()
        Dim MaskPatternField3 As GrapeCity.Win.Editors.Fields.MaskPatternField = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        Me.RadioSvc32Jinin01.Text = "Ⅰ型"
        Me.RadioSvc32Jinin01.UseVisualStyleBackColor = True
        '
        'PanelSvc31
        '
        Me.PanelSvc31.Controls.Add(Me.GroupSvc31Kibo)
        Me.PanelSvc31.Controls.Add(Me.GroupSvc31Jinin)
        Me.PanelSvc31.Location = New System.Drawing.Point(25, 13)
        Me.PanelSvc31.Name = "PanelSvc31"
        Me.PanelSvc31.Size = New System.Drawing.Size(402, 165)
        Me.PanelSvc31.TabIndex = 3
        Me.PanelSvc31.Visible = False
        '
        'GroupSvc31Kibo
        '
        Me.GroupSvc31Kibo.BackColor = System.Drawing.Color.Beige
        Me.GroupSvc31Kibo.Controls.Add(Me.RadioSvc31Kibo05)
        Me.GroupSvc31Kibo.Controls.Add(Me.RadioSvc31Kibo04)
        Me.GroupSvc31Kibo.Controls.Add(Me.RadioSvc31Kibo02)
        Me.GroupSvc31Kibo.Controls.Add(Me.RadioSvc31Kibo03)
        Me.GroupSvc31Kibo.Controls.Add(Me.RadioSvc31Kibo01)
        Me.GroupSvc31Kibo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupSvc31Kibo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupSvc31Kibo.Location = New System.Drawing.Point(241, 5)
        Me.GroupSvc31Kibo.Name = "GroupSvc31Kibo"
        Me.GroupSvc31Kibo.Size = New System.Drawing.Size(155, 153)
        Me.GroupSvc31Kibo.TabIndex = 2
        Me.GroupSvc31Kibo.TabStop = False
        Me.GroupSvc31Kibo.Text = "定員規模"
        '
        'RadioSvc31Kibo05
        '
        Me.RadioSvc31Kibo05.AutoSize = True
        Me.RadioSvc31Kibo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc31Kibo05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc31Kibo05.Location = New System.Drawing.Point(9, 98)
        Me.RadioSvc31Kibo05.Name = "RadioSvc31Kibo05"
        Me.RadioSvc31Kibo05.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc31Kibo05.TabIndex = 4
        Me.RadioSvc31Kibo05.TabStop = True
        Me.RadioSvc31Kibo05.Text = "２１ 　 　　人以上"
        Me.RadioSvc31Kibo05.UseVisualStyleBackColor = True
        '
        'RadioSvc31Kibo04
        '
        Me.RadioSvc31Kibo04.AutoSize = True
        Me.RadioSvc31Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc31Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc31Kibo04.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc31Kibo04.Name = "RadioSvc31Kibo04"
        Me.RadioSvc31Kibo04.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc31Kibo04.TabIndex = 3
        Me.RadioSvc31Kibo04.TabStop = True
        Me.RadioSvc31Kibo04.Text = "　８ ～ ２０人"
        Me.RadioSvc31Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc31Kibo02
        '
        Me.RadioSvc31Kibo02.AutoSize = True
        Me.RadioSvc31Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc31Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc31Kibo02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc31Kibo02.Name = "RadioSvc31Kibo02"
        Me.RadioSvc31Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc31Kibo02.TabIndex = 1
        Me.RadioSvc31Kibo02.TabStop = True
        Me.RadioSvc31Kibo02.Text = "　５ 　 　　人"
        Me.RadioSvc31Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc31Kibo03
        '
        Me.RadioSvc31Kibo03.AutoSize = True
        Me.RadioSvc31Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc31Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc31Kibo03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc31Kibo03.Name = "RadioSvc31Kibo03"
        Me.RadioSvc31Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc31Kibo03.TabIndex = 2
        Me.RadioSvc31Kibo03.TabStop = True
        Me.RadioSvc31Kibo03.Text = "　６ ～ 　７人"
        Me.RadioSvc31Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc31Kibo01
        '
        Me.RadioSvc31Kibo01.AutoSize = True
        Me.RadioSvc31Kibo01.Checked = True
        Me.RadioSvc31Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc31Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc31Kibo01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc31Kibo01.Name = "RadioSvc31Kibo01"
        Me.RadioSvc31Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc31Kibo01.TabIndex = 0
        Me.RadioSvc31Kibo01.TabStop = True
        Me.RadioSvc31Kibo01.Text = "　４ 　 　　人"
        Me.RadioSvc31Kibo01.UseVisualStyleBackColor = True
        '
        'GroupSvc31Jinin
        '
        Me.GroupSvc31Jinin.BackColor = System.Drawing.Color.Beige
        Me.GroupSvc31Jinin.Controls.Add(Me.RadioSvc31Jinin02)
        Me.GroupSvc31Jinin.Controls.Add(Me.RadioSvc31Jinin03)
        Me.GroupSvc31Jinin.Controls.Add(Me.RadioSvc31Jinin01)
        Me.GroupSvc31Jinin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupSvc31Jinin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupSvc31Jinin.Location = New System.Drawing.Point(5, 5)
        Me.GroupSvc31Jinin.Name = "GroupSvc31Jinin"
        Me.GroupSvc31Jinin.Size = New System.Drawing.Size(230, 153)
        Me.GroupSvc31Jinin.TabIndex = 1
        Me.GroupSvc31Jinin.TabStop = False
        Me.GroupSvc31Jinin.Text = "人員配置区分"
        '
        'RadioSvc31Jinin02
        '
        Me.RadioSvc31Jinin02.AutoSize = True
        Me.RadioSvc31Jinin02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc31Jinin02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc31Jinin02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc31Jinin02.Name = "RadioSvc31Jinin02"
        Me.RadioSvc31Jinin02.Size = New System.Drawing.Size(89, 16)
        Me.RadioSvc31Jinin02.TabIndex = 1
        Me.RadioSvc31Jinin02.TabStop = True
        Me.RadioSvc31Jinin02.Text = "Ⅱ型（5:1）"
        Me.RadioSvc31Jinin02.UseVisualStyleBackColor = True
        '
        'RadioSvc31Jinin03
        '
        Me.RadioSvc31Jinin03.AutoSize = True
        Me.RadioSvc31Jinin03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc31Jinin03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc31Jinin03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc31Jinin03.Name = "RadioSvc31Jinin03"
        Me.RadioSvc31Jinin03.Size = New System.Drawing.Size(89, 16)
        Me.RadioSvc31Jinin03.TabIndex = 2
        Me.RadioSvc31Jinin03.TabStop = True
        Me.RadioSvc31Jinin03.Text = "Ⅲ型（6:1）"
        Me.RadioSvc31Jinin03.UseVisualStyleBackColor = True
        '
        'RadioSvc31Jinin01
        '
        Me.RadioSvc31Jinin01.AutoSize = True
        Me.RadioSvc31Jinin01.Checked = True
        Me.RadioSvc31Jinin01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc31Jinin01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc31Jinin01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc31Jinin01.Name = "RadioSvc31Jinin01"
        Me.RadioSvc31Jinin01.Size = New System.Drawing.Size(89, 16)
        Me.RadioSvc31Jinin01.TabIndex = 0
        Me.RadioSvc31Jinin01.TabStop = True
        Me.RadioSvc31Jinin01.Text = "Ⅰ型（4:1）"
        Me.RadioSvc31Jinin01.UseVisualStyleBackColor = True
        '
        'PanelSvc24
        '
        Me.PanelSvc24.Controls.Add(Me.GroupBox7)
        Me.PanelSvc24.Controls.Add(Me.GroupBox12)
        Me.PanelSvc24.Location = New System.Drawing.Point(20, 13)
        Me.PanelSvc24.Name = "PanelSvc24"
        Me.PanelSvc24.Size = New System.Drawing.Size(602, 165)
        Me.PanelSvc24.TabIndex = 2
        Me.PanelSvc24.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Beige
        Me.GroupBox7.Controls.Add(Me.RadioSvc24Sisetu2)
        Me.GroupBox7.Controls.Add(Me.RadioSvc24Sisetu1)
        Me.GroupBox7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "施設区分"
        '
        'RadioSvc24Sisetu2
        '
        Me.RadioSvc24Sisetu2.AutoSize = True
        Me.RadioSvc24Sisetu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc24Sisetu2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc24Sisetu2.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc24Sisetu2.Name = "RadioSvc24Sisetu2"
        Me.RadioSvc24Sisetu2.Size = New System.Drawing.Size(59, 16)
        Me.RadioSvc24Sisetu2.TabIndex = 1
        Me.RadioSvc24Sisetu2.TabStop = True
        Me.RadioSvc24Sisetu2.Text = "医療型"
        Me.RadioSvc24Sisetu2.UseVisualStyleBackColor = True
        '
        'RadioSvc24Sisetu1
        '
        Me.RadioSvc24Sisetu1.AutoSize = True
        Me.RadioSvc24Sisetu1.Checked = True
        Me.RadioSvc24Sisetu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc24Sisetu1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc24Sisetu1.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc24Sisetu1.Name = "RadioSvc24Sisetu1"
        Me.RadioSvc24Sisetu1.Size = New System.Drawing.Size(59, 16)
        Me.RadioSvc24Sisetu1.TabIndex = 0
        Me.RadioSvc24Sisetu1.TabStop = True
        Me.RadioSvc24Sisetu1.Text = "福祉型"
        Me.RadioSvc24Sisetu1.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Beige
        Me.GroupBox12.Controls.Add(Me.ComboSvc24HontaiSisetu)
        Me.GroupBox12.Controls.Add(Me.Label27)
        Me.GroupBox12.Controls.Add(Me.RadioSvc24TankiKbn2)
        Me.GroupBox12.Controls.Add(Me.RadioSvc24TankiKbn1)
        Me.GroupBox12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox12.Location = New System.Drawing.Point(241, 5)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(355, 153)
        Me.GroupBox12.TabIndex = 2
        Me.GroupBox12.TabStop = False
        '
        'ComboSvc24HontaiSisetu
        '
        Me.ComboSvc24HontaiSisetu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboSvc24HontaiSisetu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSvc24HontaiSisetu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboSvc24HontaiSisetu.FormattingEnabled = True
        Me.ComboSvc24HontaiSisetu.Location = New System.Drawing.Point(129, 80)
        Me.ComboSvc24HontaiSisetu.Name = "ComboSvc24HontaiSisetu"
        Me.ComboSvc24HontaiSisetu.Size = New System.Drawing.Size(220, 20)
        Me.ComboSvc24HontaiSisetu.TabIndex = 3
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Beige
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(25, 84)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(98, 12)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "本体施設サービス"
        '
        'RadioSvc24TankiKbn2
        '
        Me.RadioSvc24TankiKbn2.AutoSize = True
        Me.RadioSvc24TankiKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc24TankiKbn2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc24TankiKbn2.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc24TankiKbn2.Name = "RadioSvc24TankiKbn2"
        Me.RadioSvc24TankiKbn2.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc24TankiKbn2.TabIndex = 1
        Me.RadioSvc24TankiKbn2.TabStop = True
        Me.RadioSvc24TankiKbn2.Text = "併設型・空床利用型"
        Me.RadioSvc24TankiKbn2.UseVisualStyleBackColor = True
        '
        'RadioSvc24TankiKbn1
        '
        Me.RadioSvc24TankiKbn1.AutoSize = True
        Me.RadioSvc24TankiKbn1.Checked = True
        Me.RadioSvc24TankiKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc24TankiKbn1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc24TankiKbn1.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc24TankiKbn1.Name = "RadioSvc24TankiKbn1"
        Me.RadioSvc24TankiKbn1.Size = New System.Drawing.Size(59, 16)
        Me.RadioSvc24TankiKbn1.TabIndex = 0
        Me.RadioSvc24TankiKbn1.TabStop = True
        Me.RadioSvc24TankiKbn1.Text = "単独型"
        Me.RadioSvc24TankiKbn1.UseVisualStyleBackColor = True
        '
        'PanelSvc23
        '
        Me.PanelSvc23.Controls.Add(Me.GroupBox6)
        Me.PanelSvc23.Controls.Add(Me.GroupBox2)
        Me.PanelSvc23.Location = New System.Drawing.Point(15, 13)
        Me.PanelSvc23.Name = "PanelSvc23"
        Me.PanelSvc23.Size = New System.Drawing.Size(487, 165)
        Me.PanelSvc23.TabIndex = 1
        Me.PanelSvc23.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Beige
        Me.GroupBox6.Controls.Add(Me.RadioSvc23Sisetu2)
        Me.GroupBox6.Controls.Add(Me.RadioSvc23Sisetu1)
        Me.GroupBox6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "施設区分"
        '
        'RadioSvc23Sisetu2
        '
        Me.RadioSvc23Sisetu2.AutoSize = True
        Me.RadioSvc23Sisetu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc23Sisetu2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc23Sisetu2.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc23Sisetu2.Name = "RadioSvc23Sisetu2"
        Me.RadioSvc23Sisetu2.Size = New System.Drawing.Size(155, 16)
        Me.RadioSvc23Sisetu2.TabIndex = 1
        Me.RadioSvc23Sisetu2.TabStop = True
        Me.RadioSvc23Sisetu2.Text = "児童デイサービス（Ⅱ）"
        Me.RadioSvc23Sisetu2.UseVisualStyleBackColor = True
        '
        'RadioSvc23Sisetu1
        '
        Me.RadioSvc23Sisetu1.AutoSize = True
        Me.RadioSvc23Sisetu1.Checked = True
        Me.RadioSvc23Sisetu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc23Sisetu1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc23Sisetu1.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc23Sisetu1.Name = "RadioSvc23Sisetu1"
        Me.RadioSvc23Sisetu1.Size = New System.Drawing.Size(155, 16)
        Me.RadioSvc23Sisetu1.TabIndex = 0
        Me.RadioSvc23Sisetu1.TabStop = True
        Me.RadioSvc23Sisetu1.Text = "児童デイサービス（Ⅰ）"
        Me.RadioSvc23Sisetu1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Beige
        Me.GroupBox2.Controls.Add(Me.RadioSvc23Kibo02)
        Me.GroupBox2.Controls.Add(Me.RadioSvc23Kibo03)
        Me.GroupBox2.Controls.Add(Me.RadioSvc23Kibo01)
        Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(241, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 153)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "定員規模"
        '
        'RadioSvc23Kibo02
        '
        Me.RadioSvc23Kibo02.AutoSize = True
        Me.RadioSvc23Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc23Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc23Kibo02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc23Kibo02.Name = "RadioSvc23Kibo02"
        Me.RadioSvc23Kibo02.Size = New System.Drawing.Size(209, 16)
        Me.RadioSvc23Kibo02.TabIndex = 1
        Me.RadioSvc23Kibo02.TabStop = True
        Me.RadioSvc23Kibo02.Text = "平均 １１ ～ ２０人／日（標準）"
        Me.RadioSvc23Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc23Kibo03
        '
        Me.RadioSvc23Kibo03.AutoSize = True
        Me.RadioSvc23Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc23Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc23Kibo03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc23Kibo03.Name = "RadioSvc23Kibo03"
        Me.RadioSvc23Kibo03.Size = New System.Drawing.Size(221, 16)
        Me.RadioSvc23Kibo03.TabIndex = 2
        Me.RadioSvc23Kibo03.TabStop = True
        Me.RadioSvc23Kibo03.Text = "平均 ２１ ～ 　　人／日（大規模）"
        Me.RadioSvc23Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc23Kibo01
        '
        Me.RadioSvc23Kibo01.AutoSize = True
        Me.RadioSvc23Kibo01.Checked = True
        Me.RadioSvc23Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc23Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc23Kibo01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc23Kibo01.Name = "RadioSvc23Kibo01"
        Me.RadioSvc23Kibo01.Size = New System.Drawing.Size(221, 16)
        Me.RadioSvc23Kibo01.TabIndex = 0
        Me.RadioSvc23Kibo01.TabStop = True
        Me.RadioSvc23Kibo01.Text = "平均 　　 ～ １０人／日（小規模）"
        Me.RadioSvc23Kibo01.UseVisualStyleBackColor = True
        '
        'PanelEiyouHaiti
        '
        Me.PanelEiyouHaiti.Controls.Add(Me.ComboEiyouHaiti)
        Me.PanelEiyouHaiti.Controls.Add(Me.LabelEiyouHaiti)
        Me.PanelEiyouHaiti.Location = New System.Drawing.Point(10, 181)
        Me.PanelEiyouHaiti.Name = "PanelEiyouHaiti"
        Me.PanelEiyouHaiti.Size = New System.Drawing.Size(236, 25)
        Me.PanelEiyouHaiti.TabIndex = 27
        '
        'ComboEiyouHaiti
        '
        Me.ComboEiyouHaiti.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboEiyouHaiti.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboEiyouHaiti.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboEiyouHaiti.FormattingEnabled = True
        Me.ComboEiyouHaiti.Location = New System.Drawing.Point(110, 3)
        Me.ComboEiyouHaiti.Name = "ComboEiyouHaiti"
        Me.ComboEiyouHaiti.Size = New System.Drawing.Size(120, 20)
        Me.ComboEiyouHaiti.TabIndex = 1
        '
        'LabelEiyouHaiti
        '
        Me.LabelEiyouHaiti.AutoSize = True
        Me.LabelEiyouHaiti.BackColor = System.Drawing.Color.Beige
        Me.LabelEiyouHaiti.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEiyouHaiti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelEiyouHaiti.Location = New System.Drawing.Point(5, 7)
        Me.LabelEiyouHaiti.Name = "LabelEiyouHaiti"
        Me.LabelEiyouHaiti.Size = New System.Drawing.Size(89, 12)
        Me.LabelEiyouHaiti.TabIndex = 0
        Me.LabelEiyouHaiti.Text = "栄養士配置加算"
        '
        'PanelSvc22
        '
        Me.PanelSvc22.Controls.Add(Me.GroupBox11)
        Me.PanelSvc22.Controls.Add(Me.GroupBox10)
        Me.PanelSvc22.Location = New System.Drawing.Point(10, 13)
        Me.PanelSvc22.Name = "PanelSvc22"
        Me.PanelSvc22.Size = New System.Drawing.Size(402, 165)
        Me.PanelSvc22.TabIndex = 0
        Me.PanelSvc22.Visible = False
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Beige
        Me.GroupBox11.Controls.Add(Me.RadioSvc22Kibo04)
        Me.GroupBox11.Controls.Add(Me.RadioSvc22Kibo03)
        Me.GroupBox11.Controls.Add(Me.RadioSvc22Kibo01)
        Me.GroupBox11.Controls.Add(Me.RadioSvc22Kibo02)
        Me.GroupBox11.Controls.Add(Me.RadioSvc22Kibo05)
        Me.GroupBox11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(241, 5)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(155, 153)
        Me.GroupBox11.TabIndex = 2
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "施設定員規模"
        '
        'RadioSvc22Kibo04
        '
        Me.RadioSvc22Kibo04.AutoSize = True
        Me.RadioSvc22Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc22Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc22Kibo04.Location = New System.Drawing.Point(9, 98)
        Me.RadioSvc22Kibo04.Name = "RadioSvc22Kibo04"
        Me.RadioSvc22Kibo04.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc22Kibo04.TabIndex = 14
        Me.RadioSvc22Kibo04.TabStop = True
        Me.RadioSvc22Kibo04.Text = "８１ 　 　　人以上"
        Me.RadioSvc22Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc22Kibo03
        '
        Me.RadioSvc22Kibo03.AutoSize = True
        Me.RadioSvc22Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc22Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc22Kibo03.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc22Kibo03.Name = "RadioSvc22Kibo03"
        Me.RadioSvc22Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc22Kibo03.TabIndex = 13
        Me.RadioSvc22Kibo03.TabStop = True
        Me.RadioSvc22Kibo03.Text = "６１ ～ ８０人"
        Me.RadioSvc22Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc22Kibo01
        '
        Me.RadioSvc22Kibo01.AutoSize = True
        Me.RadioSvc22Kibo01.Checked = True
        Me.RadioSvc22Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc22Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc22Kibo01.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc22Kibo01.Name = "RadioSvc22Kibo01"
        Me.RadioSvc22Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc22Kibo01.TabIndex = 11
        Me.RadioSvc22Kibo01.TabStop = True
        Me.RadioSvc22Kibo01.Text = "２１ ～ ４０人"
        Me.RadioSvc22Kibo01.UseVisualStyleBackColor = True
        '
        'RadioSvc22Kibo02
        '
        Me.RadioSvc22Kibo02.AutoSize = True
        Me.RadioSvc22Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc22Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc22Kibo02.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc22Kibo02.Name = "RadioSvc22Kibo02"
        Me.RadioSvc22Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc22Kibo02.TabIndex = 12
        Me.RadioSvc22Kibo02.TabStop = True
        Me.RadioSvc22Kibo02.Text = "４１ ～ ６０人"
        Me.RadioSvc22Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc22Kibo05
        '
        Me.RadioSvc22Kibo05.AutoSize = True
        Me.RadioSvc22Kibo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc22Kibo05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc22Kibo05.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc22Kibo05.Name = "RadioSvc22Kibo05"
        Me.RadioSvc22Kibo05.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc22Kibo05.TabIndex = 10
        Me.RadioSvc22Kibo05.Text = "２０ 　 　　人以下"
        Me.RadioSvc22Kibo05.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Beige
        Me.GroupBox10.Controls.Add(Me.RadioSvc22Jinin10)
        Me.GroupBox10.Controls.Add(Me.RadioSvc22Jinin09)
        Me.GroupBox10.Controls.Add(Me.RadioSvc22Jinin08)
        Me.GroupBox10.Controls.Add(Me.RadioSvc22Jinin07)
        Me.GroupBox10.Controls.Add(Me.RadioSvc22Jinin06)
        Me.GroupBox10.Controls.Add(Me.RadioSvc22Jinin05)
        Me.GroupBox10.Controls.Add(Me.RadioSvc22Jinin04)
        Me.GroupBox10.Controls.Add(Me.RadioSvc22Jinin02)
        Me.GroupBox10.Controls.Add(Me.RadioSvc22Jinin03)
        Me.GroupBox10.Controls.Add(Me.RadioSvc22Jinin01)
        Me.GroupBox10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "人員配置区分"
        '
        'RadioSvc22Jinin10
        '
        Me.RadioSvc22Jinin10.AutoSize = True
        Me.RadioSvc22Jinin10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc22Jinin10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc22Jinin10.Location = New System.Drawing.Point(116, 78)
        Me.RadioSvc22Jinin10.Name = "RadioSvc22Jinin10"
        Me.RadioSvc22Jinin10.Size = New System.Drawing.Size(89, 16)
        Me.RadioSvc22Jinin10.TabIndex = 9
        Me.RadioSvc22Jinin10.TabStop = True
        Me.RadioSvc22Jinin10.Text = "Ⅹ型（6:1）"
        Me.RadioSvc22Jinin10.UseVisualStyleBackColor = True
        '
        'RadioSvc22Jinin09
        '
        Me.RadioSvc22Jinin09.AutoSize = True
        Me.RadioSvc22Jinin09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc22Jinin09.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc22Jinin09.Location = New System.Drawing.Point(116, 58)
        Me.RadioSvc22Jinin09.Name = "RadioSvc22Jinin09"
        Me.RadioSvc22Jinin09.Size = New System.Drawing.Size(101, 16)
        Me.RadioSvc22Jinin09.TabIndex = 8
        Me.RadioSvc22Jinin09.TabStop = True
        Me.RadioSvc22Jinin09.Text = "Ⅸ型（5.5:1）"
        Me.RadioSvc22Jinin09.UseVisualStyleBackColor = True
        '
        'RadioSvc22Jinin08
        '
        Me.RadioSvc22Jinin08.AutoSize = True
        Me.RadioSvc22Jinin08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc22Jinin08.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc22Jinin08.Location = New System.Drawing.Point(116, 38)
        Me.RadioSvc22Jinin08.Name = "RadioSvc22Jinin08"
        Me.RadioSvc22Jinin08.Size = New System.Drawing.Size(89, 16)
        Me.RadioSvc22Jinin08.TabIndex = 7
        Me.RadioSvc22Jinin08.TabStop = True
        Me.RadioSvc22Jinin08.Text = "Ⅷ型（5:1）"
        Me.RadioSvc22Jinin08.UseVisualStyleBackColor = True
        '
        'RadioSvc22Jinin07
        '
        Me.RadioSvc22Jinin07.AutoSize = True
        Me.RadioSvc22Jinin07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc22Jinin07.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc22Jinin07.Location = New System.Drawing.Point(116, 18)
        Me.RadioSvc22Jinin07.Name = "RadioSvc22Jinin07"
        Me.RadioSvc22Jinin07.Size = New System.Drawing.Size(101, 16)
        Me.RadioSvc22Jinin07.TabIndex = 6
        Me.RadioSvc22Jinin07.TabStop = True
        Me.RadioSvc22Jinin07.Text = "Ⅶ型（4.5:1）"
        Me.RadioSvc22Jinin07.UseVisualStyleBackColor = True
        '
        'RadioSvc22Jinin06
        '
        Me.RadioSvc22Jinin06.AutoSize = True
        Me.RadioSvc22Jinin06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc22Jinin06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc22Jinin06.Location = New System.Drawing.Point(9, 118)
        Me.RadioSvc22Jinin06.Name = "RadioSvc22Jinin06"
        Me.RadioSvc22Jinin06.Size = New System.Drawing.Size(89, 16)
        Me.RadioSvc22Jinin06.TabIndex = 5
        Me.RadioSvc22Jinin06.TabStop = True
        Me.RadioSvc22Jinin06.Text = "Ⅵ型（4:1）"
        Me.RadioSvc22Jinin06.UseVisualStyleBackColor = True
        '
        'RadioSvc22Jinin05
        '
        Me.RadioSvc22Jinin05.AutoSize = True
        Me.RadioSvc22Jinin05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc22Jinin05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc22Jinin05.Location = New System.Drawing.Point(9, 98)
        Me.RadioSvc22Jinin05.Name = "RadioSvc22Jinin05"
        Me.RadioSvc22Jinin05.Size = New System.Drawing.Size(101, 16)
        Me.RadioSvc22Jinin05.TabIndex = 4
        Me.RadioSvc22Jinin05.TabStop = True
        Me.RadioSvc22Jinin05.Text = "Ⅴ型（3.5:1）"
        Me.RadioSvc22Jinin05.UseVisualStyleBackColor = True
        '
        'RadioSvc22Jinin04
        '
        Me.RadioSvc22Jinin04.AutoSize = True
        Me.RadioSvc22Jinin04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc22Jinin04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc22Jinin04.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc22Jinin04.Name = "RadioSvc22Jinin04"
        Me.RadioSvc22Jinin04.Size = New System.Drawing.Size(89, 16)
        Me.RadioSvc22Jinin04.TabIndex = 3
        Me.RadioSvc22Jinin04.TabStop = True
        Me.RadioSvc22Jinin04.Text = "Ⅳ型（3:1）"
        Me.RadioSvc22Jinin04.UseVisualStyleBackColor = True
        '
        'RadioSvc22Jinin02
        '
        Me.RadioSvc22Jinin02.AutoSize = True
        Me.RadioSvc22Jinin02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc22Jinin02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc22Jinin02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc22Jinin02.Name = "RadioSvc22Jinin02"
        Me.RadioSvc22Jinin02.Size = New System.Drawing.Size(89, 16)
        Me.RadioSvc22Jinin02.TabIndex = 1
        Me.RadioSvc22Jinin02.TabStop = True
        Me.RadioSvc22Jinin02.Text = "Ⅱ型（2:1）"
        Me.RadioSvc22Jinin02.UseVisualStyleBackColor = True
        '
        'RadioSvc22Jinin03
        '
        Me.RadioSvc22Jinin03.AutoSize = True
        Me.RadioSvc22Jinin03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc22Jinin03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc22Jinin03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc22Jinin03.Name = "RadioSvc22Jinin03"
        Me.RadioSvc22Jinin03.Size = New System.Drawing.Size(101, 16)
        Me.RadioSvc22Jinin03.TabIndex = 2
        Me.RadioSvc22Jinin03.TabStop = True
        Me.RadioSvc22Jinin03.Text = "Ⅲ型（2.5:1）"
        Me.RadioSvc22Jinin03.UseVisualStyleBackColor = True
        '
        'RadioSvc22Jinin01
        '
        Me.RadioSvc22Jinin01.AutoSize = True
        Me.RadioSvc22Jinin01.Checked = True
        Me.RadioSvc22Jinin01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc22Jinin01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc22Jinin01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc22Jinin01.Name = "RadioSvc22Jinin01"
        Me.RadioSvc22Jinin01.Size = New System.Drawing.Size(101, 16)
        Me.RadioSvc22Jinin01.TabIndex = 0
        Me.RadioSvc22Jinin01.TabStop = True
        Me.RadioSvc22Jinin01.Text = "Ⅰ型（1.7:1）"
        Me.RadioSvc22Jinin01.UseVisualStyleBackColor = True
        '
        'GroupTihou
        '
        Me.GroupTihou.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupTihou.BackColor = System.Drawing.Color.Beige
        Me.GroupTihou.Controls.Add(Me.CheckLocalPublic)
        Me.GroupTihou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupTihou.ForeColor = System.Drawing.Color.Navy
        Me.GroupTihou.Location = New System.Drawing.Point(656, 70)
        Me.GroupTihou.Name = "GroupTihou"
        Me.GroupTihou.Size = New System.Drawing.Size(128, 100)
        Me.GroupTihou.TabIndex = 3
        Me.GroupTihou.TabStop = False
        Me.GroupTihou.Text = "地方公共団体"
        '
        'CheckLocalPublic
        '
        Me.CheckLocalPublic.AutoSize = True
        Me.CheckLocalPublic.BackColor = System.Drawing.Color.Beige
        Me.CheckLocalPublic.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckLocalPublic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckLocalPublic.Location = New System.Drawing.Point(15, 43)
        Me.CheckLocalPublic.Name = "CheckLocalPublic"
        Me.CheckLocalPublic.Size = New System.Drawing.Size(96, 16)
        Me.CheckLocalPublic.TabIndex = 0
        Me.CheckLocalPublic.Text = "地方公共団体"
        Me.CheckLocalPublic.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox5.BackColor = System.Drawing.Color.Beige
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.GcMaskTel)
        Me.GroupBox5.Controls.Add(Me.GcTextJigyosyaKana)
        Me.GroupBox5.Controls.Add(Me.GcTextJigyosyaName)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox5.Location = New System.Drawing.Point(10, 176)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(985, 68)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "サービスごとの事業者名"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Beige
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(644, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "ＴＥＬ"
        '
        'GcMaskTel
        '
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
        Me.GcMaskTel.Fields.AddRange(New GrapeCity.Win.Editors.Fields.MaskField() {MaskPatternField1, MaskLiteralField1, MaskPatternField2, MaskLiteralField2, MaskPatternField3})
        Me.GcMaskTel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcMaskTel.HighlightText = GrapeCity.Win.Editors.HighlightText.All
        Me.GcMaskTel.Location = New System.Drawing.Point(679, 40)
        Me.GcMaskTel.Name = "GcMaskTel"
        Me.GcMaskTel.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcMaskTel.Size = New System.Drawing.Size(125, 21)
        Me.GcMaskTel.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcMaskTel.TabIndex = 5
        Me.GcMaskTel.Value = "22222222222222"
        '
        'GcTextJigyosyaKana
        '
        Me.GcTextJigyosyaKana.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextJigyosyaKana.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextJigyosyaKana.DropDown.AllowDrop = False
        Me.GcTextJigyosyaKana.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextJigyosyaKana.Format = "H"
        Me.GcTextJigyosyaKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.GcTextJigyosyaKana.Location = New System.Drawing.Point(146, 40)
        Me.GcTextJigyosyaKana.MaxLength = 100
        Me.GcTextJigyosyaKana.Name = "GcTextJigyosyaKana"
        Me.GcTextJigyosyaKana.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextJigyosyaKana.Size = New System.Drawing.Size(475, 21)
        Me.GcTextJigyosyaKana.TabIndex = 3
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
        Me.GcTextJigyosyaName.Location = New System.Drawing.Point(146, 17)
        Me.GcTextJigyosyaName.MaxLength = 50
        Me.GcTextJigyosyaName.Name = "GcTextJigyosyaName"
        Me.GcTextJigyosyaName.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextJigyosyaName.Size = New System.Drawing.Size(475, 21)
        Me.GcTextJigyosyaName.TabIndex = 1
        Me.GcTextJigyosyaName.Text = "みみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみ"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Beige
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(21, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "サービス事業者カナ名"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Beige
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(21, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 12)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "サービス事業者名"
        '
        'ButtonBack
        '
        Me.ButtonBack.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonBack.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonBack.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonBack.Location = New System.Drawing.Point(845, 655)
        Me.ButtonBack.Name = "ButtonBack"
        Me.ButtonBack.Size = New System.Drawing.Size(150, 30)
        Me.ButtonBack.TabIndex = 9
        Me.ButtonBack.Text = "戻る"
        Me.ButtonBack.UseVisualStyleBackColor = False
        '
        'ButtonSave
        '
        Me.ButtonSave.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonSave.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonSave.Enabled = False
        Me.ButtonSave.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(689, 655)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(150, 30)
        Me.ButtonSave.TabIndex = 8
        Me.ButtonSave.Text = "保存"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.LabelMode)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Location = New System.Drawing.Point(10, 7)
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
    End Sub

End Class
