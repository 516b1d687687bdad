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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSelect))
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateYearField1 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Me.FGridList = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ButtonShow = New System.Windows.Forms.Button()
        Me.GcDateSvcMonth = New GrapeCity.Win.Editors.GcDate(components)
        Me.SpinButton1 = New GrapeCity.Win.Editors.SpinButton()
        Me.LabelJigyoCD = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonInput = New System.Windows.Forms.Button()
        Me.ButtonEnd = New System.Windows.Forms.Button()
        Me.ComboSvcJigyoMei = New System.Windows.Forms.ComboBox()
        Me.LabelSvcSyuruiMei = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateSvcMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FGridList
        '
        Me.FGridList.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FGridList.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FGridList.ColumnInfo = resources.GetString("FGridList.ColumnInfo")
        Me.FGridList.ExtendLastCol = True
        Me.FGridList.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridList.Location = New System.Drawing.Point(20, 133)
        Me.FGridList.Name = "FGridList"
        Me.FGridList.Rows.DefaultSize = 16
        Me.FGridList.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridList.Size = New System.Drawing.Size(965, 499)
        Me.FGridList.StyleInfo = resources.GetString("FGridList.StyleInfo")
        Me.FGridList.TabIndex = 11
        '
        'ButtonShow
        '
        Me.ButtonShow.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonShow.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonShow.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonShow.Location = New System.Drawing.Point(292, 86)
        Me.ButtonShow.Name = "ButtonShow"
        Me.ButtonShow.Size = New System.Drawing.Size(199, 32)
        Me.ButtonShow.TabIndex = 7
        Me.ButtonShow.Text = "表示"
        Me.ButtonShow.UseVisualStyleBackColor = False
        '
        'GcDateSvcMonth
        '
        Me.GcDateSvcMonth.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateSvcMonth.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GcDateSvcMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateSvcMonth.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateSvcMonth.DefaultActiveField = DateMonthField1
        Me.GcDateSvcMonth.DropDown.AllowDrop = False
        Me.GcDateSvcMonth.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField1.Text = "年"
        DateLiteralField2.Text = "月"
        Me.GcDateSvcMonth.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField1, DateLiteralField1, DateMonthField1, DateLiteralField2})
        Me.GcDateSvcMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateSvcMonth.Location = New System.Drawing.Point(141, 90)
        Me.GcDateSvcMonth.Name = "GcDateSvcMonth"
        Me.GcDateSvcMonth.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateSvcMonth.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.SpinButton1})
        Me.GcDateSvcMonth.Size = New System.Drawing.Size(131, 24)
        Me.GcDateSvcMonth.TabIndex = 6
        Me.GcDateSvcMonth.Value = Nothing
        '
        'SpinButton1
        '
        Me.SpinButton1.Name = "SpinButton1"
        '
        'LabelJigyoCD
        '
        Me.LabelJigyoCD.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelJigyoCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoCD.Location = New System.Drawing.Point(141, 20)
        Me.LabelJigyoCD.Name = "LabelJigyoCD"
        Me.LabelJigyoCD.Size = New System.Drawing.Size(100, 24)
        Me.LabelJigyoCD.TabIndex = 1
        Me.LabelJigyoCD.Text = "1234567890"
        Me.LabelJigyoCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "サービス年月："
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "事業者　　　："
        '
        'ButtonInput
        '
        Me.ButtonInput.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonInput.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonInput.Location = New System.Drawing.Point(20, 649)
        Me.ButtonInput.Name = "ButtonInput"
        Me.ButtonInput.Size = New System.Drawing.Size(797, 32)
        Me.ButtonInput.TabIndex = 12
        Me.ButtonInput.Text = "入　　　力"
        Me.ButtonInput.UseVisualStyleBackColor = False
        '
        'ButtonEnd
        '
        Me.ButtonEnd.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonEnd.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEnd.Location = New System.Drawing.Point(833, 649)
        Me.ButtonEnd.Name = "ButtonEnd"
        Me.ButtonEnd.Size = New System.Drawing.Size(152, 32)
        Me.ButtonEnd.TabIndex = 13
        Me.ButtonEnd.Text = "戻　る"
        Me.ButtonEnd.UseVisualStyleBackColor = False
        '
        'ComboSvcJigyoMei
        '
        Me.ComboSvcJigyoMei.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ComboSvcJigyoMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboSvcJigyoMei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSvcJigyoMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboSvcJigyoMei.FormattingEnabled = True
        Me.ComboSvcJigyoMei.Location = New System.Drawing.Point(247, 20)
        Me.ComboSvcJigyoMei.Name = "ComboSvcJigyoMei"
        Me.ComboSvcJigyoMei.Size = New System.Drawing.Size(520, 24)
        Me.ComboSvcJigyoMei.TabIndex = 2
        '
        'LabelSvcSyuruiMei
        '
        Me.LabelSvcSyuruiMei.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelSvcSyuruiMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSvcSyuruiMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSvcSyuruiMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSvcSyuruiMei.Location = New System.Drawing.Point(141, 55)
        Me.LabelSvcSyuruiMei.Name = "LabelSvcSyuruiMei"
        Me.LabelSvcSyuruiMei.Size = New System.Drawing.Size(226, 24)
        Me.LabelSvcSyuruiMei.TabIndex = 4
        Me.LabelSvcSyuruiMei.Text = "あいうえおかきくけこさし"
        Me.LabelSvcSyuruiMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(23, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "サービス種類："
        '
        'FormSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.ComboSvcJigyoMei)
        Me.Controls.Add(Me.LabelSvcSyuruiMei)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ButtonEnd)
        Me.Controls.Add(Me.ButtonInput)
        Me.Controls.Add(Me.FGridList)
        Me.Controls.Add(Me.ButtonShow)
        Me.Controls.Add(Me.GcDateSvcMonth)
        Me.Controls.Add(Me.LabelJigyoCD)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "サービス入力利用者選択"
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateSvcMonth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FGridList As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ButtonShow As System.Windows.Forms.Button
    Friend WithEvents GcDateSvcMonth As GrapeCity.Win.Editors.GcDate
    Friend WithEvents SpinButton1 As GrapeCity.Win.Editors.SpinButton
    Friend WithEvents LabelJigyoCD As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonInput As System.Windows.Forms.Button
    Friend WithEvents ButtonEnd As System.Windows.Forms.Button
    Friend WithEvents ComboSvcJigyoMei As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSvcSyuruiMei As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
