' Stand-in for DevExpress XtraGrid views (BaseView, GridView): columns and data access over GridControl's DataGridView.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ScrollVisibility
        Never
        Always
        Auto
    End Enum

    Public Enum ShowButtonModeEnum
        [Default]
        ShowAlways
        ShowForFocusedRow
        ShowForFocusedCell
        ShowOnlyInEditor
    End Enum

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Enum GridAnimationType
        [Default]
        AnimateAllContent
        AnimateFocusedItem
        NeverAnimate
    End Enum

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property GridControl As GridControl
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles

        ' The rows the view shows: a DataTable reads back as its DefaultView, which the grid is bound to.
        ' Pending cell edits are written to the table first.
        Public ReadOnly Property DataSource As Object
            Get
                If GridControl Is Nothing Then Return Nothing
                GridControl.PostEdits()
                Dim ds = GridControl.DataSource
                If TypeOf ds Is DataTable Then Return DirectCast(ds, DataTable).DefaultView
                Return ds
            End Get
        End Property

        ''' <summary>
        ''' Both are empty in this stub, so nothing is deferred between them, whereas DevExpress
        ''' views suspend their updates from BeginInit until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        None
        CellFocus
        RowFocus
        RowFullFocus
    End Enum

    Public Enum GroupFooterShowMode
        Hidden
        VisibleIfExpanded
        VisibleAlways
    End Enum

    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
    End Enum

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Enum GroupDrawMode
        [Default]
        Standard
        Office2003
        Office
    End Enum

    Public Enum DetailExpandButtonMode
        [Default]
        AlwaysEnabled
        CheckDefaultDetail
        CheckAllDetails
    End Enum

    Public Class GridViewAppearances
        Public ReadOnly Property ColumnFilterButton As New AppearanceObject
        Public ReadOnly Property ColumnFilterButtonActive As New AppearanceObject
        Public ReadOnly Property CustomizationFormHint As New AppearanceObject
        Public ReadOnly Property DetailTip As New AppearanceObject
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property FilterCloseButton As New AppearanceObject
        Public ReadOnly Property FilterPanel As New AppearanceObject
        Public ReadOnly Property FixedLine As New AppearanceObject
        Public ReadOnly Property FocusedCell As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupButton As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property HorzLine As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property Preview As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property RowSeparator As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property TopNewRow As New AppearanceObject
        Public ReadOnly Property VertLine As New AppearanceObject
        Public ReadOnly Property ViewCaption As New AppearanceObject
    End Class

    Public Class GridViewPrintAppearances
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property FilterPanel As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property Lines As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property Preview As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
    End Class

    Public Class GridOptionsBehavior
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
        Public Property CacheValuesOnRowUpdating As DevExpress.Data.CacheRowValuesMode
        Public Property EditorShowMode As EditorShowMode
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property AllowSort As Boolean = True
    End Class

    Public Class GridOptionsDetail
        Public Property SmartDetailExpandButtonMode As DetailExpandButtonMode
    End Class

    Public Class OptionsColumnLayout
        Public Property AddNewColumns As Boolean = True
        Public Property RemoveOldColumns As Boolean = True
        Public Property StoreLayout As Boolean = True
    End Class

    Public Class GridOptionsLayout
        Public ReadOnly Property Columns As New OptionsColumnLayout
    End Class

    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
    End Class

    Public Class GridOptionsSelection
        Public Property MultiSelectMode As GridMultiSelectMode
    End Class

    Public Class GridOptionsView
        Public Property AnimationType As Base.GridAnimationType
        Public Property GroupDrawMode As GroupDrawMode
        Public Property HeaderFilterButtonShowMode As DevExpress.XtraEditors.Controls.FilterButtonShowMode
        Public Property NewItemRowPosition As NewItemRowPosition
        Public Property ShowFilterPanelMode As Base.ShowFilterPanelMode
        Public Property ShowGroupPanel As Boolean = True
    End Class

    Public Class GridView
        Inherits Base.BaseView

        Public Sub New()
        End Sub

        Public Sub New(grid As GridControl)
            GridControl = grid
        End Sub

        Public ReadOnly Property Columns As New GridColumnCollection
        ''' <summary>
        ''' Here this is a plain List, so adding a condition does not attach it to the view or cause
        ''' a repaint; DevExpress keeps these in a StyleFormatConditionCollection that the view
        ''' owns.
        ''' </summary>
        Public ReadOnly Property FormatConditions As New List(Of StyleFormatCondition)
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property AppearancePrint As New GridViewPrintAppearances
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public ReadOnly Property OptionsLayout As New GridOptionsLayout
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public Property CustomizationFormBounds As Rectangle
        Public Property DetailTabHeaderLocation As DevExpress.XtraTab.TabHeaderLocation
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property GroupFooterShowMode As GroupFooterShowMode
        Public Property HorzScrollVisibility As Base.ScrollVisibility
        Public Property VertScrollVisibility As Base.ScrollVisibility
        Public Property ShowButtonMode As Base.ShowButtonModeEnum

        Public Sub ClearSelection()
            If GridControl IsNot Nothing Then GridControl.ClearSelection()
        End Sub
    End Class

End Namespace
