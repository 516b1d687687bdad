Imports C1.Win.C1FlexGrid

Partial Class FormEdit
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField()
        Dim DateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField()
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField()
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField()
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEdit))
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GcNumberJogenGaku = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.ComboKanriKekka = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabelJidoMei = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelJyukyusyaMei = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelJyukyusyaNo = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelCityMei = New System.Windows.Forms.Label()
        Me.LabelCityCD = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelSvcMonth = New System.Windows.Forms.Label()
        Me.LabelJigyoMei = New System.Windows.Forms.Label()
        Me.LabelJigyoCD = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelChiikiKubun = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GcTextJoseiCD = New GrapeCity.Win.Editors.GcTextBox()
        Me.NumUpDownJoseiRitu = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GcTextJogenJigyoCD = New GrapeCity.Win.Editors.GcTextBox()
        Me.ComboJogenJigyoMei = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GcNumberKekkaGaku = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GcDateEdit = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton()
        Me.FGridMeisai = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.FGridNissu = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LabelPage = New System.Windows.Forms.Label()
        Me.ButtonPrevPage = New System.Windows.Forms.Button()
        Me.ButtonNextPage = New System.Windows.Forms.Button()
        Me.ButtonPageAdd = New System.Windows.Forms.Button()
        Me.ButtonPageDelete = New System.Windows.Forms.Button()
        Me.ButtonGetSvcData = New System.Windows.Forms.Button()
        Me.ButtonGetJogenKekka = New System.Windows.Forms.Button()
        Me.ButtonTotal = New System.Windows.Forms.Button()
        Me.ButtonSum = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.ButtonEnd = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.FGridGoukei = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.FGridSyuukei = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.PanelNissuKanri = New System.Windows.Forms.Panel()
        Me.ButtonInpNissuKanri = New System.Windows.Forms.Button()
        Me.LabelNissuKanriState = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PanelNiccyu = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GcNumberTusyoNissu = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ComboNiccyuJigyoMei = New System.Windows.Forms.ComboBox()
        Me.GcTextNiccyuJigyoCD = New GrapeCity.Win.Editors.GcTextBox()
        Me.PanelAGen = New System.Windows.Forms.Panel()
        Me.LabelJyukyuAGen = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.LabelJigyoAGen = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PanelTokutei = New System.Windows.Forms.Panel()
        Me.FGridTokutei = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.LabelTokuteiYen = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PanelSyougaiKbn = New System.Windows.Forms.Panel()
        Me.LabelSyougaiKbn = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ButtonReTotal = New System.Windows.Forms.Button()
        Me.PanelJogen = New System.Windows.Forms.Panel()
        CType(Me.GcNumberJogenGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextJoseiCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUpDownJoseiRitu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextJogenJigyoCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberKekkaGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.GcDateEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGridMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGridNissu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.FGridGoukei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGridSyuukei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelNissuKanri.SuspendLayout()
        Me.PanelNiccyu.SuspendLayout()
        CType(Me.GcNumberTusyoNissu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextNiccyuJigyoCD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAGen.SuspendLayout()
        Me.PanelTokutei.SuspendLayout()
        CType(Me.FGridTokutei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSyougaiKbn.SuspendLayout()
        Me.PanelJogen.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(515, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 12)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "円"
        '
        'GcNumberJogenGaku
        '
        Me.GcNumberJogenGaku.DropDown.AllowDrop = False
        Me.GcNumberJogenGaku.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        Me.GcNumberJogenGaku.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberJogenGaku.Fields.IntegerPart.MaxDigits = 6
        Me.GcNumberJogenGaku.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberJogenGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberJogenGaku.HighlightText = True
        Me.GcNumberJogenGaku.Location = New System.Drawing.Point(442, 4)
        Me.GcNumberJogenGaku.Name = "GcNumberJogenGaku"
        Me.GcNumberJogenGaku.Size = New System.Drawing.Size(67, 21)
        Me.GcNumberJogenGaku.TabIndex = 25
        Me.GcNumberJogenGaku.Value = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.GcNumberJogenGaku.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'ComboKanriKekka
        '
        Me.ComboKanriKekka.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboKanriKekka.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboKanriKekka.FormattingEnabled = True
        Me.ComboKanriKekka.Items.AddRange(New Object() {"0:上限額管理なし", "1:管理事業所分で上限額到達", "2:上限額未到達", "3:上限額調整"})
        Me.ComboKanriKekka.Location = New System.Drawing.Point(98, 51)
        Me.ComboKanriKekka.Name = "ComboKanriKekka"
        Me.ComboKanriKekka.Size = New System.Drawing.Size(218, 21)
        Me.ComboKanriKekka.TabIndex = 31
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "管理結果"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(311, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 12)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "利用者負担上限月額①"
        '
        'LabelJidoMei
        '
        Me.LabelJidoMei.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelJidoMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJidoMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJidoMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJidoMei.Location = New System.Drawing.Point(722, 39)
        Me.LabelJidoMei.Name = "LabelJidoMei"
        Me.LabelJidoMei.Size = New System.Drawing.Size(125, 20)
        Me.LabelJidoMei.TabIndex = 16
        Me.LabelJidoMei.Text = "あいうえおかきく"
        Me.LabelJidoMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(663, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "児童氏名"
        '
        'LabelJyukyusyaMei
        '
        Me.LabelJyukyusyaMei.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelJyukyusyaMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJyukyusyaMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJyukyusyaMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJyukyusyaMei.Location = New System.Drawing.Point(532, 39)
        Me.LabelJyukyusyaMei.Name = "LabelJyukyusyaMei"
        Me.LabelJyukyusyaMei.Size = New System.Drawing.Size(125, 20)
        Me.LabelJyukyusyaMei.TabIndex = 14
        Me.LabelJyukyusyaMei.Text = "あいうえおかきく"
        Me.LabelJyukyusyaMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(461, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 12)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "受給者氏名"
        '
        'LabelJyukyusyaNo
        '
        Me.LabelJyukyusyaNo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelJyukyusyaNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJyukyusyaNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJyukyusyaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJyukyusyaNo.Location = New System.Drawing.Point(375, 39)
        Me.LabelJyukyusyaNo.Name = "LabelJyukyusyaNo"
        Me.LabelJyukyusyaNo.Size = New System.Drawing.Size(80, 20)
        Me.LabelJyukyusyaNo.TabIndex = 12
        Me.LabelJyukyusyaNo.Text = "1234567890"
        Me.LabelJyukyusyaNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(292, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 12)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "受給者証番号"
        '
        'LabelCityMei
        '
        Me.LabelCityMei.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelCityMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelCityMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCityMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCityMei.Location = New System.Drawing.Point(161, 39)
        Me.LabelCityMei.Name = "LabelCityMei"
        Me.LabelCityMei.Size = New System.Drawing.Size(120, 20)
        Me.LabelCityMei.TabIndex = 10
        Me.LabelCityMei.Text = "あいうえお"
        Me.LabelCityMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCityCD
        '
        Me.LabelCityCD.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelCityCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelCityCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelCityCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCityCD.Location = New System.Drawing.Point(95, 39)
        Me.LabelCityCD.Name = "LabelCityCD"
        Me.LabelCityCD.Size = New System.Drawing.Size(60, 20)
        Me.LabelCityCD.TabIndex = 9
        Me.LabelCityCD.Text = "123456"
        Me.LabelCityCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "市町村"
        '
        'LabelSvcMonth
        '
        Me.LabelSvcMonth.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelSvcMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSvcMonth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSvcMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSvcMonth.Location = New System.Drawing.Point(95, 14)
        Me.LabelSvcMonth.Name = "LabelSvcMonth"
        Me.LabelSvcMonth.Size = New System.Drawing.Size(129, 20)
        Me.LabelSvcMonth.TabIndex = 2
        Me.LabelSvcMonth.Text = "平成９９年９９月"
        Me.LabelSvcMonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelJigyoMei
        '
        Me.LabelJigyoMei.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelJigyoMei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoMei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoMei.Location = New System.Drawing.Point(361, 14)
        Me.LabelJigyoMei.Name = "LabelJigyoMei"
        Me.LabelJigyoMei.Size = New System.Drawing.Size(360, 20)
        Me.LabelJigyoMei.TabIndex = 5
        Me.LabelJigyoMei.Text = "あいうえおかきくけこさしすせそたちつてとなにぬねの"
        Me.LabelJigyoMei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelJigyoCD
        '
        Me.LabelJigyoCD.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelJigyoCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoCD.Location = New System.Drawing.Point(275, 14)
        Me.LabelJigyoCD.Name = "LabelJigyoCD"
        Me.LabelJigyoCD.Size = New System.Drawing.Size(80, 20)
        Me.LabelJigyoCD.TabIndex = 4
        Me.LabelJigyoCD.Text = "1234567890"
        Me.LabelJigyoCD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(232, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "事業者"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "サービス年月"
        '
        'LabelChiikiKubun
        '
        Me.LabelChiikiKubun.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelChiikiKubun.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelChiikiKubun.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelChiikiKubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelChiikiKubun.Location = New System.Drawing.Point(781, 14)
        Me.LabelChiikiKubun.Name = "LabelChiikiKubun"
        Me.LabelChiikiKubun.Size = New System.Drawing.Size(66, 20)
        Me.LabelChiikiKubun.TabIndex = 7
        Me.LabelChiikiKubun.Text = "あいうえ"
        Me.LabelChiikiKubun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(727, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "地域区分"
        '
        'GcTextJoseiCD
        '
        Me.GcTextJoseiCD.AllowSpace = GrapeCity.Win.Editors.AllowSpace.None
        Me.GcTextJoseiCD.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcTextJoseiCD.DropDown.AllowDrop = False
        Me.GcTextJoseiCD.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        Me.GcTextJoseiCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextJoseiCD.Format = "9"
        Me.GcTextJoseiCD.HighlightText = True
        Me.GcTextJoseiCD.Location = New System.Drawing.Point(146, 4)
        Me.GcTextJoseiCD.MaxLength = 6
        Me.GcTextJoseiCD.Name = "GcTextJoseiCD"
        Me.GcTextJoseiCD.Size = New System.Drawing.Size(60, 20)
        Me.GcTextJoseiCD.TabIndex = 21
        Me.GcTextJoseiCD.Text = "123456"
        '
        'NumUpDownJoseiRitu
        '
        Me.NumUpDownJoseiRitu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumUpDownJoseiRitu.Location = New System.Drawing.Point(212, 4)
        Me.NumUpDownJoseiRitu.Name = "NumUpDownJoseiRitu"
        Me.NumUpDownJoseiRitu.Size = New System.Drawing.Size(53, 20)
        Me.NumUpDownJoseiRitu.TabIndex = 22
        Me.NumUpDownJoseiRitu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(137, 12)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "助成自治体番号・助成率"
        '
        'GcTextJogenJigyoCD
        '
        Me.GcTextJogenJigyoCD.AllowSpace = GrapeCity.Win.Editors.AllowSpace.None
        Me.GcTextJogenJigyoCD.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcTextJogenJigyoCD.DropDown.AllowDrop = False
        Me.GcTextJogenJigyoCD.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        Me.GcTextJogenJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextJogenJigyoCD.Format = "9"
        Me.GcTextJogenJigyoCD.HighlightText = True
        Me.GcTextJogenJigyoCD.Location = New System.Drawing.Point(98, 27)
        Me.GcTextJogenJigyoCD.MaxLength = 10
        Me.GcTextJogenJigyoCD.Name = "GcTextJogenJigyoCD"
        Me.GcTextJogenJigyoCD.Size = New System.Drawing.Size(90, 21)
        Me.GcTextJogenJigyoCD.TabIndex = 28
        Me.GcTextJogenJigyoCD.Text = "1234567890"
        '
        'ComboJogenJigyoMei
        '
        Me.ComboJogenJigyoMei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboJogenJigyoMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboJogenJigyoMei.FormattingEnabled = True
        Me.ComboJogenJigyoMei.Location = New System.Drawing.Point(194, 27)
        Me.ComboJogenJigyoMei.Name = "ComboJogenJigyoMei"
        Me.ComboJogenJigyoMei.Size = New System.Drawing.Size(410, 21)
        Me.ComboJogenJigyoMei.TabIndex = 29
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 31)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 12)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "上限管理事業者"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(271, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 12)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "％"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(515, 55)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 12)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "円"
        '
        'GcNumberKekkaGaku
        '
        Me.GcNumberKekkaGaku.DropDown.AllowDrop = False
        Me.GcNumberKekkaGaku.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        Me.GcNumberKekkaGaku.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberKekkaGaku.Fields.IntegerPart.MaxDigits = 6
        Me.GcNumberKekkaGaku.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberKekkaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberKekkaGaku.HighlightText = True
        Me.GcNumberKekkaGaku.Location = New System.Drawing.Point(442, 51)
        Me.GcNumberKekkaGaku.Name = "GcNumberKekkaGaku"
        Me.GcNumberKekkaGaku.Size = New System.Drawing.Size(67, 21)
        Me.GcNumberKekkaGaku.TabIndex = 33
        Me.GcNumberKekkaGaku.Value = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.GcNumberKekkaGaku.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(371, 55)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 12)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "管理結果額"
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.GcDateEdit)
        Me.Panel1.Controls.Add(Me.FGridMeisai)
        Me.Panel1.Controls.Add(Me.FGridNissu)
        Me.Panel1.Location = New System.Drawing.Point(14, 140)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(764, 257)
        Me.Panel1.TabIndex = 22
        '
        'GcDateEdit
        '
        Me.GcDateEdit.BackColor = System.Drawing.Color.SandyBrown
        Me.GcDateEdit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GcDateEdit.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcDateEdit.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateEdit.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25S, -25S), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateEdit.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateEdit.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateEdit.DropDownCalendar.ShowTodayMark = False
        Me.GcDateEdit.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateEdit.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.Off, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.Off, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.Off, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.Off, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.Off, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Inherit, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateEdit.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        DateLiteralField1.Text = "年"
        DateLiteralField2.Text = "月"
        DateLiteralField3.Text = "日"
        Me.GcDateEdit.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateEraYearField1, DateLiteralField1, DateMonthField1, DateLiteralField2, DateDayField1, DateLiteralField3})
        Me.GcDateEdit.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateEdit.Location = New System.Drawing.Point(600, 3)
        Me.GcDateEdit.Name = "GcDateEdit"
        Me.GcDateEdit.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.GcDateEdit.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.GcDateEdit.Size = New System.Drawing.Size(147, 26)
        Me.GcDateEdit.TabIndex = 72
        Me.GcDateEdit.Value = New Date(2010, 7, 6, 11, 17, 45, 0)
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'FGridMeisai
        '
        Me.FGridMeisai.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridMeisai.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.FGridMeisai.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridMeisai.ColumnInfo = resources.GetString("FGridMeisai.ColumnInfo")
        Me.FGridMeisai.ExtendLastCol = True
        Me.FGridMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridMeisai.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.FGridMeisai.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.FGridMeisai.Location = New System.Drawing.Point(3, 72)
        Me.FGridMeisai.Name = "FGridMeisai"
        Me.FGridMeisai.Rows.Count = 14
        Me.FGridMeisai.Rows.DefaultSize = 16
        Me.FGridMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FGridMeisai.Size = New System.Drawing.Size(758, 180)
        Me.FGridMeisai.StyleInfo = resources.GetString("FGridMeisai.StyleInfo")
        Me.FGridMeisai.TabIndex = 1
        '
        'FGridNissu
        '
        Me.FGridNissu.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridNissu.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.FGridNissu.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridNissu.ColumnInfo = resources.GetString("FGridNissu.ColumnInfo")
        Me.FGridNissu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridNissu.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.FGridNissu.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.FGridNissu.Location = New System.Drawing.Point(3, 3)
        Me.FGridNissu.Name = "FGridNissu"
        Me.FGridNissu.Rows.Count = 3
        Me.FGridNissu.Rows.DefaultSize = 16
        Me.FGridNissu.Rows.Fixed = 0
        Me.FGridNissu.Rows.MinSize = 20
        Me.FGridNissu.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.FGridNissu.Size = New System.Drawing.Size(744, 64)
        Me.FGridNissu.StyleInfo = resources.GetString("FGridNissu.StyleInfo")
        Me.FGridNissu.TabIndex = 0
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1002, 693)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RectangleShape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RectangleShape1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.RectangleShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RectangleShape1.BorderWidth = 2
        Me.RectangleShape1.CornerRadius = 10
        Me.RectangleShape1.Enabled = False
        Me.RectangleShape1.Location = New System.Drawing.Point(834, 143)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(100, 68)
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(845, 151)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 21)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "ページ"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPage
        '
        Me.LabelPage.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelPage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPage.Location = New System.Drawing.Point(845, 178)
        Me.LabelPage.Name = "LabelPage"
        Me.LabelPage.Size = New System.Drawing.Size(80, 24)
        Me.LabelPage.TabIndex = 26
        Me.LabelPage.Text = "99／99"
        Me.LabelPage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonPrevPage
        '
        Me.ButtonPrevPage.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonPrevPage.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPrevPage.Location = New System.Drawing.Point(784, 223)
        Me.ButtonPrevPage.Name = "ButtonPrevPage"
        Me.ButtonPrevPage.Size = New System.Drawing.Size(95, 28)
        Me.ButtonPrevPage.TabIndex = 27
        Me.ButtonPrevPage.Text = "←前ページ"
        Me.ButtonPrevPage.UseVisualStyleBackColor = False
        '
        'ButtonNextPage
        '
        Me.ButtonNextPage.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonNextPage.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonNextPage.Location = New System.Drawing.Point(895, 223)
        Me.ButtonNextPage.Name = "ButtonNextPage"
        Me.ButtonNextPage.Size = New System.Drawing.Size(95, 28)
        Me.ButtonNextPage.TabIndex = 28
        Me.ButtonNextPage.Text = "次ページ→"
        Me.ButtonNextPage.UseVisualStyleBackColor = False
        '
        'ButtonPageAdd
        '
        Me.ButtonPageAdd.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonPageAdd.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPageAdd.Location = New System.Drawing.Point(870, 257)
        Me.ButtonPageAdd.Name = "ButtonPageAdd"
        Me.ButtonPageAdd.Size = New System.Drawing.Size(120, 28)
        Me.ButtonPageAdd.TabIndex = 29
        Me.ButtonPageAdd.Text = "１ページ追加"
        Me.ButtonPageAdd.UseVisualStyleBackColor = False
        '
        'ButtonPageDelete
        '
        Me.ButtonPageDelete.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonPageDelete.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPageDelete.Location = New System.Drawing.Point(870, 291)
        Me.ButtonPageDelete.Name = "ButtonPageDelete"
        Me.ButtonPageDelete.Size = New System.Drawing.Size(120, 28)
        Me.ButtonPageDelete.TabIndex = 30
        Me.ButtonPageDelete.Text = "このページを削除"
        Me.ButtonPageDelete.UseVisualStyleBackColor = False
        '
        'ButtonGetSvcData
        '
        Me.ButtonGetSvcData.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonGetSvcData.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGetSvcData.Location = New System.Drawing.Point(870, 351)
        Me.ButtonGetSvcData.Name = "ButtonGetSvcData"
        Me.ButtonGetSvcData.Padding = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.ButtonGetSvcData.Size = New System.Drawing.Size(120, 40)
        Me.ButtonGetSvcData.TabIndex = 31
        Me.ButtonGetSvcData.Text = "サービス入力済データを取り込む"
        Me.ButtonGetSvcData.UseVisualStyleBackColor = False
        '
        'ButtonGetJogenKekka
        '
        Me.ButtonGetJogenKekka.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonGetJogenKekka.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGetJogenKekka.Location = New System.Drawing.Point(870, 397)
        Me.ButtonGetJogenKekka.Name = "ButtonGetJogenKekka"
        Me.ButtonGetJogenKekka.Padding = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.ButtonGetJogenKekka.Size = New System.Drawing.Size(120, 40)
        Me.ButtonGetJogenKekka.TabIndex = 32
        Me.ButtonGetJogenKekka.Text = "上限額管理結果を取り込む"
        Me.ButtonGetJogenKekka.UseVisualStyleBackColor = False
        '
        'ButtonTotal
        '
        Me.ButtonTotal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonTotal.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTotal.Location = New System.Drawing.Point(870, 463)
        Me.ButtonTotal.Name = "ButtonTotal"
        Me.ButtonTotal.Size = New System.Drawing.Size(120, 40)
        Me.ButtonTotal.TabIndex = 33
        Me.ButtonTotal.Text = "全体を集計"
        Me.ButtonTotal.UseVisualStyleBackColor = False
        '
        'ButtonSum
        '
        Me.ButtonSum.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonSum.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSum.Location = New System.Drawing.Point(870, 509)
        Me.ButtonSum.Name = "ButtonSum"
        Me.ButtonSum.Size = New System.Drawing.Size(120, 34)
        Me.ButtonSum.TabIndex = 35
        Me.ButtonSum.Text = "合計欄のみ計算"
        Me.ButtonSum.UseVisualStyleBackColor = False
        '
        'ButtonSave
        '
        Me.ButtonSave.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonSave.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSave.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSave.Location = New System.Drawing.Point(870, 558)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(120, 40)
        Me.ButtonSave.TabIndex = 36
        Me.ButtonSave.Text = "保存"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonDelete.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDelete.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonDelete.Location = New System.Drawing.Point(870, 604)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(120, 34)
        Me.ButtonDelete.TabIndex = 37
        Me.ButtonDelete.Text = "削除"
        Me.ButtonDelete.UseVisualStyleBackColor = False
        '
        'ButtonEnd
        '
        Me.ButtonEnd.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonEnd.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonEnd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonEnd.Location = New System.Drawing.Point(870, 644)
        Me.ButtonEnd.Name = "ButtonEnd"
        Me.ButtonEnd.Size = New System.Drawing.Size(120, 40)
        Me.ButtonEnd.TabIndex = 38
        Me.ButtonEnd.Text = "戻る"
        Me.ButtonEnd.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.Controls.Add(Me.FGridGoukei)
        Me.Panel2.Controls.Add(Me.FGridSyuukei)
        Me.Panel2.Location = New System.Drawing.Point(14, 397)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(847, 288)
        Me.Panel2.TabIndex = 23
        '
        'FGridGoukei
        '
        Me.FGridGoukei.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridGoukei.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.Spill
        Me.FGridGoukei.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.FGridGoukei.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridGoukei.ColumnInfo = resources.GetString("FGridGoukei.ColumnInfo")
        Me.FGridGoukei.ExtendLastCol = True
        Me.FGridGoukei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridGoukei.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.FGridGoukei.Location = New System.Drawing.Point(748, 6)
        Me.FGridGoukei.Name = "FGridGoukei"
        Me.FGridGoukei.Rows.Count = 20
        Me.FGridGoukei.Rows.DefaultSize = 16
        Me.FGridGoukei.Rows.Fixed = 2
        Me.FGridGoukei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.FGridGoukei.Size = New System.Drawing.Size(94, 276)
        Me.FGridGoukei.StyleInfo = resources.GetString("FGridGoukei.StyleInfo")
        Me.FGridGoukei.TabIndex = 1
        '
        'FGridSyuukei
        '
        Me.FGridSyuukei.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridSyuukei.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridSyuukei.ColumnInfo = resources.GetString("FGridSyuukei.ColumnInfo")
        Me.FGridSyuukei.ExtendLastCol = True
        Me.FGridSyuukei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridSyuukei.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.FGridSyuukei.Location = New System.Drawing.Point(3, 6)
        Me.FGridSyuukei.Name = "FGridSyuukei"
        Me.FGridSyuukei.Rows.Count = 20
        Me.FGridSyuukei.Rows.DefaultSize = 16
        Me.FGridSyuukei.Rows.Fixed = 0
        Me.FGridSyuukei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.FGridSyuukei.Size = New System.Drawing.Size(747, 276)
        Me.FGridSyuukei.StyleInfo = resources.GetString("FGridSyuukei.StyleInfo")
        Me.FGridSyuukei.TabIndex = 0
        '
        'PanelNissuKanri
        '
        Me.PanelNissuKanri.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PanelNissuKanri.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelNissuKanri.Controls.Add(Me.ButtonInpNissuKanri)
        Me.PanelNissuKanri.Controls.Add(Me.LabelNissuKanriState)
        Me.PanelNissuKanri.Controls.Add(Me.Label23)
        Me.PanelNissuKanri.Location = New System.Drawing.Point(786, 273)
        Me.PanelNissuKanri.Name = "PanelNissuKanri"
        Me.PanelNissuKanri.Size = New System.Drawing.Size(69, 118)
        Me.PanelNissuKanri.TabIndex = 24
        '
        'ButtonInpNissuKanri
        '
        Me.ButtonInpNissuKanri.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonInpNissuKanri.Location = New System.Drawing.Point(7, 74)
        Me.ButtonInpNissuKanri.Name = "ButtonInpNissuKanri"
        Me.ButtonInpNissuKanri.Size = New System.Drawing.Size(55, 35)
        Me.ButtonInpNissuKanri.TabIndex = 2
        Me.ButtonInpNissuKanri.Text = "管理票" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入力"
        Me.ButtonInpNissuKanri.UseVisualStyleBackColor = False
        '
        'LabelNissuKanriState
        '
        Me.LabelNissuKanriState.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelNissuKanriState.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelNissuKanriState.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelNissuKanriState.Location = New System.Drawing.Point(7, 42)
        Me.LabelNissuKanriState.Name = "LabelNissuKanriState"
        Me.LabelNissuKanriState.Size = New System.Drawing.Size(55, 25)
        Me.LabelNissuKanriState.TabIndex = 1
        Me.LabelNissuKanriState.Text = "未入力"
        Me.LabelNissuKanriState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(7, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 30)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "利用日数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "管理情報"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelNiccyu
        '
        Me.PanelNiccyu.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PanelNiccyu.Controls.Add(Me.Label26)
        Me.PanelNiccyu.Controls.Add(Me.GcNumberTusyoNissu)
        Me.PanelNiccyu.Controls.Add(Me.Label27)
        Me.PanelNiccyu.Controls.Add(Me.Label25)
        Me.PanelNiccyu.Controls.Add(Me.ComboNiccyuJigyoMei)
        Me.PanelNiccyu.Controls.Add(Me.GcTextNiccyuJigyoCD)
        Me.PanelNiccyu.Location = New System.Drawing.Point(3, 135)
        Me.PanelNiccyu.Name = "PanelNiccyu"
        Me.PanelNiccyu.Size = New System.Drawing.Size(380, 60)
        Me.PanelNiccyu.TabIndex = 19
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(351, 13)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 12)
        Me.Label26.TabIndex = 37
        Me.Label26.Text = "日"
        '
        'GcNumberTusyoNissu
        '
        Me.GcNumberTusyoNissu.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GcNumberTusyoNissu.DropDown.AllowDrop = False
        Me.GcNumberTusyoNissu.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        Me.GcNumberTusyoNissu.Fields.DecimalPart.MaxDigits = 0
        Me.GcNumberTusyoNissu.Fields.IntegerPart.MaxDigits = 2
        Me.GcNumberTusyoNissu.Fields.IntegerPart.MinDigits = 1
        Me.GcNumberTusyoNissu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcNumberTusyoNissu.HighlightText = True
        Me.GcNumberTusyoNissu.Location = New System.Drawing.Point(315, 9)
        Me.GcNumberTusyoNissu.Name = "GcNumberTusyoNissu"
        Me.GcNumberTusyoNissu.Size = New System.Drawing.Size(30, 21)
        Me.GcNumberTusyoNissu.TabIndex = 36
        Me.GcNumberTusyoNissu.Value = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GcNumberTusyoNissu.ValueSign = GrapeCity.Win.Editors.ValueSignControl.Positive
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(256, 13)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 12)
        Me.Label27.TabIndex = 35
        Me.Label27.Text = "通所日数"
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(9, 13)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(101, 12)
        Me.Label25.TabIndex = 30
        Me.Label25.Text = "日中活動先事業者"
        '
        'ComboNiccyuJigyoMei
        '
        Me.ComboNiccyuJigyoMei.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ComboNiccyuJigyoMei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboNiccyuJigyoMei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboNiccyuJigyoMei.FormattingEnabled = True
        Me.ComboNiccyuJigyoMei.Location = New System.Drawing.Point(11, 35)
        Me.ComboNiccyuJigyoMei.Name = "ComboNiccyuJigyoMei"
        Me.ComboNiccyuJigyoMei.Size = New System.Drawing.Size(355, 21)
        Me.ComboNiccyuJigyoMei.TabIndex = 32
        '
        'GcTextNiccyuJigyoCD
        '
        Me.GcTextNiccyuJigyoCD.AllowSpace = GrapeCity.Win.Editors.AllowSpace.None
        Me.GcTextNiccyuJigyoCD.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GcTextNiccyuJigyoCD.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcTextNiccyuJigyoCD.DropDown.AllowDrop = False
        Me.GcTextNiccyuJigyoCD.EditMode = GrapeCity.Win.Editors.EditMode.Insert
        Me.GcTextNiccyuJigyoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcTextNiccyuJigyoCD.Format = "9"
        Me.GcTextNiccyuJigyoCD.HighlightText = True
        Me.GcTextNiccyuJigyoCD.Location = New System.Drawing.Point(116, 8)
        Me.GcTextNiccyuJigyoCD.MaxLength = 10
        Me.GcTextNiccyuJigyoCD.Name = "GcTextNiccyuJigyoCD"
        Me.GcTextNiccyuJigyoCD.Size = New System.Drawing.Size(90, 21)
        Me.GcTextNiccyuJigyoCD.TabIndex = 31
        Me.GcTextNiccyuJigyoCD.Text = "1234567890"
        '
        'PanelAGen
        '
        Me.PanelAGen.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PanelAGen.Controls.Add(Me.LabelJyukyuAGen)
        Me.PanelAGen.Controls.Add(Me.Label22)
        Me.PanelAGen.Controls.Add(Me.LabelJigyoAGen)
        Me.PanelAGen.Controls.Add(Me.Label20)
        Me.PanelAGen.Location = New System.Drawing.Point(850, 10)
        Me.PanelAGen.Name = "PanelAGen"
        Me.PanelAGen.Size = New System.Drawing.Size(145, 52)
        Me.PanelAGen.TabIndex = 17
        '
        'LabelJyukyuAGen
        '
        Me.LabelJyukyuAGen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJyukyuAGen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJyukyuAGen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJyukyuAGen.Location = New System.Drawing.Point(68, 29)
        Me.LabelJyukyuAGen.Name = "LabelJyukyuAGen"
        Me.LabelJyukyuAGen.Size = New System.Drawing.Size(72, 20)
        Me.LabelJyukyuAGen.TabIndex = 57
        Me.LabelJyukyuAGen.Text = "あいうえ"
        Me.LabelJyukyuAGen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(3, 34)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 12)
        Me.Label22.TabIndex = 56
        Me.Label22.Text = "Ａ型減免"
        '
        'LabelJigyoAGen
        '
        Me.LabelJigyoAGen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelJigyoAGen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelJigyoAGen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigyoAGen.Location = New System.Drawing.Point(86, 4)
        Me.LabelJigyoAGen.Name = "LabelJigyoAGen"
        Me.LabelJigyoAGen.Size = New System.Drawing.Size(54, 20)
        Me.LabelJigyoAGen.TabIndex = 55
        Me.LabelJigyoAGen.Text = "あいう"
        Me.LabelJigyoAGen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 9)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(77, 12)
        Me.Label20.TabIndex = 54
        Me.Label20.Text = "Ａ型減免実施"
        '
        'PanelTokutei
        '
        Me.PanelTokutei.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PanelTokutei.Controls.Add(Me.FGridTokutei)
        Me.PanelTokutei.Controls.Add(Me.LabelTokuteiYen)
        Me.PanelTokutei.Controls.Add(Me.Label18)
        Me.PanelTokutei.Location = New System.Drawing.Point(3, 70)
        Me.PanelTokutei.Name = "PanelTokutei"
        Me.PanelTokutei.Size = New System.Drawing.Size(380, 65)
        Me.PanelTokutei.TabIndex = 21
        '
        'FGridTokutei
        '
        Me.FGridTokutei.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridTokutei.AllowResizing = C1.Win.C1FlexGrid.AllowResizingEnum.None
        Me.FGridTokutei.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.FGridTokutei.ColumnInfo = resources.GetString("FGridTokutei.ColumnInfo")
        Me.FGridTokutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridTokutei.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.FGridTokutei.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcross
        Me.FGridTokutei.Location = New System.Drawing.Point(11, 23)
        Me.FGridTokutei.Name = "FGridTokutei"
        Me.FGridTokutei.Rows.Count = 2
        Me.FGridTokutei.Rows.DefaultSize = 16
        Me.FGridTokutei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.FGridTokutei.Size = New System.Drawing.Size(324, 36)
        Me.FGridTokutei.StyleInfo = resources.GetString("FGridTokutei.StyleInfo")
        Me.FGridTokutei.TabIndex = 21
        '
        'LabelTokuteiYen
        '
        Me.LabelTokuteiYen.AutoSize = True
        Me.LabelTokuteiYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelTokuteiYen.Location = New System.Drawing.Point(341, 45)
        Me.LabelTokuteiYen.Name = "LabelTokuteiYen"
        Me.LabelTokuteiYen.Size = New System.Drawing.Size(17, 12)
        Me.LabelTokuteiYen.TabIndex = 22
        Me.LabelTokuteiYen.Text = "円"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(9, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(125, 12)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "特定障害者特別給付費"
        '
        'PanelSyougaiKbn
        '
        Me.PanelSyougaiKbn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PanelSyougaiKbn.Controls.Add(Me.LabelSyougaiKbn)
        Me.PanelSyougaiKbn.Controls.Add(Me.Label28)
        Me.PanelSyougaiKbn.Location = New System.Drawing.Point(850, 130)
        Me.PanelSyougaiKbn.Name = "PanelSyougaiKbn"
        Me.PanelSyougaiKbn.Size = New System.Drawing.Size(145, 29)
        Me.PanelSyougaiKbn.TabIndex = 18
        '
        'LabelSyougaiKbn
        '
        Me.LabelSyougaiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelSyougaiKbn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSyougaiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSyougaiKbn.Location = New System.Drawing.Point(86, 4)
        Me.LabelSyougaiKbn.Name = "LabelSyougaiKbn"
        Me.LabelSyougaiKbn.Size = New System.Drawing.Size(54, 20)
        Me.LabelSyougaiKbn.TabIndex = 55
        Me.LabelSyougaiKbn.Text = "あいう"
        Me.LabelSyougaiKbn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(3, 9)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(77, 12)
        Me.Label28.TabIndex = 54
        Me.Label28.Text = "障害程度区分"
        '
        'ButtonReTotal
        '
        Me.ButtonReTotal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonReTotal.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonReTotal.Location = New System.Drawing.Point(870, 417)
        Me.ButtonReTotal.Name = "ButtonReTotal"
        Me.ButtonReTotal.Size = New System.Drawing.Size(120, 40)
        Me.ButtonReTotal.TabIndex = 34
        Me.ButtonReTotal.Text = "上限額管理後" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "再計算"
        Me.ButtonReTotal.UseVisualStyleBackColor = False
        '
        'PanelJogen
        '
        Me.PanelJogen.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PanelJogen.Controls.Add(Me.Label12)
        Me.PanelJogen.Controls.Add(Me.Label7)
        Me.PanelJogen.Controls.Add(Me.Label8)
        Me.PanelJogen.Controls.Add(Me.ComboKanriKekka)
        Me.PanelJogen.Controls.Add(Me.GcNumberJogenGaku)
        Me.PanelJogen.Controls.Add(Me.Label9)
        Me.PanelJogen.Controls.Add(Me.GcTextJoseiCD)
        Me.PanelJogen.Controls.Add(Me.NumUpDownJoseiRitu)
        Me.PanelJogen.Controls.Add(Me.GcTextJogenJigyoCD)
        Me.PanelJogen.Controls.Add(Me.ComboJogenJigyoMei)
        Me.PanelJogen.Controls.Add(Me.Label13)
        Me.PanelJogen.Controls.Add(Me.Label14)
        Me.PanelJogen.Controls.Add(Me.Label16)
        Me.PanelJogen.Controls.Add(Me.GcNumberKekkaGaku)
        Me.PanelJogen.Controls.Add(Me.Label15)
        Me.PanelJogen.Location = New System.Drawing.Point(385, 60)
        Me.PanelJogen.Name = "PanelJogen"
        Me.PanelJogen.Size = New System.Drawing.Size(610, 75)
        Me.PanelJogen.TabIndex = 20
        '
        'FormEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1002, 693)
        Me.Controls.Add(Me.PanelSyougaiKbn)
        Me.Controls.Add(Me.PanelJogen)
        Me.Controls.Add(Me.PanelNiccyu)
        Me.Controls.Add(Me.ButtonReTotal)
        Me.Controls.Add(Me.PanelTokutei)
        Me.Controls.Add(Me.PanelAGen)
        Me.Controls.Add(Me.PanelNissuKanri)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ButtonEnd)
        Me.Controls.Add(Me.ButtonDelete)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonSum)
        Me.Controls.Add(Me.ButtonTotal)
        Me.Controls.Add(Me.ButtonGetJogenKekka)
        Me.Controls.Add(Me.ButtonGetSvcData)
        Me.Controls.Add(Me.ButtonPageDelete)
        Me.Controls.Add(Me.ButtonPageAdd)
        Me.Controls.Add(Me.ButtonNextPage)
        Me.Controls.Add(Me.ButtonPrevPage)
        Me.Controls.Add(Me.LabelPage)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LabelChiikiKubun)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.LabelJidoMei)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LabelJyukyusyaMei)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelJyukyusyaNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LabelCityMei)
        Me.Controls.Add(Me.LabelCityCD)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelSvcMonth)
        Me.Controls.Add(Me.LabelJigyoMei)
        Me.Controls.Add(Me.LabelJigyoCD)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 720)
        Me.Name = "FormEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "請求情報入力"
        CType(Me.GcNumberJogenGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextJoseiCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUpDownJoseiRitu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextJogenJigyoCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNumberKekkaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.GcDateEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGridMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGridNissu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.FGridGoukei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FGridSyuukei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelNissuKanri.ResumeLayout(False)
        Me.PanelNiccyu.ResumeLayout(False)
        Me.PanelNiccyu.PerformLayout()
        CType(Me.GcNumberTusyoNissu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcTextNiccyuJigyoCD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAGen.ResumeLayout(False)
        Me.PanelAGen.PerformLayout()
        Me.PanelTokutei.ResumeLayout(False)
        Me.PanelTokutei.PerformLayout()
        CType(Me.FGridTokutei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSyougaiKbn.ResumeLayout(False)
        Me.PanelSyougaiKbn.PerformLayout()
        Me.PanelJogen.ResumeLayout(False)
        Me.PanelJogen.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
