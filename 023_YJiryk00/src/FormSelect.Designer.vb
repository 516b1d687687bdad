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
        Me.components = New System.ComponentModel.Container()
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateYearField1 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSelect))
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateYearField2 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField6 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField5 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField3 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateYearField3 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.ComboJigyoMei = New System.Windows.Forms.ComboBox()
        Me.LabelJigyoCD = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GcDateSvcFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.SpinButton1 = New GrapeCity.Win.Editors.SpinButton()
        Me.ButtonShow = New System.Windows.Forms.Button()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TButtonNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonChange = New System.Windows.Forms.ToolStripButton()
        Me.TButtonDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonPreview = New System.Windows.Forms.ToolStripButton()
        Me.TButtonPrint = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonAllSelect = New System.Windows.Forms.ToolStripButton()
        Me.TButtonAllCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonEnd = New System.Windows.Forms.ToolStripButton()
        Me.FGridList = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.GcDateHakkouDay = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton()
        Me.ComboCityMei = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelCityCD = New System.Windows.Forms.Label()
        Me.GcDateSvcTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.SpinButton2 = New GrapeCity.Win.Editors.SpinButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.GcDateSvcFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateHakkouDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateSvcTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboJigyoMei
        '
        Me.ComboJigyoMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboJigyoMei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboJigyoMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboJigyoMei.FormattingEnabled = True
        Me.ComboJigyoMei.Location = New System.Drawing.Point(275, 65)
        Me.ComboJigyoMei.Name = "ComboJigyoMei"
        Me.ComboJigyoMei.Size = New System.Drawing.Size(520, 23)
        Me.ComboJigyoMei.TabIndex = 3
        '
        'LabelJigyoCD
        '
        Me.LabelJigyoCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoCD.Location = New System.Drawing.Point(169, 65)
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
        Me.Label3.Location = New System.Drawing.Point(21, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "サービス利用期間："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(21, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(142, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "市町村　　　　　："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "事業者　　　　　："
        '
        'GcDateSvcFrom
        '
        Me.GcDateSvcFrom.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateSvcFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateSvcFrom.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateSvcFrom.DefaultActiveField = DateMonthField1
        Me.GcDateSvcFrom.DropDown.AllowDrop = False
        Me.GcDateSvcFrom.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField1.Text = "年"
        DateLiteralField2.Text = "月"
        Me.GcDateSvcFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField1, DateLiteralField1, DateMonthField1, DateLiteralField2})
        Me.GcDateSvcFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateSvcFrom.Location = New System.Drawing.Point(169, 125)
        Me.GcDateSvcFrom.Name = "GcDateSvcFrom"
        Me.GcDateSvcFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateSvcFrom.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.SpinButton1})
        Me.GcDateSvcFrom.Size = New System.Drawing.Size(131, 24)
        Me.GcDateSvcFrom.TabIndex = 8
        Me.GcDateSvcFrom.Value = New Date(2011, 2, 3, 0, 0, 0, 0)
        '
        'SpinButton1
        '
        Me.SpinButton1.Name = "SpinButton1"
        '
        'ButtonShow
        '
        Me.ButtonShow.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonShow.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonShow.Location = New System.Drawing.Point(518, 147)
        Me.ButtonShow.Name = "ButtonShow"
        Me.ButtonShow.Size = New System.Drawing.Size(152, 32)
        Me.ButtonShow.TabIndex = 13
        Me.ButtonShow.Text = "表示"
        Me.ButtonShow.UseVisualStyleBackColor = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStrip1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TButtonNew, Me.ToolStripSeparator3, Me.TButtonChange, Me.TButtonDelete, Me.ToolStripSeparator4, Me.TButtonPreview, Me.TButtonPrint, Me.ToolStripSeparator2, Me.TButtonAllSelect, Me.TButtonAllCancel, Me.ToolStripSeparator1, Me.TButtonEnd})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1002, 53)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TButtonNew
        '
        Me.TButtonNew.AutoSize = False
        Me.TButtonNew.AutoToolTip = False
        Me.TButtonNew.Image = CType(resources.GetObject("TButtonNew.Image"), System.Drawing.Image)
        Me.TButtonNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonNew.Name = "TButtonNew"
        Me.TButtonNew.Size = New System.Drawing.Size(60, 50)
        Me.TButtonNew.Text = "新規"
        Me.TButtonNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonNew.ToolTipText = "証明書を新規に作成します"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 53)
        '
        'TButtonChange
        '
        Me.TButtonChange.AutoSize = False
        Me.TButtonChange.AutoToolTip = False
        Me.TButtonChange.Image = CType(resources.GetObject("TButtonChange.Image"), System.Drawing.Image)
        Me.TButtonChange.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonChange.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonChange.Name = "TButtonChange"
        Me.TButtonChange.Size = New System.Drawing.Size(60, 50)
        Me.TButtonChange.Text = "変更"
        Me.TButtonChange.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonChange.ToolTipText = "選択された受給者の証明書を変更します"
        '
        'TButtonDelete
        '
        Me.TButtonDelete.AutoSize = False
        Me.TButtonDelete.AutoToolTip = False
        Me.TButtonDelete.Image = CType(resources.GetObject("TButtonDelete.Image"), System.Drawing.Image)
        Me.TButtonDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TButtonDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TButtonDelete.Name = "TButtonDelete"
        Me.TButtonDelete.Size = New System.Drawing.Size(60, 50)
        Me.TButtonDelete.Text = "削除"
        Me.TButtonDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonDelete.ToolTipText = "選択された受給者の証明書を削除します"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 53)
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
        Me.TButtonPreview.ToolTipText = "選択された受給者の証明書をプレビュー表示します"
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
        Me.TButtonPrint.ToolTipText = "選択された受給者の証明書を印刷します"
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
        Me.TButtonEnd.Text = "戻る"
        Me.TButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TButtonEnd.ToolTipText = "前の画面へ戻ります"
        '
        'FGridList
        '
        Me.FGridList.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FGridList.BackColor = System.Drawing.Color.Lavender
        Me.FGridList.ColumnInfo = resources.GetString("FGridList.ColumnInfo")
        Me.FGridList.ExtendLastCol = True
        Me.FGridList.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridList.Location = New System.Drawing.Point(24, 189)
        Me.FGridList.Name = "FGridList"
        Me.FGridList.Rows.Count = 30
        Me.FGridList.Rows.DefaultSize = 16
        Me.FGridList.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridList.Size = New System.Drawing.Size(965, 483)
        Me.FGridList.StyleInfo = resources.GetString("FGridList.StyleInfo")
        Me.FGridList.TabIndex = 15
        '
        'GcDateHakkouDay
        '
        Me.GcDateHakkouDay.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateHakkouDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateHakkouDay.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateHakkouDay.DefaultActiveField = DateDayField1
        Me.GcDateHakkouDay.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateHakkouDay.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateHakkouDay.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateHakkouDay.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateHakkouDay.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateHakkouDay.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateHakkouDay.DropDownCalendar.ShowTodayMark = False
        Me.GcDateHakkouDay.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.Flat, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateHakkouDay.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateHakkouDay.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.[True], New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.Auto, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.Auto, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.Auto, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.Auto, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.Auto, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.[True], New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateHakkouDay.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField6.Text = "年"
        DateLiteralField4.Text = "月"
        DateLiteralField5.Text = "日"
        Me.GcDateHakkouDay.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField2, DateLiteralField6, DateMonthField2, DateLiteralField4, DateDayField1, DateLiteralField5})
        Me.GcDateHakkouDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateHakkouDay.Location = New System.Drawing.Point(169, 155)
        Me.GcDateHakkouDay.Name = "GcDateHakkouDay"
        Me.GcDateHakkouDay.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateHakkouDay.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.GcDateHakkouDay.Size = New System.Drawing.Size(146, 24)
        Me.GcDateHakkouDay.TabIndex = 12
        Me.GcDateHakkouDay.Value = New Date(2010, 12, 27, 0, 0, 0, 0)
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'ComboCityMei
        '
        Me.ComboCityMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboCityMei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCityMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboCityMei.FormattingEnabled = True
        Me.ComboCityMei.Location = New System.Drawing.Point(243, 96)
        Me.ComboCityMei.Name = "ComboCityMei"
        Me.ComboCityMei.Size = New System.Drawing.Size(245, 23)
        Me.ComboCityMei.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "発行年月日　　　："
        '
        'LabelCityCD
        '
        Me.LabelCityCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelCityCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCityCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCityCD.Location = New System.Drawing.Point(169, 96)
        Me.LabelCityCD.Name = "LabelCityCD"
        Me.LabelCityCD.Size = New System.Drawing.Size(68, 24)
        Me.LabelCityCD.TabIndex = 5
        Me.LabelCityCD.Text = "123456"
        Me.LabelCityCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GcDateSvcTo
        '
        Me.GcDateSvcTo.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateSvcTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateSvcTo.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateSvcTo.DefaultActiveField = DateMonthField3
        Me.GcDateSvcTo.DropDown.AllowDrop = False
        Me.GcDateSvcTo.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField3.Text = "年"
        DateLiteralField7.Text = "月"
        Me.GcDateSvcTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField3, DateLiteralField3, DateMonthField3, DateLiteralField7})
        Me.GcDateSvcTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateSvcTo.Location = New System.Drawing.Point(357, 125)
        Me.GcDateSvcTo.Name = "GcDateSvcTo"
        Me.GcDateSvcTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateSvcTo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.SpinButton2})
        Me.GcDateSvcTo.Size = New System.Drawing.Size(131, 24)
        Me.GcDateSvcTo.TabIndex = 10
        Me.GcDateSvcTo.Value = New Date(2010, 12, 27, 0, 0, 0, 0)
        '
        'SpinButton2
        '
        Me.SpinButton2.Name = "SpinButton2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(318, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "～"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(700, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(275, 12)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "項目名をクリックすると並べ替えることができます"
        '
        'FormSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GcDateSvcTo)
        Me.Controls.Add(Me.LabelCityCD)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboCityMei)
        Me.Controls.Add(Me.GcDateHakkouDay)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.FGridList)
        Me.Controls.Add(Me.ButtonShow)
        Me.Controls.Add(Me.GcDateSvcFrom)
        Me.Controls.Add(Me.ComboJigyoMei)
        Me.Controls.Add(Me.LabelJigyoCD)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "医療費控除証明書作成"
        CType(Me.GcDateSvcFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateHakkouDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateSvcTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboJigyoMei As System.Windows.Forms.ComboBox
    Friend WithEvents LabelJigyoCD As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GcDateSvcFrom As GrapeCity.Win.Editors.GcDate
    Friend WithEvents SpinButton1 As GrapeCity.Win.Editors.SpinButton
    Friend WithEvents ButtonShow As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TButtonPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonAllSelect As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonAllCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonEnd As System.Windows.Forms.ToolStripButton
    Friend WithEvents FGridList As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents GcDateHakkouDay As GrapeCity.Win.Editors.GcDate
    Friend WithEvents DropDownButton2 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ComboCityMei As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelCityCD As System.Windows.Forms.Label
    Friend WithEvents GcDateSvcTo As GrapeCity.Win.Editors.GcDate
    Friend WithEvents SpinButton2 As GrapeCity.Win.Editors.SpinButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TButtonNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonChange As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
End Class
