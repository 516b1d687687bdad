<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSelectPrint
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSelectPrint))
        Dim DateDayField2 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateYearField2 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TButtonPreview = New System.Windows.Forms.ToolStripButton()
        Me.TButtonPrint = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonAllSelect = New System.Windows.Forms.ToolStripButton()
        Me.TButtonAllCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonClose = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelJigyoCD = New System.Windows.Forms.Label()
        Me.LabelJigyoMei = New System.Windows.Forms.Label()
        Me.LabelCityCD = New System.Windows.Forms.Label()
        Me.ComboCityMei = New System.Windows.Forms.ComboBox()
        Me.LabelFileType = New System.Windows.Forms.Label()
        Me.GroupKagami = New System.Windows.Forms.GroupBox()
        Me.RadioKagamiNashi = New System.Windows.Forms.RadioButton()
        Me.RadioKagamiAri = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.FGridList = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.PanelSeikyuBi = New System.Windows.Forms.Panel()
        Me.GcDateSeikyuBi = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.LabelDate = New System.Windows.Forms.Label()
        Me.GroupOutKbn = New System.Windows.Forms.GroupBox()
        Me.CheckJisseki = New System.Windows.Forms.CheckBox()
        Me.CheckKeikaku = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckSvcSyoumei = New System.Windows.Forms.CheckBox()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupKagami.SuspendLayout()
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSeikyuBi.SuspendLayout()
        CType(Me.GcDateSeikyuBi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupOutKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStrip1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TButtonPreview, Me.TButtonPrint, Me.ToolStripSeparator1, Me.TButtonAllSelect, Me.TButtonAllCancel, Me.ToolStripSeparator2, Me.TButtonClose})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(669, 53)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TButtonPreview
        '
        Me.TButtonPreview.AutoSize = False
        Me.TButtonPreview.Image = CType(resources.GetObject("TButtonPreview.Image"), System.Drawing.Image)
        Me.TButtonPreview.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonPreview.Name = "TButtonPreview"
        Me.TButtonPreview.Size = New System.Drawing.Size(60, 50)
        Me.TButtonPreview.Text = "プレビュー"
        Me.TButtonPreview.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        Me.TButtonPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonPreview.ToolTipText = "選択された受給者の帳票をプレビュー表示します"
        '
        'TButtonPrint
        '
        Me.TButtonPrint.AutoSize = False
        Me.TButtonPrint.Image = CType(resources.GetObject("TButtonPrint.Image"), System.Drawing.Image)
        Me.TButtonPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonPrint.Name = "TButtonPrint"
        Me.TButtonPrint.Size = New System.Drawing.Size(60, 50)
        Me.TButtonPrint.Text = "印刷"
        Me.TButtonPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonPrint.ToolTipText = "選択された受給者の帳票を印刷します"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 53)
        '
        'TButtonAllSelect
        '
        Me.TButtonAllSelect.AutoSize = False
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
        Me.TButtonAllCancel.Image = CType(resources.GetObject("TButtonAllCancel.Image"), System.Drawing.Image)
        Me.TButtonAllCancel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonAllCancel.ImageTransparentColor = System.Drawing.Color.White
        Me.TButtonAllCancel.Name = "TButtonAllCancel"
        Me.TButtonAllCancel.Size = New System.Drawing.Size(65, 50)
        Me.TButtonAllCancel.Text = "すべて解除"
        Me.TButtonAllCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonAllCancel.ToolTipText = "一覧のチェックをすべて解除します"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 53)
        '
        'TButtonClose
        '
        Me.TButtonClose.AutoSize = False
        Me.TButtonClose.Image = CType(resources.GetObject("TButtonClose.Image"), System.Drawing.Image)
        Me.TButtonClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonClose.Name = "TButtonClose"
        Me.TButtonClose.Size = New System.Drawing.Size(60, 50)
        Me.TButtonClose.Text = "閉じる"
        Me.TButtonClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonClose.ToolTipText = "出力選択を閉じます"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "事業者番号："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(27, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "事業者名称："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(27, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "市町村　　："
        '
        'LabelJigyoCD
        '
        Me.LabelJigyoCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoCD.Location = New System.Drawing.Point(130, 60)
        Me.LabelJigyoCD.Name = "LabelJigyoCD"
        Me.LabelJigyoCD.Size = New System.Drawing.Size(100, 24)
        Me.LabelJigyoCD.TabIndex = 2
        Me.LabelJigyoCD.Text = "1234567890"
        Me.LabelJigyoCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelJigyoMei
        '
        Me.LabelJigyoMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoMei.Location = New System.Drawing.Point(130, 90)
        Me.LabelJigyoMei.Name = "LabelJigyoMei"
        Me.LabelJigyoMei.Size = New System.Drawing.Size(515, 24)
        Me.LabelJigyoMei.TabIndex = 5
        Me.LabelJigyoMei.Text = "あいうえおかきくけこさしすせそたちつてとなにぬねのはひふへほ"
        Me.LabelJigyoMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCityCD
        '
        Me.LabelCityCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelCityCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCityCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCityCD.Location = New System.Drawing.Point(130, 120)
        Me.LabelCityCD.Name = "LabelCityCD"
        Me.LabelCityCD.Size = New System.Drawing.Size(66, 24)
        Me.LabelCityCD.TabIndex = 7
        Me.LabelCityCD.Text = "123456"
        Me.LabelCityCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboCityMei
        '
        Me.ComboCityMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboCityMei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCityMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboCityMei.FormattingEnabled = True
        Me.ComboCityMei.Location = New System.Drawing.Point(202, 120)
        Me.ComboCityMei.Name = "ComboCityMei"
        Me.ComboCityMei.Size = New System.Drawing.Size(171, 24)
        Me.ComboCityMei.TabIndex = 8
        '
        'LabelFileType
        '
        Me.LabelFileType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFileType.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelFileType.Location = New System.Drawing.Point(30, 155)
        Me.LabelFileType.Name = "LabelFileType"
        Me.LabelFileType.Size = New System.Drawing.Size(343, 24)
        Me.LabelFileType.TabIndex = 12
        Me.LabelFileType.Text = "実績記録票"
        Me.LabelFileType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupKagami
        '
        Me.GroupKagami.Controls.Add(Me.RadioKagamiNashi)
        Me.GroupKagami.Controls.Add(Me.RadioKagamiAri)
        Me.GroupKagami.Controls.Add(Me.Label9)
        Me.GroupKagami.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupKagami.Location = New System.Drawing.Point(435, 144)
        Me.GroupKagami.Name = "GroupKagami"
        Me.GroupKagami.Size = New System.Drawing.Size(210, 38)
        Me.GroupKagami.TabIndex = 10
        Me.GroupKagami.TabStop = False
        '
        'RadioKagamiNashi
        '
        Me.RadioKagamiNashi.AutoSize = True
        Me.RadioKagamiNashi.Location = New System.Drawing.Point(142, 14)
        Me.RadioKagamiNashi.Name = "RadioKagamiNashi"
        Me.RadioKagamiNashi.Size = New System.Drawing.Size(47, 16)
        Me.RadioKagamiNashi.TabIndex = 2
        Me.RadioKagamiNashi.Text = "なし"
        Me.RadioKagamiNashi.UseVisualStyleBackColor = True
        '
        'RadioKagamiAri
        '
        Me.RadioKagamiAri.AutoSize = True
        Me.RadioKagamiAri.Checked = True
        Me.RadioKagamiAri.Location = New System.Drawing.Point(78, 14)
        Me.RadioKagamiAri.Name = "RadioKagamiAri"
        Me.RadioKagamiAri.Size = New System.Drawing.Size(47, 16)
        Me.RadioKagamiAri.TabIndex = 1
        Me.RadioKagamiAri.TabStop = True
        Me.RadioKagamiAri.Text = "あり"
        Me.RadioKagamiAri.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 12)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "請求書"
        '
        'FGridList
        '
        Me.FGridList.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridList.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FGridList.BackColor = System.Drawing.Color.LightCyan
        Me.FGridList.ColumnInfo = resources.GetString("FGridList.ColumnInfo")
        Me.FGridList.ExtendLastCol = True
        Me.FGridList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridList.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.FGridList.Location = New System.Drawing.Point(30, 187)
        Me.FGridList.Name = "FGridList"
        Me.FGridList.Rows.Count = 31
        Me.FGridList.Rows.DefaultSize = 16
        Me.FGridList.Size = New System.Drawing.Size(615, 502)
        Me.FGridList.StyleInfo = resources.GetString("FGridList.StyleInfo")
        Me.FGridList.TabIndex = 13
        '
        'PanelSeikyuBi
        '
        Me.PanelSeikyuBi.Controls.Add(Me.GcDateSeikyuBi)
        Me.PanelSeikyuBi.Controls.Add(Me.LabelDate)
        Me.PanelSeikyuBi.Location = New System.Drawing.Point(394, 117)
        Me.PanelSeikyuBi.Name = "PanelSeikyuBi"
        Me.PanelSeikyuBi.Size = New System.Drawing.Size(251, 27)
        Me.PanelSeikyuBi.TabIndex = 9
        '
        'GcDateSeikyuBi
        '
        Me.GcDateSeikyuBi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateSeikyuBi.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateSeikyuBi.DefaultActiveField = DateDayField2
        Me.GcDateSeikyuBi.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateSeikyuBi.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateSeikyuBi.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateSeikyuBi.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateSeikyuBi.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateSeikyuBi.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateSeikyuBi.DropDownCalendar.ShowTodayMark = False
        Me.GcDateSeikyuBi.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateSeikyuBi.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateSeikyuBi.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), CType((((((GrapeCity.Win.Editors.WeekFlags.FirstWeek Or GrapeCity.Win.Editors.WeekFlags.SecondWeek) _
            Or GrapeCity.Win.Editors.WeekFlags.ThirdWeek) _
            Or GrapeCity.Win.Editors.WeekFlags.FourthWeek) _
            Or GrapeCity.Win.Editors.WeekFlags.FifthWeek) _
            Or GrapeCity.Win.Editors.WeekFlags.LastWeek), GrapeCity.Win.Editors.WeekFlags)), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Both, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), CType((((((GrapeCity.Win.Editors.WeekFlags.FirstWeek Or GrapeCity.Win.Editors.WeekFlags.SecondWeek) _
            Or GrapeCity.Win.Editors.WeekFlags.ThirdWeek) _
            Or GrapeCity.Win.Editors.WeekFlags.FourthWeek) _
            Or GrapeCity.Win.Editors.WeekFlags.FifthWeek) _
            Or GrapeCity.Win.Editors.WeekFlags.LastWeek), GrapeCity.Win.Editors.WeekFlags)))
        Me.GcDateSeikyuBi.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField3.Text = "年"
        DateLiteralField2.Text = "月"
        DateLiteralField1.Text = "日"
        Me.GcDateSeikyuBi.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField2, DateLiteralField3, DateMonthField2, DateLiteralField2, DateDayField2, DateLiteralField1})
        Me.GcDateSeikyuBi.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateSeikyuBi.Location = New System.Drawing.Point(101, 2)
        Me.GcDateSeikyuBi.Name = "GcDateSeikyuBi"
        Me.GcDateSeikyuBi.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateSeikyuBi.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.GcDateSeikyuBi.Size = New System.Drawing.Size(150, 24)
        Me.GcDateSeikyuBi.TabIndex = 1
        Me.GcDateSeikyuBi.Value = New Date(2010, 6, 14, 17, 43, 11, 0)
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'LabelDate
        '
        Me.LabelDate.AutoSize = True
        Me.LabelDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelDate.Location = New System.Drawing.Point(3, 7)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.Size = New System.Drawing.Size(97, 13)
        Me.LabelDate.TabIndex = 0
        Me.LabelDate.Text = "請求年月日："
        '
        'GroupOutKbn
        '
        Me.GroupOutKbn.Controls.Add(Me.CheckJisseki)
        Me.GroupOutKbn.Controls.Add(Me.CheckKeikaku)
        Me.GroupOutKbn.Controls.Add(Me.Label4)
        Me.GroupOutKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupOutKbn.Location = New System.Drawing.Point(435, 125)
        Me.GroupOutKbn.Name = "GroupOutKbn"
        Me.GroupOutKbn.Size = New System.Drawing.Size(210, 38)
        Me.GroupOutKbn.TabIndex = 11
        Me.GroupOutKbn.TabStop = False
        '
        'CheckJisseki
        '
        Me.CheckJisseki.AutoSize = True
        Me.CheckJisseki.Checked = True
        Me.CheckJisseki.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckJisseki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckJisseki.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckJisseki.Location = New System.Drawing.Point(144, 14)
        Me.CheckJisseki.Name = "CheckJisseki"
        Me.CheckJisseki.Size = New System.Drawing.Size(60, 16)
        Me.CheckJisseki.TabIndex = 2
        Me.CheckJisseki.Text = "実績欄"
        Me.CheckJisseki.UseVisualStyleBackColor = True
        '
        'CheckKeikaku
        '
        Me.CheckKeikaku.AutoSize = True
        Me.CheckKeikaku.Checked = True
        Me.CheckKeikaku.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckKeikaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckKeikaku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckKeikaku.Location = New System.Drawing.Point(78, 14)
        Me.CheckKeikaku.Name = "CheckKeikaku"
        Me.CheckKeikaku.Size = New System.Drawing.Size(60, 16)
        Me.CheckKeikaku.TabIndex = 1
        Me.CheckKeikaku.Text = "計画欄"
        Me.CheckKeikaku.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "出力区分"
        '
        'CheckSvcSyoumei
        '
        Me.CheckSvcSyoumei.AutoSize = True
        Me.CheckSvcSyoumei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckSvcSyoumei.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckSvcSyoumei.Location = New System.Drawing.Point(513, 65)
        Me.CheckSvcSyoumei.Name = "CheckSvcSyoumei"
        Me.CheckSvcSyoumei.Size = New System.Drawing.Size(132, 16)
        Me.CheckSvcSyoumei.TabIndex = 3
        Me.CheckSvcSyoumei.Text = "サービス提供証明書"
        Me.CheckSvcSyoumei.UseVisualStyleBackColor = True
        '
        'FormSelectPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(669, 700)
        Me.Controls.Add(Me.CheckSvcSyoumei)
        Me.Controls.Add(Me.GroupOutKbn)
        Me.Controls.Add(Me.PanelSeikyuBi)
        Me.Controls.Add(Me.FGridList)
        Me.Controls.Add(Me.GroupKagami)
        Me.Controls.Add(Me.LabelFileType)
        Me.Controls.Add(Me.ComboCityMei)
        Me.Controls.Add(Me.LabelCityCD)
        Me.Controls.Add(Me.LabelJigyoMei)
        Me.Controls.Add(Me.LabelJigyoCD)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormSelectPrint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "出力選択"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupKagami.ResumeLayout(False)
        Me.GroupKagami.PerformLayout()
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSeikyuBi.ResumeLayout(False)
        Me.PanelSeikyuBi.PerformLayout()
        CType(Me.GcDateSeikyuBi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupOutKbn.ResumeLayout(False)
        Me.GroupOutKbn.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TButtonPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonAllSelect As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonAllCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelJigyoCD As System.Windows.Forms.Label
    Friend WithEvents LabelJigyoMei As System.Windows.Forms.Label
    Friend WithEvents LabelCityCD As System.Windows.Forms.Label
    Friend WithEvents ComboCityMei As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFileType As System.Windows.Forms.Label
    Friend WithEvents GroupKagami As System.Windows.Forms.GroupBox
    Friend WithEvents RadioKagamiNashi As System.Windows.Forms.RadioButton
    Friend WithEvents RadioKagamiAri As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents FGridList As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents PanelSeikyuBi As System.Windows.Forms.Panel
    Friend WithEvents GcDateSeikyuBi As GrapeCity.Win.Editors.GcDate
    Friend WithEvents DropDownButton1 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents LabelDate As System.Windows.Forms.Label
    Friend WithEvents GroupOutKbn As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckJisseki As System.Windows.Forms.CheckBox
    Friend WithEvents CheckKeikaku As System.Windows.Forms.CheckBox
    Friend WithEvents CheckSvcSyoumei As System.Windows.Forms.CheckBox
End Class
