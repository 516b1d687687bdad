Imports GrapeCity.Win.Editors.Fields

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSelect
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
        Me.components = New System.ComponentModel.Container
        Dim DateMonthField4 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateYearField4 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralField5 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField5 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateYearField5 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField
        Dim DateLiteralField6 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField6 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateYearField6 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField
        Dim DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralField9 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSelect))
        Me.ComboSvcJigyoMei = New System.Windows.Forms.ComboBox
        Me.LabelSvcJigyoCD = New System.Windows.Forms.Label
        Me.LabelJigyoMei = New System.Windows.Forms.Label
        Me.LabelJigyoCD = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TButtonCSV = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TButtonPreview = New System.Windows.Forms.ToolStripButton
        Me.TButtonPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TButtonAllSelect = New System.Windows.Forms.ToolStripButton
        Me.TButtonAllCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TButtonEnd = New System.Windows.Forms.ToolStripButton
        Me.FGridList = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.Label7 = New System.Windows.Forms.Label
        Me.GcTextCSVTitle = New GrapeCity.Win.Editors.GcTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonShow = New System.Windows.Forms.Button
        Me.GcDateRecept = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.SpinButton3 = New GrapeCity.Win.Editors.SpinButton
        Me.GcDateSvcTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.SpinButton2 = New GrapeCity.Win.Editors.SpinButton
        Me.GcDateSvcFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.SpinButton1 = New GrapeCity.Win.Editors.SpinButton
        Me.ToolStrip1.SuspendLayout()
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextCSVTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateRecept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateSvcTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateSvcFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboSvcJigyoMei
        '
        Me.ComboSvcJigyoMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboSvcJigyoMei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSvcJigyoMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboSvcJigyoMei.FormattingEnabled = True
        Me.ComboSvcJigyoMei.Location = New System.Drawing.Point(309, 100)
        Me.ComboSvcJigyoMei.Name = "ComboSvcJigyoMei"
        Me.ComboSvcJigyoMei.Size = New System.Drawing.Size(520, 24)
        Me.ComboSvcJigyoMei.TabIndex = 6
        '
        'LabelSvcJigyoCD
        '
        Me.LabelSvcJigyoCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSvcJigyoCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSvcJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSvcJigyoCD.Location = New System.Drawing.Point(203, 100)
        Me.LabelSvcJigyoCD.Name = "LabelSvcJigyoCD"
        Me.LabelSvcJigyoCD.Size = New System.Drawing.Size(100, 24)
        Me.LabelSvcJigyoCD.TabIndex = 5
        Me.LabelSvcJigyoCD.Text = "1234567890"
        Me.LabelSvcJigyoCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelJigyoMei
        '
        Me.LabelJigyoMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoMei.Location = New System.Drawing.Point(309, 70)
        Me.LabelJigyoMei.Name = "LabelJigyoMei"
        Me.LabelJigyoMei.Size = New System.Drawing.Size(520, 24)
        Me.LabelJigyoMei.TabIndex = 3
        Me.LabelJigyoMei.Text = "１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●１２３４５６７８９●"
        Me.LabelJigyoMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelJigyoCD
        '
        Me.LabelJigyoCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoCD.Location = New System.Drawing.Point(203, 70)
        Me.LabelJigyoCD.Name = "LabelJigyoCD"
        Me.LabelJigyoCD.Size = New System.Drawing.Size(100, 24)
        Me.LabelJigyoCD.TabIndex = 2
        Me.LabelJigyoCD.Text = "1234567890"
        Me.LabelJigyoCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(70, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "サービス年月" & Global.Microsoft.VisualBasic.ChrW(12288) & "："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(70, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "サービス事業者："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(70, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "上限管理事業者："
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(70, 170)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "処理年月" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "："
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStrip1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TButtonCSV, Me.ToolStripSeparator1, Me.TButtonPreview, Me.TButtonPrint, Me.ToolStripSeparator2, Me.TButtonAllSelect, Me.TButtonAllCancel, Me.ToolStripSeparator3, Me.TButtonEnd})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1002, 53)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TButtonCSV
        '
        Me.TButtonCSV.AutoSize = False
        Me.TButtonCSV.AutoToolTip = False
        Me.TButtonCSV.Image = CType(resources.GetObject("TButtonCSV.Image"), System.Drawing.Image)
        Me.TButtonCSV.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonCSV.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonCSV.Name = "TButtonCSV"
        Me.TButtonCSV.Size = New System.Drawing.Size(60, 50)
        Me.TButtonCSV.Text = "伝送CSV"
        Me.TButtonCSV.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonCSV.ToolTipText = "伝送用のCSVファイルを作成します"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 53)
        '
        'TButtonPreview
        '
        Me.TButtonPreview.AutoSize = False
        Me.TButtonPreview.AutoToolTip = False
        Me.TButtonPreview.Image = CType(resources.GetObject("TButtonPreview.Image"), System.Drawing.Image)
        Me.TButtonPreview.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonPreview.Name = "TButtonPreview"
        Me.TButtonPreview.Size = New System.Drawing.Size(60, 50)
        Me.TButtonPreview.Text = "プレビュー"
        Me.TButtonPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonPreview.ToolTipText = "選択された受給者の上限額管理結果票をプレビュー表示します"
        '
        'TButtonPrint
        '
        Me.TButtonPrint.AutoSize = False
        Me.TButtonPrint.AutoToolTip = False
        Me.TButtonPrint.Image = CType(resources.GetObject("TButtonPrint.Image"), System.Drawing.Image)
        Me.TButtonPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonPrint.Name = "TButtonPrint"
        Me.TButtonPrint.Size = New System.Drawing.Size(60, 50)
        Me.TButtonPrint.Text = "印刷"
        Me.TButtonPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonPrint.ToolTipText = "選択された受給者の上限額管理結果票を印刷します"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 53)
        '
        'TButtonAllSelect
        '
        Me.TButtonAllSelect.AutoSize = False
        Me.TButtonAllSelect.AutoToolTip = False
        Me.TButtonAllSelect.Image = CType(resources.GetObject("TButtonAllSelect.Image"), System.Drawing.Image)
        Me.TButtonAllSelect.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonAllSelect.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonAllSelect.Name = "TButtonAllSelect"
        Me.TButtonAllSelect.Size = New System.Drawing.Size(65, 50)
        Me.TButtonAllSelect.Text = "すべて選択"
        Me.TButtonAllSelect.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonAllSelect.ToolTipText = "一覧をすべてチェックします"
        '
        'TButtonAllCancel
        '
        Me.TButtonAllCancel.AutoSize = False
        Me.TButtonAllCancel.AutoToolTip = False
        Me.TButtonAllCancel.Image = CType(resources.GetObject("TButtonAllCancel.Image"), System.Drawing.Image)
        Me.TButtonAllCancel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonAllCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonAllCancel.Name = "TButtonAllCancel"
        Me.TButtonAllCancel.Size = New System.Drawing.Size(65, 50)
        Me.TButtonAllCancel.Text = "すべて解除"
        Me.TButtonAllCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonAllCancel.ToolTipText = "一覧のチェックをすべて解除します"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 53)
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
        Me.TButtonEnd.Text = "戻る"
        Me.TButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonEnd.ToolTipText = "前の画面へ戻ります"
        '
        'FGridList
        '
        Me.FGridList.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridList.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FGridList.BackColor = System.Drawing.Color.Lavender
        Me.FGridList.ColumnInfo = resources.GetString("FGridList.ColumnInfo")
        Me.FGridList.ExtendLastCol = True
        Me.FGridList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridList.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.FGridList.Location = New System.Drawing.Point(20, 200)
        Me.FGridList.Name = "FGridList"
        Me.FGridList.Rows.Count = 28
        Me.FGridList.Rows.DefaultSize = 16
        Me.FGridList.ShowButtons = C1.Win.C1FlexGrid.ShowButtonsEnum.OnFocused
        Me.FGridList.Size = New System.Drawing.Size(965, 481)
        Me.FGridList.StyleInfo = resources.GetString("FGridList.StyleInfo")
        Me.FGridList.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(351, 138)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "～"
        '
        'GcTextCSVTitle
        '
        Me.GcTextCSVTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextCSVTitle.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextCSVTitle.DropDown.AllowDrop = False
        Me.GcTextCSVTitle.EditMode = GrapeCity.Win.Editors.EditMode.InsertMode
        Me.GcTextCSVTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextCSVTitle.Location = New System.Drawing.Point(469, 165)
        Me.GcTextCSVTitle.MaxLength = 30
        Me.GcTextCSVTitle.Name = "GcTextCSVTitle"
        Me.GcTextCSVTitle.Padding = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.GcTextCSVTitle.Size = New System.Drawing.Size(230, 25)
        Me.GcTextCSVTitle.TabIndex = 15
        Me.GcTextCSVTitle.Text = "123456789012345678901234567890"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(705, 170)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "．ＣＳＶ"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(351, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "ファイル名" & Global.Microsoft.VisualBasic.ChrW(12288) & "："
        '
        'ButtonShow
        '
        Me.ButtonShow.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonShow.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonShow.Location = New System.Drawing.Point(547, 128)
        Me.ButtonShow.Name = "ButtonShow"
        Me.ButtonShow.Size = New System.Drawing.Size(152, 32)
        Me.ButtonShow.TabIndex = 11
        Me.ButtonShow.Text = "表示"
        Me.ButtonShow.UseVisualStyleBackColor = False
        '
        'GcDateRecept
        '
        Me.GcDateRecept.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateRecept.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateRecept.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateRecept.DefaultActiveField = DateMonthField4
        Me.GcDateRecept.DropDown.AllowDrop = False
        Me.GcDateRecept.EditMode = GrapeCity.Win.Editors.EditMode.InsertMode
        DateLiteralField4.Text = "年"
        DateLiteralField5.Text = "月"
        Me.GcDateRecept.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField4, DateLiteralField4, DateMonthField4, DateLiteralField5})
        Me.GcDateRecept.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateRecept.Location = New System.Drawing.Point(203, 165)
        Me.GcDateRecept.Name = "GcDateRecept"
        Me.GcDateRecept.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateRecept.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.SpinButton3})
        Me.GcDateRecept.Size = New System.Drawing.Size(131, 24)
        Me.GcDateRecept.TabIndex = 13
        Me.GcDateRecept.Value = Nothing
        '
        'SpinButton3
        '
        Me.SpinButton3.Name = "SpinButton3"
        '
        'GcDateSvcTo
        '
        Me.GcDateSvcTo.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateSvcTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateSvcTo.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateSvcTo.DefaultActiveField = DateMonthField5
        Me.GcDateSvcTo.DropDown.AllowDrop = False
        Me.GcDateSvcTo.EditMode = GrapeCity.Win.Editors.EditMode.InsertMode
        DateLiteralField6.Text = "年"
        DateLiteralField7.Text = "月"
        Me.GcDateSvcTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField5, DateLiteralField6, DateMonthField5, DateLiteralField7})
        Me.GcDateSvcTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateSvcTo.Location = New System.Drawing.Point(389, 133)
        Me.GcDateSvcTo.Name = "GcDateSvcTo"
        Me.GcDateSvcTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateSvcTo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.SpinButton2})
        Me.GcDateSvcTo.Size = New System.Drawing.Size(131, 24)
        Me.GcDateSvcTo.TabIndex = 10
        Me.GcDateSvcTo.Value = Nothing
        '
        'SpinButton2
        '
        Me.SpinButton2.Name = "SpinButton2"
        '
        'GcDateSvcFrom
        '
        Me.GcDateSvcFrom.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateSvcFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateSvcFrom.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateSvcFrom.DefaultActiveField = DateMonthField6
        Me.GcDateSvcFrom.DropDown.AllowDrop = False
        Me.GcDateSvcFrom.EditMode = GrapeCity.Win.Editors.EditMode.InsertMode
        DateLiteralField8.Text = "年"
        DateLiteralField9.Text = "月"
        Me.GcDateSvcFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField6, DateLiteralField8, DateMonthField6, DateLiteralField9})
        Me.GcDateSvcFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateSvcFrom.Location = New System.Drawing.Point(203, 133)
        Me.GcDateSvcFrom.Name = "GcDateSvcFrom"
        Me.GcDateSvcFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateSvcFrom.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.SpinButton1})
        Me.GcDateSvcFrom.Size = New System.Drawing.Size(131, 24)
        Me.GcDateSvcFrom.TabIndex = 8
        Me.GcDateSvcFrom.Value = Nothing
        '
        'SpinButton1
        '
        Me.SpinButton1.Name = "SpinButton1"
        '
        'FormSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GcTextCSVTitle)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ButtonShow)
        Me.Controls.Add(Me.GcDateRecept)
        Me.Controls.Add(Me.GcDateSvcTo)
        Me.Controls.Add(Me.GcDateSvcFrom)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.FGridList)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboSvcJigyoMei)
        Me.Controls.Add(Me.LabelSvcJigyoCD)
        Me.Controls.Add(Me.LabelJigyoMei)
        Me.Controls.Add(Me.LabelJigyoCD)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "上限管理結果票作成"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextCSVTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateRecept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateSvcTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateSvcFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboSvcJigyoMei As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSvcJigyoCD As System.Windows.Forms.Label
    Friend WithEvents LabelJigyoMei As System.Windows.Forms.Label
    Friend WithEvents LabelJigyoCD As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TButtonCSV As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonAllSelect As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonAllCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonEnd As System.Windows.Forms.ToolStripButton
    Friend WithEvents FGridList As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GcTextCSVTitle As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonShow As System.Windows.Forms.Button
    Friend WithEvents GcDateRecept As GrapeCity.Win.Editors.GcDate
    Friend WithEvents SpinButton3 As GrapeCity.Win.Editors.SpinButton
    Friend WithEvents GcDateSvcTo As GrapeCity.Win.Editors.GcDate
    Friend WithEvents SpinButton2 As GrapeCity.Win.Editors.SpinButton
    Friend WithEvents GcDateSvcFrom As GrapeCity.Win.Editors.GcDate
    Friend WithEvents SpinButton1 As GrapeCity.Win.Editors.SpinButton
End Class
