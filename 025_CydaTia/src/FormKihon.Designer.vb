Partial Class FormKihon
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows Form デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim MaskPatternField1 As GrapeCity.Win.Editors.Fields.MaskPatternField
        Dim MaskLiteralField1 As GrapeCity.Win.Editors.Fields.MaskLiteralField
        Dim MaskPatternField2 As GrapeCity.Win.Editors.Fields.MaskPatternField
        Dim MaskLiteralField2 As GrapeCity.Win.Editors.Fields.MaskLiteralField
        Dim MaskPatternField3 As GrapeCity.Win.Editors.Fields.MaskPatternField
        Dim MaskPatternField4 As GrapeCity.Win.Editors.Fields.MaskPatternField
        Dim MaskLiteralField3 As GrapeCity.Win.Editors.Fields.MaskLiteralField
        Dim MaskPatternField5 As GrapeCity.Win.Editors.Fields.MaskPatternField
        Dim MaskLiteralField4 As GrapeCity.Win.Editors.Fields.MaskLiteralField
        Dim MaskPatternField6 As GrapeCity.Win.Editors.Fields.MaskPatternField
        Dim MaskPatternField7 As GrapeCity.Win.Editors.Fields.MaskPatternField
        Dim MaskLiteralField5 As GrapeCity.Win.Editors.Fields.MaskLiteralField
        Dim MaskPatternField8 As GrapeCity.Win.Editors.Fields.MaskPatternField
        Dim DateEraField2 As GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateEraYearField2 As GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField5 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateDayField2 As GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateLiteralField6 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraField3 As GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateEraYearField3 As GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField3 As GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateDayField3 As GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateLiteralField9 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraField4 As GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateEraYearField4 As GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField10 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField4 As GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField11 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateDayField4 As GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateLiteralField12 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormKihon))
        DateEraField1 = New GrapeCity.Win.Editors.Fields.DateEraField()
        DateEraYearField1 = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        DateLiteralField1 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateMonthField1 = New GrapeCity.Win.Editors.Fields.DateMonthField()
        DateLiteralField2 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateDayField1 = New GrapeCity.Win.Editors.Fields.DateDayField()
        DateLiteralField3 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        MaskPatternField1 = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        MaskLiteralField1 = New GrapeCity.Win.Editors.Fields.MaskLiteralField()
        MaskPatternField2 = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        MaskLiteralField2 = New GrapeCity.Win.Editors.Fields.MaskLiteralField()
        MaskPatternField3 = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        MaskPatternField4 = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        MaskLiteralField3 = New GrapeCity.Win.Editors.Fields.MaskLiteralField()
        MaskPatternField5 = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        MaskLiteralField4 = New GrapeCity.Win.Editors.Fields.MaskLiteralField()
        MaskPatternField6 = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        MaskPatternField7 = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        MaskLiteralField5 = New GrapeCity.Win.Editors.Fields.MaskLiteralField()
        MaskPatternField8 = New GrapeCity.Win.Editors.Fields.MaskPatternField()
        DateEraField2 = New GrapeCity.Win.Editors.Fields.DateEraField()
        DateEraYearField2 = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        DateLiteralField4 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateMonthField2 = New GrapeCity.Win.Editors.Fields.DateMonthField()
        DateLiteralField5 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateDayField2 = New GrapeCity.Win.Editors.Fields.DateDayField()
        DateLiteralField6 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateEraField3 = New GrapeCity.Win.Editors.Fields.DateEraField()
        DateEraYearField3 = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        DateLiteralField7 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateMonthField3 = New GrapeCity.Win.Editors.Fields.DateMonthField()
        DateLiteralField8 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateDayField3 = New GrapeCity.Win.Editors.Fields.DateDayField()
        DateLiteralField9 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateEraField4 = New GrapeCity.Win.Editors.Fields.DateEraField()
        DateEraYearField4 = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        DateLiteralField10 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateMonthField4 = New GrapeCity.Win.Editors.Fields.DateMonthField()
        DateLiteralField11 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateDayField4 = New GrapeCity.Win.Editors.Fields.DateDayField()
        DateLiteralField12 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.FGridJukyu = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.FGridRireki = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ToolStripMenu = New System.Windows.Forms.ToolStrip()
        Me.TButtonNew = New System.Windows.Forms.ToolStripButton()
        Me.TButtonAdd = New System.Windows.Forms.ToolStripButton()
        Me.TButtonCorrect = New System.Windows.Forms.ToolStripButton()
        Me.TButtonDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonSave = New System.Windows.Forms.ToolStripButton()
        Me.TButtonCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonEnd = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripScreen = New System.Windows.Forms.ToolStrip()
        Me.TButtonKihon = New System.Windows.Forms.ToolStripButton()
        Me.TButtonSikyuJou = New System.Windows.Forms.ToolStripButton()
        Me.TButtonSikyuNai = New System.Windows.Forms.ToolStripButton()
        Me.TButtonKeiyaku = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupJidou = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboZokuGara = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LabelJidouAge = New System.Windows.Forms.Label()
        Me.GcDateJidouBirth = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton4 = New GrapeCity.Win.Editors.DropDownButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioJidouWoman = New System.Windows.Forms.RadioButton()
        Me.RadioJidouMan = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CheckJidou = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GcTextJidouMeiKana = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextJidouMei = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextJidouSeiKana = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextJidouSei = New GrapeCity.Win.Editors.GcTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelAge = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RadioWoman = New System.Windows.Forms.RadioButton()
        Me.RadioMan = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GcMaskFax = New GrapeCity.Win.Editors.GcMask()
        Me.GcMaskTel = New GrapeCity.Win.Editors.GcMask()
        Me.GcTextAddress = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcMaskPostCD = New GrapeCity.Win.Editors.GcMask()
        Me.GcDateBirth = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton3 = New GrapeCity.Win.Editors.DropDownButton()
        Me.GcTextMeiKana = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextMei = New GrapeCity.Win.Editors.GcTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GcTextSeiKana = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextSei = New GrapeCity.Win.Editors.GcTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GcDateTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.GcDateFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.CheckTo = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GcIme1 = New GrapeCity.Win.Editors.GcIme()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        CType(Me.FGridJukyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGridRireki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripMenu.SuspendLayout()
        Me.ToolStripScreen.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupJidou.SuspendLayout()
        CType(Me.GcDateJidouBirth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GcTextJidouMeiKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextJidouMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextJidouSeiKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextJidouSei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.GcMaskFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcMaskTel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcMaskPostCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateBirth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextMeiKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextSeiKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextSei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FGridJukyu
        '
        Me.FGridJukyu.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridJukyu.AllowEditing = False
        Me.FGridJukyu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FGridJukyu.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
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
        'FGridRireki
        '
        Me.FGridRireki.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridRireki.AllowEditing = False
        Me.FGridRireki.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridRireki.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FGridRireki.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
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
        'ToolStripMenu
        '
        Me.ToolStripMenu.AutoSize = False
        Me.ToolStripMenu.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.ToolStripMenu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TButtonNew, Me.TButtonAdd, Me.TButtonCorrect, Me.TButtonDelete, Me.ToolStripSeparator1, Me.TButtonSave, Me.TButtonCancel, Me.ToolStripSeparator2, Me.TButtonEnd})
        Me.ToolStripMenu.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMenu.Name = "ToolStripMenu"
        Me.ToolStripMenu.ShowItemToolTips = False
        Me.ToolStripMenu.Size = New System.Drawing.Size(1002, 53)
        Me.ToolStripMenu.TabIndex = 0
        Me.ToolStripMenu.Text = "ToolStrip1"
        '
        'TButtonNew
        '
        Me.TButtonNew.AutoSize = False
        Me.TButtonNew.Image = CType(resources.GetObject("TButtonNew.Image"), System.Drawing.Image)
        Me.TButtonNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonNew.Name = "TButtonNew"
        Me.TButtonNew.Size = New System.Drawing.Size(60, 50)
        Me.TButtonNew.Text = "新規登録"
        Me.TButtonNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TButtonAdd
        '
        Me.TButtonAdd.AutoSize = False
        Me.TButtonAdd.Image = CType(resources.GetObject("TButtonAdd.Image"), System.Drawing.Image)
        Me.TButtonAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonAdd.Name = "TButtonAdd"
        Me.TButtonAdd.Size = New System.Drawing.Size(60, 50)
        Me.TButtonAdd.Text = "履歴追加"
        Me.TButtonAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonAdd.ToolTipText = "履歴追加"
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
        'ToolStripScreen
        '
        Me.ToolStripScreen.AutoSize = False
        Me.ToolStripScreen.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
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
        Me.TButtonKihon.Checked = True
        Me.TButtonKihon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TButtonKihon.Enabled = False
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
        Me.TButtonKeiyaku.Image = CType(resources.GetObject("TButtonKeiyaku.Image"), System.Drawing.Image)
        Me.TButtonKeiyaku.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonKeiyaku.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonKeiyaku.Name = "TButtonKeiyaku"
        Me.TButtonKeiyaku.Size = New System.Drawing.Size(60, 50)
        Me.TButtonKeiyaku.Text = "契約情報"
        Me.TButtonKeiyaku.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.GcDateTo)
        Me.GroupBox4.Controls.Add(Me.GcDateFrom)
        Me.GroupBox4.Controls.Add(Me.CheckTo)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(504, 56)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(493, 628)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "受給者情報"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupJidou)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.LabelAge)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.GcMaskFax)
        Me.GroupBox1.Controls.Add(Me.GcMaskTel)
        Me.GroupBox1.Controls.Add(Me.GcTextAddress)
        Me.GroupBox1.Controls.Add(Me.GcMaskPostCD)
        Me.GroupBox1.Controls.Add(Me.GcDateBirth)
        Me.GroupBox1.Controls.Add(Me.GcTextMeiKana)
        Me.GroupBox1.Controls.Add(Me.GcTextMei)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.GcTextSeiKana)
        Me.GroupBox1.Controls.Add(Me.GcTextSei)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(8, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(476, 293)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "受給者個人情報"
        '
        'GroupJidou
        '
        Me.GroupJidou.Controls.Add(Me.Label14)
        Me.GroupJidou.Controls.Add(Me.ComboZokuGara)
        Me.GroupJidou.Controls.Add(Me.Label13)
        Me.GroupJidou.Controls.Add(Me.LabelJidouAge)
        Me.GroupJidou.Controls.Add(Me.GcDateJidouBirth)
        Me.GroupJidou.Controls.Add(Me.GroupBox2)
        Me.GroupJidou.Controls.Add(Me.Label12)
        Me.GroupJidou.Controls.Add(Me.Label11)
        Me.GroupJidou.Controls.Add(Me.CheckJidou)
        Me.GroupJidou.Controls.Add(Me.Label9)
        Me.GroupJidou.Controls.Add(Me.GcTextJidouMeiKana)
        Me.GroupJidou.Controls.Add(Me.GcTextJidouMei)
        Me.GroupJidou.Controls.Add(Me.GcTextJidouSeiKana)
        Me.GroupJidou.Controls.Add(Me.GcTextJidouSei)
        Me.GroupJidou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupJidou.ForeColor = System.Drawing.Color.Navy
        Me.GroupJidou.Location = New System.Drawing.Point(9, 174)
        Me.GroupJidou.Name = "GroupJidou"
        Me.GroupJidou.Size = New System.Drawing.Size(457, 110)
        Me.GroupJidou.TabIndex = 18
        Me.GroupJidou.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(296, 78)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "続柄"
        '
        'ComboZokuGara
        '
        Me.ComboZokuGara.BackColor = System.Drawing.Color.White
        Me.ComboZokuGara.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboZokuGara.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboZokuGara.FormattingEnabled = True
        Me.ComboZokuGara.Location = New System.Drawing.Point(331, 74)
        Me.ComboZokuGara.Name = "ComboZokuGara"
        Me.ComboZokuGara.Size = New System.Drawing.Size(110, 20)
        Me.ComboZokuGara.TabIndex = 13
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(234, 78)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 12)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "歳"
        '
        'LabelJidouAge
        '
        Me.LabelJidouAge.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.LabelJidouAge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelJidouAge.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJidouAge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelJidouAge.Location = New System.Drawing.Point(196, 74)
        Me.LabelJidouAge.Name = "LabelJidouAge"
        Me.LabelJidouAge.Size = New System.Drawing.Size(32, 20)
        Me.LabelJidouAge.TabIndex = 10
        Me.LabelJidouAge.Text = "999"
        Me.LabelJidouAge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GcDateJidouBirth
        '
        Me.GcDateJidouBirth.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateJidouBirth.BackColor = System.Drawing.Color.White
        Me.GcDateJidouBirth.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        DateEraField1.PromptChar = " "c
        Me.GcDateJidouBirth.DefaultActiveField = DateEraField1
        Me.GcDateJidouBirth.DisabledBackColor = System.Drawing.Color.White
        Me.GcDateJidouBirth.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateJidouBirth.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateJidouBirth.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateJidouBirth.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateJidouBirth.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateJidouBirth.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateJidouBirth.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.GcDateJidouBirth.DropDownCalendar.ShowTodayMark = False
        Me.GcDateJidouBirth.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateJidouBirth.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateJidouBirth.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateJidouBirth.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        DateEraYearField1.PromptChar = " "c
        DateLiteralField1.Text = "年"
        DateMonthField1.PromptChar = " "c
        DateLiteralField2.Text = "月"
        DateDayField1.PromptChar = " "c
        DateLiteralField3.Text = "日"
        Me.GcDateJidouBirth.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateEraYearField1, DateLiteralField1, DateMonthField1, DateLiteralField2, DateDayField1, DateLiteralField3})
        Me.GcDateJidouBirth.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateJidouBirth.Location = New System.Drawing.Point(65, 74)
        Me.GcDateJidouBirth.Name = "GcDateJidouBirth"
        Me.GcDateJidouBirth.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton4})
        Me.GcDateJidouBirth.Size = New System.Drawing.Size(125, 20)
        Me.GcDateJidouBirth.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateJidouBirth.TabIndex = 9
        Me.GcDateJidouBirth.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton4
        '
        Me.DropDownButton4.Name = "DropDownButton4"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioJidouWoman)
        Me.GroupBox2.Controls.Add(Me.RadioJidouMan)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(223, 13)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(55, 55)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "性別"
        '
        'RadioJidouWoman
        '
        Me.RadioJidouWoman.AutoSize = True
        Me.RadioJidouWoman.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioJidouWoman.ForeColor = System.Drawing.Color.Red
        Me.RadioJidouWoman.Location = New System.Drawing.Point(6, 32)
        Me.RadioJidouWoman.Name = "RadioJidouWoman"
        Me.RadioJidouWoman.Size = New System.Drawing.Size(38, 17)
        Me.RadioJidouWoman.TabIndex = 1
        Me.RadioJidouWoman.Text = "女"
        Me.RadioJidouWoman.UseVisualStyleBackColor = True
        '
        'RadioJidouMan
        '
        Me.RadioJidouMan.AutoSize = True
        Me.RadioJidouMan.Checked = True
        Me.RadioJidouMan.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioJidouMan.ForeColor = System.Drawing.Color.Blue
        Me.RadioJidouMan.Location = New System.Drawing.Point(6, 13)
        Me.RadioJidouMan.Name = "RadioJidouMan"
        Me.RadioJidouMan.Size = New System.Drawing.Size(38, 17)
        Me.RadioJidouMan.TabIndex = 0
        Me.RadioJidouMan.TabStop = True
        Me.RadioJidouMan.Text = "男"
        Me.RadioJidouMan.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(6, 78)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "生年月日"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 12)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "（カナ）"
        '
        'CheckJidou
        '
        Me.CheckJidou.AutoSize = True
        Me.CheckJidou.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CheckJidou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckJidou.ForeColor = System.Drawing.Color.Red
        Me.CheckJidou.Location = New System.Drawing.Point(9, 0)
        Me.CheckJidou.Name = "CheckJidou"
        Me.CheckJidou.Size = New System.Drawing.Size(129, 16)
        Me.CheckJidou.TabIndex = 0
        Me.CheckJidou.Text = "支給決定に係る児童"
        Me.CheckJidou.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(7, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "氏名"
        '
        'GcTextJidouMeiKana
        '
        Me.GcTextJidouMeiKana.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GcTextJidouMeiKana.DisabledBackColor = System.Drawing.Color.White
        Me.GcTextJidouMeiKana.DropDown.AllowDrop = False
        Me.GcTextJidouMeiKana.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextJidouMeiKana.Format = "H"
        Me.GcTextJidouMeiKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.GcTextJidouMeiKana.Location = New System.Drawing.Point(144, 48)
        Me.GcTextJidouMeiKana.MaxLength = 30
        Me.GcTextJidouMeiKana.Name = "GcTextJidouMeiKana"
        Me.GcTextJidouMeiKana.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextJidouMeiKana.Size = New System.Drawing.Size(73, 20)
        Me.GcTextJidouMeiKana.TabIndex = 6
        Me.GcTextJidouMeiKana.Text = "MMMMMMMMMMMMMMMMMMMMMMMMMMMMMM"
        '
        'GcTextJidouMei
        '
        Me.GcTextJidouMei.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GcTextJidouMei.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextJidouMei.DisabledBackColor = System.Drawing.Color.White
        Me.GcTextJidouMei.DropDown.AllowDrop = False
        Me.GcTextJidouMei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextJidouMei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextJidouMei.Location = New System.Drawing.Point(144, 22)
        Me.GcTextJidouMei.MaxLength = 25
        Me.GcTextJidouMei.Name = "GcTextJidouMei"
        Me.GcTextJidouMei.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextJidouMei.Size = New System.Drawing.Size(73, 20)
        Me.GcTextJidouMei.TabIndex = 3
        Me.GcTextJidouMei.Text = "みみみみみみみみみみみみみみみみみみみみみみみみみ"
        '
        'GcTextJidouSeiKana
        '
        Me.GcTextJidouSeiKana.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GcTextJidouSeiKana.DisabledBackColor = System.Drawing.Color.White
        Me.GcTextJidouSeiKana.DropDown.AllowDrop = False
        Me.GcTextJidouSeiKana.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextJidouSeiKana.Format = "H"
        Me.GcTextJidouSeiKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.GcTextJidouSeiKana.Location = New System.Drawing.Point(65, 48)
        Me.GcTextJidouSeiKana.MaxLength = 30
        Me.GcTextJidouSeiKana.Name = "GcTextJidouSeiKana"
        Me.GcTextJidouSeiKana.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextJidouSeiKana.Size = New System.Drawing.Size(73, 20)
        Me.GcTextJidouSeiKana.TabIndex = 5
        Me.GcTextJidouSeiKana.Text = "MMMMMMMMMMMMMMMMMMMMMMMMMMMMMM"
        '
        'GcTextJidouSei
        '
        Me.GcTextJidouSei.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GcTextJidouSei.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextJidouSei.DisabledBackColor = System.Drawing.Color.White
        Me.GcTextJidouSei.DropDown.AllowDrop = False
        Me.GcTextJidouSei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextJidouSei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextJidouSei.Location = New System.Drawing.Point(65, 22)
        Me.GcTextJidouSei.MaxLength = 25
        Me.GcTextJidouSei.Name = "GcTextJidouSei"
        Me.GcTextJidouSei.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextJidouSei.Size = New System.Drawing.Size(73, 20)
        Me.GcTextJidouSei.TabIndex = 2
        Me.GcTextJidouSei.Text = "みみみみみみみみみみみみみみみみみみみみみみみみみ"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(235, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 12)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "歳"
        '
        'LabelAge
        '
        Me.LabelAge.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.LabelAge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAge.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAge.Location = New System.Drawing.Point(197, 70)
        Me.LabelAge.Name = "LabelAge"
        Me.LabelAge.Size = New System.Drawing.Size(32, 20)
        Me.LabelAge.TabIndex = 9
        Me.LabelAge.Text = "999"
        Me.LabelAge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioWoman)
        Me.GroupBox8.Controls.Add(Me.RadioMan)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(224, 9)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(55, 55)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "性別"
        '
        'RadioWoman
        '
        Me.RadioWoman.AutoSize = True
        Me.RadioWoman.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioWoman.ForeColor = System.Drawing.Color.Red
        Me.RadioWoman.Location = New System.Drawing.Point(6, 32)
        Me.RadioWoman.Name = "RadioWoman"
        Me.RadioWoman.Size = New System.Drawing.Size(38, 17)
        Me.RadioWoman.TabIndex = 1
        Me.RadioWoman.Text = "女"
        Me.RadioWoman.UseVisualStyleBackColor = True
        '
        'RadioMan
        '
        Me.RadioMan.AutoSize = True
        Me.RadioMan.Checked = True
        Me.RadioMan.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioMan.ForeColor = System.Drawing.Color.Blue
        Me.RadioMan.Location = New System.Drawing.Point(6, 13)
        Me.RadioMan.Name = "RadioMan"
        Me.RadioMan.Size = New System.Drawing.Size(38, 17)
        Me.RadioMan.TabIndex = 0
        Me.RadioMan.TabStop = True
        Me.RadioMan.Text = "男"
        Me.RadioMan.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(223, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 12)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "ＦＡＸ"
        '
        'GcMaskFax
        '
        Me.GcMaskFax.DisabledBackColor = System.Drawing.Color.White
        MaskPatternField1.MaxLength = 5
        MaskPatternField1.MinLength = 5
        MaskPatternField1.Pattern = "\D"
        MaskPatternField1.PromptChar = " "c
        MaskLiteralField1.Text = "-"
        MaskPatternField2.MaxLength = 4
        MaskPatternField2.MinLength = 4
        MaskPatternField2.Pattern = "\D"
        MaskPatternField2.PromptChar = " "c
        MaskLiteralField2.Text = "-"
        MaskPatternField3.MaxLength = 5
        MaskPatternField3.MinLength = 5
        MaskPatternField3.Pattern = "\D"
        MaskPatternField3.PromptChar = " "c
        Me.GcMaskFax.Fields.AddRange(New GrapeCity.Win.Editors.Fields.MaskField() {MaskPatternField1, MaskLiteralField1, MaskPatternField2, MaskLiteralField2, MaskPatternField3})
        Me.GcMaskFax.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcMaskFax.HighlightText = GrapeCity.Win.Editors.HighlightText.All
        Me.GcMaskFax.Location = New System.Drawing.Point(259, 148)
        Me.GcMaskFax.Name = "GcMaskFax"
        Me.GcMaskFax.Padding = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.GcMaskFax, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.[Return], CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.[Return]), System.Windows.Forms.Keys)}, New Object() {CType(Me.GcMaskFax, Object), CType(Me.GcMaskFax, Object)}, New String() {"NextFieldThenControl", "PreviousFieldThenControl"}))
        Me.GcMaskFax.Size = New System.Drawing.Size(125, 20)
        Me.GcMaskFax.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcMaskFax.TabIndex = 17
        Me.GcMaskFax.Value = "22222222222222"
        '
        'GcMaskTel
        '
        Me.GcMaskTel.DisabledBackColor = System.Drawing.Color.White
        MaskPatternField4.MaxLength = 5
        MaskPatternField4.MinLength = 5
        MaskPatternField4.Pattern = "\D"
        MaskPatternField4.PromptChar = " "c
        MaskLiteralField3.Text = "-"
        MaskPatternField5.MaxLength = 4
        MaskPatternField5.MinLength = 4
        MaskPatternField5.Pattern = "\D"
        MaskPatternField5.PromptChar = " "c
        MaskLiteralField4.Text = "-"
        MaskPatternField6.MaxLength = 5
        MaskPatternField6.MinLength = 5
        MaskPatternField6.Pattern = "\D"
        MaskPatternField6.PromptChar = " "c
        Me.GcMaskTel.Fields.AddRange(New GrapeCity.Win.Editors.Fields.MaskField() {MaskPatternField4, MaskLiteralField3, MaskPatternField5, MaskLiteralField4, MaskPatternField6})
        Me.GcMaskTel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcMaskTel.HighlightText = GrapeCity.Win.Editors.HighlightText.All
        Me.GcMaskTel.Location = New System.Drawing.Point(66, 148)
        Me.GcMaskTel.Name = "GcMaskTel"
        Me.GcMaskTel.Padding = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.GcMaskTel, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.[Return], CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.[Return]), System.Windows.Forms.Keys)}, New Object() {CType(Me.GcMaskTel, Object), CType(Me.GcMaskTel, Object)}, New String() {"NextFieldThenControl", "PreviousFieldThenControl"}))
        Me.GcMaskTel.Size = New System.Drawing.Size(125, 20)
        Me.GcMaskTel.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcMaskTel.TabIndex = 15
        Me.GcMaskTel.Value = "22222222222222"
        '
        'GcTextAddress
        '
        Me.GcTextAddress.BackColor = System.Drawing.Color.White
        Me.GcTextAddress.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextAddress.DisabledBackColor = System.Drawing.Color.White
        Me.GcTextAddress.DropDown.AllowDrop = False
        Me.GcTextAddress.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextAddress.Location = New System.Drawing.Point(66, 122)
        Me.GcTextAddress.MaxLength = 40
        Me.GcTextAddress.Name = "GcTextAddress"
        Me.GcTextAddress.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextAddress.Size = New System.Drawing.Size(400, 20)
        Me.GcTextAddress.TabIndex = 13
        Me.GcTextAddress.Text = "みみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみ"
        '
        'GcMaskPostCD
        '
        Me.GcMaskPostCD.DisabledBackColor = System.Drawing.Color.White
        MaskPatternField7.MaxLength = 3
        MaskPatternField7.MinLength = 3
        MaskPatternField7.Pattern = "\D"
        MaskPatternField7.PromptChar = " "c
        MaskLiteralField5.Text = "-"
        MaskPatternField8.MaxLength = 4
        MaskPatternField8.MinLength = 4
        MaskPatternField8.Pattern = "\D"
        MaskPatternField8.PromptChar = " "c
        Me.GcMaskPostCD.Fields.AddRange(New GrapeCity.Win.Editors.Fields.MaskField() {MaskPatternField7, MaskLiteralField5, MaskPatternField8})
        Me.GcMaskPostCD.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcMaskPostCD.HighlightText = GrapeCity.Win.Editors.HighlightText.All
        Me.GcMaskPostCD.Location = New System.Drawing.Point(66, 96)
        Me.GcMaskPostCD.Name = "GcMaskPostCD"
        Me.GcMaskPostCD.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.GcMaskPostCD, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.[Return], CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.[Return]), System.Windows.Forms.Keys)}, New Object() {CType(Me.GcMaskPostCD, Object), CType(Me.GcMaskPostCD, Object)}, New String() {"NextFieldThenControl", "PreviousFieldThenControl"}))
        Me.GcMaskPostCD.Size = New System.Drawing.Size(70, 20)
        Me.GcMaskPostCD.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcMaskPostCD.TabIndex = 12
        Me.GcMaskPostCD.Value = "2222222"
        '
        'GcDateBirth
        '
        Me.GcDateBirth.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateBirth.BackColor = System.Drawing.Color.White
        Me.GcDateBirth.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        DateEraField2.PromptChar = " "c
        Me.GcDateBirth.DefaultActiveField = DateEraField2
        Me.GcDateBirth.DisabledBackColor = System.Drawing.Color.White
        Me.GcDateBirth.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateBirth.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateBirth.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateBirth.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateBirth.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateBirth.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateBirth.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.GcDateBirth.DropDownCalendar.ShowTodayMark = False
        Me.GcDateBirth.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateBirth.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateBirth.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateBirth.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        DateEraYearField2.PromptChar = " "c
        DateLiteralField4.Text = "年"
        DateMonthField2.PromptChar = " "c
        DateLiteralField5.Text = "月"
        DateDayField2.PromptChar = " "c
        DateLiteralField6.Text = "日"
        Me.GcDateBirth.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateEraYearField2, DateLiteralField4, DateMonthField2, DateLiteralField5, DateDayField2, DateLiteralField6})
        Me.GcDateBirth.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateBirth.Location = New System.Drawing.Point(66, 70)
        Me.GcDateBirth.Name = "GcDateBirth"
        Me.GcDateBirth.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton3})
        Me.GcDateBirth.Size = New System.Drawing.Size(125, 20)
        Me.GcDateBirth.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateBirth.TabIndex = 8
        Me.GcDateBirth.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton3
        '
        Me.DropDownButton3.Name = "DropDownButton3"
        '
        'GcTextMeiKana
        '
        Me.GcTextMeiKana.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GcTextMeiKana.DisabledBackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GcTextMeiKana.DropDown.AllowDrop = False
        Me.GcTextMeiKana.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextMeiKana.Format = "H"
        Me.GcTextMeiKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.GcTextMeiKana.Location = New System.Drawing.Point(145, 44)
        Me.GcTextMeiKana.MaxLength = 30
        Me.GcTextMeiKana.Name = "GcTextMeiKana"
        Me.GcTextMeiKana.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextMeiKana.Size = New System.Drawing.Size(73, 20)
        Me.GcTextMeiKana.TabIndex = 5
        Me.GcTextMeiKana.Text = "MMMMMMMMMMMMMMMMMMMMMMMMMMMMMM"
        '
        'GcTextMei
        '
        Me.GcTextMei.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GcTextMei.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextMei.DisabledBackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GcTextMei.DropDown.AllowDrop = False
        Me.GcTextMei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextMei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextMei.Location = New System.Drawing.Point(145, 18)
        Me.GcTextMei.MaxLength = 25
        Me.GcTextMei.Name = "GcTextMei"
        Me.GcTextMei.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextMei.Size = New System.Drawing.Size(73, 20)
        Me.GcTextMei.TabIndex = 2
        Me.GcTextMei.Text = "みみみみみみみみみみみみみみみみみみみみみみみみみ"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(7, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "ＴＥＬ"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(7, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "住所"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "生年月日"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(7, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "（カナ）"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(7, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "氏名"
        '
        'GcTextSeiKana
        '
        Me.GcTextSeiKana.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GcTextSeiKana.DisabledBackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GcTextSeiKana.DropDown.AllowDrop = False
        Me.GcTextSeiKana.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextSeiKana.Format = "H"
        Me.GcTextSeiKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.GcTextSeiKana.Location = New System.Drawing.Point(66, 44)
        Me.GcTextSeiKana.MaxLength = 30
        Me.GcTextSeiKana.Name = "GcTextSeiKana"
        Me.GcTextSeiKana.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextSeiKana.Size = New System.Drawing.Size(73, 20)
        Me.GcTextSeiKana.TabIndex = 4
        Me.GcTextSeiKana.Text = "MMMMMMMMMMMMMMMMMMMMMMMMMMMMMM"
        '
        'GcTextSei
        '
        Me.GcTextSei.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GcTextSei.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextSei.DisabledBackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GcTextSei.DropDown.AllowDrop = False
        Me.GcTextSei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextSei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextSei.Location = New System.Drawing.Point(66, 18)
        Me.GcTextSei.MaxLength = 25
        Me.GcTextSei.Name = "GcTextSei"
        Me.GcTextSei.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextSei.Size = New System.Drawing.Size(73, 20)
        Me.GcTextSei.TabIndex = 1
        Me.GcTextSei.Text = "みみみみみみみみみみみみみみみみみみみみみみみみみ"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(244, 30)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 12)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "～"
        '
        'GcDateTo
        '
        Me.GcDateTo.AlternateText.DisplayNull.Text = "無期限"
        Me.GcDateTo.BackColor = System.Drawing.Color.White
        Me.GcDateTo.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        DateEraField3.PromptChar = " "c
        Me.GcDateTo.DefaultActiveField = DateEraField3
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
        DateEraYearField3.PromptChar = " "c
        DateLiteralField7.Text = "年"
        DateMonthField3.PromptChar = " "c
        DateLiteralField8.Text = "月"
        DateDayField3.PromptChar = " "c
        DateLiteralField9.Text = "日"
        Me.GcDateTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField3, DateEraYearField3, DateLiteralField7, DateMonthField3, DateLiteralField8, DateDayField3, DateLiteralField9})
        Me.GcDateTo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateTo.Location = New System.Drawing.Point(333, 26)
        Me.GcDateTo.Name = "GcDateTo"
        Me.GcDateTo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.GcDateTo.Size = New System.Drawing.Size(125, 20)
        Me.GcDateTo.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateTo.TabIndex = 4
        Me.GcDateTo.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'GcDateFrom
        '
        Me.GcDateFrom.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateFrom.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
        Me.GcDateFrom.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        DateEraField4.PromptChar = " "c
        Me.GcDateFrom.DefaultActiveField = DateEraField4
        Me.GcDateFrom.DisabledBackColor = System.Drawing.Color.FromArgb(192, 255, 255)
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
        DateEraYearField4.PromptChar = " "c
        DateLiteralField10.Text = "年"
        DateMonthField4.PromptChar = " "c
        DateLiteralField11.Text = "月"
        DateDayField4.PromptChar = " "c
        DateLiteralField12.Text = "日"
        Me.GcDateFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField4, DateEraYearField4, DateLiteralField10, DateMonthField4, DateLiteralField11, DateDayField4, DateLiteralField12})
        Me.GcDateFrom.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateFrom.Location = New System.Drawing.Point(113, 26)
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
        'CheckTo
        '
        Me.CheckTo.AutoSize = True
        Me.CheckTo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CheckTo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckTo.Location = New System.Drawing.Point(267, 29)
        Me.CheckTo.Name = "CheckTo"
        Me.CheckTo.Size = New System.Drawing.Size(60, 16)
        Me.CheckTo.TabIndex = 3
        Me.CheckTo.Text = "終了日"
        Me.CheckTo.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.Label2.Location = New System.Drawing.Point(6, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "基本情報有効期間"
        '
        'FormKihon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.ToolStripScreen)
        Me.Controls.Add(Me.ToolStripMenu)
        Me.Controls.Add(Me.FGridRireki)
        Me.Controls.Add(Me.FGridJukyu)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormKihon"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.FGridJukyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGridRireki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripMenu.ResumeLayout(False)
        Me.ToolStripMenu.PerformLayout()
        Me.ToolStripScreen.ResumeLayout(False)
        Me.ToolStripScreen.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupJidou.ResumeLayout(False)
        Me.GroupJidou.PerformLayout()
        CType(Me.GcDateJidouBirth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.GcTextJidouMeiKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextJidouMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextJidouSeiKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextJidouSei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.GcMaskFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcMaskTel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcMaskPostCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateBirth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextMeiKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextSeiKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextSei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

End Class
