''' <summary>
''' Selects a service type's tables and runs the data entry that uses them. ServiceInput stores the
''' type in shared state, points the shared table-name variables at that type's tables, then shows
''' the selection form modally. SaveSyoguKaizen33 copies its arguments into shared variables and
''' forces the home-care type. It then builds a filter from the payment, office-service and month
''' IDs and returns the result of SaveSyoguKaizenCom. SvcTypeSet reads SvcType, so SvcType must be
''' set before it is called.
''' </summary>
Public Class ClassSvcInput

	''2006/11/30
	Enum ServiceType
		Niccyu = 2  '' 日中一時支援サービス選択時
		Kyojyu = 3  '' 居宅介護サービス選択時
	End Enum

	''
	Sub ServiceInput(ByVal Mode As ServiceType)


		''グローバル変数にサービス種別の値をセット
		SvcType = Mode

		''グローバル変数にサービス種別によるテーブルをセット
		SvcTypeSet()

		Dim frmSelect As FormSelect
		frmSelect = New FormSelect
		'２००６．１２．１７
		frmSelect.ShowDialog()
		' A form shown with ShowDialog is not disposed when it closes, so it is released here.
		frmSelect.Dispose()
		frmSelect = Nothing

	End Sub

	''２００６．１２．０１
	''グローバル変数にサービス種別によるテーブルをセット
	Private Sub SvcTypeSet()

		' Any other SvcType value leaves the table and field variables as they were.
		Select Case SvcType
			''日中一時支援サービスの時
			Case ServiceType.Niccyu
				OyaSvcTable = "T111_NckOyaSvc"
				KoSvcTable = "T112_NckKoSvc"
				KoHiyoTable = "T113_NckKoHiyou"
				OyaIDField = "NckOyaSvcID"
			Case ServiceType.Kyojyu
				OyaSvcTable = "T101_KyjOyaSvc"
				KoSvcTable = "T102_KyjKoSvc"
				KoHiyoTable = "T103_KyjKoHiyou"
				OyaIDField = "KyjOyaSvcID"
		End Select
	End Sub

	''２００６．１２．１７
	''障害者の入力ボタンの操作時の開始処理を判定後、処理を呼ぶ
	Public Function SaveSyoguKaizen33(ByVal MainDB As IxtaTix.ClassComDB, _
										 ByVal CurMonth As String, _
										 ByVal CurShikyuID As String, _
										 ByVal SelJgSvcID As String, _
										 ByVal JigyoCD As String, _
										 ByVal SvcSyuruiCD As String, _
										 ByVal SyoguKasan As Byte, _
										 ByVal SvcCD As String, _
										 ByVal SvcMei As String, _
										 ByVal KasanRitu As Integer, _
										 ByVal GensanRitu As Integer) As Boolean

		ComDB = MainDB                              '使用するデータベースのコピー
		strCurMonth = CurMonth                      '現在の処理月
		strCurShikyuID = CurShikyuID   '現在の支給決定者の支給管理ID
		'２００６．１２．１１
		'String ---> Integerへ変更
		strSelJgSvcID = CInt(SelJgSvcID)                  '現在の事業所サービス管理ID
		SelJigyoCD = JigyoCD                      '選択された事業所コード
		SelSvcSyuruiCD = SvcSyuruiCD           '選火された事業所種類コード
		JigyoServiceInfo.SyoguKaizen = SyoguKasan            '選択された事業所の障害者加算コード

		''サービス種別、コード、名称などから情報をセット
		Dim CodeInfo As CodeStruct
		CodeInfo = New CodeStruct
		''入力、或いは選択されたコード
		CodeInfo.Code = SvcCD
		''コードに対応した名称
		CodeInfo.Meisyou = SvcMei

		''グローバル変数に居宅介護をセット
		SvcType = ServiceType.Kyojyu
		''グローバル変数にサービス種別によるテーブルをセット
		SvcTypeSet()


		Dim strCurKjtKanriID As String

		' The values are joined in unquoted: ShikyuID "5", SelJgSvcID "12" and month "200612" give
		' " WHERE ShikyuuKanriID = 5 AND JgySvcKanriID = 12 AND Month = 200612".
		strCurKjtKanriID = " WHERE ShikyuuKanriID = " & strCurShikyuID
		'２００６．１２．１１
		strCurKjtKanriID = strCurKjtKanriID & " AND JgySvcKanriID = " & strSelJgSvcID
		strCurKjtKanriID = strCurKjtKanriID & " AND Month = " & strCurMonth

		''障害者加算の処理を呼ぶ
		SaveSyoguKaizen33 = SaveSyoguKaizenCom(strCurKjtKanriID, CodeInfo, KasanRitu, GensanRitu)

	End Function

End Class
