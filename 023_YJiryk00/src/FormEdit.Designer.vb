<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEdit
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
        Dim DateYearField1 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField11 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField12 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField13 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateYearField2 As GrapeCity.Win.Editors.Fields.DateYearField = New GrapeCity.Win.Editors.Fields.DateYearField()
        Dim DateLiteralField21 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField22 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField2 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField23 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEdit))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelJigyoCD = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelJkyMei = New System.Windows.Forms.Label()
        Me.LabelJkyKana = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelBirthday = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelJkyAddress = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GcDateFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GcDateTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.ButtonSyukei = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GcTextFtnMei = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.ButtonJkyCopy = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboZokugara = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GcTextFtnAddress = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GcTextIryMei = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GcTextIryAddress = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GcTextIryDrMei = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GcNumberRyoFtnSum = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CheckSvcA = New System.Windows.Forms.CheckBox()
        Me.CheckSvcI = New System.Windows.Forms.CheckBox()
        Me.CheckSvcU = New System.Windows.Forms.CheckBox()
        Me.CheckSvcE = New System.Windows.Forms.CheckBox()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberRyoFtnSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextFtnMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextFtnAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextIryMei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextIryAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextIryDrMei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "事業者　　　　　："
        '
        'LabelJigyoCD
        '
        Me.LabelJigyoCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoCD.Location = New System.Drawing.Point(169, 15)
        Me.LabelJigyoCD.Name = "LabelJigyoCD"
        Me.LabelJigyoCD.Size = New System.Drawing.Size(100, 24)
        Me.LabelJigyoCD.TabIndex = 1
        Me.LabelJigyoCD.Text = "1234567890"
        Me.LabelJigyoCD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(21, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "利用者氏名　　　："
        '
        'LabelJkyMei
        '
        Me.LabelJkyMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJkyMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJkyMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJkyMei.Location = New System.Drawing.Point(169, 45)
        Me.LabelJkyMei.Name = "LabelJkyMei"
        Me.LabelJkyMei.Size = New System.Drawing.Size(240, 24)
        Me.LabelJkyMei.TabIndex = 3
        Me.LabelJkyMei.Text = ""
        Me.LabelJkyMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelJkyKana
        '
        Me.LabelJkyKana.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJkyKana.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJkyKana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJkyKana.Location = New System.Drawing.Point(415, 45)
        Me.LabelJkyKana.Name = "LabelJkyKana"
        Me.LabelJkyKana.Size = New System.Drawing.Size(240, 24)
        Me.LabelJkyKana.TabIndex = 4
        Me.LabelJkyKana.Text = ""
        Me.LabelJkyKana.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "生年月日　　　　："
        '
        'LabelBirthday
        '
        Me.LabelBirthday.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelBirthday.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelBirthday.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelBirthday.Location = New System.Drawing.Point(169, 75)
        Me.LabelBirthday.Name = "LabelBirthday"
        Me.LabelBirthday.Size = New System.Drawing.Size(240, 24)
        Me.LabelBirthday.TabIndex = 6
        Me.LabelBirthday.Text = ""
        Me.LabelBirthday.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(21, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "利用者住所　　　："
        '
        'LabelJkyAddress
        '
        Me.LabelJkyAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJkyAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJkyAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJkyAddress.Location = New System.Drawing.Point(169, 105)
        Me.LabelJkyAddress.Name = "LabelJkyAddress"
        Me.LabelJkyAddress.Size = New System.Drawing.Size(486, 24)
        Me.LabelJkyAddress.TabIndex = 8
        Me.LabelJkyAddress.Text = ""
        Me.LabelJkyAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(21, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "サービス利用期間："
        '
        'GcDateFrom
        '
        Me.GcDateFrom.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateFrom.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateFrom.DefaultActiveField = DateDayField1
        Me.GcDateFrom.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField11.Text = "年"
        DateLiteralField12.Text = "月"
        DateLiteralField13.Text = "日"
        Me.GcDateFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField1, DateLiteralField11, DateMonthField1, DateLiteralField12, DateDayField1, DateLiteralField13})
        Me.GcDateFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateFrom.Location = New System.Drawing.Point(169, 140)
        Me.GcDateFrom.Name = "GcDateFrom"
        Me.GcDateFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateFrom.Size = New System.Drawing.Size(146, 24)
        Me.GcDateFrom.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(321, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "～"
        '
        'GcDateTo
        '
        Me.GcDateTo.AlternateText.DisplayNull.Text = "未設定"
        Me.GcDateTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcDateTo.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateTo.DefaultActiveField = DateDayField2
        Me.GcDateTo.EditMode = GrapeCity.Win.Editors.EditMode.Overwrite
        DateLiteralField21.Text = "年"
        DateLiteralField22.Text = "月"
        DateLiteralField23.Text = "日"
        Me.GcDateTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateYearField2, DateLiteralField21, DateMonthField2, DateLiteralField22, DateDayField2, DateLiteralField23})
        Me.GcDateTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateTo.Location = New System.Drawing.Point(345, 140)
        Me.GcDateTo.Name = "GcDateTo"
        Me.GcDateTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateTo.Size = New System.Drawing.Size(146, 24)
        Me.GcDateTo.TabIndex = 12
        '
        'ButtonSyukei
        '
        Me.ButtonSyukei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSyukei.Location = New System.Drawing.Point(505, 136)
        Me.ButtonSyukei.Name = "ButtonSyukei"
        Me.ButtonSyukei.Size = New System.Drawing.Size(150, 32)
        Me.ButtonSyukei.TabIndex = 13
        Me.ButtonSyukei.Text = "請求から集計"
        Me.ButtonSyukei.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(21, 185)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "費用負担者氏名　："
        '
        'GcTextFtnMei
        '
        Me.GcTextFtnMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextFtnMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextFtnMei.Location = New System.Drawing.Point(169, 180)
        Me.GcTextFtnMei.MaxLength = 20
        Me.GcTextFtnMei.Name = "GcTextFtnMei"
        Me.GcTextFtnMei.Size = New System.Drawing.Size(240, 24)
        Me.GcTextFtnMei.TabIndex = 15
        '
        'ButtonJkyCopy
        '
        Me.ButtonJkyCopy.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonJkyCopy.Location = New System.Drawing.Point(415, 176)
        Me.ButtonJkyCopy.Name = "ButtonJkyCopy"
        Me.ButtonJkyCopy.Size = New System.Drawing.Size(120, 32)
        Me.ButtonJkyCopy.TabIndex = 16
        Me.ButtonJkyCopy.Text = "利用者本人"
        Me.ButtonJkyCopy.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(21, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "続柄　　　　　　："
        '
        'ComboZokugara
        '
        Me.ComboZokugara.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ComboZokugara.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboZokugara.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboZokugara.FormattingEnabled = True
        Me.ComboZokugara.Location = New System.Drawing.Point(169, 210)
        Me.ComboZokugara.Name = "ComboZokugara"
        Me.ComboZokugara.Size = New System.Drawing.Size(160, 23)
        Me.ComboZokugara.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(21, 245)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "費用負担者住所　："
        '
        'GcTextFtnAddress
        '
        Me.GcTextFtnAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextFtnAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextFtnAddress.Location = New System.Drawing.Point(169, 240)
        Me.GcTextFtnAddress.MaxLength = 40
        Me.GcTextFtnAddress.Name = "GcTextFtnAddress"
        Me.GcTextFtnAddress.Size = New System.Drawing.Size(486, 24)
        Me.GcTextFtnAddress.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(21, 285)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "医療機関名　　　："
        '
        'GcTextIryMei
        '
        Me.GcTextIryMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextIryMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextIryMei.Location = New System.Drawing.Point(169, 280)
        Me.GcTextIryMei.MaxLength = 40
        Me.GcTextIryMei.Name = "GcTextIryMei"
        Me.GcTextIryMei.Size = New System.Drawing.Size(486, 24)
        Me.GcTextIryMei.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(21, 315)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "医療機関所在地　："
        '
        'GcTextIryAddress
        '
        Me.GcTextIryAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextIryAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextIryAddress.Location = New System.Drawing.Point(169, 310)
        Me.GcTextIryAddress.MaxLength = 40
        Me.GcTextIryAddress.Name = "GcTextIryAddress"
        Me.GcTextIryAddress.Size = New System.Drawing.Size(486, 24)
        Me.GcTextIryAddress.TabIndex = 24
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(21, 345)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "医師氏名　　　　："
        '
        'GcTextIryDrMei
        '
        Me.GcTextIryDrMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcTextIryDrMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextIryDrMei.Location = New System.Drawing.Point(169, 340)
        Me.GcTextIryDrMei.MaxLength = 20
        Me.GcTextIryDrMei.Name = "GcTextIryDrMei"
        Me.GcTextIryDrMei.Size = New System.Drawing.Size(240, 24)
        Me.GcTextIryDrMei.TabIndex = 26
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(21, 385)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "利用者負担額　　："
        '
        'GcNumberRyoFtnSum
        '
        Me.GcNumberRyoFtnSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GcNumberRyoFtnSum.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberRyoFtnSum.Fields.IntegerPart.MaxDigits = 9
        Me.GcNumberRyoFtnSum.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberRyoFtnSum.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberRyoFtnSum.HighlightText = True
        Me.GcNumberRyoFtnSum.Location = New System.Drawing.Point(169, 380)
        Me.GcNumberRyoFtnSum.Name = "GcNumberRyoFtnSum"
        Me.GcNumberRyoFtnSum.Size = New System.Drawing.Size(130, 24)
        Me.GcNumberRyoFtnSum.TabIndex = 28
        Me.GcNumberRyoFtnSum.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(305, 385)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "円"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(21, 420)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "サービス内容　　："
        '
        'CheckSvcA
        '
        Me.CheckSvcA.AutoSize = True
        Me.CheckSvcA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckSvcA.Location = New System.Drawing.Point(169, 418)
        Me.CheckSvcA.Name = "CheckSvcA"
        Me.CheckSvcA.TabIndex = 31
        Me.CheckSvcA.Text = "ア 居宅介護"
        Me.CheckSvcA.UseVisualStyleBackColor = True
        '
        'CheckSvcI
        '
        Me.CheckSvcI.AutoSize = True
        Me.CheckSvcI.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckSvcI.Location = New System.Drawing.Point(169, 446)
        Me.CheckSvcI.Name = "CheckSvcI"
        Me.CheckSvcI.TabIndex = 32
        Me.CheckSvcI.Text = "イ 重度訪問介護"
        Me.CheckSvcI.UseVisualStyleBackColor = True
        '
        'CheckSvcU
        '
        Me.CheckSvcU.AutoSize = True
        Me.CheckSvcU.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckSvcU.Location = New System.Drawing.Point(169, 474)
        Me.CheckSvcU.Name = "CheckSvcU"
        Me.CheckSvcU.TabIndex = 33
        Me.CheckSvcU.Text = "ウ 短期入所"
        Me.CheckSvcU.UseVisualStyleBackColor = True
        '
        'CheckSvcE
        '
        Me.CheckSvcE.AutoSize = True
        Me.CheckSvcE.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckSvcE.Location = New System.Drawing.Point(169, 502)
        Me.CheckSvcE.Name = "CheckSvcE"
        Me.CheckSvcE.TabIndex = 34
        Me.CheckSvcE.Text = "エ 重度障害者等包括支援"
        Me.CheckSvcE.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(387, 545)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(130, 32)
        Me.ButtonSave.TabIndex = 35
        Me.ButtonSave.Text = "保存"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCancel.Location = New System.Drawing.Point(525, 545)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(130, 32)
        Me.ButtonCancel.TabIndex = 36
        Me.ButtonCancel.Text = "戻る"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'FormEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(680, 592)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.CheckSvcE)
        Me.Controls.Add(Me.CheckSvcU)
        Me.Controls.Add(Me.CheckSvcI)
        Me.Controls.Add(Me.CheckSvcA)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.GcNumberRyoFtnSum)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.GcTextIryDrMei)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.GcTextIryAddress)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.GcTextIryMei)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GcTextFtnAddress)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ComboZokugara)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ButtonJkyCopy)
        Me.Controls.Add(Me.GcTextFtnMei)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ButtonSyukei)
        Me.Controls.Add(Me.GcDateTo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GcDateFrom)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelJkyAddress)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LabelBirthday)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelJkyKana)
        Me.Controls.Add(Me.LabelJkyMei)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelJigyoCD)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "医療費控除証明書編集"
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberRyoFtnSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextFtnMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextFtnAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextIryMei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextIryAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextIryDrMei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelJigyoCD As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelJkyMei As System.Windows.Forms.Label
    Friend WithEvents LabelJkyKana As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelBirthday As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelJkyAddress As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GcDateFrom As GrapeCity.Win.Editors.GcDate
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GcDateTo As GrapeCity.Win.Editors.GcDate
    Friend WithEvents ButtonSyukei As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GcTextFtnMei As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents ButtonJkyCopy As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboZokugara As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GcTextFtnAddress As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GcTextIryMei As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GcTextIryAddress As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GcTextIryDrMei As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GcNumberRyoFtnSum As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CheckSvcA As System.Windows.Forms.CheckBox
    Friend WithEvents CheckSvcI As System.Windows.Forms.CheckBox
    Friend WithEvents CheckSvcU As System.Windows.Forms.CheckBox
    Friend WithEvents CheckSvcE As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
