' Holds the settings and shared state used across the screens. It includes the grid file name, the
' screen kinds, the selected row indexes, the user-definition datasets and the single database
' access object.
Option Explicit On

Imports IxtaTix.FormatControl

Module ModuleCydaTia
#Region "定数"

#Region "ユーザー設定定数"

Public Const GRIDFILENAME As String = "CydaTia.grd"

#End Region

#End Region

#Region "列挙体"

   ''' <summary>
   ''' Values after TYPE_KIHON count up from 0, and TYPE_END follows the last screen.
   ''' </summary>
   Enum ScreenType
      TYPE_KIHON = 0                ' 基本（支給決定）情報
      TYPE_SIKYUINFO                ' 支給情報
      TYPE_SIKYUCONT                ' 支給内容情報
      TYPE_KEIYAKU
      TYPE_END
   End Enum

#End Region

#Region "共通変数"

#Region "画面状態の変数"

   Public ScreenMode As ScreenType = ScreenType.TYPE_KIHON ' 現在の画面種別
   Public SelectJukyuRowNo As Integer = 0                  ' 選択された受給情報行
   Public SelKRirekiRowNo As Integer = 0                   '選択された履歴情報行
   Public TempPath As String = ""                          '一時フォルダパス格納
#End Region

#Region "DATASET"

   Public dsCity As DataSet         ' 市町村別ユーザー定義
   Public dsJigyo As DataSet        ' 事業所別ユーザー定義
   Public dsOther As DataSet        ' その他ユーザー定義

#End Region

#End Region

#Region "DB共通変数"

   ''' <summary>
   ''' InputCheck's contract count query runs through this shared object.
   ''' </summary>
   Public ComDB As IxtaTix.ClassComDB        ' データベースアクセスクラス

#End Region

End Module
