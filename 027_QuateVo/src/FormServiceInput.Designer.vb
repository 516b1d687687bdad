<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormServiceInput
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

    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LabelJigyoCD As System.Windows.Forms.Label
    Friend WithEvents LabelJigyoMei As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LabelChiikiMei As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LabelTanka As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LabelServiceMei As System.Windows.Forms.Label
    Friend WithEvents ButtonNew As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboKeiyaku As System.Windows.Forms.ComboBox
    Friend WithEvents TabHiyo As System.Windows.Forms.TabControl
    Friend WithEvents TabPageDay As System.Windows.Forms.TabPage
    Friend WithEvents TabPageMonth As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FGridHiyoDayList As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents LabelHiyoDaySum As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents LabelHiyoMonthSum As System.Windows.Forms.Label
    Friend WithEvents GcCalendarService As GrapeCity.Win.Calendar.GcCalendar
    Friend WithEvents ButtonCalSelect As System.Windows.Forms.Button
    Friend WithEvents ButtonCalClear As System.Windows.Forms.Button
    Friend WithEvents FGridEntryService As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents FGridEntryHiyo As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents FGridEntryHiyoDay As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ButtonBikou As System.Windows.Forms.Button
    Friend WithEvents ButtonGridSelect As System.Windows.Forms.Button
    Friend WithEvents ButtonGridClear As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioHiyou As System.Windows.Forms.RadioButton
    Friend WithEvents RadioService As System.Windows.Forms.RadioButton
    Friend WithEvents RadioServiceHiyou As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents PanelKeiyaku As System.Windows.Forms.Panel
    Friend WithEvents LabelKeiyakuZan As System.Windows.Forms.Label
    Friend WithEvents LabelKeiyakuRyou As System.Windows.Forms.Label
    Friend WithEvents LabelShikyuTani3 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents LabelShikyuTani1 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ButtonEnd As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelEditMode As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabelCityMei As System.Windows.Forms.Label
    Friend WithEvents LabelCityCD As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LabelSyougaiKbn As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelJidoMei As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelJyukyusyaMei As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelJyukyusyaNo As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents CheckJougenKanri As System.Windows.Forms.CheckBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents LabelKyufuSeikyuSum As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents LabelKyufuSum As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents LabelRiyoSeikyuSum As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents LabelHiyoSum As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents LabelKasanSum As System.Windows.Forms.Label
    Friend WithEvents LabelServiceSum As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents LabelJougenGaku As System.Windows.Forms.Label
    Friend WithEvents LabelRiyoFutanSum As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents FGridHiyoMonthList As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ButtonAllDelete As System.Windows.Forms.Button
    Friend WithEvents FGridServiceList As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonEdit As System.Windows.Forms.Button
    Friend WithEvents ComboNinMe As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComboHelperMei As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboHelperType As System.Windows.Forms.ComboBox
    Friend WithEvents LabelHelperType As System.Windows.Forms.Label
    Friend WithEvents LabelNinMe As System.Windows.Forms.Label
    Friend WithEvents LabelKeiyakuKikan As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LabelTanisu As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LabelKasan As System.Windows.Forms.Label
    Friend WithEvents GcDateTimeTo As GrapeCity.Win.Editors.GcDate
    Friend WithEvents GcDateTimeFrom As GrapeCity.Win.Editors.GcDate
    Friend WithEvents ComboTimeTo As System.Windows.Forms.ComboBox
    Friend WithEvents ComboTimeFrom As System.Windows.Forms.ComboBox
    Friend WithEvents LabelJikanSu As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents LabelKeiyakuOver As System.Windows.Forms.Label
    Friend WithEvents LabelTeikyoRyou As System.Windows.Forms.Label
    Friend WithEvents LabelShikyuTani4 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents LabelShikyuTani2 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents PanelIdou As System.Windows.Forms.Panel
    Friend WithEvents GcDateIdouTo As GrapeCity.Win.Editors.GcDate
    Friend WithEvents GcDateIdouFrom As GrapeCity.Win.Editors.GcDate
    Friend WithEvents LabelIdouJikanSu As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CheckIdou As System.Windows.Forms.CheckBox
    Friend WithEvents ComboHelperID As System.Windows.Forms.ComboBox
    Friend WithEvents ComboHelperTypeCD As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonDetail As System.Windows.Forms.Button
    Friend WithEvents ButtonSyukei As System.Windows.Forms.Button
    Friend WithEvents ButtonFutari As System.Windows.Forms.Button
    Friend WithEvents CheckPreChange As System.Windows.Forms.CheckBox
    Friend WithEvents GcNumberFukusu As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents PanelFukusu As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
