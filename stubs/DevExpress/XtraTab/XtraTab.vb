' Stand-in for DevExpress XtraTab (XtraTabControl, XtraTabPage), on the WinForms TabControl and TabPage; header looks are plain settings.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Enum TabHeaderLocation
        Left
        Top
        Right
        Bottom
    End Enum

    Public Enum TabOrientation
        [Default]
        Horizontal
        Vertical
    End Enum

    Public Enum TabPageImagePosition
        Near
        Far
        Center
        None
    End Enum

    Public Enum ClosePageButtonShowMode
        [Default]
        InActiveTabPageHeader
        InAllTabPageHeaders
        InTabControlHeader
        InAllTabPagesAndTabControlHeader
        InActiveTabPageAndTabControlHeader
    End Enum

    <Flags>
    Public Enum TabButtons
        None = 0
        Prev = 1
        [Next] = 2
        Close = 4
        [Default] = 8
    End Enum

    Public Enum TabButtonShowMode
        [Default]
        Always
        WhenNeeded
        Never
    End Enum

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property HeaderDisabled As New AppearanceObject
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Public ReadOnly Property Appearance As New PageAppearance
        Public Property ShowCloseButton As DefaultBoolean = DefaultBoolean.Default
        Public Property TooltipIconType As ToolTipIconType
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property BorderStylePage As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property ClosePageButtonShowMode As ClosePageButtonShowMode
        Public Property HeaderAutoFill As DefaultBoolean = DefaultBoolean.Default
        Public Property HeaderButtons As TabButtons = TabButtons.Default
        Public Property HeaderButtonsShowMode As TabButtonShowMode
        Public Property HeaderLocation As TabHeaderLocation = TabHeaderLocation.Top
        Public Property HeaderOrientation As TabOrientation
        ''' <summary>
        ''' This shadows the base Multiline, so setting it never reaches the WinForms TabControl.
        ''' HeaderLocation and ShowTabHeader are also only stored, whereas in DevExpress they move
        ''' or hide the tab headers.
        ''' </summary>
        Public Shadows Property MultiLine As DefaultBoolean = DefaultBoolean.Default
        Public Property PageImagePosition As TabPageImagePosition
        Public Property ShowHeaderFocus As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowTabHeader As DefaultBoolean = DefaultBoolean.Default
        Public Shadows Property ShowToolTips As DefaultBoolean = DefaultBoolean.Default

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
