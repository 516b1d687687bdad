<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNissuKanri
    Inherits System.Windows.Forms.Form

    'Form はコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateYearField1 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateYearField2 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormNissuKanri))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TButtonEdit = New System.Windows.Forms.ToolStripButton()
        Me.TButtonSave = New System.Windows.Forms.ToolStripButton()
        Me.TButtonCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonEnd = New System.Windows.Forms.ToolStripButton()
        Me.FGridSvcList = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.LabelSvcSyuruiMei = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GcDateMonthFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.SpinButton1 = New GrapeCity.Win.Editors.SpinButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GcDateMonthTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.SpinButton2 = New GrapeCity.Win.Editors.SpinButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GcNumberMonNissu = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNumberSumNissu = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.FGridSvcList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateMonthFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateMonthTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberMonNissu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberSumNissu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStrip1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TButtonEdit, Me.TButtonSave, Me.TButtonCancel, Me.ToolStripSeparator1, Me.TButtonEnd})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(514, 53)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TButtonEdit
        '
        Me.TButtonEdit.AutoSize = False
        Me.TButtonEdit.AutoToolTip = False
        Me.TButtonEdit.Image = CType(resources.GetObject("TButtonEdit.Image"), System.Drawing.Image)
        Me.TButtonEdit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonEdit.Name = "TButtonEdit"
        Me.TButtonEdit.Size = New System.Drawing.Size(60, 50)
        Me.TButtonEdit.Text = "編集"
        Me.TButtonEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonEdit.ToolTipText = "日数管理情報を編集します"
        '
        'TButtonSave
        '
        Me.TButtonSave.AutoSize = False
        Me.TButtonSave.AutoToolTip = False
        Me.TButtonSave.Image = CType(resources.GetObject("TButtonSave.Image"), System.Drawing.Image)
        Me.TButtonSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonSave.Name = "TButtonSave"
        Me.TButtonSave.Size = New System.Drawing.Size(60, 50)
        Me.TButtonSave.Text = "確定"
        Me.TButtonSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonSave.ToolTipText = "編集中の内容を確定します"
        '
        'TButtonCancel
        '
        Me.TButtonCancel.AutoSize = False
        Me.TButtonCancel.AutoToolTip = False
        Me.TButtonCancel.Image = CType(resources.GetObject("TButtonCancel.Image"), System.Drawing.Image)
        Me.TButtonCancel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonCancel.Name = "TButtonCancel"
        Me.TButtonCancel.Size = New System.Drawing.Size(60, 50)
        Me.TButtonCancel.Text = "取消"
        Me.TButtonCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonCancel.ToolTipText = "変更した内容を取り消します"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 53)
        '
        'TButtonEnd
        '
        Me.TButtonEnd.AutoSize = False
        Me.TButtonEnd.AutoToolTip = False
        Me.TButtonEnd.Image = CType(resources.GetObject("TButtonEnd.Image"), System.Drawing.Image)
        Me.TButtonEnd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonEnd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonEnd.Name = "TButtonEnd"
        Me.TButtonEnd.Size = New System.Drawing.Size(60, 50)
        Me.TButtonEnd.Text = "閉じる"
        Me.TButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonEnd.ToolTipText = "利用日数管理を閉じます"
        '
        'FGridSvcList
        '
        Me.FGridSvcList.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridSvcList.AllowEditing = False
        Me.FGridSvcList.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.FGridSvcList.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridSvcList.BackColor = System.Drawing.Color.AntiqueWhite
        Me.FGridSvcList.ColumnInfo = resources.GetString("FGridSvcList.ColumnInfo")
        Me.FGridSvcList.ExtendLastCol = True
        Me.FGridSvcList.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridSvcList.Location = New System.Drawing.Point(12, 63)
        Me.FGridSvcList.Name = "FGridSvcList"
        Me.FGridSvcList.Rows.DefaultSize = 16
        Me.FGridSvcList.Rows.Fixed = 2
        Me.FGridSvcList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FGridSvcList.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridSvcList.Size = New System.Drawing.Size(491, 167)
        Me.FGridSvcList.StyleInfo = resources.GetString("FGridSvcList.StyleInfo")
        Me.FGridSvcList.TabIndex = 1
        '
        'LabelSvcSyuruiMei
        '
        Me.LabelSvcSyuruiMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSvcSyuruiMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSvcSyuruiMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSvcSyuruiMei.Location = New System.Drawing.Point(131, 243)
        Me.LabelSvcSyuruiMei.Name = "LabelSvcSyuruiMei"
        Me.LabelSvcSyuruiMei.Size = New System.Drawing.Size(264, 24)
        Me.LabelSvcSyuruiMei.TabIndex = 3
        Me.LabelSvcSyuruiMei.Text = "あいうえおかきくけこさし"
        Me.LabelSvcSyuruiMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "サービス種類"
        '
        'GcDateMonthFrom
        '
        Me.GcDateMonthFrom.AlternateText.DisplayNull.Text = "    年  月"
        Me.GcDateMonthFrom.BackColor = System.Drawing.Color.White
        Me.GcDateMonthFrom.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateMonthFrom.DefaultActiveField = DateMonthField1
        Me.GcDateMonthFrom.DropDown.AllowDrop = False
        Me.GcDateMonthFrom.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        DateLiteralField1.Text = "年"
        DateLiteralField2.Text = "月"
        Me.GcDateMonthFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField1, DateLiteralField1, DateMonthField1, DateLiteralField2})
        Me.GcDateMonthFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateMonthFrom.Location = New System.Drawing.Point(131, 278)
        Me.GcDateMonthFrom.Name = "GcDateMonthFrom"
        Me.GcDateMonthFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateMonthFrom.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.SpinButton1})
        Me.GcDateMonthFrom.Size = New System.Drawing.Size(115, 24)
        Me.GcDateMonthFrom.TabIndex = 5
        Me.GcDateMonthFrom.Value = Nothing
        '
        'SpinButton1
        '
        Me.SpinButton1.Name = "SpinButton1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 283)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "対象期間"
        '
        'GcDateMonthTo
        '
        Me.GcDateMonthTo.AlternateText.DisplayNull.Text = "    年  月"
        Me.GcDateMonthTo.BackColor = System.Drawing.Color.White
        Me.GcDateMonthTo.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateMonthTo.DefaultActiveField = DateMonthField2
        Me.GcDateMonthTo.DropDown.AllowDrop = False
        Me.GcDateMonthTo.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        DateLiteralField3.Text = "年"
        DateLiteralField4.Text = "月"
        Me.GcDateMonthTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField2, DateLiteralField3, DateMonthField2, DateLiteralField4})
        Me.GcDateMonthTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateMonthTo.Location = New System.Drawing.Point(280, 278)
        Me.GcDateMonthTo.Name = "GcDateMonthTo"
        Me.GcDateMonthTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateMonthTo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.SpinButton2})
        Me.GcDateMonthTo.Size = New System.Drawing.Size(115, 24)
        Me.GcDateMonthTo.TabIndex = 7
        Me.GcDateMonthTo.Value = Nothing
        '
        'SpinButton2
        '
        Me.SpinButton2.Name = "SpinButton2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(252, 283)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "～"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 318)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "当月の利用日数"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(168, 318)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "日"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ＰＲゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(213, 318)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(105, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "原則日数の総和"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(380, 318)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "日"
        '
        'GcNumberMonNissu
        '
        Me.GcNumberMonNissu.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumberMonNissu.DropDown.AllowDrop = False
        Me.GcNumberMonNissu.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberMonNissu.Fields.IntegerPart.MaxDigits = 2
        Me.GcNumberMonNissu.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberMonNissu.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberMonNissu.HighlightText = True
        Me.GcNumberMonNissu.Location = New System.Drawing.Point(131, 313)
        Me.GcNumberMonNissu.Name = "GcNumberMonNissu"
        Me.GcNumberMonNissu.Size = New System.Drawing.Size(31, 24)
        Me.GcNumberMonNissu.TabIndex = 9
        Me.GcNumberMonNissu.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'GcNumberSumNissu
        '
        Me.GcNumberSumNissu.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumberSumNissu.DropDown.AllowDrop = False
        Me.GcNumberSumNissu.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberSumNissu.Fields.IntegerPart.MaxDigits = 3
        Me.GcNumberSumNissu.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberSumNissu.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberSumNissu.HighlightText = True
        Me.GcNumberSumNissu.Location = New System.Drawing.Point(331, 313)
        Me.GcNumberSumNissu.Name = "GcNumberSumNissu"
        Me.GcNumberSumNissu.Size = New System.Drawing.Size(43, 24)
        Me.GcNumberSumNissu.TabIndex = 12
        Me.GcNumberSumNissu.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(243, 346)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(259, 12)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "※編集後は必ず前の画面で保存してください。"
        '
        'FormNissuKanri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(514, 367)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GcNumberSumNissu)
        Me.Controls.Add(Me.GcNumberMonNissu)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GcDateMonthTo)
        Me.Controls.Add(Me.LabelSvcSyuruiMei)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GcDateMonthFrom)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FGridSvcList)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormNissuKanri"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "利用日数管理"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.FGridSvcList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateMonthFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateMonthTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberMonNissu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberSumNissu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TButtonEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonEnd As System.Windows.Forms.ToolStripButton
    Friend WithEvents FGridSvcList As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents LabelSvcSyuruiMei As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GcDateMonthFrom As GrapeCity.Win.Editors.GcDate
    Friend WithEvents SpinButton1 As GrapeCity.Win.Editors.SpinButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GcDateMonthTo As GrapeCity.Win.Editors.GcDate
    Friend WithEvents SpinButton2 As GrapeCity.Win.Editors.SpinButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GcNumberMonNissu As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcNumberSumNissu As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
