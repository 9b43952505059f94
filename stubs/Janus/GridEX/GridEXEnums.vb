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
        Transparent
        Translucent
        Opaque
        UseAlpha
        [Overlay]
    End Enum

    Public Enum BackgroundGradientMode
        Horizontal = 0
        Vertical
        ForwardDiagonal
        BackwardDiagonal
        UpwardDiagonal
        DownwardDiagonal
        Central
    End Enum

    Public Enum BackgroundImageDrawMode
        Tile = 0
        Centered
        Stretch
    End Enum

    Public Enum BorderStyle
        [Default] = 0
        None
        Flat
        RaisedLight3D
        Sunken3D
    End Enum

    Public Enum ButtonStyle
        NoButton = 0
        ButtonCell
        Ellipsis
        Image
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
        Always = 0
        MouseOver
        CurrentCell
    End Enum

    Public Enum ColumnAutoSizeMode
        AllCells = 0
        DisplayedCells
        DisplayedCellsAndHeader
        ColumnHeader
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
        Image
    End Enum

    Public Enum ConditionOperator
        Equal = 0
        NotEqual
        GreaterThan
        LessThan
        GreaterThanOrEqualTo
        LessThanOrEqualTo
        Contains
        BeginsWith
        EndsWith
    End Enum

    Public Enum FilterConditionOperator
        Equal = 0
        NotEqual
        GreaterThan
        LessThan
        GreaterThanOrEqualTo
        LessThanOrEqualTo
        Contains
        BeginsWith
        EndsWith
    End Enum

    Public Enum CustomGroupType
        ConditionalRows = 0
        CompositeColumns
    End Enum

    Public Enum EditMode
        NoEdit = 0
        EditOn
        EditOff
    End Enum

    Public Enum EditTarget
        [Default] = 0
        TextBox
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

    Public Enum EnterKeyBehavior
        None = 0
        NextCell
        MoveToNextCell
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
        WhenRowLeaves
    End Enum

    Public Enum FitColumnsMode
        NoFit = 0
        SizingColumns
        SizingColumnHeaders
        Zooming
        FitPageWidth
    End Enum

    Public Enum GridArea
        Nowhere = 0
        Cell
        ColumnHeader
        RowHeader
        NewRow
        FilterRow
    End Enum

    Public Enum GridLines
        None = 0
        Horizontal
        Vertical
        Both
    End Enum

    Public Enum LogicalOperator
        [And] = 0
        [Or]
    End Enum

    Public Enum RowType
        Record = 0
        GroupHeader
        GroupFooter
        ColumnHeader
        FilterRow
        NewRecord
        TotalRow
    End Enum

    Public Enum SelectionMode
        SingleSelection = 0
        MultipleSelection
        MultipleSelectionSameTable
    End Enum

    Public Enum SortOrder
        None = 0
        Ascending
        Descending
    End Enum

    Public Enum TextAlignment
        Empty = 0
        Near
        Center
        Far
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
        SingleCard = 2
    End Enum

End Namespace
