Partial Class FormService
    Inherits System.Windows.Forms.Form

    'フォーム デザイナーで必要です。
    'ComponentDesigner で変更できます。
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormService))
        Dim DateEraField1 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField1 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField1 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField2 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField1 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField3 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateDayField1 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateLiteralField4 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraField2 As GrapeCity.Win.Editors.Fields.DateEraField = New GrapeCity.Win.Editors.Fields.DateEraField
        Dim DateLiteralField5 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateEraYearField2 As GrapeCity.Win.Editors.Fields.DateEraYearField = New GrapeCity.Win.Editors.Fields.DateEraYearField
        Dim DateLiteralField6 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateMonthField2 As GrapeCity.Win.Editors.Fields.DateMonthField = New GrapeCity.Win.Editors.Fields.DateMonthField
        Dim DateLiteralField7 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Dim DateDayField2 As GrapeCity.Win.Editors.Fields.DateDayField = New GrapeCity.Win.Editors.Fields.DateDayField
        Dim DateLiteralField8 As GrapeCity.Win.Editors.Fields.DateLiteralField = New GrapeCity.Win.Editors.Fields.DateLiteralField
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GcDateTo = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton2 = New GrapeCity.Win.Editors.DropDownButton
        Me.GcDateFrom = New GrapeCity.Win.Editors.GcDate(Me.components)
        Me.DropDownButton1 = New GrapeCity.Win.Editors.DropDownButton
        Me.CheckTo = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.FGridMain = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.GroupServiceCD = New System.Windows.Forms.GroupBox
        Me.RadioService54 = New System.Windows.Forms.RadioButton
        Me.RadioService53 = New System.Windows.Forms.RadioButton
        Me.RadioService52 = New System.Windows.Forms.RadioButton
        Me.RadioService15 = New System.Windows.Forms.RadioButton
        Me.RadioService95 = New System.Windows.Forms.RadioButton
        Me.RadioService94 = New System.Windows.Forms.RadioButton
        Me.RadioService93 = New System.Windows.Forms.RadioButton
        Me.RadioService92 = New System.Windows.Forms.RadioButton
        Me.RadioService86 = New System.Windows.Forms.RadioButton
        Me.RadioService85 = New System.Windows.Forms.RadioButton
        Me.RadioService84 = New System.Windows.Forms.RadioButton
        Me.RadioService83 = New System.Windows.Forms.RadioButton
        Me.RadioService82 = New System.Windows.Forms.RadioButton
        Me.RadioService91 = New System.Windows.Forms.RadioButton
        Me.RadioService81 = New System.Windows.Forms.RadioButton
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.RadioService51 = New System.Windows.Forms.RadioButton
        Me.RadioService46 = New System.Windows.Forms.RadioButton
        Me.RadioService44 = New System.Windows.Forms.RadioButton
        Me.RadioService43 = New System.Windows.Forms.RadioButton
        Me.RadioService32 = New System.Windows.Forms.RadioButton
        Me.RadioService41 = New System.Windows.Forms.RadioButton
        Me.RadioService34 = New System.Windows.Forms.RadioButton
        Me.RadioService42 = New System.Windows.Forms.RadioButton
        Me.RadioService33 = New System.Windows.Forms.RadioButton
        Me.RadioService31 = New System.Windows.Forms.RadioButton
        Me.RadioService24 = New System.Windows.Forms.RadioButton
        Me.RadioService23 = New System.Windows.Forms.RadioButton
        Me.RadioService22 = New System.Windows.Forms.RadioButton
        Me.RadioService21 = New System.Windows.Forms.RadioButton
        Me.RadioService14 = New System.Windows.Forms.RadioButton
        Me.RadioService45 = New System.Windows.Forms.RadioButton
        Me.RadioService13 = New System.Windows.Forms.RadioButton
        Me.RadioService12 = New System.Windows.Forms.RadioButton
        Me.RadioService11 = New System.Windows.Forms.RadioButton
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupService = New System.Windows.Forms.GroupBox
        Me.PanelSyoguuGensan = New System.Windows.Forms.Panel
        Me.NumUDSyoguGensan = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.PanelSyoguuKaizen = New System.Windows.Forms.Panel
        Me.ComboSyoguuKaizen = New System.Windows.Forms.ComboBox
        Me.LabelSyogu = New System.Windows.Forms.Label
        Me.PanelFukusiSenmon = New System.Windows.Forms.Panel
        Me.ComboFukusiSenmon = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.PanelTokuteiJigyo = New System.Windows.Forms.Panel
        Me.ComboTokuteiJigyo = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.PanelSiCyoukaku = New System.Windows.Forms.Panel
        Me.CheckSiCyoukaku = New System.Windows.Forms.CheckBox
        Me.PanelJinKetu = New System.Windows.Forms.Panel
        Me.CheckJinKetu = New System.Windows.Forms.CheckBox
        Me.PanelTeiChou = New System.Windows.Forms.Panel
        Me.CheckTeiChou = New System.Windows.Forms.CheckBox
        Me.GroupGekihen = New System.Windows.Forms.GroupBox
        Me.LabelIkouAnteiUnit = New System.Windows.Forms.Label
        Me.GcNumberIkouAntei = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.LabelIkouAntei = New System.Windows.Forms.Label
        Me.LabelGekihen80Unit = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.LabelGekihen80 = New System.Windows.Forms.Label
        Me.GcNumberGekihen80 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNumberGekihen90 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.LabelGekihen90 = New System.Windows.Forms.Label
        Me.GroupHosokuKyufu = New System.Windows.Forms.GroupBox
        Me.GroupYatin = New System.Windows.Forms.GroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.GcNumberYatin = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GroupKounetu = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.GcNumberLightMonth = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.Label20 = New System.Windows.Forms.Label
        Me.GcNumberLightDay = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.RadioLightMonth = New System.Windows.Forms.RadioButton
        Me.RadioLightDay = New System.Windows.Forms.RadioButton
        Me.GroupSyoku = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.GcNumberFoodDay = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNumberSupper = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNumberLunch = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNumberBreakfast = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.RadioFoodDay = New System.Windows.Forms.RadioButton
        Me.RadioFoodMeal = New System.Windows.Forms.RadioButton
        Me.GroupSyougaiSisetu = New System.Windows.Forms.GroupBox
        Me.CheckSyougaiSisetu = New System.Windows.Forms.CheckBox
        Me.GroupSvcRiyoTeiin = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GcNumberSvcRiyoTeiin = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GroupYakanSien = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GcNumberYakanSien = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.PanelSvc94 = New System.Windows.Forms.Panel
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.RadioSvc94Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc94Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc94Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc94Kibo01 = New System.Windows.Forms.RadioButton
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.RadioSvc94Sisetu4 = New System.Windows.Forms.RadioButton
        Me.RadioSvc94Sisetu3 = New System.Windows.Forms.RadioButton
        Me.RadioSvc94Sisetu2 = New System.Windows.Forms.RadioButton
        Me.RadioSvc94Sisetu1 = New System.Windows.Forms.RadioButton
        Me.PanelSvc93 = New System.Windows.Forms.Panel
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.RadioSvc93Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc93Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc93Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc93Kibo01 = New System.Windows.Forms.RadioButton
        Me.PanelSvc92 = New System.Windows.Forms.Panel
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.RadioSvc92Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc92Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc92Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc92Kibo01 = New System.Windows.Forms.RadioButton
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.RadioSvc92Sisetu4 = New System.Windows.Forms.RadioButton
        Me.RadioSvc92Sisetu3 = New System.Windows.Forms.RadioButton
        Me.RadioSvc92Sisetu2 = New System.Windows.Forms.RadioButton
        Me.RadioSvc92Sisetu1 = New System.Windows.Forms.RadioButton
        Me.PanelSvc91 = New System.Windows.Forms.Panel
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.RadioSvc91Kibo05 = New System.Windows.Forms.RadioButton
        Me.RadioSvc91Kibo06 = New System.Windows.Forms.RadioButton
        Me.RadioSvc91Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc91Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc91Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc91Kibo01 = New System.Windows.Forms.RadioButton
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.RadioSvc91Sisetu2 = New System.Windows.Forms.RadioButton
        Me.RadioSvc91Sisetu1 = New System.Windows.Forms.RadioButton
        Me.PanelSvc86 = New System.Windows.Forms.Panel
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.RadioSvc86Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc86Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc86Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc86Kibo01 = New System.Windows.Forms.RadioButton
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.RadioSvc86Sisetu4 = New System.Windows.Forms.RadioButton
        Me.RadioSvc86Sisetu3 = New System.Windows.Forms.RadioButton
        Me.RadioSvc86Sisetu2 = New System.Windows.Forms.RadioButton
        Me.RadioSvc86Sisetu1 = New System.Windows.Forms.RadioButton
        Me.PanelSvc85 = New System.Windows.Forms.Panel
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.RadioSvc85Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc85Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc85Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc85Kibo01 = New System.Windows.Forms.RadioButton
        Me.PanelSvc84 = New System.Windows.Forms.Panel
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.RadioSvc84Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc84Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc84Kibo01 = New System.Windows.Forms.RadioButton
        Me.PanelSvc83 = New System.Windows.Forms.Panel
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.RadioSvc83Kibo06 = New System.Windows.Forms.RadioButton
        Me.RadioSvc83Kibo05 = New System.Windows.Forms.RadioButton
        Me.RadioSvc83Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc83Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc83Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc83Kibo01 = New System.Windows.Forms.RadioButton
        Me.PanelSvc82 = New System.Windows.Forms.Panel
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.RadioSvc82Sisetu2 = New System.Windows.Forms.RadioButton
        Me.RadioSvc82Sisetu1 = New System.Windows.Forms.RadioButton
        Me.PanelSvc81 = New System.Windows.Forms.Panel
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.RadioSvc81Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc81Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc81Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc81Kibo01 = New System.Windows.Forms.RadioButton
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.RadioSvc81Sisetu2 = New System.Windows.Forms.RadioButton
        Me.RadioSvc81Sisetu1 = New System.Windows.Forms.RadioButton
        Me.PanelSvc46 = New System.Windows.Forms.Panel
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.RadioSvc46Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc46Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc46Kibo01 = New System.Windows.Forms.RadioButton
        Me.RadioSvc46Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc46Kibo05 = New System.Windows.Forms.RadioButton
        Me.GroupSvc46Sisetu = New System.Windows.Forms.GroupBox
        Me.RadioSvc46Sisetu2 = New System.Windows.Forms.RadioButton
        Me.RadioSvc46Sisetu1 = New System.Windows.Forms.RadioButton
        Me.GroupSvc46Jinin = New System.Windows.Forms.GroupBox
        Me.RadioSvc46Jinin02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc46Jinin01 = New System.Windows.Forms.RadioButton
        Me.PanelSvc45 = New System.Windows.Forms.Panel
        Me.GroupSvc45Kibo = New System.Windows.Forms.GroupBox
        Me.RadioSvc45Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc45Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc45Kibo01 = New System.Windows.Forms.RadioButton
        Me.RadioSvc45Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc45Kibo05 = New System.Windows.Forms.RadioButton
        Me.GroupSvc45Jinin = New System.Windows.Forms.GroupBox
        Me.RadioSvc45Jinin02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc45Jinin01 = New System.Windows.Forms.RadioButton
        Me.PanelSvc44 = New System.Windows.Forms.Panel
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.RadioSvc44Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc44Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc44Kibo01 = New System.Windows.Forms.RadioButton
        Me.RadioSvc44Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc44Kibo05 = New System.Windows.Forms.RadioButton
        Me.PanelSvc43 = New System.Windows.Forms.Panel
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.RadioSvc43Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc43Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc43Kibo01 = New System.Windows.Forms.RadioButton
        Me.RadioSvc43Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc43Kibo05 = New System.Windows.Forms.RadioButton
        Me.PanelSvc42 = New System.Windows.Forms.Panel
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.RadioSvc42Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc42Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc42Kibo01 = New System.Windows.Forms.RadioButton
        Me.RadioSvc42Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc42Kibo05 = New System.Windows.Forms.RadioButton
        Me.PanelSvc41 = New System.Windows.Forms.Panel
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.RadioSvc41Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc41Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc41Kibo01 = New System.Windows.Forms.RadioButton
        Me.RadioSvc41Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc41Kibo05 = New System.Windows.Forms.RadioButton
        Me.PanelSvc33 = New System.Windows.Forms.Panel
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.RadioSvc33Kibo05 = New System.Windows.Forms.RadioButton
        Me.RadioSvc33Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc33Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc33Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc33Kibo01 = New System.Windows.Forms.RadioButton
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.RadioSvc33Jinin05 = New System.Windows.Forms.RadioButton
        Me.RadioSvc33Jinin02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc33Jinin04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc33Jinin01 = New System.Windows.Forms.RadioButton
        Me.RadioSvc33Jinin03 = New System.Windows.Forms.RadioButton
        Me.PanelSvc32 = New System.Windows.Forms.Panel
        Me.GroupSvc32Kibo = New System.Windows.Forms.GroupBox
        Me.RadioSvc32Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc32Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc32Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc32Kibo01 = New System.Windows.Forms.RadioButton
        Me.GroupSvc32Jinin = New System.Windows.Forms.GroupBox
        Me.RadioSvc32Jinin10 = New System.Windows.Forms.RadioButton
        Me.RadioSvc32Jinin09 = New System.Windows.Forms.RadioButton
        Me.RadioSvc32Jinin08 = New System.Windows.Forms.RadioButton
        Me.RadioSvc32Jinin07 = New System.Windows.Forms.RadioButton
        Me.RadioSvc32Jinin06 = New System.Windows.Forms.RadioButton
        Me.RadioSvc32Jinin05 = New System.Windows.Forms.RadioButton
        Me.RadioSvc32Jinin04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc32Jinin02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc32Jinin03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc32Jinin01 = New System.Windows.Forms.RadioButton
        Me.PanelSvc31 = New System.Windows.Forms.Panel
        Me.GroupSvc31Kibo = New System.Windows.Forms.GroupBox
        Me.RadioSvc31Kibo05 = New System.Windows.Forms.RadioButton
        Me.RadioSvc31Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc31Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc31Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc31Kibo01 = New System.Windows.Forms.RadioButton
        Me.GroupSvc31Jinin = New System.Windows.Forms.GroupBox
        Me.RadioSvc31Jinin02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc31Jinin03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc31Jinin01 = New System.Windows.Forms.RadioButton
        Me.PanelSvc24 = New System.Windows.Forms.Panel
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RadioSvc24Sisetu2 = New System.Windows.Forms.RadioButton
        Me.RadioSvc24Sisetu1 = New System.Windows.Forms.RadioButton
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.ComboSvc24HontaiSisetu = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.RadioSvc24TankiKbn2 = New System.Windows.Forms.RadioButton
        Me.RadioSvc24TankiKbn1 = New System.Windows.Forms.RadioButton
        Me.PanelSvc23 = New System.Windows.Forms.Panel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.RadioSvc23Sisetu2 = New System.Windows.Forms.RadioButton
        Me.RadioSvc23Sisetu1 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioSvc23Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc23Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc23Kibo01 = New System.Windows.Forms.RadioButton
        Me.PanelEiyouHaiti = New System.Windows.Forms.Panel
        Me.ComboEiyouHaiti = New System.Windows.Forms.ComboBox
        Me.LabelEiyouHaiti = New System.Windows.Forms.Label
        Me.PanelSvc22 = New System.Windows.Forms.Panel
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.RadioSvc22Kibo04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc22Kibo03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc22Kibo01 = New System.Windows.Forms.RadioButton
        Me.RadioSvc22Kibo02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc22Kibo05 = New System.Windows.Forms.RadioButton
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.RadioSvc22Jinin10 = New System.Windows.Forms.RadioButton
        Me.RadioSvc22Jinin09 = New System.Windows.Forms.RadioButton
        Me.RadioSvc22Jinin08 = New System.Windows.Forms.RadioButton
        Me.RadioSvc22Jinin07 = New System.Windows.Forms.RadioButton
        Me.RadioSvc22Jinin06 = New System.Windows.Forms.RadioButton
        Me.RadioSvc22Jinin05 = New System.Windows.Forms.RadioButton
        Me.RadioSvc22Jinin04 = New System.Windows.Forms.RadioButton
        Me.RadioSvc22Jinin02 = New System.Windows.Forms.RadioButton
        Me.RadioSvc22Jinin03 = New System.Windows.Forms.RadioButton
        Me.RadioSvc22Jinin01 = New System.Windows.Forms.RadioButton
        Me.GroupTihou = New System.Windows.Forms.GroupBox
        Me.CheckLocalPublic = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.GcMaskTel = New GrapeCity.Win.Editors.GcMask
        Me.GcTextJigyosyaKana = New GrapeCity.Win.Editors.GcTextBox
        Me.GcTextJigyosyaName = New GrapeCity.Win.Editors.GcTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonBack = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.GcIme1 = New GrapeCity.Win.Editors.GcIme
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LabelMode = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LabelJigyosyaName = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.GroupKijunGaitou = New System.Windows.Forms.GroupBox
        Me.CheckKijunGaitou = New System.Windows.Forms.CheckBox
        Me.GroupSvc33Sisetu = New System.Windows.Forms.GroupBox
        Me.RadioSvc33Sisetu1 = New System.Windows.Forms.RadioButton
        Me.RadioSvc33Sisetu2 = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.GcDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FGridMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupServiceCD.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupService.SuspendLayout()
        Me.PanelSyoguuGensan.SuspendLayout()
        CType(Me.NumUDSyoguGensan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSyoguuKaizen.SuspendLayout()
        Me.PanelFukusiSenmon.SuspendLayout()
        Me.PanelTokuteiJigyo.SuspendLayout()
        Me.PanelSiCyoukaku.SuspendLayout()
        Me.PanelJinKetu.SuspendLayout()
        Me.PanelTeiChou.SuspendLayout()
        Me.GroupGekihen.SuspendLayout()
        CType(Me.GcNumberIkouAntei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberGekihen80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberGekihen90, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupHosokuKyufu.SuspendLayout()
        Me.GroupYatin.SuspendLayout()
        CType(Me.GcNumberYatin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupKounetu.SuspendLayout()
        CType(Me.GcNumberLightMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberLightDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupSyoku.SuspendLayout()
        CType(Me.GcNumberFoodDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberSupper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberLunch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNumberBreakfast, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupSyougaiSisetu.SuspendLayout()
        Me.GroupSvcRiyoTeiin.SuspendLayout()
        CType(Me.GcNumberSvcRiyoTeiin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupYakanSien.SuspendLayout()
        CType(Me.GcNumberYakanSien, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSvc94.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.PanelSvc93.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.PanelSvc92.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.PanelSvc91.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.PanelSvc86.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.PanelSvc85.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.PanelSvc84.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.PanelSvc83.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.PanelSvc82.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.PanelSvc81.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.PanelSvc46.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupSvc46Sisetu.SuspendLayout()
        Me.GroupSvc46Jinin.SuspendLayout()
        Me.PanelSvc45.SuspendLayout()
        Me.GroupSvc45Kibo.SuspendLayout()
        Me.GroupSvc45Jinin.SuspendLayout()
        Me.PanelSvc44.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.PanelSvc43.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.PanelSvc42.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.PanelSvc41.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.PanelSvc33.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.PanelSvc32.SuspendLayout()
        Me.GroupSvc32Kibo.SuspendLayout()
        Me.GroupSvc32Jinin.SuspendLayout()
        Me.PanelSvc31.SuspendLayout()
        Me.GroupSvc31Kibo.SuspendLayout()
        Me.GroupSvc31Jinin.SuspendLayout()
        Me.PanelSvc24.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.PanelSvc23.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.PanelEiyouHaiti.SuspendLayout()
        Me.PanelSvc22.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupTihou.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.GcMaskTel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextJigyosyaKana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcTextJigyosyaName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupKijunGaitou.SuspendLayout()
        Me.GroupSvc33Sisetu.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.BackColor = System.Drawing.Color.Beige
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.GcDateTo)
        Me.GroupBox1.Controls.Add(Me.GcDateFrom)
        Me.GroupBox1.Controls.Add(Me.CheckTo)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ButtonDelete)
        Me.GroupBox1.Controls.Add(Me.ButtonAdd)
        Me.GroupBox1.Controls.Add(Me.FGridMain)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(10, 70)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(640, 100)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "サービス提供期間"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Beige
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(578, 29)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 14)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "～"
        '
        'GcDateTo
        '
        Me.GcDateTo.AlternateText.DisplayNull.Text = "無期限"
        CType(Me.GcDateTo, GrapeCity.Win.Editors.FieldsEditorControl).BackColor = System.Drawing.Color.White
        CType(Me.GcDateTo, GrapeCity.Win.Editors.EditBase).ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        CType(Me.GcDateTo, GrapeCity.Win.Editors.EditBase).DisabledBackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GcDateTo.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateTo.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateTo.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateTo.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateTo.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateTo.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.GcDateTo.DropDownCalendar.ShowTodayMark = False
        Me.GcDateTo.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateTo.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateTo.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Legend, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Legend, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateTo.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        DateEraField1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateEraYearField1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField2.Text = "年"
        DateMonthField1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField3.Text = "月"
        DateDayField1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField4.Text = "日"
        Me.GcDateTo.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField1, DateLiteralField1, DateEraYearField1, DateLiteralField2, DateMonthField1, DateLiteralField3, DateDayField1, DateLiteralField4})
        Me.GcDateTo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateTo.Location = New System.Drawing.Point(464, 51)
        Me.GcDateTo.Name = "GcDateTo"
        CType(Me.GcDateTo, GrapeCity.Win.Editors.EditBase).Padding = New System.Windows.Forms.Padding(3, 1, 1, 0)
        Me.GcDateTo.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton2})
        Me.GcDateTo.Size = New System.Drawing.Size(140, 21)
        CType(Me.GcDateTo, GrapeCity.Win.Editors.FieldsEditorControl).TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateTo.TabIndex = 7
        Me.GcDateTo.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'GcDateFrom
        '
        Me.GcDateFrom.AlternateText.DisplayNull.Text = "無期限"
        CType(Me.GcDateFrom, GrapeCity.Win.Editors.FieldsEditorControl).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.GcDateFrom, GrapeCity.Win.Editors.EditBase).ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        CType(Me.GcDateFrom, GrapeCity.Win.Editors.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.GcDateFrom.DropDownCalendar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GcDateFrom.DropDownCalendar.ControlStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateFrom.DropDownCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcDateFrom.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.GcDateFrom.DropDownCalendar.HeaderStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Control, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 1, 25, -25), System.Drawing.SystemColors.ControlDark, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.ControlText, System.Drawing.ContentAlignment.MiddleCenter)
        Me.GcDateFrom.DropDownCalendar.ItemStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateFrom.DropDownCalendar.LegendStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleLeft)
        Me.GcDateFrom.DropDownCalendar.ShowTodayMark = False
        Me.GcDateFrom.DropDownCalendar.TitleStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        Me.GcDateFrom.DropDownCalendar.UseHeaderFormat = True
        Me.GcDateFrom.DropDownCalendar.Weekdays = New GrapeCity.Win.Editors.WeekdaysStyle(New GrapeCity.Win.Editors.DayOfWeekStyle("日", GrapeCity.Win.Editors.ReflectTitle.Legend, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Red, False, False), GrapeCity.Win.Editors.WeekFlags.All), New GrapeCity.Win.Editors.DayOfWeekStyle("月", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("火", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("水", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("木", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("金", GrapeCity.Win.Editors.ReflectTitle.None, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.SystemColors.WindowText, False, False), GrapeCity.Win.Editors.WeekFlags.None), New GrapeCity.Win.Editors.DayOfWeekStyle("土", GrapeCity.Win.Editors.ReflectTitle.Legend, New GrapeCity.Win.Editors.SubStyle(System.Drawing.SystemColors.Window, System.Drawing.Color.Blue, False, False), GrapeCity.Win.Editors.WeekFlags.All))
        Me.GcDateFrom.DropDownCalendar.WeekNumberStyle = New GrapeCity.Win.Editors.Style(System.Drawing.SystemColors.Window, New GrapeCity.Win.Editors.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), System.Drawing.SystemColors.WindowFrame, System.Windows.Forms.BorderStyle.None, New System.Drawing.Font("ＭＳ Ｐゴシック", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Editors.TextEffect.None, System.Drawing.SystemColors.WindowText, System.Drawing.ContentAlignment.MiddleRight)
        DateEraField2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateEraYearField2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField6.Text = "年"
        DateMonthField2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField7.Text = "月"
        DateDayField2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        DateLiteralField8.Text = "日"
        Me.GcDateFrom.Fields.AddRange(New GrapeCity.Win.Editors.Fields.DateField() {DateEraField2, DateLiteralField5, DateEraYearField2, DateLiteralField6, DateMonthField2, DateLiteralField7, DateDayField2, DateLiteralField8})
        Me.GcDateFrom.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcDateFrom.Location = New System.Drawing.Point(432, 24)
        Me.GcDateFrom.Name = "GcDateFrom"
        CType(Me.GcDateFrom, GrapeCity.Win.Editors.EditBase).Padding = New System.Windows.Forms.Padding(3, 1, 1, 0)
        Me.GcDateFrom.SideButtons.AddRange(New GrapeCity.Win.Editors.SideButtonBase() {Me.DropDownButton1})
        Me.GcDateFrom.Size = New System.Drawing.Size(140, 21)
        CType(Me.GcDateFrom, GrapeCity.Win.Editors.FieldsEditorControl).TabAction = GrapeCity.Win.Editors.TabAction.Field
        Me.GcDateFrom.TabIndex = 4
        Me.GcDateFrom.Value = New Date(2010, 12, 22, 18, 48, 5, 0)
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'CheckTo
        '
        Me.CheckTo.AutoSize = True
        Me.CheckTo.BackColor = System.Drawing.Color.Beige
        Me.CheckTo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckTo.Location = New System.Drawing.Point(387, 53)
        Me.CheckTo.Name = "CheckTo"
        Me.CheckTo.Size = New System.Drawing.Size(65, 17)
        Me.CheckTo.TabIndex = 6
        Me.CheckTo.Text = "終了日"
        Me.CheckTo.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Beige
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(385, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "開始日"
        '
        'ButtonDelete
        '
        Me.ButtonDelete.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDelete.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDelete.Location = New System.Drawing.Point(294, 67)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(50, 21)
        Me.ButtonDelete.TabIndex = 2
        Me.ButtonDelete.Text = "削除"
        Me.ButtonDelete.UseVisualStyleBackColor = False
        '
        'ButtonAdd
        '
        Me.ButtonAdd.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAdd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAdd.Location = New System.Drawing.Point(294, 40)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(50, 21)
        Me.ButtonAdd.TabIndex = 1
        Me.ButtonAdd.Text = "追加"
        Me.ButtonAdd.UseVisualStyleBackColor = False
        '
        'FGridMain
        '
        Me.FGridMain.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.FGridMain.AllowEditing = False
        Me.FGridMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FGridMain.ColumnInfo = resources.GetString("FGridMain.ColumnInfo")
        Me.FGridMain.ExtendLastCol = True
        Me.FGridMain.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
        Me.FGridMain.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FGridMain.Location = New System.Drawing.Point(23, 20)
        Me.FGridMain.Name = "FGridMain"
        Me.FGridMain.Rows.DefaultSize = 16
        Me.FGridMain.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.FGridMain.Size = New System.Drawing.Size(265, 68)
        Me.FGridMain.StyleInfo = resources.GetString("FGridMain.StyleInfo")
        Me.FGridMain.TabIndex = 0
        Me.FGridMain.TabStop = False
        '
        'GroupServiceCD
        '
        Me.GroupServiceCD.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupServiceCD.BackColor = System.Drawing.Color.Beige
        Me.GroupServiceCD.Controls.Add(Me.RadioService54)
        Me.GroupServiceCD.Controls.Add(Me.RadioService53)
        Me.GroupServiceCD.Controls.Add(Me.RadioService52)
        Me.GroupServiceCD.Controls.Add(Me.RadioService15)
        Me.GroupServiceCD.Controls.Add(Me.RadioService95)
        Me.GroupServiceCD.Controls.Add(Me.RadioService94)
        Me.GroupServiceCD.Controls.Add(Me.RadioService93)
        Me.GroupServiceCD.Controls.Add(Me.RadioService92)
        Me.GroupServiceCD.Controls.Add(Me.RadioService86)
        Me.GroupServiceCD.Controls.Add(Me.RadioService85)
        Me.GroupServiceCD.Controls.Add(Me.RadioService84)
        Me.GroupServiceCD.Controls.Add(Me.RadioService83)
        Me.GroupServiceCD.Controls.Add(Me.RadioService82)
        Me.GroupServiceCD.Controls.Add(Me.RadioService91)
        Me.GroupServiceCD.Controls.Add(Me.RadioService81)
        Me.GroupServiceCD.Controls.Add(Me.Label24)
        Me.GroupServiceCD.Controls.Add(Me.Label22)
        Me.GroupServiceCD.Controls.Add(Me.RadioService51)
        Me.GroupServiceCD.Controls.Add(Me.RadioService46)
        Me.GroupServiceCD.Controls.Add(Me.RadioService44)
        Me.GroupServiceCD.Controls.Add(Me.RadioService43)
        Me.GroupServiceCD.Controls.Add(Me.RadioService32)
        Me.GroupServiceCD.Controls.Add(Me.RadioService41)
        Me.GroupServiceCD.Controls.Add(Me.RadioService34)
        Me.GroupServiceCD.Controls.Add(Me.RadioService42)
        Me.GroupServiceCD.Controls.Add(Me.RadioService33)
        Me.GroupServiceCD.Controls.Add(Me.RadioService31)
        Me.GroupServiceCD.Controls.Add(Me.RadioService24)
        Me.GroupServiceCD.Controls.Add(Me.RadioService23)
        Me.GroupServiceCD.Controls.Add(Me.RadioService22)
        Me.GroupServiceCD.Controls.Add(Me.RadioService21)
        Me.GroupServiceCD.Controls.Add(Me.RadioService14)
        Me.GroupServiceCD.Controls.Add(Me.RadioService45)
        Me.GroupServiceCD.Controls.Add(Me.RadioService13)
        Me.GroupServiceCD.Controls.Add(Me.RadioService12)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
