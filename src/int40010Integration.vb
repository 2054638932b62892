' Runs the file integration jobs for one integration master id: loading the form runs StartProcess
' once and then exits the application. StartProcess reads the active integration rows, opens a
' master log for each, and then imports or exports according to each file format row. Imports move
' matching spreadsheet files from the import directory to processing, then to processed, writing
' an error file when messages were collected. Exports render a report template into the export
' directory, guarded by a timestamp file next to the executable. FSmartIntegration is shared
' state: InitFileFormatInformation must run before its format properties, ErrMessage or
' ProcessMasterLog are relied on.
Imports SmartAccLibrary
Imports System.IO
Public Class int40010Integration

#Region "   Property "
    ''' <summary>
    ''' Created anew on each StartProcess call and then read by every helper, so the helpers may
    ''' only run inside StartProcess.
    ''' </summary>
    Private FSmartIntegration As SmartIntegration
    Private FAcFileIntegrateMID As String
    Public IsFormOpened As Boolean
    Public Property AcFileIntegrateMID() As String
        Get
            Return FAcFileIntegrateMID
        End Get
        Set(ByVal value As String)
            FAcFileIntegrateMID = value
        End Set
    End Property
#End Region

#Region " Constructor & Destructor "
    ''' <summary>
    ''' Only stores the integration master id; no work starts until the form loads or the button is
    ''' clicked.
    ''' </summary>
    Public Sub New(ByVal strAcFileIntegrateMID As String)
        MyBase.New()

        Me.IsFormOpened = False
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        FAcFileIntegrateMID = strAcFileIntegrateMID

    End Sub


