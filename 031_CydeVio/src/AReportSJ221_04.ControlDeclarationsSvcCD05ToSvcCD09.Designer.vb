Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    '''<summary>
    '''fldSvcCD05_06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD05_06 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns05_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns05_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns05_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns05_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns05_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns05_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns05_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns05_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldCnt05_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldCnt05_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldCnt05_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldCnt05_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns05_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns05_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns05_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns05_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns05_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns05_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns05_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns05_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns05_05 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns05_05 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTekiyou05 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTekiyou05 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcNxMei06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcNxMei06 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD06_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD06_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD06_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD06_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD06_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD06_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD06_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD06_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD06_05 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD06_05 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD06_06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD06_06 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns06_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns06_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns06_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns06_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns06_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns06_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns06_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns06_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldCnt06_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldCnt06_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldCnt06_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldCnt06_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns06_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns06_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns06_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns06_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns06_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns06_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns06_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns06_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns06_05 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns06_05 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTekiyou06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTekiyou06 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcNxMei07 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcNxMei07 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD07_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD07_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD07_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD07_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD07_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD07_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD07_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD07_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD07_05 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD07_05 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD07_06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD07_06 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns07_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns07_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns07_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns07_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns07_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns07_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns07_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns07_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldCnt07_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldCnt07_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldCnt07_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldCnt07_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns07_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns07_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns07_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns07_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns07_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns07_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns07_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns07_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns07_05 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns07_05 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTekiyou07 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTekiyou07 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcNxMei08 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcNxMei08 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD08_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD08_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD08_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD08_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD08_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD08_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD08_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD08_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD08_05 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD08_05 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD08_06 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD08_06 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns08_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns08_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns08_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns08_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns08_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns08_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTns08_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTns08_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldCnt08_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldCnt08_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldCnt08_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldCnt08_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns08_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns08_01 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns08_02 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns08_02 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns08_03 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns08_03 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns08_04 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns08_04 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcTns08_05 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcTns08_05 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldTekiyou08 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldTekiyou08 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcNxMei09 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcNxMei09 As DataDynamics.ActiveReports.TextBox

    '''<summary>
    '''fldSvcCD09_01 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから
    '''コード ビハインド ファイルに移動します。
    '''</remarks>
    Private WithEvents fldSvcCD09_01 As DataDynamics.ActiveReports.TextBox

End Class
