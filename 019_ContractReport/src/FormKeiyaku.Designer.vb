<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FormKeiyaku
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
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateYearField1 As GrapeCity.Win.Editors.Fields.DateYearField
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormKeiyaku))
        DateDayField1 = New GrapeCity.Win.Editors.Fields.DateDayField
        DateYearField1 = New GrapeCity.Win.Editors.Fields.DateYearField
        DateLiteralField1 = New GrapeCity.Win.Editors.Fields.DateLiteralField
        DateMonthField1 = New GrapeCity.Win.Editors.Fields.DateMonthField
        DateLiteralField2 = New GrapeCity.Win.Editors.Fields.DateLiteralField
        DateLiteralField3 = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Me.LabelJigyoMei = New System.Windows.Forms.Label
        Me.LabelJigyoCD = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonShow = New System.Windows.Forms.Button
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TButtonPreview = New System.Windows.Forms.ToolStripButton
        Me.TButtonPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TButtonAllSelect = New System.Windows.Forms.ToolStripButton
        Me.TButtonAllCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TButtonEnd = New System.Windows.Forms.ToolStripButton
        Me.FGridList = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.GcDateHoukokuBi = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton
        Me.ComboCityMei = New System.Windows.Forms.ComboBox
        Me.LabelCityCD = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioAllKeiyaku = New System.Windows.Forms.RadioButton
        Me.RadioMiSakusei = New System.Windows.Forms.RadioButton
        Me.ToolStrip1.SuspendLayout()
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateHoukokuBi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelJigyoMei
        '
        Me.LabelJigyoMei.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelJigyoMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoMei.Location = New System.Drawing.Point(279, 70)
        Me.LabelJigyoMei.Name = "LabelJigyoMei"
        Me.LabelJigyoMei.Size = New System.Drawing.Size(520, 24)
        Me.LabelJigyoMei.TabIndex = 3
        Me.LabelJigyoMei.Text = "あいうえおかきくけこさしすせそたちつてとなにぬねのはひふへほ"
        Me.LabelJigyoMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelJigyoCD
        '
        Me.LabelJigyoCD.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelJigyoCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoCD.Location = New System.Drawing.Point(173, 70)
        Me.LabelJigyoCD.Name = "LabelJigyoCD"
        Me.LabelJigyoCD.Size = New System.Drawing.Size(100, 24)
        Me.LabelJigyoCD.TabIndex = 2
        Me.LabelJigyoCD.Text = "1234567890"
        Me.LabelJigyoCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(70, 140)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "報告年月日："
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(70, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "市町村　　："
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(70, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "事業者　　："
        '
        'ButtonShow
        '
        Me.ButtonShow.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonShow.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonShow.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonShow.Location = New System.Drawing.Point(338, 129)
        Me.ButtonShow.Name = "ButtonShow"
        Me.ButtonShow.Size = New System.Drawing.Size(152, 32)
        Me.ButtonShow.TabIndex = 10
        Me.ButtonShow.Text = "表示"
        Me.ButtonShow.UseVisualStyleBackColor = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStrip1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TButtonPreview, Me.TButtonPrint, Me.ToolStripSeparator1, Me.TButtonAllSelect, Me.TButtonAllCancel, Me.ToolStripSeparator2, Me.TButtonEnd})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1002, 53)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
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
        Me.TButtonPreview.ToolTipText = "選択された受給者の契約報告書をプレビュー表示します"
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
        Me.TButtonPrint.ToolTipText = "選択された受給者の契約報告書を印刷します"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 53)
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 53)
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
        Me.FGridList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FGridList.BackColor = System.Drawing.Color.White
        Me.FGridList.ColumnInfo = resources.GetString("FGridList.ColumnInfo")
        Me.FGridList.ExtendLastCol = True
        Me.FGridList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridList.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.FGridList.Location = New System.Drawing.Point(20, 170)
        Me.FGridList.Name = "FGridList"
        Me.FGridList.Rows.DefaultSize = 16
        Me.FGridList.Size = New System.Drawing.Size(965, 511)
        Me.FGridList.StyleInfo = resources.GetString("FGridList.StyleInfo")
        Me.FGridList.TabIndex = 11
        '
        'GcDateHoukokuBi
        '
        Me.GcDateHoukokuBi.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GcDateHoukokuBi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateHoukokuBi.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateHoukokuBi.DefaultActiveField = DateDayField1
        '
        'GcDateHoukokuBi.DropDownCalendar
        '
        Me.GcDateHoukokuBi.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateHoukokuBi.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.[Default], System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateHoukokuBi.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateHoukokuBi.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateHoukokuBi.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.[Default], System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateHoukokuBi.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.[Default], System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateHoukokuBi.DropDownCalendar.ShowTodayMark = False
        Me.GcDateHoukokuBi.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.[Default], System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateHoukokuBi.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateHoukokuBi.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Fore, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.[Default], New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.[Default], New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.[Default], New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.[Default], New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.[Default], New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Fore, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateHoukokuBi.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        DateDayField1.Text = ""
        DateYearField1.Text = ""
        DateLiteralField1.Text = "年"
        DateMonthField1.Text = ""
        DateLiteralField2.Text = "月"
        DateLiteralField3.Text = "日"
        Me.GcDateHoukokuBi.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField1, DateLiteralField1, DateMonthField1, DateLiteralField2, DateDayField1, DateLiteralField3})
        Me.GcDateHoukokuBi.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateHoukokuBi.Location = New System.Drawing.Point(173, 135)
        Me.GcDateHoukokuBi.Name = "GcDateHoukokuBi"
        Me.GcDateHoukokuBi.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateHoukokuBi.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.GcDateHoukokuBi.Size = New System.Drawing.Size(146, 24)
        Me.GcDateHoukokuBi.TabIndex = 9
        Me.GcDateHoukokuBi.Value = New Date(2010, 6, 14, 17, 43, 11, 0)
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'ComboCityMei
        '
        Me.ComboCityMei.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ComboCityMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboCityMei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCityMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboCityMei.FormattingEnabled = True
        Me.ComboCityMei.Location = New System.Drawing.Point(245, 100)
        Me.ComboCityMei.Name = "ComboCityMei"
        Me.ComboCityMei.Size = New System.Drawing.Size(245, 24)
        Me.ComboCityMei.TabIndex = 6
        '
        'LabelCityCD
        '
        Me.LabelCityCD.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelCityCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelCityCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCityCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCityCD.Location = New System.Drawing.Point(173, 100)
        Me.LabelCityCD.Name = "LabelCityCD"
        Me.LabelCityCD.Size = New System.Drawing.Size(66, 24)
        Me.LabelCityCD.TabIndex = 5
        Me.LabelCityCD.Text = "123456"
        Me.LabelCityCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.Controls.Add(Me.RadioAllKeiyaku)
        Me.GroupBox1.Controls.Add(Me.RadioMiSakusei)
        Me.GroupBox1.Location = New System.Drawing.Point(512, 118)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(426, 43)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        '
        'RadioAllKeiyaku
        '
        Me.RadioAllKeiyaku.AutoSize = True
        Me.RadioAllKeiyaku.ForeColor = System.Drawing.Color.Blue
        Me.RadioAllKeiyaku.Location = New System.Drawing.Point(211, 17)
        Me.RadioAllKeiyaku.Name = "RadioAllKeiyaku"
        Me.RadioAllKeiyaku.Size = New System.Drawing.Size(196, 16)
        Me.RadioAllKeiyaku.TabIndex = 1
        Me.RadioAllKeiyaku.Text = "すべての契約を表示（過去２年分）"
        Me.RadioAllKeiyaku.UseVisualStyleBackColor = True
        '
        'RadioMiSakusei
        '
        Me.RadioMiSakusei.AutoSize = True
        Me.RadioMiSakusei.Checked = True
        Me.RadioMiSakusei.ForeColor = System.Drawing.Color.Blue
        Me.RadioMiSakusei.Location = New System.Drawing.Point(15, 17)
        Me.RadioMiSakusei.Name = "RadioMiSakusei"
        Me.RadioMiSakusei.Size = New System.Drawing.Size(179, 16)
        Me.RadioMiSakusei.TabIndex = 0
        Me.RadioMiSakusei.TabStop = True
        Me.RadioMiSakusei.Text = "報告書未作成の契約のみ表示"
        Me.RadioMiSakusei.UseVisualStyleBackColor = True
        '
        'FormKeiyaku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ComboCityMei)
        Me.Controls.Add(Me.LabelCityCD)
        Me.Controls.Add(Me.GcDateHoukokuBi)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.FGridList)
        Me.Controls.Add(Me.ButtonShow)
        Me.Controls.Add(Me.LabelJigyoMei)
        Me.Controls.Add(Me.LabelJigyoCD)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormKeiyaku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "契約報告書作成"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateHoukokuBi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelJigyoMei As System.Windows.Forms.Label
    Friend WithEvents LabelJigyoCD As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonShow As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonAllSelect As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonAllCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonEnd As System.Windows.Forms.ToolStripButton
    Friend WithEvents FGridList As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents GcDateHoukokuBi As GrapeCity.Win.Editors.GcDate
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents ComboCityMei As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCityCD As System.Windows.Forms.Label
    Friend WithEvents TButtonPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioAllKeiyaku As System.Windows.Forms.RadioButton
    Friend WithEvents RadioMiSakusei As System.Windows.Forms.RadioButton
End Class
