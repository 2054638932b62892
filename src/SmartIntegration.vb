' Moves data between spreadsheet or delimited files and the database, one configured file format
' at a time. A caller reads an integration's formats with getFileFormatInformation and passes each
' row to InitFileFormatInformation. That call loads the format type, action, query and folders
' into the instance and creates Processing, Processed and Error subfolders. An import then runs
' DoImportFile, then DoDatasetForProcessing, then DoExecuteImportToDatabase, each reading what the
' previous step left in the datasets. An export calls DoExportFile. Failures go into ErrMessage
' instead of being thrown, and detail logs take their master log ID from ProcessMasterLog, which
' must be set first.
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports DevExpress.XtraEditors

Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Linq
Imports RemObjects.SDK
Imports RemObjects.DataAbstract.Linq.DataLinqExpressions

Imports FlexCel.Core
Imports FlexCel.Report
Imports FlexCel.XlsAdapter

Imports BrariTorLib
Imports BrariTorLib.SmartErrMessage
Imports BrariTorLib.SmartCall
Imports BrariTorLib.Master



''' <summary>
''' One instance is reused across formats by calling InitFileFormatInformation again, which
''' overwrites the format settings but leaves AcFileFormatMID, ProcessMasterLog and the datasets as
''' they were.
''' </summary>
Public Class SmartIntegration

#Region "Declaration"
    Public Enum IntegrationType
        STOCK_INTEGRATION = 1
        SALES_INTEGRATION = 2
        IMPORT_STOCK = 3
        IMPORT_STKLOC = 4
        IMPORT_STKBRAND = 5
        IMPORT_STKGROUP = 6
        IMPORT_STKCATEGORY = 7
        IMPORT_STKCOLOR = 8
        IMPORT_STKSIZE = 9
        IMPORT_STKUDGROUP1 = 10
        IMPORT_STKUDGROUP2 = 11
        IMPORT_STKUDGROUP3 = 12
        EXPORT_SALES_MASTER = 13
        EXPORT_SALES_DETAIL = 14
        EXPORT_SALES_REMARK = 15
        EXPORT_SALES_PAYMENT = 16
    End Enum

    ''' <summary>
    ''' InitFileFormatInformation maps the stored text "XLS" to XLS and any other text, including an
    ''' empty value, to CSV.
    ''' </summary>
    Public Enum enumFormatType
        XLS = 1
        CSV = 2
    End Enum

    ''' <summary>
    ''' InitFileFormatInformation maps the stored text "IMPORT" to IMPORT and any other text to
    ''' EXPORT.
    ''' </summary>
    Public Enum enumFormatAction
        IMPORT = 1
        EXPORT = 2
    End Enum

    Private FFormatTemplateFileName As String
    Private FExportTemplateFilePath As String
    ''' <summary>
    ''' Shared error list that every method appends to; only InitFileFormatInformation clears it, so
    ''' callers read it after a format's steps and before initialising the next format.
    ''' </summary>
    Private FErrMessage As New SmartAccErrMsgList
    ''' <summary>
    ''' Its AcFileIntegrateMLogID is copied into every detail log written by the import and export
    ''' methods, so it must be assigned before either runs.
    ''' </summary>
    Private FProcessMasterLog As New AcFileIntegrateMLog
    Private FAcFileIntegrateMID As String
    ''' <summary>
    ''' Not set by InitFileFormatInformation; the caller assigns it before import or export, because
    ''' the field list and the detail logs are keyed on it.
    ''' </summary>
    Private FAcFileFormatMID As String
    Private FFormatType As enumFormatType
    Private FFormatAction As enumFormatAction

    ''' <summary>
    ''' On import this is a parameterised command executed once per data row; on export it is a
    ''' select whose result becomes the exported table.
    ''' </summary>
    Private FFormatQuery As String
    Private FCSVDelimiter As String
    Private FFormatFileName As String

    Private FFileImportDirectory As String
    Private FFileImportDirectoryForProcessing As String
    Private FFileImportDirectoryForProcessed As String
    Private FFileImportDirectoryForError As String

    Private FFileExportDirectory As String
    Private FFileExportDirectoryForProcessing As String
    Private FFileExportDirectoryForProcessed As String
    Private FFileExportDirectoryForError As String

    Private FKeyFields As String
    Private FFormatSheetName As String

    ''' <summary>
    ''' Filled by DoImportFile with one table per worksheet, named Sheet1, Sheet2 and so on, whose
    ''' string columns are named by column letters.
    ''' </summary>
    Private FDatasetImported As DataSet
    ''' <summary>
    ''' Built by DoDatasetForProcessing as a single table whose columns are named from the first row
    ''' of Sheet1.
    ''' </summary>
    Private FDatasetForProcessing As DataSet

    Private FDatatableActiveFileIntegration As DataTable
    Private FDatatableFileFormat As DataTable
    Private FDatatableFileFormatField As DataTable

    Public Property FormatTemplateFileName As String
        Get
            Return FFormatTemplateFileName
        End Get
        Set(ByVal value As String)
            FFormatTemplateFileName = value
        End Set
    End Property

    Public Property ExportTemplateFilePath As String
        Get
            Return FExportTemplateFilePath
        End Get
        Set(ByVal value As String)
            FExportTemplateFilePath = value
        End Set
    End Property

    Public Property ErrMessage As SmartAccErrMsgList
        Get
            Return FErrMessage
        End Get
        Set(ByVal value As SmartAccErrMsgList)
            FErrMessage = value
        End Set
    End Property

    Public Property ProcessMasterLog As AcFileIntegrateMLog
        Get
            Return FProcessMasterLog
        End Get
        Set(ByVal value As AcFileIntegrateMLog)
            FProcessMasterLog = value
        End Set
    End Property

    Public Property AcFileIntegrateMID As String
        Get
            Return FAcFileIntegrateMID
        End Get
        Set(ByVal value As String)
            FAcFileIntegrateMID = value
        End Set
    End Property

    Public Property AcFileFormatMID As String
        Get
            Return FAcFileFormatMID
        End Get
        Set(ByVal value As String)
            FAcFileFormatMID = value
        End Set
    End Property

    Public Property FormatType As enumFormatType
        Get
            Return FFormatType
        End Get
        Set(ByVal value As enumFormatType)
            FFormatType = value
        End Set
    End Property

    Public Property FormatAction As enumFormatAction
        Get
            Return FFormatAction
        End Get
        Set(ByVal value As enumFormatAction)
            FFormatAction = value
        End Set
    End Property

    Public Property FormatQuery As String
        Get
            Return FFormatQuery
        End Get
        Set(ByVal value As String)
            FFormatQuery = value
        End Set
    End Property

    Public Property CSVDelimiter As String
        Get
            Return FCSVDelimiter
        End Get
        Set(ByVal value As String)
            FCSVDelimiter = value
        End Set
    End Property

    Public Property FormatFileName As String
        Get
            Return FFormatFileName
        End Get
        Set(ByVal value As String)
            FFormatFileName = value
        End Set
    End Property

    Public Property FileImportDirectory As String
        Get
            Return FFileImportDirectory
        End Get
        Set(ByVal value As String)
            FFileImportDirectory = value
        End Set
    End Property

    Public Property FileImportDirectoryForProcessing As String
        Get
            Return FFileImportDirectoryForProcessing
        End Get
        Set(ByVal value As String)
            FFileImportDirectoryForProcessing = value
        End Set
    End Property

    Public Property FileImportDirectoryForProcessed As String
        Get
            Return FFileImportDirectoryForProcessed
        End Get
        Set(ByVal value As String)
            FFileImportDirectoryForProcessed = value
        End Set
    End Property

    Public Property FileImportDirectoryForError As String
        Get
            Return FFileImportDirectoryForError
        End Get
        Set(ByVal value As String)
            FFileImportDirectoryForError = value
        End Set
    End Property

    Public Property FileExportDirectory As String
        Get
            Return FFileExportDirectory
        End Get
        Set(ByVal value As String)
            FFileExportDirectory = value
        End Set
    End Property

    Public Property FileExportDirectoryForProcessing As String
        Get
            Return FFileExportDirectoryForProcessing
        End Get
        Set(ByVal value As String)
            FFileExportDirectoryForProcessing = value
        End Set
    End Property

    Public Property FileExportDirectoryForProcessed As String
        Get
            Return FFileExportDirectoryForProcessed
        End Get
        Set(ByVal value As String)
            FFileExportDirectoryForProcessed = value
        End Set
    End Property

    Public Property FileExportDirectoryForError As String
        Get
            Return FFileExportDirectoryForError
        End Get
        Set(ByVal value As String)
            FFileExportDirectoryForError = value
        End Set
    End Property

    Public Property KeyFields As String
        Get
            Return FKeyFields
        End Get
        Set(ByVal value As String)
            FKeyFields = value
        End Set
    End Property

    Public Property FormatSheetName As String
        Get
            Return FFormatSheetName
        End Get
        Set(ByVal value As String)
            FFormatSheetName = value
        End Set
    End Property

    Public Property DatasetImported As DataSet
        Get
            Return FDatasetImported
        End Get
        Set(ByVal value As DataSet)
            FDatasetImported = value
        End Set
    End Property

    Public Property DatasetForProcessing As DataSet
        Get
            Return FDatasetForProcessing
        End Get
        Set(ByVal value As DataSet)
            FDatasetForProcessing = value
        End Set
    End Property

    Public Property DatatableActiveFileIntegration As DataTable
        Get
            Return FDatatableActiveFileIntegration
        End Get
        Set(ByVal value As DataTable)
            FDatatableActiveFileIntegration = value
        End Set
    End Property

    Public Property DatatableFileFormat As DataTable
        Get
            Return FDatatableFileFormat
        End Get
        Set(ByVal value As DataTable)
            FDatatableFileFormat = value
        End Set
    End Property

    Public Property DatatableFileFormatField As DataTable
        Get
            Return FDatatableFileFormatField
        End Get
        Set(ByVal value As DataTable)
            FDatatableFileFormatField = value
        End Set
    End Property
#End Region

#Region "New"
    Public Sub New()
        ' The trailing backslash lets a file name be appended directly, so an application folder
        ' C:\App gives C:\App\Export Template\.
        FExportTemplateFilePath = String.Format("{0}\{1}\", My.Application.Info.DirectoryPath, "Export Template")
    End Sub
#End Region

#Region "Function"
    ''' <summary>
    ''' Returns the matching row only when the integration is marked Active='Y', so an inactive or
    ''' unknown ID yields a table with no rows.
    ''' </summary>
    Public Function getActiveFileIntegrationList(ByVal strAcFileIntegrateMID As String) As DataTable
        Dim cmd As New SmartCommand("Select AcFileIntegrateMID, AcFileIntegrateMDesc from AcFileIntegrateM Where Active='Y' AND AcFileIntegrateMID = @AcFileIntegrateMID#s ")
        Dim dt As DataTable

        cmd.SetParameter("AcFileIntegrateMID", strAcFileIntegrateMID, True)
        dt = cmd.ExecuteDataTable(FErrMessage)

        ' Clone copies the columns without the rows, so the property holds only the result's
        ' shape.
        DatatableActiveFileIntegration = dt.Clone
        getActiveFileIntegrationList = dt
    End Function

    ''' <summary>
    ''' Each row joins the integration's folders with every column of one linked file format, which
    ''' is the shape InitFileFormatInformation reads; FileSequence ordering makes formats come back
    ''' in their configured processing order.
    ''' </summary>
    Public Function getFileFormatInformation(ByVal strAcFileIntegrateMID As String) As DataTable
        Dim cmd As New SmartCommand("Select a.AcFileIntegrateMID,a.FileImportDirectory,a.FileExportDirectory,c.* From AcFileIntegrateM a Join AcFileIntegrateD b On a.AcFileIntegrateMID=b.AcFileIntegrateMID Join AcFileFormatM c On b.AcFileFormatMID=c.AcFileFormatMID Where a.AcFileIntegrateMID=@AcFileIntegrateMID#s Order By b.FileSequence")
        Dim dt As DataTable

        cmd.SetParameter("AcFileIntegrateMID", strAcFileIntegrateMID, True)
        dt = cmd.ExecuteDataTable(FErrMessage)

        Return dt
    End Function

    ''' <summary>
    ''' Field definitions come back in FileFieldSequence order; DoExecuteImportToDatabase uses each
    ''' row's FileFieldColumn value as both a parameter name and a column header.
    ''' </summary>
    Public Function getFileFormatFieldList(ByVal strAcFileIntegrateMID As String, ByVal strAcFileFormatMID As String) As DataTable
        Dim cmd As New SmartCommand("Select * From AcFileFormatD Where AcFileFormatMID=@AcFileFormatMID#s Order By FileFieldSequence")

        cmd.SetParameter("AcFileFormatMID", strAcFileFormatMID, True)

        Return cmd.ExecuteDataTable(FErrMessage)
    End Function

    ''' <summary>
    ''' Expects a row shaped like the output of getFileFormatInformation; FormatSheetName is the
    ''' only column it tolerates being absent.
    ''' </summary>
    Public Sub InitFileFormatInformation(ByVal dRow As DataRow)
        ' Clearing here discards errors from the previous format, so collect them before calling
        ' this again.
        FErrMessage.Clear()

        If dRow("FormatType").ToString.Equals("XLS") Then
            Me.FormatType = enumFormatType.XLS
        Else
            Me.FormatType = enumFormatType.CSV
        End If

        If dRow("FormatAction").ToString.Equals("IMPORT") Then
            Me.FormatAction = enumFormatAction.IMPORT
        Else
            Me.FormatAction = enumFormatAction.EXPORT
        End If

        FAcFileIntegrateMID = dRow("AcFileIntegrateMID").ToString
        FCSVDelimiter = dRow("CSVDelimiter").ToString
        FFormatQuery = dRow("FormatQuery").ToString
        FKeyFields = dRow("KeyFields").ToString

        FFileImportDirectory = dRow("FileImportDirectory").ToString
        ' The subfolder name is appended with no separator, so the configured folder must end with
        ' one: D:\In\ gives D:\In\Processing, while D:\In would give D:\InProcessing.
        FileImportDirectoryForProcessing = String.Format("{0}{1}", FileImportDirectory, "Processing")
        FileImportDirectoryForProcessed = String.Format("{0}{1}", FileImportDirectory, "Processed")
        FileImportDirectoryForError = String.Format("{0}{1}", FileImportDirectory, "Error")

        ' The argument is only tested for being empty; the folders created are the three
        ' properties assigned just above, which is why they are set first.
        CreateImportSubDirectoryIfNotExists(FFileImportDirectory)

        FFileExportDirectory = dRow("FileExportDirectory").ToString
        FileExportDirectoryForProcessing = String.Format("{0}{1}", FileExportDirectory, "Processing")
        FileExportDirectoryForProcessed = String.Format("{0}{1}", FileExportDirectory, "Processed")
        FileExportDirectoryForError = String.Format("{0}{1}", FileExportDirectory, "Error")

        CreateExportSubDirectoryIfNotExists(FFileExportDirectory)

        FFormatFileName = dRow("FormatFileName").ToString
        FFormatTemplateFileName = dRow("FormatTemplateFileName").ToString

        ' Checked first because indexing a missing column would throw, and a row from another
        ' query may not carry this column.
        If dRow.Table.Columns.Contains("FormatSheetName") Then
            FFormatSheetName = dRow("FormatSheetName").ToString
        Else
            FFormatSheetName = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' An empty import folder means no subfolders are wanted; otherwise each of the three is
    ''' attempted on its own, so one failure is recorded and the remaining folders are still tried.
    ''' </summary>
    Private Sub CreateImportSubDirectoryIfNotExists(ByVal ImportDirectory As String)
        If ImportDirectory = String.Empty Then
            Exit Sub
        End If

        Try
            If Not System.IO.Directory.Exists(FileImportDirectoryForProcessing) Then
                System.IO.Directory.CreateDirectory(FileImportDirectoryForProcessing)
            End If
        Catch ex As Exception
            FErrMessage.Add("Unable to create directory " & FileImportDirectoryForProcessing)
            FErrMessage.Add(ex.ToString)
        End Try

        Try
            If Not System.IO.Directory.Exists(FileImportDirectoryForProcessed) Then
                System.IO.Directory.CreateDirectory(FileImportDirectoryForProcessed)
            End If
        Catch ex As Exception
            FErrMessage.Add("Unable to create directory " & FileImportDirectoryForProcessed)
            FErrMessage.Add(ex.ToString)
        End Try

        Try
            If Not System.IO.Directory.Exists(FileImportDirectoryForError) Then
                System.IO.Directory.CreateDirectory(FileImportDirectoryForError)
            End If
        Catch ex As Exception
            FErrMessage.Add("Unable to create directory " & FileImportDirectoryForError)
            FErrMessage.Add(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same rules as the import version: an empty folder skips creation, and each subfolder failure
    ''' is logged without stopping the others.
    ''' </summary>
    Private Sub CreateExportSubDirectoryIfNotExists(ByVal ExportDirectory As String)
        If ExportDirectory = String.Empty Then
            Exit Sub
        End If

        Try
            If Not System.IO.Directory.Exists(FileExportDirectoryForProcessing) Then
                System.IO.Directory.CreateDirectory(FileExportDirectoryForProcessing)
            End If
        Catch ex As Exception
            FErrMessage.Add("Unable to create directory " & FileExportDirectoryForProcessing)
            FErrMessage.Add(ex.ToString)
        End Try

        Try
            If Not System.IO.Directory.Exists(FileExportDirectoryForProcessed) Then
                System.IO.Directory.CreateDirectory(FileExportDirectoryForProcessed)
            End If
        Catch ex As Exception
            FErrMessage.Add("Unable to create directory " & FileExportDirectoryForProcessed)
            FErrMessage.Add(ex.ToString)
        End Try

        Try
            If Not System.IO.Directory.Exists(FileExportDirectoryForError) Then
                System.IO.Directory.CreateDirectory(FileExportDirectoryForError)
            End If
        Catch ex As Exception
            FErrMessage.Add("Unable to create directory " & FileExportDirectoryForError)
            FErrMessage.Add(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Reads every worksheet into FDatasetImported as text. Formatted True takes each cell's
    ''' displayed text, and False takes its raw value, using the cached result for formulas. Any
    ''' exception is only recorded, which can leave the dataset partly filled.
    ''' </summary>
    Public Sub DoImportFile(ByVal FileName As String, ByVal Formatted As Boolean)
        Try
            Dim xls As New XlsFile(False)
            xls.Open(FileName)
            FDatasetImported = New DataSet("Import")

            ' FlexCel numbers sheets, rows and columns from 1.
            For wsIndex As Integer = 1 To xls.SheetCount
                xls.ActiveSheet = wsIndex

                Dim datatableImported As DataTable = FDatasetImported.Tables.Add("Sheet" & wsIndex.ToString)
                datatableImported.BeginLoadData()

                Try
                    Dim ColCount As Integer = xls.ColCount
                    For c As Integer = 1 To ColCount
                        ' EncodeColumn turns column numbers into letters, 1 into A and 27 into AA,
                        ' so every sheet table gets columns A, B, C and so on.
                        datatableImported.Columns.Add(FlexCel.Core.FlxConsts.EncodeColumn(c), GetType(String))
                    Next

                    ' One buffer sized to the sheet's column count is reused for every row and
                    ' indexed by column number minus one.
                    Dim dr(ColCount - 1) As String
                    Dim rowCount As Integer = xls.RowCount
                    For r As Integer = 1 To rowCount
                        ' Clearing stops cells that are empty in this row from keeping the
                        ' previous row's values.
                        Array.Clear(dr, 0, dr.Length)

                        ' Walks only the cells present in the row, by index; ColFromIndex turns an
                        ' index into the real column. A row with values in A and D has two
                        ' indexes, where index 2 maps to column 4 and index 1 to column 1.
                        For c As Integer = xls.ColCountInRow(r) To 1 Step -1
                            Dim cc As Integer = xls.ColFromIndex(r, c)
                            If Formatted = True Then
                                ' GetStringFromCell gives the text as the cell would display it,
                                ' with number and date formatting applied.
                                Dim value As FlexCel.Core.TRichString = xls.GetStringFromCell(r, cc)
                                dr(cc - 1) = value.Value
                            Else
                                Dim xfIndex As Integer = 0
                                ' This call takes the cell index c rather than the column number,
                                ' and returns the cell's format index through xfIndex.
                                Dim v As Object = xls.GetCellValueIndexed(r, c, xfIndex)
                                ' Formula cells come back as TFormula, so the last calculated
                                ' result is stored instead of the formula object.
                                If TypeOf v Is FlexCel.Core.TFormula Then
                                    Dim f As FlexCel.Core.TFormula = CType(v, FlexCel.Core.TFormula)
                                    dr(cc - 1) = Convert.ToString(f.Result)
                                Else
                                    dr(cc - 1) = Convert.ToString(v)
                                End If
                            End If
                        Next

                        datatableImported.Rows.Add(dr)
                    Next
                Finally
                    ' In Finally so the table leaves load mode even when reading a sheet fails.
                    datatableImported.EndLoadData()
                End Try
            Next
        Catch ex As Exception
            FErrMessage.Add(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Uses only Sheet1, treating its first row as column headers and the remaining rows as data;
    ''' DoImportFile must have run first.
    ''' </summary>
    Public Sub DoDatasetForProcessing()

        FDatasetForProcessing = New DataSet()
        Dim datatableForProcessing As DataTable = FDatasetForProcessing.Tables.Add()
        datatableForProcessing.BeginLoadData()

        Try
            ' A missing Sheet1, an empty sheet or an unset FDatasetImported throws here and ends
            ' up in the catch below.
            Dim drActive As DataRow = FDatasetImported.Tables("Sheet1").Rows(0)
            For Each dc As DataColumn In FDatasetImported.Tables("Sheet1").Columns
                ' Blank headers produce no column, and a repeated header makes Columns.Add throw,
                ' which is caught and recorded.
                If Not String.IsNullOrEmpty(drActive(dc).ToString) Then
                    datatableForProcessing.Columns.Add(drActive(dc).ToString, GetType(String))
                End If
            Next

            Dim firstRow As Boolean = True
            For Each xRow As DataRow In FDatasetImported.Tables("Sheet1").Rows
                If firstRow = True Then
                    firstRow = False
                Else
                    Dim dr As DataRow = datatableForProcessing.NewRow
                    ' Values are copied by position, so the nth named column takes the nth sheet
                    ' column; this lines up only when the headers run from column A with no blanks
                    ' before the last one.
                    For idHolder As Integer = 1 To datatableForProcessing.Columns.Count
                        dr(idHolder - 1) = xRow(idHolder - 1)
                    Next

                    datatableForProcessing.Rows.Add(dr)
                End If
            Next
        Catch ex As Exception
            FErrMessage.Add("Error while doing DoDatasetForProcessing")
            FErrMessage.Add(ex.ToString)
        Finally
            datatableForProcessing.EndLoadData()
        End Try
    End Sub

    ''' <summary>
    ''' Runs FormatQuery once per row of the processing table and records processed and rejected
    ''' counts in a new detail log. It needs DoDatasetForProcessing, AcFileFormatMID, FormatQuery
    ''' and ProcessMasterLog to be ready.
    ''' </summary>
    Public Sub DoExecuteImportToDatabase(ByVal pbar As DevExpress.XtraEditors.ProgressBarControl, ByVal FileName As String)
        Dim ExcelRowCounter As Integer
        Dim aFileIntegrateDLog As New AcFileIntegrateDLog

        With aFileIntegrateDLog
            .AcFileIntegrateMLogID = ProcessMasterLog.AcFileIntegrateMLogID
            .AcFileIntegrateDLogID = Guid.NewGuid.ToString
            .AcFileFormatMID = AcFileFormatMID
            .ProcessedFileName = FileName
            ' Counts only data rows, because the header row was already removed by
            ' DoDatasetForProcessing.
            .RecordPresented = FDatasetForProcessing.Tables(0).Rows.Count
        End With

        ' Incremented before each row, so the first data row reports 2, matching its spreadsheet
        ' row under the header row.
        ExcelRowCounter = 1

        Try
            Dim datatableFileFormatField As DataTable = getFileFormatFieldList(AcFileIntegrateMID, AcFileFormatMID)

            Try
                ' One command is reused for all rows, and its parameters are overwritten with each
                ' row's values.
                Dim cmd As SmartCommand = New SmartCommand(FormatQuery)
                pbar.Position = 0
                pbar.Properties.Maximum = FDatasetForProcessing.Tables(0).Rows.Count

                For Each drProcessing As DataRow In FDatasetForProcessing.Tables(0).Rows
                    ExcelRowCounter = ExcelRowCounter + 1
                    pbar.Position = pbar.Position + 1
                    ' Lets the progress bar repaint and the form respond during a long loop on the
                    ' UI thread.
                    Application.DoEvents()

                    For Each drFileFormatFieldList As DataRow In datatableFileFormatField.Rows
                        ' Values are trimmed before binding. A field whose column is missing from
                        ' the file throws here, outside the per-row handler, so the outer catch
                        ' ends the whole import.
                        cmd.SetParameter(drFileFormatFieldList("FileFieldColumn").ToString, Trim(drProcessing(drFileFormatFieldList("FileFieldColumn").ToString).ToString), True)
                    Next

                    Try
                        ' A fresh list per row keeps one row's database errors apart; a rejected
                        ' row is written to the detail log and also to ErrMessage with its
                        ' spreadsheet row number.
                        Dim rowErrMessage As New SmartAccErrMsgList
                        cmd.ExecuteNonQueryCommand(rowErrMessage)

                        If rowErrMessage.Count > 0 Then
                            aFileIntegrateDLog.IncreaseRecordRejected()
                            aFileIntegrateDLog.RecordLogList.AppendLine(String.Empty)
                            aFileIntegrateDLog.RecordLogList.AppendLine(rowErrMessage.Text)
                            FErrMessage.Add("Excel Row Count - " & ExcelRowCounter & ": " & rowErrMessage.Text)
                        Else
                            aFileIntegrateDLog.IncreaseRecordProcessed()
                        End If
                    Catch ex As Exception
                        aFileIntegrateDLog.IncreaseRecordRejected()
                        aFileIntegrateDLog.RecordLogList.AppendLine(String.Empty)
                        aFileIntegrateDLog.RecordLogList.AppendLine("Excel Row Count - " & ExcelRowCounter & ": " & ex.ToString)
                    End Try
                Next

            Finally
                If datatableFileFormatField IsNot Nothing Then datatableFileFormatField.Dispose()
            End Try

        Catch ex As Exception
            FErrMessage.Add("Error while doing DoExecuteImportToDatabase")
            FErrMessage.Add(ex.ToString)

            SmartFileLogger.Instance.WriteToLog("Import - " & ex.ToString, "Error")
        Finally
            ' The detail log is saved whether or not the loop finished, so its counts cover only
            ' the rows reached.
            aFileIntegrateDLog.UpdateCurrentLogToDatabase()
        End Try
    End Sub

    ''' <summary>
    ''' Returns FormatQuery's result as one table named Table, with captions equal to column names,
    ''' and logs it as fully processed. No file is written here; only the intended file name is
    ''' recorded.
    ''' </summary>
    Public Function DoExportFile() As DataSet
        Dim ExportedDataSet As New DataSet("Export")

        Dim cmd As New SmartCommand(FormatQuery)
        ExportedDataSet.Tables.Add(cmd.ExecuteDataTable(ErrMessage))
        ExportedDataSet.Tables(0).TableName = "Table"

        For Each drColumn As DataColumn In ExportedDataSet.Tables(0).Columns
            drColumn.Caption = drColumn.ColumnName
        Next

        Dim ftl As New AcFileIntegrateDLog
        With ftl
            .AcFileIntegrateMLogID = ProcessMasterLog.AcFileIntegrateMLogID
            .AcFileIntegrateDLogID = Guid.NewGuid.ToString
            .AcFileFormatMID = AcFileFormatMID

            ' Each "*" in the format file name becomes the current time, so Sales_*.csv becomes
            ' Sales_ followed by the yyyy-MM-dd HHmmss stamp and .csv; the export folder must end
            ' with a separator.
            .ProcessedFileName = Me.FileExportDirectory & Me.FormatFileName.Replace("*", Now.ToString("yyyy-MM-dd HHmmss"))
            .RecordPresented = ExportedDataSet.Tables(0).Rows.Count
            ' Every returned row counts as processed, and none are recorded as rejected.
            .RecordProcessed = .RecordPresented

            .UpdateCurrentLogToDatabase()
        End With

        Return ExportedDataSet
    End Function
#End Region

End Class