#End Region

   

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        StartProcess()

    End Sub

    Public Sub StartProcess()
        FSmartIntegration = New SmartIntegration()
        ' Each returned row is one integration to run, and the progress bar counts these rows.
        Dim dt As DataTable = FSmartIntegration.getActiveFileIntegrationList(AcFileIntegrateMID)
        Dim dtFormatInfo As DataTable
        pbarMainProcess.Position = 0
        pbarMainProcess.Properties.Maximum = dt.Rows.Count
        For Each efr As DataRow In dt.Rows
            pbarMainProcess.Position = pbarMainProcess.Position + 1
            ' Lets the form repaint the progress bar, because all the work runs on the UI thread.
            Application.DoEvents()
            Dim fir As AcFileIntegrateMLog = FSmartIntegration.ProcessMasterLog
            ' The log id is the master id, a colon, then the start time as yyyy-MM-dd HH:mm:ss, so
            ' two runs in the same second would get the same id.
            fir.AcFileIntegrateMLogID = String.Format("{0}:{1:yyyy-MM-dd HH:mm:ss}", efr("AcFileIntegrateMID").ToString, Now)
            fir.AcFileIntegrateMID = efr("AcFileIntegrateMID").ToString
            fir.ProcessDate = Today.Date
            fir.ProcessStartTime = Now
            ' Holds a fixed placeholder end time until every format row for this integration has
            ' been handled.
            fir.ProcessEndTime = New Date(1899, 1, 1)
            fir = Nothing

            dtFormatInfo = FSmartIntegration.getFileFormatInformation(efr("AcFileIntegrateMID").ToString)
            Try


                ' Only the first format row decides whether the 15-minute duplicate check runs.
                ' When it fails, Exit Sub ends the whole call, so the remaining integration rows
                ' are skipped, while the Finally block still disposes the format table.
                If dtFormatInfo.Rows.Count > 0 AndAlso dtFormatInfo.Rows(0).Item("FormatAction").ToString = SmartIntegration.enumFormatAction.EXPORT.ToString Then
                    If ValidExport(efr("AcFileIntegrateMID").ToString) = False Then

                        Dim dlog As New AcFileIntegrateDLog
                        With dlog
                            .AcFileIntegrateMLogID = FSmartIntegration.ProcessMasterLog.AcFileIntegrateMLogID
                            .AcFileIntegrateDLogID = System.Guid.NewGuid.ToString
                            .AcFileFormatMID = dtFormatInfo.Rows(0).Item("AcFileFormatMID").ToString
                            .ProcessedFileName = ""
                            .RecordPresented = "0"
                            .RecordProcessed = "0"
                            .RecordLogList.AppendLine("Duplicate Task found within 15 minutes, process terminated.")
                            .UpdateCurrentLogToDatabase()
                        End With
                        FSmartIntegration.ProcessMasterLog.ProcessEndTime = Now
                        FSmartIntegration.ProcessMasterLog.UpdateCurrentLogToDatabase()
                        Exit Sub
                    End If


                End If
                For Each efd As DataRow In dtFormatInfo.Rows
                    ' Loads this format row into the shared object before FormatAction and
                    ' FormatType are read just below.
                    FSmartIntegration.InitFileFormatInformation(efd)

                    FSmartIntegration.AcFileIntegrateMID = efr("AcFileIntegrateMID").ToString
                    FSmartIntegration.AcFileFormatMID = efd("AcFileFormatMID").ToString

                    ' Any action other than IMPORT is treated as an export.
                    If FSmartIntegration.FormatAction = SmartIntegration.enumFormatAction.IMPORT Then
                        SmartFileLogger.Instance().WriteToLog("Start", "Import Integration")
                        DoImport(FSmartIntegration.AcFileIntegrateMID, FSmartIntegration.AcFileFormatMID)
                        SmartFileLogger.Instance.WriteToLog("End", "Import Integration")
                    Else
                        SmartFileLogger.Instance.WriteToLog("Start", "Export Integration")
                        ExportFile()
                        SmartFileLogger.Instance.WriteToLog("End", "Export Integration")

                    End If
                Next
            Finally
                If dtFormatInfo IsNot Nothing Then dtFormatInfo.Dispose()
            End Try

            ' Reached only after every format row has been attempted, since import and export
            ' catch their own exceptions.
            FSmartIntegration.ProcessMasterLog.ProcessEndTime = Now
            FSmartIntegration.ProcessMasterLog.UpdateCurrentLogToDatabase()
        Next
    End Sub

    ''' <summary>
    ''' Keeps the start time of the last export in "&lt;StartupPath&gt;\&lt;id&gt;.txt" and returns
    ''' False when that time is less than 15 minutes old. For example, a stored 10:00 read at 10:14
    ''' gives 14 and blocks the export, while the same stamp read at 10:20 is allowed and rewrites
    ''' the stamp with the current time.
    ''' </summary>
    Private Function ValidExport(ByVal AcFileIntegrateMID As String) As Boolean
        Try
            Dim strFilePath = Application.StartupPath & "\" & AcFileIntegrateMID & ".txt"
            If File.Exists(strFilePath) Then
                Using SourceReader As StreamReader = New StreamReader(strFilePath)
                    Dim strData As String = SourceReader.ReadToEnd
                    ' The time is written and parsed with current-culture date text. An unparsable
                    ' stamp makes CDate throw, and the Catch then returns False, so an unreadable
                    ' stamp blocks exports until the file is removed.
                    If strData <> String.Empty AndAlso DateDiff(DateInterval.Minute, CDate(strData), Now) < 15 Then
                        SmartFileLogger.Instance().WriteToLog("Export", "Duplicate Task found within 15 minutes, process terminated.")
                        FSmartIntegration.ErrMessage.Add("Duplicate Task found within 15 minutes, process terminated.")
                        Return False
                    Else

                        ' The reader must release the file before it can be deleted and written
                        ' again with the new time.
                        SourceReader.Close()
                        File.Delete(strFilePath)
                        Using writesw = New StreamWriter(strFilePath)
                            writesw.Write(Now())
                            writesw.Close()
                        End Using
                        Return True

                    End If

                End Using

            Else
                Using writesw = New StreamWriter(strFilePath)
                    writesw.Write(Now())
                    writesw.Close()
                End Using
                Return True
            End If

        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub DoImport(ByVal strFileIntegrateMID As String, ByVal strAcFileFormatMID As String)


        ' Only XLS formats are imported; any other format type does nothing.
        If FSmartIntegration.FormatType = SmartIntegration.enumFormatType.XLS Then
            ReadFilesAndMoveToProcessing(FSmartIntegration.FormatFileName)

        Else

        End If


    End Sub

    Private Sub ReadFilesAndMoveToProcessing(ByVal FileName As String)
        Dim dir As DirectoryInfo = New DirectoryInfo(FSmartIntegration.FileImportDirectory)
        ' FileName is a search pattern over the top level of the import directory only. A file
        ' whose name already exists in the processing directory stays where it is.
        For Each file1 As FileInfo In dir.GetFiles(FileName, SearchOption.TopDirectoryOnly)
            If File.Exists(String.Format("{0}\{1}", FSmartIntegration.FileImportDirectoryForProcessing, file1.Name)) = False Then
                file1.MoveTo(String.Format("{0}\{1}", FSmartIntegration.FileImportDirectoryForProcessing, file1.Name))
            End If
        Next
        ' Processes everything in the processing directory that matches the pattern, including
        ' files left there by earlier runs.
        ReadFilesInProcessing(FileName)
        
    End Sub

    Private Sub ReadFilesInProcessing(ByVal FileName As String)

        Dim dir As DirectoryInfo = New DirectoryInfo(FSmartIntegration.FileImportDirectoryForProcessing)
        For Each file1 As FileInfo In dir.GetFiles(FileName, SearchOption.TopDirectoryOnly)
            Dim strMovePath As String
            ' Clearing per file makes an error file hold only that file's messages.
            FSmartIntegration.ErrMessage.Clear()
            FSmartIntegration.ProcessMasterLog.UpdateCurrentLogToDatabase()
            ImportFile(file1.FullName, False)

            'Remove File From Processing Directory
            strMovePath = String.Format("{0}\{1}-Processed-{2:yyyy-MM-dd HHmmss}{3}", FSmartIntegration.FileImportDirectoryForProcessed, file1.Name, Now, file1.Extension)

            ' If that name already exists, the file stays in processing and will be read again on
            ' the next run.
            If File.Exists(strMovePath) = False Then
                file1.MoveTo(strMovePath)
            End If

        Next

    End Sub

    Private Sub ImportFile(ByVal FileName As String, ByVal Formatted As Boolean)
        Try
            ' These three steps must run in this order: read the file, build the dataset, then
            ' write to the database while driving the sub progress bar.
            FSmartIntegration.DoImportFile(FileName, Formatted)
            FSmartIntegration.DoDatasetForProcessing()
            FSmartIntegration.DoExecuteImportToDatabase(pbarSubProcess, FileName)
        Catch ex As Exception
            FSmartIntegration.ErrMessage.Add(ex.ToString)

        Finally
            ' Writes every message in ErrMessage, whether it came from this Catch or was collected
            ' earlier for this file.
            If FSmartIntegration.ErrMessage.Count > 0 Then

                Using Errwritesw = New StreamWriter(String.Format("{0}\{1}-Error-{2:yyyy-MM-dd HHmmss}.txt", FSmartIntegration.FileImportDirectoryForError, Path.GetFileName(FileName), Now))
                    Errwritesw.WriteLine(FSmartIntegration.ErrMessage.Text.ToString)
                End Using

            End If
        End Try
    End Sub

    Private Sub ExportFile()

        Try
            eRptMaster.ClearTables()
            eRptMaster.AddTable(FSmartIntegration.DoExportFile)
            ' Plain concatenation, so ExportTemplateFilePath and FileExportDirectory must end with
            ' a path separator.
            Dim strTempFilePath As String = FSmartIntegration.ExportTemplateFilePath & FSmartIntegration.FormatTemplateFileName
            Dim strFilePath As String = FSmartIntegration.FileExportDirectory & FileNameFormat(FSmartIntegration.FormatFileName)
            If File.Exists(strFilePath) Then
                ' Avoids overwriting by putting a timestamp before each dot. For example,
                ' "out.xlsx" becomes "out(<yyyy-MM-dd HHmmss>).xlsx", and every dot in a multi-dot
                ' name gets a stamp.
                strFilePath = FSmartIntegration.FileExportDirectory & FileNameFormat(FSmartIntegration.FormatFileName).Replace(".", "(" & Now.ToString("yyyy-MM-dd HHmmss") & ").")
            End If
            eRptMaster.Run(strTempFilePath, strFilePath)
            ' After rendering, sheet 1 is renamed, and any "*" tokens in the sheet name are
            ' expanded first.
            If FSmartIntegration.FormatSheetName <> String.Empty Then
                Dim Xls As New FlexCel.XlsAdapter.XlsFile(True)
                Xls.Open(strFilePath)
                Xls.ActiveSheet = 1
                Xls.SheetName = FileNameFormat(FSmartIntegration.FormatSheetName)
                Xls.Save(strFilePath)
            End If

        Catch ex As Exception
            ' Export errors do not propagate; they are recorded in a detail log with zero record
            ' counts.
            FSmartIntegration.ErrMessage.Add(ex.ToString)
            SmartFileLogger.Instance().WriteToLog("Export", ex.ToString)
            Dim dlog As New AcFileIntegrateDLog
            With dlog
                .AcFileIntegrateMLogID = FSmartIntegration.ProcessMasterLog.AcFileIntegrateMLogID
                .AcFileIntegrateDLogID = System.Guid.NewGuid.ToString
                .AcFileFormatMID = FSmartIntegration.AcFileFormatMID
                .ProcessedFileName = ""
                .RecordPresented = "0"
                .RecordProcessed = "0"
                .RecordLogList.AppendLine(ex.ToString)
                .UpdateCurrentLogToDatabase()
            End With
        End Try

    End Sub

    ''' <summary>
    ''' Replaces each "*" with the current time. "*(fmt)" uses fmt as the date format, and a bare
    ''' "*" uses "yyyy-MM-dd HHmmss". Each pass replaces the first "*" and starts the scan again
    ''' until none remain.
    ''' </summary>
    Private Function FileNameFormat(ByVal strInput As String) As String
        Dim strFileName As String = strInput
        While strFileName.Contains("*")
            Dim dtNow As Date = Now
            Dim intlenght As Integer = strFileName.Length
            For i As Integer = 0 To intlenght - 1

                If strFileName(i) = "*" Then
                    If i + 1 < intlenght AndAlso strFileName(i + 1) = "(" Then

                        Dim intEnd As Integer = 0
                        For j As Integer = i To intlenght - 1
                            If strFileName(j) = ")" Then
                                intEnd = j
                                Exit For
                            End If

                        Next

                        Try
                            ' For "Sales_*(yyyyMMdd).xls" with "*" at index 6 and ")" at index 16,
                            ' this reads the 8 characters "yyyyMMdd". The next line removes the 11
                            ' characters "*(yyyyMMdd)" before the formatted time is inserted. With
                            ' no ")" the end index stays 0, Substring throws, and the name is
                            ' returned as far as it was formatted.
                            Dim DateFormat As String = strFileName.Substring(i + 2, (intEnd - (i + 2)))
                            strFileName = strFileName.Remove(i, (intEnd - (i - 1)))
                            strFileName = strFileName.Insert(i, dtNow.ToString(DateFormat))
                        Catch ex As Exception
                            FSmartIntegration.ErrMessage.Add(ex.ToString)
                            Return strFileName

                        End Try

                        Exit For
                    Else
                        strFileName = strFileName.Remove(i, 1)
                        strFileName = strFileName.Insert(i, dtNow.ToString("yyyy-MM-dd HHmmss"))
                        Exit For

                    End If
                End If
            Next

        End While
        Return strFileName
    End Function

    Private Sub int40010Integration_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Application.DoEvents()
        Try
           
            ' Runs unattended: the job starts as soon as the form loads, and the application exits
            ' afterwards even if StartProcess throws.
            StartProcess()
        Finally

            Application.Exit()
        End Try
    End Sub

    Private Sub int40010Integration_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.IsFormOpened = False
    End Sub
End Class
