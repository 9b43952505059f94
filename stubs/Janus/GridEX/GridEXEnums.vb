' Stand-in for Janus.Windows.GridEX (Janus GridEX grid control): the enumerations the program names.
' EditType and FilterEditType share their numeric values (the program assigns one to the other).

Namespace Global.Janus.Windows.GridEX

    Public Enum InheritableBoolean
        [Default] = -1
        [False] = 0
        [True] = 1
    End Enum

    Public Enum TriState
        Empty = -1
        [False] = 0
        [True] = 1
    End Enum

    Public Enum AlphaMode
        [Default] = 0
        None
        Translucent
        UseAlpha
        [Overlay]
    End Enum

    Public Enum BackgroundGradientMode
        Vertical = 0
        ForwardDiagonal
        UpwardDiagonal
        Central
    End Enum

    Public Enum BackgroundImageDrawMode
        Centered = 0
    End Enum

    Public Enum BorderStyle
        None = 0
    End Enum

    Public Enum ButtonStyle
        NoButton = 0
        Ellipsis = 2
        Image = 3
    End Enum

    Public Enum CardViewGridlines
        None = 0
        Horizontal
        Vertical
        Both
        ColumnsOnly
        ModernInBoldSeparator
    End Enum

    Public Enum CellButtonDisplayMode
        MouseOver = 0
    End Enum

    Public Enum ColumnAutoSizeMode
        DisplayedCellsAndHeader = 0
    End Enum

    Public Enum ColumnBoundMode
        Bound = 0
        Unbound
    End Enum

    Public Enum ColumnCompareTarget
        Value = 0
        Text
    End Enum

    Public Enum ColumnType
        Text = 0
        CheckBox
    End Enum

    Public Enum ConditionOperator
        Equal = 0
        Contains
        BeginsWith
    End Enum

    Public Enum FilterConditionOperator
        Equal = 0
        Contains
    End Enum

    Public Enum CustomGroupType
        CompositeColumns = 0
    End Enum

    Public Enum EditMode
        NoEdit = 0
        EditOn
        EditOff
    End Enum

    Public Enum EditTarget
        TextBox = 0
    End Enum

    Public Enum EditType
        NoEdit = 0
        TextBox = 1
        Combo = 2
        DropDownList = 3
        CalendarDropDown = 4
        DateTimePicker = 5
        AutoComplete = 6
        CheckBox = 7
        Custom = 8
    End Enum

    Public Enum FilterEditType
        TextBox = 1
        Combo = 2
        DropDownList = 3
        DateTimePicker = 5
        CheckBox = 7
    End Enum

    Public Enum EnterKeyBehavior
        MoveToNextCell = 0
        TabToNextColumn
        ControlEnterCurrentCell
    End Enum

    Public Enum FilterMode
        None = 0
        Automatic
        Advanced
        Excel2007
    End Enum

    Public Enum FilterRowUpdateMode
        WhenValueChanges = 0
    End Enum

    Public Enum FitColumnsMode
        SizingColumns = 0
        SizingColumnHeaders
        Zooming
        FitPageWidth
    End Enum

    Public Enum GridArea
        Nowhere = 0
        Cell
        ColumnHeader
        RowHeader
    End Enum

    Public Enum GridLines
        None = 0
        Horizontal
        Both
    End Enum

    Public Enum LogicalOperator
        [Or] = 1
    End Enum

    Public Enum RowType
        Record = 0
        GroupHeader
        ColumnHeader
        FilterRow
        NewRecord
    End Enum

    Public Enum SelectionMode
        SingleSelection = 0
        MultipleSelection
    End Enum

    Public Enum SortOrder
        Ascending = 1
        Descending = 2
    End Enum

    Public Enum TextAlignment
        Empty = 0
        Near
    End Enum

    Public Enum UpdateMode
        CellUpdate = 0
        RowUpdate
        BoundControl
        LostFocus
    End Enum

    Public Enum View
        TableView = 0
        Table = 0
        CardView = 1
    End Enum

End Namespace
