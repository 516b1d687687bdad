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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.FGridMain = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GcTextCityCD = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextCityName = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextPostCD = New GrapeCity.Win.Editors.GcTextBox()
        Me.GcTextAddress = New GrapeCity.Win.Editors.GcTextBox()
        Me.ComboRoundType = New System.Windows.Forms.ComboBox()
        Me.CheckJoseiAdd = New System.Windows.Forms.CheckBox()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.TButtonAdd = New System.Windows.Forms.ToolStripButton()
        Me.TButtonCorrect = New System.Windows.Forms.ToolStripButton()
        Me.TButtonDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonSave = New System.Windows.Forms.ToolStripButton()
        Me.TButtonCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonEnd = New System.Windows.Forms.ToolStripButton()
        CType(Me.FGridMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextCityCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextCityName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextPostCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'FGridMain
        '
        Me.FGridMain.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridMain.AllowEditing = False
        Me.FGridMain.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.FGridMain.BackColor = System.Drawing.Color.LightCyan
        Me.FGridMain.ColumnInfo = resources.GetString("FGridMain.ColumnInfo")
        Me.FGridMain.ExtendLastCol = True
        Me.FGridMain.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridMain.Location = New System.Drawing.Point(20, 65)
        Me.FGridMain.Name = "FGridMain"
        Me.FGridMain.Rows.DefaultSize = 16
        Me.FGridMain.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridMain.Size = New System.Drawing.Size(750, 322)
        Me.FGridMain.StyleInfo = resources.GetString("FGridMain.StyleInfo")
        Me.FGridMain.TabIndex = 1
        '
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 412)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 12)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "市町村コード"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 445)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "市町村名"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 478)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "郵便番号"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 511)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "住所"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 544)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "端数処理"
        '
        'GcTextCityCD
        '
        Me.GcTextCityCD.AllowSpace = GrapeCity.Win.Editors.AllowSpace.None
        Me.GcTextCityCD.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GcTextCityCD.AutoConvert = False
        Me.GcTextCityCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextCityCD.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextCityCD.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextCityCD.DropDown.AllowDrop = False
        Me.GcTextCityCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextCityCD.Format = "9"
        Me.GcTextCityCD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.GcTextCityCD.Location = New System.Drawing.Point(116, 408)
        Me.GcTextCityCD.MaxLength = 6
        Me.GcTextCityCD.Name = "GcTextCityCD"
        Me.GcTextCityCD.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextCityCD.Size = New System.Drawing.Size(50, 20)
        Me.GcTextCityCD.TabIndex = 2
        '
        'GcTextCityName
        '
        Me.GcTextCityName.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GcTextCityName.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextCityName.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextCityName.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextCityName.DropDown.AllowDrop = False
        Me.GcTextCityName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextCityName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextCityName.Location = New System.Drawing.Point(116, 441)
        Me.GcTextCityName.MaxLength = 20
        Me.GcTextCityName.Name = "GcTextCityName"
        Me.GcTextCityName.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextCityName.Size = New System.Drawing.Size(250, 20)
        Me.GcTextCityName.TabIndex = 3
        '
        'GcTextPostCD
        '
        Me.GcTextPostCD.AllowSpace = GrapeCity.Win.Editors.AllowSpace.None
        Me.GcTextPostCD.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GcTextPostCD.AutoConvert = False
        Me.GcTextPostCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextPostCD.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextPostCD.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextPostCD.DropDown.AllowDrop = False
        Me.GcTextPostCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextPostCD.Format = "9"
        Me.GcTextPostCD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.GcTextPostCD.Location = New System.Drawing.Point(116, 474)
        Me.GcTextPostCD.MaxLength = 7
        Me.GcTextPostCD.Name = "GcTextPostCD"
        Me.GcTextPostCD.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextPostCD.Size = New System.Drawing.Size(60, 20)
        Me.GcTextPostCD.TabIndex = 4
        '
        'GcTextAddress
        '
        Me.GcTextAddress.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GcTextAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextAddress.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.GcTextAddress.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextAddress.DropDown.AllowDrop = False
        Me.GcTextAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GcTextAddress.Location = New System.Drawing.Point(116, 507)
        Me.GcTextAddress.MaxLength = 60
        Me.GcTextAddress.Name = "GcTextAddress"
        Me.GcTextAddress.Padding = New System.Windows.Forms.Padding(3, 1, 1, 1)
        Me.GcTextAddress.Size = New System.Drawing.Size(495, 20)
        Me.GcTextAddress.TabIndex = 5
        '
        'ComboRoundType
        '
        Me.ComboRoundType.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ComboRoundType.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboRoundType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRoundType.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboRoundType.Location = New System.Drawing.Point(116, 540)
        Me.ComboRoundType.Name = "ComboRoundType"
        Me.ComboRoundType.Size = New System.Drawing.Size(100, 20)
        Me.ComboRoundType.TabIndex = 6
        '
        'CheckJoseiAdd
        '
        Me.CheckJoseiAdd.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CheckJoseiAdd.AutoSize = True
        Me.CheckJoseiAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.CheckJoseiAdd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckJoseiAdd.Location = New System.Drawing.Point(240, 543)
        Me.CheckJoseiAdd.Name = "CheckJoseiAdd"
        Me.CheckJoseiAdd.Size = New System.Drawing.Size(200, 16)
        Me.CheckJoseiAdd.TabIndex = 7
        Me.CheckJoseiAdd.Text = "請求書の請求点数に助成分を加算"
        Me.CheckJoseiAdd.UseVisualStyleBackColor = False
        'ToolStripMain
        '
        Me.ToolStripMain.AutoSize = False
        Me.ToolStripMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStripMain.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TButtonAdd, Me.TButtonCorrect, Me.TButtonDelete, Me.ToolStripSeparator1, Me.TButtonSave, Me.TButtonCancel, Me.ToolStripSeparator2, Me.TButtonEnd})
        Me.ToolStripMain.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.ShowItemToolTips = False
        Me.ToolStripMain.Size = New System.Drawing.Size(792, 53)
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
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(792, 589)
        Me.Controls.Add(Me.ToolStripMain)
        Me.Controls.Add(Me.CheckJoseiAdd)
        Me.Controls.Add(Me.ComboRoundType)
        Me.Controls.Add(Me.GcTextAddress)
        Me.Controls.Add(Me.GcTextPostCD)
        Me.Controls.Add(Me.GcTextCityName)
        Me.Controls.Add(Me.GcTextCityCD)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FGridMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(800, 616)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.FGridMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextCityCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextCityName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextPostCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FGridMain As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GcTextCityCD As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextCityName As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextPostCD As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcTextAddress As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents ComboRoundType As System.Windows.Forms.ComboBox
    Friend WithEvents CheckJoseiAdd As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripMain As System.Windows.Forms.ToolStrip
    Friend WithEvents TButtonAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonCorrect As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonEnd As System.Windows.Forms.ToolStripButton

End Class
