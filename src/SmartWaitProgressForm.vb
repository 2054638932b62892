''' <summary>
''' The wait form that SmartWaitProgress shows on its own thread; its marquee bar carries the progress text.
''' </summary>
Public Class SmartWaitProgressForm

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
