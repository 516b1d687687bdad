' Stand-in for ComponentOne C1FlexGrid (C1.Win.C1FlexGrid): the enumerations its callers use.
Namespace C1.Win.C1FlexGrid

    ''' <summary>列・行のドラッグ移動</summary>
    Public Enum AllowDraggingEnum
        ''' <summary>
        ''' Only None and Columns are declared, while the C1FlexGrid enumeration also has Rows and
        ''' Both.
        ''' </summary>
        None = 0
        Columns = 1
    End Enum

    ''' <summary>カーソルセルの枠</summary>
    Public Enum FocusRectEnum
        None = 0
        Light = 1
    End Enum

    ''' <summary>見出しクリックでの並べ替え</summary>
    Public Enum AllowSortingEnum
        None = 0
        [Default] = 1
    End Enum

    ''' <summary>選択の単位</summary>
    Public Enum SelectionModeEnum
        [Default] = 0
        Cell = 1
        Row = 4
        ListBox = 7
    End Enum

    ''' <summary>選択範囲の強調表示</summary>
    Public Enum HighLightEnum
        Always = 0
        Never = 2
    End Enum

    ''' <summary>列幅・行高のマウス変更</summary>
    Public Enum AllowResizingEnum
        None = 0
        Columns = 1
    End Enum

    ''' <summary>Enter キーの動作</summary>
    Public Enum KeyActionEnum
        None = 0
        MoveDown = 1
        MoveAcross = 2
    End Enum

    ''' <summary>セルの結合</summary>
    Public Enum AllowMergingEnum
        None = 0
        Spill = 6
        FixedOnly = 7
    End Enum

    ''' <summary>並べ替えの指定</summary>
    <Flags()>
    Public Enum SortFlags
        None = 0
        Ascending = 1
        Descending = 2
        UseColSort = 64
    End Enum

    ''' <summary>セル内の文字の位置 (General は数値を右、文字を左に寄せる)</summary>
    Public Enum TextAlignEnum
        LeftTop = 0
        LeftCenter = 1
        LeftBottom = 2
        CenterTop = 3
        CenterCenter = 4
        CenterBottom = 5
        RightTop = 6
        RightCenter = 7
        RightBottom = 8
        GeneralTop = 9
        GeneralCenter = 10
        GeneralBottom = 11
    End Enum

    ''' <summary>コンボ・ボタンの表示時期</summary>
    Public Enum ShowButtonsEnum
        OnFocused = 0
        WhenEditing = 1
        Always = 2
        Never = 3
    End Enum

End Namespace
