Imports System.Windows.Forms
Imports System.Threading

''' <summary>
''' Runs a progress form on its own thread so it keeps repainting while the caller's thread is busy.
''' The two sides share text and a hide flag.
''' </summary>
Public Class SmartWaitProgress
    Private Class SharedObject
        Public ReadyToHideMarquee As Boolean
        Public ProgressText As String
    End Class

    Private Shared FInstance As SmartWaitProgress
    ''' <summary>
    ''' Shared, so every instance and thread sees the same text and flag.
    ''' </summary>
    Private Shared SharedData As SharedObject = New SharedObject()

    Public Shared Function Instance() As SmartWaitProgress
        ' 
        ' This method provides access to the shared instance.
        ' 
        If FInstance Is Nothing Then
            FInstance = New SmartWaitProgress()
        End If

        Return FInstance
    End Function

    Public Sub ProgressShow(Optional ByVal ProgressText As String = "")
        ' 
        ' Show progress
        ' 
        ' Usage:
        '   ProgressShow()
        '   ProgressShow("Loading Data")
        ' 
        SharedData.ReadyToHideMarquee = False
        SharedData.ProgressText = ProgressText

        ' Each call starts another thread and form. All of them run until ProgressHide sets the
        ' flag.
        StartMarqueeThread()
    End Sub

    Public Sub ProgressUpdate(ByVal ProgressText As String)
        ' 
        ' Update progress
        ' 
        SyncLock SharedData
            SharedData.ProgressText = ProgressText
        End SyncLock

        ' DoEvents pumps only the caller's messages; the form thread reads the new text on its
        ' next pass.
        Application.DoEvents()
    End Sub

    Public Sub ProgressHide()
        ' 
        ' Close progress
        ' 
        SyncLock SharedData
            SharedData.ProgressText = String.Empty
            ' The form thread leaves its loop and disposes of its form once it sees this flag.
            SharedData.ReadyToHideMarquee = True
        End SyncLock

        Application.DoEvents()
    End Sub

    Protected Overridable Sub StartMarqueeThread()
        ' 
        ' Start a new thread to show progress
        ' 
        Dim ThreadMarquee As New Thread(AddressOf ShowMarqueeForm)

        ThreadMarquee.Start()
    End Sub

    ''' <summary>
    ''' The form is created and used only on this thread, and its messages are pumped by the
    ''' DoEvents in the loop below.
    ''' </summary>
    Protected Overridable Sub ShowMarqueeForm()
        ' 
        ' The thread show the progress form on screen
        ' 
        Dim ProgressForm As New SmartWaitProgressForm()
        ProgressForm.Show()
        ProgressForm.Update()

        Do
            SyncLock SharedData
                If SharedData.ProgressText = String.Empty Then
                    ProgressForm.mpBar.Text = String.Empty
                Else
                    ProgressForm.mpBar.Text = SharedData.ProgressText
                End If

                If SharedData.ReadyToHideMarquee = True Then
                    Exit Do
                End If
            End SyncLock
            Application.DoEvents()
        Loop
        ProgressForm.Dispose()
    End Sub

End Class
