' Stand-in for DevExpress XtraEditors controls that are not editors (label, button, group, panel, form, list, style controller), on WinForms controls.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    Partial Public Class LabelControl
        Inherits Label
        Private FAutoSizeMode As LabelAutoSizeMode

        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return FAutoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                ' Vertical is treated like Horizontal here, so the label grows in both directions;
                ' in DevExpress, Vertical keeps the width fixed and grows only the height to fit
                ' wrapped text.
                FAutoSizeMode = value : AutoSize = (value <> LabelAutoSizeMode.None)
            End Set
        End Property
        Public Property ImageAlignToText As ImageAlignToText
        Public Property LineLocation As LineLocation
        Public Property LineOrientation As LabelLineOrientation
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property ToolTip As String = ""
        Public Property ToolTipIconType As ToolTipIconType
        Public Property ToolTipController As ToolTipController
    End Class

    Partial Public Class SimpleButton
        Inherits Button

        Public Sub New()
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub
        Public Shadows ReadOnly Property Appearance As New AppearanceObject

        ' Runs the Click handlers of an enabled button, shown or not yet shown.
        Public Shadows Sub PerformClick()
            If Enabled Then OnClick(EventArgs.Empty)
        End Sub

        Public Property ButtonStyle As BorderStyles = BorderStyles.Default
        Public Property ImageLocation As ImageLocation
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property ToolTip As String = ""
        Public Property ToolTipTitle As String = ""
        Public Property ToolTipIconType As ToolTipIconType
    End Class

    Partial Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub New()
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' Only Appearance is applied in the constructor; AppearanceCaption is stored but does not
        ''' restyle the caption as it does in DevExpress.
        ''' </summary>
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public Property CaptionImageLocation As GroupElementLocation
        Public Property CaptionLocation As Locations
        Public Property ContentImageAlignment As ContentAlignment
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Partial Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ContentImageAlignment As ContentAlignment
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Partial Public Class XtraForm
        Inherits Form

        Public Sub New()
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
    End Class

    Partial Public Class StyleController
        Inherits Component
        Implements IStyleController, ISupportInitialize

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject
        Public ReadOnly Property AppearanceDropDownHeader As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public Property BorderStyle As BorderStyles = BorderStyles.Default
        Public Property ButtonsStyle As BorderStyles = BorderStyles.Default
        Public Property PopupBorderStyle As PopupBorderStyles
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Checked list on a CheckedListBox; Items are CheckedListBoxItem (Value, CheckState, Enabled), found by index or by value.
    Partial Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize

        Private FSyncing As Boolean

        Public Sub New()
            CheckOnClick = True
            Items.Changed = AddressOf RebuildList
            Items.ItemChangedHandler = AddressOf ShowItem
        End Sub
        Public Shadows ReadOnly Property Items As New CheckedListBoxItemCollection
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property HighlightedItemStyle As HighlightStyle
        Public Property HotTrackSelectMode As HotTrackSelectMode
        ''' <summary>
        ''' SortOrder is only stored, so items stay in insertion order here; DevExpress sorts the
        ''' list by it.
        ''' </summary>
        Public Property SortOrder As SortOrder
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property ToolTipIconType As ToolTipIconType

        Private Sub RebuildList()
            FSyncing = True
            Try
                MyBase.Items.Clear()
                For Each it As CheckedListBoxItem In Items
                    MyBase.Items.Add(it, it.CheckState)
                Next
            Finally
                FSyncing = False
            End Try
        End Sub

        ''' <summary>
        ''' Only the check state reaches the list, so a disabled item still looks enabled here,
        ''' whereas DevExpress draws it greyed.
        ''' </summary>
        Private Sub ShowItem(item As CheckedListBoxItem)
            Dim i As Integer = Items.IndexOf(item)
            If i < 0 OrElse i >= MyBase.Items.Count Then Return
            FSyncing = True
            Try
                SetItemCheckState(i, item.CheckState)
            Finally
                FSyncing = False
            End Try
            Invalidate()
        End Sub

        ' A click changes the item's CheckState, unless the item is disabled.
        Protected Overrides Sub OnItemCheck(e As ItemCheckEventArgs)
            If Not FSyncing AndAlso e.Index >= 0 AndAlso e.Index < Items.Count Then
                Dim item As CheckedListBoxItem = Items(e.Index)
                If Not item.Enabled Then
                    e.NewValue = e.CurrentValue
                Else
                    Dim old As CheckedListBoxItemCollection = item.Owner
                    item.Owner = Nothing
                    item.CheckState = e.NewValue
                    item.Owner = old
                End If
            End If
            MyBase.OnItemCheck(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
