<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormService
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormService))
        Me.FGridService = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.ButtonAllSelect = New System.Windows.Forms.Button
        Me.ButtonClear = New System.Windows.Forms.Button
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        CType(Me.FGridService, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FGridService
        '
        Me.FGridService.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridService.AllowEditing = False
        Me.FGridService.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.FGridService.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridService.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FGridService.ColumnInfo = "2,0,0,0,0,80,Columns:0{Width:40;Caption:""ｺｰﾄﾞ"";Style:""DataType:System.String;TextAlign" & _
            ":CenterCenter;"";}" & vbTab & "1{Width:180;Caption:""サービス種類"";Style:""DataType:System.String;TextAlign:" & _
            "LeftCenter;"";}" & vbTab
        Me.FGridService.ExtendLastCol = True
        Me.FGridService.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridService.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridService.Location = New System.Drawing.Point(12, 12)
        Me.FGridService.Name = "FGridService"
        Me.FGridService.Rows.Count = 10
        Me.FGridService.Rows.DefaultSize = 16
        Me.FGridService.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FGridService.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
        Me.FGridService.Size = New System.Drawing.Size(258, 165)
        Me.FGridService.StyleInfo = resources.GetString("FGridService.StyleInfo")
        Me.FGridService.TabIndex = 0
        '
        'ButtonAllSelect
        '
        Me.ButtonAllSelect.Location = New System.Drawing.Point(280, 12)
        Me.ButtonAllSelect.Name = "ButtonAllSelect"
        Me.ButtonAllSelect.Size = New System.Drawing.Size(86, 34)
        Me.ButtonAllSelect.TabIndex = 1
        Me.ButtonAllSelect.Text = "すべて選択"
        Me.ButtonAllSelect.UseVisualStyleBackColor = True
        '
        'ButtonClear
        '
        Me.ButtonClear.Location = New System.Drawing.Point(280, 52)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Size = New System.Drawing.Size(86, 34)
        Me.ButtonClear.TabIndex = 2
        Me.ButtonClear.Text = "クリア"
        Me.ButtonClear.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonOK.Location = New System.Drawing.Point(12, 189)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(258, 34)
        Me.ButtonOK.TabIndex = 3
        Me.ButtonOK.Text = "決　　　　　定"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(280, 189)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(86, 34)
        Me.ButtonCancel.TabIndex = 4
        Me.ButtonCancel.Text = "キャンセル"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'FormService
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(378, 235)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonClear)
        Me.Controls.Add(Me.ButtonAllSelect)
        Me.Controls.Add(Me.FGridService)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormService"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "取込サービス選択"
        CType(Me.FGridService, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FGridService As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ButtonAllSelect As System.Windows.Forms.Button
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
