<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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
        Me.components = New System.ComponentModel.Container()
        Dim DateDayField9 As GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateDayField10 As GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateEraField9 As GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateEraField10 As GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateEraYearField9 As GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateEraYearField10 As GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField23 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralField24 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralField31 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralField32 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralField33 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralField34 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField9 As GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateMonthField10 As GrapeCity.Win.Editors.Fields.DateMonthField
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        DateEraField9 = New GrapeCity.Win.Editors.Fields.DateEraField()
        DateEraYearField9 = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        DateLiteralField23 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateMonthField9 = New GrapeCity.Win.Editors.Fields.DateMonthField()
        DateLiteralField24 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateDayField9 = New GrapeCity.Win.Editors.Fields.DateDayField()
        DateLiteralField31 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateEraField10 = New GrapeCity.Win.Editors.Fields.DateEraField()
        DateEraYearField10 = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        DateLiteralField32 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateMonthField10 = New GrapeCity.Win.Editors.Fields.DateMonthField()
        DateLiteralField33 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        DateDayField10 = New GrapeCity.Win.Editors.Fields.DateDayField()
        DateLiteralField34 = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.TButtonAdd = New System.Windows.Forms.ToolStripButton()
        Me.TButtonCorrect = New System.Windows.Forms.ToolStripButton()
        Me.TButtonDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonSave = New System.Windows.Forms.ToolStripButton()
        Me.TButtonCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonEnd = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelMode = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RadioSvcSyurui = New System.Windows.Forms.RadioButton()
        Me.RadioSvcSyousai = New System.Windows.Forms.RadioButton()
        Me.FGridMain = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelSvcSyurui = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GcNumberRiyoFutan = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GcNumberSvcTani = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNumberKyufuRitu = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.RadioTeigaku = New System.Windows.Forms.RadioButton()
        Me.RadioTeiritu = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GcDateTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.GcDateFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.ComboSvcSyurui = New System.Windows.Forms.ComboBox()
        Me.GcTextSvcName = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextSvcKoumoku = New GrapeCity.Win.Editors.GcTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ToolStripMain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.FGridMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.GcNumberRiyoFutan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberSvcTani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberKyufuRitu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextSvcName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextSvcKoumoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStripMain
        '
        Me.ToolStripMain.AutoSize = False
        Me.ToolStripMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStripMain.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TButtonAdd, Me.TButtonCorrect, Me.TButtonDelete, Me.ToolStripSeparator1, Me.TButtonSave, Me.TButtonCancel, Me.ToolStripSeparator2, Me.TButtonEnd})
        Me.ToolStripMain.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.ShowItemToolTips = False
        Me.ToolStripMain.Size = New System.Drawing.Size(1002, 53)
        Me.ToolStripMain.TabIndex = 0
        Me.ToolStripMain.Text = "ToolStrip1"
        '
        'TButtonAdd
        '
        Me.TButtonAdd.AutoSize = False
        Me.TButtonAdd.Image = CType(resources.GetObject("TButtonAdd.Image"), System.Drawing.Image)
        Me.TButtonAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonAdd.Name = "TButtonAdd"
        Me.TButtonAdd.Size = New System.Drawing.Size(60, 50)
        Me.TButtonAdd.Text = "新規作成"
        Me.TButtonAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.LabelMode)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Location = New System.Drawing.Point(30, 79)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(94, 59)
        Me.Panel1.TabIndex = 9
        '
        'LabelMode
        '
        Me.LabelMode.BackColor = System.Drawing.Color.Black
        Me.LabelMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelMode.ForeColor = System.Drawing.Color.Yellow
        Me.LabelMode.Location = New System.Drawing.Point(15, 26)
        Me.LabelMode.Name = "LabelMode"
        Me.LabelMode.Size = New System.Drawing.Size(65, 25)
        Me.LabelMode.TabIndex = 2
        Me.LabelMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(15, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "登録モード"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(94, 59)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Green
        Me.RectangleShape2.BorderWidth = 2
        Me.RectangleShape2.CornerRadius = 10
        Me.RectangleShape2.Enabled = False
        Me.RectangleShape2.Location = New System.Drawing.Point(2, 2)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(90, 55)
        '
        'RadioSvcSyurui
        '
        Me.RadioSvcSyurui.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RadioSvcSyurui.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioSvcSyurui.BackColor = System.Drawing.SystemColors.Control
        Me.RadioSvcSyurui.Checked = True
        Me.RadioSvcSyurui.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvcSyurui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvcSyurui.Location = New System.Drawing.Point(144, 105)
        Me.RadioSvcSyurui.Name = "RadioSvcSyurui"
        Me.RadioSvcSyurui.Size = New System.Drawing.Size(100, 25)
        Me.RadioSvcSyurui.TabIndex = 1
        Me.RadioSvcSyurui.TabStop = True
        Me.RadioSvcSyurui.Text = "サービス種類"
        Me.RadioSvcSyurui.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioSvcSyurui.UseVisualStyleBackColor = False
        '
        'RadioSvcSyousai
        '
        Me.RadioSvcSyousai.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RadioSvcSyousai.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioSvcSyousai.BackColor = System.Drawing.SystemColors.Control
        Me.RadioSvcSyousai.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioSvcSyousai.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioSvcSyousai.Location = New System.Drawing.Point(264, 105)
        Me.RadioSvcSyousai.Name = "RadioSvcSyousai"
        Me.RadioSvcSyousai.Size = New System.Drawing.Size(100, 25)
        Me.RadioSvcSyousai.TabIndex = 2
        Me.RadioSvcSyousai.Text = "サービス詳細"
        Me.RadioSvcSyousai.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioSvcSyousai.UseVisualStyleBackColor = False
        '
        'FGridMain
        '
        Me.FGridMain.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridMain.AllowEditing = False
        Me.FGridMain.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FGridMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.FGridMain.ColumnInfo = resources.GetString("FGridMain.ColumnInfo")
        Me.FGridMain.ExtendLastCol = True
        Me.FGridMain.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridMain.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridMain.Location = New System.Drawing.Point(143, 150)
        Me.FGridMain.Name = "FGridMain"
        Me.FGridMain.Rows.DefaultSize = 16
        Me.FGridMain.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridMain.Size = New System.Drawing.Size(825, 291)
        Me.FGridMain.StyleInfo = resources.GetString("FGridMain.StyleInfo")
        Me.FGridMain.TabIndex = 3
        Me.FGridMain.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Panel2.Controls.Add(Me.LabelSvcSyurui)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.GcNumberRiyoFutan)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.GcNumberSvcTani)
        Me.Panel2.Controls.Add(Me.GcNumberKyufuRitu)
        Me.Panel2.Controls.Add(Me.RadioTeigaku)
        Me.Panel2.Controls.Add(Me.RadioTeiritu)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.GcDateTo)
        Me.Panel2.Controls.Add(Me.GcDateFrom)
        Me.Panel2.Controls.Add(Me.ComboSvcSyurui)
        Me.Panel2.Controls.Add(Me.GcTextSvcName)
        Me.Panel2.Controls.Add(Me.GcTextSvcKoumoku)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.ShapeContainer1)
        Me.Panel2.Location = New System.Drawing.Point(32, 460)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(938, 220)
        Me.Panel2.TabIndex = 10
        '
        'LabelSvcSyurui
        '
        Me.LabelSvcSyurui.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSvcSyurui.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSvcSyurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSvcSyurui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSvcSyurui.Location = New System.Drawing.Point(190, 18)
        Me.LabelSvcSyurui.Name = "LabelSvcSyurui"
        Me.LabelSvcSyurui.Size = New System.Drawing.Size(734, 21)
        Me.LabelSvcSyurui.TabIndex = 3
        Me.LabelSvcSyurui.Text = "みみみみみみみみみみ"
        Me.LabelSvcSyurui.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(460, 187)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(22, 13)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "円"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(306, 187)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 12)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "利用者負担額"
        '
        'GcNumberRiyoFutan
        '
        Me.GcNumberRiyoFutan.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberRiyoFutan.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberRiyoFutan.DropDown.AllowDrop = False
        Me.GcNumberRiyoFutan.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberRiyoFutan.Fields.IntegerPart.MaxDigits = 6
        Me.GcNumberRiyoFutan.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberRiyoFutan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberRiyoFutan.HighlightText = True
        Me.GcNumberRiyoFutan.Location = New System.Drawing.Point(389, 182)
        Me.GcNumberRiyoFutan.Name = "GcNumberRiyoFutan"
        Me.GcNumberRiyoFutan.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberRiyoFutan.Size = New System.Drawing.Size(65, 21)
        Me.GcNumberRiyoFutan.TabIndex = 22
        Me.GcNumberRiyoFutan.Value = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.GcNumberRiyoFutan.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(205, 187)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "単位"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.MistyRose
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(190, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(22, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "％"
        '
        'GcNumberSvcTani
        '
        Me.GcNumberSvcTani.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberSvcTani.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberSvcTani.DropDown.AllowDrop = False
        Me.GcNumberSvcTani.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberSvcTani.Fields.IntegerPart.MaxDigits = 6
        Me.GcNumberSvcTani.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberSvcTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberSvcTani.HighlightText = True
        Me.GcNumberSvcTani.Location = New System.Drawing.Point(134, 182)
        Me.GcNumberSvcTani.Name = "GcNumberSvcTani"
        Me.GcNumberSvcTani.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberSvcTani.Size = New System.Drawing.Size(65, 21)
        Me.GcNumberSvcTani.TabIndex = 19
        Me.GcNumberSvcTani.Value = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.GcNumberSvcTani.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'GcNumberKyufuRitu
        '
        Me.GcNumberKyufuRitu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberKyufuRitu.DisabledBackColor = System.Drawing.Color.White
        Me.GcNumberKyufuRitu.DropDown.AllowDrop = False
        Me.GcNumberKyufuRitu.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberKyufuRitu.Fields.IntegerPart.MaxDigits = 3
        Me.GcNumberKyufuRitu.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberKyufuRitu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberKyufuRitu.HighlightText = True
        Me.GcNumberKyufuRitu.Location = New System.Drawing.Point(134, 155)
        Me.GcNumberKyufuRitu.Name = "GcNumberKyufuRitu"
        Me.GcNumberKyufuRitu.Padding = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.GcNumberKyufuRitu.Size = New System.Drawing.Size(50, 21)
        Me.GcNumberKyufuRitu.TabIndex = 16
        Me.GcNumberKyufuRitu.Value = New Decimal(New Integer() {999, 0, 0, 0})
        Me.GcNumberKyufuRitu.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'RadioTeigaku
        '
        Me.RadioTeigaku.AutoSize = True
        Me.RadioTeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.RadioTeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioTeigaku.Location = New System.Drawing.Point(221, 129)
        Me.RadioTeigaku.Name = "RadioTeigaku"
        Me.RadioTeigaku.Size = New System.Drawing.Size(53, 17)
        Me.RadioTeigaku.TabIndex = 14
        Me.RadioTeigaku.Text = "定額"
        Me.RadioTeigaku.UseVisualStyleBackColor = False
        '
        'RadioTeiritu
        '
        Me.RadioTeiritu.AutoSize = True
        Me.RadioTeiritu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.RadioTeiritu.Checked = True
        Me.RadioTeiritu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioTeiritu.Location = New System.Drawing.Point(134, 129)
        Me.RadioTeiritu.Name = "RadioTeiritu"
        Me.RadioTeiritu.Size = New System.Drawing.Size(53, 17)
        Me.RadioTeiritu.TabIndex = 13
        Me.RadioTeiritu.TabStop = True
        Me.RadioTeiritu.Text = "定率"
        Me.RadioTeiritu.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 187)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 12)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "サービス単位数"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(14, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 12)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "給付率"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 132)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 12)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "利用者負担区分"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 12)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "サービス名称"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "有効期間"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(280, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "～"
        '
        'GcDateTo
        '
        Me.GcDateTo.AlternateText.DisplayNull.Text = "無期限"
        Me.GcDateTo.BackColor = System.Drawing.Color.White
        Me.GcDateTo.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        DateEraField9.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateTo.DefaultActiveField = DateEraField9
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
        Me.GcDateTo.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.ForeColor, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType((((((GrapeCity.Win.Editors.WeekFlags.FirstWeek Or GrapeCity.Win.Editors.WeekFlags.SecondWeek) Or GrapeCity.Win.Editors.WeekFlags.ThirdWeek) Or GrapeCity.Win.Editors.WeekFlags.FourthWeek) Or GrapeCity.Win.Editors.WeekFlags.FifthWeek) Or GrapeCity.Win.Editors.WeekFlags.LastWeek), GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.ForeColor, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), CType((((((GrapeCity.Win.Editors.WeekFlags.FirstWeek Or GrapeCity.Win.Editors.WeekFlags.SecondWeek) Or GrapeCity.Win.Editors.WeekFlags.ThirdWeek) Or GrapeCity.Win.Editors.WeekFlags.FourthWeek) Or GrapeCity.Win.Editors.WeekFlags.FifthWeek) Or GrapeCity.Win.Editors.WeekFlags.LastWeek), GrapeCity.Win.Editors.WeekFlags)))
        Me.GcDateTo.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        DateEraYearField9.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField23.Text = "年"
        DateMonthField9.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField24.Text = "月"
        DateDayField9.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField31.Text = "日"
        Me.GcDateTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField9, DateEraYearField9, DateLiteralField23, DateMonthField9, DateLiteralField24, DateDayField9, DateLiteralField31})
        Me.GcDateTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateTo.Location = New System.Drawing.Point(308, 72)
        Me.GcDateTo.Name = "GcDateTo"
        Me.GcDateTo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.GcDateTo.Size = New System.Drawing.Size(140, 21)
        Me.GcDateTo.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateTo.TabIndex = 9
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
        DateEraField10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateFrom.DefaultActiveField = DateEraField10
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
        Me.GcDateFrom.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.ForeColor, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType((((((GrapeCity.Win.Editors.WeekFlags.FirstWeek Or GrapeCity.Win.Editors.WeekFlags.SecondWeek) Or GrapeCity.Win.Editors.WeekFlags.ThirdWeek) Or GrapeCity.Win.Editors.WeekFlags.FourthWeek) Or GrapeCity.Win.Editors.WeekFlags.FifthWeek) Or GrapeCity.Win.Editors.WeekFlags.LastWeek), GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.ForeColor, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), CType((((((GrapeCity.Win.Editors.WeekFlags.FirstWeek Or GrapeCity.Win.Editors.WeekFlags.SecondWeek) Or GrapeCity.Win.Editors.WeekFlags.ThirdWeek) Or GrapeCity.Win.Editors.WeekFlags.FourthWeek) Or GrapeCity.Win.Editors.WeekFlags.FifthWeek) Or GrapeCity.Win.Editors.WeekFlags.LastWeek), GrapeCity.Win.Editors.WeekFlags)))
        Me.GcDateFrom.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        DateEraYearField10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField32.Text = "年"
        DateMonthField10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField33.Text = "月"
        DateDayField10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField34.Text = "日"
        Me.GcDateFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField10, DateEraYearField10, DateLiteralField32, DateMonthField10, DateLiteralField33, DateDayField10, DateLiteralField34})
        Me.GcDateFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateFrom.Location = New System.Drawing.Point(134, 72)
        Me.GcDateFrom.Name = "GcDateFrom"
        Me.GcDateFrom.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.GcDateFrom.Size = New System.Drawing.Size(140, 21)
        Me.GcDateFrom.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateFrom.TabIndex = 7
        Me.GcDateFrom.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'ComboSvcSyurui
        '
        Me.ComboSvcSyurui.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboSvcSyurui.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSvcSyurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboSvcSyurui.FormattingEnabled = True
        Me.ComboSvcSyurui.Location = New System.Drawing.Point(134, 18)
        Me.ComboSvcSyurui.Name = "ComboSvcSyurui"
        Me.ComboSvcSyurui.Size = New System.Drawing.Size(50, 21)
        Me.ComboSvcSyurui.TabIndex = 2
        '
        'GcTextSvcName
        '
        Me.GcTextSvcName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextSvcName.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextSvcName.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextSvcName.DropDown.AllowDrop = False
        Me.GcTextSvcName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextSvcName.HighlightText = True
        Me.GcTextSvcName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextSvcName.Location = New System.Drawing.Point(134, 99)
        Me.GcTextSvcName.MaxLength = 50
        Me.GcTextSvcName.Name = "GcTextSvcName"
        Me.GcTextSvcName.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextSvcName.Size = New System.Drawing.Size(790, 21)
        Me.GcTextSvcName.TabIndex = 11
        Me.GcTextSvcName.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●"
        '
        'GcTextSvcKoumoku
        '
        Me.GcTextSvcKoumoku.AllowSpace = GrapeCity.Win.Editors.AllowSpace.None
        Me.GcTextSvcKoumoku.AutoConvert = False
        Me.GcTextSvcKoumoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextSvcKoumoku.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextSvcKoumoku.DisabledBackColor = System.Drawing.Color.White
        Me.GcTextSvcKoumoku.DropDown.AllowDrop = False
        Me.GcTextSvcKoumoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextSvcKoumoku.Format = "9"
        Me.GcTextSvcKoumoku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.GcTextSvcKoumoku.Location = New System.Drawing.Point(134, 45)
        Me.GcTextSvcKoumoku.MaxLength = 4
        Me.GcTextSvcKoumoku.Name = "GcTextSvcKoumoku"
        Me.GcTextSvcKoumoku.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextSvcKoumoku.Size = New System.Drawing.Size(50, 21)
        Me.GcTextSvcKoumoku.TabIndex = 5
        Me.GcTextSvcKoumoku.Text = "2222"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "サービス項目コード"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "サービス種類"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(938, 220)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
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
        Me.RectangleShape1.Size = New System.Drawing.Size(933, 215)
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.FGridMain)
        Me.Controls.Add(Me.RadioSvcSyousai)
        Me.Controls.Add(Me.RadioSvcSyurui)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStripMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.FGridMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.GcNumberRiyoFutan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberSvcTani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberKyufuRitu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextSvcName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextSvcKoumoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStripMain As System.Windows.Forms.ToolStrip
    Friend WithEvents TButtonAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonCorrect As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonEnd As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelMode As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RadioSvcSyurui As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSvcSyousai As System.Windows.Forms.RadioButton
    Friend WithEvents FGridMain As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LabelSvcSyurui As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GcNumberRiyoFutan As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GcNumberSvcTani As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcNumberKyufuRitu As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents RadioTeigaku As System.Windows.Forms.RadioButton
    Friend WithEvents RadioTeiritu As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GcDateTo As GrapeCity.Win.Editors.GcDate
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents GcDateFrom As GrapeCity.Win.Editors.GcDate
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents ComboSvcSyurui As System.Windows.Forms.ComboBox
    Friend WithEvents GcTextSvcName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextSvcKoumoku As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
