' Stand-in for DevExpress XtraTabbedMdiManager: the MDI children stay ordinary MDI windows of MdiParent; tab settings are kept as plain values.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraTab

Namespace DevExpress.XtraTabbedMdi

    Public Enum SetNextMdiChildMode
        [Default]
        TabOrder
        Windows
    End Enum

    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' This is only stored, and the parent form's MDI children are not tracked or turned into
        ''' pages. The header and page settings below therefore have nothing to act on.
        ''' </summary>
        Public Property MdiParent As Form
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public Property AllowDragDrop As DefaultBoolean = DefaultBoolean.Default
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property BorderStylePage As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property ClosePageButtonShowMode As ClosePageButtonShowMode
        Public Property FloatOnDoubleClick As DefaultBoolean = DefaultBoolean.Default
        Public Property FloatOnDrag As DefaultBoolean = DefaultBoolean.Default
        Public Property HeaderAutoFill As DefaultBoolean = DefaultBoolean.Default
        Public Property HeaderButtons As TabButtons = TabButtons.Default
        Public Property HeaderButtonsShowMode As TabButtonShowMode
        Public Property HeaderLocation As TabHeaderLocation = TabHeaderLocation.Top
        Public Property HeaderOrientation As TabOrientation
        Public Property MultiLine As DefaultBoolean = DefaultBoolean.Default
        Public Property PageImagePosition As TabPageImagePosition
        Public Property SetNextMdiChildMode As SetNextMdiChildMode
        Public Property ShowHeaderFocus As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowToolTips As DefaultBoolean = DefaultBoolean.Default

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
