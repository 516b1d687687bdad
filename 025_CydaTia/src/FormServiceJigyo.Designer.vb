<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormServiceJigyo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormServiceJigyo))
        Me.FGridJigyo = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.ButtonBack = New System.Windows.Forms.Button
        Me.ButtonSelect = New System.Windows.Forms.Button
        CType(Me.FGridJigyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FGridJigyo
        '
        Me.FGridJigyo.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridJigyo.AllowEditing = False
        Me.FGridJigyo.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridJigyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FGridJigyo.ColumnInfo = resources.GetString("FGridJigyo.ColumnInfo")
        Me.FGridJigyo.ExtendLastCol = True
        Me.FGridJigyo.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridJigyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridJigyo.Location = New System.Drawing.Point(13, 12)
        Me.FGridJigyo.Name = "FGridJigyo"
        '
        'FGridJigyo.Rows
        '
        Me.FGridJigyo.Rows.DefaultSize = 16
        Me.FGridJigyo.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
        Me.FGridJigyo.Size = New System.Drawing.Size(380, 212)
        Me.FGridJigyo.StyleInfo = resources.GetString("FGridJigyo.StyleInfo")
        Me.FGridJigyo.TabIndex = 2
        Me.FGridJigyo.TabStop = False
        '
        'ButtonBack
        '
        Me.ButtonBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonBack.Location = New System.Drawing.Point(293, 230)
        Me.ButtonBack.Name = "ButtonBack"
        Me.ButtonBack.Size = New System.Drawing.Size(100, 30)
        Me.ButtonBack.TabIndex = 1
        Me.ButtonBack.Text = "閉じる"
        Me.ButtonBack.UseVisualStyleBackColor = True
        '
        'ButtonSelect
        '
        Me.ButtonSelect.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonSelect.Location = New System.Drawing.Point(187, 230)
        Me.ButtonSelect.Name = "ButtonSelect"
        Me.ButtonSelect.Size = New System.Drawing.Size(100, 30)
        Me.ButtonSelect.TabIndex = 0
        Me.ButtonSelect.Text = "選択"
        Me.ButtonSelect.UseVisualStyleBackColor = True
        '
        'FormServiceJigyo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 270)
        Me.Controls.Add(Me.ButtonSelect)
        Me.Controls.Add(Me.ButtonBack)
        Me.Controls.Add(Me.FGridJigyo)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormServiceJigyo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormServiceJigyo"
        CType(Me.FGridJigyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FGridJigyo As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ButtonBack As System.Windows.Forms.Button
    Friend WithEvents ButtonSelect As System.Windows.Forms.Button
End Class
