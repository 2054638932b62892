' Holds the date, start time and end time of one file integration run and writes them as one row
' through a stored procedure call. A caller fills the properties, sets ProcessEndTime once the run
' is over, and then calls UpdateCurrentLogToDatabase. The AcFileIntegrateMLogID set here has a
' property of the same name on AcFileIntegrateDLog, which is the value the two classes have in
' common.
Imports SmartAccLibrary

Public Class AcFileIntegrateMLog

    Private FAcFileIntegrateMLogID As String
    Public Property AcFileIntegrateMLogID() As String
        Get
            Return FAcFileIntegrateMLogID
        End Get
        Set(ByVal value As String)
            FAcFileIntegrateMLogID = value
        End Set
    End Property

    Private FAcFileIntegrateMID As String
    Public Property AcFileIntegrateMID() As String
        Get
            Return FAcFileIntegrateMID
        End Get
        Set(ByVal value As String)
            FAcFileIntegrateMID = value
        End Set
    End Property

    Private FProcessDate As Date
    Public Property ProcessDate() As Date
        Get
            Return FProcessDate
        End Get
        Set(ByVal value As Date)
            FProcessDate = value
        End Set
    End Property

    Private FProcessStartTime As Date
    Public Property ProcessStartTime() As Date
        Get
            Return FProcessStartTime
        End Get
        Set(ByVal value As Date)
            FProcessStartTime = value
        End Set
    End Property

    ''' <summary>
    ''' If the caller never assigns this Date, it keeps the type's default value, and that default
    ''' is what gets saved.
    ''' </summary>
    Private FProcessEndTime As Date
    Public Property ProcessEndTime() As Date
        Get
            Return FProcessEndTime
        End Get
        Set(ByVal value As Date)
            FProcessEndTime = value
        End Set
    End Property
    Public Sub UpdateCurrentLogToDatabase()
        Dim l_AccErrMsgList As New SmartAccErrMsgList
        Dim l_Command As SmartCommand

        l_Command = New SmartCommand _
            ("exec pfAcFileIntegrationMLogAddNewUpdateExists @AcFileIntegrateMLogID#s, @AcFileIntegrateMID#s, @ProcessDate#d, @ProcessStartTime#t, @ProcessEndTime#t, @CreateBy#s, @CreateDate#t, @EditBy#s, @EditDate#t")

        Try
            l_Command.SetParameter("AcFileIntegrateMLogID", Me.AcFileIntegrateMLogID, True)
            l_Command.SetParameter("AcFileIntegrateMID", Me.AcFileIntegrateMID, True)
            ' All three dates are taken straight from the properties, with no check that the end
            ' time comes after the start time.
            l_Command.SetParameter("ProcessDate", Me.ProcessDate)
            l_Command.SetParameter("ProcessStartTime", Me.ProcessStartTime)
            l_Command.SetParameter("ProcessEndTime", Me.ProcessEndTime)
            l_Command.SetParameter("CreateBy", SmartConnectionLib.Instance.SmartUserInfo.UserID, True)
            ' Date.Today drops the time of day, unlike ProcessStartTime and ProcessEndTime, which
            ' keep whatever time the caller set.
            l_Command.SetParameter("CreateDate", Date.Today)
            l_Command.SetParameter("EditBy", SmartConnectionLib.Instance.SmartUserInfo.UserID, True)
            l_Command.SetParameter("EditDate", Date.Today)

            l_Command.ExecuteNonQueryCommand(l_AccErrMsgList)

        Catch ex As Exception
            ' Throw without an argument rethrows the original exception with its stack trace
            ' intact.
            Throw
        End Try
    End Sub
End Class
