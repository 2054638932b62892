' Stand-in for the maker library's SmartIMS helpers: the file logger, the updater launcher and CloseAllMDI.
Imports System.IO

Namespace SmartAccLibrary.SmartIMS

    Public Class SmartFileLogger

        Private Shared FInstance As SmartFileLogger

        Public Shared Function Instance() As SmartFileLogger
            If FInstance Is Nothing Then FInstance = New SmartFileLogger
            Return FInstance
        End Function

        ''' <summary>The log folder beside the program; one file a day.</summary>
        Public ReadOnly Property LogFileName As String
            Get
                Return Path.Combine(Path.GetDirectoryName(GetType(SmartFileLogger).Assembly.Location), "Log", "SmartIMSFileIntegration_" & Date.Today.ToString("yyyyMMdd") & ".log")
            End Get
        End Property

        Public Sub WriteToLog(ByVal message As String, ByVal category As String)
            Directory.CreateDirectory(Path.GetDirectoryName(LogFileName))
            File.AppendAllText(LogFileName, String.Format("{0:yyyy-MM-dd HH:mm:ss} [{1}] {2}{3}", Now, category, message, Environment.NewLine))
        End Sub

    End Class

    Public Class SmartUpdaterInfo

        ''' <summary>The separate updater program is not on this machine: the stand-in only says so.</summary>
        Public Shared Sub OpenSmartUpdater()
            Console.WriteLine("Updater: not installed on this machine")
            MessageBox.Show("The updater program is not installed on this machine.", "Check Updates", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Sub

    End Class

    Public Module SmartIMSForms

        ''' <summary>Closes every MDI child of the given form.</summary>
        Public Sub CloseAllMDI(ByVal parent As Form)
            For Each child As Form In parent.MdiChildren
                child.Close()
            Next
        End Sub

    End Module

End Namespace
