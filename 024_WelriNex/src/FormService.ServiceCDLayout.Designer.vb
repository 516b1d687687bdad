Partial Class FormService
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'GroupServiceCD
        '
        Me.GroupServiceCD.Controls.Add(Me.RadioService11)
        Me.GroupServiceCD.Controls.Add(Me.Label8)
        Me.GroupServiceCD.Controls.Add(Me.Label7)
        Me.GroupServiceCD.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupServiceCD.ForeColor = System.Drawing.Color.Navy
        Me.GroupServiceCD.Location = New System.Drawing.Point(10, 250)
        Me.GroupServiceCD.Name = "GroupServiceCD"
        Me.GroupServiceCD.Size = New System.Drawing.Size(985, 153)
        Me.GroupServiceCD.TabIndex = 6
        Me.GroupServiceCD.TabStop = False
        Me.GroupServiceCD.Text = "サービス種類"
        '
        'RadioService54
        '
        Me.RadioService54.AutoSize = True
        Me.RadioService54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService54.Location = New System.Drawing.Point(581, 91)
        Me.RadioService54.Name = "RadioService54"
        Me.RadioService54.Size = New System.Drawing.Size(113, 16)
        Me.RadioService54.TabIndex = 25
        Me.RadioService54.Text = "54：地域定着支援"
        Me.RadioService54.UseVisualStyleBackColor = True
        Me.RadioService54.Visible = False
        '
        'RadioService53
        '
        Me.RadioService53.AutoSize = True
        Me.RadioService53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService53.Location = New System.Drawing.Point(581, 71)
        Me.RadioService53.Name = "RadioService53"
        Me.RadioService53.Size = New System.Drawing.Size(113, 16)
        Me.RadioService53.TabIndex = 24
        Me.RadioService53.Text = "53：地域移行支援"
        Me.RadioService53.UseVisualStyleBackColor = True
        Me.RadioService53.Visible = False
        '
        'RadioService52
        '
        Me.RadioService52.AutoSize = True
        Me.RadioService52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService52.Location = New System.Drawing.Point(581, 51)
        Me.RadioService52.Name = "RadioService52"
        Me.RadioService52.Size = New System.Drawing.Size(113, 16)
        Me.RadioService52.TabIndex = 23
        Me.RadioService52.Text = "52：計画相談支援"
        Me.RadioService52.UseVisualStyleBackColor = True
        '
        'RadioService15
        '
        Me.RadioService15.AutoSize = True
        Me.RadioService15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService15.Location = New System.Drawing.Point(9, 111)
        Me.RadioService15.Name = "RadioService15"
        Me.RadioService15.Size = New System.Drawing.Size(89, 16)
        Me.RadioService15.TabIndex = 5
        Me.RadioService15.Text = "15：同行援護"
        Me.RadioService15.UseVisualStyleBackColor = True
        '
        'RadioService95
        '
        Me.RadioService95.AutoSize = True
        Me.RadioService95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService95.Location = New System.Drawing.Point(854, 111)
        Me.RadioService95.Name = "RadioService95"
        Me.RadioService95.Size = New System.Drawing.Size(113, 16)
        Me.RadioService95.TabIndex = 37
        Me.RadioService95.Text = "95：旧知的通勤寮"
        Me.RadioService95.UseVisualStyleBackColor = True
        '
        'RadioService94
        '
        Me.RadioService94.AutoSize = True
        Me.RadioService94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService94.Location = New System.Drawing.Point(854, 91)
        Me.RadioService94.Name = "RadioService94"
        Me.RadioService94.Size = New System.Drawing.Size(125, 16)
        Me.RadioService94.TabIndex = 36
        Me.RadioService94.Text = "94：旧知的通所授産"
        Me.RadioService94.UseVisualStyleBackColor = True
        '
        'RadioService93
        '
        Me.RadioService93.AutoSize = True
        Me.RadioService93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService93.Location = New System.Drawing.Point(854, 71)
        Me.RadioService93.Name = "RadioService93"
        Me.RadioService93.Size = New System.Drawing.Size(125, 16)
        Me.RadioService93.TabIndex = 35
        Me.RadioService93.Text = "93：旧知的入所授産"
        Me.RadioService93.UseVisualStyleBackColor = True
        '
        'RadioService92
        '
        Me.RadioService92.AutoSize = True
        Me.RadioService92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService92.Location = New System.Drawing.Point(854, 51)
        Me.RadioService92.Name = "RadioService92"
        Me.RadioService92.Size = New System.Drawing.Size(125, 16)
        Me.RadioService92.TabIndex = 34
        Me.RadioService92.Text = "92：旧知的通所更生"
        Me.RadioService92.UseVisualStyleBackColor = True
        '
        'RadioService86
        '
        Me.RadioService86.AutoSize = True
        Me.RadioService86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService86.Location = New System.Drawing.Point(721, 131)
        Me.RadioService86.Name = "RadioService86"
        Me.RadioService86.Size = New System.Drawing.Size(125, 16)
        Me.RadioService86.TabIndex = 32
        Me.RadioService86.Text = "86：旧身体通所授産"
        Me.RadioService86.UseVisualStyleBackColor = True
        '
        'RadioService85
        '
        Me.RadioService85.AutoSize = True
        Me.RadioService85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService85.Location = New System.Drawing.Point(721, 111)
        Me.RadioService85.Name = "RadioService85"
        Me.RadioService85.Size = New System.Drawing.Size(125, 16)
        Me.RadioService85.TabIndex = 31
        Me.RadioService85.Text = "85：旧身体入所授産"
        Me.RadioService85.UseVisualStyleBackColor = True
        '
        'RadioService84
        '
        Me.RadioService84.AutoSize = True
        Me.RadioService84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService84.Location = New System.Drawing.Point(721, 91)
        Me.RadioService84.Name = "RadioService84"
        Me.RadioService84.Size = New System.Drawing.Size(125, 16)
        Me.RadioService84.TabIndex = 30
        Me.RadioService84.Text = "84：旧身体通所療護"
        Me.RadioService84.UseVisualStyleBackColor = True
        '
        'RadioService83
        '
        Me.RadioService83.AutoSize = True
        Me.RadioService83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService83.Location = New System.Drawing.Point(721, 71)
        Me.RadioService83.Name = "RadioService83"
        Me.RadioService83.Size = New System.Drawing.Size(125, 16)
        Me.RadioService83.TabIndex = 29
        Me.RadioService83.Text = "83：旧身体入所療護"
        Me.RadioService83.UseVisualStyleBackColor = True
        '
        'RadioService82
        '
        Me.RadioService82.AutoSize = True
        Me.RadioService82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService82.Location = New System.Drawing.Point(721, 51)
        Me.RadioService82.Name = "RadioService82"
        Me.RadioService82.Size = New System.Drawing.Size(125, 16)
        Me.RadioService82.TabIndex = 28
        Me.RadioService82.Text = "82：旧身体通所更生"
        Me.RadioService82.UseVisualStyleBackColor = True
        '
        'RadioService91
        '
        Me.RadioService91.AutoSize = True
        Me.RadioService91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService91.Location = New System.Drawing.Point(854, 31)
        Me.RadioService91.Name = "RadioService91"
        Me.RadioService91.Size = New System.Drawing.Size(125, 16)
        Me.RadioService91.TabIndex = 33
        Me.RadioService91.Text = "91：旧知的入所更生"
        Me.RadioService91.UseVisualStyleBackColor = True
        '
        'RadioService81
        '
        Me.RadioService81.AutoSize = True
        Me.RadioService81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService81.Location = New System.Drawing.Point(721, 31)
        Me.RadioService81.Name = "RadioService81"
        Me.RadioService81.Size = New System.Drawing.Size(125, 16)
        Me.RadioService81.TabIndex = 27
        Me.RadioService81.Text = "81：旧身体入所更生"
        Me.RadioService81.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Beige
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(719, 15)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(125, 12)
        Me.Label24.TabIndex = 26
        Me.Label24.Text = "＜旧施設訓練等支援＞"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Beige
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(579, 15)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(134, 12)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "＜ｻｰﾋﾞｽ利用計画作成＞"
        '
        'RadioService51
        '
        Me.RadioService51.AutoSize = True
        Me.RadioService51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService51.Location = New System.Drawing.Point(581, 31)
        Me.RadioService51.Name = "RadioService51"
        Me.RadioService51.Size = New System.Drawing.Size(89, 16)
        Me.RadioService51.TabIndex = 22
        Me.RadioService51.Text = "51：相談支援"
        Me.RadioService51.UseVisualStyleBackColor = True
        '
        'RadioService46
        '
        Me.RadioService46.AutoSize = True
        Me.RadioService46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService46.Location = New System.Drawing.Point(402, 91)
        Me.RadioService46.Name = "RadioService46"
        Me.RadioService46.Size = New System.Drawing.Size(146, 16)
        Me.RadioService46.TabIndex = 20
        Me.RadioService46.Text = "46：就労継続支援（Ｂ型）"
        Me.RadioService46.UseVisualStyleBackColor = True
        '
        'RadioService44
        '
        Me.RadioService44.AutoSize = True
        Me.RadioService44.Enabled = False
        Me.RadioService44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService44.Location = New System.Drawing.Point(402, 51)
        Me.RadioService44.Name = "RadioService44"
        Me.RadioService44.Size = New System.Drawing.Size(173, 16)
        Me.RadioService44.TabIndex = 18
        Me.RadioService44.Text = "44：就労移行支援（養成施設）"
        Me.RadioService44.UseVisualStyleBackColor = True
        Me.RadioService44.Visible = False
        '
        'RadioService43
        '
        Me.RadioService43.AutoSize = True
        Me.RadioService43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService43.Location = New System.Drawing.Point(402, 31)
        Me.RadioService43.Name = "RadioService43"
        Me.RadioService43.Size = New System.Drawing.Size(113, 16)
        Me.RadioService43.TabIndex = 17
        Me.RadioService43.Text = "43：就労移行支援"
        Me.RadioService43.UseVisualStyleBackColor = True
        '
        'RadioService32
        '
        Me.RadioService32.AutoSize = True
        Me.RadioService32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService32.Location = New System.Drawing.Point(128, 131)
        Me.RadioService32.Name = "RadioService32"
        Me.RadioService32.Size = New System.Drawing.Size(113, 16)
        Me.RadioService32.TabIndex = 11
        Me.RadioService32.Text = "32：施設入所支援"
        Me.RadioService32.UseVisualStyleBackColor = True
        '
        'RadioService41
        '
        Me.RadioService41.AutoSize = True
        Me.RadioService41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService41.Location = New System.Drawing.Point(247, 71)
        Me.RadioService41.Name = "RadioService41"
        Me.RadioService41.Size = New System.Drawing.Size(149, 16)
        Me.RadioService41.TabIndex = 15
        Me.RadioService41.Text = "41：自立訓練（機能訓練）"
        Me.RadioService41.UseVisualStyleBackColor = True
        '
        'RadioService34
        '
        Me.RadioService34.AutoSize = True
        Me.RadioService34.Enabled = False
        Me.RadioService34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService34.Location = New System.Drawing.Point(247, 51)
        Me.RadioService34.Name = "RadioService34"
        Me.RadioService34.Size = New System.Drawing.Size(125, 16)
        Me.RadioService34.TabIndex = 14
        Me.RadioService34.Text = "34：宿泊型自立訓練"
        Me.RadioService34.UseVisualStyleBackColor = True
        Me.RadioService34.Visible = False
        '
        'RadioService42
        '
        Me.RadioService42.AutoSize = True
        Me.RadioService42.Enabled = False
        Me.RadioService42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService42.Location = New System.Drawing.Point(247, 91)
        Me.RadioService42.Name = "RadioService42"
        Me.RadioService42.Size = New System.Drawing.Size(149, 16)
        Me.RadioService42.TabIndex = 16
        Me.RadioService42.Text = "42：自立訓練（生活訓練）"
        Me.RadioService42.UseVisualStyleBackColor = True
        Me.RadioService42.Visible = False
        '
        'RadioService33
        '
        Me.RadioService33.AutoSize = True
        Me.RadioService33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService33.Location = New System.Drawing.Point(247, 31)
        Me.RadioService33.Name = "RadioService33"
        Me.RadioService33.Size = New System.Drawing.Size(113, 16)
        Me.RadioService33.TabIndex = 13
        Me.RadioService33.Text = "33：共同生活援助"
        Me.RadioService33.UseVisualStyleBackColor = True
        '
        'RadioService31
        '
        Me.RadioService31.AutoSize = True
        Me.RadioService31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService31.Location = New System.Drawing.Point(128, 111)
        Me.RadioService31.Name = "RadioService31"
        Me.RadioService31.Size = New System.Drawing.Size(113, 16)
        Me.RadioService31.TabIndex = 10
        Me.RadioService31.Text = "31：共同生活介護"
        Me.RadioService31.UseVisualStyleBackColor = True
        '
        'RadioService24
        '
        Me.RadioService24.AutoSize = True
        Me.RadioService24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService24.Location = New System.Drawing.Point(128, 91)
        Me.RadioService24.Name = "RadioService24"
        Me.RadioService24.Size = New System.Drawing.Size(89, 16)
        Me.RadioService24.TabIndex = 9
        Me.RadioService24.Text = "24：短期入所"
        Me.RadioService24.UseVisualStyleBackColor = True
        '
        'RadioService23
        '
        Me.RadioService23.AutoSize = True
        Me.RadioService23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService23.Location = New System.Drawing.Point(128, 71)
        Me.RadioService23.Name = "RadioService23"
        Me.RadioService23.Size = New System.Drawing.Size(87, 16)
        Me.RadioService23.TabIndex = 8
        Me.RadioService23.Text = "23：児童デイ"
        Me.RadioService23.UseVisualStyleBackColor = True
        '
        'RadioService22
        '
        Me.RadioService22.AutoSize = True
        Me.RadioService22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService22.Location = New System.Drawing.Point(128, 51)
        Me.RadioService22.Name = "RadioService22"
        Me.RadioService22.Size = New System.Drawing.Size(89, 16)
        Me.RadioService22.TabIndex = 7
        Me.RadioService22.Text = "22：生活介護"
        Me.RadioService22.UseVisualStyleBackColor = True
        '
        'RadioService21
        '
        Me.RadioService21.AutoSize = True
        Me.RadioService21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService21.Location = New System.Drawing.Point(128, 31)
        Me.RadioService21.Name = "RadioService21"
        Me.RadioService21.Size = New System.Drawing.Size(89, 16)
        Me.RadioService21.TabIndex = 6
        Me.RadioService21.Text = "21：療養介護"
        Me.RadioService21.UseVisualStyleBackColor = True
        Me.RadioService21.Visible = False
        '
        'RadioService14
        '
        Me.RadioService14.AutoSize = True
        Me.RadioService14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService14.Location = New System.Drawing.Point(9, 91)
        Me.RadioService14.Name = "RadioService14"
        Me.RadioService14.Size = New System.Drawing.Size(89, 16)
        Me.RadioService14.TabIndex = 4
        Me.RadioService14.Text = "14：重度包括"
        Me.RadioService14.UseVisualStyleBackColor = True
        Me.RadioService14.Visible = False
        '
        'RadioService45
        '
        Me.RadioService45.AutoSize = True
        Me.RadioService45.Enabled = False
        Me.RadioService45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService45.Location = New System.Drawing.Point(402, 71)
        Me.RadioService45.Name = "RadioService45"
        Me.RadioService45.Size = New System.Drawing.Size(146, 16)
        Me.RadioService45.TabIndex = 19
        Me.RadioService45.Text = "45：就労継続支援（Ａ型）"
        Me.RadioService45.UseVisualStyleBackColor = True
        Me.RadioService45.Visible = False
        '
        'RadioService13
        '
        Me.RadioService13.AutoSize = True
        Me.RadioService13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService13.Location = New System.Drawing.Point(9, 71)
        Me.RadioService13.Name = "RadioService13"
        Me.RadioService13.Size = New System.Drawing.Size(89, 16)
        Me.RadioService13.TabIndex = 3
        Me.RadioService13.Text = "13：行動援護"
        Me.RadioService13.UseVisualStyleBackColor = True
        '
        'RadioService12
        '
        Me.RadioService12.AutoSize = True
        Me.RadioService12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService12.Location = New System.Drawing.Point(9, 51)
        Me.RadioService12.Name = "RadioService12"
        Me.RadioService12.Size = New System.Drawing.Size(113, 16)
        Me.RadioService12.TabIndex = 2
        Me.RadioService12.Text = "12：重度訪問介護"
        Me.RadioService12.UseVisualStyleBackColor = True
        '
        'RadioService11
        '
        Me.RadioService11.AutoSize = True
        Me.RadioService11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService11.Location = New System.Drawing.Point(9, 31)
        Me.RadioService11.Name = "RadioService11"
        Me.RadioService11.Size = New System.Drawing.Size(89, 16)
        Me.RadioService11.TabIndex = 1
        Me.RadioService11.Text = "11：居宅介護"
        Me.RadioService11.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Beige
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(245, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 12)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "＜訓練等給付＞"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Beige
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(7, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 12)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "＜介護給付＞"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox3.BackColor = System.Drawing.Color.Beige
        Me.GroupBox3.Controls.Add(Me.GroupService)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(10, 409)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(985, 240)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "サービスごとの選択・設定項目"
        '
        'GroupService
        '
        Me.GroupService.Controls.Add(Me.PanelSvc33)
        Me.GroupService.Controls.Add(Me.PanelSyoguuGensan)
        Me.GroupService.Controls.Add(Me.PanelSyoguuKaizen)
        Me.GroupService.Controls.Add(Me.PanelFukusiSenmon)
        Me.GroupService.Controls.Add(Me.PanelTokuteiJigyo)
        Me.GroupService.Controls.Add(Me.PanelSiCyoukaku)
        Me.GroupService.Controls.Add(Me.PanelJinKetu)
        Me.GroupService.Controls.Add(Me.PanelTeiChou)
        Me.GroupService.Controls.Add(Me.GroupGekihen)
        Me.GroupService.Controls.Add(Me.GroupHosokuKyufu)
        Me.GroupService.Controls.Add(Me.GroupSyougaiSisetu)
        Me.GroupService.Controls.Add(Me.GroupSvcRiyoTeiin)
        Me.GroupService.Controls.Add(Me.GroupYakanSien)
        Me.GroupService.Controls.Add(Me.PanelSvc94)
        Me.GroupService.Controls.Add(Me.PanelSvc93)
        Me.GroupService.Controls.Add(Me.PanelSvc92)
        Me.GroupService.Controls.Add(Me.PanelSvc91)
        Me.GroupService.Controls.Add(Me.PanelSvc86)
        Me.GroupService.Controls.Add(Me.PanelSvc85)
        Me.GroupService.Controls.Add(Me.PanelSvc84)
        Me.GroupService.Controls.Add(Me.PanelSvc83)
        Me.GroupService.Controls.Add(Me.PanelSvc82)
        Me.GroupService.Controls.Add(Me.PanelSvc81)
        Me.GroupService.Controls.Add(Me.PanelSvc46)
        Me.GroupService.Controls.Add(Me.PanelSvc45)
        Me.GroupService.Controls.Add(Me.PanelSvc44)
        Me.GroupService.Controls.Add(Me.PanelSvc43)
        Me.GroupService.Controls.Add(Me.PanelSvc42)
        Me.GroupService.Controls.Add(Me.PanelSvc41)
        Me.GroupService.Controls.Add(Me.PanelSvc32)
        Me.GroupService.Controls.Add(Me.PanelSvc31)
        Me.GroupService.Controls.Add(Me.PanelSvc24)
        Me.GroupService.Controls.Add(Me.PanelSvc23)
        Me.GroupService.Controls.Add(Me.PanelEiyouHaiti)
        Me.GroupService.Controls.Add(Me.PanelSvc22)
        Me.GroupService.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupService.ForeColor = System.Drawing.Color.Navy
        Me.GroupService.Location = New System.Drawing.Point(12, 18)
        Me.GroupService.Name = "GroupService"
        Me.GroupService.Size = New System.Drawing.Size(962, 212)
        Me.GroupService.TabIndex = 0
        Me.GroupService.TabStop = False
        Me.GroupService.Text = "11：居宅介護"
        '
        'PanelSyoguuGensan
        '
        Me.PanelSyoguuGensan.Controls.Add(Me.NumUDSyoguGensan)
        Me.PanelSyoguuGensan.Controls.Add(Me.Label21)
        Me.PanelSyoguuGensan.Controls.Add(Me.Label11)
        Me.PanelSyoguuGensan.Location = New System.Drawing.Point(807, 181)
        Me.PanelSyoguuGensan.Name = "PanelSyoguuGensan"
        Me.PanelSyoguuGensan.Size = New System.Drawing.Size(119, 25)
        Me.PanelSyoguuGensan.TabIndex = 34
        '
        'NumUDSyoguGensan
        '
        Me.NumUDSyoguGensan.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumUDSyoguGensan.BackColor = System.Drawing.SystemColors.Window
        Me.NumUDSyoguGensan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumUDSyoguGensan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumUDSyoguGensan.Location = New System.Drawing.Point(40, 3)
        Me.NumUDSyoguGensan.Name = "NumUDSyoguGensan"
        Me.NumUDSyoguGensan.Size = New System.Drawing.Size(50, 20)
        Me.NumUDSyoguGensan.TabIndex = 1
        Me.NumUDSyoguGensan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Beige
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(96, 7)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 12)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "％"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Beige
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(5, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 12)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "減算"
        '
        'PanelSyoguuKaizen
        '
        Me.PanelSyoguuKaizen.BackColor = System.Drawing.Color.Beige
        Me.PanelSyoguuKaizen.Controls.Add(Me.ComboSyoguuKaizen)
        Me.PanelSyoguuKaizen.Controls.Add(Me.LabelSyogu)
        Me.PanelSyoguuKaizen.Location = New System.Drawing.Point(551, 181)
        Me.PanelSyoguuKaizen.Name = "PanelSyoguuKaizen"
        Me.PanelSyoguuKaizen.Size = New System.Drawing.Size(250, 25)
        Me.PanelSyoguuKaizen.TabIndex = 33
        '
        'ComboSyoguuKaizen
        '
        Me.ComboSyoguuKaizen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboSyoguuKaizen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSyoguuKaizen.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboSyoguuKaizen.FormattingEnabled = True
        Me.ComboSyoguuKaizen.Location = New System.Drawing.Point(124, 3)
        Me.ComboSyoguuKaizen.Name = "ComboSyoguuKaizen"
        Me.ComboSyoguuKaizen.Size = New System.Drawing.Size(120, 20)
        Me.ComboSyoguuKaizen.TabIndex = 1
        '
        'LabelSyogu
        '
        Me.LabelSyogu.AutoSize = True
        Me.LabelSyogu.BackColor = System.Drawing.Color.Beige
        Me.LabelSyogu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSyogu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSyogu.Location = New System.Drawing.Point(5, 7)
        Me.LabelSyogu.Name = "LabelSyogu"
        Me.LabelSyogu.Size = New System.Drawing.Size(113, 12)
        Me.LabelSyogu.TabIndex = 0
        Me.LabelSyogu.Text = "処遇改善助成の有無"
        '
        'PanelFukusiSenmon
        '
        Me.PanelFukusiSenmon.BackColor = System.Drawing.Color.Beige
        Me.PanelFukusiSenmon.Controls.Add(Me.ComboFukusiSenmon)
        Me.PanelFukusiSenmon.Controls.Add(Me.Label13)
        Me.PanelFukusiSenmon.Location = New System.Drawing.Point(399, 181)
        Me.PanelFukusiSenmon.Name = "PanelFukusiSenmon"
        Me.PanelFukusiSenmon.Size = New System.Drawing.Size(262, 25)
        Me.PanelFukusiSenmon.TabIndex = 32
        '
        'ComboFukusiSenmon
        '
        Me.ComboFukusiSenmon.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboFukusiSenmon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFukusiSenmon.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboFukusiSenmon.FormattingEnabled = True
        Me.ComboFukusiSenmon.Location = New System.Drawing.Point(136, 3)
        Me.ComboFukusiSenmon.Name = "ComboFukusiSenmon"
        Me.ComboFukusiSenmon.Size = New System.Drawing.Size(120, 20)
        Me.ComboFukusiSenmon.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Beige
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(5, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(125, 12)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "福祉専門職員配置加算"
        '
        'PanelTokuteiJigyo
        '
        Me.PanelTokuteiJigyo.Controls.Add(Me.ComboTokuteiJigyo)
        Me.PanelTokuteiJigyo.Controls.Add(Me.Label26)
        Me.PanelTokuteiJigyo.Location = New System.Drawing.Point(281, 181)
        Me.PanelTokuteiJigyo.Name = "PanelTokuteiJigyo"
        Me.PanelTokuteiJigyo.Size = New System.Drawing.Size(226, 25)
        Me.PanelTokuteiJigyo.TabIndex = 31
        '
        'ComboTokuteiJigyo
        '
        Me.ComboTokuteiJigyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboTokuteiJigyo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTokuteiJigyo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboTokuteiJigyo.FormattingEnabled = True
        Me.ComboTokuteiJigyo.Location = New System.Drawing.Point(100, 3)
        Me.ComboTokuteiJigyo.Name = "ComboTokuteiJigyo"
        Me.ComboTokuteiJigyo.Size = New System.Drawing.Size(120, 20)
        Me.ComboTokuteiJigyo.TabIndex = 1
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Beige
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(5, 7)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(89, 12)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "特定事業所加算"
        '
        'PanelSiCyoukaku
        '
        Me.PanelSiCyoukaku.Controls.Add(Me.CheckSiCyoukaku)
        Me.PanelSiCyoukaku.Location = New System.Drawing.Point(230, 181)
        Me.PanelSiCyoukaku.Name = "PanelSiCyoukaku"
        Me.PanelSiCyoukaku.Size = New System.Drawing.Size(137, 25)
        Me.PanelSiCyoukaku.TabIndex = 30
        '
        'CheckSiCyoukaku
        '
        Me.CheckSiCyoukaku.AutoSize = True
        Me.CheckSiCyoukaku.BackColor = System.Drawing.Color.Beige
        Me.CheckSiCyoukaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckSiCyoukaku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckSiCyoukaku.Location = New System.Drawing.Point(5, 5)
        Me.CheckSiCyoukaku.Name = "CheckSiCyoukaku"
        Me.CheckSiCyoukaku.Size = New System.Drawing.Size(126, 16)
        Me.CheckSiCyoukaku.TabIndex = 0
        Me.CheckSiCyoukaku.Text = "視覚・聴覚支援加算"
        Me.CheckSiCyoukaku.UseVisualStyleBackColor = False
        '
        'PanelJinKetu
        '
        Me.PanelJinKetu.Controls.Add(Me.CheckJinKetu)
        Me.PanelJinKetu.Location = New System.Drawing.Point(182, 181)
        Me.PanelJinKetu.Name = "PanelJinKetu"
        Me.PanelJinKetu.Size = New System.Drawing.Size(83, 25)
        Me.PanelJinKetu.TabIndex = 29
        '
        'CheckJinKetu
        '
        Me.CheckJinKetu.AutoSize = True
        Me.CheckJinKetu.BackColor = System.Drawing.Color.Beige
        Me.CheckJinKetu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckJinKetu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckJinKetu.Location = New System.Drawing.Point(5, 5)
        Me.CheckJinKetu.Name = "CheckJinKetu"
        Me.CheckJinKetu.Size = New System.Drawing.Size(72, 16)
        Me.CheckJinKetu.TabIndex = 0
        Me.CheckJinKetu.Text = "人員欠如"
        Me.CheckJinKetu.UseVisualStyleBackColor = False
        '
        'PanelTeiChou
        '
        Me.PanelTeiChou.Controls.Add(Me.CheckTeiChou)
        Me.PanelTeiChou.Location = New System.Drawing.Point(134, 181)
        Me.PanelTeiChou.Name = "PanelTeiChou"
        Me.PanelTeiChou.Size = New System.Drawing.Size(83, 25)
        Me.PanelTeiChou.TabIndex = 28
        '
        'CheckTeiChou
        '
        Me.CheckTeiChou.AutoSize = True
        Me.CheckTeiChou.BackColor = System.Drawing.Color.Beige
        Me.CheckTeiChou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckTeiChou.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckTeiChou.Location = New System.Drawing.Point(5, 5)
        Me.CheckTeiChou.Name = "CheckTeiChou"
        Me.CheckTeiChou.Size = New System.Drawing.Size(72, 16)
        Me.CheckTeiChou.TabIndex = 0
        Me.CheckTeiChou.Text = "定員超過"
        Me.CheckTeiChou.UseVisualStyleBackColor = False
        '
        'GroupGekihen
        '
        Me.GroupGekihen.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.GroupGekihen.Controls.Add(Me.LabelIkouAnteiUnit)
        Me.GroupGekihen.Controls.Add(Me.GcNumberIkouAntei)
        Me.GroupGekihen.Controls.Add(Me.LabelIkouAntei)
        Me.GroupGekihen.Controls.Add(Me.LabelGekihen80Unit)
        Me.GroupGekihen.Controls.Add(Me.Label23)
        Me.GroupGekihen.Controls.Add(Me.LabelGekihen80)
        Me.GroupGekihen.Controls.Add(Me.GcNumberGekihen80)
        Me.GroupGekihen.Controls.Add(Me.GcNumberGekihen90)
        Me.GroupGekihen.Controls.Add(Me.LabelGekihen90)
        Me.GroupGekihen.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupGekihen.ForeColor = System.Drawing.Color.Purple
        Me.GroupGekihen.Location = New System.Drawing.Point(879, 18)
        Me.GroupGekihen.Name = "GroupGekihen"
        Me.GroupGekihen.Size = New System.Drawing.Size(77, 153)
        Me.GroupGekihen.TabIndex = 26
        Me.GroupGekihen.TabStop = False
        Me.GroupGekihen.Text = "運営安定化"
        '
        'LabelIkouAnteiUnit
        '
        Me.LabelIkouAnteiUnit.AutoSize = True
        Me.LabelIkouAnteiUnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LabelIkouAnteiUnit.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelIkouAnteiUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIkouAnteiUnit.Location = New System.Drawing.Point(40, 125)
        Me.LabelIkouAnteiUnit.Name = "LabelIkouAnteiUnit"
        Me.LabelIkouAnteiUnit.Size = New System.Drawing.Size(29, 12)
        Me.LabelIkouAnteiUnit.TabIndex = 8
        Me.LabelIkouAnteiUnit.Text = "単位"
        '
        'GcNumberIkouAntei
        '
        Me.GcNumberIkouAntei.BackColor = System.Drawing.Color.White
        Me.GcNumberIkouAntei.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumberIkouAntei.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberIkouAntei.DropDown.AllowDrop = False
        Me.GcNumberIkouAntei.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberIkouAntei.Fields.IntegerPart.MaxDigits = 4
        Me.GcNumberIkouAntei.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberIkouAntei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberIkouAntei.HighlightText = True
        Me.GcNumberIkouAntei.Location = New System.Drawing.Point(29, 101)
        Me.GcNumberIkouAntei.Name = "GcNumberIkouAntei"
        Me.GcNumberIkouAntei.Size = New System.Drawing.Size(40, 21)
        Me.GcNumberIkouAntei.TabIndex = 7
        Me.GcNumberIkouAntei.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.GcNumberIkouAntei.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'LabelIkouAntei
        '
        Me.LabelIkouAntei.AutoSize = True
        Me.LabelIkouAntei.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LabelIkouAntei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelIkouAntei.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIkouAntei.Location = New System.Drawing.Point(31, 84)
        Me.LabelIkouAntei.Name = "LabelIkouAntei"
        Me.LabelIkouAntei.Size = New System.Drawing.Size(41, 12)
        Me.LabelIkouAntei.TabIndex = 6
        Me.LabelIkouAntei.Text = "移行時"
        '
        'LabelGekihen80Unit
        '
        Me.LabelGekihen80Unit.AutoSize = True
        Me.LabelGekihen80Unit.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LabelGekihen80Unit.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGekihen80Unit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelGekihen80Unit.Location = New System.Drawing.Point(31, 125)
        Me.LabelGekihen80Unit.Name = "LabelGekihen80Unit"
        Me.LabelGekihen80Unit.Size = New System.Drawing.Size(29, 12)
        Me.LabelGekihen80Unit.TabIndex = 5
        Me.LabelGekihen80Unit.Text = "単位"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(31, 59)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 12)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "単位"
        '
        'LabelGekihen80
        '
        Me.LabelGekihen80.AutoSize = True
        Me.LabelGekihen80.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LabelGekihen80.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGekihen80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelGekihen80.Location = New System.Drawing.Point(15, 84)
        Me.LabelGekihen80.Name = "LabelGekihen80"
        Me.LabelGekihen80.Size = New System.Drawing.Size(45, 12)
        Me.LabelGekihen80.TabIndex = 3
        Me.LabelGekihen80.Text = "激変８０"
        '
        'GcNumberGekihen80
        '
        Me.GcNumberGekihen80.BackColor = System.Drawing.Color.White
        Me.GcNumberGekihen80.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumberGekihen80.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberGekihen80.DropDown.AllowDrop = False
        Me.GcNumberGekihen80.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberGekihen80.Fields.IntegerPart.MaxDigits = 4
        Me.GcNumberGekihen80.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberGekihen80.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberGekihen80.HighlightText = True
        Me.GcNumberGekihen80.Location = New System.Drawing.Point(17, 101)
        Me.GcNumberGekihen80.Name = "GcNumberGekihen80"
        Me.GcNumberGekihen80.Size = New System.Drawing.Size(40, 21)
        Me.GcNumberGekihen80.TabIndex = 4
        Me.GcNumberGekihen80.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.GcNumberGekihen80.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'GcNumberGekihen90
        '
        Me.GcNumberGekihen90.BackColor = System.Drawing.Color.White
        Me.GcNumberGekihen90.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumberGekihen90.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberGekihen90.DropDown.AllowDrop = False
        Me.GcNumberGekihen90.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberGekihen90.Fields.IntegerPart.MaxDigits = 4
        Me.GcNumberGekihen90.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberGekihen90.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberGekihen90.HighlightText = True
        Me.GcNumberGekihen90.Location = New System.Drawing.Point(17, 35)
        Me.GcNumberGekihen90.Name = "GcNumberGekihen90"
        Me.GcNumberGekihen90.Size = New System.Drawing.Size(40, 21)
        Me.GcNumberGekihen90.TabIndex = 1
        Me.GcNumberGekihen90.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.GcNumberGekihen90.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'LabelGekihen90
        '
        Me.LabelGekihen90.AutoSize = True
        Me.LabelGekihen90.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LabelGekihen90.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelGekihen90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelGekihen90.Location = New System.Drawing.Point(15, 18)
        Me.LabelGekihen90.Name = "LabelGekihen90"
        Me.LabelGekihen90.Size = New System.Drawing.Size(45, 12)
        Me.LabelGekihen90.TabIndex = 0
        Me.LabelGekihen90.Text = "激変９０"
        '
        'GroupHosokuKyufu
        '
        Me.GroupHosokuKyufu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupHosokuKyufu.Controls.Add(Me.GroupYatin)
        Me.GroupHosokuKyufu.Controls.Add(Me.GroupKounetu)
        Me.GroupHosokuKyufu.Controls.Add(Me.GroupSyoku)
        Me.GroupHosokuKyufu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupHosokuKyufu.ForeColor = System.Drawing.Color.Maroon
        Me.GroupHosokuKyufu.Location = New System.Drawing.Point(551, 18)
        Me.GroupHosokuKyufu.Name = "GroupHosokuKyufu"
        Me.GroupHosokuKyufu.Size = New System.Drawing.Size(322, 153)
        Me.GroupHosokuKyufu.TabIndex = 25
        Me.GroupHosokuKyufu.TabStop = False
        Me.GroupHosokuKyufu.Text = "特定障害者特別給付費（補足給付）対象費用"
        '
        'GroupYatin
        '
        Me.GroupYatin.Controls.Add(Me.Label29)
        Me.GroupYatin.Controls.Add(Me.Label28)
        Me.GroupYatin.Controls.Add(Me.GcNumberYatin)
        Me.GroupYatin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupYatin.Location = New System.Drawing.Point(10, 133)
        Me.GroupYatin.Name = "GroupYatin"
        Me.GroupYatin.Size = New System.Drawing.Size(302, 43)
        Me.GroupYatin.TabIndex = 2
        Me.GroupYatin.TabStop = False
        Me.GroupYatin.Text = "家賃"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(21, 19)
        Me.Label29.Name = "Label29"
    End Sub

End Class
