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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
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
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GcTextMeiKana = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextMei = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextSeiKana = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextSei = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcNumberHelperNo = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.FGridMain = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.GcIme1 = New GrapeCity.Win.Editors.GcIme()
        Me.ToolStripMain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.GcTextMeiKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextSeiKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextSei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberHelperNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGridMain, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ToolStripMain.Size = New System.Drawing.Size(742, 53)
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
        Me.TButtonAdd.Text = "新規登録"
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
        Me.Panel1.Location = New System.Drawing.Point(20, 65)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(102, 59)
        Me.Panel1.TabIndex = 9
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
        Me.ShapeContainer2.TabIndex = 1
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
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Panel3.Controls.Add(Me.GcTextMeiKana)
        Me.Panel3.Controls.Add(Me.GcTextMei)
        Me.Panel3.Controls.Add(Me.GcTextSeiKana)
        Me.Panel3.Controls.Add(Me.GcTextSei)
        Me.Panel3.Controls.Add(Me.GcNumberHelperNo)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.ShapeContainer4)
        Me.Panel3.Location = New System.Drawing.Point(22, 425)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(700, 170)
        Me.Panel3.TabIndex = 10
        '
        'GcTextMeiKana
        '
        Me.GcTextMeiKana.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextMeiKana.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextMeiKana.DropDown.AllowDrop = False
        Me.GcTextMeiKana.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextMeiKana.Format = "H"
        Me.GcTextMeiKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.GcTextMeiKana.Location = New System.Drawing.Point(233, 110)
        Me.GcTextMeiKana.MaxLength = 30
        Me.GcTextMeiKana.Name = "GcTextMeiKana"
        Me.GcTextMeiKana.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextMeiKana.Size = New System.Drawing.Size(90, 24)
        Me.GcTextMeiKana.TabIndex = 9
        Me.GcTextMeiKana.Text = "MMMMMMMMMMMMMMMMMMMMMMMMMMMMMM"
        '
        'GcTextMei
        '
        Me.GcTextMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextMei.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextMei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextMei.DropDown.AllowDrop = False
        Me.GcTextMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextMei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextMei.Location = New System.Drawing.Point(233, 80)
        Me.GcTextMei.MaxLength = 30
        Me.GcTextMei.Name = "GcTextMei"
        Me.GcTextMei.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextMei.Size = New System.Drawing.Size(90, 24)
        Me.GcTextMei.TabIndex = 6
        Me.GcTextMei.Text = "みみみみみみみみみみみみみみみみみみみみみみみみみ"
        '
        'GcTextSeiKana
        '
        Me.GcTextSeiKana.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextSeiKana.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextSeiKana.DropDown.AllowDrop = False
        Me.GcTextSeiKana.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextSeiKana.Format = "H"
        Me.GcTextSeiKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.GcTextSeiKana.Location = New System.Drawing.Point(137, 110)
        Me.GcTextSeiKana.MaxLength = 30
        Me.GcTextSeiKana.Name = "GcTextSeiKana"
        Me.GcTextSeiKana.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextSeiKana.Size = New System.Drawing.Size(90, 24)
        Me.GcTextSeiKana.TabIndex = 8
        Me.GcTextSeiKana.Text = "MMMMMMMMMMMMMMMMMMMMMMMMMMMMMM"
        '
        'GcTextSei
        '
        Me.GcTextSei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextSei.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextSei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextSei.DropDown.AllowDrop = False
        Me.GcTextSei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextSei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextSei.Location = New System.Drawing.Point(137, 80)
        Me.GcTextSei.MaxLength = 30
        Me.GcTextSei.Name = "GcTextSei"
        Me.GcTextSei.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextSei.Size = New System.Drawing.Size(90, 24)
        Me.GcTextSei.TabIndex = 5
        Me.GcTextSei.Text = "みみみみみみみみみみみみみみみみみみみみみみみみみ"
        '
        'GcNumberHelperNo
        '
        Me.GcNumberHelperNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberHelperNo.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumberHelperNo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberHelperNo.DropDown.AllowDrop = False
        Me.GcNumberHelperNo.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        Me.GcNumberHelperNo.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberHelperNo.Fields.IntegerPart.GroupSizes = New Integer() {0}
        Me.GcNumberHelperNo.Fields.IntegerPart.MaxDigits = 10
        Me.GcNumberHelperNo.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberHelperNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberHelperNo.HighlightText = True
        Me.GcNumberHelperNo.Location = New System.Drawing.Point(137, 50)
        Me.GcNumberHelperNo.Name = "GcNumberHelperNo"
        Me.GcNumberHelperNo.Padding = New System.Windows.Forms.Padding(1, 1, 3, 1)
        Me.GcNumberHelperNo.Size = New System.Drawing.Size(90, 24)
        Me.GcNumberHelperNo.TabIndex = 3
        Me.GcNumberHelperNo.Value = New Decimal(New Integer() {1234567890, 0, 0, 0})
        Me.GcNumberHelperNo.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(36, 85)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 15)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "氏名（漢字）"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(36, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 15)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "ヘルパー番号"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(36, 114)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 15)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "氏名（カナ）"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(49, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "ヘルパー情報"
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1, Me.RectangleShape2})
        Me.ShapeContainer4.Size = New System.Drawing.Size(700, 170)
        Me.ShapeContainer4.TabIndex = 0
        Me.ShapeContainer4.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape1.BorderWidth = 2
        Me.RectangleShape1.CornerRadius = 5
        Me.RectangleShape1.Enabled = False
        Me.RectangleShape1.Location = New System.Drawing.Point(35, 5)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(110, 30)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape2.BorderWidth = 2
        Me.RectangleShape2.CornerRadius = 10
        Me.RectangleShape2.Enabled = False
        Me.RectangleShape2.Location = New System.Drawing.Point(2, 19)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(695, 145)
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
        Me.FGridMain.Location = New System.Drawing.Point(20, 140)
        Me.FGridMain.Name = "FGridMain"
        Me.FGridMain.Rows.DefaultSize = 16
        Me.FGridMain.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridMain.Size = New System.Drawing.Size(700, 276)
        Me.FGridMain.StyleInfo = resources.GetString("FGridMain.StyleInfo")
        Me.FGridMain.TabIndex = 0
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(742, 608)
        Me.Controls.Add(Me.FGridMain)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStripMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(750, 635)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.GcTextMeiKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextSeiKana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextSei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberHelperNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGridMain, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents GcNumberHelperNo As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcTextMeiKana As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextMei As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextSeiKana As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextSei As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents FGridMain As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents GcIme1 As GrapeCity.Win.Editors.GcIme
End Class
