Partial Class FormService
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'RadioSvc91Kibo06
        '
        Me.RadioSvc91Kibo06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc91Kibo06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc91Kibo06.Location = New System.Drawing.Point(9, 118)
        Me.RadioSvc91Kibo06.Name = "RadioSvc91Kibo06"
        Me.RadioSvc91Kibo06.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc91Kibo06.TabIndex = 5
        Me.RadioSvc91Kibo06.TabStop = True
        Me.RadioSvc91Kibo06.Text = "９１ 　 　　人以上"
        Me.RadioSvc91Kibo06.UseVisualStyleBackColor = True
        '
        'RadioSvc91Kibo04
        '
        Me.RadioSvc91Kibo04.AutoSize = True
        Me.RadioSvc91Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc91Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc91Kibo04.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc91Kibo04.Name = "RadioSvc91Kibo04"
        Me.RadioSvc91Kibo04.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc91Kibo04.TabIndex = 3
        Me.RadioSvc91Kibo04.TabStop = True
        Me.RadioSvc91Kibo04.Text = "４１ ～ ６０人"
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
        Me.RadioSvc91Kibo02.Text = "１１ ～ ２０人"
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
        Me.RadioSvc91Kibo03.Text = "３０ ～ ４０人"
        Me.RadioSvc91Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc91Kibo01
        '
        Me.RadioSvc91Kibo01.AutoSize = True
        Me.RadioSvc91Kibo01.Checked = True
        Me.RadioSvc91Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc91Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc91Kibo01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc91Kibo01.Name = "RadioSvc91Kibo01"
        Me.RadioSvc91Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc91Kibo01.TabIndex = 0
        Me.RadioSvc91Kibo01.TabStop = True
        Me.RadioSvc91Kibo01.Text = "　　 　 １０人"
        Me.RadioSvc91Kibo01.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.BackColor = System.Drawing.Color.Beige
        Me.GroupBox29.Controls.Add(Me.RadioSvc91Sisetu2)
        Me.GroupBox29.Controls.Add(Me.RadioSvc91Sisetu1)
        Me.GroupBox29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox29.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox29.TabIndex = 0
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "施設区分"
        '
        'RadioSvc91Sisetu2
        '
        Me.RadioSvc91Sisetu2.AutoSize = True
        Me.RadioSvc91Sisetu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc91Sisetu2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc91Sisetu2.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc91Sisetu2.Name = "RadioSvc91Sisetu2"
        Me.RadioSvc91Sisetu2.Size = New System.Drawing.Size(83, 16)
        Me.RadioSvc91Sisetu2.TabIndex = 1
        Me.RadioSvc91Sisetu2.TabStop = True
        Me.RadioSvc91Sisetu2.Text = "主たる施設"
        Me.RadioSvc91Sisetu2.UseVisualStyleBackColor = True
        '
        'RadioSvc91Sisetu1
        '
        Me.RadioSvc91Sisetu1.AutoSize = True
        Me.RadioSvc91Sisetu1.Checked = True
        Me.RadioSvc91Sisetu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc91Sisetu1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc91Sisetu1.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc91Sisetu1.Name = "RadioSvc91Sisetu1"
        Me.RadioSvc91Sisetu1.Size = New System.Drawing.Size(71, 16)
        Me.RadioSvc91Sisetu1.TabIndex = 0
        Me.RadioSvc91Sisetu1.TabStop = True
        Me.RadioSvc91Sisetu1.Text = "併設施設"
        Me.RadioSvc91Sisetu1.UseVisualStyleBackColor = True
        '
        'PanelSvc86
        '
        Me.PanelSvc86.Controls.Add(Me.GroupBox26)
        Me.PanelSvc86.Controls.Add(Me.GroupBox27)
        Me.PanelSvc86.Location = New System.Drawing.Point(95, 13)
        Me.PanelSvc86.Name = "PanelSvc86"
        Me.PanelSvc86.Size = New System.Drawing.Size(402, 165)
        Me.PanelSvc86.TabIndex = 17
        Me.PanelSvc86.Visible = False
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.Color.Beige
        Me.GroupBox26.Controls.Add(Me.RadioSvc86Kibo04)
        Me.GroupBox26.Controls.Add(Me.RadioSvc86Kibo02)
        Me.GroupBox26.Controls.Add(Me.RadioSvc86Kibo03)
        Me.GroupBox26.Controls.Add(Me.RadioSvc86Kibo01)
        Me.GroupBox26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox26.Location = New System.Drawing.Point(241, 5)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(155, 153)
        Me.GroupBox26.TabIndex = 1
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "定員規模"
        '
        'RadioSvc86Kibo04
        '
        Me.RadioSvc86Kibo04.AutoSize = True
        Me.RadioSvc86Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc86Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc86Kibo04.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc86Kibo04.Name = "RadioSvc86Kibo04"
        Me.RadioSvc86Kibo04.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc86Kibo04.TabIndex = 3
        Me.RadioSvc86Kibo04.TabStop = True
        Me.RadioSvc86Kibo04.Text = "６１ 　 　　人以上"
        Me.RadioSvc86Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc86Kibo02
        '
        Me.RadioSvc86Kibo02.AutoSize = True
        Me.RadioSvc86Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc86Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc86Kibo02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc86Kibo02.Name = "RadioSvc86Kibo02"
        Me.RadioSvc86Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc86Kibo02.TabIndex = 1
        Me.RadioSvc86Kibo02.TabStop = True
        Me.RadioSvc86Kibo02.Text = "２１ ～ ４０人"
        Me.RadioSvc86Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc86Kibo03
        '
        Me.RadioSvc86Kibo03.AutoSize = True
        Me.RadioSvc86Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc86Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc86Kibo03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc86Kibo03.Name = "RadioSvc86Kibo03"
        Me.RadioSvc86Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc86Kibo03.TabIndex = 2
        Me.RadioSvc86Kibo03.TabStop = True
        Me.RadioSvc86Kibo03.Text = "４１ ～ ６０人"
        Me.RadioSvc86Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc86Kibo01
        '
        Me.RadioSvc86Kibo01.AutoSize = True
        Me.RadioSvc86Kibo01.Checked = True
        Me.RadioSvc86Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc86Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc86Kibo01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc86Kibo01.Name = "RadioSvc86Kibo01"
        Me.RadioSvc86Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc86Kibo01.TabIndex = 0
        Me.RadioSvc86Kibo01.TabStop = True
        Me.RadioSvc86Kibo01.Text = "　　 　 ２０人"
        Me.RadioSvc86Kibo01.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.BackColor = System.Drawing.Color.Beige
        Me.GroupBox27.Controls.Add(Me.RadioSvc86Sisetu4)
        Me.GroupBox27.Controls.Add(Me.RadioSvc86Sisetu3)
        Me.GroupBox27.Controls.Add(Me.RadioSvc86Sisetu2)
        Me.GroupBox27.Controls.Add(Me.RadioSvc86Sisetu1)
        Me.GroupBox27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox27.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox27.TabIndex = 0
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "施設区分"
        '
        'RadioSvc86Sisetu4
        '
        Me.RadioSvc86Sisetu4.AutoSize = True
        Me.RadioSvc86Sisetu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc86Sisetu4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc86Sisetu4.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc86Sisetu4.Name = "RadioSvc86Sisetu4"
        Me.RadioSvc86Sisetu4.Size = New System.Drawing.Size(71, 16)
        Me.RadioSvc86Sisetu4.TabIndex = 3
        Me.RadioSvc86Sisetu4.TabStop = True
        Me.RadioSvc86Sisetu4.Text = "通所分場"
        Me.RadioSvc86Sisetu4.UseVisualStyleBackColor = True
        '
        'RadioSvc86Sisetu3
        '
        Me.RadioSvc86Sisetu3.AutoSize = True
        Me.RadioSvc86Sisetu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc86Sisetu3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc86Sisetu3.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc86Sisetu3.Name = "RadioSvc86Sisetu3"
        Me.RadioSvc86Sisetu3.Size = New System.Drawing.Size(71, 16)
        Me.RadioSvc86Sisetu3.TabIndex = 2
        Me.RadioSvc86Sisetu3.TabStop = True
        Me.RadioSvc86Sisetu3.Text = "通所本体"
        Me.RadioSvc86Sisetu3.UseVisualStyleBackColor = True
        '
        'RadioSvc86Sisetu2
        '
        Me.RadioSvc86Sisetu2.AutoSize = True
        Me.RadioSvc86Sisetu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc86Sisetu2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc86Sisetu2.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc86Sisetu2.Name = "RadioSvc86Sisetu2"
        Me.RadioSvc86Sisetu2.Size = New System.Drawing.Size(71, 16)
        Me.RadioSvc86Sisetu2.TabIndex = 1
        Me.RadioSvc86Sisetu2.TabStop = True
        Me.RadioSvc86Sisetu2.Text = "入所分場"
        Me.RadioSvc86Sisetu2.UseVisualStyleBackColor = True
        '
        'RadioSvc86Sisetu1
        '
        Me.RadioSvc86Sisetu1.AutoSize = True
        Me.RadioSvc86Sisetu1.Checked = True
        Me.RadioSvc86Sisetu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc86Sisetu1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc86Sisetu1.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc86Sisetu1.Name = "RadioSvc86Sisetu1"
        Me.RadioSvc86Sisetu1.Size = New System.Drawing.Size(83, 16)
        Me.RadioSvc86Sisetu1.TabIndex = 0
        Me.RadioSvc86Sisetu1.TabStop = True
        Me.RadioSvc86Sisetu1.Text = "入所通所部"
        Me.RadioSvc86Sisetu1.UseVisualStyleBackColor = True
        '
        'PanelSvc85
        '
        Me.PanelSvc85.Controls.Add(Me.GroupBox25)
        Me.PanelSvc85.Location = New System.Drawing.Point(90, 13)
        Me.PanelSvc85.Name = "PanelSvc85"
        Me.PanelSvc85.Size = New System.Drawing.Size(241, 165)
        Me.PanelSvc85.TabIndex = 16
        Me.PanelSvc85.Visible = False
        '
        'GroupBox25
        '
        Me.GroupBox25.BackColor = System.Drawing.Color.Beige
        Me.GroupBox25.Controls.Add(Me.RadioSvc85Kibo04)
        Me.GroupBox25.Controls.Add(Me.RadioSvc85Kibo02)
        Me.GroupBox25.Controls.Add(Me.RadioSvc85Kibo03)
        Me.GroupBox25.Controls.Add(Me.RadioSvc85Kibo01)
        Me.GroupBox25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox25.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox25.TabIndex = 0
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "定員規模"
        '
        'RadioSvc85Kibo04
        '
        Me.RadioSvc85Kibo04.AutoSize = True
        Me.RadioSvc85Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc85Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc85Kibo04.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc85Kibo04.Name = "RadioSvc85Kibo04"
        Me.RadioSvc85Kibo04.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc85Kibo04.TabIndex = 3
        Me.RadioSvc85Kibo04.Text = "９１ 　 　　人以上"
        Me.RadioSvc85Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc85Kibo02
        '
        Me.RadioSvc85Kibo02.AutoSize = True
        Me.RadioSvc85Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc85Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc85Kibo02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc85Kibo02.Name = "RadioSvc85Kibo02"
        Me.RadioSvc85Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc85Kibo02.TabIndex = 1
        Me.RadioSvc85Kibo02.Text = "４１ ～ ６０人"
        Me.RadioSvc85Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc85Kibo03
        '
        Me.RadioSvc85Kibo03.AutoSize = True
        Me.RadioSvc85Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc85Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc85Kibo03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc85Kibo03.Name = "RadioSvc85Kibo03"
        Me.RadioSvc85Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc85Kibo03.TabIndex = 2
        Me.RadioSvc85Kibo03.Text = "６１ ～ ９０人"
        Me.RadioSvc85Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc85Kibo01
        '
        Me.RadioSvc85Kibo01.AutoSize = True
        Me.RadioSvc85Kibo01.Checked = True
        Me.RadioSvc85Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc85Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc85Kibo01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc85Kibo01.Name = "RadioSvc85Kibo01"
        Me.RadioSvc85Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc85Kibo01.TabIndex = 0
        Me.RadioSvc85Kibo01.TabStop = True
        Me.RadioSvc85Kibo01.Text = "　　 ～ ４０人"
        Me.RadioSvc85Kibo01.UseVisualStyleBackColor = True
        '
        'PanelSvc84
        '
        Me.PanelSvc84.Controls.Add(Me.GroupBox24)
        Me.PanelSvc84.Location = New System.Drawing.Point(85, 13)
        Me.PanelSvc84.Name = "PanelSvc84"
        Me.PanelSvc84.Size = New System.Drawing.Size(241, 165)
        Me.PanelSvc84.TabIndex = 15
        Me.PanelSvc84.Visible = False
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.Beige
        Me.GroupBox24.Controls.Add(Me.RadioSvc84Kibo02)
        Me.GroupBox24.Controls.Add(Me.RadioSvc84Kibo03)
        Me.GroupBox24.Controls.Add(Me.RadioSvc84Kibo01)
        Me.GroupBox24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox24.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox24.TabIndex = 0
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "定員規模"
        '
        'RadioSvc84Kibo02
        '
        Me.RadioSvc84Kibo02.AutoSize = True
        Me.RadioSvc84Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc84Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc84Kibo02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc84Kibo02.Name = "RadioSvc84Kibo02"
        Me.RadioSvc84Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc84Kibo02.TabIndex = 1
        Me.RadioSvc84Kibo02.Text = "　５ ～ １０人"
        Me.RadioSvc84Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc84Kibo03
        '
        Me.RadioSvc84Kibo03.AutoSize = True
        Me.RadioSvc84Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc84Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc84Kibo03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc84Kibo03.Name = "RadioSvc84Kibo03"
        Me.RadioSvc84Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc84Kibo03.TabIndex = 2
        Me.RadioSvc84Kibo03.Text = "１１ ～ ２０人"
        Me.RadioSvc84Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc84Kibo01
        '
        Me.RadioSvc84Kibo01.AutoSize = True
        Me.RadioSvc84Kibo01.Checked = True
        Me.RadioSvc84Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc84Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc84Kibo01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc84Kibo01.Name = "RadioSvc84Kibo01"
        Me.RadioSvc84Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc84Kibo01.TabIndex = 0
        Me.RadioSvc84Kibo01.TabStop = True
        Me.RadioSvc84Kibo01.Text = "　　 ～ 　４人"
        Me.RadioSvc84Kibo01.UseVisualStyleBackColor = True
        '
        'PanelSvc83
        '
        Me.PanelSvc83.Controls.Add(Me.GroupBox22)
        Me.PanelSvc83.Location = New System.Drawing.Point(80, 13)
        Me.PanelSvc83.Name = "PanelSvc83"
        Me.PanelSvc83.Size = New System.Drawing.Size(241, 165)
        Me.PanelSvc83.TabIndex = 14
        Me.PanelSvc83.Visible = False
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.Beige
        Me.GroupBox22.Controls.Add(Me.RadioSvc83Kibo06)
        Me.GroupBox22.Controls.Add(Me.RadioSvc83Kibo05)
        Me.GroupBox22.Controls.Add(Me.RadioSvc83Kibo04)
        Me.GroupBox22.Controls.Add(Me.RadioSvc83Kibo02)
        Me.GroupBox22.Controls.Add(Me.RadioSvc83Kibo03)
        Me.GroupBox22.Controls.Add(Me.RadioSvc83Kibo01)
        Me.GroupBox22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox22.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox22.TabIndex = 0
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "定員規模"
        '
        'RadioSvc83Kibo06
        '
        Me.RadioSvc83Kibo06.AutoSize = True
        Me.RadioSvc83Kibo06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc83Kibo06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc83Kibo06.Location = New System.Drawing.Point(9, 118)
        Me.RadioSvc83Kibo06.Name = "RadioSvc83Kibo06"
        Me.RadioSvc83Kibo06.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc83Kibo06.TabIndex = 5
        Me.RadioSvc83Kibo06.Text = "９１ 　 　　人以上"
        Me.RadioSvc83Kibo06.UseVisualStyleBackColor = True
        '
        'RadioSvc83Kibo05
        '
        Me.RadioSvc83Kibo05.AutoSize = True
        Me.RadioSvc83Kibo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc83Kibo05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc83Kibo05.Location = New System.Drawing.Point(9, 98)
        Me.RadioSvc83Kibo05.Name = "RadioSvc83Kibo05"
        Me.RadioSvc83Kibo05.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc83Kibo05.TabIndex = 4
        Me.RadioSvc83Kibo05.Text = "６１ ～ ９０人"
        Me.RadioSvc83Kibo05.UseVisualStyleBackColor = True
        '
        'RadioSvc83Kibo04
        '
        Me.RadioSvc83Kibo04.AutoSize = True
        Me.RadioSvc83Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc83Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc83Kibo04.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc83Kibo04.Name = "RadioSvc83Kibo04"
        Me.RadioSvc83Kibo04.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc83Kibo04.TabIndex = 3
        Me.RadioSvc83Kibo04.Text = "４１ ～ ６０人"
        Me.RadioSvc83Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc83Kibo02
        '
        Me.RadioSvc83Kibo02.AutoSize = True
        Me.RadioSvc83Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc83Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc83Kibo02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc83Kibo02.Name = "RadioSvc83Kibo02"
        Me.RadioSvc83Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc83Kibo02.TabIndex = 1
        Me.RadioSvc83Kibo02.Text = "１１ ～ ２０人"
        Me.RadioSvc83Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc83Kibo03
        '
        Me.RadioSvc83Kibo03.AutoSize = True
        Me.RadioSvc83Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc83Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc83Kibo03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc83Kibo03.Name = "RadioSvc83Kibo03"
        Me.RadioSvc83Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc83Kibo03.TabIndex = 2
        Me.RadioSvc83Kibo03.Text = "３０ ～ ４０人"
        Me.RadioSvc83Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc83Kibo01
        '
        Me.RadioSvc83Kibo01.AutoSize = True
        Me.RadioSvc83Kibo01.Checked = True
        Me.RadioSvc83Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc83Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc83Kibo01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc83Kibo01.Name = "RadioSvc83Kibo01"
        Me.RadioSvc83Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc83Kibo01.TabIndex = 0
        Me.RadioSvc83Kibo01.TabStop = True
        Me.RadioSvc83Kibo01.Text = "　　 　 １０人"
        Me.RadioSvc83Kibo01.UseVisualStyleBackColor = True
        '
        'PanelSvc82
        '
        Me.PanelSvc82.Controls.Add(Me.GroupBox23)
        Me.PanelSvc82.Location = New System.Drawing.Point(75, 13)
        Me.PanelSvc82.Name = "PanelSvc82"
        Me.PanelSvc82.Size = New System.Drawing.Size(241, 165)
        Me.PanelSvc82.TabIndex = 13
        Me.PanelSvc82.Visible = False
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.Beige
        Me.GroupBox23.Controls.Add(Me.RadioSvc82Sisetu2)
        Me.GroupBox23.Controls.Add(Me.RadioSvc82Sisetu1)
        Me.GroupBox23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox23.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox23.TabIndex = 0
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "施設区分"
        '
        'RadioSvc82Sisetu2
        '
        Me.RadioSvc82Sisetu2.AutoSize = True
        Me.RadioSvc82Sisetu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc82Sisetu2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc82Sisetu2.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc82Sisetu2.Name = "RadioSvc82Sisetu2"
        Me.RadioSvc82Sisetu2.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc82Sisetu2.TabIndex = 1
        Me.RadioSvc82Sisetu2.TabStop = True
        Me.RadioSvc82Sisetu2.Text = "内部障害者更生施設"
        Me.RadioSvc82Sisetu2.UseVisualStyleBackColor = True
        '
        'RadioSvc82Sisetu1
        '
        Me.RadioSvc82Sisetu1.AutoSize = True
        Me.RadioSvc82Sisetu1.Checked = True
        Me.RadioSvc82Sisetu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc82Sisetu1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc82Sisetu1.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc82Sisetu1.Name = "RadioSvc82Sisetu1"
        Me.RadioSvc82Sisetu1.Size = New System.Drawing.Size(155, 16)
        Me.RadioSvc82Sisetu1.TabIndex = 0
        Me.RadioSvc82Sisetu1.TabStop = True
        Me.RadioSvc82Sisetu1.Text = "内部障害者更生施設以外"
        Me.RadioSvc82Sisetu1.UseVisualStyleBackColor = True
        '
        'PanelSvc81
        '
        Me.PanelSvc81.Controls.Add(Me.GroupBox20)
        Me.PanelSvc81.Controls.Add(Me.GroupBox21)
        Me.PanelSvc81.Location = New System.Drawing.Point(70, 13)
        Me.PanelSvc81.Name = "PanelSvc81"
        Me.PanelSvc81.Size = New System.Drawing.Size(402, 165)
        Me.PanelSvc81.TabIndex = 12
        Me.PanelSvc81.Visible = False
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.Beige
        Me.GroupBox20.Controls.Add(Me.RadioSvc81Kibo04)
        Me.GroupBox20.Controls.Add(Me.RadioSvc81Kibo02)
        Me.GroupBox20.Controls.Add(Me.RadioSvc81Kibo03)
        Me.GroupBox20.Controls.Add(Me.RadioSvc81Kibo01)
        Me.GroupBox20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox20.Location = New System.Drawing.Point(241, 5)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(155, 153)
        Me.GroupBox20.TabIndex = 1
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "施設規模"
        '
        'RadioSvc81Kibo04
        '
        Me.RadioSvc81Kibo04.AutoSize = True
        Me.RadioSvc81Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc81Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc81Kibo04.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc81Kibo04.Name = "RadioSvc81Kibo04"
        Me.RadioSvc81Kibo04.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc81Kibo04.TabIndex = 3
        Me.RadioSvc81Kibo04.TabStop = True
        Me.RadioSvc81Kibo04.Text = "９１ 　 　　人以上"
        Me.RadioSvc81Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc81Kibo02
        '
        Me.RadioSvc81Kibo02.AutoSize = True
        Me.RadioSvc81Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc81Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc81Kibo02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc81Kibo02.Name = "RadioSvc81Kibo02"
        Me.RadioSvc81Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc81Kibo02.TabIndex = 1
        Me.RadioSvc81Kibo02.TabStop = True
        Me.RadioSvc81Kibo02.Text = "４１ ～ ６０人"
        Me.RadioSvc81Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc81Kibo03
        '
        Me.RadioSvc81Kibo03.AutoSize = True
        Me.RadioSvc81Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc81Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc81Kibo03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc81Kibo03.Name = "RadioSvc81Kibo03"
        Me.RadioSvc81Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc81Kibo03.TabIndex = 2
        Me.RadioSvc81Kibo03.TabStop = True
        Me.RadioSvc81Kibo03.Text = "６１ ～ ９０人"
        Me.RadioSvc81Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc81Kibo01
        '
        Me.RadioSvc81Kibo01.AutoSize = True
        Me.RadioSvc81Kibo01.Checked = True
        Me.RadioSvc81Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc81Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc81Kibo01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc81Kibo01.Name = "RadioSvc81Kibo01"
        Me.RadioSvc81Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc81Kibo01.TabIndex = 0
        Me.RadioSvc81Kibo01.TabStop = True
        Me.RadioSvc81Kibo01.Text = "　　 ～ ４０人"
        Me.RadioSvc81Kibo01.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.Beige
        Me.GroupBox21.Controls.Add(Me.RadioSvc81Sisetu2)
        Me.GroupBox21.Controls.Add(Me.RadioSvc81Sisetu1)
        Me.GroupBox21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox21.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox21.TabIndex = 0
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "施設区分"
        '
        'RadioSvc81Sisetu2
        '
        Me.RadioSvc81Sisetu2.AutoSize = True
        Me.RadioSvc81Sisetu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc81Sisetu2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc81Sisetu2.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc81Sisetu2.Name = "RadioSvc81Sisetu2"
        Me.RadioSvc81Sisetu2.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc81Sisetu2.TabIndex = 1
        Me.RadioSvc81Sisetu2.TabStop = True
        Me.RadioSvc81Sisetu2.Text = "内部障害者更生施設"
        Me.RadioSvc81Sisetu2.UseVisualStyleBackColor = True
        '
        'RadioSvc81Sisetu1
        '
        Me.RadioSvc81Sisetu1.AutoSize = True
        Me.RadioSvc81Sisetu1.Checked = True
        Me.RadioSvc81Sisetu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc81Sisetu1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc81Sisetu1.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc81Sisetu1.Name = "RadioSvc81Sisetu1"
        Me.RadioSvc81Sisetu1.Size = New System.Drawing.Size(155, 16)
        Me.RadioSvc81Sisetu1.TabIndex = 0
        Me.RadioSvc81Sisetu1.TabStop = True
        Me.RadioSvc81Sisetu1.Text = "内部障害者更生施設以外"
        Me.RadioSvc81Sisetu1.UseVisualStyleBackColor = True
        '
        'PanelSvc46
        '
        Me.PanelSvc46.Controls.Add(Me.GroupBox19)
        Me.PanelSvc46.Controls.Add(Me.GroupSvc46Sisetu)
        Me.PanelSvc46.Controls.Add(Me.GroupSvc46Jinin)
        Me.PanelSvc46.Location = New System.Drawing.Point(65, 13)
        Me.PanelSvc46.Name = "PanelSvc46"
        Me.PanelSvc46.Size = New System.Drawing.Size(402, 165)
        Me.PanelSvc46.TabIndex = 11
        Me.PanelSvc46.Visible = False
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.Beige
        Me.GroupBox19.Controls.Add(Me.RadioSvc46Kibo04)
        Me.GroupBox19.Controls.Add(Me.RadioSvc46Kibo03)
        Me.GroupBox19.Controls.Add(Me.RadioSvc46Kibo01)
        Me.GroupBox19.Controls.Add(Me.RadioSvc46Kibo02)
        Me.GroupBox19.Controls.Add(Me.RadioSvc46Kibo05)
        Me.GroupBox19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox19.Location = New System.Drawing.Point(241, 5)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(155, 153)
        Me.GroupBox19.TabIndex = 2
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "施設定員規模"
        '
        'RadioSvc46Kibo04
        '
        Me.RadioSvc46Kibo04.AutoSize = True
        Me.RadioSvc46Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc46Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc46Kibo04.Location = New System.Drawing.Point(9, 98)
        Me.RadioSvc46Kibo04.Name = "RadioSvc46Kibo04"
        Me.RadioSvc46Kibo04.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc46Kibo04.TabIndex = 4
        Me.RadioSvc46Kibo04.TabStop = True
        Me.RadioSvc46Kibo04.Text = "８１ 　 　　人以上"
        Me.RadioSvc46Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc46Kibo03
        '
        Me.RadioSvc46Kibo03.AutoSize = True
        Me.RadioSvc46Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc46Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc46Kibo03.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc46Kibo03.Name = "RadioSvc46Kibo03"
        Me.RadioSvc46Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc46Kibo03.TabIndex = 3
        Me.RadioSvc46Kibo03.TabStop = True
        Me.RadioSvc46Kibo03.Text = "６１ ～ ８０人"
        Me.RadioSvc46Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc46Kibo01
        '
        Me.RadioSvc46Kibo01.AutoSize = True
        Me.RadioSvc46Kibo01.Checked = True
        Me.RadioSvc46Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc46Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc46Kibo01.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc46Kibo01.Name = "RadioSvc46Kibo01"
        Me.RadioSvc46Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc46Kibo01.TabIndex = 1
        Me.RadioSvc46Kibo01.TabStop = True
        Me.RadioSvc46Kibo01.Text = "２１ ～ ４０人"
        Me.RadioSvc46Kibo01.UseVisualStyleBackColor = True
        '
        'RadioSvc46Kibo02
        '
        Me.RadioSvc46Kibo02.AutoSize = True
        Me.RadioSvc46Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc46Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc46Kibo02.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc46Kibo02.Name = "RadioSvc46Kibo02"
        Me.RadioSvc46Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc46Kibo02.TabIndex = 2
        Me.RadioSvc46Kibo02.TabStop = True
        Me.RadioSvc46Kibo02.Text = "４１ ～ ６０人"
        Me.RadioSvc46Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc46Kibo05
        '
        Me.RadioSvc46Kibo05.AutoSize = True
        Me.RadioSvc46Kibo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc46Kibo05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc46Kibo05.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc46Kibo05.Name = "RadioSvc46Kibo05"
        Me.RadioSvc46Kibo05.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc46Kibo05.TabIndex = 0
        Me.RadioSvc46Kibo05.Text = "２０ 　 　　人以下"
        Me.RadioSvc46Kibo05.UseVisualStyleBackColor = True
        '
        'GroupSvc46Sisetu
        '
        Me.GroupSvc46Sisetu.BackColor = System.Drawing.Color.Beige
        Me.GroupSvc46Sisetu.Controls.Add(Me.RadioSvc46Sisetu2)
        Me.GroupSvc46Sisetu.Controls.Add(Me.RadioSvc46Sisetu1)
        Me.GroupSvc46Sisetu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupSvc46Sisetu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupSvc46Sisetu.Location = New System.Drawing.Point(42, 5)
        Me.GroupSvc46Sisetu.Name = "GroupSvc46Sisetu"
        Me.GroupSvc46Sisetu.Size = New System.Drawing.Size(230, 153)
        Me.GroupSvc46Sisetu.TabIndex = 1
        Me.GroupSvc46Sisetu.TabStop = False
        Me.GroupSvc46Sisetu.Text = "施設区分"
        '
        'RadioSvc46Sisetu2
        '
        Me.RadioSvc46Sisetu2.AutoSize = True
        Me.RadioSvc46Sisetu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc46Sisetu2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc46Sisetu2.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc46Sisetu2.Name = "RadioSvc46Sisetu2"
        Me.RadioSvc46Sisetu2.Size = New System.Drawing.Size(59, 16)
        Me.RadioSvc46Sisetu2.TabIndex = 1
        Me.RadioSvc46Sisetu2.TabStop = True
        Me.RadioSvc46Sisetu2.Text = "強化型"
        Me.RadioSvc46Sisetu2.UseVisualStyleBackColor = True
        '
        'RadioSvc46Sisetu1
        '
        Me.RadioSvc46Sisetu1.AutoSize = True
        Me.RadioSvc46Sisetu1.Checked = True
        Me.RadioSvc46Sisetu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc46Sisetu1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc46Sisetu1.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc46Sisetu1.Name = "RadioSvc46Sisetu1"
        Me.RadioSvc46Sisetu1.Size = New System.Drawing.Size(47, 16)
        Me.RadioSvc46Sisetu1.TabIndex = 0
        Me.RadioSvc46Sisetu1.TabStop = True
        Me.RadioSvc46Sisetu1.Text = "一般"
        Me.RadioSvc46Sisetu1.UseVisualStyleBackColor = True
        '
        'GroupSvc46Jinin
        '
        Me.GroupSvc46Jinin.BackColor = System.Drawing.Color.Beige
        Me.GroupSvc46Jinin.Controls.Add(Me.RadioSvc46Jinin02)
        Me.GroupSvc46Jinin.Controls.Add(Me.RadioSvc46Jinin01)
        Me.GroupSvc46Jinin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupSvc46Jinin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupSvc46Jinin.Location = New System.Drawing.Point(5, 5)
        Me.GroupSvc46Jinin.Name = "GroupSvc46Jinin"
        Me.GroupSvc46Jinin.Size = New System.Drawing.Size(230, 153)
        Me.GroupSvc46Jinin.TabIndex = 0
        Me.GroupSvc46Jinin.TabStop = False
        Me.GroupSvc46Jinin.Text = "人員配置区分"
        '
        'RadioSvc46Jinin02
        '
        Me.RadioSvc46Jinin02.AutoSize = True
        Me.RadioSvc46Jinin02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc46Jinin02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc46Jinin02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc46Jinin02.Name = "RadioSvc46Jinin02"
        Me.RadioSvc46Jinin02.Size = New System.Drawing.Size(95, 16)
        Me.RadioSvc46Jinin02.TabIndex = 1
        Me.RadioSvc46Jinin02.TabStop = True
        Me.RadioSvc46Jinin02.Text = "Ⅱ型（10:1）"
        Me.RadioSvc46Jinin02.UseVisualStyleBackColor = True
        '
        'RadioSvc46Jinin01
        '
        Me.RadioSvc46Jinin01.AutoSize = True
        Me.RadioSvc46Jinin01.Checked = True
        Me.RadioSvc46Jinin01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc46Jinin01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc46Jinin01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc46Jinin01.Name = "RadioSvc46Jinin01"
        Me.RadioSvc46Jinin01.Size = New System.Drawing.Size(101, 16)
        Me.RadioSvc46Jinin01.TabIndex = 0
        Me.RadioSvc46Jinin01.TabStop = True
        Me.RadioSvc46Jinin01.Text = "Ⅰ型（7.5:1）"
        Me.RadioSvc46Jinin01.UseVisualStyleBackColor = True
        '
        'PanelSvc45
        '
        Me.PanelSvc45.Controls.Add(Me.GroupSvc45Kibo)
        Me.PanelSvc45.Controls.Add(Me.GroupSvc45Jinin)
        Me.PanelSvc45.Location = New System.Drawing.Point(60, 13)
        Me.PanelSvc45.Name = "PanelSvc45"
        Me.PanelSvc45.Size = New System.Drawing.Size(402, 165)
        Me.PanelSvc45.TabIndex = 10
        Me.PanelSvc45.Visible = False
        '
        'GroupSvc45Kibo
        '
        Me.GroupSvc45Kibo.BackColor = System.Drawing.Color.Beige
        Me.GroupSvc45Kibo.Controls.Add(Me.RadioSvc45Kibo04)
        Me.GroupSvc45Kibo.Controls.Add(Me.RadioSvc45Kibo03)
        Me.GroupSvc45Kibo.Controls.Add(Me.RadioSvc45Kibo01)
        Me.GroupSvc45Kibo.Controls.Add(Me.RadioSvc45Kibo02)
        Me.GroupSvc45Kibo.Controls.Add(Me.RadioSvc45Kibo05)
        Me.GroupSvc45Kibo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupSvc45Kibo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupSvc45Kibo.Location = New System.Drawing.Point(241, 5)
        Me.GroupSvc45Kibo.Name = "GroupSvc45Kibo"
        Me.GroupSvc45Kibo.Size = New System.Drawing.Size(155, 153)
        Me.GroupSvc45Kibo.TabIndex = 1
        Me.GroupSvc45Kibo.TabStop = False
        Me.GroupSvc45Kibo.Text = "施設定員規模"
        '
        'RadioSvc45Kibo04
        '
        Me.RadioSvc45Kibo04.AutoSize = True
        Me.RadioSvc45Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc45Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc45Kibo04.Location = New System.Drawing.Point(9, 98)
        Me.RadioSvc45Kibo04.Name = "RadioSvc45Kibo04"
    End Sub

End Class
