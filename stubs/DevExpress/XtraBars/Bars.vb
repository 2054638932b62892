' Stand-in for DevExpress XtraBars items (BarItem, BarButtonItem, BarEditItem) and the bar-and-docking controller; each item makes the WinForms control that shows it on a ribbon page or status bar.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Enum AnimationType
        [Default]
        System
        Fade
        Slide
        Unfold
        Random
        None
    End Enum

    Public Enum BarButtonStyle
        [Default]
        Check
        DropDown
        CheckDropDown
    End Enum

    Public Enum BarItemEventFireMode
        [Default]
        Immediate
        Postponed
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Enum BarMenuMerge
        Add
        MergeItems
        Remove
        Replace
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public MustInherit Class BarItem
        Inherits Component

        Private FCaption As String = ""
        Private FEnabled As Boolean = True

        ' Tells the controls that show this item to refresh.
        Friend Event Changed As EventHandler
        Public Event ItemClick As ItemClickEventHandler

        Public Property Name As String = ""
        Public Property Id As Integer
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
        Public Property Alignment As BarItemLinkAlignment
        ''' <summary>
        ''' Visibility is only stored, so an item set to Never still shows in this stub, whereas
        ''' DevExpress hides it.
        ''' </summary>
        Public Property Visibility As BarItemVisibility
        Public Property ItemClickFireMode As BarItemEventFireMode
        Public Property MergeType As BarMenuMerge
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject

        Public Property Caption As String
            Get
                Return FCaption
            End Get
            Set(value As String)
                FCaption = value
                OnChanged()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return FEnabled
            End Get
            Set(value As Boolean)
                FEnabled = value
                OnChanged()
            End Set
        End Property

        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ' The control that shows this item: large on a ribbon page group, small on the status bar.
        Friend MustOverride Function CreateLinkControl(large As Boolean) As Control

        Protected Sub Follow(ctl As Control, refresh As Action)
            Dim handler As EventHandler = Sub(s, e)
                                              If Not ctl.IsDisposed Then
                                                  ctl.Enabled = FEnabled
                                                  refresh()
                                              End If
                                          End Sub
            AddHandler Changed, handler
            AddHandler ctl.Disposed, Sub(s, e) RemoveHandler Changed, handler
            ctl.Enabled = FEnabled
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        ''' <summary>
        ''' ButtonStyle is ignored when the control is built, so Check and DropDown give a plain
        ''' push button here; in DevExpress a Check button toggles its down state and a DropDown
        ''' button shows an arrow.
        ''' </summary>
        Public Property ButtonStyle As BarButtonStyle

        Friend Overrides Function CreateLinkControl(large As Boolean) As Control
            Dim btn As New Button With {.FlatStyle = FlatStyle.Flat, .UseMnemonic = False}
            btn.FlatAppearance.BorderColor = SystemColors.ControlDark
            Dim img = If(large, If(LargeGlyph, Glyph), If(Glyph, LargeGlyph))
            Dim side = If(large, 32, 16)
            If img IsNot Nothing Then btn.Image = New Bitmap(img, side, side)
            If large Then
                btn.TextImageRelation = TextImageRelation.ImageAboveText
                btn.TextAlign = ContentAlignment.BottomCenter
            Else
                btn.TextImageRelation = TextImageRelation.ImageBeforeText
            End If
            Dim refresh As Action = Sub()
                              btn.Text = Caption
                              Dim sz = TextRenderer.MeasureText(If(Caption, ""), btn.Font)
                              If large Then
                                  btn.Size = New Size(Math.Max(64, sz.Width + 16), 78)
                              Else
                                  btn.Size = New Size(sz.Width + side + 16, 22)
                              End If
                          End Sub
            refresh()
            Follow(btn, refresh)
            AddHandler btn.Click, Sub(s, e) PerformClick()
            Return btn
        End Function
    End Class

    Public Class BarEditItem
        Inherits BarItem

        Private FEditValue As Object

        Public Event EditValueChanged As EventHandler

        Public Property Edit As RepositoryItem
        Public Property CaptionAlignment As HorzAlignment
        Public Property EditorShowMode As EditorShowMode
        Public Property Width As Integer

        Public Property EditValue As Object
            Get
                Return FEditValue
            End Get
            Set(value As Object)
                If Object.Equals(FEditValue, value) Then Return
                FEditValue = value
                OnChanged()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ' A check editor shows as a check box storing ValueChecked/ValueUnchecked; any other editor as a caption and a text box.
        Friend Overrides Function CreateLinkControl(large As Boolean) As Control
            Dim ce = TryCast(Edit, RepositoryItemCheckEdit)
            If ce IsNot Nothing Then
                Dim chk As New CheckBox With {.Text = Caption, .AutoSize = True, .Margin = New Padding(3, 3, 3, 0)}
                Dim refresh As Action = Sub()
                                  chk.Text = Caption
                                  chk.Checked = Object.Equals(EditValue, ce.ValueChecked)
                              End Sub
                refresh()
                Follow(chk, refresh)
                AddHandler chk.CheckedChanged, Sub(s, e) EditValue = If(chk.Checked, ce.ValueChecked, ce.ValueUnchecked)
                Return chk
            End If
            ' Every editor but a check editor, such as a combo box or spin editor, becomes a plain
            ' text box here, and EditValue is set to the typed string; DevExpress shows the
            ' repository item's own editor.
            Dim pnl As New FlowLayoutPanel With {.AutoSize = True, .WrapContents = False, .Margin = New Padding(3, If(large, 6, 0), 3, 0)}
            Dim lbl As New Label With {.AutoSize = True, .Text = Caption, .Margin = New Padding(0, 6, 0, 0)}
            Dim txt As New TextBox With {.Width = If(Width > 0, Width, 100)}
            If Edit IsNot Nothing Then txt.ReadOnly = Edit.ReadOnly
            pnl.Controls.Add(lbl)
            pnl.Controls.Add(txt)
            Dim refreshText As Action = Sub()
                                  lbl.Text = Caption
                                  Dim s = If(EditValue Is Nothing, "", EditValue.ToString())
                                  If txt.Text <> s Then txt.Text = s
                              End Sub
            refreshText()
            Follow(pnl, refreshText)
            AddHandler txt.TextChanged, Sub(s, e)
                                            If Not txt.ReadOnly Then EditValue = txt.Text
                                        End Sub
            Return pnl
        End Function
    End Class

    Public Class BarAppearances
        Public ReadOnly Property Bar As New AppearanceObject
        Public ReadOnly Property Dock As New AppearanceObject
        Public ReadOnly Property MainMenu As New AppearanceObject
        Public ReadOnly Property StatusBar As New AppearanceObject
        Public ReadOnly Property SubMenu As New BarSubMenuAppearances
    End Class

    Public Class BarSubMenuAppearances
        Public ReadOnly Property Menu As New AppearanceObject
        Public ReadOnly Property MenuBar As New AppearanceObject
        Public ReadOnly Property MenuCaption As New AppearanceObject
        Public ReadOnly Property SideStrip As New AppearanceObject
        Public ReadOnly Property SideStripNonRecent As New AppearanceObject
    End Class

    Public Class DockingAppearances
        Public ReadOnly Property ActiveTab As New AppearanceObject
        Public ReadOnly Property FloatFormCaption As New AppearanceObject
        Public ReadOnly Property FloatFormCaptionActive As New AppearanceObject
        Public ReadOnly Property HideContainer As New AppearanceObject
        Public ReadOnly Property HidePanelButton As New AppearanceObject
        Public ReadOnly Property HidePanelButtonActive As New AppearanceObject
        Public ReadOnly Property Panel As New AppearanceObject
        Public ReadOnly Property PanelCaption As New AppearanceObject
        Public ReadOnly Property PanelCaptionActive As New AppearanceObject
        Public ReadOnly Property Tabs As New AppearanceObject
    End Class

    Public Class RibbonAppearances
        Public ReadOnly Property FormCaption As New AppearanceObject
        Public ReadOnly Property Gallery As New RibbonGalleryAppearances
        Public ReadOnly Property Item As New AppearanceObject
        Public ReadOnly Property ItemDescription As New AppearanceObject
        Public ReadOnly Property ItemDescriptionDisabled As New AppearanceObject
        Public ReadOnly Property ItemDisabled As New AppearanceObject
        Public ReadOnly Property PageCategory As New AppearanceObject
        Public ReadOnly Property PageGroupCaption As New AppearanceObject
        Public ReadOnly Property PageHeader As New AppearanceObject
    End Class

    Public Class RibbonGalleryAppearances
        Public ReadOnly Property FilterPanelCaption As New AppearanceObject
        Public ReadOnly Property GroupCaption As New AppearanceObject
        Public ReadOnly Property ItemCaption As New AppearanceObject
        Public ReadOnly Property ItemDescription As New AppearanceObject
    End Class

    Public Class BarManagerProperties
        Public Property MenuAnimationType As AnimationType
    End Class

    ' Look, feel and skin of the bars: kept as settings.
    Public Class BarAndDockingController
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public ReadOnly Property AppearancesBar As New BarAppearances
        Public ReadOnly Property AppearancesDocking As New DockingAppearances
        Public ReadOnly Property AppearancesRibbon As New RibbonAppearances
        Public ReadOnly Property PropertiesBar As New BarManagerProperties

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DefaultBarAndDockingController
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property Controller As New BarAndDockingController
    End Class

End Namespace
