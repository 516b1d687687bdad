Partial Class FormServiceInput
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DateHourField40 As GrapeCity.Win.Editors.Fields.DateHourField = New GrapeCity.Win.Editors.Fields.DateHourField
        Dim DateLiteralField40 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMinuteField40 As GrapeCity.Win.Editors.Fields.DateMinuteField = New GrapeCity.Win.Editors.Fields.DateMinuteField
        Dim DateHourField6 As GrapeCity.Win.Editors.Fields.DateHourField = New GrapeCity.Win.Editors.Fields.DateHourField
        Dim DateLiteralField6 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMinuteField6 As GrapeCity.Win.Editors.Fields.DateMinuteField = New GrapeCity.Win.Editors.Fields.DateMinuteField
        Dim DateHourField1 As GrapeCity.Win.Editors.Fields.DateHourField = New GrapeCity.Win.Editors.Fields.DateHourField
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMinuteField1 As GrapeCity.Win.Editors.Fields.DateMinuteField = New GrapeCity.Win.Editors.Fields.DateMinuteField
        Dim DateHourField8 As GrapeCity.Win.Editors.Fields.DateHourField = New GrapeCity.Win.Editors.Fields.DateHourField
        Dim DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMinuteField8 As GrapeCity.Win.Editors.Fields.DateMinuteField = New GrapeCity.Win.Editors.Fields.DateMinuteField
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormServiceInput))
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LabelJigyoCD = New System.Windows.Forms.Label()
        Me.LabelJigyoMei = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabelChiikiMei = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LabelTanka = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LabelServiceMei = New System.Windows.Forms.Label()
        Me.ButtonNew = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PanelFukusu = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GcNumberFukusu = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.ComboHelperTypeCD = New System.Windows.Forms.ComboBox()
        Me.ComboHelperID = New System.Windows.Forms.ComboBox()
        Me.PanelIdou = New System.Windows.Forms.Panel()
        Me.CheckIdou = New System.Windows.Forms.CheckBox()
        Me.GcDateIdouTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.GcDateIdouFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.LabelIdouJikanSu = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.LabelKasan = New System.Windows.Forms.Label()
        Me.GcDateTimeTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.GcDateTimeFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.ComboTimeTo = New System.Windows.Forms.ComboBox()
        Me.ComboTimeFrom = New System.Windows.Forms.ComboBox()
        Me.LabelJikanSu = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.LabelKeiyakuKikan = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LabelTanisu = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LabelNinMe = New System.Windows.Forms.Label()
        Me.ComboHelperMei = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboHelperType = New System.Windows.Forms.ComboBox()
        Me.LabelHelperType = New System.Windows.Forms.Label()
        Me.ComboNinMe = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.FGridServiceList = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ComboKeiyaku = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabHiyo = New System.Windows.Forms.TabControl()
        Me.TabPageDay = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LabelHiyoDaySum = New System.Windows.Forms.Label()
        Me.FGridHiyoDayList = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.TabPageMonth = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.FGridHiyoMonthList = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.LabelHiyoMonthSum = New System.Windows.Forms.Label()
        Me.GcCalendarService = New GrapeCity.Win.Calendar.GcCalendar()
        Me.ButtonCalSelect = New System.Windows.Forms.Button()
        Me.ButtonCalClear = New System.Windows.Forms.Button()
        Me.FGridEntryService = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.FGridEntryHiyo = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.FGridEntryHiyoDay = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ButtonBikou = New System.Windows.Forms.Button()
        Me.ButtonGridSelect = New System.Windows.Forms.Button()
        Me.ButtonGridClear = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonAllDelete = New System.Windows.Forms.Button()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.RadioHiyou = New System.Windows.Forms.RadioButton()
        Me.RadioService = New System.Windows.Forms.RadioButton()
        Me.RadioServiceHiyou = New System.Windows.Forms.RadioButton()
        Me.PanelKeiyaku = New System.Windows.Forms.Panel()
        Me.LabelKeiyakuOver = New System.Windows.Forms.Label()
        Me.LabelTeikyoRyou = New System.Windows.Forms.Label()
        Me.LabelShikyuTani4 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LabelShikyuTani2 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.LabelKeiyakuZan = New System.Windows.Forms.Label()
        Me.LabelKeiyakuRyou = New System.Windows.Forms.Label()
        Me.LabelShikyuTani3 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.LabelShikyuTani1 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ButtonEnd = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelEditMode = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelCityMei = New System.Windows.Forms.Label()
        Me.LabelCityCD = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelSyougaiKbn = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelJidoMei = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelJyukyusyaMei = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelJyukyusyaNo = New System.Windows.Forms.Label()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.CheckJougenKanri = New System.Windows.Forms.CheckBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.LabelKyufuSeikyuSum = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.LabelKyufuSum = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.LabelRiyoSeikyuSum = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.LabelHiyoSum = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.LabelKasanSum = New System.Windows.Forms.Label()
        Me.LabelServiceSum = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.LabelJougenGaku = New System.Windows.Forms.Label()
        Me.LabelRiyoFutanSum = New System.Windows.Forms.Label()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ButtonEdit = New System.Windows.Forms.Button()
        Me.ButtonDetail = New System.Windows.Forms.Button()
        Me.ButtonSyukei = New System.Windows.Forms.Button()
        Me.ButtonFutari = New System.Windows.Forms.Button()
        Me.CheckPreChange = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.PanelFukusu.SuspendLayout()
        CType(Me.GcNumberFukusu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelIdou.SuspendLayout()
        CType(Me.GcDateIdouTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateIdouFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateTimeTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateTimeFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGridServiceList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabHiyo.SuspendLayout()
        Me.TabPageDay.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FGridHiyoDayList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageMonth.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.FGridHiyoMonthList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcCalendarService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGridEntryService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGridEntryHiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGridEntryHiyoDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.PanelKeiyaku.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(152, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 12)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "事業者"
        '
        'LabelJigyoCD
        '
        Me.LabelJigyoCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoCD.Location = New System.Drawing.Point(199, 50)
        Me.LabelJigyoCD.Name = "LabelJigyoCD"
        Me.LabelJigyoCD.Size = New System.Drawing.Size(70, 21)
        Me.LabelJigyoCD.TabIndex = 5
        Me.LabelJigyoCD.Text = "1234567890"
        Me.LabelJigyoCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelJigyoMei
        '
        Me.LabelJigyoMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoMei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoMei.Location = New System.Drawing.Point(275, 50)
        Me.LabelJigyoMei.Name = "LabelJigyoMei"
        Me.LabelJigyoMei.Size = New System.Drawing.Size(460, 21)
        Me.LabelJigyoMei.TabIndex = 6
        Me.LabelJigyoMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３"
        Me.LabelJigyoMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(741, 54)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "地域"
        '
        'LabelChiikiMei
        '
        Me.LabelChiikiMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelChiikiMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelChiikiMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelChiikiMei.Location = New System.Drawing.Point(776, 50)
        Me.LabelChiikiMei.Name = "LabelChiikiMei"
        Me.LabelChiikiMei.Size = New System.Drawing.Size(55, 21)
        Me.LabelChiikiMei.TabIndex = 8
        Me.LabelChiikiMei.Text = "１２３４"
        Me.LabelChiikiMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(837, 54)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 12)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "単位数単価"
        '
        'LabelTanka
        '
        Me.LabelTanka.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelTanka.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTanka.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTanka.Location = New System.Drawing.Point(908, 50)
        Me.LabelTanka.Name = "LabelTanka"
        Me.LabelTanka.Size = New System.Drawing.Size(40, 21)
        Me.LabelTanka.TabIndex = 10
        Me.LabelTanka.Text = "12.34"
        Me.LabelTanka.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(954, 55)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 11)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "円/単位"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(152, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 12)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "サービス種類"
        '
        'LabelServiceMei
        '
        Me.LabelServiceMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelServiceMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelServiceMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelServiceMei.Location = New System.Drawing.Point(235, 76)
        Me.LabelServiceMei.Name = "LabelServiceMei"
        Me.LabelServiceMei.Size = New System.Drawing.Size(155, 21)
        Me.LabelServiceMei.TabIndex = 13
        Me.LabelServiceMei.Text = "１２３４５６７８９●１２"
        Me.LabelServiceMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonNew
        '
        Me.ButtonNew.Location = New System.Drawing.Point(10, 67)
        Me.ButtonNew.Name = "ButtonNew"
        Me.ButtonNew.Size = New System.Drawing.Size(65, 30)
        Me.ButtonNew.TabIndex = 2
        Me.ButtonNew.Text = "新規"
        Me.ButtonNew.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.PanelFukusu)
        Me.GroupBox1.Controls.Add(Me.ComboHelperTypeCD)
        Me.GroupBox1.Controls.Add(Me.ComboHelperID)
        Me.GroupBox1.Controls.Add(Me.PanelIdou)
        Me.GroupBox1.Controls.Add(Me.LabelKasan)
        Me.GroupBox1.Controls.Add(Me.GcDateTimeTo)
        Me.GroupBox1.Controls.Add(Me.GcDateTimeFrom)
        Me.GroupBox1.Controls.Add(Me.ComboTimeTo)
        Me.GroupBox1.Controls.Add(Me.ComboTimeFrom)
        Me.GroupBox1.Controls.Add(Me.LabelJikanSu)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.LabelKeiyakuKikan)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.LabelTanisu)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.LabelNinMe)
        Me.GroupBox1.Controls.Add(Me.ComboHelperMei)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ComboHelperType)
        Me.GroupBox1.Controls.Add(Me.LabelHelperType)
        Me.GroupBox1.Controls.Add(Me.ComboNinMe)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.FGridServiceList)
        Me.GroupBox1.Controls.Add(Me.ComboKeiyaku)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(10, 103)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(380, 215)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "居宅介護"
        '
        'PanelFukusu
        '
        Me.PanelFukusu.Controls.Add(Me.Label7)
        Me.PanelFukusu.Controls.Add(Me.Label1)
        Me.PanelFukusu.Controls.Add(Me.GcNumberFukusu)
        Me.PanelFukusu.Location = New System.Drawing.Point(254, 112)
        Me.PanelFukusu.Name = "PanelFukusu"
        Me.PanelFukusu.Size = New System.Drawing.Size(120, 24)
        Me.PanelFukusu.TabIndex = 24
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(97, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "人"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "複数支援"
        '
        'GcNumberFukusu
        '
        Me.GcNumberFukusu.BackColor = System.Drawing.Color.White
        Me.GcNumberFukusu.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcNumberFukusu.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberFukusu.DropDown.AllowDrop = False
        Me.GcNumberFukusu.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        Me.GcNumberFukusu.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberFukusu.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.GcNumberFukusu.Fields.IntegerPart.MaxDigits = 2
        Me.GcNumberFukusu.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberFukusu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberFukusu.HighlightText = True
        Me.GcNumberFukusu.Location = New System.Drawing.Point(65, 3)
        Me.GcNumberFukusu.Name = "GcNumberFukusu"
        Me.GcNumberFukusu.Size = New System.Drawing.Size(30, 20)
        Me.GcNumberFukusu.TabIndex = 1
        Me.GcNumberFukusu.Value = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GcNumberFukusu.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'ComboHelperTypeCD
        '
        Me.ComboHelperTypeCD.FormattingEnabled = True
        Me.ComboHelperTypeCD.Location = New System.Drawing.Point(133, 109)
        Me.ComboHelperTypeCD.Name = "ComboHelperTypeCD"
        Me.ComboHelperTypeCD.Size = New System.Drawing.Size(40, 20)
        Me.ComboHelperTypeCD.TabIndex = 19
        Me.ComboHelperTypeCD.Visible = False
        '
        'ComboHelperID
        '
        Me.ComboHelperID.FormattingEnabled = True
        Me.ComboHelperID.Location = New System.Drawing.Point(270, 86)
        Me.ComboHelperID.Name = "ComboHelperID"
        Me.ComboHelperID.Size = New System.Drawing.Size(49, 20)
        Me.ComboHelperID.TabIndex = 22
        Me.ComboHelperID.Visible = False
        '
        'PanelIdou
        '
        Me.PanelIdou.Controls.Add(Me.CheckIdou)
        Me.PanelIdou.Controls.Add(Me.GcDateIdouTo)
        Me.PanelIdou.Controls.Add(Me.GcDateIdouFrom)
        Me.PanelIdou.Controls.Add(Me.LabelIdouJikanSu)
        Me.PanelIdou.Controls.Add(Me.Label20)
        Me.PanelIdou.Controls.Add(Me.Label22)
        Me.PanelIdou.Location = New System.Drawing.Point(5, 167)
        Me.PanelIdou.Name = "PanelIdou"
        Me.PanelIdou.Size = New System.Drawing.Size(370, 22)
        Me.PanelIdou.TabIndex = 23
        '
        'CheckIdou
        '
        Me.CheckIdou.AutoSize = True
        Me.CheckIdou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckIdou.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckIdou.Location = New System.Drawing.Point(87, 3)
        Me.CheckIdou.Name = "CheckIdou"
        Me.CheckIdou.Size = New System.Drawing.Size(72, 16)
        Me.CheckIdou.TabIndex = 0
        Me.CheckIdou.Text = "移動介護"
        Me.CheckIdou.UseVisualStyleBackColor = True
        '
        'GcDateIdouTo
        '
        Me.GcDateIdouTo.BackColor = System.Drawing.Color.White
        Me.GcDateIdouTo.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateIdouTo.DisabledBackColor = System.Drawing.Color.White
        Me.GcDateIdouTo.DropDown.AllowDrop = False
        Me.GcDateIdouTo.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField40.Text = ":"
        Me.GcDateIdouTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateHourField40, DateLiteralField40, DateMinuteField40})
        Me.GcDateIdouTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateIdouTo.Location = New System.Drawing.Point(234, 1)
        Me.GcDateIdouTo.Name = "GcDateIdouTo"
        Me.GcDateIdouTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateIdouTo.Size = New System.Drawing.Size(40, 20)
        Me.GcDateIdouTo.TabIndex = 3
        Me.GcDateIdouTo.Value = New Date(2010, 7, 30, 11, 26, 32, 0)
        '
        'GcDateIdouFrom
        '
        Me.GcDateIdouFrom.BackColor = System.Drawing.Color.White
        Me.GcDateIdouFrom.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateIdouFrom.DisabledBackColor = System.Drawing.Color.White
        Me.GcDateIdouFrom.DropDown.AllowDrop = False
        Me.GcDateIdouFrom.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField6.Text = ":"
        Me.GcDateIdouFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateHourField6, DateLiteralField6, DateMinuteField6})
        Me.GcDateIdouFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateIdouFrom.Location = New System.Drawing.Point(165, 1)
        Me.GcDateIdouFrom.Name = "GcDateIdouFrom"
        Me.GcDateIdouFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateIdouFrom.Size = New System.Drawing.Size(40, 20)
        Me.GcDateIdouFrom.TabIndex = 1
        Me.GcDateIdouFrom.Value = New Date(2010, 7, 30, 11, 26, 32, 0)
        '
        'LabelIdouJikanSu
        '
        Me.LabelIdouJikanSu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelIdouJikanSu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelIdouJikanSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelIdouJikanSu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIdouJikanSu.Location = New System.Drawing.Point(288, 1)
        Me.LabelIdouJikanSu.Name = "LabelIdouJikanSu"
        Me.LabelIdouJikanSu.Size = New System.Drawing.Size(40, 20)
        Me.LabelIdouJikanSu.TabIndex = 4
        Me.LabelIdouJikanSu.Text = "12:34"
        Me.LabelIdouJikanSu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(331, 4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 12)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "時間"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(211, 4)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 12)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "～"
        '
        'LabelKasan
        '
        Me.LabelKasan.AutoSize = True
        Me.LabelKasan.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelKasan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKasan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelKasan.Location = New System.Drawing.Point(9, 142)
        Me.LabelKasan.Name = "LabelKasan"
        Me.LabelKasan.Size = New System.Drawing.Size(29, 12)
        Me.LabelKasan.TabIndex = 25
        Me.LabelKasan.Text = "加算"
        '
        'GcDateTimeTo
        '
        Me.GcDateTimeTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateTimeTo.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateTimeTo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateTimeTo.DropDown.AllowDrop = False
        Me.GcDateTimeTo.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField1.Text = ":"
        Me.GcDateTimeTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateHourField1, DateLiteralField1, DateMinuteField1})
        Me.GcDateTimeTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateTimeTo.Location = New System.Drawing.Point(179, 67)
        Me.GcDateTimeTo.Name = "GcDateTimeTo"
        Me.GcDateTimeTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateTimeTo.Size = New System.Drawing.Size(40, 20)
        Me.GcDateTimeTo.TabIndex = 10
        Me.GcDateTimeTo.Value = New Date(2010, 7, 30, 11, 26, 32, 0)
        '
        'GcDateTimeFrom
        '
        Me.GcDateTimeFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateTimeFrom.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateTimeFrom.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateTimeFrom.DropDown.AllowDrop = False
        Me.GcDateTimeFrom.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField8.Text = ":"
        Me.GcDateTimeFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateHourField8, DateLiteralField8, DateMinuteField8})
        Me.GcDateTimeFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateTimeFrom.Location = New System.Drawing.Point(92, 67)
        Me.GcDateTimeFrom.Name = "GcDateTimeFrom"
        Me.GcDateTimeFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateTimeFrom.Size = New System.Drawing.Size(40, 20)
        Me.GcDateTimeFrom.TabIndex = 7
        Me.GcDateTimeFrom.Value = New Date(2010, 7, 30, 11, 26, 32, 0)
        '
        'ComboTimeTo
        '
        Me.ComboTimeTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboTimeTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboTimeTo.FormattingEnabled = True
        Me.ComboTimeTo.Location = New System.Drawing.Point(179, 67)
        Me.ComboTimeTo.Name = "ComboTimeTo"
        Me.ComboTimeTo.Size = New System.Drawing.Size(58, 20)
        Me.ComboTimeTo.TabIndex = 11
        Me.ComboTimeTo.TabStop = False
        '
        'ComboTimeFrom
        '
        Me.ComboTimeFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboTimeFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboTimeFrom.FormattingEnabled = True
        Me.ComboTimeFrom.Location = New System.Drawing.Point(92, 67)
        Me.ComboTimeFrom.Name = "ComboTimeFrom"
        Me.ComboTimeFrom.Size = New System.Drawing.Size(58, 20)
        Me.ComboTimeFrom.TabIndex = 8
        Me.ComboTimeFrom.TabStop = False
        '
        'LabelJikanSu
        '
        Me.LabelJikanSu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJikanSu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJikanSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJikanSu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelJikanSu.Location = New System.Drawing.Point(325, 67)
        Me.LabelJikanSu.Name = "LabelJikanSu"
        Me.LabelJikanSu.Size = New System.Drawing.Size(40, 20)
        Me.LabelJikanSu.TabIndex = 13
        Me.LabelJikanSu.Text = "12:34"
        Me.LabelJikanSu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(266, 70)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 12)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "実施時間"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(156, 70)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 12)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "～"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(9, 70)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(53, 12)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "提供時間"
        '
        'LabelKeiyakuKikan
        '
        Me.LabelKeiyakuKikan.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelKeiyakuKikan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelKeiyakuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKeiyakuKikan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelKeiyakuKikan.Location = New System.Drawing.Point(214, 41)
        Me.LabelKeiyakuKikan.Name = "LabelKeiyakuKikan"
        Me.LabelKeiyakuKikan.Size = New System.Drawing.Size(151, 20)
        Me.LabelKeiyakuKikan.TabIndex = 5
        Me.LabelKeiyakuKikan.Text = "8888/88/88 ～ 8888/88/88"
        Me.LabelKeiyakuKikan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(157, 45)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 12)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "契約期間"
        '
        'LabelTanisu
        '
        Me.LabelTanisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelTanisu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTanisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTanisu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTanisu.Location = New System.Drawing.Point(92, 42)
        Me.LabelTanisu.Name = "LabelTanisu"
        Me.LabelTanisu.Size = New System.Drawing.Size(58, 20)
        Me.LabelTanisu.TabIndex = 3
        Me.LabelTanisu.Text = "123,456"
        Me.LabelTanisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(9, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 12)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "単位数"
        '
        'LabelNinMe
        '
        Me.LabelNinMe.AutoSize = True
        Me.LabelNinMe.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelNinMe.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelNinMe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelNinMe.Location = New System.Drawing.Point(133, 94)
        Me.LabelNinMe.Name = "LabelNinMe"
        Me.LabelNinMe.Size = New System.Drawing.Size(41, 12)
        Me.LabelNinMe.TabIndex = 16
        Me.LabelNinMe.Text = "人同時"
        '
        'ComboHelperMei
        '
        Me.ComboHelperMei.BackColor = System.Drawing.Color.White
        Me.ComboHelperMei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboHelperMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboHelperMei.FormattingEnabled = True
        Me.ComboHelperMei.Location = New System.Drawing.Point(262, 91)
        Me.ComboHelperMei.Name = "ComboHelperMei"
        Me.ComboHelperMei.Size = New System.Drawing.Size(103, 20)
        Me.ComboHelperMei.TabIndex = 21
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(203, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "ヘルパー"
        '
        'ComboHelperType
        '
        Me.ComboHelperType.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboHelperType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboHelperType.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboHelperType.FormattingEnabled = True
        Me.ComboHelperType.Location = New System.Drawing.Point(92, 115)
        Me.ComboHelperType.Name = "ComboHelperType"
        Me.ComboHelperType.Size = New System.Drawing.Size(103, 20)
        Me.ComboHelperType.TabIndex = 18
        '
        'LabelHelperType
        '
        Me.LabelHelperType.AutoSize = True
        Me.LabelHelperType.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelHelperType.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHelperType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelHelperType.Location = New System.Drawing.Point(9, 119)
        Me.LabelHelperType.Name = "LabelHelperType"
        Me.LabelHelperType.Size = New System.Drawing.Size(77, 12)
        Me.LabelHelperType.TabIndex = 17
        Me.LabelHelperType.Text = "ヘルパー種類"
        '
        'ComboNinMe
        '
        Me.ComboNinMe.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboNinMe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboNinMe.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboNinMe.FormattingEnabled = True
        Me.ComboNinMe.Items.AddRange(New Object() {"１", "２"})
        Me.ComboNinMe.Location = New System.Drawing.Point(92, 91)
        Me.ComboNinMe.Name = "ComboNinMe"
        Me.ComboNinMe.Size = New System.Drawing.Size(40, 20)
        Me.ComboNinMe.TabIndex = 15
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(9, 94)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "派遣人数"
        '
        'FGridServiceList
        '
        Me.FGridServiceList.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridServiceList.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.FGridServiceList.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridServiceList.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FGridServiceList.ColumnInfo = resources.GetString("FGridServiceList.ColumnInfo")
        Me.FGridServiceList.ExtendLastCol = True
        Me.FGridServiceList.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridServiceList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridServiceList.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.FGridServiceList.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.FGridServiceList.Location = New System.Drawing.Point(92, 139)
        Me.FGridServiceList.Name = "FGridServiceList"
        Me.FGridServiceList.Rows.DefaultSize = 16
        Me.FGridServiceList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FGridServiceList.ShowButtons = C1.Win.C1FlexGrid.ShowButtonsEnum.Always
        Me.FGridServiceList.Size = New System.Drawing.Size(273, 68)
        Me.FGridServiceList.StyleInfo = resources.GetString("FGridServiceList.StyleInfo")
        Me.FGridServiceList.TabIndex = 26
        Me.FGridServiceList.TabStop = False
        '
        'ComboKeiyaku
        '
        Me.ComboKeiyaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboKeiyaku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboKeiyaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboKeiyaku.FormattingEnabled = True
        Me.ComboKeiyaku.Location = New System.Drawing.Point(92, 18)
        Me.ComboKeiyaku.Name = "ComboKeiyaku"
        Me.ComboKeiyaku.Size = New System.Drawing.Size(273, 20)
        Me.ComboKeiyaku.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(9, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(77, 12)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "サービス内容"
        '
        'TabHiyo
        '
        Me.TabHiyo.Controls.Add(Me.TabPageDay)
        Me.TabHiyo.Controls.Add(Me.TabPageMonth)
        Me.TabHiyo.Location = New System.Drawing.Point(400, 76)
        Me.TabHiyo.Name = "TabHiyo"
        Me.TabHiyo.SelectedIndex = 0
        Me.TabHiyo.Size = New System.Drawing.Size(386, 171)
        Me.TabHiyo.TabIndex = 15
        Me.TabHiyo.TabStop = False
        '
        'TabPageDay
        '
        Me.TabPageDay.Controls.Add(Me.GroupBox2)
        Me.TabPageDay.Location = New System.Drawing.Point(4, 21)
        Me.TabPageDay.Name = "TabPageDay"
        Me.TabPageDay.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDay.Size = New System.Drawing.Size(378, 146)
        Me.TabPageDay.TabIndex = 0
        Me.TabPageDay.Text = "日単位費用"
        Me.TabPageDay.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.LabelHiyoDaySum)
        Me.GroupBox2.Controls.Add(Me.FGridHiyoDayList)
        Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox2.Location = New System.Drawing.Point(0, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(378, 144)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "日単位費用"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Maroon
        Me.Label28.Location = New System.Drawing.Point(334, 120)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(21, 18)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "円"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHiyoDaySum
        '
        Me.LabelHiyoDaySum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelHiyoDaySum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelHiyoDaySum.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHiyoDaySum.ForeColor = System.Drawing.Color.Maroon
        Me.LabelHiyoDaySum.Location = New System.Drawing.Point(257, 120)
        Me.LabelHiyoDaySum.Name = "LabelHiyoDaySum"
        Me.LabelHiyoDaySum.Size = New System.Drawing.Size(78, 18)
        Me.LabelHiyoDaySum.TabIndex = 1
        Me.LabelHiyoDaySum.Text = "123,456,789"
        Me.LabelHiyoDaySum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FGridHiyoDayList
        '
        Me.FGridHiyoDayList.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridHiyoDayList.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.FGridHiyoDayList.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridHiyoDayList.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FGridHiyoDayList.ColumnInfo = resources.GetString("FGridHiyoDayList.ColumnInfo")
        Me.FGridHiyoDayList.ExtendLastCol = True
        Me.FGridHiyoDayList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridHiyoDayList.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.FGridHiyoDayList.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.FGridHiyoDayList.Location = New System.Drawing.Point(6, 18)
        Me.FGridHiyoDayList.Name = "FGridHiyoDayList"
        Me.FGridHiyoDayList.Rows.DefaultSize = 16
        Me.FGridHiyoDayList.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.FGridHiyoDayList.Size = New System.Drawing.Size(366, 99)
        Me.FGridHiyoDayList.StyleInfo = resources.GetString("FGridHiyoDayList.StyleInfo")
        Me.FGridHiyoDayList.TabIndex = 0
        Me.FGridHiyoDayList.TabStop = False
        '
        'TabPageMonth
        '
        Me.TabPageMonth.Controls.Add(Me.GroupBox3)
        Me.TabPageMonth.Location = New System.Drawing.Point(4, 21)
        Me.TabPageMonth.Name = "TabPageMonth"
        Me.TabPageMonth.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMonth.Size = New System.Drawing.Size(378, 146)
        Me.TabPageMonth.TabIndex = 1
        Me.TabPageMonth.Text = "月単位費用"
        Me.TabPageMonth.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.FGridHiyoMonthList)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.LabelHiyoMonthSum)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(0, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(378, 144)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "月単位費用"
        '
        'FGridHiyoMonthList
        '
        Me.FGridHiyoMonthList.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridHiyoMonthList.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.FGridHiyoMonthList.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridHiyoMonthList.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FGridHiyoMonthList.ColumnInfo = resources.GetString("FGridHiyoMonthList.ColumnInfo")
        Me.FGridHiyoMonthList.ExtendLastCol = True
        Me.FGridHiyoMonthList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridHiyoMonthList.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.FGridHiyoMonthList.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.FGridHiyoMonthList.Location = New System.Drawing.Point(6, 18)
        Me.FGridHiyoMonthList.Name = "FGridHiyoMonthList"
        Me.FGridHiyoMonthList.Rows.DefaultSize = 16
        Me.FGridHiyoMonthList.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.FGridHiyoMonthList.Size = New System.Drawing.Size(366, 99)
        Me.FGridHiyoMonthList.StyleInfo = resources.GetString("FGridHiyoMonthList.StyleInfo")
        Me.FGridHiyoMonthList.TabIndex = 0
        Me.FGridHiyoMonthList.TabStop = False
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Maroon
        Me.Label29.Location = New System.Drawing.Point(334, 120)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(21, 18)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "円"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHiyoMonthSum
        '
        Me.LabelHiyoMonthSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelHiyoMonthSum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelHiyoMonthSum.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHiyoMonthSum.ForeColor = System.Drawing.Color.Maroon
        Me.LabelHiyoMonthSum.Location = New System.Drawing.Point(257, 120)
        Me.LabelHiyoMonthSum.Name = "LabelHiyoMonthSum"
        Me.LabelHiyoMonthSum.Size = New System.Drawing.Size(78, 18)
        Me.LabelHiyoMonthSum.TabIndex = 1
        Me.LabelHiyoMonthSum.Text = "123,456,789"
        Me.LabelHiyoMonthSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GcCalendarService
        '
        Me.GcCalendarService.ActiveHolidayStyles = New String() {"hsSvc"}
        Me.GcCalendarService.ControlStyle = New GrapeCity.Win.Calendar.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextEffect.None, System.Drawing.SystemColors.WindowText, GrapeCity.Win.Calendar.AlignHorizontal.Left, GrapeCity.Win.Calendar.AlignVertical.Center)
        Me.GcCalendarService.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GcCalendarService.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcCalendarService.HeaderFormat = "ggg e年 M月"
        Me.GcCalendarService.HeaderStyle = New GrapeCity.Win.Calendar.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextEffect.None, System.Drawing.SystemColors.ControlText, GrapeCity.Win.Calendar.AlignHorizontal.Left, GrapeCity.Win.Calendar.AlignVertical.Center)
        Me.GcCalendarService.HolidayStyles = New GrapeCity.Win.Calendar.HolidayStyleCollection(New String() {"hsSvc"}, New GrapeCity.Win.Calendar.HolidayStyle() {New GrapeCity.Win.Calendar.HolidayStyle("ｻｰﾋﾞｽ", New GrapeCity.Win.Calendar.HolidayCollection(Nothing, New GrapeCity.Win.Calendar.Weekdays(New GrapeCity.Win.Calendar.DayOfWeekHolidayPolicy() {New GrapeCity.Win.Calendar.DayOfWeekHolidayPolicy(GrapeCity.Win.Calendar.WeekFlags.None, GrapeCity.Win.Calendar.HolidayOverride.None), New GrapeCity.Win.Calendar.DayOfWeekHolidayPolicy(GrapeCity.Win.Calendar.WeekFlags.None, GrapeCity.Win.Calendar.HolidayOverride.None), New GrapeCity.Win.Calendar.DayOfWeekHolidayPolicy(GrapeCity.Win.Calendar.WeekFlags.None, GrapeCity.Win.Calendar.HolidayOverride.None), New GrapeCity.Win.Calendar.DayOfWeekHolidayPolicy(GrapeCity.Win.Calendar.WeekFlags.None, GrapeCity.Win.Calendar.HolidayOverride.None), New GrapeCity.Win.Calendar.DayOfWeekHolidayPolicy(GrapeCity.Win.Calendar.WeekFlags.None, GrapeCity.Win.Calendar.HolidayOverride.None), New GrapeCity.Win.Calendar.DayOfWeekHolidayPolicy(GrapeCity.Win.Calendar.WeekFlags.None, GrapeCity.Win.Calendar.HolidayOverride.None), New GrapeCity.Win.Calendar.DayOfWeekHolidayPolicy(GrapeCity.Win.Calendar.WeekFlags.None, GrapeCity.Win.Calendar.HolidayOverride.None)})), New GrapeCity.Win.Calendar.SubStyle(System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.SystemColors.WindowText, False, False))})
        Me.GcCalendarService.ItemStyle = New GrapeCity.Win.Calendar.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextEffect.None, System.Drawing.SystemColors.WindowText, GrapeCity.Win.Calendar.AlignHorizontal.Center, GrapeCity.Win.Calendar.AlignVertical.Center)
        Me.GcCalendarService.Location = New System.Drawing.Point(792, 124)
        Me.GcCalendarService.MaxSelectionCount = 31
        Me.GcCalendarService.Name = "GcCalendarService"
        Me.GcCalendarService.SelectionMode = GrapeCity.Win.Calendar.SelectionMode.Multiple
        Me.GcCalendarService.ShowNavigator = GrapeCity.Win.Calendar.CalendarNavigators.None
        Me.GcCalendarService.ShowTodayMark = False
        Me.GcCalendarService.ShowTrailing = False
        Me.GcCalendarService.Size = New System.Drawing.Size(198, 194)
        Me.GcCalendarService.TabIndex = 19
        Me.GcCalendarService.TabStop = False
        Me.GcCalendarService.TitleStyle = New GrapeCity.Win.Calendar.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextEffect.None, System.Drawing.SystemColors.WindowText, GrapeCity.Win.Calendar.AlignHorizontal.Center, GrapeCity.Win.Calendar.AlignVertical.Center)
        Me.GcCalendarService.UseHeaderFormat = True
        Me.GcCalendarService.Weekdays = New GrapeCity.Win.Calendar.WeekdaysStyle(New GrapeCity.Win.Calendar.DayOfWeekStyle("日", GrapeCity.Win.Calendar.ReflectTitle.Holiday, New GrapeCity.Win.Calendar.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Calendar.WeekFlags.All), New GrapeCity.Win.Calendar.DayOfWeekStyle("月", GrapeCity.Win.Calendar.ReflectTitle.None, New GrapeCity.Win.Calendar.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Calendar.WeekFlags.None), New GrapeCity.Win.Calendar.DayOfWeekStyle("火", GrapeCity.Win.Calendar.ReflectTitle.None, New GrapeCity.Win.Calendar.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Calendar.WeekFlags.None), New GrapeCity.Win.Calendar.DayOfWeekStyle("水", GrapeCity.Win.Calendar.ReflectTitle.None, New GrapeCity.Win.Calendar.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Calendar.WeekFlags.None), New GrapeCity.Win.Calendar.DayOfWeekStyle("木", GrapeCity.Win.Calendar.ReflectTitle.None, New GrapeCity.Win.Calendar.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Calendar.WeekFlags.None), New GrapeCity.Win.Calendar.DayOfWeekStyle("金", GrapeCity.Win.Calendar.ReflectTitle.None, New GrapeCity.Win.Calendar.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Calendar.WeekFlags.None), New GrapeCity.Win.Calendar.DayOfWeekStyle("土", GrapeCity.Win.Calendar.ReflectTitle.Holiday, New GrapeCity.Win.Calendar.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Calendar.WeekFlags.All))
        '
        'ButtonCalSelect
        '
        Me.ButtonCalSelect.Location = New System.Drawing.Point(840, 88)
        Me.ButtonCalSelect.Name = "ButtonCalSelect"
        Me.ButtonCalSelect.Size = New System.Drawing.Size(72, 30)
        Me.ButtonCalSelect.TabIndex = 17
        Me.ButtonCalSelect.Text = "すべて選択"
        Me.ButtonCalSelect.UseVisualStyleBackColor = True
        '
        'ButtonCalClear
        '
        Me.ButtonCalClear.Location = New System.Drawing.Point(918, 88)
        Me.ButtonCalClear.Name = "ButtonCalClear"
        Me.ButtonCalClear.Size = New System.Drawing.Size(72, 30)
        Me.ButtonCalClear.TabIndex = 18
        Me.ButtonCalClear.Text = "クリア"
        Me.ButtonCalClear.UseVisualStyleBackColor = True
        '
        'FGridEntryService
        '
        Me.FGridEntryService.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridEntryService.AllowEditing = False
        Me.FGridEntryService.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.FGridEntryService.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridEntryService.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FGridEntryService.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FGridEntryService.ColumnInfo = resources.GetString("FGridEntryService.ColumnInfo")
        Me.FGridEntryService.ExtendLastCol = True
        Me.FGridEntryService.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridEntryService.Location = New System.Drawing.Point(10, 324)
        Me.FGridEntryService.Name = "FGridEntryService"
        Me.FGridEntryService.Rows.DefaultSize = 16
        Me.FGridEntryService.Rows.Fixed = 3
        Me.FGridEntryService.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
        Me.FGridEntryService.ShowButtons = C1.Win.C1FlexGrid.ShowButtonsEnum.WhenEditing
        Me.FGridEntryService.Size = New System.Drawing.Size(620, 212)
        Me.FGridEntryService.StyleInfo = resources.GetString("FGridEntryService.StyleInfo")
        Me.FGridEntryService.TabIndex = 20
        Me.FGridEntryService.TabStop = False
        '
        'FGridEntryHiyo
        '
        Me.FGridEntryHiyo.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridEntryHiyo.AllowEditing = False
        Me.FGridEntryHiyo.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.FGridEntryHiyo.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridEntryHiyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FGridEntryHiyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FGridEntryHiyo.ColumnInfo = resources.GetString("FGridEntryHiyo.ColumnInfo")
        Me.FGridEntryHiyo.ExtendLastCol = True
        Me.FGridEntryHiyo.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridEntryHiyo.Location = New System.Drawing.Point(636, 324)
        Me.FGridEntryHiyo.Name = "FGridEntryHiyo"
        Me.FGridEntryHiyo.Rows.DefaultSize = 16
        Me.FGridEntryHiyo.Rows.Fixed = 3
        Me.FGridEntryHiyo.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
        Me.FGridEntryHiyo.Size = New System.Drawing.Size(355, 212)
        Me.FGridEntryHiyo.StyleInfo = resources.GetString("FGridEntryHiyo.StyleInfo")
        Me.FGridEntryHiyo.TabIndex = 21
        Me.FGridEntryHiyo.TabStop = False
        '
        'FGridEntryHiyoDay
        '
        Me.FGridEntryHiyoDay.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridEntryHiyoDay.AllowEditing = False
        Me.FGridEntryHiyoDay.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.FGridEntryHiyoDay.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridEntryHiyoDay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FGridEntryHiyoDay.ColumnInfo = resources.GetString("FGridEntryHiyoDay.ColumnInfo")
        Me.FGridEntryHiyoDay.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridEntryHiyoDay.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.FGridEntryHiyoDay.Location = New System.Drawing.Point(927, 324)
        Me.FGridEntryHiyoDay.Name = "FGridEntryHiyoDay"
        Me.FGridEntryHiyoDay.Rows.Count = 12
        Me.FGridEntryHiyoDay.Rows.DefaultSize = 16
        Me.FGridEntryHiyoDay.Size = New System.Drawing.Size(64, 196)
        Me.FGridEntryHiyoDay.StyleInfo = resources.GetString("FGridEntryHiyoDay.StyleInfo")
        Me.FGridEntryHiyoDay.TabIndex = 22
        Me.FGridEntryHiyoDay.TabStop = False
        '
        'ButtonBikou
        '
        Me.ButtonBikou.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonBikou.Location = New System.Drawing.Point(754, 542)
        Me.ButtonBikou.Name = "ButtonBikou"
        Me.ButtonBikou.Size = New System.Drawing.Size(72, 27)
        Me.ButtonBikou.TabIndex = 26
        Me.ButtonBikou.Text = "備考編集"
        Me.ButtonBikou.UseVisualStyleBackColor = True
        '
        'ButtonGridSelect
        '
        Me.ButtonGridSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGridSelect.Location = New System.Drawing.Point(840, 542)
        Me.ButtonGridSelect.Name = "ButtonGridSelect"
        Me.ButtonGridSelect.Size = New System.Drawing.Size(72, 27)
        Me.ButtonGridSelect.TabIndex = 27
        Me.ButtonGridSelect.Text = "すべて選択"
        Me.ButtonGridSelect.UseVisualStyleBackColor = True
        '
        'ButtonGridClear
        '
        Me.ButtonGridClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonGridClear.Location = New System.Drawing.Point(918, 542)
        Me.ButtonGridClear.Name = "ButtonGridClear"
        Me.ButtonGridClear.Size = New System.Drawing.Size(72, 27)
        Me.ButtonGridClear.TabIndex = 28
        Me.ButtonGridClear.Text = "クリア"
        Me.ButtonGridClear.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.ButtonCancel)
        Me.GroupBox4.Controls.Add(Me.ButtonAllDelete)
        Me.GroupBox4.Controls.Add(Me.ButtonDelete)
        Me.GroupBox4.Controls.Add(Me.ButtonSave)
        Me.GroupBox4.Controls.Add(Me.RadioHiyou)
        Me.GroupBox4.Controls.Add(Me.RadioService)
        Me.GroupBox4.Controls.Add(Me.RadioServiceHiyou)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox4.Location = New System.Drawing.Point(611, 575)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(380, 77)
        Me.GroupBox4.TabIndex = 29
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "サービス・特定費用の登録オプション"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonCancel.Location = New System.Drawing.Point(114, 39)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(76, 30)
        Me.ButtonCancel.TabIndex = 4
        Me.ButtonCancel.Text = "取消"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonAllDelete
        '
        Me.ButtonAllDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAllDelete.Location = New System.Drawing.Point(278, 39)
        Me.ButtonAllDelete.Name = "ButtonAllDelete"
        Me.ButtonAllDelete.Size = New System.Drawing.Size(90, 30)
        Me.ButtonAllDelete.TabIndex = 6
        Me.ButtonAllDelete.Text = "すべて削除"
        Me.ButtonAllDelete.UseVisualStyleBackColor = True
        '
        'ButtonDelete
        '
        Me.ButtonDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDelete.Location = New System.Drawing.Point(196, 39)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(76, 30)
        Me.ButtonDelete.TabIndex = 5
        Me.ButtonDelete.Text = "削除"
        Me.ButtonDelete.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSave.Location = New System.Drawing.Point(10, 39)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(98, 30)
        Me.ButtonSave.TabIndex = 3
        Me.ButtonSave.Text = "登録"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'RadioHiyou
        '
        Me.RadioHiyou.AutoSize = True
        Me.RadioHiyou.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioHiyou.Location = New System.Drawing.Point(255, 18)
        Me.RadioHiyou.Name = "RadioHiyou"
        Me.RadioHiyou.Size = New System.Drawing.Size(95, 16)
        Me.RadioHiyou.TabIndex = 2
        Me.RadioHiyou.Text = "特定費用のみ"
        Me.RadioHiyou.UseVisualStyleBackColor = True
        '
        'RadioService
        '
        Me.RadioService.AutoSize = True
        Me.RadioService.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioService.Location = New System.Drawing.Point(150, 18)
        Me.RadioService.Name = "RadioService"
        Me.RadioService.Size = New System.Drawing.Size(92, 16)
        Me.RadioService.TabIndex = 1
        Me.RadioService.Text = "サービスのみ"
        Me.RadioService.UseVisualStyleBackColor = True
        '
        'RadioServiceHiyou
        '
        Me.RadioServiceHiyou.AutoSize = True
        Me.RadioServiceHiyou.BackColor = System.Drawing.SystemColors.Control
        Me.RadioServiceHiyou.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioServiceHiyou.Location = New System.Drawing.Point(12, 18)
        Me.RadioServiceHiyou.Name = "RadioServiceHiyou"
        Me.RadioServiceHiyou.Size = New System.Drawing.Size(125, 16)
        Me.RadioServiceHiyou.TabIndex = 0
        Me.RadioServiceHiyou.Text = "サービスと特定費用"
        Me.RadioServiceHiyou.UseVisualStyleBackColor = False
        '
        'PanelKeiyaku
        '
        Me.PanelKeiyaku.Controls.Add(Me.LabelKeiyakuOver)
        Me.PanelKeiyaku.Controls.Add(Me.LabelTeikyoRyou)
        Me.PanelKeiyaku.Controls.Add(Me.LabelShikyuTani4)
        Me.PanelKeiyaku.Controls.Add(Me.Label27)
        Me.PanelKeiyaku.Controls.Add(Me.LabelShikyuTani2)
        Me.PanelKeiyaku.Controls.Add(Me.Label36)
        Me.PanelKeiyaku.Controls.Add(Me.LabelKeiyakuZan)
        Me.PanelKeiyaku.Controls.Add(Me.LabelKeiyakuRyou)
        Me.PanelKeiyaku.Controls.Add(Me.LabelShikyuTani3)
        Me.PanelKeiyaku.Controls.Add(Me.Label34)
        Me.PanelKeiyaku.Controls.Add(Me.LabelShikyuTani1)
        Me.PanelKeiyaku.Controls.Add(Me.Label32)
        Me.PanelKeiyaku.Controls.Add(Me.Label31)
        Me.PanelKeiyaku.Controls.Add(Me.ShapeContainer2)
        Me.PanelKeiyaku.Location = New System.Drawing.Point(400, 249)
        Me.PanelKeiyaku.Name = "PanelKeiyaku"
        Me.PanelKeiyaku.Size = New System.Drawing.Size(386, 69)
        Me.PanelKeiyaku.TabIndex = 16
        '
        'LabelKeiyakuOver
        '
        Me.LabelKeiyakuOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelKeiyakuOver.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelKeiyakuOver.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKeiyakuOver.Location = New System.Drawing.Point(287, 45)
        Me.LabelKeiyakuOver.Name = "LabelKeiyakuOver"
        Me.LabelKeiyakuOver.Size = New System.Drawing.Size(48, 20)
        Me.LabelKeiyakuOver.TabIndex = 12
        Me.LabelKeiyakuOver.Text = "999:99"
        Me.LabelKeiyakuOver.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTeikyoRyou
        '
        Me.LabelTeikyoRyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelTeikyoRyou.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTeikyoRyou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTeikyoRyou.Location = New System.Drawing.Point(101, 45)
        Me.LabelTeikyoRyou.Name = "LabelTeikyoRyou"
        Me.LabelTeikyoRyou.Size = New System.Drawing.Size(48, 20)
        Me.LabelTeikyoRyou.TabIndex = 9
        Me.LabelTeikyoRyou.Text = "999:99"
        Me.LabelTeikyoRyou.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelShikyuTani4
        '
        Me.LabelShikyuTani4.AutoSize = True
        Me.LabelShikyuTani4.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelShikyuTani4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelShikyuTani4.Location = New System.Drawing.Point(341, 49)
        Me.LabelShikyuTani4.Name = "LabelShikyuTani4"
        Me.LabelShikyuTani4.Size = New System.Drawing.Size(29, 12)
        Me.LabelShikyuTani4.TabIndex = 13
        Me.LabelShikyuTani4.Text = "時間"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(204, 49)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(77, 12)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "支給量超過分"
        '
        'LabelShikyuTani2
        '
        Me.LabelShikyuTani2.AutoSize = True
        Me.LabelShikyuTani2.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelShikyuTani2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelShikyuTani2.Location = New System.Drawing.Point(155, 49)
        Me.LabelShikyuTani2.Name = "LabelShikyuTani2"
        Me.LabelShikyuTani2.Size = New System.Drawing.Size(29, 12)
        Me.LabelShikyuTani2.TabIndex = 10
        Me.LabelShikyuTani2.Text = "時間"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(27, 49)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(53, 12)
        Me.Label36.TabIndex = 8
        Me.Label36.Text = "既提供量"
        '
        'LabelKeiyakuZan
        '
        Me.LabelKeiyakuZan.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelKeiyakuZan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelKeiyakuZan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKeiyakuZan.Location = New System.Drawing.Point(287, 23)
        Me.LabelKeiyakuZan.Name = "LabelKeiyakuZan"
        Me.LabelKeiyakuZan.Size = New System.Drawing.Size(48, 20)
        Me.LabelKeiyakuZan.TabIndex = 6
        Me.LabelKeiyakuZan.Text = "999:99"
        Me.LabelKeiyakuZan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelKeiyakuRyou
        '
        Me.LabelKeiyakuRyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelKeiyakuRyou.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelKeiyakuRyou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKeiyakuRyou.Location = New System.Drawing.Point(101, 23)
        Me.LabelKeiyakuRyou.Name = "LabelKeiyakuRyou"
        Me.LabelKeiyakuRyou.Size = New System.Drawing.Size(48, 20)
        Me.LabelKeiyakuRyou.TabIndex = 3
        Me.LabelKeiyakuRyou.Text = "999:99"
        Me.LabelKeiyakuRyou.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelShikyuTani3
        '
        Me.LabelShikyuTani3.AutoSize = True
        Me.LabelShikyuTani3.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelShikyuTani3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelShikyuTani3.Location = New System.Drawing.Point(341, 27)
        Me.LabelShikyuTani3.Name = "LabelShikyuTani3"
        Me.LabelShikyuTani3.Size = New System.Drawing.Size(29, 12)
        Me.LabelShikyuTani3.TabIndex = 7
        Me.LabelShikyuTani3.Text = "時間"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(204, 27)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(53, 12)
        Me.Label34.TabIndex = 5
        Me.Label34.Text = "支給量残"
        '
        'LabelShikyuTani1
        '
        Me.LabelShikyuTani1.AutoSize = True
        Me.LabelShikyuTani1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LabelShikyuTani1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelShikyuTani1.Location = New System.Drawing.Point(155, 27)
        Me.LabelShikyuTani1.Name = "LabelShikyuTani1"
        Me.LabelShikyuTani1.Size = New System.Drawing.Size(29, 12)
        Me.LabelShikyuTani1.TabIndex = 4
        Me.LabelShikyuTani1.Text = "時間"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(27, 27)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(65, 12)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "契約支給量"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Navy
        Me.Label31.Location = New System.Drawing.Point(27, 6)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(90, 12)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "契約・支給情報"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RectangleShape7})
        Me.ShapeContainer2.Size = New System.Drawing.Size(386, 69)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Navy
        Me.RectangleShape3.BorderWidth = 2
        Me.RectangleShape3.CornerRadius = 5
        Me.RectangleShape3.Enabled = False
        Me.RectangleShape3.Location = New System.Drawing.Point(20, 1)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(100, 20)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape7.BorderColor = System.Drawing.Color.Navy
        Me.RectangleShape7.BorderWidth = 2
        Me.RectangleShape7.CornerRadius = 10
        Me.RectangleShape7.Enabled = False
        Me.RectangleShape7.Location = New System.Drawing.Point(2, 12)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(381, 55)
        '
        'ButtonEnd
        '
        Me.ButtonEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonEnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonEnd.Location = New System.Drawing.Point(840, 656)
        Me.ButtonEnd.Name = "ButtonEnd"
        Me.ButtonEnd.Size = New System.Drawing.Size(150, 30)
        Me.ButtonEnd.TabIndex = 32
        Me.ButtonEnd.Text = "戻る"
        Me.ButtonEnd.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabelEditMode)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.ShapeContainer3)
        Me.Panel1.Location = New System.Drawing.Point(10, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(84, 59)
        Me.Panel1.TabIndex = 0
        '
        'LabelEditMode
        '
        Me.LabelEditMode.BackColor = System.Drawing.Color.Black
        Me.LabelEditMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelEditMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEditMode.ForeColor = System.Drawing.Color.Yellow
        Me.LabelEditMode.Location = New System.Drawing.Point(11, 25)
        Me.LabelEditMode.Name = "LabelEditMode"
        Me.LabelEditMode.Size = New System.Drawing.Size(63, 25)
        Me.LabelEditMode.TabIndex = 2
        Me.LabelEditMode.Text = "修正中"
        Me.LabelEditMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(9, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "登録モード"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4})
        Me.ShapeContainer3.Size = New System.Drawing.Size(84, 59)
        Me.ShapeContainer3.TabIndex = 0
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.RectangleShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape4.BorderColor = System.Drawing.Color.Green
        Me.RectangleShape4.BorderWidth = 2
        Me.RectangleShape4.CornerRadius = 10
        Me.RectangleShape4.Enabled = False
        Me.RectangleShape4.Location = New System.Drawing.Point(2, 2)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(80, 55)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LabelCityMei)
        Me.Panel2.Controls.Add(Me.LabelCityCD)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.LabelSyougaiKbn)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.LabelJidoMei)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.LabelJyukyusyaMei)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.LabelJyukyusyaNo)
        Me.Panel2.Controls.Add(Me.ShapeContainer4)
        Me.Panel2.Location = New System.Drawing.Point(100, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(894, 44)
        Me.Panel2.TabIndex = 1
        '
        'LabelCityMei
        '
        Me.LabelCityMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelCityMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCityMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCityMei.Location = New System.Drawing.Point(645, 13)
        Me.LabelCityMei.Name = "LabelCityMei"
        Me.LabelCityMei.Size = New System.Drawing.Size(225, 21)
        Me.LabelCityMei.TabIndex = 10
        Me.LabelCityMei.Text = "１２３４５６７８９●１２３４５６７８"
        Me.LabelCityMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCityCD
        '
        Me.LabelCityCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelCityCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCityCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCityCD.Location = New System.Drawing.Point(589, 13)
        Me.LabelCityCD.Name = "LabelCityCD"
        Me.LabelCityCD.Size = New System.Drawing.Size(50, 21)
        Me.LabelCityCD.TabIndex = 9
        Me.LabelCityCD.Text = "123456"
        Me.LabelCityCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(542, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 12)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "市町村"
        '
        'LabelSyougaiKbn
        '
        Me.LabelSyougaiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSyougaiKbn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSyougaiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSyougaiKbn.Location = New System.Drawing.Point(482, 13)
        Me.LabelSyougaiKbn.Name = "LabelSyougaiKbn"
        Me.LabelSyougaiKbn.Size = New System.Drawing.Size(48, 21)
        Me.LabelSyougaiKbn.TabIndex = 7
        Me.LabelSyougaiKbn.Text = "１２３"
        Me.LabelSyougaiKbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(399, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 12)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "障害支援区分"
        '
        'LabelJidoMei
        '
        Me.LabelJidoMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJidoMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJidoMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJidoMei.Location = New System.Drawing.Point(284, 13)
        Me.LabelJidoMei.Name = "LabelJidoMei"
        Me.LabelJidoMei.Size = New System.Drawing.Size(105, 21)
        Me.LabelJidoMei.TabIndex = 5
        Me.LabelJidoMei.Text = "１２３４５６７８"
        Me.LabelJidoMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(249, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "児童"
        '
        'LabelJyukyusyaMei
        '
        Me.LabelJyukyusyaMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJyukyusyaMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJyukyusyaMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJyukyusyaMei.Location = New System.Drawing.Point(138, 13)
        Me.LabelJyukyusyaMei.Name = "LabelJyukyusyaMei"
        Me.LabelJyukyusyaMei.Size = New System.Drawing.Size(105, 21)
        Me.LabelJyukyusyaMei.TabIndex = 3
        Me.LabelJyukyusyaMei.Text = "１２３４５６７８"
        Me.LabelJyukyusyaMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "受給者"
        '
        'LabelJyukyusyaNo
        '
        Me.LabelJyukyusyaNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJyukyusyaNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJyukyusyaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJyukyusyaNo.Location = New System.Drawing.Point(62, 13)
        Me.LabelJyukyusyaNo.Name = "LabelJyukyusyaNo"
        Me.LabelJyukyusyaNo.Size = New System.Drawing.Size(70, 21)
        Me.LabelJyukyusyaNo.TabIndex = 2
        Me.LabelJyukyusyaNo.Text = "1234567890"
        Me.LabelJyukyusyaNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer4.Size = New System.Drawing.Size(894, 44)
        Me.ShapeContainer4.TabIndex = 0
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RectangleShape1.BorderWidth = 2
        Me.RectangleShape1.CornerRadius = 10
        Me.RectangleShape1.Enabled = False
        Me.RectangleShape1.Location = New System.Drawing.Point(2, 2)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(890, 40)
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Controls.Add(Me.CheckJougenKanri)
        Me.Panel3.Controls.Add(Me.Label66)
        Me.Panel3.Controls.Add(Me.Label65)
        Me.Panel3.Controls.Add(Me.LabelKyufuSeikyuSum)
        Me.Panel3.Controls.Add(Me.Label63)
        Me.Panel3.Controls.Add(Me.LabelKyufuSum)
        Me.Panel3.Controls.Add(Me.Label61)
        Me.Panel3.Controls.Add(Me.Label60)
        Me.Panel3.Controls.Add(Me.Label59)
        Me.Panel3.Controls.Add(Me.LabelRiyoSeikyuSum)
        Me.Panel3.Controls.Add(Me.Label57)
        Me.Panel3.Controls.Add(Me.LabelHiyoSum)
        Me.Panel3.Controls.Add(Me.Label54)
        Me.Panel3.Controls.Add(Me.Label50)
        Me.Panel3.Controls.Add(Me.Label49)
        Me.Panel3.Controls.Add(Me.Label48)
        Me.Panel3.Controls.Add(Me.Label47)
        Me.Panel3.Controls.Add(Me.Label46)
        Me.Panel3.Controls.Add(Me.LabelKasanSum)
        Me.Panel3.Controls.Add(Me.LabelServiceSum)
        Me.Panel3.Controls.Add(Me.Label42)
        Me.Panel3.Controls.Add(Me.Label41)
        Me.Panel3.Controls.Add(Me.LabelJougenGaku)
        Me.Panel3.Controls.Add(Me.LabelRiyoFutanSum)
        Me.Panel3.Controls.Add(Me.ShapeContainer5)
        Me.Panel3.Location = New System.Drawing.Point(10, 539)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(579, 152)
        Me.Panel3.TabIndex = 23
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Purple
        Me.Label38.Location = New System.Drawing.Point(27, 7)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(57, 12)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "当月合計"
        '
        'CheckJougenKanri
        '
        Me.CheckJougenKanri.AutoSize = True
        Me.CheckJougenKanri.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.CheckJougenKanri.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckJougenKanri.Location = New System.Drawing.Point(10, 59)
        Me.CheckJougenKanri.Name = "CheckJougenKanri"
        Me.CheckJougenKanri.Size = New System.Drawing.Size(156, 16)
        Me.CheckJougenKanri.TabIndex = 11
        Me.CheckJougenKanri.Text = "上限額管理加算の対象者"
        Me.CheckJougenKanri.UseVisualStyleBackColor = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label66.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Purple
        Me.Label66.Location = New System.Drawing.Point(345, 122)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(83, 12)
        Me.Label66.TabIndex = 24
        Me.Label66.Text = "給付費請求額"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label65.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(555, 122)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(17, 12)
        Me.Label65.TabIndex = 26
        Me.Label65.Text = "円"
        '
        'LabelKyufuSeikyuSum
        '
        Me.LabelKyufuSeikyuSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelKyufuSeikyuSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelKyufuSeikyuSum.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKyufuSeikyuSum.ForeColor = System.Drawing.Color.Maroon
        Me.LabelKyufuSeikyuSum.Location = New System.Drawing.Point(434, 117)
        Me.LabelKyufuSeikyuSum.Name = "LabelKyufuSeikyuSum"
        Me.LabelKyufuSeikyuSum.Size = New System.Drawing.Size(115, 21)
        Me.LabelKyufuSeikyuSum.TabIndex = 25
        Me.LabelKyufuSeikyuSum.Text = "1,234,567"
        Me.LabelKyufuSeikyuSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label63.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(555, 92)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(17, 12)
        Me.Label63.TabIndex = 20
        Me.Label63.Text = "円"
        '
        'LabelKyufuSum
        '
        Me.LabelKyufuSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelKyufuSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelKyufuSum.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKyufuSum.ForeColor = System.Drawing.Color.Maroon
        Me.LabelKyufuSum.Location = New System.Drawing.Point(434, 87)
        Me.LabelKyufuSum.Name = "LabelKyufuSum"
        Me.LabelKyufuSum.Size = New System.Drawing.Size(115, 21)
        Me.LabelKyufuSum.TabIndex = 19
        Me.LabelKyufuSum.Text = "1,234,567"
        Me.LabelKyufuSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label61.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Purple
        Me.Label61.Location = New System.Drawing.Point(345, 92)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(70, 12)
        Me.Label61.TabIndex = 18
        Me.Label61.Text = "給付費合計"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label60.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(240, 122)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(17, 12)
        Me.Label60.TabIndex = 23
        Me.Label60.Text = "円"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label59.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Purple
        Me.Label59.Location = New System.Drawing.Point(10, 122)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(83, 12)
        Me.Label59.TabIndex = 21
        Me.Label59.Text = "利用者請求額"
        '
        'LabelRiyoSeikyuSum
        '
        Me.LabelRiyoSeikyuSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelRiyoSeikyuSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRiyoSeikyuSum.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelRiyoSeikyuSum.ForeColor = System.Drawing.Color.Maroon
        Me.LabelRiyoSeikyuSum.Location = New System.Drawing.Point(99, 117)
        Me.LabelRiyoSeikyuSum.Name = "LabelRiyoSeikyuSum"
        Me.LabelRiyoSeikyuSum.Size = New System.Drawing.Size(135, 21)
        Me.LabelRiyoSeikyuSum.TabIndex = 22
        Me.LabelRiyoSeikyuSum.Text = "123,456,789"
        Me.LabelRiyoSeikyuSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label57.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(240, 93)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(17, 12)
        Me.Label57.TabIndex = 17
        Me.Label57.Text = "円"
        '
        'LabelHiyoSum
        '
        Me.LabelHiyoSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelHiyoSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelHiyoSum.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHiyoSum.Location = New System.Drawing.Point(149, 87)
        Me.LabelHiyoSum.Name = "LabelHiyoSum"
        Me.LabelHiyoSum.Size = New System.Drawing.Size(85, 21)
        Me.LabelHiyoSum.TabIndex = 16
        Me.LabelHiyoSum.Text = "1,234,567"
        Me.LabelHiyoSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label54.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(10, 93)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(137, 12)
        Me.Label54.TabIndex = 15
        Me.Label54.Text = "特定費用（消費税込み）"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(555, 63)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(17, 12)
        Me.Label50.TabIndex = 14
        Me.Label50.Text = "円"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(381, 63)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(53, 12)
        Me.Label49.TabIndex = 12
        Me.Label49.Text = "加算項目"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(555, 33)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(17, 12)
        Me.Label48.TabIndex = 9
        Me.Label48.Text = "円"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(381, 33)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(77, 12)
        Me.Label47.TabIndex = 7
        Me.Label47.Text = "サービス金額"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(358, 33)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(17, 12)
        Me.Label46.TabIndex = 6
        Me.Label46.Text = "円"
        '
        'LabelKasanSum
        '
        Me.LabelKasanSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelKasanSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelKasanSum.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKasanSum.Location = New System.Drawing.Point(464, 57)
        Me.LabelKasanSum.Name = "LabelKasanSum"
        Me.LabelKasanSum.Size = New System.Drawing.Size(85, 21)
        Me.LabelKasanSum.TabIndex = 13
        Me.LabelKasanSum.Text = "1,234,567"
        Me.LabelKasanSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelServiceSum
        '
        Me.LabelServiceSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelServiceSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelServiceSum.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelServiceSum.Location = New System.Drawing.Point(464, 27)
        Me.LabelServiceSum.Name = "LabelServiceSum"
        Me.LabelServiceSum.Size = New System.Drawing.Size(85, 21)
        Me.LabelServiceSum.TabIndex = 8
        Me.LabelServiceSum.Text = "1,234,567"
        Me.LabelServiceSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(240, 27)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(21, 21)
        Me.Label42.TabIndex = 4
        Me.Label42.Text = "/"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(10, 33)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(119, 12)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "利用者負担額/上限額"
        '
        'LabelJougenGaku
        '
        Me.LabelJougenGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJougenGaku.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJougenGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJougenGaku.Location = New System.Drawing.Point(267, 27)
        Me.LabelJougenGaku.Name = "LabelJougenGaku"
        Me.LabelJougenGaku.Size = New System.Drawing.Size(85, 21)
        Me.LabelJougenGaku.TabIndex = 5
        Me.LabelJougenGaku.Text = "上限なし"
        Me.LabelJougenGaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelRiyoFutanSum
        '
        Me.LabelRiyoFutanSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelRiyoFutanSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRiyoFutanSum.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelRiyoFutanSum.Location = New System.Drawing.Point(149, 27)
        Me.LabelRiyoFutanSum.Name = "LabelRiyoFutanSum"
        Me.LabelRiyoFutanSum.Size = New System.Drawing.Size(85, 21)
        Me.LabelRiyoFutanSum.TabIndex = 3
        Me.LabelRiyoFutanSum.Text = "1,234,567"
        Me.LabelRiyoFutanSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape6})
        Me.ShapeContainer5.Size = New System.Drawing.Size(579, 152)
        Me.ShapeContainer5.TabIndex = 0
        Me.ShapeContainer5.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Purple
        Me.RectangleShape2.BorderWidth = 2
        Me.RectangleShape2.CornerRadius = 5
        Me.RectangleShape2.Enabled = False
        Me.RectangleShape2.Location = New System.Drawing.Point(20, 2)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(70, 20)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.RectangleShape6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape6.BorderColor = System.Drawing.Color.Purple
        Me.RectangleShape6.BorderWidth = 2
        Me.RectangleShape6.CornerRadius = 10
        Me.RectangleShape6.Enabled = False
        Me.RectangleShape6.Location = New System.Drawing.Point(2, 13)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(575, 135)
        '
        'ButtonEdit
        '
        Me.ButtonEdit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonEdit.Location = New System.Drawing.Point(81, 67)
        Me.ButtonEdit.Name = "ButtonEdit"
        Me.ButtonEdit.Size = New System.Drawing.Size(65, 30)
        Me.ButtonEdit.TabIndex = 3
        Me.ButtonEdit.Text = "修正"
        Me.ButtonEdit.UseVisualStyleBackColor = True
        '
        'ButtonDetail
        '
        Me.ButtonDetail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDetail.Location = New System.Drawing.Point(676, 542)
        Me.ButtonDetail.Name = "ButtonDetail"
        Me.ButtonDetail.Size = New System.Drawing.Size(72, 27)
        Me.ButtonDetail.TabIndex = 25
        Me.ButtonDetail.Text = "詳細表示"
        Me.ButtonDetail.UseVisualStyleBackColor = True
        '
        'ButtonSyukei
        '
        Me.ButtonSyukei.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSyukei.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSyukei.Location = New System.Drawing.Point(689, 656)
        Me.ButtonSyukei.Name = "ButtonSyukei"
        Me.ButtonSyukei.Size = New System.Drawing.Size(72, 30)
        Me.ButtonSyukei.TabIndex = 31
        Me.ButtonSyukei.Text = "一連集計"
        Me.ButtonSyukei.UseVisualStyleBackColor = True
        '
        'ButtonFutari
        '
        Me.ButtonFutari.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFutari.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonFutari.Location = New System.Drawing.Point(611, 656)
        Me.ButtonFutari.Name = "ButtonFutari"
        Me.ButtonFutari.Size = New System.Drawing.Size(72, 30)
        Me.ButtonFutari.TabIndex = 30
        Me.ButtonFutari.Text = "２人変換"
        Me.ButtonFutari.UseVisualStyleBackColor = True
        '
        'CheckPreChange
        '
        Me.CheckPreChange.AccessibleDescription = ""
        Me.CheckPreChange.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckPreChange.AutoSize = True
        Me.CheckPreChange.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckPreChange.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckPreChange.Location = New System.Drawing.Point(607, 548)
        Me.CheckPreChange.Name = "CheckPreChange"
        Me.CheckPreChange.Size = New System.Drawing.Size(63, 16)
        Me.CheckPreChange.TabIndex = 24
        Me.CheckPreChange.Text = "変換前"
        Me.CheckPreChange.UseVisualStyleBackColor = True
        '
        'FormServiceInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.CheckPreChange)
        Me.Controls.Add(Me.ButtonFutari)
        Me.Controls.Add(Me.ButtonSyukei)
        Me.Controls.Add(Me.ButtonDetail)
        Me.Controls.Add(Me.ButtonEdit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonEnd)
        Me.Controls.Add(Me.PanelKeiyaku)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.ButtonGridClear)
        Me.Controls.Add(Me.ButtonGridSelect)
        Me.Controls.Add(Me.ButtonBikou)
        Me.Controls.Add(Me.FGridEntryHiyoDay)
        Me.Controls.Add(Me.FGridEntryHiyo)
        Me.Controls.Add(Me.FGridEntryService)
        Me.Controls.Add(Me.ButtonCalClear)
        Me.Controls.Add(Me.ButtonCalSelect)
        Me.Controls.Add(Me.GcCalendarService)
        Me.Controls.Add(Me.TabHiyo)
        Me.Controls.Add(Me.ButtonNew)
        Me.Controls.Add(Me.LabelServiceMei)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.LabelTanka)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.LabelChiikiMei)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LabelJigyoMei)
        Me.Controls.Add(Me.LabelJigyoCD)
        Me.Controls.Add(Me.Label11)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormServiceInput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "サービス情報入力"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PanelFukusu.ResumeLayout(False)
        Me.PanelFukusu.PerformLayout()
        CType(Me.GcNumberFukusu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelIdou.ResumeLayout(False)
        Me.PanelIdou.PerformLayout()
        CType(Me.GcDateIdouTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateIdouFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateTimeTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateTimeFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGridServiceList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabHiyo.ResumeLayout(False)
        Me.TabPageDay.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.FGridHiyoDayList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageMonth.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.FGridHiyoMonthList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcCalendarService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGridEntryService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGridEntryHiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGridEntryHiyoDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.PanelKeiyaku.ResumeLayout(False)
        Me.PanelKeiyaku.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
