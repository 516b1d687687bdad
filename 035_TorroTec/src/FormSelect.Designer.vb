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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DateYearField2 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField3 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSelect))
        Me.FGridList = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ButtonShow = New System.Windows.Forms.Button()
        Me.GcDateSvcMonth = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.SpinButton1 = New GrapeCity.Win.Editors.SpinButton()
        Me.LabelJigyoMei = New System.Windows.Forms.Label()
        Me.LabelJigyoCD = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonInput = New System.Windows.Forms.Button()
        Me.ButtonEnd = New System.Windows.Forms.Button()
        Me.GroupType = New System.Windows.Forms.GroupBox()
        Me.RadioType99 = New System.Windows.Forms.RadioButton()
        Me.RadioType6 = New System.Windows.Forms.RadioButton()
        Me.RadioType3 = New System.Windows.Forms.RadioButton()
        Me.RadioType2 = New System.Windows.Forms.RadioButton()
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateSvcMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupType.SuspendLayout()
        Me.SuspendLayout()
        '
        'FGridList
        '
        Me.FGridList.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridList.AllowEditing = False
        Me.FGridList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FGridList.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FGridList.ColumnInfo = resources.GetString("FGridList.ColumnInfo")
        Me.FGridList.ExtendLastCol = True
        Me.FGridList.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridList.Location = New System.Drawing.Point(20, 170)
        Me.FGridList.Name = "FGridList"
        Me.FGridList.Rows.Count = 33
        Me.FGridList.Rows.DefaultSize = 16
        Me.FGridList.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridList.Size = New System.Drawing.Size(875, 468)
        Me.FGridList.StyleInfo = resources.GetString("FGridList.StyleInfo")
        Me.FGridList.TabIndex = 18
        '
        'ButtonShow
        '
        Me.ButtonShow.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonShow.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonShow.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonShow.Location = New System.Drawing.Point(338, 126)
        Me.ButtonShow.Name = "ButtonShow"
        Me.ButtonShow.Size = New System.Drawing.Size(152, 32)
        Me.ButtonShow.TabIndex = 17
        Me.ButtonShow.Text = "表示"
        Me.ButtonShow.UseVisualStyleBackColor = False
        '
        'GcDateSvcMonth
        '
        Me.GcDateSvcMonth.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateSvcMonth.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GcDateSvcMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateSvcMonth.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateSvcMonth.DefaultActiveField = DateMonthField3
        Me.GcDateSvcMonth.DropDown.AllowDrop = False
        Me.GcDateSvcMonth.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField2.Text = "年"
        DateLiteralField1.Text = "月"
        Me.GcDateSvcMonth.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField2, DateLiteralField2, DateMonthField3, DateLiteralField1})
        Me.GcDateSvcMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateSvcMonth.Location = New System.Drawing.Point(188, 130)
        Me.GcDateSvcMonth.Name = "GcDateSvcMonth"
        Me.GcDateSvcMonth.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateSvcMonth.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.SpinButton1})
        Me.GcDateSvcMonth.Size = New System.Drawing.Size(131, 24)
        Me.GcDateSvcMonth.TabIndex = 16
        Me.GcDateSvcMonth.Value = Nothing
        '
        'SpinButton1
        '
        Me.SpinButton1.Name = "SpinButton1"
        '
        'LabelJigyoMei
        '
        Me.LabelJigyoMei.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelJigyoMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoMei.Location = New System.Drawing.Point(294, 20)
        Me.LabelJigyoMei.Name = "LabelJigyoMei"
        Me.LabelJigyoMei.Size = New System.Drawing.Size(520, 24)
        Me.LabelJigyoMei.TabIndex = 14
        Me.LabelJigyoMei.Text = "あいうえおかきくけこさしすせそたちつてとなにぬねのはひふへほ"
        Me.LabelJigyoMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelJigyoCD
        '
        Me.LabelJigyoCD.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelJigyoCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoCD.Location = New System.Drawing.Point(188, 20)
        Me.LabelJigyoCD.Name = "LabelJigyoCD"
        Me.LabelJigyoCD.Size = New System.Drawing.Size(100, 24)
        Me.LabelJigyoCD.TabIndex = 13
        Me.LabelJigyoCD.Text = "1234567890"
        Me.LabelJigyoCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(70, 135)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "サービス年月："
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(70, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "事業者　　　："
        '
        'ButtonInput
        '
        Me.ButtonInput.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonInput.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonInput.Location = New System.Drawing.Point(20, 649)
        Me.ButtonInput.Name = "ButtonInput"
        Me.ButtonInput.Size = New System.Drawing.Size(705, 32)
        Me.ButtonInput.TabIndex = 19
        Me.ButtonInput.Text = "入　　　力"
        Me.ButtonInput.UseVisualStyleBackColor = False
        '
        'ButtonEnd
        '
        Me.ButtonEnd.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonEnd.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEnd.Location = New System.Drawing.Point(743, 649)
        Me.ButtonEnd.Name = "ButtonEnd"
        Me.ButtonEnd.Size = New System.Drawing.Size(152, 32)
        Me.ButtonEnd.TabIndex = 20
        Me.ButtonEnd.Text = "戻　る"
        Me.ButtonEnd.UseVisualStyleBackColor = False
        '
        'GroupType
        '
        Me.GroupType.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupType.Controls.Add(Me.RadioType99)
        Me.GroupType.Controls.Add(Me.RadioType6)
        Me.GroupType.Controls.Add(Me.RadioType3)
        Me.GroupType.Controls.Add(Me.RadioType2)
        Me.GroupType.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupType.Location = New System.Drawing.Point(73, 47)
        Me.GroupType.Name = "GroupType"
        Me.GroupType.Size = New System.Drawing.Size(741, 68)
        Me.GroupType.TabIndex = 26
        Me.GroupType.TabStop = False
        '
        'RadioType99
        '
        Me.RadioType99.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioType99.BackColor = System.Drawing.SystemColors.Control
        Me.RadioType99.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioType99.Location = New System.Drawing.Point(524, 14)
        Me.RadioType99.Name = "RadioType99"
        Me.RadioType99.Size = New System.Drawing.Size(130, 45)
        Me.RadioType99.TabIndex = 29
        Me.RadioType99.TabStop = True
        Me.RadioType99.Text = "地域生活支援"
        Me.RadioType99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioType99.UseVisualStyleBackColor = False
        '
        'RadioType6
        '
        Me.RadioType6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioType6.BackColor = System.Drawing.SystemColors.Control
        Me.RadioType6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioType6.Location = New System.Drawing.Point(388, 14)
        Me.RadioType6.Name = "RadioType6"
        Me.RadioType6.Size = New System.Drawing.Size(130, 45)
        Me.RadioType6.TabIndex = 28
        Me.RadioType6.TabStop = True
        Me.RadioType6.Text = "様式６" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（基準該当）"
        Me.RadioType6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioType6.UseVisualStyleBackColor = False
        '
        'RadioType3
        '
        Me.RadioType3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioType3.BackColor = System.Drawing.SystemColors.Control
        Me.RadioType3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioType3.Location = New System.Drawing.Point(251, 14)
        Me.RadioType3.Name = "RadioType3"
        Me.RadioType3.Size = New System.Drawing.Size(130, 45)
        Me.RadioType3.TabIndex = 27
        Me.RadioType3.TabStop = True
        Me.RadioType3.Text = "様式３" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（31・33のみ）"
        Me.RadioType3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioType3.UseVisualStyleBackColor = False
        '
        'RadioType2
        '
        Me.RadioType2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioType2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioType2.Checked = True
        Me.RadioType2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioType2.Location = New System.Drawing.Point(115, 14)
        Me.RadioType2.Name = "RadioType2"
        Me.RadioType2.Size = New System.Drawing.Size(130, 45)
        Me.RadioType2.TabIndex = 26
        Me.RadioType2.TabStop = True
        Me.RadioType2.Text = "様式２" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（31・33以外）"
        Me.RadioType2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioType2.UseVisualStyleBackColor = False
        '
        'FormSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(912, 693)
        Me.Controls.Add(Me.GroupType)
        Me.Controls.Add(Me.ButtonEnd)
        Me.Controls.Add(Me.ButtonInput)
        Me.Controls.Add(Me.FGridList)
        Me.Controls.Add(Me.ButtonShow)
        Me.Controls.Add(Me.GcDateSvcMonth)
        Me.Controls.Add(Me.LabelJigyoMei)
        Me.Controls.Add(Me.LabelJigyoCD)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(920, 720)
        Me.Name = "FormSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "請求入力利用者選択"
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateSvcMonth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupType.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FGridList As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ButtonShow As System.Windows.Forms.Button
    Friend WithEvents GcDateSvcMonth As GrapeCity.Win.Editors.GcDate
    Friend WithEvents SpinButton1 As GrapeCity.Win.Editors.SpinButton
    Friend WithEvents LabelJigyoMei As System.Windows.Forms.Label
    Friend WithEvents LabelJigyoCD As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonInput As System.Windows.Forms.Button
    Friend WithEvents ButtonEnd As System.Windows.Forms.Button
    Friend WithEvents GroupType As System.Windows.Forms.GroupBox
    Friend WithEvents RadioType99 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioType6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioType3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioType2 As System.Windows.Forms.RadioButton
End Class
