' Stand-in for DevExpress.Utils (enums, appearance objects, tool tips), as plain .NET types.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum HKeyPrefix
        [Default]
        None
        Show
        Hide
    End Enum

    Public Enum Trimming
        [Default]
        None
        Character
        Word
        EllipsisCharacter
        EllipsisWord
        EllipsisPath
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum Locations
        [Default]
        Left
        Top
        Right
        Bottom
    End Enum

    Public Enum GroupElementLocation
        [Default]
        BeforeText
        AfterText
    End Enum

    Public Enum EditorShowMode
        [Default]
        MouseDown
        MouseUp
        Click
        MouseDownFocused
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        [Custom]
    End Enum

    Public Enum ToolTipIconType
        None
        Application
        Asterisk
        [Error]
        Exclamation
        Hand
        Information
        Question
        Warning
        WindLogo
        WindowsLogo
        [Default]
    End Enum

    Public Enum ToolTipIconSize
        Small
        Large
    End Enum

    Public Enum ToolTipLocation
        [Default]
        BottomLeft
        BottomCenter
        BottomRight
        TopLeft
        TopCenter
        TopRight
    End Enum

    Public Enum ToolTipType
        [Default]
        Standard
        SuperTip
    End Enum

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property HotkeyPrefix As HKeyPrefix
        Public Property Trimming As Trimming
        Public Property WordWrap As WordWrap
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
    End Class

    ' Colours and font are applied by the control that owns the appearance (through Changed); the rest is cosmetic.
    Partial Public Class AppearanceObject
        Public Event Changed As EventHandler
        Private FForeColor As Color = Color.Empty
        Private FBackColor As Color = Color.Empty
        Private FFont As Font

        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Property GradientMode As LinearGradientMode
        Public Property ImageAlign As ContentAlignment

        Public Property ForeColor As Color
            Get
                Return FForeColor
            End Get
            Set(value As Color)
                FForeColor = value : Options.UseForeColor = Not value.IsEmpty : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return FBackColor
            End Get
            Set(value As Color)
                FBackColor = value : Options.UseBackColor = Not value.IsEmpty : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Font As Font
            Get
                Return FFont
            End Get
            Set(value As Font)
                FFont = value : Options.UseFont = value IsNot Nothing : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ' Puts the colours and font that were set on a WinForms control.
        Public Sub ApplyTo(ctl As Control)
            If ctl Is Nothing Then Return
            If Not FForeColor.IsEmpty Then ctl.ForeColor = FForeColor
            If Not FBackColor.IsEmpty Then ctl.BackColor = FBackColor
            If FFont IsNot Nothing Then ctl.Font = FFont
        End Sub
    End Class

    Partial Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class KeyShortcut
        ''' <summary>
        ''' The key is ignored and not kept here, unlike DevExpress, where the shortcut holds the
        ''' key it was given.
        ''' </summary>
        Public Sub New(key As Keys)
        End Sub
    End Class

    Partial Public Class SuperToolTip
    End Class

    Partial Public Class ToolTipController
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceTitle As New AppearanceObject
        Public Property AutoPopDelay As Integer = 5000
        Public Property CloseOnClick As DefaultBoolean
        Public Property IconSize As ToolTipIconSize
        Public Property Rounded As Boolean
        Public Property ShowBeak As Boolean
        Public Property ToolTipLocation As ToolTipLocation
        Public Property ToolTipType As ToolTipType
        ''' <summary>
        ''' Empty here; in DevExpress it sets whether this control's tool tip shows HTML-formatted
        ''' text.
        ''' </summary>
        Public Sub SetAllowHtmlText(ctl As Control, value As DefaultBoolean)
        End Sub
        ''' <summary>
        ''' Empty here; in DevExpress it sets the icon shown in this control's tool tip.
        ''' </summary>
        Public Sub SetToolTipIconType(ctl As Control, value As ToolTipIconType)
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Controls
    Public Enum ExpandButtonMode
        Normal
        Inverted
    End Enum
End Namespace
