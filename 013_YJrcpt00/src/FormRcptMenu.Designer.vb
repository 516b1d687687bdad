<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRcptMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRcptMenu))
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelJigyoCD = New System.Windows.Forms.Label
        Me.ComboJigyoMei = New System.Windows.Forms.ComboBox
        Me.GroupJisseki = New System.Windows.Forms.GroupBox
        Me.ButtonJisseki = New System.Windows.Forms.Button
        Me.GroupKaigoKunren = New System.Windows.Forms.GroupBox
        Me.ButtonKyufuSeikyu = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.ButtonSeikyuInput3 = New System.Windows.Forms.Button
        Me.ButtonJogenKekka = New System.Windows.Forms.Button
        Me.ButtonJogenKanri = New System.Windows.Forms.Button
        Me.ButtonTasyaFutan = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.ButtonSeikyuInput2 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ButtonFutanList = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonSeikyuInput = New System.Windows.Forms.Button
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ButtonCSV = New System.Windows.Forms.Button
        Me.ButtonEnd = New System.Windows.Forms.Button
        Me.GroupKeikaku = New System.Windows.Forms.GroupBox
        Me.ButtonKeikaku = New System.Windows.Forms.Button
        Me.GroupKeiyaku = New System.Windows.Forms.GroupBox
        Me.ButtonKeiyaku = New System.Windows.Forms.Button
        Me.GroupJisseki.SuspendLayout()
        Me.GroupKaigoKunren.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupKeikaku.SuspendLayout()
        Me.GroupKeiyaku.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(37, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "事業者："
        '
        'LabelJigyoCD
        '
        Me.LabelJigyoCD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelJigyoCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoCD.Location = New System.Drawing.Point(119, 13)
        Me.LabelJigyoCD.Name = "LabelJigyoCD"
        Me.LabelJigyoCD.Size = New System.Drawing.Size(98, 26)
        Me.LabelJigyoCD.TabIndex = 1
        Me.LabelJigyoCD.Text = "1234567890"
        Me.LabelJigyoCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboJigyoMei
        '
        Me.ComboJigyoMei.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboJigyoMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboJigyoMei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboJigyoMei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboJigyoMei.FormattingEnabled = True
        Me.ComboJigyoMei.Location = New System.Drawing.Point(223, 13)
        Me.ComboJigyoMei.Name = "ComboJigyoMei"
        Me.ComboJigyoMei.Size = New System.Drawing.Size(748, 27)
        Me.ComboJigyoMei.TabIndex = 2
        '
        'GroupJisseki
        '
        Me.GroupJisseki.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupJisseki.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GroupJisseki.Controls.Add(Me.ButtonJisseki)
        Me.GroupJisseki.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupJisseki.ForeColor = System.Drawing.Color.Navy
        Me.GroupJisseki.Location = New System.Drawing.Point(20, 50)
        Me.GroupJisseki.Name = "GroupJisseki"
        Me.GroupJisseki.Size = New System.Drawing.Size(321, 75)
        Me.GroupJisseki.TabIndex = 3
        Me.GroupJisseki.TabStop = False
        Me.GroupJisseki.Text = "＜実績記録票＞"
        '
        'ButtonJisseki
        '
        Me.ButtonJisseki.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonJisseki.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonJisseki.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonJisseki.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonJisseki.Location = New System.Drawing.Point(18, 24)
        Me.ButtonJisseki.Name = "ButtonJisseki"
        Me.ButtonJisseki.Size = New System.Drawing.Size(285, 33)
        Me.ButtonJisseki.TabIndex = 0
        Me.ButtonJisseki.Text = "実績記録票作成"
        Me.ButtonJisseki.UseVisualStyleBackColor = False
        '
        'GroupKaigoKunren
        '
        Me.GroupKaigoKunren.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupKaigoKunren.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GroupKaigoKunren.Controls.Add(Me.ButtonKyufuSeikyu)
        Me.GroupKaigoKunren.Controls.Add(Me.Label16)
        Me.GroupKaigoKunren.Controls.Add(Me.Label15)
        Me.GroupKaigoKunren.Controls.Add(Me.ButtonSeikyuInput3)
        Me.GroupKaigoKunren.Controls.Add(Me.ButtonJogenKekka)
        Me.GroupKaigoKunren.Controls.Add(Me.ButtonJogenKanri)
        Me.GroupKaigoKunren.Controls.Add(Me.ButtonTasyaFutan)
        Me.GroupKaigoKunren.Controls.Add(Me.Label14)
        Me.GroupKaigoKunren.Controls.Add(Me.Label13)
        Me.GroupKaigoKunren.Controls.Add(Me.Label12)
        Me.GroupKaigoKunren.Controls.Add(Me.ButtonSeikyuInput2)
        Me.GroupKaigoKunren.Controls.Add(Me.Label11)
        Me.GroupKaigoKunren.Controls.Add(Me.Label10)
        Me.GroupKaigoKunren.Controls.Add(Me.Label9)
        Me.GroupKaigoKunren.Controls.Add(Me.Label8)
        Me.GroupKaigoKunren.Controls.Add(Me.Label7)
        Me.GroupKaigoKunren.Controls.Add(Me.ButtonFutanList)
        Me.GroupKaigoKunren.Controls.Add(Me.Label6)
        Me.GroupKaigoKunren.Controls.Add(Me.Label5)
        Me.GroupKaigoKunren.Controls.Add(Me.Label4)
        Me.GroupKaigoKunren.Controls.Add(Me.Label3)
        Me.GroupKaigoKunren.Controls.Add(Me.ButtonSeikyuInput)
        Me.GroupKaigoKunren.Controls.Add(Me.ShapeContainer1)
        Me.GroupKaigoKunren.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupKaigoKunren.ForeColor = System.Drawing.Color.Navy
        Me.GroupKaigoKunren.Location = New System.Drawing.Point(20, 131)
        Me.GroupKaigoKunren.Name = "GroupKaigoKunren"
        Me.GroupKaigoKunren.Size = New System.Drawing.Size(971, 425)
        Me.GroupKaigoKunren.TabIndex = 6
        Me.GroupKaigoKunren.TabStop = False
        Me.GroupKaigoKunren.Text = "＜介護給付費・訓練等給付費等請求書＞"
        '
        'ButtonKyufuSeikyu
        '
        Me.ButtonKyufuSeikyu.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonKyufuSeikyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonKyufuSeikyu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonKyufuSeikyu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonKyufuSeikyu.Location = New System.Drawing.Point(18, 373)
        Me.ButtonKyufuSeikyu.Name = "ButtonKyufuSeikyu"
        Me.ButtonKyufuSeikyu.Size = New System.Drawing.Size(935, 33)
        Me.ButtonKyufuSeikyu.TabIndex = 22
        Me.ButtonKyufuSeikyu.Text = "給付費請求書作成"
        Me.ButtonKyufuSeikyu.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label16.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(668, 340)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(285, 20)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "（管理結果後利用者負担額取込み）"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label15.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(668, 260)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(285, 30)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "サービス事業者へ管理結果票を送る"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonSeikyuInput3
        '
        Me.ButtonSeikyuInput3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonSeikyuInput3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonSeikyuInput3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSeikyuInput3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSeikyuInput3.Location = New System.Drawing.Point(668, 304)
        Me.ButtonSeikyuInput3.Name = "ButtonSeikyuInput3"
        Me.ButtonSeikyuInput3.Size = New System.Drawing.Size(285, 33)
        Me.ButtonSeikyuInput3.TabIndex = 20
        Me.ButtonSeikyuInput3.Text = "給付費請求情報入力"
        Me.ButtonSeikyuInput3.UseVisualStyleBackColor = False
        '
        'ButtonJogenKekka
        '
        Me.ButtonJogenKekka.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonJogenKekka.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.ButtonJogenKekka.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonJogenKekka.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonJogenKekka.Location = New System.Drawing.Point(668, 217)
        Me.ButtonJogenKekka.Name = "ButtonJogenKekka"
        Me.ButtonJogenKekka.Size = New System.Drawing.Size(285, 33)
        Me.ButtonJogenKekka.TabIndex = 18
        Me.ButtonJogenKekka.Text = "上限額管理結果票作成"
        Me.ButtonJogenKekka.UseVisualStyleBackColor = False
        '
        'ButtonJogenKanri
        '
        Me.ButtonJogenKanri.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonJogenKanri.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.ButtonJogenKanri.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonJogenKanri.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonJogenKanri.Location = New System.Drawing.Point(668, 176)
        Me.ButtonJogenKanri.Name = "ButtonJogenKanri"
        Me.ButtonJogenKanri.Size = New System.Drawing.Size(285, 33)
        Me.ButtonJogenKanri.TabIndex = 17
        Me.ButtonJogenKanri.Text = "上限額管理"
        Me.ButtonJogenKanri.UseVisualStyleBackColor = False
        '
        'ButtonTasyaFutan
        '
        Me.ButtonTasyaFutan.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonTasyaFutan.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.ButtonTasyaFutan.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonTasyaFutan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTasyaFutan.Location = New System.Drawing.Point(668, 137)
        Me.ButtonTasyaFutan.Name = "ButtonTasyaFutan"
        Me.ButtonTasyaFutan.Size = New System.Drawing.Size(285, 33)
        Me.ButtonTasyaFutan.TabIndex = 16
        Me.ButtonTasyaFutan.Text = "他社分利用者負担入力"
        Me.ButtonTasyaFutan.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label14.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(668, 95)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(285, 30)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "サービス事業者から利用者負担額一覧表をもらう"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label13.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(663, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(295, 15)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "＜自身が上限額管理する利用者の処理＞"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label12.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(343, 340)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(285, 20)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "（管理結果後利用者負担額入力）"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonSeikyuInput2
        '
        Me.ButtonSeikyuInput2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonSeikyuInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonSeikyuInput2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSeikyuInput2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSeikyuInput2.Location = New System.Drawing.Point(343, 304)
        Me.ButtonSeikyuInput2.Name = "ButtonSeikyuInput2"
        Me.ButtonSeikyuInput2.Size = New System.Drawing.Size(285, 33)
        Me.ButtonSeikyuInput2.TabIndex = 12
        Me.ButtonSeikyuInput2.Text = "給付費請求情報入力"
        Me.ButtonSeikyuInput2.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label11.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(343, 260)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(285, 30)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "上限額管理事業者から管理結果票をもらう"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(343, 230)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(285, 30)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "∨"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(343, 200)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(285, 30)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "上限額管理事業者による、上限額管理処理"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(343, 170)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(285, 30)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "∨"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label7.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(343, 140)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(285, 30)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "上限額管理事業者へ利用者負担額一覧表を送る"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonFutanList
        '
        Me.ButtonFutanList.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonFutanList.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonFutanList.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonFutanList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonFutanList.Location = New System.Drawing.Point(343, 95)
        Me.ButtonFutanList.Name = "ButtonFutanList"
        Me.ButtonFutanList.Size = New System.Drawing.Size(285, 33)
        Me.ButtonFutanList.TabIndex = 6
        Me.ButtonFutanList.Text = "利用者負担額一覧表作成"
        Me.ButtonFutanList.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(338, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(295, 15)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "＜他社が上限額管理する利用者の処理＞"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(18, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(285, 228)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "∨" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "∨" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "∨" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "∨" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "∨" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "∨" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "∨" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "∨" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "∨" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "∨" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "∨"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(18, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(285, 30)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "上限額管理関連の処理なし"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(18, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(285, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "＜上限額管理対象外の利用者の処理＞"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonSeikyuInput
        '
        Me.ButtonSeikyuInput.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonSeikyuInput.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonSeikyuInput.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSeikyuInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSeikyuInput.Location = New System.Drawing.Point(18, 24)
        Me.ButtonSeikyuInput.Name = "ButtonSeikyuInput"
        Me.ButtonSeikyuInput.Size = New System.Drawing.Size(935, 33)
        Me.ButtonSeikyuInput.TabIndex = 1
        Me.ButtonSeikyuInput.Text = "給付費請求情報入力"
        Me.ButtonSeikyuInput.UseVisualStyleBackColor = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 15)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(965, 407)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.SandyBrown
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.CornerRadius = 2
        Me.RectangleShape2.Enabled = False
        Me.RectangleShape2.Location = New System.Drawing.Point(638, 55)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(5, 290)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.SandyBrown
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.CornerRadius = 2
        Me.RectangleShape1.Enabled = False
        Me.RectangleShape1.Location = New System.Drawing.Point(318, 55)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(5, 290)
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GroupBox3.Controls.Add(Me.ButtonCSV)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(20, 562)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(971, 75)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "＜国保連請求ＣＳＶ処理＞"
        '
        'ButtonCSV
        '
        Me.ButtonCSV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonCSV.BackColor = System.Drawing.Color.LightBlue
        Me.ButtonCSV.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCSV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonCSV.Location = New System.Drawing.Point(18, 24)
        Me.ButtonCSV.Name = "ButtonCSV"
        Me.ButtonCSV.Size = New System.Drawing.Size(935, 33)
        Me.ButtonCSV.TabIndex = 0
        Me.ButtonCSV.Text = "国保連請求CSV印刷"
        Me.ButtonCSV.UseVisualStyleBackColor = False
        '
        'ButtonEnd
        '
        Me.ButtonEnd.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ButtonEnd.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonEnd.Location = New System.Drawing.Point(661, 645)
        Me.ButtonEnd.Name = "ButtonEnd"
        Me.ButtonEnd.Size = New System.Drawing.Size(330, 36)
        Me.ButtonEnd.TabIndex = 8
        Me.ButtonEnd.Text = "戻　　　　る"
        Me.ButtonEnd.UseVisualStyleBackColor = False
        '
        'GroupKeikaku
        '
        Me.GroupKeikaku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupKeikaku.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GroupKeikaku.Controls.Add(Me.ButtonKeikaku)
        Me.GroupKeikaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupKeikaku.ForeColor = System.Drawing.Color.Navy
        Me.GroupKeikaku.Location = New System.Drawing.Point(345, 50)
        Me.GroupKeikaku.Name = "GroupKeikaku"
        Me.GroupKeikaku.Size = New System.Drawing.Size(321, 75)
        Me.GroupKeikaku.TabIndex = 4
        Me.GroupKeikaku.TabStop = False
        Me.GroupKeikaku.Text = "＜計画作成費請求書＞"
        '
        'ButtonKeikaku
        '
        Me.ButtonKeikaku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonKeikaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonKeikaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonKeikaku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonKeikaku.Location = New System.Drawing.Point(18, 24)
        Me.ButtonKeikaku.Name = "ButtonKeikaku"
        Me.ButtonKeikaku.Size = New System.Drawing.Size(285, 33)
        Me.ButtonKeikaku.TabIndex = 0
        Me.ButtonKeikaku.Text = "計画作成費請求書作成"
        Me.ButtonKeikaku.UseVisualStyleBackColor = False
        '
        'GroupKeiyaku
        '
        Me.GroupKeiyaku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupKeiyaku.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GroupKeiyaku.Controls.Add(Me.ButtonKeiyaku)
        Me.GroupKeiyaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupKeiyaku.ForeColor = System.Drawing.Color.Navy
        Me.GroupKeiyaku.Location = New System.Drawing.Point(670, 50)
        Me.GroupKeiyaku.Name = "GroupKeiyaku"
        Me.GroupKeiyaku.Size = New System.Drawing.Size(321, 75)
        Me.GroupKeiyaku.TabIndex = 5
        Me.GroupKeiyaku.TabStop = False
        Me.GroupKeiyaku.Text = "＜契約報告書＞"
        '
        'ButtonKeiyaku
        '
        Me.ButtonKeiyaku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonKeiyaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonKeiyaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonKeiyaku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonKeiyaku.Location = New System.Drawing.Point(18, 24)
        Me.ButtonKeiyaku.Name = "ButtonKeiyaku"
        Me.ButtonKeiyaku.Size = New System.Drawing.Size(285, 33)
        Me.ButtonKeiyaku.TabIndex = 0
        Me.ButtonKeiyaku.Text = "契約報告書作成"
        Me.ButtonKeiyaku.UseVisualStyleBackColor = False
        '
        'FormRcptMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.ClientSize = New System.Drawing.Size(1012, 693)
        Me.Controls.Add(Me.GroupKeiyaku)
        Me.Controls.Add(Me.GroupKeikaku)
        Me.Controls.Add(Me.ButtonEnd)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupKaigoKunren)
        Me.Controls.Add(Me.GroupJisseki)
        Me.Controls.Add(Me.ComboJigyoMei)
        Me.Controls.Add(Me.LabelJigyoCD)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MinimumSize = New System.Drawing.Size(1020, 720)
        Me.Name = "FormRcptMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "レセプトメニュー"
        Me.GroupJisseki.ResumeLayout(False)
        Me.GroupKaigoKunren.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupKeikaku.ResumeLayout(False)
        Me.GroupKeiyaku.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelJigyoCD As System.Windows.Forms.Label
    Friend WithEvents ComboJigyoMei As System.Windows.Forms.ComboBox
    Friend WithEvents GroupJisseki As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonJisseki As System.Windows.Forms.Button
    Friend WithEvents GroupKaigoKunren As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonSeikyuInput As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonKyufuSeikyu As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ButtonSeikyuInput3 As System.Windows.Forms.Button
    Friend WithEvents ButtonJogenKekka As System.Windows.Forms.Button
    Friend WithEvents ButtonJogenKanri As System.Windows.Forms.Button
    Friend WithEvents ButtonTasyaFutan As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButtonSeikyuInput2 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ButtonFutanList As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ButtonCSV As System.Windows.Forms.Button
    Friend WithEvents ButtonEnd As System.Windows.Forms.Button
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents GroupKeikaku As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonKeikaku As System.Windows.Forms.Button
    Friend WithEvents GroupKeiyaku As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonKeiyaku As System.Windows.Forms.Button
End Class
