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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.FGridMain = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.TButtonAdd = New System.Windows.Forms.ToolStripButton()
        Me.TButtonReference = New System.Windows.Forms.ToolStripButton()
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
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelJigyosyaNo = New System.Windows.Forms.Label()
        Me.ComboJigyosyaName = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GcNumberUnit = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GcNumberPrice = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GroupUnit = New System.Windows.Forms.GroupBox()
        Me.RadioMonth = New System.Windows.Forms.RadioButton()
        Me.RadioDay = New System.Windows.Forms.RadioButton()
        Me.GcDateTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GcDateFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupTax = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RadioOut = New System.Windows.Forms.RadioButton()
        Me.RadioIn = New System.Windows.Forms.RadioButton()
        Me.RadioNone = New System.Windows.Forms.RadioButton()
        Me.NumUDTax = New System.Windows.Forms.NumericUpDown()
        Me.CheckDefault = New System.Windows.Forms.CheckBox()
        Me.GcTextItemName = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextItemCD = New GrapeCity.Win.Editors.GcTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        CType(Me.FGridMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripMain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.GcNumberUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupUnit.SuspendLayout()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupTax.SuspendLayout()
        CType(Me.NumUDTax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextItemName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextItemCD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.FGridMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridMain.Location = New System.Drawing.Point(65, 153)
        Me.FGridMain.Name = "FGridMain"
        Me.FGridMain.Rows.DefaultSize = 16
        Me.FGridMain.Rows.Fixed = 2
        Me.FGridMain.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridMain.Size = New System.Drawing.Size(871, 228)
        Me.FGridMain.StyleInfo = resources.GetString("FGridMain.StyleInfo")
        Me.FGridMain.TabIndex = 3
        Me.FGridMain.TabStop = False
        '
        'ToolStripMain
        '
        Me.ToolStripMain.AutoSize = False
        Me.ToolStripMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStripMain.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TButtonAdd, Me.TButtonReference, Me.TButtonCorrect, Me.TButtonDelete, Me.ToolStripSeparator1, Me.TButtonSave, Me.TButtonCancel, Me.ToolStripSeparator2, Me.TButtonEnd})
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
        'TButtonReference
        '
        Me.TButtonReference.AutoSize = False
        Me.TButtonReference.Image = CType(resources.GetObject("TButtonReference.Image"), System.Drawing.Image)
        Me.TButtonReference.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonReference.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonReference.Name = "TButtonReference"
        Me.TButtonReference.Size = New System.Drawing.Size(60, 50)
        Me.TButtonReference.Text = "参照作成"
        Me.TButtonReference.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        Me.Panel1.Location = New System.Drawing.Point(65, 72)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(102, 59)
        Me.Panel1.TabIndex = 1
        '
        'LabelMode
        '
        Me.LabelMode.BackColor = System.Drawing.Color.Black
        Me.LabelMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelMode.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelMode.ForeColor = System.Drawing.Color.Yellow
        Me.LabelMode.Location = New System.Drawing.Point(12, 25)
        Me.LabelMode.Name = "LabelMode"
        Me.LabelMode.Size = New System.Drawing.Size(80, 25)
        Me.LabelMode.TabIndex = 2
        Me.LabelMode.Text = "新規作成"
        Me.LabelMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(20, 10)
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
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4})
        Me.ShapeContainer2.Size = New System.Drawing.Size(102, 59)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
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
        Me.RectangleShape4.Size = New System.Drawing.Size(98, 55)
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel2.Controls.Add(Me.LabelJigyosyaNo)
        Me.Panel2.Controls.Add(Me.ComboJigyosyaName)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.ShapeContainer3)
        Me.Panel2.Location = New System.Drawing.Point(215, 61)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(721, 79)
        Me.Panel2.TabIndex = 2
        '
        'LabelJigyosyaNo
        '
        Me.LabelJigyosyaNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyosyaNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyosyaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyosyaNo.Location = New System.Drawing.Point(96, 15)
        Me.LabelJigyosyaNo.Name = "LabelJigyosyaNo"
        Me.LabelJigyosyaNo.Size = New System.Drawing.Size(71, 23)
        Me.LabelJigyosyaNo.TabIndex = 2
        Me.LabelJigyosyaNo.Text = "2222222222"
        Me.LabelJigyosyaNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboJigyosyaName
        '
        Me.ComboJigyosyaName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboJigyosyaName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboJigyosyaName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboJigyosyaName.FormattingEnabled = True
        Me.ComboJigyosyaName.Location = New System.Drawing.Point(96, 41)
        Me.ComboJigyosyaName.Name = "ComboJigyosyaName"
        Me.ComboJigyosyaName.Size = New System.Drawing.Size(522, 23)
        Me.ComboJigyosyaName.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Purple
        Me.Label6.Location = New System.Drawing.Point(20, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 12)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "事業者名"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Purple
        Me.Label5.Location = New System.Drawing.Point(20, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 12)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "事業者番号"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer3.Size = New System.Drawing.Size(721, 79)
        Me.ShapeContainer3.TabIndex = 0
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.Purple
        Me.RectangleShape1.BorderWidth = 2
        Me.RectangleShape1.CornerRadius = 10
        Me.RectangleShape1.Enabled = False
        Me.RectangleShape1.Location = New System.Drawing.Point(2, 2)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(717, 75)
        '
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Panel3.Controls.Add(Me.GcNumberUnit)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.GcNumberPrice)
        Me.Panel3.Controls.Add(Me.GroupUnit)
        Me.Panel3.Controls.Add(Me.GcDateTo)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.GcDateFrom)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.GroupTax)
        Me.Panel3.Controls.Add(Me.CheckDefault)
        Me.Panel3.Controls.Add(Me.GcTextItemName)
        Me.Panel3.Controls.Add(Me.GcTextItemCD)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.ShapeContainer4)
        Me.Panel3.Location = New System.Drawing.Point(65, 396)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(869, 284)
        Me.Panel3.TabIndex = 4
        '
        'GcNumberUnit
        '
        Me.GcNumberUnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberUnit.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberUnit.DropDown.AllowDrop = False
        Me.GcNumberUnit.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberUnit.Fields.IntegerPart.MaxDigits = 3
        Me.GcNumberUnit.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberUnit.HighlightText = True
        Me.GcNumberUnit.Location = New System.Drawing.Point(138, 206)
        Me.GcNumberUnit.Name = "GcNumberUnit"
        Me.GcNumberUnit.Padding = New System.Windows.Forms.Padding(1, 1, 3, 1)
        Me.GcNumberUnit.Size = New System.Drawing.Size(85, 22)
        Me.GcNumberUnit.TabIndex = 14
        Me.GcNumberUnit.Value = New Decimal(New Integer() {999, 0, 0, 0})
        Me.GcNumberUnit.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(229, 175)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 15)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "円"
        '
        'GcNumberPrice
        '
        Me.GcNumberPrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberPrice.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberPrice.DropDown.AllowDrop = False
        Me.GcNumberPrice.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberPrice.Fields.IntegerPart.MaxDigits = 6
        Me.GcNumberPrice.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberPrice.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberPrice.HighlightText = True
        Me.GcNumberPrice.Location = New System.Drawing.Point(138, 171)
        Me.GcNumberPrice.Name = "GcNumberPrice"
        Me.GcNumberPrice.Padding = New System.Windows.Forms.Padding(1, 1, 3, 1)
        Me.GcNumberPrice.Size = New System.Drawing.Size(85, 22)
        Me.GcNumberPrice.TabIndex = 12
        Me.GcNumberPrice.Value = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.GcNumberPrice.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'GroupUnit
        '
        Me.GroupUnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupUnit.Controls.Add(Me.RadioMonth)
        Me.GroupUnit.Controls.Add(Me.RadioDay)
        Me.GroupUnit.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupUnit.Location = New System.Drawing.Point(138, 89)
        Me.GroupUnit.Name = "GroupUnit"
        Me.GroupUnit.Size = New System.Drawing.Size(164, 37)
        Me.GroupUnit.TabIndex = 8
        Me.GroupUnit.TabStop = False
        '
        'RadioMonth
        '
        Me.RadioMonth.AutoSize = True
        Me.RadioMonth.Location = New System.Drawing.Point(88, 13)
        Me.RadioMonth.Name = "RadioMonth"
        Me.RadioMonth.Size = New System.Drawing.Size(59, 16)
        Me.RadioMonth.TabIndex = 1
        Me.RadioMonth.Text = "月単位"
        Me.RadioMonth.UseVisualStyleBackColor = True
        '
        'RadioDay
        '
        Me.RadioDay.AutoSize = True
        Me.RadioDay.Checked = True
        Me.RadioDay.Location = New System.Drawing.Point(17, 13)
        Me.RadioDay.Name = "RadioDay"
        Me.RadioDay.Size = New System.Drawing.Size(59, 16)
        Me.RadioDay.TabIndex = 0
        Me.RadioDay.TabStop = True
        Me.RadioDay.Text = "日単位"
        Me.RadioDay.UseVisualStyleBackColor = True
        '
        'GcDateTo
        '
        Me.GcDateTo.AlternateText.DisplayNull.Text = "無期限"
        Me.GcDateTo.BackColor = System.Drawing.Color.White
        Me.GcDateTo.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateTo.DisabledBackColor = System.Drawing.Color.White
        Me.GcDateTo.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateTo.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateTo.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateTo.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateTo.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateTo.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.GcDateTo.DropDownCalendar.ShowTodayMark = False
        Me.GcDateTo.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateTo.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateTo.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateTo.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {New GrapeCity.Win.Editors.Fields.DateEraField() With {.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)}, New GrapeCity.Win.Editors.Fields.DateEraYearField() With {.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)}, New GrapeCity.Win.Editors.Fields.DateLiteralField() With {.Text = "年"}, New GrapeCity.Win.Editors.Fields.DateMonthField() With {.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)}, New GrapeCity.Win.Editors.Fields.DateLiteralField() With {.Text = "月"}, New GrapeCity.Win.Editors.Fields.DateDayField() With {.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)}, New GrapeCity.Win.Editors.Fields.DateLiteralField() With {.Text = "日"}})
        Me.GcDateTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateTo.Location = New System.Drawing.Point(337, 61)
        Me.GcDateTo.Name = "GcDateTo"
        Me.GcDateTo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.GcDateTo.Size = New System.Drawing.Size(164, 22)
        Me.GcDateTo.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateTo.TabIndex = 6
        Me.GcDateTo.Value = New Date(2010, 6, 7, 18, 48, 5, 0)
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(308, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 15)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "～"
        '
        'GcDateFrom
        '
        Me.GcDateFrom.AlternateText.DisplayNull.Text = "無期限"
        Me.GcDateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateFrom.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateFrom.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateFrom.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateFrom.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateFrom.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateFrom.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateFrom.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateFrom.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateFrom.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.GcDateFrom.DropDownCalendar.ShowTodayMark = False
        Me.GcDateFrom.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateFrom.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateFrom.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), CType(0, GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateFrom.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {New GrapeCity.Win.Editors.Fields.DateEraField() With {.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)}, New GrapeCity.Win.Editors.Fields.DateEraYearField() With {.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)}, New GrapeCity.Win.Editors.Fields.DateLiteralField() With {.Text = "年"}, New GrapeCity.Win.Editors.Fields.DateMonthField() With {.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)}, New GrapeCity.Win.Editors.Fields.DateLiteralField() With {.Text = "月"}, New GrapeCity.Win.Editors.Fields.DateDayField() With {.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)}, New GrapeCity.Win.Editors.Fields.DateLiteralField() With {.Text = "日"}})
        Me.GcDateFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateFrom.Location = New System.Drawing.Point(138, 61)
        Me.GcDateFrom.Name = "GcDateFrom"
        Me.GcDateFrom.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.GcDateFrom.Size = New System.Drawing.Size(164, 22)
        Me.GcDateFrom.TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateFrom.TabIndex = 4
        Me.GcDateFrom.Value = New Date(2010, 6, 7, 18, 48, 5, 0)
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(53, 210)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 15)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "販売単位"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(53, 175)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 15)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "　単　価　"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(61, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 15)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "商品名"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(53, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "対象単位"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(53, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 15)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "有効期間"
        '
        'GroupTax
        '
        Me.GroupTax.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupTax.Controls.Add(Me.Label13)
        Me.GroupTax.Controls.Add(Me.Label12)
        Me.GroupTax.Controls.Add(Me.RadioOut)
        Me.GroupTax.Controls.Add(Me.RadioIn)
        Me.GroupTax.Controls.Add(Me.RadioNone)
        Me.GroupTax.Controls.Add(Me.NumUDTax)
        Me.GroupTax.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupTax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupTax.Location = New System.Drawing.Point(263, 171)
        Me.GroupTax.Name = "GroupTax"
        Me.GroupTax.Size = New System.Drawing.Size(369, 57)
        Me.GroupTax.TabIndex = 16
        Me.GroupTax.TabStop = False
        Me.GroupTax.Text = "消費税"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(329, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(22, 15)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "％"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(225, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(37, 15)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "税率"
        '
        'RadioOut
        '
        Me.RadioOut.AutoSize = True
        Me.RadioOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RadioOut.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioOut.Location = New System.Drawing.Point(156, 24)
        Me.RadioOut.Name = "RadioOut"
        Me.RadioOut.Size = New System.Drawing.Size(57, 19)
        Me.RadioOut.TabIndex = 2
        Me.RadioOut.Text = "外税"
        Me.RadioOut.UseVisualStyleBackColor = False
        '
        'RadioIn
        '
        Me.RadioIn.AutoSize = True
        Me.RadioIn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioIn.Location = New System.Drawing.Point(87, 24)
        Me.RadioIn.Name = "RadioIn"
        Me.RadioIn.Size = New System.Drawing.Size(57, 19)
        Me.RadioIn.TabIndex = 1
        Me.RadioIn.Text = "内税"
        Me.RadioIn.UseVisualStyleBackColor = True
        '
        'RadioNone
        '
        Me.RadioNone.AutoSize = True
        Me.RadioNone.Checked = True
        Me.RadioNone.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioNone.Location = New System.Drawing.Point(18, 24)
        Me.RadioNone.Name = "RadioNone"
        Me.RadioNone.Size = New System.Drawing.Size(57, 19)
        Me.RadioNone.TabIndex = 0
        Me.RadioNone.TabStop = True
        Me.RadioNone.Text = "なし"
        Me.RadioNone.UseVisualStyleBackColor = True
        '
        'NumUDTax
        '
        Me.NumUDTax.BackColor = System.Drawing.Color.White
        Me.NumUDTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumUDTax.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumUDTax.Location = New System.Drawing.Point(268, 22)
        Me.NumUDTax.Name = "NumUDTax"
        Me.NumUDTax.Size = New System.Drawing.Size(55, 22)
        Me.NumUDTax.TabIndex = 4
        Me.NumUDTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUDTax.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'CheckDefault
        '
        Me.CheckDefault.AutoSize = True
        Me.CheckDefault.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CheckDefault.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckDefault.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckDefault.Location = New System.Drawing.Point(138, 241)
        Me.CheckDefault.Name = "CheckDefault"
        Me.CheckDefault.Size = New System.Drawing.Size(333, 19)
        Me.CheckDefault.TabIndex = 17
        Me.CheckDefault.Text = "サービス入力時、初期状態でチェックを入れる"
        Me.CheckDefault.UseVisualStyleBackColor = False
        '
        'GcTextItemName
        '
        Me.GcTextItemName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextItemName.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextItemName.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextItemName.DropDown.AllowDrop = False
        Me.GcTextItemName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextItemName.HighlightText = True
        Me.GcTextItemName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextItemName.Location = New System.Drawing.Point(138, 136)
        Me.GcTextItemName.MaxLength = 50
        Me.GcTextItemName.Name = "GcTextItemName"
        Me.GcTextItemName.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextItemName.Size = New System.Drawing.Size(633, 22)
        Me.GcTextItemName.TabIndex = 10
        Me.GcTextItemName.Text = "みみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみみ"
        '
        'GcTextItemCD
        '
        Me.GcTextItemCD.AllowSpace = GrapeCity.Win.Editors.AllowSpace.None
        Me.GcTextItemCD.AutoConvert = False
        Me.GcTextItemCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextItemCD.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextItemCD.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextItemCD.DropDown.AllowDrop = False
        Me.GcTextItemCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextItemCD.Format = "H"
        Me.GcTextItemCD.HighlightText = True
        Me.GcTextItemCD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.GcTextItemCD.Location = New System.Drawing.Point(138, 26)
        Me.GcTextItemCD.MaxLength = 15
        Me.GcTextItemCD.Name = "GcTextItemCD"
        Me.GcTextItemCD.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextItemCD.Size = New System.Drawing.Size(164, 22)
        Me.GcTextItemCD.TabIndex = 2
        Me.GcTextItemCD.Text = "MMMMMMMMMMMMMMM"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(53, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "商品コード"
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer4.Size = New System.Drawing.Size(869, 284)
        Me.ShapeContainer4.TabIndex = 0
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape2.BorderWidth = 2
        Me.RectangleShape2.CornerRadius = 10
        Me.RectangleShape2.Enabled = False
        Me.RectangleShape2.Location = New System.Drawing.Point(2, 2)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(865, 280)
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStripMain)
        Me.Controls.Add(Me.FGridMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.FGridMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.GcNumberUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupUnit.ResumeLayout(False)
        Me.GroupUnit.PerformLayout()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupTax.ResumeLayout(False)
        Me.GroupTax.PerformLayout()
        CType(Me.NumUDTax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextItemName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextItemCD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FGridMain As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ToolStripMain As System.Windows.Forms.ToolStrip
    Friend WithEvents TButtonAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonCorrect As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonEnd As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonReference As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelMode As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabelJigyosyaNo As System.Windows.Forms.Label
    Friend WithEvents ComboJigyosyaName As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GcNumberUnit As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GcNumberPrice As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GroupUnit As System.Windows.Forms.GroupBox
    Friend WithEvents RadioMonth As System.Windows.Forms.RadioButton
    Friend WithEvents RadioDay As System.Windows.Forms.RadioButton
    Friend WithEvents GcDateTo As GrapeCity.Win.Editors.GcDate
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GcDateFrom As GrapeCity.Win.Editors.GcDate
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupTax As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents RadioOut As System.Windows.Forms.RadioButton
    Friend WithEvents RadioIn As System.Windows.Forms.RadioButton
    Friend WithEvents RadioNone As System.Windows.Forms.RadioButton
    Friend WithEvents NumUDTax As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckDefault As System.Windows.Forms.CheckBox
    Friend WithEvents GcTextItemName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextItemCD As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
End Class
