Partial Class FormSikyuNaiyou
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSikyuNaiyou))
        Dim dateField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim dateField2 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim dateField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim dateField4 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim dateField5 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim dateField6 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField
        Dim dateField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim dateField8 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim dateField9 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim dateField10 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim dateField11 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim dateField12 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim dateField13 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField
        Dim dateField14 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Me.FGridRireki = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.ToolStripMenu = New System.Windows.Forms.ToolStrip
        Me.TButtonNew = New System.Windows.Forms.ToolStripButton
        Me.TButtonAdd = New System.Windows.Forms.ToolStripButton
        Me.TButtonCorrect = New System.Windows.Forms.ToolStripButton
        Me.TButtonDelete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TButtonSave = New System.Windows.Forms.ToolStripButton
        Me.TButtonCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TButtonEnd = New System.Windows.Forms.ToolStripButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LabelJukyuNo = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabelCityName = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelCityCD = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.LabelJidouName = New System.Windows.Forms.Label
        Me.LabelJukyuName = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupSyousai = New System.Windows.Forms.GroupBox
        Me.PanelSikyuuCount = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.GcNumberSikyuuC = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label19 = New System.Windows.Forms.Label
        Me.PanelSikyuuDay = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.GcNumberSikyuuD = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label18 = New System.Windows.Forms.Label
        Me.PanelIdou = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.GcNumberIdouM = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNumberIdouH = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label15 = New System.Windows.Forms.Label
        Me.PanelSikyuuTime = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GcNumberSikyuuM = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNumberSikyuuH = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboSvcNaiyou = New System.Windows.Forms.ComboBox
        Me.RadioKyuuhou = New System.Windows.Forms.RadioButton
        Me.RadioRiyou = New System.Windows.Forms.RadioButton
        Me.RadioKunren = New System.Windows.Forms.RadioButton
        Me.RadioKaigo = New System.Windows.Forms.RadioButton
        Me.PanelSyougai = New System.Windows.Forms.Panel
        Me.ComboSyougai = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboSvcSyurui = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GcDateTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton
        Me.GcDateFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.ToolStripSikyu = New System.Windows.Forms.ToolStrip
        Me.TButtonSNew = New System.Windows.Forms.ToolStripButton
        Me.TButtonSCorrect = New System.Windows.Forms.ToolStripButton
        Me.TButtonSDelete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TButtonSSave = New System.Windows.Forms.ToolStripButton
        Me.TButtonSCancel = New System.Windows.Forms.ToolStripButton
        Me.FGridSikyu = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.ToolStripScreen = New System.Windows.Forms.ToolStrip
        Me.TButtonKihon = New System.Windows.Forms.ToolStripButton
        Me.TButtonSikyuJou = New System.Windows.Forms.ToolStripButton
        Me.TButtonSikyuNai = New System.Windows.Forms.ToolStripButton
        Me.TButtonKeiyaku = New System.Windows.Forms.ToolStripButton
        Me.FGridJukyu = New C1.Win.C1FlexGrid.C1FlexGrid
        CType(Me.FGridRireki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripMenu.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupSyousai.SuspendLayout()
        Me.PanelSikyuuCount.SuspendLayout()
        CType(Me.GcNumberSikyuuC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSikyuuDay.SuspendLayout()
        CType(Me.GcNumberSikyuuD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelIdou.SuspendLayout()
        CType(Me.GcNumberIdouM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberIdouH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSikyuuTime.SuspendLayout()
        CType(Me.GcNumberSikyuuM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberSikyuuH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSyougai.SuspendLayout()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripSikyu.SuspendLayout()
        CType(Me.FGridSikyu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripScreen.SuspendLayout()
        CType(Me.FGridJukyu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'ToolStripMenu
        '
        Me.ToolStripMenu.AutoSize = False
        Me.ToolStripMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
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
        Me.TButtonNew.Enabled = False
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
        Me.TButtonAdd.Enabled = False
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
        Me.TButtonCorrect.Enabled = False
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
        Me.TButtonDelete.Enabled = False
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
        Me.TButtonSave.Enabled = False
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
        Me.TButtonCancel.Enabled = False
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
        Me.GroupBox4.Controls.Add(Me.GroupBox2)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(504, 56)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(493, 628)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "支給決定情報"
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
        Me.LabelCityName.Text = "みみみみみみみみ"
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
        Me.GroupBox1.Controls.Add(Me.GroupSyousai)
        Me.GroupBox1.Controls.Add(Me.ToolStripSikyu)
        Me.GroupBox1.Controls.Add(Me.FGridSikyu)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(8, 100)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(476, 497)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "支給内容"
        '
        'GroupSyousai
        '
        Me.GroupSyousai.Controls.Add(Me.PanelSikyuuCount)
        Me.GroupSyousai.Controls.Add(Me.PanelSikyuuDay)
        Me.GroupSyousai.Controls.Add(Me.PanelIdou)
        Me.GroupSyousai.Controls.Add(Me.PanelSikyuuTime)
        Me.GroupSyousai.Controls.Add(Me.Label3)
        Me.GroupSyousai.Controls.Add(Me.ComboSvcNaiyou)
        Me.GroupSyousai.Controls.Add(Me.RadioKyuuhou)
        Me.GroupSyousai.Controls.Add(Me.RadioRiyou)
        Me.GroupSyousai.Controls.Add(Me.RadioKunren)
        Me.GroupSyousai.Controls.Add(Me.RadioKaigo)
        Me.GroupSyousai.Controls.Add(Me.PanelSyougai)
        Me.GroupSyousai.Controls.Add(Me.ComboSvcSyurui)
        Me.GroupSyousai.Controls.Add(Me.Label10)
        Me.GroupSyousai.Controls.Add(Me.GcDateTo)
        Me.GroupSyousai.Controls.Add(Me.GcDateFrom)
        Me.GroupSyousai.Controls.Add(Me.Label2)
        Me.GroupSyousai.Controls.Add(Me.Label12)
        Me.GroupSyousai.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupSyousai.ForeColor = System.Drawing.Color.Blue
        Me.GroupSyousai.Location = New System.Drawing.Point(6, 273)
        Me.GroupSyousai.Name = "GroupSyousai"
        Me.GroupSyousai.Size = New System.Drawing.Size(464, 218)
        Me.GroupSyousai.TabIndex = 2
        Me.GroupSyousai.TabStop = False
        Me.GroupSyousai.Text = "支給内容詳細"
        '
        'PanelSikyuuCount
        '
        Me.PanelSikyuuCount.Controls.Add(Me.Label16)
        Me.PanelSikyuuCount.Controls.Add(Me.GcNumberSikyuuC)
        Me.PanelSikyuuCount.Controls.Add(Me.Label19)
        Me.PanelSikyuuCount.Location = New System.Drawing.Point(10, 183)
        Me.PanelSikyuuCount.Name = "PanelSikyuuCount"
        Me.PanelSikyuuCount.Size = New System.Drawing.Size(220, 27)
        Me.PanelSikyuuCount.TabIndex = 16
        Me.PanelSikyuuCount.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(121, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 12)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "回"
        '
        'GcNumberSikyuuC
        '
        Me.GcNumberSikyuuC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSikyuuC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSikyuuC.DropDown.AllowDrop = False
        Me.GcNumberSikyuuC.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberSikyuuC.Fields.IntegerPart.MaxDigits = 2
        Me.GcNumberSikyuuC.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberSikyuuC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberSikyuuC.HighlightText = True
        Me.GcNumberSikyuuC.Location = New System.Drawing.Point(87, 3)
        Me.GcNumberSikyuuC.Name = "GcNumberSikyuuC"
        Me.GcNumberSikyuuC.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberSikyuuC.Size = New System.Drawing.Size(28, 21)
        Me.GcNumberSikyuuC.TabIndex = 1
        Me.GcNumberSikyuuC.Value = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GcNumberSikyuuC.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(4, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 12)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "支給量"
        '
        'PanelSikyuuDay
        '
        Me.PanelSikyuuDay.Controls.Add(Me.Label17)
        Me.PanelSikyuuDay.Controls.Add(Me.GcNumberSikyuuD)
        Me.PanelSikyuuDay.Controls.Add(Me.Label18)
        Me.PanelSikyuuDay.Location = New System.Drawing.Point(10, 154)
        Me.PanelSikyuuDay.Name = "PanelSikyuuDay"
        Me.PanelSikyuuDay.Size = New System.Drawing.Size(220, 27)
        Me.PanelSikyuuDay.TabIndex = 14
        Me.PanelSikyuuDay.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(121, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 12)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "日"
        '
        'GcNumberSikyuuD
        '
        Me.GcNumberSikyuuD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSikyuuD.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSikyuuD.DropDown.AllowDrop = False
        Me.GcNumberSikyuuD.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberSikyuuD.Fields.IntegerPart.MaxDigits = 2
        Me.GcNumberSikyuuD.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberSikyuuD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberSikyuuD.HighlightText = True
        Me.GcNumberSikyuuD.Location = New System.Drawing.Point(87, 3)
        Me.GcNumberSikyuuD.Name = "GcNumberSikyuuD"
        Me.GcNumberSikyuuD.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberSikyuuD.Size = New System.Drawing.Size(28, 21)
        Me.GcNumberSikyuuD.TabIndex = 1
        Me.GcNumberSikyuuD.Value = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GcNumberSikyuuD.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(4, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 12)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "支給量"
        '
        'PanelIdou
        '
        Me.PanelIdou.Controls.Add(Me.Label13)
        Me.PanelIdou.Controls.Add(Me.Label14)
        Me.PanelIdou.Controls.Add(Me.GcNumberIdouM)
        Me.PanelIdou.Controls.Add(Me.GcNumberIdouH)
        Me.PanelIdou.Controls.Add(Me.Label15)
        Me.PanelIdou.Location = New System.Drawing.Point(236, 124)
        Me.PanelIdou.Name = "PanelIdou"
        Me.PanelIdou.Size = New System.Drawing.Size(220, 27)
        Me.PanelIdou.TabIndex = 13
        Me.PanelIdou.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(190, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 12)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "分"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(121, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "時間"
        '
        'GcNumberIdouM
        '
        Me.GcNumberIdouM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberIdouM.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberIdouM.DropDown.AllowDrop = False
        Me.GcNumberIdouM.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberIdouM.Fields.IntegerPart.MaxDigits = 2
        Me.GcNumberIdouM.Fields.IntegerPart.MinDigits = 2
        Me.GcNumberIdouM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberIdouM.HighlightText = True
        Me.GcNumberIdouM.Location = New System.Drawing.Point(156, 3)
        Me.GcNumberIdouM.Name = "GcNumberIdouM"
        Me.GcNumberIdouM.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberIdouM.Size = New System.Drawing.Size(28, 21)
        Me.GcNumberIdouM.TabIndex = 3
        Me.GcNumberIdouM.Value = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GcNumberIdouM.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'GcNumberIdouH
        '
        Me.GcNumberIdouH.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberIdouH.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberIdouH.DropDown.AllowDrop = False
        Me.GcNumberIdouH.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberIdouH.Fields.IntegerPart.MaxDigits = 3
        Me.GcNumberIdouH.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberIdouH.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberIdouH.HighlightText = True
        Me.GcNumberIdouH.Location = New System.Drawing.Point(87, 3)
        Me.GcNumberIdouH.Name = "GcNumberIdouH"
        Me.GcNumberIdouH.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberIdouH.Size = New System.Drawing.Size(28, 21)
        Me.GcNumberIdouH.TabIndex = 1
        Me.GcNumberIdouH.Value = New Decimal(New Integer() {999, 0, 0, 0})
        Me.GcNumberIdouH.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(4, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 12)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "移動介護"
        '
        'PanelSikyuuTime
        '
        Me.PanelSikyuuTime.Controls.Add(Me.Label8)
        Me.PanelSikyuuTime.Controls.Add(Me.Label7)
        Me.PanelSikyuuTime.Controls.Add(Me.GcNumberSikyuuM)
        Me.PanelSikyuuTime.Controls.Add(Me.GcNumberSikyuuH)
        Me.PanelSikyuuTime.Controls.Add(Me.Label4)
        Me.PanelSikyuuTime.Location = New System.Drawing.Point(10, 124)
        Me.PanelSikyuuTime.Name = "PanelSikyuuTime"
        Me.PanelSikyuuTime.Size = New System.Drawing.Size(220, 27)
        Me.PanelSikyuuTime.TabIndex = 12
        Me.PanelSikyuuTime.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(190, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 12)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "分"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(121, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "時間"
        '
        'GcNumberSikyuuM
        '
        Me.GcNumberSikyuuM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSikyuuM.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSikyuuM.DropDown.AllowDrop = False
        Me.GcNumberSikyuuM.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberSikyuuM.Fields.IntegerPart.MaxDigits = 2
        Me.GcNumberSikyuuM.Fields.IntegerPart.MinDigits = 2
        Me.GcNumberSikyuuM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberSikyuuM.HighlightText = True
        Me.GcNumberSikyuuM.Location = New System.Drawing.Point(156, 3)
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
        Me.GcNumberSikyuuH.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberSikyuuH.Fields.IntegerPart.MaxDigits = 3
        Me.GcNumberSikyuuH.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberSikyuuH.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberSikyuuH.HighlightText = True
        Me.GcNumberSikyuuH.Location = New System.Drawing.Point(87, 3)
        Me.GcNumberSikyuuH.Name = "GcNumberSikyuuH"
        Me.GcNumberSikyuuH.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberSikyuuH.Size = New System.Drawing.Size(28, 21)
        Me.GcNumberSikyuuH.TabIndex = 1
        Me.GcNumberSikyuuH.Value = New Decimal(New Integer() {999, 0, 0, 0})
        Me.GcNumberSikyuuH.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(4, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "支給量"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(14, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 12)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "サービス内容"
        '
        'ComboSvcNaiyou
        '
        Me.ComboSvcNaiyou.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboSvcNaiyou.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSvcNaiyou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboSvcNaiyou.FormattingEnabled = True
        Me.ComboSvcNaiyou.Location = New System.Drawing.Point(97, 101)
        Me.ComboSvcNaiyou.Name = "ComboSvcNaiyou"
        Me.ComboSvcNaiyou.Size = New System.Drawing.Size(343, 20)
        Me.ComboSvcNaiyou.TabIndex = 11
        '
        'RadioKyuuhou
        '
        Me.RadioKyuuhou.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RadioKyuuhou.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioKyuuhou.BackColor = System.Drawing.SystemColors.Control
        Me.RadioKyuuhou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioKyuuhou.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioKyuuhou.Location = New System.Drawing.Point(350, 18)
        Me.RadioKyuuhou.Name = "RadioKyuuhou"
        Me.RadioKyuuhou.Size = New System.Drawing.Size(90, 25)
        Me.RadioKyuuhou.TabIndex = 3
        Me.RadioKyuuhou.Text = "旧法施設支援"
        Me.RadioKyuuhou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioKyuuhou.UseVisualStyleBackColor = False
        '
        'RadioRiyou
        '
        Me.RadioRiyou.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RadioRiyou.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioRiyou.BackColor = System.Drawing.SystemColors.Control
        Me.RadioRiyou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioRiyou.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioRiyou.Location = New System.Drawing.Point(254, 18)
        Me.RadioRiyou.Name = "RadioRiyou"
        Me.RadioRiyou.Size = New System.Drawing.Size(90, 25)
        Me.RadioRiyou.TabIndex = 2
        Me.RadioRiyou.Text = "利用計画作成"
        Me.RadioRiyou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioRiyou.UseVisualStyleBackColor = False
        '
        'RadioKunren
        '
        Me.RadioKunren.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RadioKunren.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioKunren.BackColor = System.Drawing.SystemColors.Control
        Me.RadioKunren.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioKunren.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioKunren.Location = New System.Drawing.Point(158, 18)
        Me.RadioKunren.Name = "RadioKunren"
        Me.RadioKunren.Size = New System.Drawing.Size(90, 25)
        Me.RadioKunren.TabIndex = 1
        Me.RadioKunren.Text = "訓練等給付"
        Me.RadioKunren.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioKunren.UseVisualStyleBackColor = False
        '
        'RadioKaigo
        '
        Me.RadioKaigo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RadioKaigo.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioKaigo.BackColor = System.Drawing.SystemColors.Control
        Me.RadioKaigo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioKaigo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioKaigo.Location = New System.Drawing.Point(62, 18)
        Me.RadioKaigo.Name = "RadioKaigo"
        Me.RadioKaigo.Size = New System.Drawing.Size(90, 25)
        Me.RadioKaigo.TabIndex = 0
        Me.RadioKaigo.Text = "介護給付"
        Me.RadioKaigo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioKaigo.UseVisualStyleBackColor = False
        '
        'PanelSyougai
        '
        Me.PanelSyougai.Controls.Add(Me.ComboSyougai)
        Me.PanelSyougai.Controls.Add(Me.Label1)
        Me.PanelSyougai.Location = New System.Drawing.Point(236, 154)
        Me.PanelSyougai.Name = "PanelSyougai"
        Me.PanelSyougai.Size = New System.Drawing.Size(220, 27)
        Me.PanelSyougai.TabIndex = 15
        Me.PanelSyougai.Visible = False
        '
        'ComboSyougai
        '
        Me.ComboSyougai.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboSyougai.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSyougai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboSyougai.FormattingEnabled = True
        Me.ComboSyougai.Location = New System.Drawing.Point(87, 3)
        Me.ComboSyougai.Name = "ComboSyougai"
        Me.ComboSyougai.Size = New System.Drawing.Size(126, 20)
        Me.ComboSyougai.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(4, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "障害程度区分"
        '
        'ComboSvcSyurui
        '
        Me.ComboSvcSyurui.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboSvcSyurui.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSvcSyurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboSvcSyurui.FormattingEnabled = True
        Me.ComboSvcSyurui.Location = New System.Drawing.Point(97, 75)
        Me.ComboSvcSyurui.Name = "ComboSvcSyurui"
        Me.ComboSvcSyurui.Size = New System.Drawing.Size(343, 20)
        Me.ComboSvcSyurui.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(228, 53)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 12)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "～"
        '
        'GcDateTo
        '
        Me.GcDateTo.AlternateText.DisplayNull.Text = "無期限"
        Me.GcDateTo.BackColor = System.Drawing.Color.White
        Me.GcDateTo.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        dateField1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateTo.DefaultActiveField = dateField1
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
        dateField2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        dateField3.Text = "年"
        dateField4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        dateField5.Text = "月"
        dateField6.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        dateField7.Text = "日"
        Me.GcDateTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {dateField1, dateField2, dateField3, dateField4, dateField5, dateField6, dateField7})
        Me.GcDateTo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateTo.Location = New System.Drawing.Point(251, 49)
        Me.GcDateTo.Name = "GcDateTo"
        Me.GcDateTo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.GcDateTo.Size = New System.Drawing.Size(125, 20)
        Me.GcDateTo.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateTo.TabIndex = 7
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
        dateField8.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateFrom.DefaultActiveField = dateField8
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
        dateField9.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        dateField10.Text = "年"
        dateField11.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        dateField12.Text = "月"
        dateField13.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        dateField14.Text = "日"
        Me.GcDateFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {dateField8, dateField9, dateField10, dateField11, dateField12, dateField13, dateField14})
        Me.GcDateFrom.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateFrom.Location = New System.Drawing.Point(97, 49)
        Me.GcDateFrom.Name = "GcDateFrom"
        Me.GcDateFrom.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.GcDateFrom.Size = New System.Drawing.Size(125, 20)
        Me.GcDateFrom.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateFrom.TabIndex = 5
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
        Me.Label2.Location = New System.Drawing.Point(14, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 12)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "サービス種類"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(14, 53)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 12)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "支給決定期間"
        '
        'ToolStripSikyu
        '
        Me.ToolStripSikyu.AutoSize = False
        Me.ToolStripSikyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStripSikyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripSikyu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TButtonSNew, Me.TButtonSCorrect, Me.TButtonSDelete, Me.ToolStripSeparator3, Me.TButtonSSave, Me.TButtonSCancel})
        Me.ToolStripSikyu.Location = New System.Drawing.Point(3, 15)
        Me.ToolStripSikyu.Name = "ToolStripSikyu"
        Me.ToolStripSikyu.ShowItemToolTips = False
        Me.ToolStripSikyu.Size = New System.Drawing.Size(470, 53)
        Me.ToolStripSikyu.TabIndex = 0
        Me.ToolStripSikyu.Text = "ToolStrip1"
        '
        'TButtonSNew
        '
        Me.TButtonSNew.AutoSize = False
        Me.TButtonSNew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TButtonSNew.Image = CType(resources.GetObject("TButtonSNew.Image"), System.Drawing.Image)
        Me.TButtonSNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonSNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonSNew.Name = "TButtonSNew"
        Me.TButtonSNew.Size = New System.Drawing.Size(60, 50)
        Me.TButtonSNew.Text = "新規登録"
        Me.TButtonSNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TButtonSCorrect
        '
        Me.TButtonSCorrect.AutoSize = False
        Me.TButtonSCorrect.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TButtonSCorrect.Image = CType(resources.GetObject("TButtonSCorrect.Image"), System.Drawing.Image)
        Me.TButtonSCorrect.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonSCorrect.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonSCorrect.Name = "TButtonSCorrect"
        Me.TButtonSCorrect.Size = New System.Drawing.Size(60, 50)
        Me.TButtonSCorrect.Text = "変更"
        Me.TButtonSCorrect.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TButtonSDelete
        '
        Me.TButtonSDelete.AutoSize = False
        Me.TButtonSDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TButtonSDelete.Image = CType(resources.GetObject("TButtonSDelete.Image"), System.Drawing.Image)
        Me.TButtonSDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonSDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonSDelete.Name = "TButtonSDelete"
        Me.TButtonSDelete.Size = New System.Drawing.Size(60, 50)
        Me.TButtonSDelete.Text = "削除"
        Me.TButtonSDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 53)
        '
        'TButtonSSave
        '
        Me.TButtonSSave.AutoSize = False
        Me.TButtonSSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TButtonSSave.Image = CType(resources.GetObject("TButtonSSave.Image"), System.Drawing.Image)
        Me.TButtonSSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonSSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonSSave.Name = "TButtonSSave"
        Me.TButtonSSave.Size = New System.Drawing.Size(60, 50)
        Me.TButtonSSave.Text = "保存"
        Me.TButtonSSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TButtonSCancel
        '
        Me.TButtonSCancel.AutoSize = False
        Me.TButtonSCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TButtonSCancel.Image = CType(resources.GetObject("TButtonSCancel.Image"), System.Drawing.Image)
        Me.TButtonSCancel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonSCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonSCancel.Name = "TButtonSCancel"
        Me.TButtonSCancel.Size = New System.Drawing.Size(60, 50)
        Me.TButtonSCancel.Text = "取消"
        Me.TButtonSCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'FGridSikyu
        '
        Me.FGridSikyu.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridSikyu.AllowEditing = False
        Me.FGridSikyu.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridSikyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FGridSikyu.ColumnInfo = resources.GetString("FGridSikyu.ColumnInfo")
        Me.FGridSikyu.ExtendLastCol = True
        Me.FGridSikyu.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridSikyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridSikyu.Location = New System.Drawing.Point(6, 71)
        Me.FGridSikyu.Name = "FGridSikyu"
        Me.FGridSikyu.Rows.DefaultSize = 16
        Me.FGridSikyu.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridSikyu.Size = New System.Drawing.Size(464, 196)
        Me.FGridSikyu.StyleInfo = resources.GetString("FGridSikyu.StyleInfo")
        Me.FGridSikyu.TabIndex = 1
        Me.FGridSikyu.TabStop = False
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
        Me.TButtonSikyuNai.Checked = True
        Me.TButtonSikyuNai.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TButtonSikyuNai.Enabled = False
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
        'FormSikyuNaiyou
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.FGridJukyu)
        Me.Controls.Add(Me.ToolStripScreen)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.ToolStripMenu)
        Me.Controls.Add(Me.FGridRireki)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormSikyuNaiyou"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.FGridRireki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripMenu.ResumeLayout(False)
        Me.ToolStripMenu.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupSyousai.ResumeLayout(False)
        Me.GroupSyousai.PerformLayout()
        Me.PanelSikyuuCount.ResumeLayout(False)
        Me.PanelSikyuuCount.PerformLayout()
        CType(Me.GcNumberSikyuuC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSikyuuDay.ResumeLayout(False)
        Me.PanelSikyuuDay.PerformLayout()
        CType(Me.GcNumberSikyuuD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelIdou.ResumeLayout(False)
        Me.PanelIdou.PerformLayout()
        CType(Me.GcNumberIdouM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberIdouH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSikyuuTime.ResumeLayout(False)
        Me.PanelSikyuuTime.PerformLayout()
        CType(Me.GcNumberSikyuuM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberSikyuuH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSyougai.ResumeLayout(False)
        Me.PanelSyougai.PerformLayout()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripSikyu.ResumeLayout(False)
        Me.ToolStripSikyu.PerformLayout()
        CType(Me.FGridSikyu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripScreen.ResumeLayout(False)
        Me.ToolStripScreen.PerformLayout()
        CType(Me.FGridJukyu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
