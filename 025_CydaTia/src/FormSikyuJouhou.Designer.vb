Partial Class FormSikyuJouhou
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSikyuJouhou))
        Dim DateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField2 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateEraYearField2 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField5 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField2 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField6 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField3 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateEraYearField3 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField3 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField3 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField9 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField4 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateEraYearField4 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField10 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField4 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField11 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField4 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField12 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField5 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateEraYearField5 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField13 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField5 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField14 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField5 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField15 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateEraField6 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateEraYearField6 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField16 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField6 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField17 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField6 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField18 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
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
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TabSikyu = New System.Windows.Forms.TabControl()
        Me.TabPageRiyoFtn = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboSyotoku = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GcDateRiyoFtnTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton3 = New GrapeCity.Win.Editors.DropDownButton()
        Me.GcDateRiyoFtnFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton6 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ButtonRiyoFtnDel = New System.Windows.Forms.Button()
        Me.ButtonRiyoFtnAdd = New System.Windows.Forms.Button()
        Me.FGridRiyoFtn = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.CheckAGenmen = New System.Windows.Forms.CheckBox()
        Me.ButtonJosei = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.NumUDJoseiRitu = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GcNumberJougenGaku = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.CheckJosei = New System.Windows.Forms.CheckBox()
        Me.ComboJougenGaku = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TabPageHosoku = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ButtonHosokuDel = New System.Windows.Forms.Button()
        Me.ButtonHosokuAdd = New System.Windows.Forms.Button()
        Me.FGridHosoku = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GcNumberHosokuGaku = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GcDateHosokuTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton4 = New GrapeCity.Win.Editors.DropDownButton()
        Me.GcDateHosokuFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton5 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelSyoukan = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboSiharai = New System.Windows.Forms.ComboBox()
        Me.ComboSyougai = New System.Windows.Forms.ComboBox()
        Me.GcTextJukyuNo = New GrapeCity.Win.Editors.GcTextBox()
        Me.ComboCityName = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GcDateTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.GcDateFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.CheckTo = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LabelCityCD = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelJidouName = New System.Windows.Forms.Label()
        Me.LabelJukyuName = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonJigyoDelete = New System.Windows.Forms.Button()
        Me.ButtonJigyoAdd = New System.Windows.Forms.Button()
        Me.FGridJigyo = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ComboJougenJigyoName = New System.Windows.Forms.ComboBox()
        Me.LabelJougenJigyoNo = New System.Windows.Forms.Label()
        Me.RadioJougenOwn = New System.Windows.Forms.RadioButton()
        Me.RadioJougenOther = New System.Windows.Forms.RadioButton()
        Me.RadioJougenNone = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStripScreen = New System.Windows.Forms.ToolStrip()
        Me.TButtonKihon = New System.Windows.Forms.ToolStripButton()
        Me.TButtonSikyuJou = New System.Windows.Forms.ToolStripButton()
        Me.TButtonSikyuNai = New System.Windows.Forms.ToolStripButton()
        Me.TButtonKeiyaku = New System.Windows.Forms.ToolStripButton()
        Me.FGridJukyu = New C1.Win.C1FlexGrid.C1FlexGrid()
        CType(Me.FGridRireki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripMenu.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabSikyu.SuspendLayout()
        Me.TabPageRiyoFtn.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.GcDateRiyoFtnTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateRiyoFtnFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGridRiyoFtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUDJoseiRitu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberJougenGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageHosoku.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.FGridHosoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberHosokuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateHosokuTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateHosokuFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.GcTextJukyuNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.FGridJigyo, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.TabSikyu)
        Me.GroupBox4.Controls.Add(Me.GroupBox3)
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
        'TabSikyu
        '
        Me.TabSikyu.Controls.Add(Me.TabPageRiyoFtn)
        Me.TabSikyu.Controls.Add(Me.TabPageHosoku)
        Me.TabSikyu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabSikyu.Location = New System.Drawing.Point(8, 183)
        Me.TabSikyu.Name = "TabSikyu"
        Me.TabSikyu.SelectedIndex = 0
        Me.TabSikyu.Size = New System.Drawing.Size(476, 180)
        Me.TabSikyu.TabIndex = 2
        Me.TabSikyu.TabStop = False
        '
        'TabPageRiyoFtn
        '
        Me.TabPageRiyoFtn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabPageRiyoFtn.Controls.Add(Me.GroupBox5)
        Me.TabPageRiyoFtn.Location = New System.Drawing.Point(4, 21)
        Me.TabPageRiyoFtn.Name = "TabPageRiyoFtn"
        Me.TabPageRiyoFtn.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageRiyoFtn.Size = New System.Drawing.Size(468, 155)
        Me.TabPageRiyoFtn.TabIndex = 0
        Me.TabPageRiyoFtn.Text = "利用者負担額"
        Me.TabPageRiyoFtn.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.ComboSyotoku)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.GcDateRiyoFtnTo)
        Me.GroupBox5.Controls.Add(Me.GcDateRiyoFtnFrom)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.ButtonRiyoFtnDel)
        Me.GroupBox5.Controls.Add(Me.ButtonRiyoFtnAdd)
        Me.GroupBox5.Controls.Add(Me.FGridRiyoFtn)
        Me.GroupBox5.Controls.Add(Me.CheckAGenmen)
        Me.GroupBox5.Controls.Add(Me.ButtonJosei)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.NumUDJoseiRitu)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.GcNumberJougenGaku)
        Me.GroupBox5.Controls.Add(Me.CheckJosei)
        Me.GroupBox5.Controls.Add(Me.ComboJougenGaku)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Red
        Me.GroupBox5.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(462, 150)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "利用者負担額"
        '
        'ComboSyotoku
        '
        Me.ComboSyotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboSyotoku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSyotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboSyotoku.FormattingEnabled = True
        Me.ComboSyotoku.Location = New System.Drawing.Point(150, 92)
        Me.ComboSyotoku.Name = "ComboSyotoku"
        Me.ComboSyotoku.Size = New System.Drawing.Size(100, 20)
        Me.ComboSyotoku.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(284, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 12)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "終了日"
        '
        'GcDateRiyoFtnTo
        '
        Me.GcDateRiyoFtnTo.AlternateText.DisplayNull.Text = "無期限"
        CType(Me.GcDateRiyoFtnTo, GrapeCity.Win.Editors.FieldsEditorControl).BackColor = System.Drawing.Color.White
        CType(Me.GcDateRiyoFtnTo, GrapeCity.Win.Editors.EditBase).ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        CType(DateEraField1, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateRiyoFtnTo.DefaultActiveField = DateEraField1
        CType(Me.GcDateRiyoFtnTo, GrapeCity.Win.Editors.EditBase).DisabledBackColor = System.Drawing.Color.White
        Me.GcDateRiyoFtnTo.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateRiyoFtnTo.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateRiyoFtnTo.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateRiyoFtnTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateRiyoFtnTo.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateRiyoFtnTo.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateRiyoFtnTo.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.GcDateRiyoFtnTo.DropDownCalendar.ShowTodayMark = False
        Me.GcDateRiyoFtnTo.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateRiyoFtnTo.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateRiyoFtnTo.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateRiyoFtnTo.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        CType(DateEraYearField1, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField1.Text = "年"
        CType(DateMonthField1, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField2.Text = "月"
        CType(DateDayField1, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField3.Text = "日"
        Me.GcDateRiyoFtnTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateEraYearField1, DateLiteralField1, DateMonthField1, DateLiteralField2, DateDayField1, DateLiteralField3})
        Me.GcDateRiyoFtnTo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateRiyoFtnTo.Location = New System.Drawing.Point(331, 42)
        Me.GcDateRiyoFtnTo.Name = "GcDateRiyoFtnTo"
        Me.GcDateRiyoFtnTo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton3})
        Me.GcDateRiyoFtnTo.Size = New System.Drawing.Size(125, 20)
        CType(Me.GcDateRiyoFtnTo, GrapeCity.Win.Editors.FieldsEditorControl).TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateRiyoFtnTo.TabIndex = 4
        Me.GcDateRiyoFtnTo.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton3
        '
        Me.DropDownButton3.Name = "DropDownButton3"
        '
        'GcDateRiyoFtnFrom
        '
        Me.GcDateRiyoFtnFrom.AlternateText.DisplayNull.Text = "未設定"
        CType(Me.GcDateRiyoFtnFrom, GrapeCity.Win.Editors.FieldsEditorControl).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.GcDateRiyoFtnFrom, GrapeCity.Win.Editors.EditBase).ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        CType(DateEraField2, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateRiyoFtnFrom.DefaultActiveField = DateEraField2
        CType(Me.GcDateRiyoFtnFrom, GrapeCity.Win.Editors.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateRiyoFtnFrom.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateRiyoFtnFrom.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateRiyoFtnFrom.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateRiyoFtnFrom.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateRiyoFtnFrom.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateRiyoFtnFrom.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateRiyoFtnFrom.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.GcDateRiyoFtnFrom.DropDownCalendar.ShowTodayMark = False
        Me.GcDateRiyoFtnFrom.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateRiyoFtnFrom.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateRiyoFtnFrom.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateRiyoFtnFrom.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        CType(DateEraYearField2, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField4.Text = "年"
        CType(DateMonthField2, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField5.Text = "月"
        CType(DateDayField2, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField6.Text = "日"
        Me.GcDateRiyoFtnFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateEraYearField2, DateLiteralField4, DateMonthField2, DateLiteralField5, DateDayField2, DateLiteralField6})
        Me.GcDateRiyoFtnFrom.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateRiyoFtnFrom.Location = New System.Drawing.Point(331, 16)
        Me.GcDateRiyoFtnFrom.Name = "GcDateRiyoFtnFrom"
        Me.GcDateRiyoFtnFrom.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton6})
        Me.GcDateRiyoFtnFrom.Size = New System.Drawing.Size(125, 20)
        CType(Me.GcDateRiyoFtnFrom, GrapeCity.Win.Editors.FieldsEditorControl).TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateRiyoFtnFrom.TabIndex = 2
        Me.GcDateRiyoFtnFrom.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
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
        Me.Label17.Location = New System.Drawing.Point(284, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 12)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "開始日"
        '
        'ButtonRiyoFtnDel
        '
        Me.ButtonRiyoFtnDel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonRiyoFtnDel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRiyoFtnDel.Location = New System.Drawing.Point(406, 68)
        Me.ButtonRiyoFtnDel.Name = "ButtonRiyoFtnDel"
        Me.ButtonRiyoFtnDel.Size = New System.Drawing.Size(50, 21)
        Me.ButtonRiyoFtnDel.TabIndex = 6
        Me.ButtonRiyoFtnDel.Text = "削除"
        Me.ButtonRiyoFtnDel.UseVisualStyleBackColor = True
        '
        'ButtonRiyoFtnAdd
        '
        Me.ButtonRiyoFtnAdd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonRiyoFtnAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRiyoFtnAdd.Location = New System.Drawing.Point(350, 68)
        Me.ButtonRiyoFtnAdd.Name = "ButtonRiyoFtnAdd"
        Me.ButtonRiyoFtnAdd.Size = New System.Drawing.Size(50, 21)
        Me.ButtonRiyoFtnAdd.TabIndex = 5
        Me.ButtonRiyoFtnAdd.Text = "追加"
        Me.ButtonRiyoFtnAdd.UseVisualStyleBackColor = True
        '
        'FGridRiyoFtn
        '
        Me.FGridRiyoFtn.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridRiyoFtn.AllowEditing = False
        Me.FGridRiyoFtn.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridRiyoFtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FGridRiyoFtn.ColumnInfo = resources.GetString("FGridRiyoFtn.ColumnInfo")
        Me.FGridRiyoFtn.ExtendLastCol = True
        Me.FGridRiyoFtn.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridRiyoFtn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridRiyoFtn.Location = New System.Drawing.Point(8, 16)
        Me.FGridRiyoFtn.Name = "FGridRiyoFtn"
        Me.FGridRiyoFtn.Rows.DefaultSize = 16
        Me.FGridRiyoFtn.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridRiyoFtn.Size = New System.Drawing.Size(270, 68)
        Me.FGridRiyoFtn.StyleInfo = resources.GetString("FGridRiyoFtn.StyleInfo")
        Me.FGridRiyoFtn.TabIndex = 0
        Me.FGridRiyoFtn.TabStop = False
        '
        'CheckAGenmen
        '
        Me.CheckAGenmen.AutoSize = True
        Me.CheckAGenmen.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CheckAGenmen.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckAGenmen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckAGenmen.Location = New System.Drawing.Point(15, 121)
        Me.CheckAGenmen.Name = "CheckAGenmen"
        Me.CheckAGenmen.Size = New System.Drawing.Size(117, 16)
        Me.CheckAGenmen.TabIndex = 12
        Me.CheckAGenmen.Text = "Ａ型減免の対象者"
        Me.CheckAGenmen.UseVisualStyleBackColor = False
        '
        'ButtonJosei
        '
        Me.ButtonJosei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonJosei.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonJosei.Location = New System.Drawing.Point(362, 118)
        Me.ButtonJosei.Name = "ButtonJosei"
        Me.ButtonJosei.Size = New System.Drawing.Size(80, 21)
        Me.ButtonJosei.TabIndex = 16
        Me.ButtonJosei.Text = "助成基準値"
        Me.ButtonJosei.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(339, 124)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 12)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "％"
        '
        'NumUDJoseiRitu
        '
        Me.NumUDJoseiRitu.BackColor = System.Drawing.SystemColors.Window
        Me.NumUDJoseiRitu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumUDJoseiRitu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumUDJoseiRitu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUDJoseiRitu.Location = New System.Drawing.Point(283, 119)
        Me.NumUDJoseiRitu.Name = "NumUDJoseiRitu"
        Me.NumUDJoseiRitu.Size = New System.Drawing.Size(50, 20)
        Me.NumUDJoseiRitu.TabIndex = 14
        Me.NumUDJoseiRitu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUDJoseiRitu.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(339, 97)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 12)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "円"
        '
        'GcNumberJougenGaku
        '
        CType(Me.GcNumberJougenGaku, GrapeCity.Win.Editors.FieldsEditorControl).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.GcNumberJougenGaku, GrapeCity.Win.Editors.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberJougenGaku.DropDown.AllowDrop = False
        Me.GcNumberJougenGaku.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberJougenGaku.Fields.IntegerPart.MaxDigits = 6
        Me.GcNumberJougenGaku.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberJougenGaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberJougenGaku.HighlightText = True
        Me.GcNumberJougenGaku.Location = New System.Drawing.Point(256, 92)
        Me.GcNumberJougenGaku.Name = "GcNumberJougenGaku"
        CType(Me.GcNumberJougenGaku, GrapeCity.Win.Editors.EditBase).Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberJougenGaku.Size = New System.Drawing.Size(60, 21)
        Me.GcNumberJougenGaku.TabIndex = 9
        Me.GcNumberJougenGaku.Value = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.GcNumberJougenGaku.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'CheckJosei
        '
        Me.CheckJosei.AutoSize = True
        Me.CheckJosei.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CheckJosei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckJosei.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckJosei.Location = New System.Drawing.Point(173, 121)
        Me.CheckJosei.Name = "CheckJosei"
        Me.CheckJosei.Size = New System.Drawing.Size(104, 16)
        Me.CheckJosei.TabIndex = 13
        Me.CheckJosei.Text = "自治体助成あり"
        Me.CheckJosei.UseVisualStyleBackColor = False
        '
        'ComboJougenGaku
        '
        Me.ComboJougenGaku.BackColor = System.Drawing.Color.White
        Me.ComboJougenGaku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboJougenGaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboJougenGaku.FormattingEnabled = True
        Me.ComboJougenGaku.Location = New System.Drawing.Point(256, 92)
        Me.ComboJougenGaku.Name = "ComboJougenGaku"
        Me.ComboJougenGaku.Size = New System.Drawing.Size(77, 20)
        Me.ComboJougenGaku.TabIndex = 10
        Me.ComboJougenGaku.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(13, 97)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(131, 12)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "所得区分・負担上限月額"
        '
        'TabPageHosoku
        '
        Me.TabPageHosoku.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabPageHosoku.Controls.Add(Me.GroupBox6)
        Me.TabPageHosoku.Location = New System.Drawing.Point(4, 21)
        Me.TabPageHosoku.Name = "TabPageHosoku"
        Me.TabPageHosoku.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageHosoku.Size = New System.Drawing.Size(468, 155)
        Me.TabPageHosoku.TabIndex = 1
        Me.TabPageHosoku.Text = "補足給付額"
        Me.TabPageHosoku.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.ButtonHosokuDel)
        Me.GroupBox6.Controls.Add(Me.ButtonHosokuAdd)
        Me.GroupBox6.Controls.Add(Me.FGridHosoku)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.GcNumberHosokuGaku)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.GcDateHosokuTo)
        Me.GroupBox6.Controls.Add(Me.GcDateHosokuFrom)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Red
        Me.GroupBox6.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(462, 150)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "補足給付額"
        '
        'ButtonHosokuDel
        '
        Me.ButtonHosokuDel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonHosokuDel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonHosokuDel.Location = New System.Drawing.Point(406, 68)
        Me.ButtonHosokuDel.Name = "ButtonHosokuDel"
        Me.ButtonHosokuDel.Size = New System.Drawing.Size(50, 21)
        Me.ButtonHosokuDel.TabIndex = 6
        Me.ButtonHosokuDel.Text = "削除"
        Me.ButtonHosokuDel.UseVisualStyleBackColor = True
        '
        'ButtonHosokuAdd
        '
        Me.ButtonHosokuAdd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonHosokuAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonHosokuAdd.Location = New System.Drawing.Point(350, 68)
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
        Me.FGridHosoku.Location = New System.Drawing.Point(8, 16)
        Me.FGridHosoku.Name = "FGridHosoku"
        Me.FGridHosoku.Rows.DefaultSize = 16
        Me.FGridHosoku.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridHosoku.Size = New System.Drawing.Size(270, 68)
        Me.FGridHosoku.StyleInfo = resources.GetString("FGridHosoku.StyleInfo")
        Me.FGridHosoku.TabIndex = 0
        Me.FGridHosoku.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(150, 97)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 12)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "円／日"
        '
        'GcNumberHosokuGaku
        '
        CType(Me.GcNumberHosokuGaku, GrapeCity.Win.Editors.FieldsEditorControl).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.GcNumberHosokuGaku, GrapeCity.Win.Editors.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberHosokuGaku.DropDown.AllowDrop = False
        Me.GcNumberHosokuGaku.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberHosokuGaku.Fields.IntegerPart.MaxDigits = 5
        Me.GcNumberHosokuGaku.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberHosokuGaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberHosokuGaku.HighlightText = True
        Me.GcNumberHosokuGaku.Location = New System.Drawing.Point(84, 92)
        Me.GcNumberHosokuGaku.Name = "GcNumberHosokuGaku"
        CType(Me.GcNumberHosokuGaku, GrapeCity.Win.Editors.EditBase).Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberHosokuGaku.Size = New System.Drawing.Size(60, 21)
        Me.GcNumberHosokuGaku.TabIndex = 8
        Me.GcNumberHosokuGaku.Value = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.GcNumberHosokuGaku.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(284, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "終了日"
        '
        'GcDateHosokuTo
        '
        Me.GcDateHosokuTo.AlternateText.DisplayNull.Text = "無期限"
        CType(Me.GcDateHosokuTo, GrapeCity.Win.Editors.FieldsEditorControl).BackColor = System.Drawing.Color.White
        CType(Me.GcDateHosokuTo, GrapeCity.Win.Editors.EditBase).ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        CType(DateEraField3, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateHosokuTo.DefaultActiveField = DateEraField3
        CType(Me.GcDateHosokuTo, GrapeCity.Win.Editors.EditBase).DisabledBackColor = System.Drawing.Color.White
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
        CType(DateEraYearField3, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField7.Text = "年"
        CType(DateMonthField3, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField8.Text = "月"
        CType(DateDayField3, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField9.Text = "日"
        Me.GcDateHosokuTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField3, DateEraYearField3, DateLiteralField7, DateMonthField3, DateLiteralField8, DateDayField3, DateLiteralField9})
        Me.GcDateHosokuTo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateHosokuTo.Location = New System.Drawing.Point(331, 42)
        Me.GcDateHosokuTo.Name = "GcDateHosokuTo"
        Me.GcDateHosokuTo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton4})
        Me.GcDateHosokuTo.Size = New System.Drawing.Size(125, 20)
        CType(Me.GcDateHosokuTo, GrapeCity.Win.Editors.FieldsEditorControl).TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateHosokuTo.TabIndex = 4
        Me.GcDateHosokuTo.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton4
        '
        Me.DropDownButton4.Name = "DropDownButton4"
        '
        'GcDateHosokuFrom
        '
        Me.GcDateHosokuFrom.AlternateText.DisplayNull.Text = "未設定"
        CType(Me.GcDateHosokuFrom, GrapeCity.Win.Editors.FieldsEditorControl).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.GcDateHosokuFrom, GrapeCity.Win.Editors.EditBase).ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        CType(DateEraField4, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateHosokuFrom.DefaultActiveField = DateEraField4
        CType(Me.GcDateHosokuFrom, GrapeCity.Win.Editors.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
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
        CType(DateEraYearField4, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField10.Text = "年"
        CType(DateMonthField4, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField11.Text = "月"
        CType(DateDayField4, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField12.Text = "日"
        Me.GcDateHosokuFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField4, DateEraYearField4, DateLiteralField10, DateMonthField4, DateLiteralField11, DateDayField4, DateLiteralField12})
        Me.GcDateHosokuFrom.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateHosokuFrom.Location = New System.Drawing.Point(331, 16)
        Me.GcDateHosokuFrom.Name = "GcDateHosokuFrom"
        Me.GcDateHosokuFrom.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton5})
        Me.GcDateHosokuFrom.Size = New System.Drawing.Size(125, 20)
        CType(Me.GcDateHosokuFrom, GrapeCity.Win.Editors.FieldsEditorControl).TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateHosokuFrom.TabIndex = 2
        Me.GcDateHosokuFrom.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton5
        '
        Me.DropDownButton5.Name = "DropDownButton5"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(13, 97)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 12)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "補足給付額"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(284, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 12)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "開始日"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelSyoukan)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.ComboSiharai)
        Me.GroupBox3.Controls.Add(Me.ComboSyougai)
        Me.GroupBox3.Controls.Add(Me.GcTextJukyuNo)
        Me.GroupBox3.Controls.Add(Me.ComboCityName)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.GcDateTo)
        Me.GroupBox3.Controls.Add(Me.GcDateFrom)
        Me.GroupBox3.Controls.Add(Me.CheckTo)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.LabelCityCD)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(8, 73)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(476, 104)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "受給者証"
        '
        'LabelSyoukan
        '
        Me.LabelSyoukan.AutoSize = True
        Me.LabelSyoukan.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LabelSyoukan.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSyoukan.ForeColor = System.Drawing.Color.Red
        Me.LabelSyoukan.Location = New System.Drawing.Point(333, 75)
        Me.LabelSyoukan.Name = "LabelSyoukan"
        Me.LabelSyoukan.Size = New System.Drawing.Size(137, 12)
        Me.LabelSyoukan.TabIndex = 14
        Me.LabelSyoukan.Text = "（市町村への請求対象外）"
        Me.LabelSyoukan.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(189, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "支払方法"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(20, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 12)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "障害支援区分"
        '
        'ComboSiharai
        '
        Me.ComboSiharai.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboSiharai.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSiharai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboSiharai.FormattingEnabled = True
        Me.ComboSiharai.Location = New System.Drawing.Point(248, 71)
        Me.ComboSiharai.Name = "ComboSiharai"
        Me.ComboSiharai.Size = New System.Drawing.Size(80, 20)
        Me.ComboSiharai.TabIndex = 13
        '
        'ComboSyougai
        '
        Me.ComboSyougai.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboSyougai.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSyougai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboSyougai.FormattingEnabled = True
        Me.ComboSyougai.Location = New System.Drawing.Point(103, 71)
        Me.ComboSyougai.Name = "ComboSyougai"
        Me.ComboSyougai.Size = New System.Drawing.Size(80, 20)
        Me.ComboSyougai.TabIndex = 11
        '
        'GcTextJukyuNo
        '
        Me.GcTextJukyuNo.AllowSpace = GrapeCity.Win.Editors.AllowSpace.None
        Me.GcTextJukyuNo.AutoConvert = False
        CType(Me.GcTextJukyuNo, GrapeCity.Win.Editors.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.GcTextJukyuNo, GrapeCity.Win.Editors.EditBase).ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        CType(Me.GcTextJukyuNo, GrapeCity.Win.Editors.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextJukyuNo.DropDown.AllowDrop = False
        Me.GcTextJukyuNo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextJukyuNo.Format = "9"
        Me.GcTextJukyuNo.HighlightText = True
        CType(Me.GcTextJukyuNo, GrapeCity.Win.Editors.EditBase).ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.GcTextJukyuNo.Location = New System.Drawing.Point(373, 44)
        Me.GcTextJukyuNo.MaxLength = 10
        Me.GcTextJukyuNo.Name = "GcTextJukyuNo"
        CType(Me.GcTextJukyuNo, GrapeCity.Win.Editors.EditBase).Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextJukyuNo.Size = New System.Drawing.Size(80, 21)
        Me.GcTextJukyuNo.TabIndex = 9
        Me.GcTextJukyuNo.Text = "2222222222"
        '
        'ComboCityName
        '
        Me.ComboCityName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboCityName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCityName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboCityName.FormattingEnabled = True
        Me.ComboCityName.Location = New System.Drawing.Point(164, 44)
        Me.ComboCityName.Name = "ComboCityName"
        Me.ComboCityName.Size = New System.Drawing.Size(120, 20)
        Me.ComboCityName.TabIndex = 7
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(20, 49)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 12)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "市町村"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(237, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 12)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "～"
        '
        'GcDateTo
        '
        Me.GcDateTo.AlternateText.DisplayNull.Text = "無期限"
        CType(Me.GcDateTo, GrapeCity.Win.Editors.FieldsEditorControl).BackColor = System.Drawing.Color.White
        CType(Me.GcDateTo, GrapeCity.Win.Editors.EditBase).ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        CType(DateEraField5, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateTo.DefaultActiveField = DateEraField5
        CType(Me.GcDateTo, GrapeCity.Win.Editors.EditBase).DisabledBackColor = System.Drawing.Color.White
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
        CType(DateEraYearField5, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField13.Text = "年"
        CType(DateMonthField5, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField14.Text = "月"
        CType(DateDayField5, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField15.Text = "日"
        Me.GcDateTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField5, DateEraYearField5, DateLiteralField13, DateMonthField5, DateLiteralField14, DateDayField5, DateLiteralField15})
        Me.GcDateTo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateTo.Location = New System.Drawing.Point(328, 18)
        Me.GcDateTo.Name = "GcDateTo"
        Me.GcDateTo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.GcDateTo.Size = New System.Drawing.Size(125, 20)
        CType(Me.GcDateTo, GrapeCity.Win.Editors.FieldsEditorControl).TabAction = GrapeCity.Win.Editors.TabAction.Field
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
        CType(Me.GcDateFrom, GrapeCity.Win.Editors.FieldsEditorControl).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.GcDateFrom, GrapeCity.Win.Editors.EditBase).ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        CType(DateEraField6, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateFrom.DefaultActiveField = DateEraField6
        CType(Me.GcDateFrom, GrapeCity.Win.Editors.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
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
        CType(DateEraYearField6, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField16.Text = "年"
        CType(DateMonthField6, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField17.Text = "月"
        CType(DateDayField6, GrapeCity.Win.Editors.Fields.DateInputField).PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField18.Text = "日"
        Me.GcDateFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField6, DateEraYearField6, DateLiteralField16, DateMonthField6, DateLiteralField17, DateDayField6, DateLiteralField18})
        Me.GcDateFrom.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateFrom.Location = New System.Drawing.Point(103, 18)
        Me.GcDateFrom.Name = "GcDateFrom"
        Me.GcDateFrom.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.GcDateFrom.Size = New System.Drawing.Size(125, 20)
        CType(Me.GcDateFrom, GrapeCity.Win.Editors.FieldsEditorControl).TabAction = GrapeCity.Win.Editors.TabAction.Field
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
        Me.CheckTo.Location = New System.Drawing.Point(262, 20)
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
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(290, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 12)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "受給者証番号"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(20, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "有効期間"
        '
        'LabelCityCD
        '
        Me.LabelCityCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelCityCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCityCD.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCityCD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCityCD.Location = New System.Drawing.Point(103, 44)
        Me.LabelCityCD.Name = "LabelCityCD"
        Me.LabelCityCD.Size = New System.Drawing.Size(55, 21)
        Me.LabelCityCD.TabIndex = 6
        Me.LabelCityCD.Text = "222222"
        Me.LabelCityCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.LabelJidouName)
        Me.GroupBox2.Controls.Add(Me.LabelJukyuName)
        Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(8, 22)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(476, 45)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "受給者名"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(260, 20)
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
        Me.Label9.Location = New System.Drawing.Point(20, 20)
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
        Me.LabelJidouName.Size = New System.Drawing.Size(130, 21)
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
        Me.LabelJukyuName.Size = New System.Drawing.Size(130, 21)
        Me.LabelJukyuName.TabIndex = 1
        Me.LabelJukyuName.Text = "みみみみみみみみみみ"
        Me.LabelJukyuName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonJigyoDelete)
        Me.GroupBox1.Controls.Add(Me.ButtonJigyoAdd)
        Me.GroupBox1.Controls.Add(Me.FGridJigyo)
        Me.GroupBox1.Controls.Add(Me.ComboJougenJigyoName)
        Me.GroupBox1.Controls.Add(Me.LabelJougenJigyoNo)
        Me.GroupBox1.Controls.Add(Me.RadioJougenOwn)
        Me.GroupBox1.Controls.Add(Me.RadioJougenOther)
        Me.GroupBox1.Controls.Add(Me.RadioJougenNone)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(8, 369)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(476, 228)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "上限額管理"
        '
        'ButtonJigyoDelete
        '
        Me.ButtonJigyoDelete.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonJigyoDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonJigyoDelete.Location = New System.Drawing.Point(402, 92)
        Me.ButtonJigyoDelete.Name = "ButtonJigyoDelete"
        Me.ButtonJigyoDelete.Size = New System.Drawing.Size(50, 21)
        Me.ButtonJigyoDelete.TabIndex = 8
        Me.ButtonJigyoDelete.Text = "削除"
        Me.ButtonJigyoDelete.UseVisualStyleBackColor = True
        '
        'ButtonJigyoAdd
        '
        Me.ButtonJigyoAdd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonJigyoAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonJigyoAdd.Location = New System.Drawing.Point(346, 92)
        Me.ButtonJigyoAdd.Name = "ButtonJigyoAdd"
        Me.ButtonJigyoAdd.Size = New System.Drawing.Size(50, 21)
        Me.ButtonJigyoAdd.TabIndex = 7
        Me.ButtonJigyoAdd.Text = "追加"
        Me.ButtonJigyoAdd.UseVisualStyleBackColor = True
        '
        'FGridJigyo
        '
        Me.FGridJigyo.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridJigyo.AllowEditing = False
        Me.FGridJigyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FGridJigyo.ColumnInfo = resources.GetString("FGridJigyo.ColumnInfo")
        Me.FGridJigyo.ExtendLastCol = True
        Me.FGridJigyo.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridJigyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridJigyo.Location = New System.Drawing.Point(91, 119)
        Me.FGridJigyo.Name = "FGridJigyo"
        Me.FGridJigyo.Rows.DefaultSize = 16
        Me.FGridJigyo.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridJigyo.Size = New System.Drawing.Size(361, 100)
        Me.FGridJigyo.StyleInfo = resources.GetString("FGridJigyo.StyleInfo")
        Me.FGridJigyo.TabIndex = 10
        Me.FGridJigyo.TabStop = False
        '
        'ComboJougenJigyoName
        '
        Me.ComboJougenJigyoName.BackColor = System.Drawing.Color.White
        Me.ComboJougenJigyoName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboJougenJigyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboJougenJigyoName.FormattingEnabled = True
        Me.ComboJougenJigyoName.Location = New System.Drawing.Point(91, 66)
        Me.ComboJougenJigyoName.Name = "ComboJougenJigyoName"
        Me.ComboJougenJigyoName.Size = New System.Drawing.Size(361, 20)
        Me.ComboJougenJigyoName.TabIndex = 6
        '
        'LabelJougenJigyoNo
        '
        Me.LabelJougenJigyoNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJougenJigyoNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJougenJigyoNo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJougenJigyoNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelJougenJigyoNo.Location = New System.Drawing.Point(91, 42)
        Me.LabelJougenJigyoNo.Name = "LabelJougenJigyoNo"
        Me.LabelJougenJigyoNo.Size = New System.Drawing.Size(79, 21)
        Me.LabelJougenJigyoNo.TabIndex = 5
        Me.LabelJougenJigyoNo.Text = "2222222222"
        Me.LabelJougenJigyoNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioJougenOwn
        '
        Me.RadioJougenOwn.AutoSize = True
        Me.RadioJougenOwn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioJougenOwn.Location = New System.Drawing.Point(323, 20)
        Me.RadioJougenOwn.Name = "RadioJougenOwn"
        Me.RadioJougenOwn.Size = New System.Drawing.Size(129, 16)
        Me.RadioJougenOwn.TabIndex = 3
        Me.RadioJougenOwn.Text = "当事業者が管理する"
        Me.RadioJougenOwn.UseVisualStyleBackColor = True
        '
        'RadioJougenOther
        '
        Me.RadioJougenOther.AutoSize = True
        Me.RadioJougenOther.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioJougenOther.Location = New System.Drawing.Point(188, 20)
        Me.RadioJougenOther.Name = "RadioJougenOther"
        Me.RadioJougenOther.Size = New System.Drawing.Size(129, 16)
        Me.RadioJougenOther.TabIndex = 2
        Me.RadioJougenOther.Text = "他事業者が管理する"
        Me.RadioJougenOther.UseVisualStyleBackColor = True
        '
        'RadioJougenNone
        '
        Me.RadioJougenNone.AutoSize = True
        Me.RadioJougenNone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioJougenNone.Location = New System.Drawing.Point(91, 20)
        Me.RadioJougenNone.Name = "RadioJougenNone"
        Me.RadioJougenNone.Size = New System.Drawing.Size(91, 16)
        Me.RadioJougenNone.TabIndex = 1
        Me.RadioJougenNone.Text = "上限管理なし"
        Me.RadioJougenNone.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(20, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 36)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "　サービス" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 事業者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（他事業者）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(20, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 24)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "上限額管理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　 事業者"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(20, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "上限額管理"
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
        Me.TButtonSikyuJou.Checked = True
        Me.TButtonSikyuJou.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TButtonSikyuJou.Enabled = False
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
        'FormSikyuJouhou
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
        Me.Name = "FormSikyuJouhou"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.FGridRireki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripMenu.ResumeLayout(False)
        Me.ToolStripMenu.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.TabSikyu.ResumeLayout(False)
        Me.TabPageRiyoFtn.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.GcDateRiyoFtnTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateRiyoFtnFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGridRiyoFtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUDJoseiRitu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberJougenGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageHosoku.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.FGridHosoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberHosokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateHosokuTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateHosokuFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.GcTextJukyuNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.FGridJigyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripScreen.ResumeLayout(False)
        Me.ToolStripScreen.PerformLayout()
        CType(Me.FGridJukyu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
