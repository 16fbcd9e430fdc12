' Stand-in for the third-party grid control WinFrame.WinGrid: the enumerations its callers name.
Namespace WinFrame.WinGrid

    ''' <summary>Where a cell takes its text colour from.</summary>
    Public Enum CellForeColorSource
        [Default]
        Cell
        CellStyle
        Constant
        ForeColor
        Local
        Style
    End Enum

    ''' <summary>How a column sizes itself; None keeps Width, Fill takes the room left.</summary>
    Public Enum ColumnAutoSizeMode
        None
        AllCells
        AllRows
        Auto
        AutoSizeToCells
        AutoSizeToDisplay
        Cells
        ColumnContents
        ContentsAndHeader
        DataAndHeader
        DisplayedCells
        Fill
        GrowToHeaderAndColumnContents
        Header
        SizeToHeader
    End Enum

    Public Enum GridLinesDisplayType
        [Default]
        All
        Both
        Columns
        Horizontal
        RowsAndColumns
        TreeLevels
        Vertical
        VerticalAndHorizontal
    End Enum

    ''' <summary>What a click selects: whole rows or single cells.</summary>
    Public Enum SelectionGranularity
        Row
        Cell
        GridRow
    End Enum

    Public Enum ColumnAutoSortType
        Values
        ByInternalValue
        DataType
        OnDoubleClick
        OnInitialClick
    End Enum

    Public Enum RowEditMode
        BeginEdit
        CellEdit
        CellRowSwitch
        CellType
        EditControl
        EditCurrent
        EditOnF2
        EditOnKeystrokeOrF2
        FullRowEdit
        InCell
        Inline
        [Object]
        OnKey
        RowClick
    End Enum

    ''' <summary>Which mouse action opens a cell's editor.</summary>
    Public Enum MouseEditMode
        DoubleClick
        ClickEvents
        ClickOnSelectedCell
        Hybrid
        OneClick
        SingleClick
    End Enum

    ''' <summary>What a click on a column header does; the sorting values sort the rows.</summary>
    Public Enum ColumnClickBehavior
        Sort
        ColumnHeaderTextWordWrap
        DoNothing
        Full
        MouseClickAndMove
        None
        [Select]
        SelectColumn
        SmartSort
        SortsEnabled
    End Enum

    Public Enum RowHighlightType
        Row
        Both
        ByRow
        Cell
        CellAndRowHeader
        CurrentAndSelectedRow
        CurrentClick
        CurrentColumnOnly
        CurrentRow
        EntireRow
        EntireRowSelected
        FadeAndHighlightSelected
        FullRow
        FullRowBack
        HighlightFocusedRow
        HighlightFocusedRowAndCell
        Mixed
        Rectangle
        Smart
    End Enum

    Public Enum RowDragBehavior
        [Default]
        Move
        Standard
    End Enum

    ''' <summary>Which keys open a cell's editor.</summary>
    Public Enum KeyboardEditMode
        [Default]
        Both
        EditOnKeystrokeOrF2
        EnterKey
        EnterTab
        Excel2010Style
        F2Key
        Minimal
        NextColumn
        None
    End Enum

    Public Enum BooleanDisplayType
        CheckBox
        Image
    End Enum

    Public Enum WhitespaceClickBehavior
        ClearSelection
        Ignore
    End Enum

    Public Enum ParentRowDoubleClickBehavior
        ToggleExpander
        AutoExpandCollapse
        DoNothing
        Expand
        NoAction
        None
        NothingSpecial
    End Enum

    Public Enum FocusAdvanceDirection
        Right
        Left
        Down
    End Enum

    Public Enum CellDragBehavior
        Everywhere
        Excel2003
    End Enum

End Namespace
