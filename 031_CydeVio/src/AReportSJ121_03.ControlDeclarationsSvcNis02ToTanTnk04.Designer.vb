Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ121_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    '''<summary>
    '''fldSvcNis02_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcNis02_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''Label128 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label128 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''fldSvcNis03_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcNis03_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcNis03_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcNis03_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''Label129 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label129 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''fldSvcNis04_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcNis04_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcNis04_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcNis04_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''Label130 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label130 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''Label125 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label125 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''Label131 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label131 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''fldKyfTns01_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns01_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns01_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns01_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns01_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns01_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns01_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns01_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns01_05 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns01_05 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns01_06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns01_06 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns02_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns02_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns02_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns02_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns02_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns02_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns02_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns02_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns02_05 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns02_05 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns02_06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns02_06 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns03_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns03_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns03_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns03_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns03_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns03_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns03_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns03_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns03_05 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns03_05 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns03_06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns03_06 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns04_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns04_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns04_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns04_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns04_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns04_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns04_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns04_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns04_05 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns04_05 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTns04_06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTns04_06 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTnsSum_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTnsSum_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTnsSum_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTnsSum_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTnsSum_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTnsSum_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTnsSum_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTnsSum_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTnsSum_05 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTnsSum_05 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldKyfTnsSum_06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldKyfTnsSum_06 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''Label132 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label132 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''fldTanTnk01_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk01_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTanTnk01_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk01_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTanTnk01_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk01_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTanTnk01_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk01_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''Label133 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label133 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''fldTanTnk02_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk02_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTanTnk02_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk02_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTanTnk02_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk02_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTanTnk02_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk02_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''Label134 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label134 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''fldTanTnk03_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk03_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTanTnk03_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk03_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTanTnk03_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk03_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTanTnk03_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk03_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''Label135 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label135 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''fldTanTnk04_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk04_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTanTnk04_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk04_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTanTnk04_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk04_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTanTnk04_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTanTnk04_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''Label136 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label136 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''Label137 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label137 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''Line6 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Line6 As DataDynamics.ActiveReports.Line

    '''<summary>
    '''Label138 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label138 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''Line7 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Line7 As DataDynamics.ActiveReports.Line

    '''<summary>
    '''Label139 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label139 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''Line8 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Line8 As DataDynamics.ActiveReports.Line

    '''<summary>
    '''Label140 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label140 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''Line9 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Line9 As DataDynamics.ActiveReports.Line

    '''<summary>
    '''Label141 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label141 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''Line10 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Line10 As DataDynamics.ActiveReports.Line

    '''<summary>
    '''Label142 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label142 As DataDynamics.ActiveReports.Label

    '''<summary>
    '''Line11 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Line11 As DataDynamics.ActiveReports.Line

    '''<summary>
    '''Label154 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Private WithEvents Label154 As DataDynamics.ActiveReports.Label
End Class
