' Holds the counters and free-text log of one processed file and writes them as one row through a
' stored procedure call. A caller sets the identifiers and file name, uses the increment helpers
' as records are processed or rejected, and appends lines to RecordLogList. It then calls
' UpdateCurrentLogToDatabase. Nothing is written before that call, and each call sends whatever
' values the properties hold at that moment.
Imports SmartAccLibrary

Public Class AcFileIntegrateDLog

    Private FAcFileIntegrateDLogID As String
    Public Property AcFileIntegrateDLogID() As String
        Get
            Return FAcFileIntegrateDLogID
        End Get
        Set(ByVal value As String)
            FAcFileIntegrateDLogID = value
        End Set
    End Property

    Private FAcFileIntegrateMLogID As String
    Public Property AcFileIntegrateMLogID() As String
        Get
            Return FAcFileIntegrateMLogID
        End Get
        Set(ByVal value As String)
            FAcFileIntegrateMLogID = value
        End Set
    End Property

    Private FAcFileFormatMID As String
    Public Property AcFileFormatMID() As String
        Get
            Return FAcFileFormatMID
        End Get
        Set(ByVal value As String)
            FAcFileFormatMID = value
        End Set
    End Property

    Private FProcessedFileName As String
    Public Property ProcessedFileName() As String
        Get
            Return FProcessedFileName
        End Get
        Set(ByVal value As String)
            FProcessedFileName = value
        End Set
    End Property

    Private FRecordPresented As Integer
    ''' <summary>
    ''' This class never changes this value, so the caller must set it, unlike the processed and
    ''' rejected counts, which have increment helpers below.
    ''' </summary>
    Public Property RecordPresented() As Integer
        Get
            Return FRecordPresented
        End Get
        Set(ByVal value As Integer)
            FRecordPresented = value
        End Set
    End Property

    Private FRecordProcessed As Integer
    Public Property RecordProcessed() As Integer
        Get
            Return FRecordProcessed
        End Get
        Set(ByVal value As Integer)
            FRecordProcessed = value
        End Set
    End Property

    Private FRecordRejected As Integer
    Public Property RecordRejected() As Integer
        Get
            Return FRecordRejected
        End Get
        Set(ByVal value As Integer)
            FRecordRejected = value
        End Set
    End Property

    Private FRecordLogList As Text.StringBuilder
    Public Property RecordLogList() As Text.StringBuilder
        Get
            Return FRecordLogList
        End Get
        Set(ByVal value As Text.StringBuilder)
            FRecordLogList = value
        End Set
    End Property

    ''' <summary>
    ''' The builder is created here so that appends and the ToString in the save step work without a
    ''' null check; assigning Nothing through the property would make the save throw.
    ''' </summary>
    Public Sub New()
        FRecordLogList = New Text.StringBuilder
    End Sub

    Public Sub UpdateCurrentLogToDatabase()
        Dim l_AccErrMsgList As New SmartAccErrMsgList
        Dim l_Command As SmartCommand

        ' Each placeholder name matches one SetParameter call below, so adding a column means
        ' editing both the command text and the parameter list.
        l_Command = New SmartCommand _
            ("exec pfAcFileIntegrationDLogAddNewUpdateExists @AcFileIntegrateDLogID#s, @AcFileIntegrateMLogID#s, @AcFileFormatMID#s, @ProcessedFileName#s, @RecordPresented#n, @RecordProcessed#n, @RecordRejected#n, @RecordLog#s, @CreateBy#s, @CreateDate#t, @EditBy#s, @EditDate#t")

        Try
            l_Command.SetParameter("AcFileIntegrateDLogID", Me.AcFileIntegrateDLogID, True)
            l_Command.SetParameter("AcFileIntegrateMLogID", Me.AcFileIntegrateMLogID, True)
            l_Command.SetParameter("AcFileFormatMID", Me.AcFileFormatMID, True)
            l_Command.SetParameter("ProcessedFileName", Me.ProcessedFileName, True)
            l_Command.SetParameter("RecordPresented", Me.RecordPresented)
            l_Command.SetParameter("RecordProcessed", Me.RecordProcessed)
            l_Command.SetParameter("RecordRejected", Me.RecordRejected)
            ' The whole accumulated text goes out as one string, and the builder is not cleared
            ' afterwards, so a later save sends the earlier lines again.
            l_Command.SetParameter("RecordLog", Me.FRecordLogList.ToString, True)
            l_Command.SetParameter("CreateBy", SmartConnectionLib.Instance.SmartUserInfo.UserID, True)
            ' Date.Today has no time part, so both dates hold midnight of the current day, and the
            ' create and edit fields get the same user and date on every call.
            l_Command.SetParameter("CreateDate", Date.Today)
            l_Command.SetParameter("EditBy", SmartConnectionLib.Instance.SmartUserInfo.UserID, True)
            l_Command.SetParameter("EditDate", Date.Today)

            l_Command.ExecuteNonQueryCommand(l_AccErrMsgList)

        Catch ex As Exception
            ' Throw without an argument passes the original exception and its stack trace up to
            ' the caller unchanged.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Integer counters start at zero, so three calls here and one to IncreaseRecordRejected save
    ''' RecordProcessed as 3 and RecordRejected as 1.
    ''' </summary>
    Public Sub IncreaseRecordProcessed()
        Me.RecordProcessed += 1
    End Sub

    Public Sub IncreaseRecordRejected()
        Me.RecordRejected += 1
    End Sub

End Class
