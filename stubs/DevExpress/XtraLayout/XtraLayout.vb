' Stand-in for DevExpress XtraLayout: a Panel that places each item's Control in a vertical flow of captioned rows, groups shown with their Text.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraLayout.Utils
    Public Enum LayoutType
        Horizontal
        Vertical
    End Enum

    Public Enum LayoutVisibility
        Always
        Never
        OnlyInCustomization
        OnlyInRuntime
    End Enum

    Public Structure Padding
        Public Sub New(all As Integer)
            Me.New(all, all, all, all)
        End Sub
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom
        End Sub
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
    End Structure
End Namespace

Namespace DevExpress.XtraLayout
    Public Enum ItemDragDropMode
        [Default]
        Allow
        Disable
    End Enum

    Public Enum SizeConstraintsType
        [Default]
        SupportHorzAlignment
        Custom
    End Enum

    Public Enum TextAlignModeGroup
        UseParentOptions
        AlignLocal
        AutoSize
        CustomSize
    End Enum

    Public Enum TextAlignModeItem
        UseParentOptions
        AutoSize
        CustomSize
    End Enum

    Public Class OptionsCustomizationItem
        Public Property AllowDrag As ItemDragDropMode
        Public Property AllowDrop As ItemDragDropMode
    End Class

    Public Class OptionsToolTipItem
        Public Property IconToolTipIconType As ToolTipIconType
        Public Property ToolTipIconType As ToolTipIconType
        Public Property ToolTip As String = ""
        Public Property ToolTipTitle As String = ""
    End Class

    Public Class OptionsItemTextGroup
        Public Property TextAlignMode As TextAlignModeGroup
        Public Property TextToControlDistance As Integer = 5
    End Class

    Public Class LayoutTabPageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property HeaderDisabled As New AppearanceObject
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Public MustInherit Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property CustomizationFormText As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property Visibility As DevExpress.XtraLayout.Utils.LayoutVisibility
        Public Property TextVisible As Boolean = True
        Public Property TextLocation As Locations
        Public Property TextSize As Size
        Public Property TextToControlDistance As Integer = 5
        Public Property Image As Image
        Public Property ImageAlignment As ContentAlignment
        Public Property Padding As DevExpress.XtraLayout.Utils.Padding
        Public Property Spacing As DevExpress.XtraLayout.Utils.Padding
        Public ReadOnly Property AppearanceItemCaption As New AppearanceObject
        Public ReadOnly Property OptionsCustomization As New OptionsCustomizationItem
        Public ReadOnly Property OptionsToolTip As New OptionsToolTipItem

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Partial Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Public Property Control As Control
        Public Property ControlAlignment As ContentAlignment
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property TextAlignMode As TextAlignModeItem
    End Class

    Public Class LayoutGroupItemCollection
        Inherits Collection(Of BaseLayoutItem)
        Public Sub AddRange(items As BaseLayoutItem())
            For Each it As BaseLayoutItem In items
                Add(it)
            Next
        End Sub
    End Class

    Partial Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Public Sub New()
            TextLocation = Locations.Top
        End Sub
        Public ReadOnly Property Items As New LayoutGroupItemCollection
        Public ReadOnly Property AppearanceGroup As New AppearanceObject
        Public ReadOnly Property AppearanceTabPage As New LayoutTabPageAppearance
        Public ReadOnly Property OptionsItemText As New OptionsItemTextGroup
        Public Property BackgroundImageLayout As ImageLayout
        Public Property CaptionImageLocation As GroupElementLocation
        Public Property ContentImageAlignment As ContentAlignment
        Public Property DefaultLayoutType As DevExpress.XtraLayout.Utils.LayoutType
        Public Property EnableIndentsWithoutBorders As DefaultBoolean
        Public Property ExpandButtonLocation As GroupElementLocation
        Public Property ExpandButtonMode As DevExpress.Utils.Controls.ExpandButtonMode
        Public Property ExpandButtonVisible As Boolean
        Public Property ExpandOnDoubleClick As Boolean
        Public Property GroupBordersVisible As Boolean = True
    End Class

    ' Lays the Root group's items out from top to bottom: a caption row per group, then per item its caption and its control.
    Partial Public Class LayoutControl
        Inherits Panel
        Implements DevExpress.XtraEditors.IStyleController, ISupportInitialize

        Private FRoot As LayoutControlGroup
        Private FInLayout As Boolean
        Private ReadOnly FCaptions As New List(Of KeyValuePair(Of Rectangle, BaseLayoutItem))

        Public Sub New()
            AutoScroll = True
            DoubleBuffered = True
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Public Property Root As LayoutControlGroup
            Get
                Return FRoot
            End Get
            Set(value As LayoutControlGroup)
                FRoot = value : PerformLayout()
            End Set
        End Property

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            If FInLayout OrElse FRoot Is Nothing Then Return
            FInLayout = True
            Try
                FCaptions.Clear()
                Dim y As Integer = 4
                ' Every visible item gets its own row. The row spans the client width less 8
                ' pixels, with a minimum of 50. DevExpress instead places items side by side in a
                ' tree and honors their Size. For example, with a client width of 300 and no
                ' caption, a control starts at x 4 and is 292 wide.
                PlaceGroup(FRoot, 4, Math.Max(ClientSize.Width - 8, 50), y, True)
                AutoScrollMinSize = New Size(0, y)
            Finally
                FInLayout = False
            End Try
            Invalidate()
        End Sub

        ' Hides the controls of an item or group that is never shown.
        Private Shared Sub HideItem(it As BaseLayoutItem)
            If TypeOf it Is LayoutControlItem AndAlso CType(it, LayoutControlItem).Control IsNot Nothing Then CType(it, LayoutControlItem).Control.Visible = False
            If TypeOf it Is LayoutControlGroup Then
                For Each child As BaseLayoutItem In CType(it, LayoutControlGroup).Items
                    HideItem(child)
                Next
            End If
        End Sub

        Private Sub PlaceGroup(group As LayoutControlGroup, x As Integer, width As Integer, ByRef y As Integer, isRoot As Boolean)
            ' Only Never hides an item here, so a group or item set to OnlyInCustomization is
            ' placed and shown. DevExpress hides such items outside customization mode.
            If group.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never Then HideItem(group) : Return
            Dim framed As Boolean = group.GroupBordersVisible AndAlso Not isRoot
            If framed AndAlso group.TextVisible Then
                FCaptions.Add(New KeyValuePair(Of Rectangle, BaseLayoutItem)(New Rectangle(x, y, width, 20), group))
                y += 24 : x += 6 : width -= 12
            End If
            Dim labelWidth As Integer = 0
            For Each it As BaseLayoutItem In group.Items
                If TypeOf it Is LayoutControlItem AndAlso it.TextVisible AndAlso it.TextLocation <> Locations.Top Then
                    labelWidth = Math.Max(labelWidth, Math.Max(it.TextSize.Width, TextRenderer.MeasureText(it.Text, Font).Width))
                End If
            Next
            ' Location only sets the order here, by Y and then X, and the items are stacked. Two
            ' items that share a row in DevExpress therefore appear one below the other.
            Dim ordered As List(Of BaseLayoutItem) = group.Items.OrderBy(Function(i) i.Location.Y).ThenBy(Function(i) i.Location.X).ToList()
            For Each it As BaseLayoutItem In ordered
                If it.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never Then HideItem(it) : Continue For
                If TypeOf it Is LayoutControlGroup Then
                    PlaceGroup(CType(it, LayoutControlGroup), x, width, y, False)
                ElseIf TypeOf it Is LayoutControlItem Then
                    Dim item As LayoutControlItem = CType(it, LayoutControlItem)
                    Dim ctl As Control = item.Control
                    Dim h As Integer = If(ctl Is Nothing, 20, Math.Max(ctl.Height, 20))
                    Dim cx As Integer = x
                    If item.TextVisible Then
                        If item.TextLocation = Locations.Top Then
                            FCaptions.Add(New KeyValuePair(Of Rectangle, BaseLayoutItem)(New Rectangle(x, y, width, 18), item))
                            y += 18
                        Else
                            FCaptions.Add(New KeyValuePair(Of Rectangle, BaseLayoutItem)(New Rectangle(x, y, labelWidth, h), item))
                            cx = x + labelWidth + item.TextToControlDistance
                        End If
                    End If
                    If ctl IsNot Nothing Then
                        If ctl.Parent IsNot Me Then Controls.Add(ctl)
                        ctl.Bounds = New Rectangle(cx + AutoScrollPosition.X, y + AutoScrollPosition.Y, Math.Max(x + width - cx, 20), h)
                    End If
                    y += h + 4
                Else
                    y += Math.Max(it.Size.Height, 0)
                End If
            Next
            If framed Then y += 6
        End Sub

        ''' <summary>
        ''' Captions are drawn with the control's own Font and ForeColor, and AppearanceItemCaption
        ''' and AppearanceGroup are not used. A group gets a bold caption with a line under it,
        ''' where DevExpress draws a group frame.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            For Each cap As KeyValuePair(Of Rectangle, BaseLayoutItem) In FCaptions
                Dim r As Rectangle = cap.Key
                If TypeOf cap.Value Is LayoutControlGroup Then
                    Using f As New Font(Font, FontStyle.Bold)
                        TextRenderer.DrawText(e.Graphics, cap.Value.Text, f, r, ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
                    End Using
                    e.Graphics.DrawLine(SystemPens.ControlDark, r.Left, r.Bottom, r.Right, r.Bottom)
                Else
                    TextRenderer.DrawText(e.Graphics, cap.Value.Text, Font, r, ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
                End If
            Next
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            PerformLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub
    End Class
End Namespace
