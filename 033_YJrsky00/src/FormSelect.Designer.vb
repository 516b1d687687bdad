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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TButtonPreview = New System.Windows.Forms.ToolStripButton()
        Me.TButtonPrint = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonAllSelect = New System.Windows.Forms.ToolStripButton()
        Me.TButtonAllCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonStamp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.TButtonEnd = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboJigyoMei = New System.Windows.Forms.ComboBox()
        Me.LabelJigyoCD = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GcDateSvcMonth = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GcDateHakkouDay = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.ButtonShow = New System.Windows.Forms.Button()
        Me.GroupReport = New System.Windows.Forms.GroupBox()
        Me.RadioIchiran = New System.Windows.Forms.RadioButton()
        Me.RadioSeikyu = New System.Windows.Forms.RadioButton()
        Me.ComboSeikyuType = New System.Windows.Forms.ComboBox()
        Me.RadioMeisai = New System.Windows.Forms.RadioButton()
        Me.RadioA5 = New System.Windows.Forms.RadioButton()
        Me.ComboA5Type = New System.Windows.Forms.ComboBox()
        Me.CheckHosokuKobetu = New System.Windows.Forms.CheckBox()
        Me.FGridList = New C1.Win.C1FlexGrid.C1FlexGrid()
        CType(Me.GcDateSvcMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateHakkouDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupReport.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ToolStrip1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TButtonPreview, Me.TButtonPrint, Me.ToolStripSeparator1, Me.TButtonAllSelect, Me.TButtonAllCancel, Me.ToolStripSeparator2, Me.TButtonStamp, Me.ToolStripSeparator3, Me.TButtonEnd})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1002, 53)
        Me.ToolStrip1.TabIndex = 0
        '
        'TButtonPreview
        '
        Me.TButtonPreview.AutoSize = False
        Me.TButtonPreview.AutoToolTip = False
        Me.TButtonPreview.Name = "TButtonPreview"
        Me.TButtonPreview.Size = New System.Drawing.Size(60, 50)
        Me.TButtonPreview.Text = "プレビュー"
        Me.TButtonPreview.ToolTipText = "選択された受給者の帳票をプレビューします"
        '
        'TButtonPrint
        '
        Me.TButtonPrint.AutoSize = False
        Me.TButtonPrint.AutoToolTip = False
        Me.TButtonPrint.Name = "TButtonPrint"
        Me.TButtonPrint.Size = New System.Drawing.Size(60, 50)
        Me.TButtonPrint.Text = "印刷"
        Me.TButtonPrint.ToolTipText = "選択された受給者の帳票を印刷します"
        '
        'TButtonAllSelect
        '
        Me.TButtonAllSelect.AutoSize = False
        Me.TButtonAllSelect.AutoToolTip = False
        Me.TButtonAllSelect.Name = "TButtonAllSelect"
        Me.TButtonAllSelect.Size = New System.Drawing.Size(60, 50)
        Me.TButtonAllSelect.Text = "全選択"
        '
        'TButtonAllCancel
        '
        Me.TButtonAllCancel.AutoSize = False
        Me.TButtonAllCancel.AutoToolTip = False
        Me.TButtonAllCancel.Name = "TButtonAllCancel"
        Me.TButtonAllCancel.Size = New System.Drawing.Size(60, 50)
        Me.TButtonAllCancel.Text = "全解除"
        '
        'TButtonStamp
        '
        Me.TButtonStamp.AutoSize = False
        Me.TButtonStamp.AutoToolTip = False
        Me.TButtonStamp.Name = "TButtonStamp"
        Me.TButtonStamp.Size = New System.Drawing.Size(60, 50)
        Me.TButtonStamp.Text = "社印"
        Me.TButtonStamp.ToolTipText = "請求書・領収書（Ａ５）に印字する社印を設定します"
        '
        'TButtonEnd
        '
        Me.TButtonEnd.AutoSize = False
        Me.TButtonEnd.AutoToolTip = False
        Me.TButtonEnd.Name = "TButtonEnd"
        Me.TButtonEnd.Size = New System.Drawing.Size(60, 50)
        Me.TButtonEnd.Text = "戻る"
        Me.TButtonEnd.ToolTipText = "前の画面へ戻ります"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "事業所　　　："
        '
        'ComboJigyoMei
        '
        Me.ComboJigyoMei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboJigyoMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboJigyoMei.Location = New System.Drawing.Point(138, 70)
        Me.ComboJigyoMei.Name = "ComboJigyoMei"
        Me.ComboJigyoMei.Size = New System.Drawing.Size(340, 24)
        Me.ComboJigyoMei.TabIndex = 1
        '
        'LabelJigyoCD
        '
        Me.LabelJigyoCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoCD.Location = New System.Drawing.Point(484, 70)
        Me.LabelJigyoCD.Name = "LabelJigyoCD"
        Me.LabelJigyoCD.Size = New System.Drawing.Size(110, 24)
        Me.LabelJigyoCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "サービス年月："
        '
        'GcDateSvcMonth
        '
        Me.GcDateSvcMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateSvcMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateSvcMonth.Location = New System.Drawing.Point(138, 100)
        Me.GcDateSvcMonth.Name = "GcDateSvcMonth"
        Me.GcDateSvcMonth.Size = New System.Drawing.Size(131, 24)
        Me.GcDateSvcMonth.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "発行年月日　："
        '
        'GcDateHakkouDay
        '
        Me.GcDateHakkouDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateHakkouDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateHakkouDay.Location = New System.Drawing.Point(138, 130)
        Me.GcDateHakkouDay.Name = "GcDateHakkouDay"
        Me.GcDateHakkouDay.Size = New System.Drawing.Size(131, 24)
        Me.GcDateHakkouDay.TabIndex = 3
        '
        'ButtonShow
        '
        Me.ButtonShow.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonShow.Location = New System.Drawing.Point(290, 100)
        Me.ButtonShow.Name = "ButtonShow"
        Me.ButtonShow.Size = New System.Drawing.Size(90, 24)
        Me.ButtonShow.TabIndex = 4
        Me.ButtonShow.Text = "表示"
        Me.ButtonShow.UseVisualStyleBackColor = True
        '
        'GroupReport
        '
        Me.GroupReport.Controls.Add(Me.RadioIchiran)
        Me.GroupReport.Controls.Add(Me.RadioSeikyu)
        Me.GroupReport.Controls.Add(Me.ComboSeikyuType)
        Me.GroupReport.Controls.Add(Me.RadioMeisai)
        Me.GroupReport.Controls.Add(Me.RadioA5)
        Me.GroupReport.Controls.Add(Me.ComboA5Type)
        Me.GroupReport.Controls.Add(Me.CheckHosokuKobetu)
        Me.GroupReport.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupReport.Location = New System.Drawing.Point(610, 60)
        Me.GroupReport.Name = "GroupReport"
        Me.GroupReport.Size = New System.Drawing.Size(380, 130)
        Me.GroupReport.TabIndex = 5
        Me.GroupReport.TabStop = False
        Me.GroupReport.Text = "帳票"
        '
        'RadioIchiran
        '
        Me.RadioIchiran.AutoSize = True
        Me.RadioIchiran.Checked = True
        Me.RadioIchiran.Location = New System.Drawing.Point(10, 20)
        Me.RadioIchiran.Name = "RadioIchiran"
        Me.RadioIchiran.TabIndex = 0
        Me.RadioIchiran.TabStop = True
        Me.RadioIchiran.Text = "利用者請求一覧"
        '
        'RadioSeikyu
        '
        Me.RadioSeikyu.AutoSize = True
        Me.RadioSeikyu.Location = New System.Drawing.Point(10, 45)
        Me.RadioSeikyu.Name = "RadioSeikyu"
        Me.RadioSeikyu.TabIndex = 1
        Me.RadioSeikyu.Text = "請求書"
        '
        'ComboSeikyuType
        '
        Me.ComboSeikyuType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSeikyuType.Location = New System.Drawing.Point(150, 43)
        Me.ComboSeikyuType.Name = "ComboSeikyuType"
        Me.ComboSeikyuType.Size = New System.Drawing.Size(220, 21)
        Me.ComboSeikyuType.TabIndex = 2
        '
        'RadioMeisai
        '
        Me.RadioMeisai.AutoSize = True
        Me.RadioMeisai.Location = New System.Drawing.Point(10, 70)
        Me.RadioMeisai.Name = "RadioMeisai"
        Me.RadioMeisai.TabIndex = 3
        Me.RadioMeisai.Text = "利用明細書"
        '
        'RadioA5
        '
        Me.RadioA5.AutoSize = True
        Me.RadioA5.Location = New System.Drawing.Point(10, 95)
        Me.RadioA5.Name = "RadioA5"
        Me.RadioA5.TabIndex = 4
        Me.RadioA5.Text = "Ａ５"
        '
        'ComboA5Type
        '
        Me.ComboA5Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboA5Type.Location = New System.Drawing.Point(150, 93)
        Me.ComboA5Type.Name = "ComboA5Type"
        Me.ComboA5Type.Size = New System.Drawing.Size(100, 21)
        Me.ComboA5Type.TabIndex = 5
        '
        'CheckHosokuKobetu
        '
        Me.CheckHosokuKobetu.AutoSize = True
        Me.CheckHosokuKobetu.Location = New System.Drawing.Point(150, 70)
        Me.CheckHosokuKobetu.Name = "CheckHosokuKobetu"
        Me.CheckHosokuKobetu.TabIndex = 6
        Me.CheckHosokuKobetu.Text = "補足給付を個別に印字"
        '
        'FGridList
        '
        Me.FGridList.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridList.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridList.BackColor = System.Drawing.Color.AntiqueWhite
        Me.FGridList.ColumnInfo = "10,0,0,0,0,85,Columns:0{Width:40;Caption:""選択"";DataType:System.Boolean;TextAlign:CenterCenter;}" & vbTab & _
            "1{Width:60;Caption:""様式"";AllowEditing:False;TextAlign:CenterCenter;}" & vbTab & _
            "2{Width:100;Caption:""市町村"";AllowEditing:False;}" & vbTab & _
            "3{Width:100;Caption:""受給者番号"";AllowEditing:False;}" & vbTab & _
            "4{Width:160;Caption:""受給者名"";AllowEditing:False;}" & vbTab & _
            "5{Width:100;Caption:""総費用額"";AllowEditing:False;TextAlign:RightCenter;}" & vbTab & _
            "6{Width:100;Caption:""利用者負担額"";AllowEditing:False;TextAlign:RightCenter;}" & vbTab & _
            "7{Visible:False;}" & vbTab & "8{Visible:False;}" & vbTab & "9{Visible:False;}"
        Me.FGridList.ExtendLastCol = True
        Me.FGridList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridList.Location = New System.Drawing.Point(20, 200)
        Me.FGridList.Name = "FGridList"
        Me.FGridList.Rows.Count = 1
        Me.FGridList.Rows.DefaultSize = 18
        Me.FGridList.Size = New System.Drawing.Size(960, 430)
        Me.FGridList.StyleInfo = "Fixed{BackColor:Control;TextAlign:CenterCenter;}"
        Me.FGridList.TabIndex = 6
        '
        'FormSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1002, 650)
        Me.Controls.Add(Me.FGridList)
        Me.Controls.Add(Me.GroupReport)
        Me.Controls.Add(Me.ButtonShow)
        Me.Controls.Add(Me.GcDateHakkouDay)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GcDateSvcMonth)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelJigyoCD)
        Me.Controls.Add(Me.ComboJigyoMei)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FormSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "利用者請求書"
        CType(Me.GcDateSvcMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateHakkouDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGridList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupReport.ResumeLayout(False)
        Me.GroupReport.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TButtonPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonAllSelect As System.Windows.Forms.ToolStripButton
    Friend WithEvents TButtonAllCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonStamp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TButtonEnd As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboJigyoMei As System.Windows.Forms.ComboBox
    Friend WithEvents LabelJigyoCD As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GcDateSvcMonth As GrapeCity.Win.Editors.GcDate
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GcDateHakkouDay As GrapeCity.Win.Editors.GcDate
    Friend WithEvents ButtonShow As System.Windows.Forms.Button
    Friend WithEvents GroupReport As System.Windows.Forms.GroupBox
    Friend WithEvents RadioIchiran As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSeikyu As System.Windows.Forms.RadioButton
    Friend WithEvents ComboSeikyuType As System.Windows.Forms.ComboBox
    Friend WithEvents RadioMeisai As System.Windows.Forms.RadioButton
    Friend WithEvents RadioA5 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboA5Type As System.Windows.Forms.ComboBox
    Friend WithEvents CheckHosokuKobetu As System.Windows.Forms.CheckBox
    Friend WithEvents FGridList As C1.Win.C1FlexGrid.C1FlexGrid
End Class
