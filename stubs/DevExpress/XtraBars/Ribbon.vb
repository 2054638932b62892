' Stand-in for DevExpress XtraBars Ribbon: RibbonControl as a WinForms TabControl (a tab per page, a group box of item buttons per group), RibbonStatusBar as a panel of item controls, RibbonForm as an XtraForm.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars.Ribbon

    Public Enum RibbonControlStyle
        [Default]
        Office2007
        Office2010
    End Enum

    Public Enum RibbonMdiMergeStyle
        [Default]
        Always
        OnlyWhenMaximized
        Never
    End Enum

    Public Enum RibbonPageCategoryAlignment
        [Default]
        Left
        Right
    End Enum

    Public Enum RibbonQuickAccessToolbarLocation
        [Default]
        Above
        Below
        Hidden
    End Enum

    Public Enum ShowPageHeadersMode
        [Default]
        Show
        ShowOnMultiplePages
        Hide
    End Enum

    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm

        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
    End Class

    Public Class RibbonPageGroup
        Inherits Component

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property ItemLinks As New List(Of BarItem)
    End Class

    Public Class RibbonPage
        Inherits Component

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property ImageAlign As HorzAlignment
        Public ReadOnly Property Groups As New List(Of RibbonPageGroup)
    End Class

    Public Class RibbonControl
        Inherits TabControl
        Implements ISupportInitialize

        Private FSelectedPage As RibbonPage
        Private FBuilt As Boolean

        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property Pages As New List(Of RibbonPage)
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public Property StatusBar As RibbonStatusBar
        Public Property ApplicationButtonText As String
        Public Property ButtonGroupsVertAlign As VertAlignment
        Public Property ItemsVertAlign As VertAlignment
        Public Property MaxItemId As Integer
        Public Property MdiMergeStyle As RibbonMdiMergeStyle
        Public Property PageCategoryAlignment As RibbonPageCategoryAlignment
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ShowExpandCollapseButton As DefaultBoolean
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation

        Public Property SelectedPage As RibbonPage
            Get
                If FBuilt AndAlso SelectedTab IsNot Nothing Then Return TryCast(SelectedTab.Tag, RibbonPage)
                Return FSelectedPage
            End Get
            Set(value As RibbonPage)
                FSelectedPage = value
                If FBuilt Then
                    For Each tp As TabPage In TabPages
                        If tp.Tag Is value Then SelectedTab = tp
                    Next
                End If
            End Set
        End Property

        ' Puts the pages, their groups and the items linked in them on screen, and fills the status bar.
        Private Sub BuildPages()
            ' Pages, groups and item links added after EndInit or after the control is first
            ' created are not shown, because the tabs are built only here; DevExpress's
            ' RibbonControl shows such changes at once.
            FBuilt = True
            TabPages.Clear()
            For Each page In Pages
                Dim tp As New TabPage(page.Text) With {.Tag = page}
                Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
                For Each grp In page.Groups
                    Dim gb As New GroupBox With {.Text = grp.Text}
                    Dim inner As New FlowLayoutPanel With {.WrapContents = False, .Location = New Point(4, 16)}
                    For Each item In grp.ItemLinks
                        inner.Controls.Add(item.CreateLinkControl(True))
                    Next
                    inner.Size = inner.PreferredSize
                    gb.Size = New Size(Math.Max(inner.Width, TextRenderer.MeasureText(grp.Text, gb.Font).Width + 8) + 8, inner.Height + 22)
                    gb.Controls.Add(inner)
                    flow.Controls.Add(gb)
                Next
                tp.Controls.Add(flow)
                TabPages.Add(tp)
                If page Is FSelectedPage Then SelectedTab = tp
            Next
            If StatusBar IsNot Nothing Then StatusBar.BuildItems()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            BuildPages()
        End Sub

        Protected Overrides Sub OnCreateControl()
            If Not FBuilt Then BuildPages()
            MyBase.OnCreateControl()
        End Sub
    End Class

    ' Items aligned right sit in a panel on the right side of the bar.
    Public Class RibbonStatusBar
        Inherits Panel

        Private ReadOnly FLeft As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}
        Private ReadOnly FRight As New FlowLayoutPanel With {.Dock = DockStyle.Right, .WrapContents = False, .AutoSize = True}
        Private FBuilt As Boolean

        Public Sub New()
            Controls.Add(FLeft)
            Controls.Add(FRight)
        End Sub

        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As New List(Of BarItem)

        ''' <summary>
        ''' As on the ribbon, items added to ItemLinks after this runs are not shown, unlike
        ''' DevExpress, whose status bar shows new links at once.
        ''' </summary>
        Friend Sub BuildItems()
            FBuilt = True
            FLeft.Controls.Clear()
            FRight.Controls.Clear()
            For Each item In ItemLinks
                Dim ctl = item.CreateLinkControl(False)
                If item.Alignment = BarItemLinkAlignment.Right Then FRight.Controls.Add(ctl) Else FLeft.Controls.Add(ctl)
            Next
        End Sub

        Protected Overrides Sub OnCreateControl()
            If Not FBuilt Then BuildItems()
            MyBase.OnCreateControl()
        End Sub
    End Class

End Namespace
