' Stand-in for the DevComponents SuperGrid control: the enumerations the designers and forms set.
Namespace DevComponents.DotNetBar.SuperGrid
    Public Enum ColumnAutoSizeMode
        NotSet
        None
        AllCells
        AllCellsExceptHeader
        DisplayedCells
        DisplayedCellsExceptHeader
        ColumnHeader
        Fill
    End Enum

    Public Enum FilterMatchType
        NotSet
        None
        RegularExpressions
        Wildcards
    End Enum

    Public Enum GridLines
        NotSet
        None
        Horizontal
        Vertical
        Both
    End Enum

    Public Enum SelectionGranularity
        Cell
        Row
        RowWithCellHighlight
    End Enum

    Public Enum ActiveRowIndicatorStyle
        NotSet
        None
        Arrow
        Highlight
        Both
        MarkerAndDataCells
    End Enum

    Public Enum SortCycle
        NotSet
        AscDesc
        AscDescNone
    End Enum

    Public Enum SortDirection
        None
        Ascending
        Descending
    End Enum

    Public Enum GridBackgroundImageLayout
        NotSet
        None
        Center
        Stretch
        Tile
        Zoom
    End Enum

    Public Enum ExpandButtonType
        NotSet
        None
        Circle
        Square
        Triangle
    End Enum

    Public Enum ColumnResizeMode
        NotSet
        Disabled
        MoveFollowingElements
    End Enum

    Public Enum GroupBoxEffects
        NotSet
        None
        Move
        Style3D
    End Enum
End Namespace
