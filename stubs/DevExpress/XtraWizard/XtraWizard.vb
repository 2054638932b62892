' Stand-in for DevExpress XtraWizard: WizardControl as a WinForms control showing one page at a time (panels) with Back/Next/Finish/Cancel buttons; Finish and Cancel close a modal form.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraWizard

    Public Enum NavigationMode
        Sequential
        Stacked
    End Enum

    Public Enum WizardStyle
        Wizard97
        WizardAero
    End Enum

    Public Class WizardAppearanceCollection
        Public ReadOnly Property AeroWizardTitle As New AppearanceObject
        Public ReadOnly Property ExteriorPage As New AppearanceObject
        Public ReadOnly Property ExteriorPageTitle As New AppearanceObject
        Public ReadOnly Property Page As New AppearanceObject
        Public ReadOnly Property PageTitle As New AppearanceObject
    End Class

    Public MustInherit Class BaseWizardPage
        Inherits Panel

        ' Welcome and completion pages stand beside a banner, with their title above them.
        Friend Overridable ReadOnly Property IsExterior As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

    Public Class WizardPage
        Inherits BaseWizardPage

        Public Property DescriptionText As String = ""
    End Class

    ' Draws its text at its top and the proceed hint at its bottom; the designer's controls lie below the text.
    Public MustInherit Class ExteriorWizardPage
        Inherits BaseWizardPage

        Public Sub New()
            BackColor = Color.White
        End Sub

        Public Property ProceedText As String = ""

        Protected MustOverride ReadOnly Property BodyText As String

        Friend Overrides ReadOnly Property IsExterior As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, BodyText, Font, New Rectangle(0, 4, ClientSize.Width - 8, 88), ForeColor, TextFormatFlags.WordBreak)
            TextRenderer.DrawText(e.Graphics, ProceedText, Font, New Rectangle(0, ClientSize.Height - 24, ClientSize.Width, 20), ForeColor, TextFormatFlags.Left)
        End Sub
    End Class

    Public Class WelcomeWizardPage
        Inherits ExteriorWizardPage

        Private FIntroductionText As String = ""

        Public Sub New()
            Text = "Welcome to the Wizard"
            ProceedText = "To continue, click Next"
        End Sub

        Public Property IntroductionText As String
            Get
                Return FIntroductionText
            End Get
            Set(value As String)
                FIntroductionText = value
                Invalidate()
            End Set
        End Property

        Protected Overrides ReadOnly Property BodyText As String
            Get
                Return FIntroductionText
            End Get
        End Property
    End Class

    Public Class CompletionWizardPage
        Inherits ExteriorWizardPage

        Private FFinishText As String = ""

        Public Sub New()
            Text = "Completing the Wizard"
            ProceedText = "To close this wizard, click Finish"
        End Sub

        Public Property FinishText As String
            Get
                Return FFinishText
            End Get
            Set(value As String)
                FFinishText = value
                Invalidate()
            End Set
        End Property

        Protected Overrides ReadOnly Property BodyText As String
            Get
                Return FFinishText
            End Get
        End Property
    End Class

    Public Class WizardPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseWizardPage)

        Private ReadOnly FOwner As WizardControl

        Friend Sub New(owner As WizardControl)
            FOwner = owner
        End Sub

        Public Sub AddRange(pages As BaseWizardPage())
            For Each p In pages
                Add(p)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseWizardPage)
            MyBase.InsertItem(index, item)
            FOwner.PageAdded(item)
        End Sub
    End Class

    Public Class WizardControl
        Inherits Control
        Implements ISupportInitialize

        Private Const ButtonBarHeight As Integer = 48
        Private Const TitleHeight As Integer = 80

        Private ReadOnly FBack As New Button With {.Text = "< &Back", .Size = New Size(80, 26)}
        Private ReadOnly FNext As New Button With {.Text = "&Next >", .Size = New Size(80, 26)}
        Private ReadOnly FCancel As New Button With {.Text = "Cancel", .Size = New Size(80, 26)}
        Private FSelectedPage As BaseWizardPage

        Public Sub New()
            DoubleBuffered = True
            Pages = New WizardPageCollection(Me)
            Controls.AddRange(New Control() {FBack, FNext, FCancel})
            AddHandler FBack.Click, Sub(s, e) MoveBy(-1)
            AddHandler FNext.Click, Sub(s, e) If IsLastPage() Then CloseForm(DialogResult.OK) Else MoveBy(1)
            AddHandler FCancel.Click, Sub(s, e) CloseForm(DialogResult.Cancel)
        End Sub

        Public ReadOnly Property Pages As WizardPageCollection
        Public ReadOnly Property Appearance As New WizardAppearanceCollection
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property NavigationMode As NavigationMode
        ''' <summary>
        ''' Both values are only stored. Layout and painting below always use the fixed title and
        ''' button-bar heights and fixed colors, and never read Appearance. DevExpress draws an
        ''' Aero-style wizard differently.
        ''' </summary>
        Public Property WizardStyle As WizardStyle
        Public Property ImageLayout As ImageLayout

        Public Property SelectedPage As BaseWizardPage
            Get
                Return FSelectedPage
            End Get
            Set(value As BaseWizardPage)
                ' No SelectedPageChanging or SelectedPageChanged event is raised here, unlike
                ' DevExpress, so a page change can be neither cancelled nor observed. The same
                ' holds for the Back, Next, Finish and Cancel clicks, which DevExpress reports
                ' through events.
                FSelectedPage = value
                For Each p In Pages
                    p.Visible = p Is value
                Next
                UpdateButtons()
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Friend Sub PageAdded(page As BaseWizardPage)
            If page.Parent IsNot Me Then Controls.Add(page)
            If FSelectedPage Is Nothing Then SelectedPage = page Else page.Visible = False
            UpdateButtons()
        End Sub

        Private Sub UpdateButtons()
            FBack.Enabled = Pages.IndexOf(FSelectedPage) > 0
            FNext.Text = If(IsLastPage(), "&Finish", "&Next >")
        End Sub

        Private Function IsLastPage() As Boolean
            Return Pages.Count = 0 OrElse Pages.IndexOf(FSelectedPage) = Pages.Count - 1 OrElse TypeOf FSelectedPage Is CompletionWizardPage
        End Function

        Private Sub MoveBy(stepBy As Integer)
            Dim i = Pages.IndexOf(FSelectedPage) + stepBy
            If i >= 0 AndAlso i < Pages.Count Then SelectedPage = Pages(i)
        End Sub

        ' Finish and Cancel end a modal dialog with OK and Cancel; a form that is not modal stays open.
        Private Sub CloseForm(result As DialogResult)
            Dim f = FindForm()
            If f IsNot Nothing AndAlso f.Modal Then f.DialogResult = result
        End Sub

        Private ReadOnly Property BannerWidth As Integer
            Get
                Return ClientSize.Width \ 4
            End Get
        End Property

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Dim w = ClientSize.Width, h = ClientSize.Height
            Dim y = h - ButtonBarHeight + (ButtonBarHeight - 26) \ 2
            FCancel.Location = New Point(w - 12 - FCancel.Width, y)
            FNext.Location = New Point(FCancel.Left - 12 - FNext.Width, y)
            FBack.Location = New Point(FNext.Left - 2 - FBack.Width, y)
            Dim bodyHeight = Math.Max(0, h - ButtonBarHeight - TitleHeight - 2)
            For Each p In Pages
                If p.IsExterior Then
                    p.SetBounds(BannerWidth + 16, TitleHeight, Math.Max(0, w - BannerWidth - 24), bodyHeight)
                Else
                    p.SetBounds(16, TitleHeight + 2, Math.Max(0, w - 32), bodyHeight)
                End If
            Next
        End Sub

        ' The designer sizes the pages while layout is suspended and resumes it without a layout pass.
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            PerformLayout()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Invalidate()
        End Sub

        ' Interior pages get a white band with their title and description; exterior pages a banner and a large title.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics, w = ClientSize.Width, h = ClientSize.Height
            Dim page = FSelectedPage
            If page IsNot Nothing AndAlso page.IsExterior Then
                g.FillRectangle(Brushes.White, 0, 0, w, h - ButtonBarHeight)
                Using b As New Drawing2D.LinearGradientBrush(New Rectangle(0, 0, Math.Max(1, BannerWidth), Math.Max(1, h - ButtonBarHeight)), Color.SteelBlue, Color.LightSteelBlue, Drawing2D.LinearGradientMode.Vertical)
                    g.FillRectangle(b, 0, 0, BannerWidth, h - ButtonBarHeight)
                End Using
                Using f As New Font(Font.FontFamily, 14, FontStyle.Bold)
                    TextRenderer.DrawText(g, page.Text, f, New Rectangle(BannerWidth + 16, 16, w - BannerWidth - 24, TitleHeight - 20), ForeColor, TextFormatFlags.WordBreak)
                End Using
            ElseIf page IsNot Nothing Then
                g.FillRectangle(Brushes.White, 0, 0, w, TitleHeight)
                g.DrawLine(SystemPens.ControlDark, 0, TitleHeight, w, TitleHeight)
                Using f As New Font(Font, FontStyle.Bold)
                    TextRenderer.DrawText(g, page.Text, f, New Point(16, 14), ForeColor)
                End Using
                Dim desc = TryCast(page, WizardPage)?.DescriptionText
                TextRenderer.DrawText(g, desc, Font, New Rectangle(32, 36, w - 48, TitleHeight - 38), ForeColor, TextFormatFlags.WordBreak)
            End If
            g.DrawLine(SystemPens.ControlDark, 0, h - ButtonBarHeight, w, h - ButtonBarHeight)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub
    End Class

End Namespace
