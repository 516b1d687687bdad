<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBackUp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBackUp))
        Me.RadioBackUp = New System.Windows.Forms.RadioButton
        Me.RadioReStore = New System.Windows.Forms.RadioButton
        Me.LabelSetumei = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelSousa = New System.Windows.Forms.Label
        Me.TextComment = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ButtonPath = New System.Windows.Forms.Button
        Me.LabelPath = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.LabelChuui = New System.Windows.Forms.Label
        Me.ButtonJikkou = New System.Windows.Forms.Button
        Me.ButtonEnd = New System.Windows.Forms.Button
        Me.LabelShinkou = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadioBackUp
        '
        Me.RadioBackUp.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioBackUp.BackColor = System.Drawing.SystemColors.Control
        Me.RadioBackUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Bold), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioBackUp.Location = New System.Drawing.Point(12, 12)
        Me.RadioBackUp.Name = "RadioBackUp"
        Me.RadioBackUp.Size = New System.Drawing.Size(180, 60)
        Me.RadioBackUp.TabIndex = 0
        Me.RadioBackUp.Text = "バックアップ"
        Me.RadioBackUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioBackUp.UseVisualStyleBackColor = False
        '
        'RadioReStore
        '
        Me.RadioReStore.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioReStore.BackColor = System.Drawing.SystemColors.Control
        Me.RadioReStore.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Bold), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioReStore.Location = New System.Drawing.Point(312, 12)
        Me.RadioReStore.Name = "RadioReStore"
        Me.RadioReStore.Size = New System.Drawing.Size(180, 60)
        Me.RadioReStore.TabIndex = 1
        Me.RadioReStore.Text = "リストア"
        Me.RadioReStore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioReStore.UseVisualStyleBackColor = False
        '
        'LabelSetumei
        '
        Me.LabelSetumei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSetumei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSetumei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSetumei.Location = New System.Drawing.Point(12, 85)
        Me.LabelSetumei.Name = "LabelSetumei"
        Me.LabelSetumei.Size = New System.Drawing.Size(480, 30)
        Me.LabelSetumei.TabIndex = 2
        Me.LabelSetumei.Text = "　説明"
        Me.LabelSetumei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelSousa)
        Me.GroupBox1.Controls.Add(Me.TextComment)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ButtonPath)
        Me.GroupBox1.Controls.Add(Me.LabelPath)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 118)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 121)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'LabelSousa
        '
        Me.LabelSousa.AutoSize = True
        Me.LabelSousa.ForeColor = System.Drawing.Color.Blue
        Me.LabelSousa.Location = New System.Drawing.Point(10, 15)
        Me.LabelSousa.Name = "LabelSousa"
        Me.LabelSousa.Size = New System.Drawing.Size(249, 12)
        Me.LabelSousa.TabIndex = 0
        Me.LabelSousa.Text = "バックアップデータのある場所を指定してください"
        '
        'TextComment
        '
        Me.TextComment.BackColor = System.Drawing.SystemColors.Window
        Me.TextComment.Location = New System.Drawing.Point(134, 72)
        Me.TextComment.MaxLength = 20
        Me.TextComment.Name = "TextComment"
        Me.TextComment.Size = New System.Drawing.Size(250, 19)
        Me.TextComment.TabIndex = 4
        Me.TextComment.Text = "あいうえおかきくけこさしすせそたちつてと"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Purple
        Me.Label5.Location = New System.Drawing.Point(134, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(268, 12)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "※入力するとバックアップフォルダ名に付加されます"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "コメント（２０文字以内）"
        '
        'ButtonPath
        '
        Me.ButtonPath.Location = New System.Drawing.Point(390, 35)
        Me.ButtonPath.Name = "ButtonPath"
        Me.ButtonPath.Size = New System.Drawing.Size(75, 23)
        Me.ButtonPath.TabIndex = 2
        Me.ButtonPath.Text = "参照"
        Me.ButtonPath.UseVisualStyleBackColor = True
        '
        'LabelPath
        '
        Me.LabelPath.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelPath.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPath.Location = New System.Drawing.Point(10, 36)
        Me.LabelPath.Name = "LabelPath"
        Me.LabelPath.Size = New System.Drawing.Size(374, 21)
        Me.LabelPath.TabIndex = 1
        Me.LabelPath.Text = "D:\支援費バックアップ\YD200904(V110)"
        Me.LabelPath.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 317)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(504, 21)
        Me.ProgressBar1.TabIndex = 7
        Me.ProgressBar1.Value = 10
        '
        'LabelChuui
        '
        Me.LabelChuui.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelChuui.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelChuui.Location = New System.Drawing.Point(20, 252)
        Me.LabelChuui.Name = "LabelChuui"
        Me.LabelChuui.Size = New System.Drawing.Size(225, 45)
        Me.LabelChuui.TabIndex = 4
        Me.LabelChuui.Text = "注）フロッピーディスクにバックアップを取ることはできません。操作は慎重に行ってください。"
        '
        'ButtonJikkou
        '
        Me.ButtonJikkou.Location = New System.Drawing.Point(277, 262)
        Me.ButtonJikkou.Name = "ButtonJikkou"
        Me.ButtonJikkou.Size = New System.Drawing.Size(100, 35)
        Me.ButtonJikkou.TabIndex = 5
        Me.ButtonJikkou.Text = "実行"
        Me.ButtonJikkou.UseVisualStyleBackColor = True
        '
        'ButtonEnd
        '
        Me.ButtonEnd.Location = New System.Drawing.Point(392, 262)
        Me.ButtonEnd.Name = "ButtonEnd"
        Me.ButtonEnd.Size = New System.Drawing.Size(100, 35)
        Me.ButtonEnd.TabIndex = 6
        Me.ButtonEnd.Text = "終了"
        Me.ButtonEnd.UseVisualStyleBackColor = True
        '
        'LabelShinkou
        '
        Me.LabelShinkou.AutoSize = True
        Me.LabelShinkou.Location = New System.Drawing.Point(10, 302)
        Me.LabelShinkou.Name = "LabelShinkou"
        Me.LabelShinkou.Size = New System.Drawing.Size(120, 12)
        Me.LabelShinkou.TabIndex = 8
        Me.LabelShinkou.Text = "バックアップ中です・・・"
        '
        'FormBackUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(504, 338)
        Me.Controls.Add(Me.LabelShinkou)
        Me.Controls.Add(Me.ButtonEnd)
        Me.Controls.Add(Me.ButtonJikkou)
        Me.Controls.Add(Me.LabelChuui)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LabelSetumei)
        Me.Controls.Add(Me.RadioReStore)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.RadioBackUp)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormBackUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "バックアップツール"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioBackUp As System.Windows.Forms.RadioButton
    Friend WithEvents RadioReStore As System.Windows.Forms.RadioButton
    Friend WithEvents LabelSetumei As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents LabelPath As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonPath As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelChuui As System.Windows.Forms.Label
    Friend WithEvents ButtonJikkou As System.Windows.Forms.Button
    Friend WithEvents ButtonEnd As System.Windows.Forms.Button
    Friend WithEvents TextComment As System.Windows.Forms.TextBox
    Friend WithEvents LabelSousa As System.Windows.Forms.Label
    Friend WithEvents LabelShinkou As System.Windows.Forms.Label
End Class
