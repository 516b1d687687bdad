<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.ButtonBack = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonJAdd = New System.Windows.Forms.Button()
        Me.ButtonJReference = New System.Windows.Forms.Button()
        Me.ButtonJCorrect = New System.Windows.Forms.Button()
        Me.ButtonJDelete = New System.Windows.Forms.Button()
        Me.FGridJigyosya = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ButtonSAdd = New System.Windows.Forms.Button()
        Me.ButtonSCorrect = New System.Windows.Forms.Button()
        Me.ButtonSDelete = New System.Windows.Forms.Button()
        Me.FGridService = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel1.SuspendLayout()
        CType(Me.FGridJigyosya, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.FGridService, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonBack
        '
        Me.ButtonBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonBack.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonBack.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonBack.Location = New System.Drawing.Point(855, 633)
        Me.ButtonBack.Name = "ButtonBack"
        Me.ButtonBack.Size = New System.Drawing.Size(120, 35)
        Me.ButtonBack.TabIndex = 2
        Me.ButtonBack.Text = "戻る"
        Me.ButtonBack.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.ButtonJAdd)
        Me.Panel1.Controls.Add(Me.ButtonJReference)
        Me.Panel1.Controls.Add(Me.ButtonJCorrect)
        Me.Panel1.Controls.Add(Me.ButtonJDelete)
        Me.Panel1.Controls.Add(Me.FGridJigyosya)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Location = New System.Drawing.Point(22, 17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(954, 296)
        Me.Panel1.TabIndex = 0
        '
        'ButtonJAdd
        '
        Me.ButtonJAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonJAdd.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonJAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonJAdd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonJAdd.Location = New System.Drawing.Point(604, 257)
        Me.ButtonJAdd.Name = "ButtonJAdd"
        Me.ButtonJAdd.Size = New System.Drawing.Size(75, 25)
        Me.ButtonJAdd.TabIndex = 3
        Me.ButtonJAdd.Text = "新規作成"
        Me.ButtonJAdd.UseVisualStyleBackColor = False
        '
        'ButtonJReference
        '
        Me.ButtonJReference.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonJReference.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonJReference.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonJReference.Location = New System.Drawing.Point(685, 257)
        Me.ButtonJReference.Name = "ButtonJReference"
        Me.ButtonJReference.Size = New System.Drawing.Size(75, 25)
        Me.ButtonJReference.TabIndex = 4
        Me.ButtonJReference.Text = "参照作成"
        Me.ButtonJReference.UseVisualStyleBackColor = False
        '
        'ButtonJCorrect
        '
        Me.ButtonJCorrect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonJCorrect.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonJCorrect.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonJCorrect.Location = New System.Drawing.Point(766, 257)
        Me.ButtonJCorrect.Name = "ButtonJCorrect"
        Me.ButtonJCorrect.Size = New System.Drawing.Size(75, 25)
        Me.ButtonJCorrect.TabIndex = 5
        Me.ButtonJCorrect.Text = "変更"
        Me.ButtonJCorrect.UseVisualStyleBackColor = False
        '
        'ButtonJDelete
        '
        Me.ButtonJDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonJDelete.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonJDelete.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonJDelete.Location = New System.Drawing.Point(847, 257)
        Me.ButtonJDelete.Name = "ButtonJDelete"
        Me.ButtonJDelete.Size = New System.Drawing.Size(75, 25)
        Me.ButtonJDelete.TabIndex = 6
        Me.ButtonJDelete.Text = "削除"
        Me.ButtonJDelete.UseVisualStyleBackColor = False
        '
        'FGridJigyosya
        '
        Me.FGridJigyosya.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridJigyosya.AllowEditing = False
        Me.FGridJigyosya.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FGridJigyosya.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FGridJigyosya.ColumnInfo = resources.GetString("FGridJigyosya.ColumnInfo")
        Me.FGridJigyosya.ExtendLastCol = True
        Me.FGridJigyosya.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridJigyosya.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridJigyosya.Location = New System.Drawing.Point(27, 45)
        Me.FGridJigyosya.Name = "FGridJigyosya"
        Me.FGridJigyosya.Rows.DefaultSize = 16
        Me.FGridJigyosya.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridJigyosya.Size = New System.Drawing.Size(895, 202)
        Me.FGridJigyosya.StyleInfo = resources.GetString("FGridJigyosya.StyleInfo")
        Me.FGridJigyosya.TabIndex = 2
        Me.FGridJigyosya.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(77, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "事業者"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(954, 296)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.RectangleShape2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RectangleShape2.BorderWidth = 2
        Me.RectangleShape2.CornerRadius = 5
        Me.RectangleShape2.Enabled = False
        Me.RectangleShape2.Location = New System.Drawing.Point(37, 2)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(140, 27)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RectangleShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RectangleShape1.BorderWidth = 2
        Me.RectangleShape1.CornerRadius = 10
        Me.RectangleShape1.Enabled = False
        Me.RectangleShape1.Location = New System.Drawing.Point(2, 14)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(950, 280)
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.ButtonSAdd)
        Me.Panel2.Controls.Add(Me.ButtonSCorrect)
        Me.Panel2.Controls.Add(Me.ButtonSDelete)
        Me.Panel2.Controls.Add(Me.FGridService)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.ShapeContainer3)
        Me.Panel2.Location = New System.Drawing.Point(22, 336)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(954, 274)
        Me.Panel2.TabIndex = 1
        '
        'ButtonSAdd
        '
        Me.ButtonSAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSAdd.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSAdd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSAdd.Location = New System.Drawing.Point(685, 235)
        Me.ButtonSAdd.Name = "ButtonSAdd"
        Me.ButtonSAdd.Size = New System.Drawing.Size(75, 25)
        Me.ButtonSAdd.TabIndex = 3
        Me.ButtonSAdd.Text = "新規作成"
        Me.ButtonSAdd.UseVisualStyleBackColor = False
        '
        'ButtonSCorrect
        '
        Me.ButtonSCorrect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSCorrect.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSCorrect.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSCorrect.Location = New System.Drawing.Point(766, 235)
        Me.ButtonSCorrect.Name = "ButtonSCorrect"
        Me.ButtonSCorrect.Size = New System.Drawing.Size(75, 25)
        Me.ButtonSCorrect.TabIndex = 4
        Me.ButtonSCorrect.Text = "変更"
        Me.ButtonSCorrect.UseVisualStyleBackColor = False
        '
        'ButtonSDelete
        '
        Me.ButtonSDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSDelete.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSDelete.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSDelete.Location = New System.Drawing.Point(847, 235)
        Me.ButtonSDelete.Name = "ButtonSDelete"
        Me.ButtonSDelete.Size = New System.Drawing.Size(75, 25)
        Me.ButtonSDelete.TabIndex = 5
        Me.ButtonSDelete.Text = "削除"
        Me.ButtonSDelete.UseVisualStyleBackColor = False
        '
        'FGridService
        '
        Me.FGridService.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridService.AllowEditing = False
        Me.FGridService.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FGridService.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FGridService.ColumnInfo = resources.GetString("FGridService.ColumnInfo")
        Me.FGridService.ExtendLastCol = True
        Me.FGridService.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridService.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridService.Location = New System.Drawing.Point(27, 45)
        Me.FGridService.Name = "FGridService"
        Me.FGridService.Rows.DefaultSize = 16
        Me.FGridService.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridService.Size = New System.Drawing.Size(895, 180)
        Me.FGridService.StyleInfo = resources.GetString("FGridService.StyleInfo")
        Me.FGridService.TabIndex = 2
        Me.FGridService.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(55, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "サービス内容"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4, Me.RectangleShape3})
        Me.ShapeContainer3.Size = New System.Drawing.Size(954, 274)
        Me.ShapeContainer3.TabIndex = 0
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape4.BorderColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape4.BorderWidth = 2
        Me.RectangleShape4.CornerRadius = 5
        Me.RectangleShape4.Enabled = False
        Me.RectangleShape4.Location = New System.Drawing.Point(37, 2)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(140, 27)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RectangleShape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RectangleShape3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape3.BorderColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape3.BorderWidth = 2
        Me.RectangleShape3.CornerRadius = 10
        Me.RectangleShape3.Enabled = False
        Me.RectangleShape3.Location = New System.Drawing.Point(2, 14)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(950, 258)
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonBack)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.FGridJigyosya, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.FGridService, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonBack As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonJAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonJReference As System.Windows.Forms.Button
    Friend WithEvents ButtonJCorrect As System.Windows.Forms.Button
    Friend WithEvents ButtonJDelete As System.Windows.Forms.Button
    Friend WithEvents FGridJigyosya As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ButtonSAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonSCorrect As System.Windows.Forms.Button
    Friend WithEvents ButtonSDelete As System.Windows.Forms.Button
    Friend WithEvents FGridService As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
