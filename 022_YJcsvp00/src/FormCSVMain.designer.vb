<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormCSVMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim YearField1 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim MonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCSVMain))
        Me.LabelJigyoMei = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GcDateMonth = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.SpinButton1 = New GrapeCity.Win.Editors.SpinButton()
        Me.ButtonList = New System.Windows.Forms.Button()
        Me.GroupFileType = New System.Windows.Forms.GroupBox()
        Me.CheckKeikaku = New System.Windows.Forms.CheckBox()
        Me.CheckFutan = New System.Windows.Forms.CheckBox()
        Me.CheckJisseki = New System.Windows.Forms.CheckBox()
        Me.CheckJogen = New System.Windows.Forms.CheckBox()
        Me.CheckSeikyu = New System.Windows.Forms.CheckBox()
        Me.FGridCSVList = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ButtonAllSelect = New System.Windows.Forms.Button()
        Me.ButtonAllCancel = New System.Windows.Forms.Button()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.ButtonOther = New System.Windows.Forms.Button()
        Me.ButtonCopy = New System.Windows.Forms.Button()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.ButtonEnd = New System.Windows.Forms.Button()
        Me.LabelJigyoCD = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.GcDateMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupFileType.SuspendLayout()
        CType(Me.FGridCSVList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelJigyoMei
        '
        Me.LabelJigyoMei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelJigyoMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoMei.Location = New System.Drawing.Point(192, 17)
        Me.LabelJigyoMei.Name = "LabelJigyoMei"
        Me.LabelJigyoMei.Size = New System.Drawing.Size(794, 26)
        Me.LabelJigyoMei.TabIndex = 2
        Me.LabelJigyoMei.Text = "あいうえおかきくけこさしすせそたちつてとなにぬねのはひふへほ"
        Me.LabelJigyoMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(123, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "ＣＳＶ作成年月："
        '
        'GcDateMonth
        '
        Me.GcDateMonth.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateMonth.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateMonth.DefaultActiveField = MonthField1
        Me.GcDateMonth.DropDown.AllowDrop = False
        Me.GcDateMonth.EditMode = GrapeCity.Win.Editors.EditMode.InsertModeActive
        DateLiteralField1.Text = "年"
        DateLiteralField2.Text = "月"
        Me.GcDateMonth.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {YearField1, DateLiteralField1, MonthField1, DateLiteralField2})
        Me.GcDateMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateMonth.Location = New System.Drawing.Point(145, 72)
        Me.GcDateMonth.Name = "GcDateMonth"
        Me.GcDateMonth.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateMonth.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.SpinButton1})
        Me.GcDateMonth.Size = New System.Drawing.Size(131, 28)
        Me.GcDateMonth.TabIndex = 4
        Me.GcDateMonth.Value = New Date(CType(0, Long))
        '
        'SpinButton1
        '
        Me.SpinButton1.Name = "SpinButton1"
        '
        'ButtonList
        '
        Me.ButtonList.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonList.Location = New System.Drawing.Point(282, 69)
        Me.ButtonList.Name = "ButtonList"
        Me.ButtonList.Size = New System.Drawing.Size(100, 33)
        Me.ButtonList.TabIndex = 5
        Me.ButtonList.Text = "表示"
        Me.ButtonList.UseVisualStyleBackColor = False
        '
        'GroupFileType
        '
        Me.GroupFileType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupFileType.Controls.Add(Me.CheckKeikaku)
        Me.GroupFileType.Controls.Add(Me.CheckFutan)
        Me.GroupFileType.Controls.Add(Me.CheckJisseki)
        Me.GroupFileType.Controls.Add(Me.CheckJogen)
        Me.GroupFileType.Controls.Add(Me.CheckSeikyu)
        Me.GroupFileType.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupFileType.ForeColor = System.Drawing.Color.Navy
        Me.GroupFileType.Location = New System.Drawing.Point(431, 54)
        Me.GroupFileType.Name = "GroupFileType"
        Me.GroupFileType.Size = New System.Drawing.Size(555, 60)
        Me.GroupFileType.TabIndex = 6
        Me.GroupFileType.TabStop = False
        Me.GroupFileType.Text = "＜表示ファイル種別＞"
        '
        'CheckKeikaku
        '
        Me.CheckKeikaku.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckKeikaku.BackColor = System.Drawing.Color.LightCyan
        Me.CheckKeikaku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckKeikaku.Location = New System.Drawing.Point(119, 18)
        Me.CheckKeikaku.Name = "CheckKeikaku"
        Me.CheckKeikaku.Size = New System.Drawing.Size(100, 33)
        Me.CheckKeikaku.TabIndex = 1
        Me.CheckKeikaku.Tag = "K"
        Me.CheckKeikaku.Text = "計画作成費" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請求書"
        Me.CheckKeikaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckKeikaku.UseVisualStyleBackColor = False
        '
        'CheckFutan
        '
        Me.CheckFutan.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckFutan.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CheckFutan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckFutan.Location = New System.Drawing.Point(437, 18)
        Me.CheckFutan.Name = "CheckFutan"
        Me.CheckFutan.Size = New System.Drawing.Size(100, 33)
        Me.CheckFutan.TabIndex = 4
        Me.CheckFutan.Tag = "F"
        Me.CheckFutan.Text = "利用者負担額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "一覧表"
        Me.CheckFutan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckFutan.UseVisualStyleBackColor = False
        '
        'CheckJisseki
        '
        Me.CheckJisseki.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckJisseki.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CheckJisseki.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckJisseki.Location = New System.Drawing.Point(331, 18)
        Me.CheckJisseki.Name = "CheckJisseki"
        Me.CheckJisseki.Size = New System.Drawing.Size(100, 33)
        Me.CheckJisseki.TabIndex = 3
        Me.CheckJisseki.Tag = "J"
        Me.CheckJisseki.Text = "実績記録票"
        Me.CheckJisseki.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckJisseki.UseVisualStyleBackColor = False
        '
        'CheckJogen
        '
        Me.CheckJogen.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckJogen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckJogen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckJogen.Location = New System.Drawing.Point(225, 18)
        Me.CheckJogen.Name = "CheckJogen"
        Me.CheckJogen.Size = New System.Drawing.Size(100, 33)
        Me.CheckJogen.TabIndex = 2
        Me.CheckJogen.Tag = "R"
        Me.CheckJogen.Text = "上限額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "管理結果票"
        Me.CheckJogen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckJogen.UseVisualStyleBackColor = False
        '
        'CheckSeikyu
        '
        Me.CheckSeikyu.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckSeikyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckSeikyu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckSeikyu.Location = New System.Drawing.Point(13, 18)
        Me.CheckSeikyu.Name = "CheckSeikyu"
        Me.CheckSeikyu.Size = New System.Drawing.Size(100, 33)
        Me.CheckSeikyu.TabIndex = 0
        Me.CheckSeikyu.Tag = "S"
        Me.CheckSeikyu.Text = "給付費" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請求書"
        Me.CheckSeikyu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckSeikyu.UseVisualStyleBackColor = False
        '
        'FGridCSVList
        '
        Me.FGridCSVList.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridCSVList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FGridCSVList.ColumnInfo = resources.GetString("FGridCSVList.ColumnInfo")
        Me.FGridCSVList.ExtendLastCol = True
        Me.FGridCSVList.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridCSVList.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridCSVList.Location = New System.Drawing.Point(16, 124)
        Me.FGridCSVList.Name = "FGridCSVList"
        Me.FGridCSVList.Rows.DefaultSize = 19
        Me.FGridCSVList.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.FGridCSVList.Size = New System.Drawing.Size(970, 445)
        Me.FGridCSVList.StyleInfo = resources.GetString("FGridCSVList.StyleInfo")
        Me.FGridCSVList.TabIndex = 7
        '
        'ButtonAllSelect
        '
        Me.ButtonAllSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonAllSelect.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAllSelect.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAllSelect.Location = New System.Drawing.Point(16, 575)
        Me.ButtonAllSelect.Name = "ButtonAllSelect"
        Me.ButtonAllSelect.Size = New System.Drawing.Size(80, 23)
        Me.ButtonAllSelect.TabIndex = 8
        Me.ButtonAllSelect.Text = "すべて選択"
        Me.ButtonAllSelect.UseVisualStyleBackColor = False
        '
        'ButtonAllCancel
        '
        Me.ButtonAllCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonAllCancel.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAllCancel.Location = New System.Drawing.Point(102, 575)
        Me.ButtonAllCancel.Name = "ButtonAllCancel"
        Me.ButtonAllCancel.Size = New System.Drawing.Size(80, 23)
        Me.ButtonAllCancel.TabIndex = 9
        Me.ButtonAllCancel.Text = "すべて解除"
        Me.ButtonAllCancel.UseVisualStyleBackColor = False
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonPrint.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPrint.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonPrint.Location = New System.Drawing.Point(16, 625)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(120, 45)
        Me.ButtonPrint.TabIndex = 11
        Me.ButtonPrint.Text = "印　　刷"
        Me.ButtonPrint.UseVisualStyleBackColor = False
        '
        'ButtonOther
        '
        Me.ButtonOther.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonOther.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonOther.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonOther.Location = New System.Drawing.Point(142, 625)
        Me.ButtonOther.Name = "ButtonOther"
        Me.ButtonOther.Size = New System.Drawing.Size(120, 45)
        Me.ButtonOther.TabIndex = 12
        Me.ButtonOther.Text = "その他CSV"
        Me.ButtonOther.UseVisualStyleBackColor = False
        '
        'ButtonCopy
        '
        Me.ButtonCopy.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonCopy.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonCopy.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCopy.Location = New System.Drawing.Point(446, 625)
        Me.ButtonCopy.Name = "ButtonCopy"
        Me.ButtonCopy.Size = New System.Drawing.Size(120, 45)
        Me.ButtonCopy.TabIndex = 13
        Me.ButtonCopy.Text = "コ　ピ　ー"
        Me.ButtonCopy.UseVisualStyleBackColor = False
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonDelete.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDelete.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDelete.Location = New System.Drawing.Point(571, 625)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(120, 45)
        Me.ButtonDelete.TabIndex = 14
        Me.ButtonDelete.Text = "削　　除"
        Me.ButtonDelete.UseVisualStyleBackColor = False
        '
        'ButtonEnd
        '
        Me.ButtonEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonEnd.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonEnd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEnd.Location = New System.Drawing.Point(866, 625)
        Me.ButtonEnd.Name = "ButtonEnd"
        Me.ButtonEnd.Size = New System.Drawing.Size(120, 45)
        Me.ButtonEnd.TabIndex = 15
        Me.ButtonEnd.Text = "戻　　る"
        Me.ButtonEnd.UseVisualStyleBackColor = False
        '
        'LabelJigyoCD
        '
        Me.LabelJigyoCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoCD.Location = New System.Drawing.Point(88, 17)
        Me.LabelJigyoCD.Name = "LabelJigyoCD"
        Me.LabelJigyoCD.Size = New System.Drawing.Size(98, 26)
        Me.LabelJigyoCD.TabIndex = 1
        Me.LabelJigyoCD.Text = "1234567890"
        Me.LabelJigyoCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "事業者："
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(188, 579)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(270, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "（チェックは「コピー」「削除」のみ使用します）"
        '
        'FormCSVMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelJigyoCD)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonEnd)
        Me.Controls.Add(Me.ButtonDelete)
        Me.Controls.Add(Me.ButtonCopy)
        Me.Controls.Add(Me.ButtonOther)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.ButtonAllCancel)
        Me.Controls.Add(Me.ButtonAllSelect)
        Me.Controls.Add(Me.FGridCSVList)
        Me.Controls.Add(Me.GroupFileType)
        Me.Controls.Add(Me.ButtonList)
        Me.Controls.Add(Me.GcDateMonth)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LabelJigyoMei)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormCSVMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "国保連請求ＣＳＶ選択"
        CType(Me.GcDateMonth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupFileType.ResumeLayout(False)
        CType(Me.FGridCSVList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelJigyoMei As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GcDateMonth As GrapeCity.Win.Editors.GcDate
    Friend WithEvents ButtonList As System.Windows.Forms.Button
    Friend WithEvents GroupFileType As System.Windows.Forms.GroupBox
    Friend WithEvents FGridCSVList As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ButtonAllSelect As System.Windows.Forms.Button
    Friend WithEvents ButtonAllCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents ButtonOther As System.Windows.Forms.Button
    Friend WithEvents ButtonCopy As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents ButtonEnd As System.Windows.Forms.Button
    Friend WithEvents LabelJigyoCD As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SpinButton1 As GrapeCity.Win.Editors.SpinButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckFutan As System.Windows.Forms.CheckBox
    Friend WithEvents CheckJisseki As System.Windows.Forms.CheckBox
    Friend WithEvents CheckJogen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckSeikyu As System.Windows.Forms.CheckBox
    Friend WithEvents CheckKeikaku As System.Windows.Forms.CheckBox
End Class
