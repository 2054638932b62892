' Stand-in for DevExpress.XtraEditors.Repository: the editors' settings (RepositoryItem*), which the owning editor applies.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository

    Partial Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Friend FOwner As BaseEdit

        Public Sub New()
            AddHandler Appearance.Changed, AddressOf AppearanceChanged
        End Sub

        ' Tells the owning editor to show the changed settings.
        Protected Sub OnPropertiesChanged()
            If FOwner IsNot Nothing Then FOwner.ApplyProperties()
        End Sub
        Private Sub AppearanceChanged(sender As Object, e As EventArgs)
            OnPropertiesChanged()
        End Sub

        Private FReadOnly As Boolean
        Public Property [ReadOnly] As Boolean
            Get
                Return FReadOnly
            End Get
            Set(value As Boolean)
                FReadOnly = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property Name As String = ""
        Public Property AccessibleRole As AccessibleRole
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        ''' <summary>
        ''' Plain properties such as this one, BorderStyle and NullText only store their value and
        ''' never call OnPropertiesChanged, so the owning editor is not refreshed when they change,
        ''' whereas the library's RepositoryItem raises its change notification for them.
        ''' </summary>
        Public Property AutoHeight As Boolean = True
        Public Property BorderStyle As BorderStyles = BorderStyles.Default
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode
        Public Property ExportMode As ExportMode
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property NullText As String = ""

        ''' <summary>
        ''' BeginInit does nothing in this stub, so each notifying setter still refreshes the owner
        ''' during designer initialisation, and EndInit refreshes it once more; the library's
        ''' RepositoryItem holds such updates back until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            OnPropertiesChanged()
        End Sub
    End Class

    Partial Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private FCharacterCasing As CharacterCasing
        Private FMaxLength As Integer
        Private FPasswordChar As Char

        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default
        ''' <summary>
        ''' This MaskProperties keeps only MaskType and AutoComplete, while the library's also
        ''' carries the mask string itself (EditMask) and further options.
        ''' </summary>
        Public ReadOnly Property Mask As New MaskProperties

        Public Property CharacterCasing As CharacterCasing
            Get
                Return FCharacterCasing
            End Get
            Set(value As CharacterCasing)
                FCharacterCasing = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property MaxLength As Integer
            Get
                Return FMaxLength
            End Get
            Set(value As Integer)
                FMaxLength = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return FPasswordChar
            End Get
            Set(value As Char)
                FPasswordChar = value : OnPropertiesChanged()
            End Set
        End Property
    End Class

    Partial Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Private FScrollBars As ScrollBars
        Public Property ScrollBars As ScrollBars
            Get
                Return FScrollBars
            End Get
            Set(value As ScrollBars)
                FScrollBars = value : OnPropertiesChanged()
            End Set
        End Property
    End Class

    Partial Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public Event ButtonClick As ButtonPressedEventHandler

        Public Sub New()
            Buttons.Changed = AddressOf OnPropertiesChanged
        End Sub
        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Property TextEditStyle As TextEditStyles

        Friend Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub
    End Class

    Partial Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject
        Public Property PopupResizeMode As ResizeMode
        Public Property ShowDropDown As ShowDropDown = ShowDropDown.SingleClick
    End Class

    Partial Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Public Sub New()
            Items.Changed = AddressOf OnPropertiesChanged
        End Sub
        Public ReadOnly Property Items As New ComboBoxItemCollection
        Public Property HighlightedItemStyle As HighlightStyle
    End Class

    Partial Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemPopupBase
        Private FDataSource As Object
        Private FDisplayMember As String = ""
        Private FValueMember As String = ""

        Public Sub New()
            Columns.Changed = AddressOf OnPropertiesChanged
        End Sub
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public ReadOnly Property AppearanceDropDownHeader As New AppearanceObject
        Public Property BestFitMode As BestFitMode
        Public Property HeaderClickMode As HeaderClickMode
        Public Property SearchMode As SearchMode
        Public Property HighlightedItemStyle As HighlightStyle

        Public Property DataSource As Object
            Get
                Return FDataSource
            End Get
            Set(value As Object)
                FDataSource = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return FDisplayMember
            End Get
            Set(value As String)
                FDisplayMember = value : OnPropertiesChanged()
            End Set
        End Property
        ' Without a ValueMember the value is the DisplayMember's field.
        Public Property ValueMember As String
            Get
                Return FValueMember
            End Get
            Set(value As String)
                FValueMember = value : OnPropertiesChanged()
            End Set
        End Property
    End Class

    Partial Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
        Public Property SpinStyle As SpinStyles
    End Class

    Partial Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property AppearanceDropDownHeader As New AppearanceObject
        Public ReadOnly Property AppearanceDropDownHeaderHighlight As New AppearanceObject
        Public ReadOnly Property AppearanceDropDownHighlight As New AppearanceObject
        Public ReadOnly Property AppearanceWeekNumber As New AppearanceObject
        Public ReadOnly Property VistaTimeProperties As New RepositoryItemTimeEdit
        Public Property VistaDisplayMode As DefaultBoolean
        Public Property VistaEditTime As DefaultBoolean
        Public Property WeekNumberRule As WeekNumberRule
    End Class

    Partial Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property SpinStyle As SpinStyles
    End Class

    Partial Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit
        Public Property Caption As String = ""
        Public Property BrowserWindowStyle As System.Diagnostics.ProcessWindowStyle
        Public Property ImageAlignment As HorzAlignment
    End Class

    Partial Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private FCaption As String = "Check"
        Private FValueChecked As Object = True
        Private FValueUnchecked As Object = False

        Public Property CheckStyle As CheckStyles
        Public Property NullStyle As StyleIndeterminate
        Public Property DisplayValueChecked As String = ""
        Public Property DisplayValueUnchecked As String = ""
        Public Property GlyphAlignment As HorzAlignment

        Public Property Caption As String
            Get
                Return FCaption
            End Get
            Set(value As String)
                FCaption = value : OnPropertiesChanged()
            End Set
        End Property
        ' An editor still holding the old checked/unchecked value takes the new one.
        Public Property ValueChecked As Object
            Get
                Return FValueChecked
            End Get
            Set(value As Object)
                Dim old As Object = FValueChecked
                FValueChecked = value
                If FOwner IsNot Nothing Then FOwner.ReplaceValue(old, value)
            End Set
        End Property
        Public Property ValueUnchecked As Object
            Get
                Return FValueUnchecked
            End Get
            Set(value As Object)
                Dim old As Object = FValueUnchecked
                FValueUnchecked = value
                If FOwner IsNot Nothing Then FOwner.ReplaceValue(old, value)
            End Set
        End Property
    End Class

    Partial Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public Sub New()
            Items.Changed = AddressOf OnPropertiesChanged
        End Sub
        Public ReadOnly Property Items As New RadioGroupItemCollection
        Private FColumns As Integer
        Public Property Columns As Integer
            Get
                Return FColumns
            End Get
            Set(value As Integer)
                FColumns = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property GlyphAlignment As HorzAlignment
    End Class

    Partial Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
        Private FMaximum As Integer = 100
        Private FMinimum As Integer
        Public Property ProgressKind As ProgressKind
        Public Property ProgressViewStyle As ProgressViewStyle
        Public Property ShowTitle As Boolean
        Public Property Maximum As Integer
            Get
                Return FMaximum
            End Get
            Set(value As Integer)
                FMaximum = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property Minimum As Integer
            Get
                Return FMinimum
            End Get
            Set(value As Integer)
                FMinimum = value : OnPropertiesChanged()
            End Set
        End Property
    End Class

    Partial Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItem
        Public Property ShowTitle As Boolean
    End Class

End Namespace
