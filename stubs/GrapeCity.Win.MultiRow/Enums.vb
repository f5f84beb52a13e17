' Stand-in for GrapeCity MultiRow (GrapeCity.Win.MultiRow.v60): enumerations the templates and screens use.
' Only the members the code names; designer-only values are just stored.

Public Enum MultiRowContentAlignment
    NotSet = 0
    TopLeft = 1
    TopCenter = 2
    TopRight = 4
    MiddleLeft = 16
    MiddleCenter = 32
    MiddleRight = 64
    BottomLeft = 256
    BottomCenter = 512
    BottomRight = 1024
End Enum

Public Enum LineStyle
    None = 0
    Thin
    Hair
    [Double]
    Dotted
    Dashed
    Medium
    Thick
End Enum

Public Enum ResizeMode
    None = 0
    Horizontal = 1
    Vertical = 2
    Both = 3
    HorizontalVertical = 3
    Fix = 4
    Columns = 5
End Enum

Public Enum MultiRowSelectionMode
    None = 0
    [Default]
End Enum

Public Enum MultiRowEllipsisMode
    None = 0
    EllipsisEnd
    Subsequent
End Enum

Public Enum CellButtonVisibility
    NotShown = 0
    Always = 1
    ShowForCurrentCell = 2
    ShowForCurrentRow = 3
End Enum

Public Enum MultiRowTriState
    NotSet = 0
    [True]
    [False]
End Enum

Public Enum ClipboardCopyMode
    Disable = 0
    EnableWithoutHeaderText
End Enum

Public Enum SplitMode
    None = 0
    [Single]
End Enum

Public Enum ViewMode
    [Default] = 0
    ListBox
End Enum

Public Enum MultiRowTextImageRelation
    Overlay = 0
End Enum

Public Enum GradientDirection
    NotSet = 0
End Enum

Public Enum GradientStyle
    NotSet = 0
End Enum

Public Enum ImeSentenceMode
    NotSet = 0
End Enum

Public Enum LineAdjustment
    NotSet = 0
End Enum

Public Enum MultiRowHatchStyle
    NotSet = 0
End Enum

Public Enum TextAdjustment
    NotSet = 0
End Enum

Public Enum TextEffect
    NotSet = 0
End Enum

Public Enum MultiRowComboBoxStyle
    DropDown = 0
    DropDownList
End Enum

Public Enum CellScope
    Row = 0
    ColumnHeader
    ColumnFooter
End Enum
