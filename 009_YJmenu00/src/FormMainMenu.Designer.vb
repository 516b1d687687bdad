<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMainMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMainMenu))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LabelTitle = New System.Windows.Forms.Label
        Me.LabelVersion = New System.Windows.Forms.Label
        Me.LabelLink = New System.Windows.Forms.Label
        Me.PanelMenu = New System.Windows.Forms.Panel
        Me.ButtonOption = New System.Windows.Forms.Button
        Me.ButtonEnd = New System.Windows.Forms.Button
        Me.ButtonMaster = New System.Windows.Forms.Button
        Me.ButtonSeikyu = New System.Windows.Forms.Button
        Me.ButtonRecept = New System.Windows.Forms.Button
        Me.ButtonService = New System.Windows.Forms.Button
        Me.GroupKyotakuService = New System.Windows.Forms.GroupBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupMaster = New System.Windows.Forms.GroupBox
        Me.ButtonHelper = New System.Windows.Forms.Button
        Me.ButtonChiikiTanka = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ButtonHiyou = New System.Windows.Forms.Button
        Me.ButtonPassword = New System.Windows.Forms.Button
        Me.ButtonOtherJigyo = New System.Windows.Forms.Button
        Me.ButtonJukyusya = New System.Windows.Forms.Button
        Me.ButtonCityMaster = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.ButtonJigyosya = New System.Windows.Forms.Button
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.GroupService = New System.Windows.Forms.GroupBox
        Me.ButtonChiikiSien = New System.Windows.Forms.Button
        Me.ButtonKyojuu = New System.Windows.Forms.Button
        Me.ButtonKyotaku = New System.Windows.Forms.Button
        Me.ButtonNiccyuu = New System.Windows.Forms.Button
        Me.GroupNiccyuuService = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupKyojuuService = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupSeikyu = New System.Windows.Forms.GroupBox
        Me.ButtonIryouKoujo = New System.Windows.Forms.Button
        Me.ButtonRiyoSeikyu = New System.Windows.Forms.Button
        Me.ButtonDairiJuryou = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMenu.SuspendLayout()
        Me.GroupKyotakuService.SuspendLayout()
        Me.GroupMaster.SuspendLayout()
        Me.GroupService.SuspendLayout()
        Me.GroupNiccyuuService.SuspendLayout()
        Me.GroupKyojuuService.SuspendLayout()
        Me.GroupSeikyu.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(172, 36)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(555, 145)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(287, 280)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(325, 225)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'LabelTitle
        '
        Me.LabelTitle.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelTitle.AutoSize = True
        Me.LabelTitle.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTitle.ForeColor = System.Drawing.Color.Red
        Me.LabelTitle.Location = New System.Drawing.Point(78, 186)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(577, 48)
        Me.LabelTitle.TabIndex = 3
        Me.LabelTitle.Text = "ゆう！ケア/支援費・請求Ⅱ"
        '
        'LabelVersion
        '
        Me.LabelVersion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelVersion.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelVersion.ForeColor = System.Drawing.Color.Red
        Me.LabelVersion.Location = New System.Drawing.Point(646, 209)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(162, 25)
        Me.LabelVersion.TabIndex = 4
        Me.LabelVersion.Text = "Version X.X.X"
        Me.LabelVersion.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelLink
        '
        Me.LabelLink.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelLink.AutoSize = True
        Me.LabelLink.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelLink.ForeColor = System.Drawing.Color.Blue
        Me.LabelLink.Location = New System.Drawing.Point(633, 580)
        Me.LabelLink.Name = "LabelLink"
        Me.LabelLink.Size = New System.Drawing.Size(223, 19)
        Me.LabelLink.TabIndex = 5
        Me.LabelLink.Text = ">>> 弊社ホームページへ"
        '
        'PanelMenu
        '
        Me.PanelMenu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelMenu.Controls.Add(Me.ButtonOption)
        Me.PanelMenu.Controls.Add(Me.ButtonEnd)
        Me.PanelMenu.Controls.Add(Me.ButtonMaster)
        Me.PanelMenu.Controls.Add(Me.ButtonSeikyu)
        Me.PanelMenu.Controls.Add(Me.ButtonRecept)
        Me.PanelMenu.Controls.Add(Me.ButtonService)
        Me.PanelMenu.Location = New System.Drawing.Point(60, 240)
        Me.PanelMenu.Name = "PanelMenu"
        Me.PanelMenu.Size = New System.Drawing.Size(200, 247)
        Me.PanelMenu.TabIndex = 6
        '
        'ButtonOption
        '
        Me.ButtonOption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonOption.Location = New System.Drawing.Point(3, 163)
        Me.ButtonOption.Name = "ButtonOption"
        Me.ButtonOption.Size = New System.Drawing.Size(195, 40)
        Me.ButtonOption.TabIndex = 4
        Me.ButtonOption.Text = "オプション"
        Me.ButtonOption.UseVisualStyleBackColor = False
        '
        'ButtonEnd
        '
        Me.ButtonEnd.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonEnd.Location = New System.Drawing.Point(3, 203)
        Me.ButtonEnd.Name = "ButtonEnd"
        Me.ButtonEnd.Size = New System.Drawing.Size(195, 40)
        Me.ButtonEnd.TabIndex = 5
        Me.ButtonEnd.Text = "終了"
        Me.ButtonEnd.UseVisualStyleBackColor = False
        '
        'ButtonMaster
        '
        Me.ButtonMaster.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonMaster.Location = New System.Drawing.Point(3, 123)
        Me.ButtonMaster.Name = "ButtonMaster"
        Me.ButtonMaster.Size = New System.Drawing.Size(195, 40)
        Me.ButtonMaster.TabIndex = 3
        Me.ButtonMaster.Text = "登録 ≫"
        Me.ButtonMaster.UseVisualStyleBackColor = False
        '
        'ButtonSeikyu
        '
        Me.ButtonSeikyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonSeikyu.Location = New System.Drawing.Point(3, 83)
        Me.ButtonSeikyu.Name = "ButtonSeikyu"
        Me.ButtonSeikyu.Size = New System.Drawing.Size(195, 40)
        Me.ButtonSeikyu.TabIndex = 2
        Me.ButtonSeikyu.Text = "利用者向け請求書作成 ≫"
        Me.ButtonSeikyu.UseVisualStyleBackColor = False
        '
        'ButtonRecept
        '
        Me.ButtonRecept.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonRecept.Location = New System.Drawing.Point(3, 43)
        Me.ButtonRecept.Name = "ButtonRecept"
        Me.ButtonRecept.Size = New System.Drawing.Size(195, 40)
        Me.ButtonRecept.TabIndex = 1
        Me.ButtonRecept.Text = "レセプト業務"
        Me.ButtonRecept.UseVisualStyleBackColor = False
        '
        'ButtonService
        '
        Me.ButtonService.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonService.Location = New System.Drawing.Point(3, 3)
        Me.ButtonService.Name = "ButtonService"
        Me.ButtonService.Size = New System.Drawing.Size(195, 40)
        Me.ButtonService.TabIndex = 0
        Me.ButtonService.Text = "サービス情報入力 ≫"
        Me.ButtonService.UseVisualStyleBackColor = False
        '
        'GroupKyotakuService
        '
        Me.GroupKyotakuService.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupKyotakuService.Controls.Add(Me.Label36)
        Me.GroupKyotakuService.Controls.Add(Me.Label35)
        Me.GroupKyotakuService.Controls.Add(Me.Label4)
        Me.GroupKyotakuService.Controls.Add(Me.Label3)
        Me.GroupKyotakuService.Controls.Add(Me.Label2)
        Me.GroupKyotakuService.Controls.Add(Me.Label1)
        Me.GroupKyotakuService.Location = New System.Drawing.Point(16, 4)
        Me.GroupKyotakuService.Name = "GroupKyotakuService"
        Me.GroupKyotakuService.Size = New System.Drawing.Size(242, 142)
        Me.GroupKyotakuService.TabIndex = 7
        Me.GroupKyotakuService.TabStop = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(10, 90)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(102, 15)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "１５：同行援護"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(118, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "１４：重度包括"
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "１３：行動援護"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "１２：重度訪問介護"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "１１：居宅介護"
        '
        'GroupMaster
        '
        Me.GroupMaster.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupMaster.Controls.Add(Me.ButtonHelper)
        Me.GroupMaster.Controls.Add(Me.ButtonChiikiTanka)
        Me.GroupMaster.Controls.Add(Me.Label34)
        Me.GroupMaster.Controls.Add(Me.Label9)
        Me.GroupMaster.Controls.Add(Me.Label8)
        Me.GroupMaster.Controls.Add(Me.Label7)
        Me.GroupMaster.Controls.Add(Me.ButtonHiyou)
        Me.GroupMaster.Controls.Add(Me.ButtonPassword)
        Me.GroupMaster.Controls.Add(Me.ButtonOtherJigyo)
        Me.GroupMaster.Controls.Add(Me.ButtonJukyusya)
        Me.GroupMaster.Controls.Add(Me.ButtonCityMaster)
        Me.GroupMaster.Controls.Add(Me.Label6)
        Me.GroupMaster.Controls.Add(Me.ButtonJigyosya)
        Me.GroupMaster.Controls.Add(Me.ShapeContainer1)
        Me.GroupMaster.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupMaster.Location = New System.Drawing.Point(264, 287)
        Me.GroupMaster.Name = "GroupMaster"
        Me.GroupMaster.Size = New System.Drawing.Size(514, 346)
        Me.GroupMaster.TabIndex = 8
        Me.GroupMaster.TabStop = False
        Me.GroupMaster.Text = "登録メニュー"
        '
        'ButtonHelper
        '
        Me.ButtonHelper.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.ButtonHelper.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonHelper.Location = New System.Drawing.Point(313, 270)
        Me.ButtonHelper.Name = "ButtonHelper"
        Me.ButtonHelper.Size = New System.Drawing.Size(165, 35)
        Me.ButtonHelper.TabIndex = 13
        Me.ButtonHelper.Text = "ヘルパー"
        Me.ButtonHelper.UseVisualStyleBackColor = False
        '
        'ButtonChiikiTanka
        '
        Me.ButtonChiikiTanka.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonChiikiTanka.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonChiikiTanka.Location = New System.Drawing.Point(36, 176)
        Me.ButtonChiikiTanka.Name = "ButtonChiikiTanka"
        Me.ButtonChiikiTanka.Size = New System.Drawing.Size(165, 35)
        Me.ButtonChiikiTanka.TabIndex = 10
        Me.ButtonChiikiTanka.Text = "地域支援単価"
        Me.ButtonChiikiTanka.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Red
        Me.Label34.Location = New System.Drawing.Point(33, 249)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(130, 13)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "マスターメンテナンス"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(323, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 19)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "≫"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(162, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 19)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "≫"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(33, 155)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "サービスマスタ"
        '
        'ButtonHiyou
        '
        Me.ButtonHiyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonHiyou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonHiyou.Location = New System.Drawing.Point(36, 270)
        Me.ButtonHiyou.Name = "ButtonHiyou"
        Me.ButtonHiyou.Size = New System.Drawing.Size(165, 35)
        Me.ButtonHiyou.TabIndex = 12
        Me.ButtonHiyou.Text = "特定費用・特定日常費"
        Me.ButtonHiyou.UseVisualStyleBackColor = False
        '
        'ButtonPassword
        '
        Me.ButtonPassword.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonPassword.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonPassword.Location = New System.Drawing.Point(358, 99)
        Me.ButtonPassword.Name = "ButtonPassword"
        Me.ButtonPassword.Size = New System.Drawing.Size(120, 35)
        Me.ButtonPassword.TabIndex = 8
        Me.ButtonPassword.Text = "パスワード変更"
        Me.ButtonPassword.UseVisualStyleBackColor = False
        '
        'ButtonOtherJigyo
        '
        Me.ButtonOtherJigyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ButtonOtherJigyo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonOtherJigyo.Location = New System.Drawing.Point(36, 99)
        Me.ButtonOtherJigyo.Name = "ButtonOtherJigyo"
        Me.ButtonOtherJigyo.Size = New System.Drawing.Size(120, 35)
        Me.ButtonOtherJigyo.TabIndex = 7
        Me.ButtonOtherJigyo.Text = "他事業者登録"
        Me.ButtonOtherJigyo.UseVisualStyleBackColor = False
        '
        'ButtonJukyusya
        '
        Me.ButtonJukyusya.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonJukyusya.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonJukyusya.Location = New System.Drawing.Point(358, 52)
        Me.ButtonJukyusya.Name = "ButtonJukyusya"
        Me.ButtonJukyusya.Size = New System.Drawing.Size(120, 35)
        Me.ButtonJukyusya.TabIndex = 6
        Me.ButtonJukyusya.Text = "受給者登録"
        Me.ButtonJukyusya.UseVisualStyleBackColor = False
        '
        'ButtonCityMaster
        '
        Me.ButtonCityMaster.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonCityMaster.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCityMaster.Location = New System.Drawing.Point(197, 52)
        Me.ButtonCityMaster.Name = "ButtonCityMaster"
        Me.ButtonCityMaster.Size = New System.Drawing.Size(120, 35)
        Me.ButtonCityMaster.TabIndex = 4
        Me.ButtonCityMaster.Text = "市町村登録"
        Me.ButtonCityMaster.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(33, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(332, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "必須登録（各業務を行うために最低限必要な情報です）"
        '
        'ButtonJigyosya
        '
        Me.ButtonJigyosya.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonJigyosya.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonJigyosya.Location = New System.Drawing.Point(36, 52)
        Me.ButtonJigyosya.Name = "ButtonJigyosya"
        Me.ButtonJigyosya.Size = New System.Drawing.Size(120, 35)
        Me.ButtonJigyosya.TabIndex = 2
        Me.ButtonJigyosya.Text = "事業者登録"
        Me.ButtonJigyosya.UseVisualStyleBackColor = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 18)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(508, 325)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.CornerRadius = 10
        Me.RectangleShape2.Enabled = False
        Me.RectangleShape2.Location = New System.Drawing.Point(14, 223)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(477, 78)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.CornerRadius = 10
        Me.RectangleShape1.Enabled = False
        Me.RectangleShape1.Location = New System.Drawing.Point(14, 129)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(477, 78)
        '
        'GroupService
        '
        Me.GroupService.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupService.Controls.Add(Me.ButtonChiikiSien)
        Me.GroupService.Controls.Add(Me.ButtonKyojuu)
        Me.GroupService.Controls.Add(Me.ButtonKyotaku)
        Me.GroupService.Controls.Add(Me.ButtonNiccyuu)
        Me.GroupService.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupService.Location = New System.Drawing.Point(3, 427)
        Me.GroupService.Name = "GroupService"
        Me.GroupService.Size = New System.Drawing.Size(186, 204)
        Me.GroupService.TabIndex = 9
        Me.GroupService.TabStop = False
        Me.GroupService.Text = "サービスメニュー"
        '
        'ButtonChiikiSien
        '
        Me.ButtonChiikiSien.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonChiikiSien.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonChiikiSien.Location = New System.Drawing.Point(17, 145)
        Me.ButtonChiikiSien.Name = "ButtonChiikiSien"
        Me.ButtonChiikiSien.Size = New System.Drawing.Size(150, 35)
        Me.ButtonChiikiSien.TabIndex = 3
        Me.ButtonChiikiSien.Text = "地域生活支援"
        Me.ButtonChiikiSien.UseVisualStyleBackColor = False
        '
        'ButtonKyojuu
        '
        Me.ButtonKyojuu.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonKyojuu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonKyojuu.Location = New System.Drawing.Point(17, 104)
        Me.ButtonKyojuu.Name = "ButtonKyojuu"
        Me.ButtonKyojuu.Size = New System.Drawing.Size(150, 35)
        Me.ButtonKyojuu.TabIndex = 2
        Me.ButtonKyojuu.Text = "居住系"
        Me.ButtonKyojuu.UseVisualStyleBackColor = False
        '
        'ButtonKyotaku
        '
        Me.ButtonKyotaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.ButtonKyotaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonKyotaku.Location = New System.Drawing.Point(17, 22)
        Me.ButtonKyotaku.Name = "ButtonKyotaku"
        Me.ButtonKyotaku.Size = New System.Drawing.Size(150, 35)
        Me.ButtonKyotaku.TabIndex = 0
        Me.ButtonKyotaku.Text = "居宅介護系"
        Me.ButtonKyotaku.UseVisualStyleBackColor = False
        '
        'ButtonNiccyuu
        '
        Me.ButtonNiccyuu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.ButtonNiccyuu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonNiccyuu.Location = New System.Drawing.Point(17, 63)
        Me.ButtonNiccyuu.Name = "ButtonNiccyuu"
        Me.ButtonNiccyuu.Size = New System.Drawing.Size(150, 35)
        Me.ButtonNiccyuu.TabIndex = 1
        Me.ButtonNiccyuu.Text = "日中活動系"
        Me.ButtonNiccyuu.UseVisualStyleBackColor = False
        '
        'GroupNiccyuuService
        '
        Me.GroupNiccyuuService.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupNiccyuuService.Controls.Add(Me.Label23)
        Me.GroupNiccyuuService.Controls.Add(Me.Label22)
        Me.GroupNiccyuuService.Controls.Add(Me.Label21)
        Me.GroupNiccyuuService.Controls.Add(Me.Label20)
        Me.GroupNiccyuuService.Controls.Add(Me.Label19)
        Me.GroupNiccyuuService.Controls.Add(Me.Label18)
        Me.GroupNiccyuuService.Controls.Add(Me.Label17)
        Me.GroupNiccyuuService.Controls.Add(Me.Label16)
        Me.GroupNiccyuuService.Controls.Add(Me.Label15)
        Me.GroupNiccyuuService.Controls.Add(Me.Label14)
        Me.GroupNiccyuuService.Controls.Add(Me.Label13)
        Me.GroupNiccyuuService.Controls.Add(Me.Label5)
        Me.GroupNiccyuuService.Controls.Add(Me.Label10)
        Me.GroupNiccyuuService.Controls.Add(Me.Label11)
        Me.GroupNiccyuuService.Controls.Add(Me.Label12)
        Me.GroupNiccyuuService.Location = New System.Drawing.Point(266, 4)
        Me.GroupNiccyuuService.Name = "GroupNiccyuuService"
        Me.GroupNiccyuuService.Size = New System.Drawing.Size(420, 165)
        Me.GroupNiccyuuService.TabIndex = 10
        Me.GroupNiccyuuService.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Gray
        Me.Label23.Location = New System.Drawing.Point(235, 115)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(150, 15)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "９４：旧知的通所授産"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(235, 90)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(150, 15)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "９２：旧知的通所更生"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Gray
        Me.Label21.Location = New System.Drawing.Point(235, 65)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(150, 15)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "８６：旧身体通所授産"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Gray
        Me.Label20.Location = New System.Drawing.Point(235, 40)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(150, 15)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "８４：旧身体通所療護"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Gray
        Me.Label19.Location = New System.Drawing.Point(235, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(150, 15)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "８２：旧身体通所更生"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(10, 140)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(163, 15)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "４６：就労継続支援Ｂ型"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(201, 140)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(162, 15)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "４５：就労継続支援Ａ型"
        Me.Label17.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(192, 140)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(216, 15)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "４４：就労移行支援（養成施設）"
        Me.Label16.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(10, 115)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(134, 15)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "４３：就労移行支援"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(214, 140)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(184, 15)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "４２：自立訓練（生活訓練）"
        Me.Label14.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(10, 90)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(184, 15)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "４１：自立訓練（機能訓練）"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 15)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "２４：短期入所"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(10, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 15)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "２３：児童デイ"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(10, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 15)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "２２：生活介護"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(179, 140)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 15)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "２１：療養介護"
        Me.Label12.Visible = False
        '
        'GroupKyojuuService
        '
        Me.GroupKyojuuService.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupKyojuuService.Controls.Add(Me.Label33)
        Me.GroupKyojuuService.Controls.Add(Me.Label32)
        Me.GroupKyojuuService.Controls.Add(Me.Label31)
        Me.GroupKyojuuService.Controls.Add(Me.Label30)
        Me.GroupKyojuuService.Controls.Add(Me.Label29)
        Me.GroupKyojuuService.Controls.Add(Me.Label28)
        Me.GroupKyojuuService.Controls.Add(Me.Label24)
        Me.GroupKyojuuService.Controls.Add(Me.Label25)
        Me.GroupKyojuuService.Controls.Add(Me.Label26)
        Me.GroupKyojuuService.Controls.Add(Me.Label27)
        Me.GroupKyojuuService.Location = New System.Drawing.Point(3, 149)
        Me.GroupKyojuuService.Name = "GroupKyojuuService"
        Me.GroupKyojuuService.Size = New System.Drawing.Size(270, 270)
        Me.GroupKyojuuService.TabIndex = 11
        Me.GroupKyojuuService.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Gray
        Me.Label33.Location = New System.Drawing.Point(10, 240)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(134, 15)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "９５：旧知的通勤寮"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Gray
        Me.Label32.Location = New System.Drawing.Point(10, 215)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(150, 15)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "９３：旧知的入所授産"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Gray
        Me.Label31.Location = New System.Drawing.Point(10, 190)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(150, 15)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "９１：旧知的入所更生"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Gray
        Me.Label30.Location = New System.Drawing.Point(10, 165)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(150, 15)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "８５：旧身体入所授産"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Gray
        Me.Label29.Location = New System.Drawing.Point(10, 140)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(150, 15)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "８３：旧身体入所療護"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Gray
        Me.Label28.Location = New System.Drawing.Point(10, 115)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(150, 15)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "８１：旧身体入所更生"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(10, 90)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(150, 15)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "３４：宿泊型自立訓練"
        Me.Label24.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(10, 65)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(232, 15)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "３３：共同生活援助（ｸﾞﾙｰﾌﾟﾎｰﾑ）"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(10, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(134, 15)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "３２：施設入所支援"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Gray
        Me.Label27.Location = New System.Drawing.Point(10, 15)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(204, 15)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "３１：共同生活介護（ｹｱﾎｰﾑ）"
        '
        'GroupSeikyu
        '
        Me.GroupSeikyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupSeikyu.Controls.Add(Me.ButtonIryouKoujo)
        Me.GroupSeikyu.Controls.Add(Me.ButtonRiyoSeikyu)
        Me.GroupSeikyu.Controls.Add(Me.ButtonDairiJuryou)
        Me.GroupSeikyu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupSeikyu.Location = New System.Drawing.Point(31, 403)
        Me.GroupSeikyu.Name = "GroupSeikyu"
        Me.GroupSeikyu.Size = New System.Drawing.Size(186, 160)
        Me.GroupSeikyu.TabIndex = 12
        Me.GroupSeikyu.TabStop = False
        Me.GroupSeikyu.Text = "請求書メニュー"
        '
        'ButtonIryouKoujo
        '
        Me.ButtonIryouKoujo.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.ButtonIryouKoujo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonIryouKoujo.Location = New System.Drawing.Point(17, 104)
        Me.ButtonIryouKoujo.Name = "ButtonIryouKoujo"
        Me.ButtonIryouKoujo.Size = New System.Drawing.Size(150, 35)
        Me.ButtonIryouKoujo.TabIndex = 2
        Me.ButtonIryouKoujo.Text = "医療費控除証明書"
        Me.ButtonIryouKoujo.UseVisualStyleBackColor = False
        '
        'ButtonRiyoSeikyu
        '
        Me.ButtonRiyoSeikyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.ButtonRiyoSeikyu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonRiyoSeikyu.Location = New System.Drawing.Point(17, 22)
        Me.ButtonRiyoSeikyu.Name = "ButtonRiyoSeikyu"
        Me.ButtonRiyoSeikyu.Size = New System.Drawing.Size(150, 35)
        Me.ButtonRiyoSeikyu.TabIndex = 0
        Me.ButtonRiyoSeikyu.Text = "利用者向け請求書"
        Me.ButtonRiyoSeikyu.UseVisualStyleBackColor = False
        '
        'ButtonDairiJuryou
        '
        Me.ButtonDairiJuryou.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonDairiJuryou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDairiJuryou.Location = New System.Drawing.Point(17, 63)
        Me.ButtonDairiJuryou.Name = "ButtonDairiJuryou"
        Me.ButtonDairiJuryou.Size = New System.Drawing.Size(150, 35)
        Me.ButtonDairiJuryou.TabIndex = 1
        Me.ButtonDairiJuryou.Text = "代理受領通知書"
        Me.ButtonDairiJuryou.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(10, 115)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(216, 15)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "３３：共同生活援助（外部利用）"
        '
        'FormMainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(892, 633)
        Me.Controls.Add(Me.GroupKyojuuService)
        Me.Controls.Add(Me.GroupSeikyu)
        Me.Controls.Add(Me.GroupNiccyuuService)
        Me.Controls.Add(Me.GroupService)
        Me.Controls.Add(Me.GroupMaster)
        Me.Controls.Add(Me.GroupKyotakuService)
        Me.Controls.Add(Me.PanelMenu)
        Me.Controls.Add(Me.LabelLink)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.LabelTitle)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MinimumSize = New System.Drawing.Size(900, 660)
        Me.Name = "FormMainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "メインメニュー"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMenu.ResumeLayout(False)
        Me.GroupKyotakuService.ResumeLayout(False)
        Me.GroupKyotakuService.PerformLayout()
        Me.GroupMaster.ResumeLayout(False)
        Me.GroupMaster.PerformLayout()
        Me.GroupService.ResumeLayout(False)
        Me.GroupNiccyuuService.ResumeLayout(False)
        Me.GroupNiccyuuService.PerformLayout()
        Me.GroupKyojuuService.ResumeLayout(False)
        Me.GroupKyojuuService.PerformLayout()
        Me.GroupSeikyu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LabelLink As System.Windows.Forms.Label
    Friend WithEvents PanelMenu As System.Windows.Forms.Panel
    Friend WithEvents ButtonEnd As System.Windows.Forms.Button
    Friend WithEvents ButtonMaster As System.Windows.Forms.Button
    Friend WithEvents ButtonSeikyu As System.Windows.Forms.Button
    Friend WithEvents ButtonRecept As System.Windows.Forms.Button
    Friend WithEvents ButtonService As System.Windows.Forms.Button
    Friend WithEvents GroupKyotakuService As System.Windows.Forms.GroupBox
    Friend WithEvents GroupMaster As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ButtonJigyosya As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ButtonHiyou As System.Windows.Forms.Button
    Friend WithEvents ButtonPassword As System.Windows.Forms.Button
    Friend WithEvents ButtonOtherJigyo As System.Windows.Forms.Button
    Friend WithEvents ButtonJukyusya As System.Windows.Forms.Button
    Friend WithEvents ButtonCityMaster As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonOption As System.Windows.Forms.Button
    Friend WithEvents GroupService As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonChiikiSien As System.Windows.Forms.Button
    Friend WithEvents ButtonKyojuu As System.Windows.Forms.Button
    Friend WithEvents ButtonKyotaku As System.Windows.Forms.Button
    Friend WithEvents ButtonNiccyuu As System.Windows.Forms.Button
    Friend WithEvents GroupNiccyuuService As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupKyojuuService As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GroupSeikyu As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonIryouKoujo As System.Windows.Forms.Button
    Friend WithEvents ButtonRiyoSeikyu As System.Windows.Forms.Button
    Friend WithEvents ButtonDairiJuryou As System.Windows.Forms.Button
    Friend WithEvents ButtonChiikiTanka As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ButtonHelper As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label

End Class
