' Stand-in for the enums of DevExpress XtraEditors (and .Controls, .Mask, .Repository) used by designer code.

Namespace DevExpress.XtraEditors
    Public Enum ImageLocation
        [Default] = 0
        TopCenter = 1
        MiddleCenter = 2
        MiddleLeft = 3
        MiddleRight = 4
    End Enum

    Public Enum ImageAlignToText
        None
        LeftTop
        LeftCenter
        TopCenter
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Enum LabelLineOrientation
        [Default]
        Horizontal
        Vertical
    End Enum

    Public Enum LineLocation
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum HighlightStyle
        [Default]
        Standard
        Skinned
    End Enum

    Public Enum HotTrackSelectMode
        SelectItemOnHotTrack
        SelectItemOnClick
    End Enum

    Public Enum NavigatorButtonsTextLocation
        None
        Begin
        Center
        [End]
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
        [Default]
    End Enum

    Public Enum PopupBorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        Style3D
    End Enum

    ' Combo = -5: the designer code writes CType(-5, ButtonPredefines) where its twin writes ButtonPredefines.Combo.
    Public Enum ButtonPredefines
        Combo = -5
        Glyph = 0
        Ellipsis = 1
        Close
        Right
        Left
        Up
        Down
        OK
        Plus
        Minus
        Delete
        SpinUp
        SpinDown
        SpinLeft
        SpinRight
        DropDown
    End Enum

    Public Enum CheckStyles
        [Default] = -2
        Standard = 0
        Radio
        UserDefined
        Native
        X
    End Enum

    Public Enum StyleIndeterminate
        Inactive = 0
        Grayed = 1
        Unchecked = 2
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default]
        Buffered
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum ResizeMode
        [Default]
        FrameResize
        LiveResize
    End Enum

    Public Enum ShowDropDown
        Never
        SingleClick
        DoubleClick
    End Enum

    Public Enum SpinStyles
        Vertical
        Horizontal
    End Enum

    Public Enum WeekNumberRule
        [Default] = -1
        FirstDay
        FirstFullWeek
        FirstFourDayWeek
    End Enum

    Public Enum BestFitMode
        None
        BestFit
        BestFitResizePopup
    End Enum

    Public Enum HeaderClickMode
        [Default]
        Sorting
        AutoSearch
    End Enum

    Public Enum SearchMode
        OnlyInPopup
        AutoComplete
        AutoFilter
    End Enum

    Public Enum FilterButtonShowMode
        [Default]
        Button
        SmartTag
    End Enum

    Public Enum ProgressKind
        Horizontal
        Vertical
    End Enum

    Public Enum ProgressViewStyle
        Broken
        Solid
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
    End Enum

    Public Enum AutoCompleteType
        [Default]
        None
        Strong
        Optimistic
    End Enum

    Public Class MaskProperties
        Public Property MaskType As MaskType
        Public Property AutoComplete As AutoCompleteType
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Enum ExportMode
        [Default]
        Value
        DisplayText
    End Enum
End Namespace
