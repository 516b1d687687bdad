<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDetail))
        Me.FGridService = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.GroupToday = New System.Windows.Forms.GroupBox
        Me.LabelSeikyuTd = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LabelRiyoFutanTd = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelSvcGakuTd = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupNextDay = New System.Windows.Forms.GroupBox
        Me.LabelSeikyuNd = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabelRiyoFutanNd = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelSvcGakuNd = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        CType(Me.FGridService, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupToday.SuspendLayout()
        Me.GroupNextDay.SuspendLayout()
        Me.SuspendLayout()
        '
        'FGridService
        '
        Me.FGridService.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridService.AllowEditing = False
        Me.FGridService.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.FGridService.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridService.BackColor = System.Drawing.Color.LightCyan
        Me.FGridService.ColumnInfo = resources.GetString("FGridService.ColumnInfo")
        Me.FGridService.ExtendLastCol = True
        Me.FGridService.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridService.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridService.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.FGridService.Location = New System.Drawing.Point(12, 12)
        Me.FGridService.Name = "FGridService"
        Me.FGridService.Rows.DefaultSize = 16
        Me.FGridService.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FGridService.Size = New System.Drawing.Size(582, 148)
        Me.FGridService.StyleInfo = resources.GetString("FGridService.StyleInfo")
        Me.FGridService.TabIndex = 0
        '
        'GroupToday
        '
        Me.GroupToday.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.GroupToday.Controls.Add(Me.LabelSeikyuTd)
        Me.GroupToday.Controls.Add(Me.Label3)
        Me.GroupToday.Controls.Add(Me.LabelRiyoFutanTd)
        Me.GroupToday.Controls.Add(Me.Label2)
        Me.GroupToday.Controls.Add(Me.LabelSvcGakuTd)
        Me.GroupToday.Controls.Add(Me.Label1)
        Me.GroupToday.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupToday.ForeColor = System.Drawing.Color.Blue
        Me.GroupToday.Location = New System.Drawing.Point(12, 170)
        Me.GroupToday.Name = "GroupToday"
        Me.GroupToday.Size = New System.Drawing.Size(200, 100)
        Me.GroupToday.TabIndex = 1
        Me.GroupToday.TabStop = False
        Me.GroupToday.Text = "10/25日分"
        '
        'LabelSeikyuTd
        '
        Me.LabelSeikyuTd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSeikyuTd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSeikyuTd.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSeikyuTd.ForeColor = System.Drawing.Color.Maroon
        Me.LabelSeikyuTd.Location = New System.Drawing.Point(95, 65)
        Me.LabelSeikyuTd.Name = "LabelSeikyuTd"
        Me.LabelSeikyuTd.Size = New System.Drawing.Size(90, 24)
        Me.LabelSeikyuTd.TabIndex = 5
        Me.LabelSeikyuTd.Text = "999,999"
        Me.LabelSeikyuTd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(12, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "市町村請求額"
        '
        'LabelRiyoFutanTd
        '
        Me.LabelRiyoFutanTd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelRiyoFutanTd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRiyoFutanTd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelRiyoFutanTd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRiyoFutanTd.Location = New System.Drawing.Point(125, 40)
        Me.LabelRiyoFutanTd.Name = "LabelRiyoFutanTd"
        Me.LabelRiyoFutanTd.Size = New System.Drawing.Size(60, 21)
        Me.LabelRiyoFutanTd.TabIndex = 3
        Me.LabelRiyoFutanTd.Text = "999,999"
        Me.LabelRiyoFutanTd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "利用者負担額"
        '
        'LabelSvcGakuTd
        '
        Me.LabelSvcGakuTd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSvcGakuTd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSvcGakuTd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSvcGakuTd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSvcGakuTd.Location = New System.Drawing.Point(125, 15)
        Me.LabelSvcGakuTd.Name = "LabelSvcGakuTd"
        Me.LabelSvcGakuTd.Size = New System.Drawing.Size(60, 21)
        Me.LabelSvcGakuTd.TabIndex = 1
        Me.LabelSvcGakuTd.Text = "999,999"
        Me.LabelSvcGakuTd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "サービス金額"
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonClose.Location = New System.Drawing.Point(12, 278)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(582, 23)
        Me.ButtonClose.TabIndex = 4
        Me.ButtonClose.Text = "閉　じ　る"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(452, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(142, 49)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "※この画面での金額は、実際の請求額と誤差が出る場合があります"
        '
        'GroupNextDay
        '
        Me.GroupNextDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.GroupNextDay.Controls.Add(Me.LabelSeikyuNd)
        Me.GroupNextDay.Controls.Add(Me.Label6)
        Me.GroupNextDay.Controls.Add(Me.LabelRiyoFutanNd)
        Me.GroupNextDay.Controls.Add(Me.Label5)
        Me.GroupNextDay.Controls.Add(Me.LabelSvcGakuNd)
        Me.GroupNextDay.Controls.Add(Me.Label4)
        Me.GroupNextDay.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupNextDay.ForeColor = System.Drawing.Color.Blue
        Me.GroupNextDay.Location = New System.Drawing.Point(218, 170)
        Me.GroupNextDay.Name = "GroupNextDay"
        Me.GroupNextDay.Size = New System.Drawing.Size(200, 100)
        Me.GroupNextDay.TabIndex = 2
        Me.GroupNextDay.TabStop = False
        Me.GroupNextDay.Text = "4/1日分"
        '
        'LabelSeikyuNd
        '
        Me.LabelSeikyuNd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSeikyuNd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSeikyuNd.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSeikyuNd.ForeColor = System.Drawing.Color.Maroon
        Me.LabelSeikyuNd.Location = New System.Drawing.Point(95, 65)
        Me.LabelSeikyuNd.Name = "LabelSeikyuNd"
        Me.LabelSeikyuNd.Size = New System.Drawing.Size(90, 24)
        Me.LabelSeikyuNd.TabIndex = 5
        Me.LabelSeikyuNd.Text = "999,999"
        Me.LabelSeikyuNd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(12, 73)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 12)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "市町村請求額"
        '
        'LabelRiyoFutanNd
        '
        Me.LabelRiyoFutanNd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelRiyoFutanNd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRiyoFutanNd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelRiyoFutanNd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRiyoFutanNd.Location = New System.Drawing.Point(125, 40)
        Me.LabelRiyoFutanNd.Name = "LabelRiyoFutanNd"
        Me.LabelRiyoFutanNd.Size = New System.Drawing.Size(60, 21)
        Me.LabelRiyoFutanNd.TabIndex = 3
        Me.LabelRiyoFutanNd.Text = "999,999"
        Me.LabelRiyoFutanNd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(12, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "利用者負担額"
        '
        'LabelSvcGakuNd
        '
        Me.LabelSvcGakuNd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSvcGakuNd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSvcGakuNd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSvcGakuNd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSvcGakuNd.Location = New System.Drawing.Point(125, 15)
        Me.LabelSvcGakuNd.Name = "LabelSvcGakuNd"
        Me.LabelSvcGakuNd.Size = New System.Drawing.Size(60, 21)
        Me.LabelSvcGakuNd.TabIndex = 1
        Me.LabelSvcGakuNd.Text = "999,999"
        Me.LabelSvcGakuNd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(12, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "サービス金額"
        '
        'FormDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(606, 313)
        Me.Controls.Add(Me.GroupNextDay)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.GroupToday)
        Me.Controls.Add(Me.FGridService)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "サービス詳細情報"
        CType(Me.FGridService, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupToday.ResumeLayout(False)
        Me.GroupToday.PerformLayout()
        Me.GroupNextDay.ResumeLayout(False)
        Me.GroupNextDay.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FGridService As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents GroupToday As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents LabelSvcGakuTd As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelSeikyuTd As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelRiyoFutanTd As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupNextDay As System.Windows.Forms.GroupBox
    Friend WithEvents LabelSeikyuNd As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelRiyoFutanNd As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelSvcGakuNd As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
