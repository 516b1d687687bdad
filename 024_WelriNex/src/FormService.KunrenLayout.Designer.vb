Partial Class FormService
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'RadioSvc45Kibo04
        '
        Me.RadioSvc45Kibo04.Name = "RadioSvc45Kibo04"
        Me.RadioSvc45Kibo04.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc45Kibo04.TabIndex = 4
        Me.RadioSvc45Kibo04.TabStop = True
        Me.RadioSvc45Kibo04.Text = "８１ 　 　　人以上"
        Me.RadioSvc45Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc45Kibo03
        '
        Me.RadioSvc45Kibo03.AutoSize = True
        Me.RadioSvc45Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc45Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc45Kibo03.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc45Kibo03.Name = "RadioSvc45Kibo03"
        Me.RadioSvc45Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc45Kibo03.TabIndex = 3
        Me.RadioSvc45Kibo03.TabStop = True
        Me.RadioSvc45Kibo03.Text = "６１ ～ ８０人"
        Me.RadioSvc45Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc45Kibo01
        '
        Me.RadioSvc45Kibo01.AutoSize = True
        Me.RadioSvc45Kibo01.Checked = True
        Me.RadioSvc45Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc45Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc45Kibo01.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc45Kibo01.Name = "RadioSvc45Kibo01"
        Me.RadioSvc45Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc45Kibo01.TabIndex = 1
        Me.RadioSvc45Kibo01.TabStop = True
        Me.RadioSvc45Kibo01.Text = "２１ ～ ４０人"
        Me.RadioSvc45Kibo01.UseVisualStyleBackColor = True
        '
        'RadioSvc45Kibo02
        '
        Me.RadioSvc45Kibo02.AutoSize = True
        Me.RadioSvc45Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc45Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc45Kibo02.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc45Kibo02.Name = "RadioSvc45Kibo02"
        Me.RadioSvc45Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc45Kibo02.TabIndex = 2
        Me.RadioSvc45Kibo02.TabStop = True
        Me.RadioSvc45Kibo02.Text = "４１ ～ ６０人"
        Me.RadioSvc45Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc45Kibo05
        '
        Me.RadioSvc45Kibo05.AutoSize = True
        Me.RadioSvc45Kibo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc45Kibo05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc45Kibo05.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc45Kibo05.Name = "RadioSvc45Kibo05"
        Me.RadioSvc45Kibo05.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc45Kibo05.TabIndex = 0
        Me.RadioSvc45Kibo05.Text = "２０ 　 　　人以下"
        Me.RadioSvc45Kibo05.UseVisualStyleBackColor = True
        '
        'GroupSvc45Jinin
        '
        Me.GroupSvc45Jinin.BackColor = System.Drawing.Color.Beige
        Me.GroupSvc45Jinin.Controls.Add(Me.RadioSvc45Jinin02)
        Me.GroupSvc45Jinin.Controls.Add(Me.RadioSvc45Jinin01)
        Me.GroupSvc45Jinin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupSvc45Jinin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupSvc45Jinin.Location = New System.Drawing.Point(5, 5)
        Me.GroupSvc45Jinin.Name = "GroupSvc45Jinin"
        Me.GroupSvc45Jinin.Size = New System.Drawing.Size(230, 153)
        Me.GroupSvc45Jinin.TabIndex = 0
        Me.GroupSvc45Jinin.TabStop = False
        Me.GroupSvc45Jinin.Text = "人員配置区分"
        '
        'RadioSvc45Jinin02
        '
        Me.RadioSvc45Jinin02.AutoSize = True
        Me.RadioSvc45Jinin02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc45Jinin02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc45Jinin02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc45Jinin02.Name = "RadioSvc45Jinin02"
        Me.RadioSvc45Jinin02.Size = New System.Drawing.Size(95, 16)
        Me.RadioSvc45Jinin02.TabIndex = 1
        Me.RadioSvc45Jinin02.TabStop = True
        Me.RadioSvc45Jinin02.Text = "Ⅱ型（10:1）"
        Me.RadioSvc45Jinin02.UseVisualStyleBackColor = True
        '
        'RadioSvc45Jinin01
        '
        Me.RadioSvc45Jinin01.AutoSize = True
        Me.RadioSvc45Jinin01.Checked = True
        Me.RadioSvc45Jinin01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc45Jinin01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc45Jinin01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc45Jinin01.Name = "RadioSvc45Jinin01"
        Me.RadioSvc45Jinin01.Size = New System.Drawing.Size(101, 16)
        Me.RadioSvc45Jinin01.TabIndex = 0
        Me.RadioSvc45Jinin01.TabStop = True
        Me.RadioSvc45Jinin01.Text = "Ⅰ型（7.5:1）"
        Me.RadioSvc45Jinin01.UseVisualStyleBackColor = True
        '
        'PanelSvc44
        '
        Me.PanelSvc44.Controls.Add(Me.GroupBox18)
        Me.PanelSvc44.Location = New System.Drawing.Point(55, 13)
        Me.PanelSvc44.Name = "PanelSvc44"
        Me.PanelSvc44.Size = New System.Drawing.Size(241, 165)
        Me.PanelSvc44.TabIndex = 9
        Me.PanelSvc44.Visible = False
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.Beige
        Me.GroupBox18.Controls.Add(Me.RadioSvc44Kibo04)
        Me.GroupBox18.Controls.Add(Me.RadioSvc44Kibo03)
        Me.GroupBox18.Controls.Add(Me.RadioSvc44Kibo01)
        Me.GroupBox18.Controls.Add(Me.RadioSvc44Kibo02)
        Me.GroupBox18.Controls.Add(Me.RadioSvc44Kibo05)
        Me.GroupBox18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox18.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox18.TabIndex = 0
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "定員規模"
        '
        'RadioSvc44Kibo04
        '
        Me.RadioSvc44Kibo04.AutoSize = True
        Me.RadioSvc44Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc44Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc44Kibo04.Location = New System.Drawing.Point(9, 98)
        Me.RadioSvc44Kibo04.Name = "RadioSvc44Kibo04"
        Me.RadioSvc44Kibo04.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc44Kibo04.TabIndex = 4
        Me.RadioSvc44Kibo04.Text = "８１ 　 　　人以上"
        Me.RadioSvc44Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc44Kibo03
        '
        Me.RadioSvc44Kibo03.AutoSize = True
        Me.RadioSvc44Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc44Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc44Kibo03.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc44Kibo03.Name = "RadioSvc44Kibo03"
        Me.RadioSvc44Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc44Kibo03.TabIndex = 3
        Me.RadioSvc44Kibo03.Text = "６１ ～ ８０人"
        Me.RadioSvc44Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc44Kibo01
        '
        Me.RadioSvc44Kibo01.AutoSize = True
        Me.RadioSvc44Kibo01.Checked = True
        Me.RadioSvc44Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc44Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc44Kibo01.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc44Kibo01.Name = "RadioSvc44Kibo01"
        Me.RadioSvc44Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc44Kibo01.TabIndex = 1
        Me.RadioSvc44Kibo01.TabStop = True
        Me.RadioSvc44Kibo01.Text = "２１ ～ ４０人"
        Me.RadioSvc44Kibo01.UseVisualStyleBackColor = True
        '
        'RadioSvc44Kibo02
        '
        Me.RadioSvc44Kibo02.AutoSize = True
        Me.RadioSvc44Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc44Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc44Kibo02.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc44Kibo02.Name = "RadioSvc44Kibo02"
        Me.RadioSvc44Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc44Kibo02.TabIndex = 2
        Me.RadioSvc44Kibo02.Text = "４１ ～ ６０人"
        Me.RadioSvc44Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc44Kibo05
        '
        Me.RadioSvc44Kibo05.AutoSize = True
        Me.RadioSvc44Kibo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc44Kibo05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc44Kibo05.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc44Kibo05.Name = "RadioSvc44Kibo05"
        Me.RadioSvc44Kibo05.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc44Kibo05.TabIndex = 0
        Me.RadioSvc44Kibo05.Text = "２０ 　 　　人以下"
        Me.RadioSvc44Kibo05.UseVisualStyleBackColor = True
        '
        'PanelSvc43
        '
        Me.PanelSvc43.Controls.Add(Me.GroupBox17)
        Me.PanelSvc43.Location = New System.Drawing.Point(50, 13)
        Me.PanelSvc43.Name = "PanelSvc43"
        Me.PanelSvc43.Size = New System.Drawing.Size(241, 165)
        Me.PanelSvc43.TabIndex = 8
        Me.PanelSvc43.Visible = False
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.Beige
        Me.GroupBox17.Controls.Add(Me.RadioSvc43Kibo04)
        Me.GroupBox17.Controls.Add(Me.RadioSvc43Kibo03)
        Me.GroupBox17.Controls.Add(Me.RadioSvc43Kibo01)
        Me.GroupBox17.Controls.Add(Me.RadioSvc43Kibo02)
        Me.GroupBox17.Controls.Add(Me.RadioSvc43Kibo05)
        Me.GroupBox17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox17.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox17.TabIndex = 0
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "定員規模"
        '
        'RadioSvc43Kibo04
        '
        Me.RadioSvc43Kibo04.AutoSize = True
        Me.RadioSvc43Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc43Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc43Kibo04.Location = New System.Drawing.Point(9, 98)
        Me.RadioSvc43Kibo04.Name = "RadioSvc43Kibo04"
        Me.RadioSvc43Kibo04.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc43Kibo04.TabIndex = 4
        Me.RadioSvc43Kibo04.Text = "８１ 　 　　人以上"
        Me.RadioSvc43Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc43Kibo03
        '
        Me.RadioSvc43Kibo03.AutoSize = True
        Me.RadioSvc43Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc43Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc43Kibo03.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc43Kibo03.Name = "RadioSvc43Kibo03"
        Me.RadioSvc43Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc43Kibo03.TabIndex = 3
        Me.RadioSvc43Kibo03.Text = "６１ ～ ８０人"
        Me.RadioSvc43Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc43Kibo01
        '
        Me.RadioSvc43Kibo01.AutoSize = True
        Me.RadioSvc43Kibo01.Checked = True
        Me.RadioSvc43Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc43Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc43Kibo01.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc43Kibo01.Name = "RadioSvc43Kibo01"
        Me.RadioSvc43Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc43Kibo01.TabIndex = 1
        Me.RadioSvc43Kibo01.TabStop = True
        Me.RadioSvc43Kibo01.Text = "２１ ～ ４０人"
        Me.RadioSvc43Kibo01.UseVisualStyleBackColor = True
        '
        'RadioSvc43Kibo02
        '
        Me.RadioSvc43Kibo02.AutoSize = True
        Me.RadioSvc43Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc43Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc43Kibo02.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc43Kibo02.Name = "RadioSvc43Kibo02"
        Me.RadioSvc43Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc43Kibo02.TabIndex = 2
        Me.RadioSvc43Kibo02.Text = "４１ ～ ６０人"
        Me.RadioSvc43Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc43Kibo05
        '
        Me.RadioSvc43Kibo05.AutoSize = True
        Me.RadioSvc43Kibo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc43Kibo05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc43Kibo05.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc43Kibo05.Name = "RadioSvc43Kibo05"
        Me.RadioSvc43Kibo05.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc43Kibo05.TabIndex = 0
        Me.RadioSvc43Kibo05.Text = "２０ 　 　　人以下"
        Me.RadioSvc43Kibo05.UseVisualStyleBackColor = True
        '
        'PanelSvc42
        '
        Me.PanelSvc42.Controls.Add(Me.GroupBox15)
        Me.PanelSvc42.Location = New System.Drawing.Point(45, 13)
        Me.PanelSvc42.Name = "PanelSvc42"
        Me.PanelSvc42.Size = New System.Drawing.Size(241, 165)
        Me.PanelSvc42.TabIndex = 7
        Me.PanelSvc42.Visible = False
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.Beige
        Me.GroupBox15.Controls.Add(Me.RadioSvc42Kibo04)
        Me.GroupBox15.Controls.Add(Me.RadioSvc42Kibo03)
        Me.GroupBox15.Controls.Add(Me.RadioSvc42Kibo01)
        Me.GroupBox15.Controls.Add(Me.RadioSvc42Kibo02)
        Me.GroupBox15.Controls.Add(Me.RadioSvc42Kibo05)
        Me.GroupBox15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox15.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "定員規模"
        '
        'RadioSvc42Kibo04
        '
        Me.RadioSvc42Kibo04.AutoSize = True
        Me.RadioSvc42Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc42Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc42Kibo04.Location = New System.Drawing.Point(9, 98)
        Me.RadioSvc42Kibo04.Name = "RadioSvc42Kibo04"
        Me.RadioSvc42Kibo04.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc42Kibo04.TabIndex = 4
        Me.RadioSvc42Kibo04.Text = "８１ 　 　　人以上"
        Me.RadioSvc42Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc42Kibo03
        '
        Me.RadioSvc42Kibo03.AutoSize = True
        Me.RadioSvc42Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc42Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc42Kibo03.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc42Kibo03.Name = "RadioSvc42Kibo03"
        Me.RadioSvc42Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc42Kibo03.TabIndex = 3
        Me.RadioSvc42Kibo03.Text = "６１ ～ ８０人"
        Me.RadioSvc42Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc42Kibo01
        '
        Me.RadioSvc42Kibo01.AutoSize = True
        Me.RadioSvc42Kibo01.Checked = True
        Me.RadioSvc42Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc42Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc42Kibo01.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc42Kibo01.Name = "RadioSvc42Kibo01"
        Me.RadioSvc42Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc42Kibo01.TabIndex = 1
        Me.RadioSvc42Kibo01.TabStop = True
        Me.RadioSvc42Kibo01.Text = "２１ ～ ４０人"
        Me.RadioSvc42Kibo01.UseVisualStyleBackColor = True
        '
        'RadioSvc42Kibo02
        '
        Me.RadioSvc42Kibo02.AutoSize = True
        Me.RadioSvc42Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc42Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc42Kibo02.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc42Kibo02.Name = "RadioSvc42Kibo02"
        Me.RadioSvc42Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc42Kibo02.TabIndex = 2
        Me.RadioSvc42Kibo02.Text = "４１ ～ ６０人"
        Me.RadioSvc42Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc42Kibo05
        '
        Me.RadioSvc42Kibo05.AutoSize = True
        Me.RadioSvc42Kibo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc42Kibo05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc42Kibo05.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc42Kibo05.Name = "RadioSvc42Kibo05"
        Me.RadioSvc42Kibo05.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc42Kibo05.TabIndex = 0
        Me.RadioSvc42Kibo05.Text = "２０ 　 　　人以下"
        Me.RadioSvc42Kibo05.UseVisualStyleBackColor = True
        '
        'PanelSvc41
        '
        Me.PanelSvc41.Controls.Add(Me.GroupBox16)
        Me.PanelSvc41.Location = New System.Drawing.Point(40, 13)
        Me.PanelSvc41.Name = "PanelSvc41"
        Me.PanelSvc41.Size = New System.Drawing.Size(241, 165)
        Me.PanelSvc41.TabIndex = 6
        Me.PanelSvc41.Visible = False
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.Beige
        Me.GroupBox16.Controls.Add(Me.RadioSvc41Kibo04)
        Me.GroupBox16.Controls.Add(Me.RadioSvc41Kibo03)
        Me.GroupBox16.Controls.Add(Me.RadioSvc41Kibo01)
        Me.GroupBox16.Controls.Add(Me.RadioSvc41Kibo02)
        Me.GroupBox16.Controls.Add(Me.RadioSvc41Kibo05)
        Me.GroupBox16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox16.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(230, 153)
        Me.GroupBox16.TabIndex = 0
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "定員規模"
        '
        'RadioSvc41Kibo04
        '
        Me.RadioSvc41Kibo04.AutoSize = True
        Me.RadioSvc41Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc41Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc41Kibo04.Location = New System.Drawing.Point(9, 98)
        Me.RadioSvc41Kibo04.Name = "RadioSvc41Kibo04"
        Me.RadioSvc41Kibo04.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc41Kibo04.TabIndex = 4
        Me.RadioSvc41Kibo04.Text = "８１ 　 　　人以上"
        Me.RadioSvc41Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc41Kibo03
        '
        Me.RadioSvc41Kibo03.AutoSize = True
        Me.RadioSvc41Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc41Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc41Kibo03.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc41Kibo03.Name = "RadioSvc41Kibo03"
        Me.RadioSvc41Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc41Kibo03.TabIndex = 3
        Me.RadioSvc41Kibo03.Text = "６１ ～ ８０人"
        Me.RadioSvc41Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc41Kibo01
        '
        Me.RadioSvc41Kibo01.AutoSize = True
        Me.RadioSvc41Kibo01.Checked = True
        Me.RadioSvc41Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc41Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc41Kibo01.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc41Kibo01.Name = "RadioSvc41Kibo01"
        Me.RadioSvc41Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc41Kibo01.TabIndex = 1
        Me.RadioSvc41Kibo01.TabStop = True
        Me.RadioSvc41Kibo01.Text = "２１ ～ ４０人"
        Me.RadioSvc41Kibo01.UseVisualStyleBackColor = True
        '
        'RadioSvc41Kibo02
        '
        Me.RadioSvc41Kibo02.AutoSize = True
        Me.RadioSvc41Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc41Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc41Kibo02.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc41Kibo02.Name = "RadioSvc41Kibo02"
        Me.RadioSvc41Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc41Kibo02.TabIndex = 2
        Me.RadioSvc41Kibo02.Text = "４１ ～ ６０人"
        Me.RadioSvc41Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc41Kibo05
        '
        Me.RadioSvc41Kibo05.AutoSize = True
        Me.RadioSvc41Kibo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc41Kibo05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc41Kibo05.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc41Kibo05.Name = "RadioSvc41Kibo05"
        Me.RadioSvc41Kibo05.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc41Kibo05.TabIndex = 0
        Me.RadioSvc41Kibo05.Text = "２０ 　 　　人以下"
        Me.RadioSvc41Kibo05.UseVisualStyleBackColor = True
        '
        'PanelSvc33
        '
        Me.PanelSvc33.Controls.Add(Me.GroupSvc33Sisetu)
        Me.PanelSvc33.Controls.Add(Me.GroupBox13)
        Me.PanelSvc33.Controls.Add(Me.GroupBox14)
        Me.PanelSvc33.Location = New System.Drawing.Point(35, 13)
        Me.PanelSvc33.Name = "PanelSvc33"
        Me.PanelSvc33.Size = New System.Drawing.Size(402, 165)
        Me.PanelSvc33.TabIndex = 5
        Me.PanelSvc33.Visible = False
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Beige
        Me.GroupBox13.Controls.Add(Me.RadioSvc33Kibo05)
        Me.GroupBox13.Controls.Add(Me.RadioSvc33Kibo04)
        Me.GroupBox13.Controls.Add(Me.RadioSvc33Kibo02)
        Me.GroupBox13.Controls.Add(Me.RadioSvc33Kibo03)
        Me.GroupBox13.Controls.Add(Me.RadioSvc33Kibo01)
        Me.GroupBox13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox13.Location = New System.Drawing.Point(241, 5)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(155, 153)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "定員規模"
        '
        'RadioSvc33Kibo05
        '
        Me.RadioSvc33Kibo05.AutoSize = True
        Me.RadioSvc33Kibo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc33Kibo05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc33Kibo05.Location = New System.Drawing.Point(9, 98)
        Me.RadioSvc33Kibo05.Name = "RadioSvc33Kibo05"
        Me.RadioSvc33Kibo05.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc33Kibo05.TabIndex = 4
        Me.RadioSvc33Kibo05.TabStop = True
        Me.RadioSvc33Kibo05.Text = "２１ 　 　　人以上"
        Me.RadioSvc33Kibo05.UseVisualStyleBackColor = True
        '
        'RadioSvc33Kibo04
        '
        Me.RadioSvc33Kibo04.AutoSize = True
        Me.RadioSvc33Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc33Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc33Kibo04.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc33Kibo04.Name = "RadioSvc33Kibo04"
        Me.RadioSvc33Kibo04.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc33Kibo04.TabIndex = 3
        Me.RadioSvc33Kibo04.TabStop = True
        Me.RadioSvc33Kibo04.Text = "　８ ～ ２０人"
        Me.RadioSvc33Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc33Kibo02
        '
        Me.RadioSvc33Kibo02.AutoSize = True
        Me.RadioSvc33Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc33Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc33Kibo02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc33Kibo02.Name = "RadioSvc33Kibo02"
        Me.RadioSvc33Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc33Kibo02.TabIndex = 1
        Me.RadioSvc33Kibo02.TabStop = True
        Me.RadioSvc33Kibo02.Text = "　５ 　 　　人"
        Me.RadioSvc33Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc33Kibo03
        '
        Me.RadioSvc33Kibo03.AutoSize = True
        Me.RadioSvc33Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc33Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc33Kibo03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc33Kibo03.Name = "RadioSvc33Kibo03"
        Me.RadioSvc33Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc33Kibo03.TabIndex = 2
        Me.RadioSvc33Kibo03.TabStop = True
        Me.RadioSvc33Kibo03.Text = "　６ ～ 　７人"
        Me.RadioSvc33Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc33Kibo01
        '
        Me.RadioSvc33Kibo01.AutoSize = True
        Me.RadioSvc33Kibo01.Checked = True
        Me.RadioSvc33Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc33Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc33Kibo01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc33Kibo01.Name = "RadioSvc33Kibo01"
        Me.RadioSvc33Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc33Kibo01.TabIndex = 0
        Me.RadioSvc33Kibo01.TabStop = True
        Me.RadioSvc33Kibo01.Text = "　４ 　 　　人"
        Me.RadioSvc33Kibo01.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.Beige
        Me.GroupBox14.Controls.Add(Me.RadioSvc33Jinin05)
        Me.GroupBox14.Controls.Add(Me.RadioSvc33Jinin02)
        Me.GroupBox14.Controls.Add(Me.RadioSvc33Jinin04)
        Me.GroupBox14.Controls.Add(Me.RadioSvc33Jinin01)
        Me.GroupBox14.Controls.Add(Me.RadioSvc33Jinin03)
        Me.GroupBox14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox14.Location = New System.Drawing.Point(5, 76)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(230, 82)
        Me.GroupBox14.TabIndex = 1
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "人員配置区分"
        '
        'RadioSvc33Jinin05
        '
        Me.RadioSvc33Jinin05.AutoSize = True
        Me.RadioSvc33Jinin05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc33Jinin05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc33Jinin05.Location = New System.Drawing.Point(8, 58)
        Me.RadioSvc33Jinin05.Name = "RadioSvc33Jinin05"
        Me.RadioSvc33Jinin05.Size = New System.Drawing.Size(143, 16)
        Me.RadioSvc33Jinin05.TabIndex = 4
        Me.RadioSvc33Jinin05.Text = "経過的居宅介護利用型"
        Me.RadioSvc33Jinin05.UseVisualStyleBackColor = True
        '
        'RadioSvc33Jinin02
        '
        Me.RadioSvc33Jinin02.AutoSize = True
        Me.RadioSvc33Jinin02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc33Jinin02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc33Jinin02.Location = New System.Drawing.Point(102, 38)
        Me.RadioSvc33Jinin02.Name = "RadioSvc33Jinin02"
        Me.RadioSvc33Jinin02.Size = New System.Drawing.Size(95, 16)
        Me.RadioSvc33Jinin02.TabIndex = 3
        Me.RadioSvc33Jinin02.Text = "Ⅳ型（10:1）"
        Me.RadioSvc33Jinin02.UseVisualStyleBackColor = True
        '
        'RadioSvc33Jinin04
        '
        Me.RadioSvc33Jinin04.AutoSize = True
        Me.RadioSvc33Jinin04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc33Jinin04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc33Jinin04.Location = New System.Drawing.Point(8, 38)
        Me.RadioSvc33Jinin04.Name = "RadioSvc33Jinin04"
        Me.RadioSvc33Jinin04.Size = New System.Drawing.Size(89, 16)
        Me.RadioSvc33Jinin04.TabIndex = 1
        Me.RadioSvc33Jinin04.Text = "Ⅱ型（5:1）"
        Me.RadioSvc33Jinin04.UseVisualStyleBackColor = True
        '
        'RadioSvc33Jinin01
        '
        Me.RadioSvc33Jinin01.AutoSize = True
        Me.RadioSvc33Jinin01.Checked = True
        Me.RadioSvc33Jinin01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc33Jinin01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc33Jinin01.Location = New System.Drawing.Point(102, 18)
        Me.RadioSvc33Jinin01.Name = "RadioSvc33Jinin01"
        Me.RadioSvc33Jinin01.Size = New System.Drawing.Size(89, 16)
        Me.RadioSvc33Jinin01.TabIndex = 2
        Me.RadioSvc33Jinin01.TabStop = True
        Me.RadioSvc33Jinin01.Text = "Ⅲ型（6:1）"
        Me.RadioSvc33Jinin01.UseVisualStyleBackColor = True
        '
        'RadioSvc33Jinin03
        '
        Me.RadioSvc33Jinin03.AutoSize = True
        Me.RadioSvc33Jinin03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc33Jinin03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc33Jinin03.Location = New System.Drawing.Point(8, 18)
        Me.RadioSvc33Jinin03.Name = "RadioSvc33Jinin03"
        Me.RadioSvc33Jinin03.Size = New System.Drawing.Size(89, 16)
        Me.RadioSvc33Jinin03.TabIndex = 0
        Me.RadioSvc33Jinin03.Text = "Ⅰ型（4:1）"
        Me.RadioSvc33Jinin03.UseVisualStyleBackColor = True
        '
        'PanelSvc32
        '
        Me.PanelSvc32.Controls.Add(Me.GroupSvc32Kibo)
        Me.PanelSvc32.Controls.Add(Me.GroupSvc32Jinin)
        Me.PanelSvc32.Location = New System.Drawing.Point(30, 13)
        Me.PanelSvc32.Name = "PanelSvc32"
        Me.PanelSvc32.Size = New System.Drawing.Size(402, 165)
        Me.PanelSvc32.TabIndex = 4
        Me.PanelSvc32.Visible = False
        '
        'GroupSvc32Kibo
        '
        Me.GroupSvc32Kibo.BackColor = System.Drawing.Color.Beige
        Me.GroupSvc32Kibo.Controls.Add(Me.RadioSvc32Kibo04)
        Me.GroupSvc32Kibo.Controls.Add(Me.RadioSvc32Kibo02)
        Me.GroupSvc32Kibo.Controls.Add(Me.RadioSvc32Kibo03)
        Me.GroupSvc32Kibo.Controls.Add(Me.RadioSvc32Kibo01)
        Me.GroupSvc32Kibo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupSvc32Kibo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupSvc32Kibo.Location = New System.Drawing.Point(241, 5)
        Me.GroupSvc32Kibo.Name = "GroupSvc32Kibo"
        Me.GroupSvc32Kibo.Size = New System.Drawing.Size(155, 153)
        Me.GroupSvc32Kibo.TabIndex = 2
        Me.GroupSvc32Kibo.TabStop = False
        Me.GroupSvc32Kibo.Text = "定員規模"
        '
        'RadioSvc32Kibo04
        '
        Me.RadioSvc32Kibo04.AutoSize = True
        Me.RadioSvc32Kibo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc32Kibo04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc32Kibo04.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc32Kibo04.Name = "RadioSvc32Kibo04"
        Me.RadioSvc32Kibo04.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc32Kibo04.TabIndex = 3
        Me.RadioSvc32Kibo04.TabStop = True
        Me.RadioSvc32Kibo04.Text = "８１ 　 　　人以上"
        Me.RadioSvc32Kibo04.UseVisualStyleBackColor = True
        '
        'RadioSvc32Kibo02
        '
        Me.RadioSvc32Kibo02.AutoSize = True
        Me.RadioSvc32Kibo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc32Kibo02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc32Kibo02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc32Kibo02.Name = "RadioSvc32Kibo02"
        Me.RadioSvc32Kibo02.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc32Kibo02.TabIndex = 1
        Me.RadioSvc32Kibo02.TabStop = True
        Me.RadioSvc32Kibo02.Text = "４１ ～ ６０人"
        Me.RadioSvc32Kibo02.UseVisualStyleBackColor = True
        '
        'RadioSvc32Kibo03
        '
        Me.RadioSvc32Kibo03.AutoSize = True
        Me.RadioSvc32Kibo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc32Kibo03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc32Kibo03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc32Kibo03.Name = "RadioSvc32Kibo03"
        Me.RadioSvc32Kibo03.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc32Kibo03.TabIndex = 2
        Me.RadioSvc32Kibo03.TabStop = True
        Me.RadioSvc32Kibo03.Text = "６１ ～ ８０人"
        Me.RadioSvc32Kibo03.UseVisualStyleBackColor = True
        '
        'RadioSvc32Kibo01
        '
        Me.RadioSvc32Kibo01.AutoSize = True
        Me.RadioSvc32Kibo01.Checked = True
        Me.RadioSvc32Kibo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc32Kibo01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc32Kibo01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc32Kibo01.Name = "RadioSvc32Kibo01"
        Me.RadioSvc32Kibo01.Size = New System.Drawing.Size(107, 16)
        Me.RadioSvc32Kibo01.TabIndex = 0
        Me.RadioSvc32Kibo01.TabStop = True
        Me.RadioSvc32Kibo01.Text = "　　 ～ ４０人"
        Me.RadioSvc32Kibo01.UseVisualStyleBackColor = True
        '
        'GroupSvc32Jinin
        '
        Me.GroupSvc32Jinin.BackColor = System.Drawing.Color.Beige
        Me.GroupSvc32Jinin.Controls.Add(Me.RadioSvc32Jinin10)
        Me.GroupSvc32Jinin.Controls.Add(Me.RadioSvc32Jinin09)
        Me.GroupSvc32Jinin.Controls.Add(Me.RadioSvc32Jinin08)
        Me.GroupSvc32Jinin.Controls.Add(Me.RadioSvc32Jinin07)
        Me.GroupSvc32Jinin.Controls.Add(Me.RadioSvc32Jinin06)
        Me.GroupSvc32Jinin.Controls.Add(Me.RadioSvc32Jinin05)
        Me.GroupSvc32Jinin.Controls.Add(Me.RadioSvc32Jinin04)
        Me.GroupSvc32Jinin.Controls.Add(Me.RadioSvc32Jinin02)
        Me.GroupSvc32Jinin.Controls.Add(Me.RadioSvc32Jinin03)
        Me.GroupSvc32Jinin.Controls.Add(Me.RadioSvc32Jinin01)
        Me.GroupSvc32Jinin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupSvc32Jinin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupSvc32Jinin.Location = New System.Drawing.Point(5, 5)
        Me.GroupSvc32Jinin.Name = "GroupSvc32Jinin"
        Me.GroupSvc32Jinin.Size = New System.Drawing.Size(230, 153)
        Me.GroupSvc32Jinin.TabIndex = 1
        Me.GroupSvc32Jinin.TabStop = False
        Me.GroupSvc32Jinin.Text = "人員配置区分"
        '
        'RadioSvc32Jinin10
        '
        Me.RadioSvc32Jinin10.AutoSize = True
        Me.RadioSvc32Jinin10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc32Jinin10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc32Jinin10.Location = New System.Drawing.Point(116, 78)
        Me.RadioSvc32Jinin10.Name = "RadioSvc32Jinin10"
        Me.RadioSvc32Jinin10.Size = New System.Drawing.Size(47, 16)
        Me.RadioSvc32Jinin10.TabIndex = 9
        Me.RadioSvc32Jinin10.TabStop = True
        Me.RadioSvc32Jinin10.Text = "Ⅹ型"
        Me.RadioSvc32Jinin10.UseVisualStyleBackColor = True
        '
        'RadioSvc32Jinin09
        '
        Me.RadioSvc32Jinin09.AutoSize = True
        Me.RadioSvc32Jinin09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc32Jinin09.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc32Jinin09.Location = New System.Drawing.Point(116, 58)
        Me.RadioSvc32Jinin09.Name = "RadioSvc32Jinin09"
        Me.RadioSvc32Jinin09.Size = New System.Drawing.Size(47, 16)
        Me.RadioSvc32Jinin09.TabIndex = 8
        Me.RadioSvc32Jinin09.TabStop = True
        Me.RadioSvc32Jinin09.Text = "Ⅸ型"
        Me.RadioSvc32Jinin09.UseVisualStyleBackColor = True
        '
        'RadioSvc32Jinin08
        '
        Me.RadioSvc32Jinin08.AutoSize = True
        Me.RadioSvc32Jinin08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc32Jinin08.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc32Jinin08.Location = New System.Drawing.Point(116, 38)
        Me.RadioSvc32Jinin08.Name = "RadioSvc32Jinin08"
        Me.RadioSvc32Jinin08.Size = New System.Drawing.Size(47, 16)
        Me.RadioSvc32Jinin08.TabIndex = 7
        Me.RadioSvc32Jinin08.TabStop = True
        Me.RadioSvc32Jinin08.Text = "Ⅷ型"
        Me.RadioSvc32Jinin08.UseVisualStyleBackColor = True
        '
        'RadioSvc32Jinin07
        '
        Me.RadioSvc32Jinin07.AutoSize = True
        Me.RadioSvc32Jinin07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc32Jinin07.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc32Jinin07.Location = New System.Drawing.Point(116, 18)
        Me.RadioSvc32Jinin07.Name = "RadioSvc32Jinin07"
        Me.RadioSvc32Jinin07.Size = New System.Drawing.Size(47, 16)
        Me.RadioSvc32Jinin07.TabIndex = 6
        Me.RadioSvc32Jinin07.TabStop = True
        Me.RadioSvc32Jinin07.Text = "Ⅶ型"
        Me.RadioSvc32Jinin07.UseVisualStyleBackColor = True
        '
        'RadioSvc32Jinin06
        '
        Me.RadioSvc32Jinin06.AutoSize = True
        Me.RadioSvc32Jinin06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc32Jinin06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc32Jinin06.Location = New System.Drawing.Point(9, 118)
        Me.RadioSvc32Jinin06.Name = "RadioSvc32Jinin06"
        Me.RadioSvc32Jinin06.Size = New System.Drawing.Size(47, 16)
        Me.RadioSvc32Jinin06.TabIndex = 5
        Me.RadioSvc32Jinin06.TabStop = True
        Me.RadioSvc32Jinin06.Text = "Ⅵ型"
        Me.RadioSvc32Jinin06.UseVisualStyleBackColor = True
        '
        'RadioSvc32Jinin05
        '
        Me.RadioSvc32Jinin05.AutoSize = True
        Me.RadioSvc32Jinin05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc32Jinin05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc32Jinin05.Location = New System.Drawing.Point(9, 98)
        Me.RadioSvc32Jinin05.Name = "RadioSvc32Jinin05"
        Me.RadioSvc32Jinin05.Size = New System.Drawing.Size(47, 16)
        Me.RadioSvc32Jinin05.TabIndex = 4
        Me.RadioSvc32Jinin05.TabStop = True
        Me.RadioSvc32Jinin05.Text = "Ⅴ型"
        Me.RadioSvc32Jinin05.UseVisualStyleBackColor = True
        '
        'RadioSvc32Jinin04
        '
        Me.RadioSvc32Jinin04.AutoSize = True
        Me.RadioSvc32Jinin04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc32Jinin04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc32Jinin04.Location = New System.Drawing.Point(9, 78)
        Me.RadioSvc32Jinin04.Name = "RadioSvc32Jinin04"
        Me.RadioSvc32Jinin04.Size = New System.Drawing.Size(47, 16)
        Me.RadioSvc32Jinin04.TabIndex = 3
        Me.RadioSvc32Jinin04.TabStop = True
        Me.RadioSvc32Jinin04.Text = "Ⅳ型"
        Me.RadioSvc32Jinin04.UseVisualStyleBackColor = True
        '
        'RadioSvc32Jinin02
        '
        Me.RadioSvc32Jinin02.AutoSize = True
        Me.RadioSvc32Jinin02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc32Jinin02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc32Jinin02.Location = New System.Drawing.Point(9, 38)
        Me.RadioSvc32Jinin02.Name = "RadioSvc32Jinin02"
        Me.RadioSvc32Jinin02.Size = New System.Drawing.Size(47, 16)
        Me.RadioSvc32Jinin02.TabIndex = 1
        Me.RadioSvc32Jinin02.TabStop = True
        Me.RadioSvc32Jinin02.Text = "Ⅱ型"
        Me.RadioSvc32Jinin02.UseVisualStyleBackColor = True
        '
        'RadioSvc32Jinin03
        '
        Me.RadioSvc32Jinin03.AutoSize = True
        Me.RadioSvc32Jinin03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc32Jinin03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc32Jinin03.Location = New System.Drawing.Point(9, 58)
        Me.RadioSvc32Jinin03.Name = "RadioSvc32Jinin03"
        Me.RadioSvc32Jinin03.Size = New System.Drawing.Size(47, 16)
        Me.RadioSvc32Jinin03.TabIndex = 2
        Me.RadioSvc32Jinin03.TabStop = True
        Me.RadioSvc32Jinin03.Text = "Ⅲ型"
        Me.RadioSvc32Jinin03.UseVisualStyleBackColor = True
        '
        'RadioSvc32Jinin01
        '
        Me.RadioSvc32Jinin01.AutoSize = True
        Me.RadioSvc32Jinin01.Checked = True
        Me.RadioSvc32Jinin01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc32Jinin01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc32Jinin01.Location = New System.Drawing.Point(9, 18)
        Me.RadioSvc32Jinin01.Name = "RadioSvc32Jinin01"
        Me.RadioSvc32Jinin01.Size = New System.Drawing.Size(47, 16)
        Me.RadioSvc32Jinin01.TabIndex = 0
        Me.RadioSvc32Jinin01.TabStop = True
    End Sub

End Class
