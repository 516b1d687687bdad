Partial Class FormService
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''設計サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormService))
        '
        'Label4
        '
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
        Me.Panel2.Controls.Add(Me.LabelJigyosyaName)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.ShapeContainer1)
        Me.Panel2.Location = New System.Drawing.Point(145, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(850, 58)
        Me.Panel2.TabIndex = 1
        '
        'LabelJigyosyaName
        '
        Me.LabelJigyosyaName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyosyaName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyosyaName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyosyaName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelJigyosyaName.Location = New System.Drawing.Point(85, 17)
        Me.LabelJigyosyaName.Name = "LabelJigyosyaName"
        Me.LabelJigyosyaName.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LabelJigyosyaName.Size = New System.Drawing.Size(740, 25)
        Me.LabelJigyosyaName.TabIndex = 2
        Me.LabelJigyosyaName.Text = "新規作成"
        Me.LabelJigyosyaName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(20, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "事業者"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(850, 58)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RectangleShape2.BorderWidth = 2
        Me.RectangleShape2.CornerRadius = 10
        Me.RectangleShape2.Enabled = False
        Me.RectangleShape2.Location = New System.Drawing.Point(2, 2)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(845, 54)
        '
        'GroupKijunGaitou
        '
        Me.GroupKijunGaitou.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupKijunGaitou.BackColor = System.Drawing.Color.Beige
        Me.GroupKijunGaitou.Controls.Add(Me.CheckKijunGaitou)
        Me.GroupKijunGaitou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupKijunGaitou.ForeColor = System.Drawing.Color.Navy
        Me.GroupKijunGaitou.Location = New System.Drawing.Point(790, 70)
        Me.GroupKijunGaitou.Name = "GroupKijunGaitou"
        Me.GroupKijunGaitou.Size = New System.Drawing.Size(128, 100)
        Me.GroupKijunGaitou.TabIndex = 4
        Me.GroupKijunGaitou.TabStop = False
        Me.GroupKijunGaitou.Text = "基準該当"
        '
        'CheckKijunGaitou
        '
        Me.CheckKijunGaitou.AutoSize = True
        Me.CheckKijunGaitou.BackColor = System.Drawing.Color.Beige
        Me.CheckKijunGaitou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckKijunGaitou.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckKijunGaitou.Location = New System.Drawing.Point(15, 43)
        Me.CheckKijunGaitou.Name = "CheckKijunGaitou"
        Me.CheckKijunGaitou.Size = New System.Drawing.Size(72, 16)
        Me.CheckKijunGaitou.TabIndex = 0
        Me.CheckKijunGaitou.Text = "基準該当"
        Me.CheckKijunGaitou.UseVisualStyleBackColor = False
        '
        'GroupSvc33Sisetu
        '
        Me.GroupSvc33Sisetu.Controls.Add(Me.RadioSvc33Sisetu2)
        Me.GroupSvc33Sisetu.Controls.Add(Me.RadioSvc33Sisetu1)
        Me.GroupSvc33Sisetu.ForeColor = System.Drawing.Color.Black
        Me.GroupSvc33Sisetu.Location = New System.Drawing.Point(5, 6)
        Me.GroupSvc33Sisetu.Name = "GroupSvc33Sisetu"
        Me.GroupSvc33Sisetu.Size = New System.Drawing.Size(230, 64)
        Me.GroupSvc33Sisetu.TabIndex = 0
        Me.GroupSvc33Sisetu.TabStop = False
        Me.GroupSvc33Sisetu.Text = "施設区分"
        '
        'RadioSvc33Sisetu1
        '
        Me.RadioSvc33Sisetu1.AutoSize = True
        Me.RadioSvc33Sisetu1.Checked = True
        Me.RadioSvc33Sisetu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc33Sisetu1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc33Sisetu1.Location = New System.Drawing.Point(8, 18)
        Me.RadioSvc33Sisetu1.Name = "RadioSvc33Sisetu1"
        Me.RadioSvc33Sisetu1.Size = New System.Drawing.Size(59, 16)
        Me.RadioSvc33Sisetu1.TabIndex = 0
        Me.RadioSvc33Sisetu1.TabStop = True
        Me.RadioSvc33Sisetu1.Text = "包括型"
        Me.RadioSvc33Sisetu1.UseVisualStyleBackColor = True
        '
        'RadioSvc33Sisetu2
        '
        Me.RadioSvc33Sisetu2.AutoSize = True
        Me.RadioSvc33Sisetu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvc33Sisetu2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvc33Sisetu2.Location = New System.Drawing.Point(8, 38)
        Me.RadioSvc33Sisetu2.Name = "RadioSvc33Sisetu2"
        Me.RadioSvc33Sisetu2.Size = New System.Drawing.Size(131, 16)
        Me.RadioSvc33Sisetu2.TabIndex = 1
        Me.RadioSvc33Sisetu2.Text = "外部サービス利用型"
        Me.RadioSvc33Sisetu2.UseVisualStyleBackColor = True
        '
        'FormService
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.GroupKijunGaitou)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonBack)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupTihou)
        Me.Controls.Add(Me.GroupServiceCD)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormService"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormService"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGridMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupServiceCD.ResumeLayout(False)
        Me.GroupServiceCD.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupService.ResumeLayout(False)
        Me.PanelSyoguuGensan.ResumeLayout(False)
        Me.PanelSyoguuGensan.PerformLayout()
        CType(Me.NumUDSyoguGensan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSyoguuKaizen.ResumeLayout(False)
        Me.PanelSyoguuKaizen.PerformLayout()
        Me.PanelFukusiSenmon.ResumeLayout(False)
        Me.PanelFukusiSenmon.PerformLayout()
        Me.PanelTokuteiJigyo.ResumeLayout(False)
        Me.PanelTokuteiJigyo.PerformLayout()
        Me.PanelSiCyoukaku.ResumeLayout(False)
        Me.PanelSiCyoukaku.PerformLayout()
        Me.PanelJinKetu.ResumeLayout(False)
        Me.PanelJinKetu.PerformLayout()
        Me.PanelTeiChou.ResumeLayout(False)
        Me.PanelTeiChou.PerformLayout()
        Me.GroupGekihen.ResumeLayout(False)
        Me.GroupGekihen.PerformLayout()
        CType(Me.GcNumberIkouAntei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberGekihen80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberGekihen90, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupHosokuKyufu.ResumeLayout(False)
        Me.GroupYatin.ResumeLayout(False)
        Me.GroupYatin.PerformLayout()
        CType(Me.GcNumberYatin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupKounetu.ResumeLayout(False)
        Me.GroupKounetu.PerformLayout()
        CType(Me.GcNumberLightMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberLightDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupSyoku.ResumeLayout(False)
        Me.GroupSyoku.PerformLayout()
        CType(Me.GcNumberFoodDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberSupper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberLunch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberBreakfast, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupSyougaiSisetu.ResumeLayout(False)
        Me.GroupSvcRiyoTeiin.ResumeLayout(False)
        Me.GroupSvcRiyoTeiin.PerformLayout()
        CType(Me.GcNumberSvcRiyoTeiin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupYakanSien.ResumeLayout(False)
        Me.GroupYakanSien.PerformLayout()
        CType(Me.GcNumberYakanSien, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSvc94.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.PanelSvc93.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.PanelSvc92.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.PanelSvc91.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.PanelSvc86.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.PanelSvc85.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.PanelSvc84.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.PanelSvc83.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.PanelSvc82.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.PanelSvc81.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.PanelSvc46.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupSvc46Sisetu.ResumeLayout(False)
        Me.GroupSvc46Sisetu.PerformLayout()
        Me.GroupSvc46Jinin.ResumeLayout(False)
        Me.GroupSvc46Jinin.PerformLayout()
        Me.PanelSvc45.ResumeLayout(False)
        Me.GroupSvc45Kibo.ResumeLayout(False)
        Me.GroupSvc45Kibo.PerformLayout()
        Me.GroupSvc45Jinin.ResumeLayout(False)
        Me.GroupSvc45Jinin.PerformLayout()
        Me.PanelSvc44.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.PanelSvc43.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.PanelSvc42.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.PanelSvc41.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.PanelSvc33.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.PanelSvc32.ResumeLayout(False)
        Me.GroupSvc32Kibo.ResumeLayout(False)
        Me.GroupSvc32Kibo.PerformLayout()
        Me.GroupSvc32Jinin.ResumeLayout(False)
        Me.GroupSvc32Jinin.PerformLayout()
        Me.PanelSvc31.ResumeLayout(False)
        Me.GroupSvc31Kibo.ResumeLayout(False)
        Me.GroupSvc31Kibo.PerformLayout()
        Me.GroupSvc31Jinin.ResumeLayout(False)
        Me.GroupSvc31Jinin.PerformLayout()
        Me.PanelSvc24.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.PanelSvc23.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.PanelEiyouHaiti.ResumeLayout(False)
        Me.PanelEiyouHaiti.PerformLayout()
        Me.PanelSvc22.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupTihou.ResumeLayout(False)
        Me.GroupTihou.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.GcMaskTel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextJigyosyaKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextJigyosyaName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupKijunGaitou.ResumeLayout(False)
        Me.GroupKijunGaitou.PerformLayout()
        Me.GroupSvc33Sisetu.ResumeLayout(False)
        Me.GroupSvc33Sisetu.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


End Class
