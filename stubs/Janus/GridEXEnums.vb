' Stand-in for the Janus grid controls (GridEX): the enumerations, written from this program's
' callers. Where the program assigns plain integers, the values below give the same meaning
' (TextAlignment.Center = 2, FormatMode.Custom = 1, EditType.NoEdit = 0, EditType.TextBox = 1,
' TriState.True = 2 for FontItalic).

Namespace Janus.Windows.GridEX

    Public Enum InheritableBoolean
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    Public Enum FilterMode
        None = 0
        Automatic = 1
    End Enum

    Public Enum SelectionMode
        SingleSelection = 0
        MultipleSelection = 1
    End Enum

    Public Enum EditType
        NoEdit = 0
        TextBox = 1
        Combo = 2
    End Enum

    Public Enum TextAlignment
        Empty = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum FormatMode
        [Default] = 0
        Custom = 1
    End Enum

    Public Enum GroupInterval
        [Default] = 0
        Value = 1
        Text = 2
    End Enum

    Public Enum CellLayoutMode
        [Default] = 0
        OneCell = 1
    End Enum

    Public Enum View
        TableView = 0
        CardView = 1
    End Enum

    Public Enum SortOrder
        Ascending = 1
        Descending = 2
    End Enum

    ''' <summary>How a value typed in the filter row is compared with the cells.</summary>
    Public Enum FilterConditionOperator
        Equal = 0
        Contains = 1
        BeginsWith = 2
    End Enum

    Public Enum FilterRowButtonStyle
        None = 0
        ConditionOperatorDropDown = 1
        ButtonsWithVisualStyle = 2
    End Enum

    ''' <summary>Operators of filter and format conditions.</summary>
    Public Enum ConditionOperator
        Equal = 0
        NotEqual = 1
        GreaterThan = 2
        GreaterThanOrEqualTo = 3
        LessThan = 4
        LessThanOrEqualTo = 5
        Contains = 6
        NotContains = 7
        BeginsWith = 8
        EndsWith = 9
        Between = 10
        IsEmpty = 11
        NotIsEmpty = 12
    End Enum

    Public Enum LogicalOperator
        [And] = 0
        [Or] = 1
    End Enum

    ''' <summary>Font flags of a format style: Empty inherits, 2 means on.</summary>
    Public Enum TriState
        Empty = 0
        [False] = 1
        [True] = 2
    End Enum

    Public Enum RowType
        Record = 0
        GroupHeader = 1
    End Enum

End Namespace
