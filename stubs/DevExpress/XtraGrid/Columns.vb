' Stand-in for DevExpress XtraGrid columns (GridColumn and its option sets), as plain settings read by GridControl.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns

    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Enum FilterPopupMode
        [Default]
        List
        CheckedList
        [Date]
        DateSmart
    End Enum

    Public Enum AutoFilterCondition
        [Default]
        [Like]
        Equals
        Contains
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowMerge As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class OptionsColumnFilter
        Public Property AutoFilterCondition As AutoFilterCondition
        Public Property FilterPopupMode As FilterPopupMode
        Public Property ImmediateUpdatePopupDateFilterOnCheck As DefaultBoolean = DefaultBoolean.Default
        Public Property ImmediateUpdatePopupDateFilterOnDateChange As DefaultBoolean = DefaultBoolean.Default
    End Class

    ' A column is hidden until Visible is set, as in designer-made columns of the original.
    Public Class GridColumn
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        ''' <summary>
        ''' Setting Visible, VisibleIndex or Width here only stores the value and nothing rebuilds
        ''' the grid's columns from it, whereas the library's column updates its view at once.
        ''' </summary>
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer
        Public Property MinWidth As Integer
        Public Property ColumnEdit As RepositoryItem
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public Property FilterMode As ColumnFilterMode
        Public Property Fixed As FixedStyle
        Public Property GroupInterval As ColumnGroupInterval
        Public Property ImageAlignment As StringAlignment
        Public Property ShowButtonMode As ShowButtonModeEnum
        Public Property SortMode As ColumnSortMode
        Public Property UnboundType As DevExpress.Data.UnboundColumnType
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        ' The column bound to a field, or Nothing.
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

End Namespace
