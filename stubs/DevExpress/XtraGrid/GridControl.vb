' Stand-in for DevExpress XtraGrid GridControl, on a WinForms DataGridView that shows its main view's columns.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    Public Enum ColumnFilterMode
        Value
        DisplayText
    End Enum

    Public Enum ColumnGroupInterval
        [Default]
        Value
        [Date]
        DateRange
        Alphabetical
        DisplayText
    End Enum

    Public Enum ColumnSortMode
        [Default]
        Value
        DisplayText
        [Custom]
    End Enum

    Public Enum FormatConditionEnum
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum

    ' Conditional row colouring is kept as plain settings.
    Public Class StyleFormatCondition
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ApplyToRow As Boolean
        Public Property Column As GridColumn
        Public Property Condition As FormatConditionEnum
        Public Property Value1 As Object
        Public Property Value2 As Object
    End Class

    Public Class GridLevelNode
        Public Property RelationName As String
        Public ReadOnly Property Nodes As New List(Of GridLevelNode)
    End Class

    Public Class GridEmbeddedNavigator
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property ButtonStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property TextLocation As DevExpress.XtraEditors.NavigatorButtonsTextLocation
        Public Property ToolTipIconType As ToolTipIconType
    End Class

    ' A check-box cell over the check editor's stored values (e.g. "Y"/"N"): it shows them as ticked or clear and writes
    ' them back, whatever the DataGridView's own TrueValue/FalseValue handling does.
    Friend Class GridCheckCell
        Inherits DataGridViewCheckBoxCell

        Private ReadOnly Property Edit As RepositoryItemCheckEdit
            Get
                Dim col = If(OwningColumn Is Nothing, Nothing, TryCast(OwningColumn.Tag, GridColumn))
                Return If(col Is Nothing, Nothing, TryCast(col.ColumnEdit, RepositoryItemCheckEdit))
            End Get
        End Property

        Private Function Stored(isChecked As Boolean) As Object
            Return If(isChecked, Edit.ValueChecked, Edit.ValueUnchecked)
        End Function

        Protected Overrides Function GetValue(rowIndex As Integer) As Object
            Dim raw = MyBase.GetValue(rowIndex)
            If Edit Is Nothing OrElse raw Is Nothing OrElse Edit.ValueChecked Is Nothing Then Return raw
            Return Object.Equals(raw, Edit.ValueChecked) OrElse raw.ToString() = Edit.ValueChecked.ToString()
        End Function

        Protected Overrides Function SetValue(rowIndex As Integer, value As Object) As Boolean
            If Edit IsNot Nothing AndAlso TypeOf value Is Boolean Then value = Stored(CBool(value))
            If Edit IsNot Nothing AndAlso TypeOf value Is CheckState Then value = Stored(CType(value, CheckState) = CheckState.Checked)
            Return MyBase.SetValue(rowIndex, value)
        End Function

        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
            If Edit IsNot Nothing AndAlso TypeOf formattedValue Is Boolean Then Return Stored(CBool(formattedValue))
            If Edit IsNot Nothing AndAlso TypeOf formattedValue Is CheckState Then Return Stored(CType(formattedValue, CheckState) = CheckState.Checked)
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function
    End Class

    ''' <summary>
    ''' Unlike the library's GridControl, this one is a DataGridView: only a MainView that is a
    ''' GridView is shown, as the one column set BuildColumns makes, while ViewCollection,
    ''' LevelTree, RepositoryItems and the EmbeddedNavigator settings are only kept, so no detail
    ''' levels or navigator appear.
    ''' </summary>
    Public Class GridControl
        Inherits DataGridView
        Implements ISupportInitialize

        Private FMainView As BaseView
        Private FInitializing As Boolean

        Public Sub New()
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            RowHeadersWidth = 24
            BackgroundColor = SystemColors.Window
        End Sub

        Public ReadOnly Property EmbeddedNavigator As New GridEmbeddedNavigator
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property LevelTree As New GridLevelNode
        Public Property AllowRestoreSelectionAndFocusedRow As DefaultBoolean

        Public Property MainView As BaseView
            Get
                Return FMainView
            End Get
            Set(value As BaseView)
                FMainView = value
                If value IsNot Nothing Then value.GridControl = Me
                If Not FInitializing Then BuildColumns()
            End Set
        End Property

        ' One WinForms column per visible view column, in VisibleIndex order, bound by FieldName.
        Friend Sub BuildColumns()
            Columns.Clear()
            Dim gv = TryCast(FMainView, GridView)
            If gv Is Nothing Then Return
            Dim shown = gv.Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
            For Each col In shown
                Dim dgc As DataGridViewColumn
                Dim ce = TryCast(col.ColumnEdit, RepositoryItemCheckEdit)
                If ce IsNot Nothing Then
                    dgc = New DataGridViewCheckBoxColumn With {.CellTemplate = New GridCheckCell}
                Else
                    dgc = New DataGridViewTextBoxColumn
                End If
                dgc.Name = col.Name
                dgc.DataPropertyName = col.FieldName
                dgc.HeaderText = If(String.IsNullOrEmpty(col.Caption), col.FieldName, col.Caption)
                dgc.ReadOnly = col.OptionsColumn.ReadOnly OrElse Not col.OptionsColumn.AllowEdit
                If col.Width > 0 Then dgc.FillWeight = col.Width
                If col.MinWidth > 0 Then dgc.MinimumWidth = col.MinWidth
                ' Sorting a DataGridView would re-sort the bound DataView itself; the original's sort leaves the data alone.
                dgc.SortMode = DataGridViewColumnSortMode.NotSortable
                dgc.Tag = col
                Columns.Add(dgc)
            Next
        End Sub

        ' Ends the cell and row being edited, so the bound table holds what is on screen.
        Friend Sub PostEdits()
            If IsCurrentCellDirty OrElse IsCurrentCellInEditMode Then EndEdit()
            If DataSource IsNot Nothing AndAlso BindingContext IsNot Nothing Then
                Try
                    BindingContext(DataSource, DataMember).EndCurrentEdit()
                Catch ex As Exception
                End Try
            End If
        End Sub

        ' A check box writes its value at once, as the check edit of the original does.
        Protected Overrides Sub OnCurrentCellDirtyStateChanged(e As EventArgs)
            MyBase.OnCurrentCellDirtyStateChanged(e)
            If IsCurrentCellDirty AndAlso TypeOf CurrentCell Is DataGridViewCheckBoxCell Then CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            PostEdits()
            MyBase.OnLeave(e)
        End Sub

        ' A value the column cannot take is refused in the cell instead of raising a dialog.
        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            e.Cancel = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            FInitializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            FInitializing = False
            BuildColumns()
        End Sub
    End Class

End Namespace
