Imports System.Windows.Forms
''' <summary>
''' Base form for the tool's screens, carrying a SmartObjectID and an optional caption.
''' </summary>
Public Class smartScreenBase
    Inherits DevExpress.XtraEditors.XtraForm

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Icon = My.Resources.iCfileintegration_64
    End Sub
    ''' <summary>
    ''' Unlike the parameterless constructor, this one does not set the icon.
    ''' </summary>
    Sub New(ByVal strObjectID As String, ByVal strCaption As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        FSmartObjectID = strObjectID
        ' A null or empty caption keeps the text from the form's resources.
        If Not String.IsNullOrEmpty(strCaption) Then Me.Text = strCaption
    End Sub

#Region " Private fields & properties "
    Private FSmartObjectID As String
    Public Property SmartObjectID() As String
        Get
            Return FSmartObjectID
        End Get
        Set(ByVal value As String)
            FSmartObjectID = value
        End Set
    End Property
#End Region

End Class
