' Builds SQL text that picks the latest history row for each key in one of four tables: offices
' (T001), office service settings (T003), recipients (T022) and their grants (T024). Each builder
' groups by the table's key and returns Max(FromDay) as FromDayMax. The optional condition is
' passed through CheckWhereSQL and placed between FROM and GROUP BY, so a maintainer adding a
' table follows the same pattern.
Option Strict On

Public Class ClassComSQL

    ''' <summary>
    ''' 最新履歴を抽出するためのＳＱＬ（事業所基本：T001)
    ''' </summary>
    ''' <param name="strWhere">条件文</param>
    ''' <returns>ＳＱＬ文</returns>
    Public Function T001NewSQL(Optional ByVal strWhere As String = "") As String

        'WHERE部の整形
        strWhere = CheckWhereSQL(strWhere)

        '事業所コード毎に開始年月が大きい（最新の）ものを抽出する
        Dim strSQL As String = "SELECT JgyNo ,Max(FromDay) AS FromDayMax"
        strSQL &= " FROM T001_JgyBase"
        ' strWhere is inserted as given, so the caller must include the WHERE keyword itself, e.g.
        ' "WHERE JgyNo = '1'".
        strSQL &= strWhere
        strSQL &= " GROUP BY JgyNo"

        Return strSQL

    End Function

    ''' <summary>
    ''' 最新履歴を抽出するためのＳＱＬ（事業所サービス提供区分：T003)
    ''' </summary>
    ''' <param name="strWhere">条件文</param>
    ''' <returns>ＳＱＬ文</returns>
    Public Function T003NewSQL(Optional ByVal strWhere As String = "") As String

        'WHERE部の整形
        strWhere = CheckWhereSQL(strWhere)

        '管理ＩＤ毎に開始年月が大きい（最新の）ものを抽出する
        Dim strSQL As String = "SELECT JgySvcKanriID"
        strSQL &= ", Max(FromDay) AS FromDayMax"
        strSQL &= " FROM T003_JgySvc"
        strSQL &= strWhere
        ' One row per JgySvcKanriID, carrying its latest start month.
        strSQL &= " GROUP BY JgySvcKanriID"

        Return strSQL

    End Function

    ''' <summary>
    ''' 最新履歴を抽出するためのＳＱＬ（受給者基本：T022)
    ''' </summary>
    ''' <param name="strWhere">条件文</param>
    ''' <returns>ＳＱＬ文</returns>
    Public Function T022NewSQL(Optional ByVal strWhere As String = "") As String

        'WHERE部の整形
        strWhere = CheckWhereSQL(strWhere)

        '受給者ＩＤ毎に開始年月が大きい（最新の）ものを抽出する
        Dim strSQL As String = "SELECT JkyID"
        strSQL &= ", Max(FromDay) AS FromDayMax"
        strSQL &= " FROM T022_JkyBase"
        strSQL &= strWhere
        ' One row per JkyID, carrying its latest start month.
        strSQL &= " GROUP BY JkyID"

        Return strSQL

    End Function

    ''' <summary>
    ''' 最新履歴を抽出するためのＳＱＬ（受給者支給決定：T024)
    ''' </summary>
    ''' <param name="strWhere">条件文</param>
    ''' <returns>ＳＱＬ文</returns>
    Public Function T024NewSQL(Optional ByVal strWhere As String = "") As String

        'WHERE部の整形
        strWhere = CheckWhereSQL(strWhere)

        '支給管理ＩＤ毎に開始年月が大きい（最新の）ものを抽出する
        Dim strSQL As String = "SELECT ShikyuuKanriID"
        strSQL &= ", Max(FromDay) AS FromDayMax"
        strSQL &= " FROM T024_Shikyuu"
        strSQL &= strWhere
        ' One row per ShikyuuKanriID, carrying its latest start month.
        strSQL &= " GROUP BY ShikyuuKanriID"

        Return strSQL

    End Function

    ''' <summary>
    ''' where条件を整形する
    ''' </summary>
    ''' <param name="strWhere">条件文（after:where）</param>
    ''' <returns>ＳＱＬ文</returns>
    Private Function CheckWhereSQL(ByVal strWhere As String) As String

        ' A condition that is only blanks trims to empty, so no condition is added.
        strWhere = Trim(strWhere)

        If strWhere <> "" Then

            ' Adds the space that separates the condition from the table name, e.g. "WHERE X=1"
            ' becomes " WHERE X=1". An empty condition stays empty, so the query goes straight to
            ' GROUP BY.
            strWhere = " " & strWhere

        End If

        Return strWhere

    End Function


End Class
