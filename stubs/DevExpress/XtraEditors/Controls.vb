' Stand-in for DevExpress.XtraEditors.Controls: editor buttons, radio/lookup/list items and their collections.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Controls

    ' A collection that tells its owner editor when it changes.
    Public Class EditorItemCollection(Of T)
        Inherits Collection(Of T)
        Friend Changed As Action

        Public Sub AddRange(newItems As T())
            For Each it As T In newItems
                Items.Add(it)
            Next
            OnChanged()
        End Sub

        Protected Sub OnChanged()
            If Changed IsNot Nothing Then Changed()
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item) : OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : OnChanged()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item) : OnChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : OnChanged()
        End Sub
    End Class

    Partial Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageLocation As ImageLocation, image As Image, shortcut As KeyShortcut, appearance As AppearanceObject,
                       toolTip As String, tag As Object, superTip As SuperToolTip, enableImageTransparency As Boolean)
            ' Width, isLeft, imageLocation, shortcut, appearance, toolTip, tag, superTip and
            ' enableImageTransparency are dropped here; DevExpress keeps each of them on the
            ' button.
            Me.Kind = kind : Me.Caption = caption : Me.Enabled = enabled : Me.Visible = visible : Me.Image = image
        End Sub
        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Image As Image
    End Class

    Public Class EditorButtonCollection
        Inherits EditorItemCollection(Of EditorButton)
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Partial Public Class RadioGroupItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = description
        End Sub
        Public Property Value As Object
        Public Property Description As String = ""
        Public Property Enabled As Boolean = True
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class RadioGroupItemCollection
        Inherits EditorItemCollection(Of RadioGroupItem)
        Public Shadows Function Add(item As RadioGroupItem) As Integer
            MyBase.Add(item) : Return Count - 1
        End Function
        ' Index of the first item whose Value equals value, or -1.
        Public Function GetItemIndexByValue(value As Object) As Integer
            For i As Integer = 0 To Count - 1
                If Object.Equals(Me(i).Value, value) Then Return i
            Next
            Return -1
        End Function
    End Class

    Public Class ComboBoxItemCollection
        Inherits EditorItemCollection(Of Object)
        Public Shadows Function Add(item As Object) As Integer
            MyBase.Add(item) : Return Count - 1
        End Function
        Public Overloads Sub AddRange(newItems As System.Collections.ICollection)
            For Each it As Object In newItems
                Items.Add(it)
            Next
            OnChanged()
        End Sub
    End Class

    Partial Public Class LookUpColumnInfo
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName : Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String,
                       visible As Boolean, alignment As HorzAlignment, sortOrder As DevExpress.Data.ColumnSortOrder, allowSort As DefaultBoolean)
            Me.FieldName = fieldName : Me.Caption = caption : Me.Width = width : Me.FormatType = formatType
            Me.FormatString = formatString : Me.Visible = visible : Me.Alignment = alignment : Me.SortOrder = sortOrder : Me.AllowSort = allowSort
        End Sub
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 20
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Visible As Boolean = True
        Public Property Alignment As HorzAlignment
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
        Public Property AllowSort As DefaultBoolean
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits EditorItemCollection(Of LookUpColumnInfo)
    End Class

    Partial Public Class CheckedListBoxItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Sub New(value As Object, isChecked As Boolean)
            Me.Value = value : FCheckState = If(isChecked, CheckState.Checked, CheckState.Unchecked)
        End Sub
        Private FCheckState As CheckState
        Private FEnabled As Boolean = True
        Friend Owner As CheckedListBoxItemCollection
        Public Property Value As Object
        Public Property CheckState As CheckState
            Get
                Return FCheckState
            End Get
            Set(value As CheckState)
                FCheckState = value
                If Owner IsNot Nothing Then Owner.ItemChanged(Me)
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return FEnabled
            End Get
            Set(value As Boolean)
                FEnabled = value
                If Owner IsNot Nothing Then Owner.ItemChanged(Me)
            End Set
        End Property
        Public Overrides Function ToString() As String
            Return If(Value Is Nothing, "", Value.ToString())
        End Function
    End Class

    Public Class CheckedListBoxItemCollection
        Inherits EditorItemCollection(Of CheckedListBoxItem)
        Friend ItemChangedHandler As Action(Of CheckedListBoxItem)

        Friend Sub ItemChanged(item As CheckedListBoxItem)
            If ItemChangedHandler IsNot Nothing Then ItemChangedHandler(item)
        End Sub

        Public Shadows Function Add(value As Object) As Integer
            Dim item As CheckedListBoxItem = TryCast(value, CheckedListBoxItem)
            MyBase.Add(If(item, New CheckedListBoxItem(value))) : Return Count - 1
        End Function
        Public Shadows Function Add(value As Object, isChecked As Boolean) As Integer
            MyBase.Add(New CheckedListBoxItem(value, isChecked)) : Return Count - 1
        End Function

        Default Public Shadows ReadOnly Property Item(index As Integer) As CheckedListBoxItem
            Get
                Return MyBase.Item(index)
            End Get
        End Property
        ' The item whose Value equals value (Nothing if none).
        Default Public Shadows ReadOnly Property Item(itemValue As Object) As CheckedListBoxItem
            Get
                For Each it As CheckedListBoxItem In Me
                    If Object.Equals(it.Value, itemValue) Then Return it
                Next
                Return Nothing
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As CheckedListBoxItem)
            item.Owner = Me
            MyBase.InsertItem(index, item)
        End Sub
    End Class

End Namespace
