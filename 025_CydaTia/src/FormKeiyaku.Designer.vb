Partial Class FormKeiyaku
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DateFieldEditorControl1 As GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateFieldEditorControl2 As GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateFieldEditorControl3 As GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateFieldEditorControl4 As GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateFieldEditorControl5 As GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateFieldEditorControl6 As GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateEraFieldEditorControl1 As GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateEraFieldEditorControl2 As GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateEraFieldEditorControl3 As GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateEraFieldEditorControl4 As GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateEraFieldEditorControl5 As GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateEraFieldEditorControl6 As GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateEraYearFieldEditorControl1 As GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateEraYearFieldEditorControl2 As GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateEraYearFieldEditorControl3 As GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateEraYearFieldEditorControl4 As GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateEraYearFieldEditorControl5 As GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateEraYearFieldEditorControl6 As GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralFieldEditorControl1 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl3 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl4 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl5 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl6 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl7 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl8 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl9 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl10 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl11 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl12 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl13 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl14 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl15 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl16 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl17 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl18 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralFieldEditorControl19 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthFieldEditorControl1 As GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateMonthFieldEditorControl2 As GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateMonthFieldEditorControl3 As GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateMonthFieldEditorControl4 As GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateMonthFieldEditorControl5 As GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateMonthFieldEditorControl6 As GrapeCity.Win.Editors.Fields.DateMonthField
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormKeiyaku))
        DateEraFieldEditorControl1 = New GrapeCity.Win.Editors.Fields.DateEraField()
        DateEraYearFieldEditorControl1 = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        DateLiteralFieldEditorControl1 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateMonthFieldEditorControl1 = New GrapeCity.Win.Editors.Fields.DateMonthField()
        DateLiteralFieldEditorControl3 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateFieldEditorControl1 = New GrapeCity.Win.Editors.Fields.DateDayField()
        DateLiteralFieldEditorControl4 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateEraFieldEditorControl2 = New GrapeCity.Win.Editors.Fields.DateEraField()
        DateEraYearFieldEditorControl2 = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        DateLiteralFieldEditorControl5 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateMonthFieldEditorControl2 = New GrapeCity.Win.Editors.Fields.DateMonthField()
        DateLiteralFieldEditorControl6 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateFieldEditorControl2 = New GrapeCity.Win.Editors.Fields.DateDayField()
        DateLiteralFieldEditorControl7 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateEraFieldEditorControl3 = New GrapeCity.Win.Editors.Fields.DateEraField()
        DateEraYearFieldEditorControl3 = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        DateLiteralFieldEditorControl8 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateMonthFieldEditorControl3 = New GrapeCity.Win.Editors.Fields.DateMonthField()
        DateLiteralFieldEditorControl9 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateFieldEditorControl3 = New GrapeCity.Win.Editors.Fields.DateDayField()
        DateLiteralFieldEditorControl10 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateEraFieldEditorControl4 = New GrapeCity.Win.Editors.Fields.DateEraField()
        DateEraYearFieldEditorControl4 = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        DateLiteralFieldEditorControl11 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateMonthFieldEditorControl4 = New GrapeCity.Win.Editors.Fields.DateMonthField()
        DateLiteralFieldEditorControl12 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateFieldEditorControl4 = New GrapeCity.Win.Editors.Fields.DateDayField()
        DateLiteralFieldEditorControl13 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateEraFieldEditorControl5 = New GrapeCity.Win.Editors.Fields.DateEraField()
        DateEraYearFieldEditorControl5 = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        DateLiteralFieldEditorControl14 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateMonthFieldEditorControl5 = New GrapeCity.Win.Editors.Fields.DateMonthField()
        DateLiteralFieldEditorControl15 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateFieldEditorControl5 = New GrapeCity.Win.Editors.Fields.DateDayField()
        DateLiteralFieldEditorControl16 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateEraFieldEditorControl6 = New GrapeCity.Win.Editors.Fields.DateEraField()
        DateEraYearFieldEditorControl6 = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        DateLiteralFieldEditorControl17 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateMonthFieldEditorControl6 = New GrapeCity.Win.Editors.Fields.DateMonthField()
        DateLiteralFieldEditorControl18 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateFieldEditorControl6 = New GrapeCity.Win.Editors.Fields.DateDayField()
        DateLiteralFieldEditorControl19 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.ToolStripMenu = New System.Windows.Forms.ToolStrip()
        Me.TButtonFrom = New System.Windows.Forms.ToolStripButton()
        Me.TButtonTo = New System.Windows.Forms.ToolStripButton()
        Me.TButtonCorrect = New System.Windows.Forms.ToolStripButton()
        Me.TButtonDelete = New System.Windows.Forms.ToolStripButton()
        Me.TButtonAdd = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonSave = New System.Windows.Forms.ToolStripButton()
        Me.TButtonCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonEnd = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupHosoku = New System.Windows.Forms.GroupBox()
        Me.GroupRent = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.GcNumberRent = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GroupLight = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GcNumberLightMonth = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GcNumberLightDay = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.RadioLightMonth = New System.Windows.Forms.RadioButton()
        Me.RadioLightDay = New System.Windows.Forms.RadioButton()
        Me.GroupFood = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GcNumberFoodDay = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNumberSupper = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNumberLunch = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNumberBreakfast = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.RadioFoodDay = New System.Windows.Forms.RadioButton()
        Me.RadioFoodMeal = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GcDateHosokuTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton5 = New GrapeCity.Win.Editors.DropDownButton()
        Me.GcDateHosokuFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton6 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ButtonHosokuDelete = New System.Windows.Forms.Button()
        Me.ButtonHosokuAdd = New System.Windows.Forms.Button()
        Me.FGridHosoku = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelJukyuNo = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelCityName = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelCityCD = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelJidouName = New System.Windows.Forms.Label()
        Me.LabelJukyuName = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PanelSikyuuDay = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.GcNumberSikyuuD = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PanelSikyuuCount = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GcNumberSikyuuC = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PanelIdou = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GcNumberIdouM = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNumberIdouH = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PanelSikyuuTime = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GcNumberSikyuuM = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNumberSikyuuH = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.LabelSikyuuRyou = New System.Windows.Forms.Label()
        Me.PanelRiyuuAndNo = New System.Windows.Forms.Panel()
        Me.CheckYobi = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboSyuuryouRiyuu = New System.Windows.Forms.ComboBox()
        Me.ComboKinyuuNo = New System.Windows.Forms.ComboBox()
        Me.ComboKeiyakuRiyuu = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PanelInOut = New System.Windows.Forms.Panel()
        Me.LabelIOMessage = New System.Windows.Forms.Label()
        Me.LabelOut = New System.Windows.Forms.Label()
        Me.GcDateOut = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton3 = New GrapeCity.Win.Editors.DropDownButton()
        Me.GcDateIn = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton4 = New GrapeCity.Win.Editors.DropDownButton()
        Me.LabelIn = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabelJigyoTo = New System.Windows.Forms.Label()
        Me.LabelJigyoFrom = New System.Windows.Forms.Label()
        Me.ComboJigyo = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LabelServiceTo = New System.Windows.Forms.Label()
        Me.LabelServiceFrom = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboService = New System.Windows.Forms.ComboBox()
        Me.GcDateTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.GcDateFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.FGridRireki = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ToolStripScreen = New System.Windows.Forms.ToolStrip()
        Me.TButtonKihon = New System.Windows.Forms.ToolStripButton()
        Me.TButtonSikyuJou = New System.Windows.Forms.ToolStripButton()
        Me.TButtonSikyuNai = New System.Windows.Forms.ToolStripButton()
        Me.TButtonKeiyaku = New System.Windows.Forms.ToolStripButton()
        Me.FGridJukyu = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ToolStripMenu.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupHosoku.SuspendLayout()
        Me.GroupRent.SuspendLayout()
        CType(Me.GcNumberRent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupLight.SuspendLayout()
        CType(Me.GcNumberLightMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberLightDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupFood.SuspendLayout()
        CType(Me.GcNumberFoodDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberSupper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberLunch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberBreakfast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateHosokuTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateHosokuFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGridHosoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanelSikyuuDay.SuspendLayout()
        CType(Me.GcNumberSikyuuD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSikyuuCount.SuspendLayout()
        CType(Me.GcNumberSikyuuC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelIdou.SuspendLayout()
        CType(Me.GcNumberIdouM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberIdouH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSikyuuTime.SuspendLayout()
        CType(Me.GcNumberSikyuuM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberSikyuuH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelRiyuuAndNo.SuspendLayout()
        Me.PanelInOut.SuspendLayout()
        CType(Me.GcDateOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGridRireki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripScreen.SuspendLayout()
        CType(Me.FGridJukyu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStripMenu
        '
        Me.ToolStripMenu.AutoSize = False
        Me.ToolStripMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStripMenu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TButtonFrom, Me.TButtonTo, Me.TButtonCorrect, Me.TButtonDelete, Me.TButtonAdd, Me.ToolStripSeparator1, Me.TButtonSave, Me.TButtonCancel, Me.ToolStripSeparator2, Me.TButtonEnd})
        Me.ToolStripMenu.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMenu.Name = "ToolStripMenu"
        Me.ToolStripMenu.ShowItemToolTips = False
        Me.ToolStripMenu.Size = New System.Drawing.Size(1002, 53)
        Me.ToolStripMenu.TabIndex = 0
        Me.ToolStripMenu.Text = "ToolStrip1"
        '
        'TButtonFrom
        '
        Me.TButtonFrom.AutoSize = False
        Me.TButtonFrom.Image = CType(resources.GetObject("TButtonFrom.Image"), System.Drawing.Image)
        Me.TButtonFrom.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonFrom.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonFrom.Name = "TButtonFrom"
        Me.TButtonFrom.Size = New System.Drawing.Size(60, 50)
        Me.TButtonFrom.Text = "新規契約"
        Me.TButtonFrom.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TButtonTo
        '
        Me.TButtonTo.AutoSize = False
        Me.TButtonTo.Image = CType(resources.GetObject("TButtonTo.Image"), System.Drawing.Image)
        Me.TButtonTo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonTo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonTo.Name = "TButtonTo"
        Me.TButtonTo.Size = New System.Drawing.Size(60, 50)
        Me.TButtonTo.Text = "契約終了"
        Me.TButtonTo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonTo.ToolTipText = "履歴追加"
        '
        'TButtonCorrect
        '
        Me.TButtonCorrect.AutoSize = False
        Me.TButtonCorrect.Image = CType(resources.GetObject("TButtonCorrect.Image"), System.Drawing.Image)
        Me.TButtonCorrect.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonCorrect.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonCorrect.Name = "TButtonCorrect"
        Me.TButtonCorrect.Size = New System.Drawing.Size(60, 50)
        Me.TButtonCorrect.Text = "変更"
        Me.TButtonCorrect.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TButtonDelete
        '
        Me.TButtonDelete.AutoSize = False
        Me.TButtonDelete.Image = CType(resources.GetObject("TButtonDelete.Image"), System.Drawing.Image)
        Me.TButtonDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonDelete.Name = "TButtonDelete"
        Me.TButtonDelete.Size = New System.Drawing.Size(60, 50)
        Me.TButtonDelete.Text = "削除"
        Me.TButtonDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TButtonAdd
        '
        Me.TButtonAdd.AutoSize = False
        Me.TButtonAdd.Image = CType(resources.GetObject("TButtonAdd.Image"), System.Drawing.Image)
        Me.TButtonAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonAdd.Name = "TButtonAdd"
        Me.TButtonAdd.Size = New System.Drawing.Size(60, 50)
        Me.TButtonAdd.Text = "加算選択"
        Me.TButtonAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonAdd.ToolTipText = "加算選択"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 53)
        '
        'TButtonSave
        '
        Me.TButtonSave.AutoSize = False
        Me.TButtonSave.Image = CType(resources.GetObject("TButtonSave.Image"), System.Drawing.Image)
        Me.TButtonSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonSave.Name = "TButtonSave"
        Me.TButtonSave.Size = New System.Drawing.Size(60, 50)
        Me.TButtonSave.Text = "保存"
        Me.TButtonSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TButtonCancel
        '
        Me.TButtonCancel.AutoSize = False
        Me.TButtonCancel.Image = CType(resources.GetObject("TButtonCancel.Image"), System.Drawing.Image)
        Me.TButtonCancel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonCancel.Name = "TButtonCancel"
        Me.TButtonCancel.Size = New System.Drawing.Size(60, 50)
        Me.TButtonCancel.Text = "取消"
        Me.TButtonCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 53)
        '
        'TButtonEnd
        '
        Me.TButtonEnd.AutoSize = False
        Me.TButtonEnd.Image = CType(resources.GetObject("TButtonEnd.Image"), System.Drawing.Image)
        Me.TButtonEnd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonEnd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonEnd.Name = "TButtonEnd"
        Me.TButtonEnd.Size = New System.Drawing.Size(60, 50)
        Me.TButtonEnd.Text = "戻る"
        Me.TButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.GroupHosoku)
        Me.GroupBox4.Controls.Add(Me.GroupBox2)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(504, 56)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(493, 628)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "契約情報"
        '
        'GroupHosoku
        '
        Me.GroupHosoku.Controls.Add(Me.GroupRent)
        Me.GroupHosoku.Controls.Add(Me.GroupLight)
        Me.GroupHosoku.Controls.Add(Me.GroupFood)
        Me.GroupHosoku.Controls.Add(Me.Label16)
        Me.GroupHosoku.Controls.Add(Me.GcDateHosokuTo)
        Me.GroupHosoku.Controls.Add(Me.GcDateHosokuFrom)
        Me.GroupHosoku.Controls.Add(Me.Label17)
        Me.GroupHosoku.Controls.Add(Me.ButtonHosokuDelete)
        Me.GroupHosoku.Controls.Add(Me.ButtonHosokuAdd)
        Me.GroupHosoku.Controls.Add(Me.FGridHosoku)
        Me.GroupHosoku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupHosoku.ForeColor = System.Drawing.Color.Red
        Me.GroupHosoku.Location = New System.Drawing.Point(8, 425)
        Me.GroupHosoku.Name = "GroupHosoku"
        Me.GroupHosoku.Size = New System.Drawing.Size(476, 175)
        Me.GroupHosoku.TabIndex = 2
        Me.GroupHosoku.TabStop = False
        Me.GroupHosoku.Text = "特定障害者特別給付費（補足給付）対象費用"
        '
        'GroupRent
        '
        Me.GroupRent.Controls.Add(Me.Label37)
        Me.GroupRent.Controls.Add(Me.Label36)
        Me.GroupRent.Controls.Add(Me.GcNumberRent)
        Me.GroupRent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupRent.Location = New System.Drawing.Point(0, 99)
        Me.GroupRent.Name = "GroupRent"
        Me.GroupRent.Size = New System.Drawing.Size(140, 67)
        Me.GroupRent.TabIndex = 9
        Me.GroupRent.TabStop = False
        Me.GroupRent.Text = "家賃"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(16, 20)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(29, 12)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "一月"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(109, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(17, 12)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "円"
        '
        'GcNumberRent
        '
        Me.GcNumberRent.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberRent.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberRent.DropDown.AllowDrop = False
        Me.GcNumberRent.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberRent.Fields.IntegerPart.MaxDigits = 6
        Me.GcNumberRent.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberRent.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberRent.HighlightText = True
        Me.GcNumberRent.Location = New System.Drawing.Point(51, 16)
        Me.GcNumberRent.Name = "GcNumberRent"
        Me.GcNumberRent.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberRent.Size = New System.Drawing.Size(52, 20)
        Me.GcNumberRent.TabIndex = 1
        Me.GcNumberRent.Value = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.GcNumberRent.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'GroupLight
        '
        Me.GroupLight.Controls.Add(Me.Label23)
        Me.GroupLight.Controls.Add(Me.GcNumberLightMonth)
        Me.GroupLight.Controls.Add(Me.Label24)
        Me.GroupLight.Controls.Add(Me.GcNumberLightDay)
        Me.GroupLight.Controls.Add(Me.RadioLightMonth)
        Me.GroupLight.Controls.Add(Me.RadioLightDay)
        Me.GroupLight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupLight.Location = New System.Drawing.Point(326, 99)
        Me.GroupLight.Name = "GroupLight"
        Me.GroupLight.Size = New System.Drawing.Size(140, 67)
        Me.GroupLight.TabIndex = 8
        Me.GroupLight.TabStop = False
        Me.GroupLight.Text = "光熱水費"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(117, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 12)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "円"
        '
        'GcNumberLightMonth
        '
        Me.GcNumberLightMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberLightMonth.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberLightMonth.DropDown.AllowDrop = False
        Me.GcNumberLightMonth.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberLightMonth.Fields.IntegerPart.MaxDigits = 5
        Me.GcNumberLightMonth.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberLightMonth.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberLightMonth.HighlightText = True
        Me.GcNumberLightMonth.Location = New System.Drawing.Point(65, 38)
        Me.GcNumberLightMonth.Name = "GcNumberLightMonth"
        Me.GcNumberLightMonth.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberLightMonth.Size = New System.Drawing.Size(46, 20)
        Me.GcNumberLightMonth.TabIndex = 4
        Me.GcNumberLightMonth.Value = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.GcNumberLightMonth.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(117, 42)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 12)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "円"
        '
        'GcNumberLightDay
        '
        Me.GcNumberLightDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberLightDay.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberLightDay.DropDown.AllowDrop = False
        Me.GcNumberLightDay.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberLightDay.Fields.IntegerPart.MaxDigits = 5
        Me.GcNumberLightDay.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberLightDay.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberLightDay.HighlightText = True
        Me.GcNumberLightDay.Location = New System.Drawing.Point(65, 16)
        Me.GcNumberLightDay.Name = "GcNumberLightDay"
        Me.GcNumberLightDay.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberLightDay.Size = New System.Drawing.Size(46, 20)
        Me.GcNumberLightDay.TabIndex = 2
        Me.GcNumberLightDay.Value = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.GcNumberLightDay.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'RadioLightMonth
        '
        Me.RadioLightMonth.AutoSize = True
        Me.RadioLightMonth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioLightMonth.Location = New System.Drawing.Point(6, 41)
        Me.RadioLightMonth.Name = "RadioLightMonth"
        Me.RadioLightMonth.Size = New System.Drawing.Size(47, 16)
        Me.RadioLightMonth.TabIndex = 1
        Me.RadioLightMonth.Text = "一月"
        Me.RadioLightMonth.UseVisualStyleBackColor = True
        '
        'RadioLightDay
        '
        Me.RadioLightDay.AutoSize = True
        Me.RadioLightDay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioLightDay.Location = New System.Drawing.Point(6, 18)
        Me.RadioLightDay.Name = "RadioLightDay"
        Me.RadioLightDay.Size = New System.Drawing.Size(47, 16)
        Me.RadioLightDay.TabIndex = 0
        Me.RadioLightDay.Text = "一日"
        Me.RadioLightDay.UseVisualStyleBackColor = True
        '
        'GroupFood
        '
        Me.GroupFood.Controls.Add(Me.Label18)
        Me.GroupFood.Controls.Add(Me.Label19)
        Me.GroupFood.Controls.Add(Me.Label20)
        Me.GroupFood.Controls.Add(Me.Label21)
        Me.GroupFood.Controls.Add(Me.Label22)
        Me.GroupFood.Controls.Add(Me.GcNumberFoodDay)
        Me.GroupFood.Controls.Add(Me.GcNumberSupper)
        Me.GroupFood.Controls.Add(Me.GcNumberLunch)
        Me.GroupFood.Controls.Add(Me.GcNumberBreakfast)
        Me.GroupFood.Controls.Add(Me.RadioFoodDay)
        Me.GroupFood.Controls.Add(Me.RadioFoodMeal)
        Me.GroupFood.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupFood.Location = New System.Drawing.Point(9, 99)
        Me.GroupFood.Name = "GroupFood"
        Me.GroupFood.Size = New System.Drawing.Size(311, 67)
        Me.GroupFood.TabIndex = 7
        Me.GroupFood.TabStop = False
        Me.GroupFood.Text = "食費"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(146, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(17, 12)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "円"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(284, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(17, 12)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "円"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(215, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 12)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "夕"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(146, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 12)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "昼"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(77, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 12)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "朝"
        '
        'GcNumberFoodDay
        '
        Me.GcNumberFoodDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberFoodDay.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberFoodDay.DropDown.AllowDrop = False
        Me.GcNumberFoodDay.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberFoodDay.Fields.IntegerPart.MaxDigits = 4
        Me.GcNumberFoodDay.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberFoodDay.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberFoodDay.HighlightText = True
        Me.GcNumberFoodDay.Location = New System.Drawing.Point(100, 38)
        Me.GcNumberFoodDay.Name = "GcNumberFoodDay"
        Me.GcNumberFoodDay.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberFoodDay.Size = New System.Drawing.Size(40, 20)
        Me.GcNumberFoodDay.TabIndex = 9
        Me.GcNumberFoodDay.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.GcNumberFoodDay.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'GcNumberSupper
        '
        Me.GcNumberSupper.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSupper.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberSupper.DropDown.AllowDrop = False
        Me.GcNumberSupper.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberSupper.Fields.IntegerPart.MaxDigits = 4
        Me.GcNumberSupper.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberSupper.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberSupper.HighlightText = True
        Me.GcNumberSupper.Location = New System.Drawing.Point(238, 16)
        Me.GcNumberSupper.Name = "GcNumberSupper"
        Me.GcNumberSupper.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberSupper.Size = New System.Drawing.Size(40, 20)
        Me.GcNumberSupper.TabIndex = 7
        Me.GcNumberSupper.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.GcNumberSupper.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'GcNumberLunch
        '
        Me.GcNumberLunch.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberLunch.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberLunch.DropDown.AllowDrop = False
        Me.GcNumberLunch.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberLunch.Fields.IntegerPart.MaxDigits = 4
        Me.GcNumberLunch.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberLunch.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberLunch.HighlightText = True
        Me.GcNumberLunch.Location = New System.Drawing.Point(169, 16)
        Me.GcNumberLunch.Name = "GcNumberLunch"
        Me.GcNumberLunch.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberLunch.Size = New System.Drawing.Size(40, 20)
        Me.GcNumberLunch.TabIndex = 5
        Me.GcNumberLunch.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.GcNumberLunch.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'GcNumberBreakfast
        '
        Me.GcNumberBreakfast.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberBreakfast.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberBreakfast.DropDown.AllowDrop = False
        Me.GcNumberBreakfast.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberBreakfast.Fields.IntegerPart.MaxDigits = 4
        Me.GcNumberBreakfast.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberBreakfast.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberBreakfast.HighlightText = True
        Me.GcNumberBreakfast.Location = New System.Drawing.Point(100, 16)
        Me.GcNumberBreakfast.Name = "GcNumberBreakfast"
        Me.GcNumberBreakfast.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberBreakfast.Size = New System.Drawing.Size(40, 20)
        Me.GcNumberBreakfast.TabIndex = 3
        Me.GcNumberBreakfast.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.GcNumberBreakfast.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'RadioFoodDay
        '
        Me.RadioFoodDay.AutoSize = True
        Me.RadioFoodDay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioFoodDay.Location = New System.Drawing.Point(6, 41)
        Me.RadioFoodDay.Name = "RadioFoodDay"
        Me.RadioFoodDay.Size = New System.Drawing.Size(47, 16)
        Me.RadioFoodDay.TabIndex = 1
        Me.RadioFoodDay.Text = "一日"
        Me.RadioFoodDay.UseVisualStyleBackColor = True
        '
        'RadioFoodMeal
        '
        Me.RadioFoodMeal.AutoSize = True
        Me.RadioFoodMeal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioFoodMeal.Location = New System.Drawing.Point(6, 18)
        Me.RadioFoodMeal.Name = "RadioFoodMeal"
        Me.RadioFoodMeal.Size = New System.Drawing.Size(59, 16)
        Me.RadioFoodMeal.TabIndex = 0
        Me.RadioFoodMeal.Text = "食事毎"
        Me.RadioFoodMeal.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(285, 50)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 12)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "終了日"
        '
        'GcDateHosokuTo
        '
        Me.GcDateHosokuTo.AlternateText.DisplayNull.Text = "無期限"
        Me.GcDateHosokuTo.BackColor = System.Drawing.Color.White
        Me.GcDateHosokuTo.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        DateEraFieldEditorControl1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateHosokuTo.DefaultActiveField = DateEraFieldEditorControl1
        Me.GcDateHosokuTo.DisabledBackColor = System.Drawing.Color.White
        Me.GcDateHosokuTo.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateHosokuTo.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateHosokuTo.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateHosokuTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateHosokuTo.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateHosokuTo.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateHosokuTo.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.GcDateHosokuTo.DropDownCalendar.ShowTodayMark = False
        Me.GcDateHosokuTo.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateHosokuTo.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateHosokuTo.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateHosokuTo.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        DateEraYearFieldEditorControl1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl1.Text = "年"
        DateMonthFieldEditorControl1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl3.Text = "月"
        DateFieldEditorControl1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl4.Text = "日"
        Me.GcDateHosokuTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraFieldEditorControl1, DateEraYearFieldEditorControl1, DateLiteralFieldEditorControl1, DateMonthFieldEditorControl1, DateLiteralFieldEditorControl3, DateFieldEditorControl1, DateLiteralFieldEditorControl4})
        Me.GcDateHosokuTo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateHosokuTo.Location = New System.Drawing.Point(332, 46)
        Me.GcDateHosokuTo.Name = "GcDateHosokuTo"
        Me.GcDateHosokuTo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton5})
        Me.GcDateHosokuTo.Size = New System.Drawing.Size(125, 20)
        Me.GcDateHosokuTo.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateHosokuTo.TabIndex = 4
        Me.GcDateHosokuTo.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton5
        '
        Me.DropDownButton5.Name = "DropDownButton5"
        '
        'GcDateHosokuFrom
        '
        Me.GcDateHosokuFrom.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateHosokuFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateHosokuFrom.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        DateEraFieldEditorControl2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateHosokuFrom.DefaultActiveField = DateEraFieldEditorControl2
        Me.GcDateHosokuFrom.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateHosokuFrom.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateHosokuFrom.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateHosokuFrom.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateHosokuFrom.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateHosokuFrom.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateHosokuFrom.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateHosokuFrom.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.GcDateHosokuFrom.DropDownCalendar.ShowTodayMark = False
        Me.GcDateHosokuFrom.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateHosokuFrom.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateHosokuFrom.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateHosokuFrom.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        DateEraYearFieldEditorControl2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl5.Text = "年"
        DateMonthFieldEditorControl2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl6.Text = "月"
        DateFieldEditorControl2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl7.Text = "日"
        Me.GcDateHosokuFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraFieldEditorControl2, DateEraYearFieldEditorControl2, DateLiteralFieldEditorControl5, DateMonthFieldEditorControl2, DateLiteralFieldEditorControl6, DateFieldEditorControl2, DateLiteralFieldEditorControl7})
        Me.GcDateHosokuFrom.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateHosokuFrom.Location = New System.Drawing.Point(332, 20)
        Me.GcDateHosokuFrom.Name = "GcDateHosokuFrom"
        Me.GcDateHosokuFrom.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton6})
        Me.GcDateHosokuFrom.Size = New System.Drawing.Size(125, 20)
        Me.GcDateHosokuFrom.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateHosokuFrom.TabIndex = 2
        Me.GcDateHosokuFrom.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton6
        '
        Me.DropDownButton6.Name = "DropDownButton6"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(285, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 12)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "開始日"
        '
        'ButtonHosokuDelete
        '
        Me.ButtonHosokuDelete.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonHosokuDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonHosokuDelete.Location = New System.Drawing.Point(407, 72)
        Me.ButtonHosokuDelete.Name = "ButtonHosokuDelete"
        Me.ButtonHosokuDelete.Size = New System.Drawing.Size(50, 21)
        Me.ButtonHosokuDelete.TabIndex = 6
        Me.ButtonHosokuDelete.Text = "削除"
        Me.ButtonHosokuDelete.UseVisualStyleBackColor = True
        '
        'ButtonHosokuAdd
        '
        Me.ButtonHosokuAdd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonHosokuAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonHosokuAdd.Location = New System.Drawing.Point(351, 72)
        Me.ButtonHosokuAdd.Name = "ButtonHosokuAdd"
        Me.ButtonHosokuAdd.Size = New System.Drawing.Size(50, 21)
        Me.ButtonHosokuAdd.TabIndex = 5
        Me.ButtonHosokuAdd.Text = "追加"
        Me.ButtonHosokuAdd.UseVisualStyleBackColor = True
        '
        'FGridHosoku
        '
        Me.FGridHosoku.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridHosoku.AllowEditing = False
        Me.FGridHosoku.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridHosoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FGridHosoku.ColumnInfo = resources.GetString("FGridHosoku.ColumnInfo")
        Me.FGridHosoku.ExtendLastCol = True
        Me.FGridHosoku.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridHosoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridHosoku.Location = New System.Drawing.Point(9, 20)
        Me.FGridHosoku.Name = "FGridHosoku"
        Me.FGridHosoku.Rows.DefaultSize = 16
        Me.FGridHosoku.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridHosoku.Size = New System.Drawing.Size(270, 68)
        Me.FGridHosoku.StyleInfo = resources.GetString("FGridHosoku.StyleInfo")
        Me.FGridHosoku.TabIndex = 0
        Me.FGridHosoku.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelJukyuNo)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.LabelCityName)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.LabelCityCD)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.LabelJidouName)
        Me.GroupBox2.Controls.Add(Me.LabelJukyuName)
        Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(8, 22)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(476, 72)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "受給者情報"
        '
        'LabelJukyuNo
        '
        Me.LabelJukyuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJukyuNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJukyuNo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJukyuNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelJukyuNo.Location = New System.Drawing.Point(343, 40)
        Me.LabelJukyuNo.Name = "LabelJukyuNo"
        Me.LabelJukyuNo.Size = New System.Drawing.Size(82, 20)
        Me.LabelJukyuNo.TabIndex = 8
        Me.LabelJukyuNo.Text = "2222222222"
        Me.LabelJukyuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(260, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 12)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "受給者証番号"
        '
        'LabelCityName
        '
        Me.LabelCityName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelCityName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCityName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCityName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCityName.Location = New System.Drawing.Point(140, 40)
        Me.LabelCityName.Name = "LabelCityName"
        Me.LabelCityName.Size = New System.Drawing.Size(105, 20)
        Me.LabelCityName.TabIndex = 6
        Me.LabelCityName.Text = "みみみみみ"
        Me.LabelCityName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(20, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "市町村"
        '
        'LabelCityCD
        '
        Me.LabelCityCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelCityCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCityCD.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCityCD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCityCD.Location = New System.Drawing.Point(79, 40)
        Me.LabelCityCD.Name = "LabelCityCD"
        Me.LabelCityCD.Size = New System.Drawing.Size(55, 20)
        Me.LabelCityCD.TabIndex = 5
        Me.LabelCityCD.Text = "222222"
        Me.LabelCityCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(260, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 12)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "児童"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(20, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "受給者名"
        '
        'LabelJidouName
        '
        Me.LabelJidouName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJidouName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJidouName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJidouName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelJidouName.Location = New System.Drawing.Point(295, 15)
        Me.LabelJidouName.Name = "LabelJidouName"
        Me.LabelJidouName.Size = New System.Drawing.Size(130, 20)
        Me.LabelJidouName.TabIndex = 3
        Me.LabelJidouName.Text = "みみみみみみみみみみ"
        Me.LabelJidouName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelJukyuName
        '
        Me.LabelJukyuName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJukyuName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJukyuName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJukyuName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelJukyuName.Location = New System.Drawing.Point(79, 15)
        Me.LabelJukyuName.Name = "LabelJukyuName"
        Me.LabelJukyuName.Size = New System.Drawing.Size(130, 20)
        Me.LabelJukyuName.TabIndex = 1
        Me.LabelJukyuName.Text = "みみみみみみみみみみ"
        Me.LabelJukyuName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PanelSikyuuDay)
        Me.GroupBox1.Controls.Add(Me.PanelSikyuuCount)
        Me.GroupBox1.Controls.Add(Me.PanelIdou)
        Me.GroupBox1.Controls.Add(Me.PanelSikyuuTime)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.LabelSikyuuRyou)
        Me.GroupBox1.Controls.Add(Me.PanelRiyuuAndNo)
        Me.GroupBox1.Controls.Add(Me.PanelInOut)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.LabelJigyoTo)
        Me.GroupBox1.Controls.Add(Me.LabelJigyoFrom)
        Me.GroupBox1.Controls.Add(Me.ComboJigyo)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.LabelServiceTo)
        Me.GroupBox1.Controls.Add(Me.LabelServiceFrom)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboService)
        Me.GroupBox1.Controls.Add(Me.GcDateTo)
        Me.GroupBox1.Controls.Add(Me.GcDateFrom)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(8, 100)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(476, 319)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "契約情報"
        '
        'PanelSikyuuDay
        '
        Me.PanelSikyuuDay.Controls.Add(Me.Label32)
        Me.PanelSikyuuDay.Controls.Add(Me.GcNumberSikyuuD)
        Me.PanelSikyuuDay.Controls.Add(Me.Label33)
        Me.PanelSikyuuDay.Location = New System.Drawing.Point(194, 216)
        Me.PanelSikyuuDay.Name = "PanelSikyuuDay"
        Me.PanelSikyuuDay.Size = New System.Drawing.Size(243, 25)
        Me.PanelSikyuuDay.TabIndex = 22
        Me.PanelSikyuuDay.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(137, 6)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(17, 12)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "日"
        '
        'GcNumberSikyuuD
        '
        Me.GcNumberSikyuuD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSikyuuD.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSikyuuD.DropDown.AllowDrop = False
        Me.GcNumberSikyuuD.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        Me.GcNumberSikyuuD.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberSikyuuD.Fields.IntegerPart.MaxDigits = 2
        Me.GcNumberSikyuuD.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberSikyuuD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberSikyuuD.HighlightText = True
        Me.GcNumberSikyuuD.Location = New System.Drawing.Point(103, 2)
        Me.GcNumberSikyuuD.Name = "GcNumberSikyuuD"
        Me.GcNumberSikyuuD.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberSikyuuD.Size = New System.Drawing.Size(28, 21)
        Me.GcNumberSikyuuD.TabIndex = 1
        Me.GcNumberSikyuuD.Value = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GcNumberSikyuuD.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(11, 6)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 12)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "契約支給量"
        '
        'PanelSikyuuCount
        '
        Me.PanelSikyuuCount.Controls.Add(Me.Label34)
        Me.PanelSikyuuCount.Controls.Add(Me.GcNumberSikyuuC)
        Me.PanelSikyuuCount.Controls.Add(Me.Label35)
        Me.PanelSikyuuCount.Location = New System.Drawing.Point(136, 216)
        Me.PanelSikyuuCount.Name = "PanelSikyuuCount"
        Me.PanelSikyuuCount.Size = New System.Drawing.Size(243, 25)
        Me.PanelSikyuuCount.TabIndex = 21
        Me.PanelSikyuuCount.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(137, 6)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(17, 12)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "回"
        '
        'GcNumberSikyuuC
        '
        Me.GcNumberSikyuuC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSikyuuC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSikyuuC.DropDown.AllowDrop = False
        Me.GcNumberSikyuuC.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        Me.GcNumberSikyuuC.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberSikyuuC.Fields.IntegerPart.MaxDigits = 2
        Me.GcNumberSikyuuC.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberSikyuuC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberSikyuuC.HighlightText = True
        Me.GcNumberSikyuuC.Location = New System.Drawing.Point(103, 2)
        Me.GcNumberSikyuuC.Name = "GcNumberSikyuuC"
        Me.GcNumberSikyuuC.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberSikyuuC.Size = New System.Drawing.Size(28, 21)
        Me.GcNumberSikyuuC.TabIndex = 1
        Me.GcNumberSikyuuC.Value = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GcNumberSikyuuC.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(11, 6)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(65, 12)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "契約支給量"
        '
        'PanelIdou
        '
        Me.PanelIdou.Controls.Add(Me.Label29)
        Me.PanelIdou.Controls.Add(Me.Label30)
        Me.PanelIdou.Controls.Add(Me.GcNumberIdouM)
        Me.PanelIdou.Controls.Add(Me.GcNumberIdouH)
        Me.PanelIdou.Controls.Add(Me.Label31)
        Me.PanelIdou.Location = New System.Drawing.Point(67, 216)
        Me.PanelIdou.Name = "PanelIdou"
        Me.PanelIdou.Size = New System.Drawing.Size(243, 25)
        Me.PanelIdou.TabIndex = 20
        Me.PanelIdou.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(206, 6)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(17, 12)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "分"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(137, 6)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 12)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "時間"
        '
        'GcNumberIdouM
        '
        Me.GcNumberIdouM.BackColor = System.Drawing.Color.White
        Me.GcNumberIdouM.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberIdouM.DropDown.AllowDrop = False
        Me.GcNumberIdouM.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        Me.GcNumberIdouM.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberIdouM.Fields.IntegerPart.MaxDigits = 2
        Me.GcNumberIdouM.Fields.IntegerPart.MinDigits = 2
        Me.GcNumberIdouM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberIdouM.HighlightText = True
        Me.GcNumberIdouM.Location = New System.Drawing.Point(172, 2)
        Me.GcNumberIdouM.Name = "GcNumberIdouM"
        Me.GcNumberIdouM.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberIdouM.Size = New System.Drawing.Size(28, 21)
        Me.GcNumberIdouM.TabIndex = 3
        Me.GcNumberIdouM.Value = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GcNumberIdouM.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'GcNumberIdouH
        '
        Me.GcNumberIdouH.BackColor = System.Drawing.Color.White
        Me.GcNumberIdouH.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberIdouH.DropDown.AllowDrop = False
        Me.GcNumberIdouH.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        Me.GcNumberIdouH.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberIdouH.Fields.IntegerPart.MaxDigits = 3
        Me.GcNumberIdouH.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberIdouH.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberIdouH.HighlightText = True
        Me.GcNumberIdouH.Location = New System.Drawing.Point(103, 2)
        Me.GcNumberIdouH.Name = "GcNumberIdouH"
        Me.GcNumberIdouH.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberIdouH.Size = New System.Drawing.Size(28, 21)
        Me.GcNumberIdouH.TabIndex = 1
        Me.GcNumberIdouH.Value = New Decimal(New Integer() {999, 0, 0, 0})
        Me.GcNumberIdouH.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(12, 6)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(53, 12)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "移動介護"
        '
        'PanelSikyuuTime
        '
        Me.PanelSikyuuTime.Controls.Add(Me.Label25)
        Me.PanelSikyuuTime.Controls.Add(Me.Label27)
        Me.PanelSikyuuTime.Controls.Add(Me.GcNumberSikyuuM)
        Me.PanelSikyuuTime.Controls.Add(Me.GcNumberSikyuuH)
        Me.PanelSikyuuTime.Controls.Add(Me.Label28)
        Me.PanelSikyuuTime.Location = New System.Drawing.Point(9, 216)
        Me.PanelSikyuuTime.Name = "PanelSikyuuTime"
        Me.PanelSikyuuTime.Size = New System.Drawing.Size(243, 25)
        Me.PanelSikyuuTime.TabIndex = 19
        Me.PanelSikyuuTime.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(206, 6)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(17, 12)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "分"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(137, 6)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 12)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "時間"
        '
        'GcNumberSikyuuM
        '
        Me.GcNumberSikyuuM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSikyuuM.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSikyuuM.DropDown.AllowDrop = False
        Me.GcNumberSikyuuM.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        Me.GcNumberSikyuuM.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberSikyuuM.Fields.IntegerPart.MaxDigits = 2
        Me.GcNumberSikyuuM.Fields.IntegerPart.MinDigits = 2
        Me.GcNumberSikyuuM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberSikyuuM.HighlightText = True
        Me.GcNumberSikyuuM.Location = New System.Drawing.Point(172, 2)
        Me.GcNumberSikyuuM.Name = "GcNumberSikyuuM"
        Me.GcNumberSikyuuM.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberSikyuuM.Size = New System.Drawing.Size(28, 21)
        Me.GcNumberSikyuuM.TabIndex = 3
        Me.GcNumberSikyuuM.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'GcNumberSikyuuH
        '
        Me.GcNumberSikyuuH.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSikyuuH.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSikyuuH.DropDown.AllowDrop = False
        Me.GcNumberSikyuuH.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        Me.GcNumberSikyuuH.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberSikyuuH.Fields.IntegerPart.MaxDigits = 3
        Me.GcNumberSikyuuH.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberSikyuuH.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberSikyuuH.HighlightText = True
        Me.GcNumberSikyuuH.Location = New System.Drawing.Point(103, 2)
        Me.GcNumberSikyuuH.Name = "GcNumberSikyuuH"
        Me.GcNumberSikyuuH.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberSikyuuH.Size = New System.Drawing.Size(28, 21)
        Me.GcNumberSikyuuH.TabIndex = 1
        Me.GcNumberSikyuuH.Value = New Decimal(New Integer() {999, 0, 0, 0})
        Me.GcNumberSikyuuH.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(11, 6)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(65, 12)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "契約支給量"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(20, 97)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 12)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "支給量"
        '
        'LabelSikyuuRyou
        '
        Me.LabelSikyuuRyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSikyuuRyou.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSikyuuRyou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSikyuuRyou.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSikyuuRyou.Location = New System.Drawing.Point(112, 93)
        Me.LabelSikyuuRyou.Name = "LabelSikyuuRyou"
        Me.LabelSikyuuRyou.Size = New System.Drawing.Size(342, 20)
        Me.LabelSikyuuRyou.TabIndex = 11
        Me.LabelSikyuuRyou.Text = "あいうえお"
        Me.LabelSikyuuRyou.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelRiyuuAndNo
        '
        Me.PanelRiyuuAndNo.Controls.Add(Me.CheckYobi)
        Me.PanelRiyuuAndNo.Controls.Add(Me.Label15)
        Me.PanelRiyuuAndNo.Controls.Add(Me.Label13)
        Me.PanelRiyuuAndNo.Controls.Add(Me.ComboSyuuryouRiyuu)
        Me.PanelRiyuuAndNo.Controls.Add(Me.ComboKinyuuNo)
        Me.PanelRiyuuAndNo.Controls.Add(Me.ComboKeiyakuRiyuu)
        Me.PanelRiyuuAndNo.Controls.Add(Me.Label8)
        Me.PanelRiyuuAndNo.Location = New System.Drawing.Point(9, 166)
        Me.PanelRiyuuAndNo.Name = "PanelRiyuuAndNo"
        Me.PanelRiyuuAndNo.Size = New System.Drawing.Size(461, 50)
        Me.PanelRiyuuAndNo.TabIndex = 18
        '
        'CheckYobi
        '
        Me.CheckYobi.AutoSize = True
        Me.CheckYobi.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CheckYobi.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckYobi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckYobi.Location = New System.Drawing.Point(184, 30)
        Me.CheckYobi.Name = "CheckYobi"
        Me.CheckYobi.Size = New System.Drawing.Size(94, 16)
        Me.CheckYobi.TabIndex = 6
        Me.CheckYobi.Text = "予備欄を使用"
        Me.CheckYobi.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(11, 31)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(101, 12)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "事業者記入欄番号"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(249, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 12)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "終了理由"
        '
        'ComboSyuuryouRiyuu
        '
        Me.ComboSyuuryouRiyuu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboSyuuryouRiyuu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSyuuryouRiyuu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboSyuuryouRiyuu.FormattingEnabled = True
        Me.ComboSyuuryouRiyuu.Location = New System.Drawing.Point(323, 3)
        Me.ComboSyuuryouRiyuu.Name = "ComboSyuuryouRiyuu"
        Me.ComboSyuuryouRiyuu.Size = New System.Drawing.Size(75, 20)
        Me.ComboSyuuryouRiyuu.TabIndex = 3
        '
        'ComboKinyuuNo
        '
        Me.ComboKinyuuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboKinyuuNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboKinyuuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboKinyuuNo.FormattingEnabled = True
        Me.ComboKinyuuNo.Location = New System.Drawing.Point(128, 28)
        Me.ComboKinyuuNo.Name = "ComboKinyuuNo"
        Me.ComboKinyuuNo.Size = New System.Drawing.Size(50, 20)
        Me.ComboKinyuuNo.TabIndex = 5
        '
        'ComboKeiyakuRiyuu
        '
        Me.ComboKeiyakuRiyuu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboKeiyakuRiyuu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboKeiyakuRiyuu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboKeiyakuRiyuu.FormattingEnabled = True
        Me.ComboKeiyakuRiyuu.Location = New System.Drawing.Point(103, 3)
        Me.ComboKeiyakuRiyuu.Name = "ComboKeiyakuRiyuu"
        Me.ComboKeiyakuRiyuu.Size = New System.Drawing.Size(75, 20)
        Me.ComboKeiyakuRiyuu.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(11, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "契約理由"
        '
        'PanelInOut
        '
        Me.PanelInOut.Controls.Add(Me.LabelIOMessage)
        Me.PanelInOut.Controls.Add(Me.LabelOut)
        Me.PanelInOut.Controls.Add(Me.GcDateOut)
        Me.PanelInOut.Controls.Add(Me.GcDateIn)
        Me.PanelInOut.Controls.Add(Me.LabelIn)
        Me.PanelInOut.Location = New System.Drawing.Point(9, 245)
        Me.PanelInOut.Name = "PanelInOut"
        Me.PanelInOut.Size = New System.Drawing.Size(461, 58)
        Me.PanelInOut.TabIndex = 23
        '
        'LabelIOMessage
        '
        Me.LabelIOMessage.AutoSize = True
        Me.LabelIOMessage.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LabelIOMessage.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelIOMessage.ForeColor = System.Drawing.Color.Red
        Me.LabelIOMessage.Location = New System.Drawing.Point(10, 9)
        Me.LabelIOMessage.Name = "LabelIOMessage"
        Me.LabelIOMessage.Size = New System.Drawing.Size(398, 13)
        Me.LabelIOMessage.TabIndex = 0
        Me.LabelIOMessage.Text = "『利用開始日』・『利用終了日』は通常、入力する必要はありません"
        '
        'LabelOut
        '
        Me.LabelOut.AutoSize = True
        Me.LabelOut.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LabelOut.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelOut.Location = New System.Drawing.Point(252, 33)
        Me.LabelOut.Name = "LabelOut"
        Me.LabelOut.Size = New System.Drawing.Size(65, 12)
        Me.LabelOut.TabIndex = 3
        Me.LabelOut.Text = "利用終了日"
        '
        'GcDateOut
        '
        Me.GcDateOut.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateOut.BackColor = System.Drawing.Color.White
        Me.GcDateOut.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        DateEraFieldEditorControl3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateOut.DefaultActiveField = DateEraFieldEditorControl3
        Me.GcDateOut.DisabledBackColor = System.Drawing.Color.White
        Me.GcDateOut.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateOut.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateOut.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateOut.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateOut.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateOut.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateOut.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.GcDateOut.DropDownCalendar.ShowTodayMark = False
        Me.GcDateOut.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateOut.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateOut.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateOut.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        DateEraYearFieldEditorControl3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl8.Text = "年"
        DateMonthFieldEditorControl3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl9.Text = "月"
        DateFieldEditorControl3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl10.Text = "日"
        Me.GcDateOut.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraFieldEditorControl3, DateEraYearFieldEditorControl3, DateLiteralFieldEditorControl8, DateMonthFieldEditorControl3, DateLiteralFieldEditorControl9, DateFieldEditorControl3, DateLiteralFieldEditorControl10})
        Me.GcDateOut.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateOut.Location = New System.Drawing.Point(323, 29)
        Me.GcDateOut.Name = "GcDateOut"
        Me.GcDateOut.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton3})
        Me.GcDateOut.Size = New System.Drawing.Size(125, 20)
        Me.GcDateOut.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateOut.TabIndex = 4
        Me.GcDateOut.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton3
        '
        Me.DropDownButton3.Name = "DropDownButton3"
        '
        'GcDateIn
        '
        Me.GcDateIn.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateIn.BackColor = System.Drawing.Color.White
        Me.GcDateIn.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        DateEraFieldEditorControl4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateIn.DefaultActiveField = DateEraFieldEditorControl4
        Me.GcDateIn.DisabledBackColor = System.Drawing.Color.White
        Me.GcDateIn.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateIn.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateIn.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateIn.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateIn.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateIn.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateIn.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.GcDateIn.DropDownCalendar.ShowTodayMark = False
        Me.GcDateIn.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateIn.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateIn.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateIn.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        DateEraYearFieldEditorControl4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl11.Text = "年"
        DateMonthFieldEditorControl4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl12.Text = "月"
        DateFieldEditorControl4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl13.Text = "日"
        Me.GcDateIn.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraFieldEditorControl4, DateEraYearFieldEditorControl4, DateLiteralFieldEditorControl11, DateMonthFieldEditorControl4, DateLiteralFieldEditorControl12, DateFieldEditorControl4, DateLiteralFieldEditorControl13})
        Me.GcDateIn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateIn.Location = New System.Drawing.Point(103, 29)
        Me.GcDateIn.Name = "GcDateIn"
        Me.GcDateIn.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton4})
        Me.GcDateIn.Size = New System.Drawing.Size(125, 20)
        Me.GcDateIn.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateIn.TabIndex = 2
        Me.GcDateIn.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton4
        '
        Me.DropDownButton4.Name = "DropDownButton4"
        '
        'LabelIn
        '
        Me.LabelIn.AutoSize = True
        Me.LabelIn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LabelIn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelIn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelIn.Location = New System.Drawing.Point(11, 33)
        Me.LabelIn.Name = "LabelIn"
        Me.LabelIn.Size = New System.Drawing.Size(65, 12)
        Me.LabelIn.TabIndex = 1
        Me.LabelIn.Text = "利用開始日"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(17, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "有効期間"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(243, 147)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "～"
        '
        'LabelJigyoTo
        '
        Me.LabelJigyoTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoTo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelJigyoTo.Location = New System.Drawing.Point(266, 143)
        Me.LabelJigyoTo.Name = "LabelJigyoTo"
        Me.LabelJigyoTo.Size = New System.Drawing.Size(125, 20)
        Me.LabelJigyoTo.TabIndex = 17
        Me.LabelJigyoTo.Text = "平成22年12月22日"
        Me.LabelJigyoTo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelJigyoFrom
        '
        Me.LabelJigyoFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoFrom.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelJigyoFrom.Location = New System.Drawing.Point(112, 143)
        Me.LabelJigyoFrom.Name = "LabelJigyoFrom"
        Me.LabelJigyoFrom.Size = New System.Drawing.Size(125, 20)
        Me.LabelJigyoFrom.TabIndex = 15
        Me.LabelJigyoFrom.Text = "平成22年12月22日"
        Me.LabelJigyoFrom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboJigyo
        '
        Me.ComboJigyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboJigyo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboJigyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboJigyo.FormattingEnabled = True
        Me.ComboJigyo.Location = New System.Drawing.Point(112, 119)
        Me.ComboJigyo.Name = "ComboJigyo"
        Me.ComboJigyo.Size = New System.Drawing.Size(345, 20)
        Me.ComboJigyo.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(17, 122)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(86, 12)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "サービス事業者"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(20, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "有効期間"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(243, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 12)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "～"
        '
        'LabelServiceTo
        '
        Me.LabelServiceTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelServiceTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelServiceTo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelServiceTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelServiceTo.Location = New System.Drawing.Point(266, 68)
        Me.LabelServiceTo.Name = "LabelServiceTo"
        Me.LabelServiceTo.Size = New System.Drawing.Size(125, 20)
        Me.LabelServiceTo.TabIndex = 9
        Me.LabelServiceTo.Text = "平成22年12月22日"
        Me.LabelServiceTo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelServiceFrom
        '
        Me.LabelServiceFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelServiceFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelServiceFrom.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelServiceFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelServiceFrom.Location = New System.Drawing.Point(112, 68)
        Me.LabelServiceFrom.Name = "LabelServiceFrom"
        Me.LabelServiceFrom.Size = New System.Drawing.Size(125, 20)
        Me.LabelServiceFrom.TabIndex = 7
        Me.LabelServiceFrom.Text = "平成22年12月22日"
        Me.LabelServiceFrom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(258, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "契約終了日"
        '
        'ComboService
        '
        Me.ComboService.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboService.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboService.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboService.FormattingEnabled = True
        Me.ComboService.Location = New System.Drawing.Point(112, 44)
        Me.ComboService.Name = "ComboService"
        Me.ComboService.Size = New System.Drawing.Size(345, 20)
        Me.ComboService.TabIndex = 5
        '
        'GcDateTo
        '
        Me.GcDateTo.AlternateText.DisplayNull.Text = "無期限"
        Me.GcDateTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateTo.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        DateEraFieldEditorControl5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateTo.DefaultActiveField = DateEraFieldEditorControl5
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
        DateEraYearFieldEditorControl5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl14.Text = "年"
        DateMonthFieldEditorControl5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl15.Text = "月"
        DateFieldEditorControl5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl16.Text = "日"
        Me.GcDateTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraFieldEditorControl5, DateEraYearFieldEditorControl5, DateLiteralFieldEditorControl14, DateMonthFieldEditorControl5, DateLiteralFieldEditorControl15, DateFieldEditorControl5, DateLiteralFieldEditorControl16})
        Me.GcDateTo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateTo.Location = New System.Drawing.Point(332, 18)
        Me.GcDateTo.Name = "GcDateTo"
        Me.GcDateTo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.GcDateTo.Size = New System.Drawing.Size(125, 20)
        Me.GcDateTo.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateTo.TabIndex = 3
        Me.GcDateTo.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'GcDateFrom
        '
        Me.GcDateFrom.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateFrom.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        DateEraFieldEditorControl6.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateFrom.DefaultActiveField = DateEraFieldEditorControl6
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
        DateEraYearFieldEditorControl6.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl17.Text = "年"
        DateMonthFieldEditorControl6.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl18.Text = "月"
        DateFieldEditorControl6.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralFieldEditorControl19.Text = "日"
        Me.GcDateFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraFieldEditorControl6, DateEraYearFieldEditorControl6, DateLiteralFieldEditorControl17, DateMonthFieldEditorControl6, DateLiteralFieldEditorControl18, DateFieldEditorControl6, DateLiteralFieldEditorControl19})
        Me.GcDateFrom.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateFrom.Location = New System.Drawing.Point(112, 18)
        Me.GcDateFrom.Name = "GcDateFrom"
        Me.GcDateFrom.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.GcDateFrom.Size = New System.Drawing.Size(125, 20)
        Me.GcDateFrom.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateFrom.TabIndex = 1
        Me.GcDateFrom.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(20, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "サービス内容"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(20, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 12)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "契約開始日"
        '
        'FGridRireki
        '
        Me.FGridRireki.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridRireki.AllowEditing = False
        Me.FGridRireki.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridRireki.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FGridRireki.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FGridRireki.ColumnInfo = resources.GetString("FGridRireki.ColumnInfo")
        Me.FGridRireki.ExtendLastCol = True
        Me.FGridRireki.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridRireki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridRireki.Location = New System.Drawing.Point(66, 488)
        Me.FGridRireki.Name = "FGridRireki"
        Me.FGridRireki.Rows.DefaultSize = 16
        Me.FGridRireki.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridRireki.Size = New System.Drawing.Size(430, 196)
        Me.FGridRireki.StyleInfo = resources.GetString("FGridRireki.StyleInfo")
        Me.FGridRireki.TabIndex = 3
        Me.FGridRireki.TabStop = False
        '
        'ToolStripScreen
        '
        Me.ToolStripScreen.AutoSize = False
        Me.ToolStripScreen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStripScreen.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStripScreen.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripScreen.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TButtonKihon, Me.TButtonSikyuJou, Me.TButtonSikyuNai, Me.TButtonKeiyaku})
        Me.ToolStripScreen.Location = New System.Drawing.Point(0, 53)
        Me.ToolStripScreen.Name = "ToolStripScreen"
        Me.ToolStripScreen.ShowItemToolTips = False
        Me.ToolStripScreen.Size = New System.Drawing.Size(63, 640)
        Me.ToolStripScreen.TabIndex = 1
        Me.ToolStripScreen.Text = "ToolStrip1"
        '
        'TButtonKihon
        '
        Me.TButtonKihon.AutoSize = False
        Me.TButtonKihon.Image = CType(resources.GetObject("TButtonKihon.Image"), System.Drawing.Image)
        Me.TButtonKihon.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonKihon.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonKihon.Name = "TButtonKihon"
        Me.TButtonKihon.Size = New System.Drawing.Size(60, 50)
        Me.TButtonKihon.Text = "基本情報"
        Me.TButtonKihon.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TButtonSikyuJou
        '
        Me.TButtonSikyuJou.AutoSize = False
        Me.TButtonSikyuJou.Image = CType(resources.GetObject("TButtonSikyuJou.Image"), System.Drawing.Image)
        Me.TButtonSikyuJou.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonSikyuJou.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonSikyuJou.Name = "TButtonSikyuJou"
        Me.TButtonSikyuJou.Size = New System.Drawing.Size(60, 50)
        Me.TButtonSikyuJou.Text = "支給情報"
        Me.TButtonSikyuJou.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TButtonSikyuNai
        '
        Me.TButtonSikyuNai.AutoSize = False
        Me.TButtonSikyuNai.Image = CType(resources.GetObject("TButtonSikyuNai.Image"), System.Drawing.Image)
        Me.TButtonSikyuNai.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonSikyuNai.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonSikyuNai.Name = "TButtonSikyuNai"
        Me.TButtonSikyuNai.Size = New System.Drawing.Size(60, 50)
        Me.TButtonSikyuNai.Text = "支給内容"
        Me.TButtonSikyuNai.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TButtonKeiyaku
        '
        Me.TButtonKeiyaku.AutoSize = False
        Me.TButtonKeiyaku.Checked = True
        Me.TButtonKeiyaku.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TButtonKeiyaku.Enabled = False
        Me.TButtonKeiyaku.Image = CType(resources.GetObject("TButtonKeiyaku.Image"), System.Drawing.Image)
        Me.TButtonKeiyaku.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonKeiyaku.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonKeiyaku.Name = "TButtonKeiyaku"
        Me.TButtonKeiyaku.Size = New System.Drawing.Size(60, 50)
        Me.TButtonKeiyaku.Text = "契約情報"
        Me.TButtonKeiyaku.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'FGridJukyu
        '
        Me.FGridJukyu.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridJukyu.AllowEditing = False
        Me.FGridJukyu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FGridJukyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FGridJukyu.ColumnInfo = resources.GetString("FGridJukyu.ColumnInfo")
        Me.FGridJukyu.ExtendLastCol = True
        Me.FGridJukyu.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridJukyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridJukyu.Location = New System.Drawing.Point(66, 56)
        Me.FGridJukyu.Name = "FGridJukyu"
        Me.FGridJukyu.Rows.DefaultSize = 16
        Me.FGridJukyu.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridJukyu.Size = New System.Drawing.Size(430, 429)
        Me.FGridJukyu.StyleInfo = resources.GetString("FGridJukyu.StyleInfo")
        Me.FGridJukyu.TabIndex = 2
        Me.FGridJukyu.TabStop = False
        '
        'FormKeiyaku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.FGridJukyu)
        Me.Controls.Add(Me.ToolStripScreen)
        Me.Controls.Add(Me.FGridRireki)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.ToolStripMenu)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormKeiyaku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.ToolStripMenu.ResumeLayout(False)
        Me.ToolStripMenu.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupHosoku.ResumeLayout(False)
        Me.GroupHosoku.PerformLayout()
        Me.GroupRent.ResumeLayout(False)
        Me.GroupRent.PerformLayout()
        CType(Me.GcNumberRent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupLight.ResumeLayout(False)
        Me.GroupLight.PerformLayout()
        CType(Me.GcNumberLightMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberLightDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupFood.ResumeLayout(False)
        Me.GroupFood.PerformLayout()
        CType(Me.GcNumberFoodDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberSupper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberLunch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberBreakfast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateHosokuTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateHosokuFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGridHosoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PanelSikyuuDay.ResumeLayout(False)
        Me.PanelSikyuuDay.PerformLayout()
        CType(Me.GcNumberSikyuuD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSikyuuCount.ResumeLayout(False)
        Me.PanelSikyuuCount.PerformLayout()
        CType(Me.GcNumberSikyuuC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelIdou.ResumeLayout(False)
        Me.PanelIdou.PerformLayout()
        CType(Me.GcNumberIdouM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberIdouH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSikyuuTime.ResumeLayout(False)
        Me.PanelSikyuuTime.PerformLayout()
        CType(Me.GcNumberSikyuuM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberSikyuuH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelRiyuuAndNo.ResumeLayout(False)
        Me.PanelRiyuuAndNo.PerformLayout()
        Me.PanelInOut.ResumeLayout(False)
        Me.PanelInOut.PerformLayout()
        CType(Me.GcDateOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGridRireki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripScreen.ResumeLayout(False)
        Me.ToolStripScreen.PerformLayout()
        CType(Me.FGridJukyu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
