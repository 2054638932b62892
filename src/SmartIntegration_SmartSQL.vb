' Runs spreadsheet-driven data integration. It loads integration and file-format definitions from
' the database, reads an Excel workbook into a DataSet, turns the first sheet into a table whose
' columns are named from its header row, and writes those rows to the database; two plain queries
' return sales tables for export. The expected order is InitFileFormatInformation with a row from
' getFileFormatInformation, then DoImportFile, then DoDatasetForProcessing, then one writer
' (ReadStockExcelFile, ReadStockAdjExcelFile or DoExecuteImportToDatabase). Each writer reads
' DatasetForProcessing. Steps share configuration and results through the class's fields, and many
' recoverable failures are collected in ErrMessage rather than thrown.
Imports System.Text
Imports System.IO
Imports FlexCel.Core
Imports FlexCel.XlsAdapter
Imports Microsoft.Office.Interop
Imports SmartAccLibrary
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Holds all state for one integration run. Nothing is reset between runs except the values
''' InitFileFormatInformation overwrites and the DataSets that DoImportFile and
''' DoDatasetForProcessing replace.
''' </summary>
Public Class SmartIntegration_SmartSQL
#Region "Enumerated Types"
    ''' <summary>
    ''' InitFileFormatInformation fills this from the format row. Only the exact text XLS gives XLS;
    ''' every other value, blank included, gives CSV.
    ''' </summary>
    Enum enumFormatType
        XLS = 1
        CSV = 2
    End Enum
    ''' <summary>
    ''' Chosen the same way: only the exact text IMPORT gives IMPORT, and anything else gives
    ''' EXPORT.
    ''' </summary>
    Enum enumFormatAction
        IMPORT = 1
        EXPORT = 2
    End Enum
    Enum IntegrationType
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
#End Region
#Region "Variables Declarations"
    ''' <summary>
    ''' Copied from the FormatTemplateFileName column of the format row in
    ''' InitFileFormatInformation.
    ''' </summary>
    Private FFormatTemplateFileName As String
    ''' <summary>
    ''' The constructor sets this to the application folder's Export Template subfolder, ending with
    ''' a backslash.
    ''' </summary>
    Private FExportTemplateFilePath As String
    ''' <summary>
    ''' Shared error collector. The directory, import and dataset-building steps append to it
    ''' instead of throwing, so callers check its contents after each step.
    ''' InitFileFormatInformation clears it.
    ''' </summary>
    Private FErrMessage As New SmartAccErrMsgList
    ''' <summary>
    ''' Supplies AcFileIntegrateMLogID to the per-file detail log in DoExecuteImportToDatabase, so
    ''' the caller must fill it before that call.
    ''' </summary>
    Private FProcessMasterLog As New AcFileIntegrateMLog
    'For File Format
    Private FAcFileIntegrateMID As String
    ''' <summary>
    ''' InitFileFormatInformation does not set this. The caller assigns it before
    ''' DoExecuteImportToDatabase, which uses it to load the field list and to tag the detail log.
    ''' </summary>
    Private FAcFileFormatMID As String
    Private FFormatType As enumFormatType
    Private FFormatAction As enumFormatAction
    ''' <summary>
    ''' Parameterized SQL that DoExecuteImportToDatabase runs once per imported row. Its
    ''' placeholders are named after the format's FileFieldColumn values.
    ''' </summary>
    Private FFormatQuery As String
    Private FCSVDelimiter As String
    Private FFormatFileName As String
    'For File Import Process
    Private FFileImportDirectory As String
    ''' <summary>
    ''' Derived in InitFileFormatInformation by appending Processing, Processed and Error to the
    ''' import directory, and created on disk if missing.
    ''' </summary>
    Private FFileImportDirectoryForProcessing As String
    Private FFileImportDirectoryForProcessed As String
    Private FFileImportDirectoryForError As String
    'For File Export Process
    Private FFileExportDirectory As String
    ''' <summary>
    ''' Built the same way from the export directory.
    ''' </summary>
    Private FFileExportDirectoryForProcessing As String
    Private FFileExportDirectoryForProcessed As String
    Private FFileExportDirectoryForError As String
    Private FKeyFields As String
    Private FFormatSheetName As String
    ''' <summary>
    ''' Filled by DoImportFile with one table per worksheet, named Sheet1 to SheetN. Every column is
    ''' string-typed and named by its column letter, and the header row is kept as data.
    ''' </summary>
    Private FDatasetImported As DataSet
    Private FFileImportStockDirectory As String
    Private FFileNameStock As String
    Private FFolderNameStock As String
    Private FFileImportStockAdjDirectory As String
    Private FFileNameStockAdj As String
    Private FFolderNameStockAdj As String
    Private FIsIntegrateError As Boolean
    ''' <summary>
    ''' Filled by DoDatasetForProcessing with a single table whose column names are the header texts
    ''' of Sheet1. All three writers read Tables(0).
    ''' </summary>
    Private FDatasetForProcessing As DataSet
    ''' <summary>
    ''' Holds only the schema of the active-integration query result, because
    ''' getActiveFileIntegrationList stores a clone without rows.
    ''' </summary>
    Private FDatatableActiveFileIntegration As DataTable
    Private FDatatableFileFormat As DataTable
    Private FDatatableFileFormatField As DataTable
#End Region
#Region "Properties"
    Public Property FormatTemplateFileName() As String
        Get
            Return FFormatTemplateFileName
        End Get
        Set(ByVal value As String)
            FFormatTemplateFileName = value
        End Set
    End Property
    Public Property ExportTemplateFilePath() As String
        Get
            Return FExportTemplateFilePath
        End Get
        Set(ByVal value As String)
            FExportTemplateFilePath = value
        End Set
    End Property
    ''' <summary>
    ''' The setter replaces the whole list, so anything holding the previous list no longer sees new
    ''' messages.
    ''' </summary>
    Public Property ErrMessage() As SmartAccErrMsgList
        Get
            Return FErrMessage
        End Get
        Set(ByVal value As SmartAccErrMsgList)
            FErrMessage = value
        End Set
    End Property
    ''' <summary>
    ''' The caller sets this before DoExecuteImportToDatabase, which reads its
    ''' AcFileIntegrateMLogID.
    ''' </summary>
    Public Property ProcessMasterLog() As AcFileIntegrateMLog
        Get
            Return FProcessMasterLog
        End Get
        Set(ByVal value As AcFileIntegrateMLog)
            FProcessMasterLog = value
        End Set
    End Property
    Public Property AcFileIntegrateMID() As String
        Get
            Return FAcFileIntegrateMID
        End Get
        Set(ByVal value As String)
            FAcFileIntegrateMID = value
        End Set
    End Property
    Public Property AcFileFormatMID() As String
        Get
            Return FAcFileFormatMID
        End Get
        Set(ByVal value As String)
            FAcFileFormatMID = value
        End Set
    End Property
    Public Property FormatType() As enumFormatType
        Get
            Return FFormatType
        End Get
        Set(ByVal value As enumFormatType)
            FFormatType = value
        End Set
    End Property
    Public Property FormatAction() As enumFormatAction
        Get
            Return FFormatAction
        End Get
        Set(ByVal value As enumFormatAction)
            FFormatAction = value
        End Set
    End Property
    Public Property FormatQuery() As String
        Get
            Return FFormatQuery
        End Get
        Set(ByVal value As String)
            FFormatQuery = value
        End Set
    End Property
    Public Property CSVDelimiter() As String
        Get
            Return FCSVDelimiter
        End Get
        Set(ByVal value As String)
            FCSVDelimiter = value
        End Set
    End Property
    Public Property FormatFileName() As String
        Get
            Return FFormatFileName
        End Get
        Set(ByVal value As String)
            FFormatFileName = value
        End Set
    End Property
    Public Property FileImportDirectory() As String
        Get
            Return FFileImportDirectory
        End Get
        Set(ByVal value As String)
            FFileImportDirectory = value
        End Set
    End Property
    Public Property FileImportDirectoryForProcessing() As String
        Get
            Return FFileImportDirectoryForProcessing
        End Get
        Set(ByVal value As String)
            FFileImportDirectoryForProcessing = value
        End Set
    End Property
    Public Property FileImportDirectoryForProcessed() As String
        Get
            Return FFileImportDirectoryForProcessed
        End Get
        Set(ByVal value As String)
            FFileImportDirectoryForProcessed = value
        End Set
    End Property
    Public Property FileImportDirectoryForError() As String
        Get
            Return FFileImportDirectoryForError
        End Get
        Set(ByVal value As String)
            FFileImportDirectoryForError = value
        End Set
    End Property
    Public Property FileExportDirectory() As String
        Get
            Return FFileExportDirectory
        End Get
        Set(ByVal value As String)
            FFileExportDirectory = value
        End Set
    End Property
    Public Property FileExportDirectoryForProcessing() As String
        Get
            Return FFileExportDirectoryForProcessing
        End Get
        Set(ByVal value As String)
            FFileExportDirectoryForProcessing = value
        End Set
    End Property
    Public Property FileExportDirectoryForProcessed() As String
        Get
            Return FFileExportDirectoryForProcessed
        End Get
        Set(ByVal value As String)
            FFileExportDirectoryForProcessed = value
        End Set
    End Property
    Public Property FileExportDirectoryForError() As String
        Get
            Return FFileExportDirectoryForError
        End Get
        Set(ByVal value As String)
            FFileExportDirectoryForError = value
        End Set
    End Property
    Public Property KeyFields() As String
        Get
            Return FKeyFields
        End Get
        Set(ByVal value As String)
            FKeyFields = value
        End Set
    End Property
    Public Property FormatSheetName() As String
        Get
            Return FFormatSheetName
        End Get
        Set(ByVal value As String)
            FFormatSheetName = value
        End Set
    End Property
    Public Property DatasetImported() As DataSet
        Get
            Return FDatasetImported
        End Get
        Set(ByVal value As DataSet)
            FDatasetImported = value
        End Set
    End Property
    Public Property FileImportStockDirectory() As String
        Get
            Return FFileImportStockDirectory
        End Get
        Set(ByVal value As String)
            FFileImportStockDirectory = value
        End Set
    End Property
    Public Property FileNameStock() As String
        Get
            Return FFileNameStock
        End Get
        Set(ByVal value As String)
            FFileNameStock = value
        End Set
    End Property
    Public Property FolderNameStock() As String
        Get
            Return FFolderNameStock
        End Get
        Set(ByVal value As String)
            FFolderNameStock = value
        End Set
    End Property
    Public Property FileImportStockAdjDirectory() As String
        Get
            Return FFileImportStockAdjDirectory
        End Get
        Set(ByVal value As String)
            FFileImportStockAdjDirectory = value
        End Set
    End Property
    Public Property FileNameStockAdj() As String
        Get
            Return FFileNameStockAdj
        End Get
        Set(ByVal value As String)
            FFileNameStockAdj = value
        End Set
    End Property
    Public Property FolderNameStockAdj() As String
        Get
            Return FFolderNameStockAdj
        End Get
        Set(ByVal value As String)
            FFolderNameStockAdj = value
        End Set
    End Property
    'Stored as Boolean, exposed as String
    Public Property IsIntegrateError() As String
        Get
            ' CStr of a Boolean gives True or False. The setter goes through CBool, so text such
            ' as True, false or 0 is accepted, but a value like Y throws InvalidCastException.
            Return CStr(FIsIntegrateError)
        End Get
        Set(ByVal value As String)
            FIsIntegrateError = CBool(value)
        End Set
    End Property
    Public Property DatasetForProcessing() As DataSet
        Get
            Return FDatasetForProcessing
        End Get
        Set(ByVal value As DataSet)
            FDatasetForProcessing = value
        End Set
    End Property
    Public Property DatatableActiveFileIntegration() As DataTable
        Get
            Return FDatatableActiveFileIntegration
        End Get
        Set(ByVal value As DataTable)
            FDatatableActiveFileIntegration = value
        End Set
    End Property
    Public Property DatatableFileFormat() As DataTable
        Get
            Return FDatatableFileFormat
        End Get
        Set(ByVal value As DataTable)
            FDatatableFileFormat = value
        End Set
    End Property
    Public Property DatatableFileFormatField() As DataTable
        Get
            Return FDatatableFileFormatField
        End Get
        Set(ByVal value As DataTable)
            FDatatableFileFormatField = value
        End Set
    End Property
#End Region
#Region "Import Stock Integration SQL String"
#End Region
#Region "Import Stock Adj. Integration SQL String"
#End Region
#Region "Import Category SQL String"
#End Region
    Public Sub New()
        ' Produces the application folder plus Export Template and a trailing backslash; for
        ' example, an executable in C:\App gives C:\App\Export Template\.
        FExportTemplateFilePath = String.Format("{0}\{1}\", My.Application.Info.DirectoryPath, "Export Template")
    End Sub
    ''' <summary>
    ''' Returns the integration header row only when it is flagged Active='Y'. An inactive or
    ''' unknown ID gives an empty table rather than an error, and query errors go into FErrMessage.
    ''' </summary>
    Public Function getActiveFileIntegrationList(ByVal strAcFileIntegrateMID As String) As DataTable
        Dim SC As New SmartCommand("Select AcFileIntegrateMID, AcFileIntegrateMDesc from AcFileIntegrateM Where Active='Y' AND AcFileIntegrateMID = @AcFileIntegrateMID#s ")
        SC.SetParameter("AcFileIntegrateMID", strAcFileIntegrateMID, True)
        Dim tmpDt As DataTable = SC.ExecuteDataTable(FErrMessage)
        ' Clone copies the columns but not the rows. The property therefore holds an empty table
        ' with the same schema, while the filled table goes back to the caller.
        DatatableActiveFileIntegration = tmpDt.Clone()
        Return tmpDt
    End Function
    ''' <summary>
    ''' Returns one row per file format linked to the integration, ordered by FileSequence. Each row
    ''' carries the integration's import and export folders plus every AcFileFormatM column, and is
    ''' shaped for InitFileFormatInformation, which reads FormatType, FormatAction, CSVDelimiter,
    ''' FormatQuery, KeyFields and the file-name and folder columns from it.
    ''' </summary>
    Public Function getFileFormatInformation(ByVal strAcFileIntegrateMID As String) As DataTable
        Dim SC As New SmartCommand("Select a.AcFileIntegrateMID,a.FileImportDirectory,a.FileExportDirectory,c.* " &
                                        "From AcFileIntegrateM a " &
                                        "Join AcFileIntegrateD b On a.AcFileIntegrateMID=b.AcFileIntegrateMID " &
                                        "Join AcFileFormatM c On b.AcFileFormatMID=c.AcFileFormatMID " &
                                        "Where a.AcFileIntegrateMID=@AcFileIntegrateMID#s Order By b.FileSequence")

        SC.SetParameter("AcFileIntegrateMID", strAcFileIntegrateMID, True)
        Dim tmpDt As DataTable = SC.ExecuteDataTable(FErrMessage)
        Return tmpDt
    End Function
    ''' <summary>
    ''' Lists the fields of one format in FileFieldSequence order, filtered by the format ID.
    ''' DoExecuteImportToDatabase uses each row's FileFieldColumn both as a parameter name and as an
    ''' imported column name.
    ''' </summary>
    Public Function getFileFormatFieldList(ByVal strAcFileIntegrateMID As String, ByVal strAcFileFormatMID As String) As DataTable
        Dim SC As New SmartCommand("Select * From AcFileFormatD Where AcFileFormatMID=@AcFileFormatMID#s Order By FileFieldSequence")
        SC.SetParameter("AcFileFormatMID", strAcFileFormatMID, True)
        Dim tmpDt As DataTable = SC.ExecuteDataTable(FErrMessage)
        Return tmpDt
    End Function
    ''' <summary>
    ''' Copies one format row into the class's fields and prepares the working folders. It must run
    ''' before the import and writer methods, because they read FormatQuery, the folder paths and
    ''' AcFileIntegrateMID from these fields.
    ''' </summary>
    Public Sub InitFileFormatInformation(ByVal dRow As DataRow)
        ' The comparison is exact and case-sensitive, so xls in lower case or XLS with a trailing
        ' space falls through to CSV.
        If dRow("FormatType").ToString.Equals("XLS") Then
            FormatType = enumFormatType.XLS
        Else
            FormatType = enumFormatType.CSV
        End If
        If dRow("FormatAction").ToString.Equals("IMPORT") Then
            FormatAction = enumFormatAction.IMPORT
        Else
            FormatAction = enumFormatAction.EXPORT
        End If

        AcFileIntegrateMID = dRow("AcFileIntegrateMID").ToString
        CSVDelimiter = dRow("CSVDelimiter").ToString
        FormatQuery = dRow("FormatQuery").ToString

        KeyFields = dRow("KeyFields").ToString
        FileImportDirectory = dRow("FileImportDirectory").ToString
        ' The subfolder paths are plain concatenations with no separator, so the stored directory
        ' must end in a backslash. C:\Import\ gives C:\Import\Processing, while C:\Import would
        ' give C:\ImportProcessing.
        FileImportDirectoryForProcessing = String.Format("{0}{1}", FileImportDirectory, "Processing")
        FileImportDirectoryForProcessed = String.Format("{0}{1}", FileImportDirectory, "Processed")
        FileImportDirectoryForError = String.Format("{0}{1}", FileImportDirectory, "Error")
        ' Runs only after the three import paths are set, because the helper creates the folders
        ' held in those fields and uses its argument only for the emptiness test.
        CreateImportSubDirectoryIfNotExists(FileImportDirectory)

        FileExportDirectory = dRow("FileExportDirectory").ToString
        FileExportDirectoryForProcessing = String.Format("{0}{1}", FileExportDirectory, "Processing")
        FileExportDirectoryForProcessed = String.Format("{0}{1}", FileExportDirectory, "Processed")
        FileExportDirectoryForError = String.Format("{0}{1}", FileExportDirectory, "Error")
        ' Follows the same ordering rule as the import side: the export subfolder fields must be
        ' assigned before the helper runs.
        CreateExportSubDirectoryIfNotExists(FileExportDirectory)
        FormatFileName = dRow("FormatFileName").ToString
        FormatTemplateFileName = dRow("FormatTemplateFileName").ToString
        ErrMessage.Clear()
        ' FormatSheetName is optional in the source row. Without the column the field becomes
        ' empty, instead of throwing on a missing column.
        If dRow.Table.Columns.Contains("FormatSheetName") Then
            FormatSheetName = dRow("FormatSheetName").ToString
        Else
            FormatSheetName = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' Creates the Processing, Processed and Error folders for import. An empty import directory
    ''' skips all creation. Each folder has its own Try, so one failure is recorded in ErrMessage
    ''' with the full exception text and the remaining folders are still attempted.
    ''' </summary>
    Private Sub CreateImportSubDirectoryIfNotExists(ByVal ImportDirectory As String)
        If ImportDirectory = String.Empty Then
            Exit Sub
        End If

        Try
            If Not Directory.Exists(FileImportDirectoryForProcessing) Then
                Directory.CreateDirectory(FileImportDirectoryForProcessing)
            End If
        Catch ex As Exception
            ErrMessage.Add("Unable to create directory " & _
                           FileImportDirectoryForProcessing)
            ErrMessage.Add(ex.ToString)
        End Try

        Try
            If Not Directory.Exists(FileImportDirectoryForProcessed) Then
                Directory.CreateDirectory(FileImportDirectoryForProcessed)
            End If
        Catch ex As Exception
            ErrMessage.Add("Unable to create directory " & _
                FileImportDirectoryForProcessed)
            ErrMessage.Add(ex.ToString)
        End Try

        Try
            If Not Directory.Exists(FileImportDirectoryForError) Then
                Directory.CreateDirectory(FileImportDirectoryForError)
            End If
        Catch ex As Exception
            ErrMessage.Add("Unable to create directory " & _
                           FileImportDirectoryForError)
            ErrMessage.Add(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors the import helper for the export folders: an empty export directory skips
    ''' everything, and each folder's failure is recorded separately.
    ''' </summary>
    Private Sub CreateExportSubDirectoryIfNotExists(ByVal ExportDirectory As String)
        If ExportDirectory = String.Empty Then
            Exit Sub
        End If
        Try
            If Not Directory.Exists(FileExportDirectoryForProcessing) Then
                Directory.CreateDirectory(FileExportDirectoryForProcessing)
            End If
        Catch ex As Exception
            ErrMessage.Add("Unable to create directory " & _
                           FileExportDirectoryForProcessing)
            ErrMessage.Add(ex.ToString)
        End Try

        Try
            If Not Directory.Exists(FileExportDirectoryForProcessed) Then
                Directory.CreateDirectory(FileExportDirectoryForProcessed)
            End If
        Catch ex As Exception
            ErrMessage.Add("Unable to create directory " & _
                FileExportDirectoryForProcessed)
            ErrMessage.Add(ex.ToString)
        End Try

        Try
            If Not Directory.Exists(FileExportDirectoryForError) Then
                Directory.CreateDirectory(FileExportDirectoryForError)
            End If
        Catch ex As Exception
            ErrMessage.Add("Unable to create directory " & _
                           FileExportDirectoryForError)
            ErrMessage.Add(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Loads every worksheet into a new DatasetImported, replacing the old one. Each sheet becomes
    ''' a table with one string column per used column and one DataRow per sheet row from 1 to
    ''' RowCount. If opening the file throws, DatasetImported keeps its previous value; a failure on
    ''' a later sheet leaves it partly filled. Either way the exception text goes to ErrMessage.
    ''' </summary>
    Public Sub DoImportFile(ByVal FileName As String, ByVal Formatted As Boolean)
        Try
            Dim xls As New XlsFile(False)
            xls.Open(FileName)

            DatasetImported = New DataSet("Import")
            For ExcelSheet As Integer = 1 To xls.SheetCount
                ' Switching ActiveSheet makes ColCount, RowCount and the cell reads below refer to
                ' this sheet.
                xls.ActiveSheet = ExcelSheet

                Dim dt As DataTable = DatasetImported.Tables.Add("Sheet" & ExcelSheet.ToString)

                ' BeginLoadData suspends index upkeep and constraint checks during the bulk add.
                ' The Finally restores them even when a sheet fails part-way.
                dt.BeginLoadData()
                Try
                    Dim colCount As Integer = xls.ColCount
                    For i As Integer = 1 To colCount
                        ' EncodeColumn turns 1 into A and 27 into AA, so the table's columns carry
                        ' the sheet's own column letters.
                        dt.Columns.Add(FlxConsts.EncodeColumn(i), GetType(String))
                    Next

                    ' A single buffer sized to the sheet's column count is reused for every row.
                    ' It is cleared each time so cells missing from a sparse row stay Nothing
                    ' instead of keeping the previous row's values.
                    Dim values(colCount - 1) As String

                    Dim rowCount As Integer = xls.RowCount
                    For row As Integer = 1 To rowCount
                        Array.Clear(values, 0, values.Length)

                        ' ColCountInRow counts only the cells actually stored in the row, and
                        ' ColFromIndex maps each stored-cell index to its real column. A row
                        ' holding only A1 and D1 has two indices, which map to columns 1 and 4.
                        Dim cellsInRow As Integer = xls.ColCountInRow(row)
                        For cell As Integer = cellsInRow To 1 Step -1
                            Dim col As Integer = xls.ColFromIndex(row, cell)
                            ' With Formatted set, the displayed text is read, with number formats
                            ' applied. Otherwise the raw value is read, formulas contribute their
                            ' last calculated result, and both are converted with
                            ' Convert.ToString.
                            If Formatted Then
                                Dim txt As TRichString = xls.GetStringFromCell(row, col)
                                values(col - 1) = txt.Value
                            Else
                                Dim cellFormat As Integer = 0
                                Dim v As Object = xls.GetCellValueIndexed(row, cell, cellFormat)
                                If TypeOf v Is TFormula Then
                                    Dim f As TFormula = CType(v, TFormula)
                                    values(col - 1) = Convert.ToString(f.Result)
                                Else
                                    values(col - 1) = Convert.ToString(v)
                                End If
                            End If
                        Next

                        ' Every row is added, including rows with no stored cells, which become
                        ' rows of Nothing values.
                        dt.Rows.Add(values)
                    Next
                Finally
                    dt.EndLoadData()
                End Try
            Next
        Catch ex As Exception
            ErrMessage.Add(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Turns Sheet1 of DatasetImported into the single table the writers read: the first row
    ''' supplies the column names and every later row becomes data. An empty Sheet1 makes Rows(0)
    ''' throw, and a repeated header text makes Columns.Add throw. Both are recorded in ErrMessage
    ''' and leave the table partly built.
    ''' </summary>
    Public Sub DoDatasetForProcessing()
        DatasetForProcessing = New DataSet
        Dim dt1 As DataTable
        dt1 = DatasetForProcessing.Tables.Add()

        dt1.BeginLoadData()
        Try
            Dim bFirst As Boolean
            Dim dr As DataRow = DatasetImported.Tables("Sheet1").Rows(0)
            Dim dc As DataColumn

            ' Blank header cells are skipped. A header row of A=Code, B=Price, C=blank gives two
            ' columns.
            For Each dc In DatasetImported.Tables("Sheet1").Columns
                If Not String.IsNullOrEmpty(dr(dc).ToString) Then
                    dt1.Columns.Add(dr(dc).ToString, GetType(String))
                End If
            Next
            bFirst = True
            Dim dr1 As DataRow
            ' The header row is still in the sheet's table, so the first iteration is skipped
            ' through bFirst.
            For Each dr1 In DatasetImported.Tables("Sheet1").Rows
                If bFirst Then
                    bFirst = False
                    Continue For
                End If
                'Process Each Record from Excel Sheet
                Dim drNew As DataRow = dt1.NewRow

                ' Values are copied by position: column n of the new table takes column n of the
                ' sheet. The header texts therefore have to be filled in without gaps from column
                ' A onward for each value to land under its own name.
                For i As Integer = 1 To dt1.Columns.Count
                    drNew(i - 1) = dr1(i - 1)
                Next
                dt1.Rows.Add(drNew)
            Next
        Catch ex As Exception
            ErrMessage.Add("Error while doing DoDatasetForProcessing")
            ErrMessage.Add(ex.ToString)
        Finally
            dt1.EndLoadData()
        End Try
    End Sub
    ''' <summary>
    ''' Adds or updates one stock item per processing row. It first reads company defaults from the
    ''' first AcDefAcc row and the field mapping from AcILinxStock. For each row it then builds one
    ''' batch that inserts or updates the item, adds any missing lookup codes and calls
    ''' pfAddStkToCtByStockID, and executes that batch before the next row. The first row whose
    ''' execution reports an error sets bIsImportError and ends the loop.
    ''' </summary>
    Public Sub ReadStockExcelFile(ByVal pbar As ProgressBarControl, ByVal lblProgressSub As LabelControl, ByVal strFileName As String, ByRef bIsImportError As Boolean)
        Dim sSql As New StringBuilder
        sSql.AppendLine("Select top 1 * from AcDefAcc")
        Dim SC As New SmartSQLClientCommand(sSql.ToString)
        Dim dtClient As DataTable = SC.ExecuteDataTable()
        Dim strBrand, strGrp, strCategory, strColour As String
        Dim strIsGSTCom As String
        ' Rows(0) throws if AcDefAcc is empty. Nothing here catches it, so the exception reaches
        ' the caller before any row is processed.
        Dim drGunakan As DataRow = dtClient.Rows(0)
        strBrand = drGunakan("Brand").ToString
        strGrp = drGunakan("Grp").ToString
        strCategory = drGunakan("Category").ToString
        strColour = drGunakan("Colour").ToString
        Dim strSizes As String = drGunakan("Sizes").ToString
        Dim strUnitOfMeasure As String = drGunakan("UnitOfMeasure").ToString
        Dim strSalesAccount As String = drGunakan("Sales").ToString
        Dim strSalesReturn As String = drGunakan("SalesReturn").ToString
        Dim strPurchasesAccount As String = drGunakan("Purchases").ToString
        Dim strPurchasesReturn As String = drGunakan("PurchasesReturn").ToString
        strIsGSTCom = drGunakan("sIsGSTCom").ToString
        Dim strGstSalesTaxCode As String = drGunakan("GstSalesTaxCode").ToString
        Dim strGstPurchasesTaxCode As String = drGunakan("GstPurchasesTaxCode").ToString
        Dim strCostingMethod As String
        ' Maps the stored code to a label: 0 gives Average, 1 gives Most Recent and 2 gives
        ' Standard. Any other value, blank included, also falls back to Standard.
        Select Case drGunakan("CostingMethod").ToString
            Case "0"
                strCostingMethod = "Average"
            Case "1"
                strCostingMethod = "Most Recent"
            Case "2"
                strCostingMethod = "Standard"
            Case Else
                strCostingMethod = "Standard"
        End Select
        Dim strPointMethod As String = drGunakan("PointMethod").ToString
        Dim strIsNegative As String = drGunakan("IsSetNegative").ToString

        Dim sSql1 As New StringBuilder
        sSql1.AppendLine("Select * from AcILinxStock")
        ' One command object serves the defaults query, the mapping query and every row's batch,
        ' with its SQL replaced each time.
        SC.SQL = sSql1.ToString
        Dim dtMapping As DataTable = SC.ExecuteDataTable()

        Dim iCounter As Integer = 0
        Dim TotalRows As Integer = DatasetForProcessing.Tables(0).Rows.Count
        pbar.Position = 0
        ' With no rows, Maximum is left as it was and the loop body never runs.
        If TotalRows > 0 Then pbar.Properties.Maximum = TotalRows
        For Each dr As DataRow In DatasetForProcessing.Tables(0).Rows
            iCounter += 1
            pbar.Position += 1
            lblProgressSub.Visible = True
            lblProgressSub.Text = String.Format("Importing Data [{0}/{1}]", iCounter, TotalRows)
            ' DoEvents lets the progress bar and label repaint during this loop on the UI thread.
            ' It also lets other queued UI events run mid-import.
            Application.DoEvents()
            ' Resetting Length reuses the builder that held the defaults query, so each row's
            ' batch starts empty.
            sSql.Length = 0
            ' Branches on whether the item code already exists. A new code gets an AcStk row plus
            ' a base-unit AcStkUom row; an existing code gets the generated UPDATE text instead.
            sSql.AppendLine("If Not Exists(Select 1 from AcStk where Code=@Code#s)")
            sSql.AppendLine("Begin")
            sSql.AppendLine("")
            sSql.AppendLine("Insert into AcStk")
            sSql.AppendLine("(")
            sSql.AppendLine(" Code,BarCode,Description,Description1,Active,StockType")
            sSql.AppendLine(",Cost,Price1,Price2,Price3,Price4,Price5,ReOrderQty,BalanceQty,SalesAccount,PurchasesAccount,SalesReturn")
            sSql.AppendLine(",PurchasesReturn,UnitOfMeasure,Brand,Grp,Category,Colour,Sizes,IsSerial")
            sSql.AppendLine(",CreateBy,CreateDate,EditBy,EditDate,AutoBom,ISBN,PointMethod,Batch,BatchExceed,PrintNotes")
            sSql.AppendLine(",AllowExMinPrice,SerialPrintType,IsWeightItem,Negative,chPriceExc")
            sSql.AppendLine(",CostingMethod,CostEditDate,CostEditUser,IsConsign,IsWeight,Price1CommissionAmt")
            sSql.AppendLine(",Price2CommissionAmt,Price3CommissionAmt,Price4CommissionAmt,Price5CommissionAmt,IsGift")
            sSql.AppendLine(",sIsGSTCom,AcGstTaxCodeSupply,AcGstTaxCodePurchase,IsEnableServiceCharge,IsOpenNotes")
            sSql.AppendLine(")")
            sSql.AppendLine("Values")
            sSql.AppendLine("(")
            sSql.AppendLine(" @Code#s,@BarCode#s,@Description#s,@Description1#s,@Active#s,@StockType#s")
            sSql.AppendLine(",@Cost#s,@Price1#s,@Price2#s,@Price3#s,@Price4#s,@Price5#s,@ReOrderQty#s,@BalanceQty#s,@SalesAccount#s,@PurchasesAccount#s,@SalesReturn#s")
            sSql.AppendLine(",@PurchasesReturn#s,@UnitOfMeasure#s,@Brand#s,@Grp#s,@Category#s,@Colour#s,@Sizes#s,@IsSerial#s")
            ' EditBy and EditDate reuse the CreateBy and CreateDate parameters, so a new item
            ' starts with identical create and edit stamps.
            sSql.AppendLine(",@CreateBy#s,@CreateDate#t,@CreateBy#s,@CreateDate#t,@AutoBom#s,@ISBN#s,@PointMethod#s,@Batch#s,@BatchExceed#s,@PrintNotes#s")
            sSql.AppendLine(",@AllowExMinPrice#s,@SerialPrintType#s,@IsWeightItem#s,@Negative#s,@chPriceExc#s")
            sSql.AppendLine(",@CostingMethod#s,@CostEditDate#t,@CostEditUser#s,@IsConsign#s,@IsWeight#s,@Price1CommissionAmt#s")
            sSql.AppendLine(",@Price2CommissionAmt#s,@Price3CommissionAmt#s,@Price4CommissionAmt#s,@Price5CommissionAmt#s,@IsGift#s")
            sSql.AppendLine(",@sIsGSTCom#s,@AcGstTaxCodeSupply#s,@AcGstTaxCodePurchase#s,@IsEnableServiceCharge#s,@IsOpenNotes#s")
            sSql.AppendLine(")")
            sSql.AppendLine("")
            sSql.AppendLine("Insert Into AcStkUom")
            sSql.AppendLine("(")
            sSql.AppendLine(" StockID,Uom,IsBaseUom,BaseUom,Operator")
            sSql.AppendLine(",Conversion_Rate,UomPrice,BarCode,CreateBy,CreateDate")
            sSql.AppendLine(",EditBy,EditDate,MinimumPrice,Points,RedeemPoints")
            sSql.AppendLine(",PwPAmount,PwpPrice,IsFreeOne,Weight,UomDescription")
            sSql.AppendLine(",BaseRate,DiscUomQty,UomDiscount,IsValue")
            sSql.AppendLine(")")
            sSql.AppendLine("Values")
            sSql.AppendLine("(")
            ' The base-unit row takes its StockID from the item code and puts the same @Uom value
            ' in both Uom and BaseUom. It reuses Price1 as its price and Description as its
            ' description.
            sSql.AppendLine(" @Code#s,@Uom#s,@IsBaseUom#s,@Uom#s,@Operator#s")
            sSql.AppendLine(",@Conversion_Rate#s,@Price1#s,@BarCode#s,@CreateBy#s,@CreateDate#t")
            sSql.AppendLine(",@CreateBy#s,@CreateDate#t,@MinimumPrice#s,@Points#s,@RedeemPoints#s")
            sSql.AppendLine(",@PwPAmount#s,@PwpPrice#s,@IsFreeOne#s,@Weight#s,@Description#s")
            sSql.AppendLine(",@BaseRate#s,@DiscUomQty#s,@UomDiscount#s,@IsValue#s")
            sSql.AppendLine(")")
            sSql.AppendLine("")
            sSql.AppendLine("End Else")
            sSql.AppendLine("Begin")
            sSql.AppendLine("")
            ' GenerateSQLUpdateStockItem re-reads AcILinxStock and rebuilds the UPDATE text on
            ' every row, so the update matches whatever mapping is stored at that moment.
            sSql.Append(GenerateSQLUpdateStockItem.ToString)
            sSql.AppendLine("")
            sSql.AppendLine("End")
            sSql.AppendLine("")
            ' Each lookup insert copies the code into its description and other text columns. It
            ' runs only when the value is non-empty and not already present, so a brand repeated
            ' across rows is inserted once and blanks insert nothing. These inserts run for new
            ' and existing items alike.
            sSql.AppendLine("Insert Into AcUom")
            sSql.AppendLine("(Code,Description,CreateBy,CreateDate,EditBy,EditDate)")
            sSql.AppendLine("Select @UnitOfMeasure#s,@UnitOfMeasure#s,@CreateBy#s,@CreateDate#t,@CreateBy#s,@CreateDate#t")
            sSql.AppendLine("where not exists(select 1 from AcUom where Code=@UnitOfMeasure#s)")
            sSql.AppendLine("and IsNull(@UnitOfMeasure#s,'')<>''")
            sSql.AppendLine("")
            sSql.AppendLine("Insert Into AcBrand")
            sSql.AppendLine("(Code,Description,CreateBy,CreateDate,EditBy,EditDate,Barcode,AutoGenCode)")
            sSql.AppendLine("Select @Brand#s,@Brand#s,@CreateBy#s,@CreateDate#t,@CreateBy#s,@CreateDate#t,@Brand#s,@Brand#s")
            sSql.AppendLine("where not exists(select 1 from AcBrand where Code=@Brand#s)")
            sSql.AppendLine("and IsNull(@Brand#s,'')<>''")
            sSql.AppendLine("")
            sSql.AppendLine("Insert Into AcGroup")
            sSql.AppendLine("(Code,Description,CreateBy,CreateDate,EditBy,EditDate,Barcode,AutoGenCode)")
            sSql.AppendLine("Select @Grp#s,@Grp#s,@CreateBy#s,@CreateDate#t,@CreateBy#s,@CreateDate#t,@Grp#s,@Grp#s")
            sSql.AppendLine("where not exists(select 1 from AcGroup where Code=@Grp#s)")
            sSql.AppendLine("and IsNull(@Grp#s,'')<>''")
            sSql.AppendLine("")
            sSql.AppendLine("Insert Into AcCat")
            sSql.AppendLine("(Code,Description,CreateBy,CreateDate,EditBy,EditDate,Barcode,AutoGenCode)")
            sSql.AppendLine("Select @Category#s,@Category#s,@CreateBy#s,@CreateDate#t,@CreateBy#s,@CreateDate#t,@Category#s,@Category#s")
            sSql.AppendLine("where not exists(select 1 from AcCat where Code=@Category#s)")
            sSql.AppendLine("and IsNull(@Category#s,'')<>''")
            sSql.AppendLine("")
            sSql.AppendLine("Insert Into AcColour")
            sSql.AppendLine("(Code,Description,CreateBy,CreateDate,EditBy,EditDate,Barcode,AutoGenCode)")
            sSql.AppendLine("Select @Colour#s,@Colour#s,@CreateBy#s,@CreateDate#t,@CreateBy#s,@CreateDate#t,@Colour#s,@Colour#s")
            sSql.AppendLine("where not exists(select 1 from AcColour where Code=@Colour#s)")
            sSql.AppendLine("and IsNull(@Colour#s,'')<>''")
            sSql.AppendLine("")
            sSql.AppendLine("Insert Into AcSize")
            sSql.AppendLine("(Code,Description,CreateBy,CreateDate,EditBy,EditDate,Barcode,AutoGenCode)")
            sSql.AppendLine("Select @Sizes#s,@Sizes#s,@CreateBy#s,@CreateDate#t,@CreateBy#s,@CreateDate#t,@Sizes#s,@Sizes#s")
            sSql.AppendLine("where not exists(select 1 from AcSize where Code=@Sizes#s)")
            sSql.AppendLine("and IsNull(@Sizes#s,'')<>''")
            sSql.AppendLine("")
            ' Runs after the insert or update, so the procedure sees this code's item row.
            sSql.AppendLine("exec [dbo].[pfAddStkToCtByStockID] @Code#s")
            sSql.AppendLine("")

            SC.SQL = sSql.ToString
            ' Matches each mapping row's SystemFieldNAme case-insensitively, then reads the named
            ' file column from the current row and trims it. Code, BarCode and Description are
            ' always read from the file. Other fields need IsUse = Y and a non-blank
            ' FileFieldName; otherwise a fallback applies: company defaults for the lookups, unit,
            ' GST flag and tax codes; 0.00 for cost and prices; empty for Description1 and ISBN.
            For Each drMap As DataRow In dtMapping.Rows
                If String.Compare(drMap("SystemFieldNAme").ToString, "Code", True) = 0 Then
                    ' If FileFieldName does not match a header in the processing table, the
                    ' DataRow indexer throws, and nothing in this method catches it.
                    SC.SetParameter("Code", dr(drMap("FileFieldName").ToString).ToString.Trim)
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "BarCode", True) = 0 Then
                    SC.SetParameter("BarCode", dr(drMap("FileFieldName").ToString).ToString.Trim)
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "Description", True) = 0 Then
                    SC.SetParameter("Description", dr(drMap("FileFieldName").ToString).ToString.Trim)
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "Description1", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("Description1", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("Description1", "")
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "Brand", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("Brand", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("Brand", strBrand)
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "Grp", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("Grp", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("Grp", strGrp)
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "Category", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("Category", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("Category", strCategory)
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "Colour", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("Colour", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("Colour", strColour)
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "Sizes", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("Sizes", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("Sizes", strSizes)
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "ISBN", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("ISBN", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("ISBN", "")
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "UnitOfMeasure", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("UnitOfMeasure", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("UnitOfMeasure", strUnitOfMeasure)
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "Cost", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("Cost", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("Cost", "0.00")
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "Price1", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("Price1", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("Price1", "0.00")
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "Price2", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("Price2", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("Price2", "0.00")
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "Price3", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("Price3", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("Price3", "0.00")
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "Price4", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("Price4", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("Price4", "0.00")
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "Price5", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("Price5", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("Price5", "0.00")
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "sIsGSTCom", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        ' Only an exact, untrimmed Y keeps Y; anything else in the file, including
                        ' y or blank, becomes N. An unmapped field takes the company default.
                        If dr(drMap("FileFieldName").ToString).ToString = "Y" Then
                            SC.SetParameter("sIsGSTCom", dr(drMap("FileFieldName").ToString).ToString.Trim)
                        Else
                            SC.SetParameter("sIsGSTCom", "N")
                        End If
                    Else
                        SC.SetParameter("sIsGSTCom", strIsGSTCom)
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "AcGstTaxCodeSupply", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("AcGstTaxCodeSupply", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("AcGstTaxCodeSupply", strGstSalesTaxCode)
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "AcGstTaxCodePurchase", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("AcGstTaxCodePurchase", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("AcGstTaxCodePurchase", strGstPurchasesTaxCode)
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "IsEnableServiceCharge", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        ' Uses the same Y test, but both the non-Y case and the unmapped case give
                        ' N.
                        If dr(drMap("FileFieldName").ToString).ToString = "Y" Then
                            SC.SetParameter("IsEnableServiceCharge", dr(drMap("FileFieldName").ToString).ToString.Trim)
                        Else
                            SC.SetParameter("IsEnableServiceCharge", "N")
                        End If
                    Else
                        SC.SetParameter("IsEnableServiceCharge", "N")
                    End If
                ElseIf String.Compare(drMap("SystemFieldNAme").ToString, "IsOpenNotes", True) = 0 Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        ' A file value of Y gives Y, any other file value gives an empty string,
                        ' and an unmapped field gives N.
                        If dr(drMap("FileFieldName").ToString).ToString = "Y" Then
                            SC.SetParameter("IsOpenNotes", dr(drMap("FileFieldName").ToString).ToString.Trim)
                        Else
                            SC.SetParameter("IsOpenNotes", "")
                        End If
                    Else
                        SC.SetParameter("IsOpenNotes", "N")
                    End If
                Else
                    ' Mapping rows that name other system fields set no parameter.
                    Continue For 'not define in AcILinxStock
                End If
            Next

            ' Fixed values for every imported item: active, stock type STK, zero quantities and a
            ' fixed creator tag. The accounts, negative-stock flag, point method and costing
            ' method come from the company defaults read above.
            SC.SetParameter("Active", "Y")
            SC.SetParameter("StockType", "STK")
            SC.SetParameter("ReOrderQty", "0")
            SC.SetParameter("BalanceQty", "0")
            SC.SetParameter("SalesAccount", strSalesAccount)
            SC.SetParameter("PurchasesAccount", strPurchasesAccount)
            SC.SetParameter("SalesReturn", strSalesReturn)
            SC.SetParameter("PurchasesReturn", strPurchasesReturn)
            SC.SetParameter("IsSerial", "N")
            SC.SetParameter("CreateBy", "ILINX")
            ' Now is read separately for CreateDate and CostEditDate, so the two stamps can differ
            ' slightly.
            SC.SetParameter("CreateDate", Now)
            SC.SetParameter("AutoBom", "N")
            SC.SetParameter("PointMethod", strPointMethod)
            SC.SetParameter("Batch", "N")
            SC.SetParameter("BatchExceed", "N")
            SC.SetParameter("PrintNotes", "Y")
            SC.SetParameter("AllowExMinPrice", "Y")
            SC.SetParameter("AllowExMinPrice", "Y")
            SC.SetParameter("SerialPrintType", "1")
            SC.SetParameter("IsWeightItem", "Y")
            SC.SetParameter("Negative", strIsNegative)
            SC.SetParameter("chPriceExc", "N")
            SC.SetParameter("CostingMethod", strCostingMethod)
            SC.SetParameter("CostEditDate", Now)
            SC.SetParameter("CostEditUser", "ILINX")
            SC.SetParameter("IsConsign", "N")
            SC.SetParameter("IsWeight", "N")
            SC.SetParameter("Price1CommissionAmt", "0.00")
            SC.SetParameter("Price2CommissionAmt", "0.00")
            SC.SetParameter("Price3CommissionAmt", "0.00")
            SC.SetParameter("Price4CommissionAmt", "0.00")
            SC.SetParameter("Price5CommissionAmt", "0.00")
            SC.SetParameter("IsGift", "N")
            ' Base-unit values for the new AcStkUom row: unit code PCS, operator M with a rate of
            ' 1, and zero points, prices, weight and discounts.
            SC.SetParameter("Uom", "PCS")
            SC.SetParameter("IsBaseUom", "Y")
            SC.SetParameter("Operator", "M")
            SC.SetParameter("Conversion_Rate", "1")
            SC.SetParameter("MinimumPrice", "0.00")
            SC.SetParameter("Points", "0.00")
            SC.SetParameter("RedeemPoints", "0.00")
            SC.SetParameter("PwPAmount", "0.00")
            SC.SetParameter("PwpPrice", "0.00")
            SC.SetParameter("IsFreeOne", "N")
            SC.SetParameter("Weight", "0.0000")
            SC.SetParameter("BaseRate", "1")
            SC.SetParameter("DiscUomQty", "0")
            SC.SetParameter("UomDiscount", "0.0000")
            SC.SetParameter("IsValue", "N")
            ' A fresh error list for each row means the check below sees only this row's failure.
            Dim SAErrMessage As New SmartAccErrMsgList
            SC.ExecuteNonQueryCommand(SAErrMessage)
            If SAErrMessage.Count > 0 Then
                bIsImportError = True
                ' Ending the loop here means rows after the failing one are never attempted, while
                ' rows before it have already been sent in their own batches.
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Builds the UPDATE text used in the existing-item branch of ReadStockExcelFile from the
    ''' AcILinxStock mapping. It covers AcStk, the base AcStkUom row and AcStkPosPrice, and emits
    ''' each statement only when at least one SET fragment was collected for it. The parameter names
    ''' match the ones ReadStockExcelFile sets, so that method has to supply every value this text
    ''' references.
    ''' </summary>
    Public Function GenerateSQLUpdateStockItem() As StringBuilder
        Dim sSqlAcStk As New StringBuilder
        Dim sSqlAcStkUom As New StringBuilder
        Dim sSqlAcPosPrice As New StringBuilder
        Dim sSqlFinalAcStk As New StringBuilder
        Dim sSqlFinalAcStkUom As New StringBuilder
        Dim sSqlFinalAcPosPrice As New StringBuilder
        Dim sSqlGet As New StringBuilder
        sSqlGet.AppendLine("Select * from AcILinxStock")
        Dim SC As New SmartSQLClientCommand(sSqlGet.ToString)
        Dim dtMapping As DataTable = SC.ExecuteDataTable()
        For Each dr As DataRow In dtMapping.Rows
            ' Code is the WHERE key and UnitOfMeasure is not updated, so both branches add
            ' nothing. BarCode and Description are added regardless of IsUse, matching how
            ' ReadStockExcelFile always reads them.
            If String.Compare(dr("SystemFieldNAme").ToString, "Code", True) = 0 Then
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "BarCode", True) = 0 Then
                sSqlAcStk.AppendLine(",BarCode=@BarCode#s")
                sSqlAcStkUom.AppendLine(",BarCode=@BarCode#s")
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "Description", True) = 0 Then
                sSqlAcStk.AppendLine(",Description=@Description#s")
                sSqlAcStkUom.AppendLine(",UomDescription=@Description#s")
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "Description1", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",Description1=@Description1#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "Brand", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",Brand=@Brand#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "Grp", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",Grp=@Grp#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "Category", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",Category=@Category#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "Colour", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",Colour=@Colour#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "Sizes", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",Sizes=@Sizes#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "ISBN", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",ISBN=@ISBN#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "UnitOfMeasure", True) = 0 Then
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "Cost", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",Cost=@Cost#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "Price1", True) = 0 Then
                ' Price1 is the only field that reaches three tables: the item's Price1, the base
                ' unit's UomPrice and AcStkPosPrice's PosPrice.
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",Price1=@Price1#s")
                    sSqlAcStkUom.AppendLine(",UomPrice=@Price1#s")
                    sSqlAcPosPrice.AppendLine(",PosPrice=@Price1#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "Price2", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",Price2=@Price2#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "Price3", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",Price3=@Price3#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "Price4", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",Price4=@Price4#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "Price5", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",Price5=@Price5#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "sIsGSTCom", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",sIsGSTCom=@sIsGSTCom#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "AcGstTaxCodeSupply", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",AcGstTaxCodeSupply=@AcGstTaxCodeSupply#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "AcGstTaxCodePurchase", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",AcGstTaxCodePurchase=@AcGstTaxCodePurchase#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "IsEnableServiceCharge", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",IsEnableServiceCharge=@IsEnableServiceCharge#s")
                End If
            ElseIf String.Compare(dr("SystemFieldNAme").ToString, "IsOpenNotes", True) = 0 Then
                If dr("IsUse").ToString = "Y" And dr("FileFieldName").ToString <> "" Then
                    sSqlAcStk.AppendLine(",IsOpenNotes=@IsOpenNotes#s")
                End If
            Else
                Continue For 'not define in AcILinxStock
            End If
        Next

        ' Every fragment begins with a comma, so a no-op first assignment is written to let the
        ' list start cleanly; for example: Update AcStk Set Code=Code ,Brand=@Brand#s
        ' ,EditBy=@CreateBy#s ... Where Code=@Code#s.
        If sSqlAcStk.Length > 0 Then
            sSqlFinalAcStk.AppendLine("Update AcStk Set")
            sSqlFinalAcStk.AppendLine("Code=Code")
            sSqlFinalAcStk.Append(sSqlAcStk.ToString)
            sSqlFinalAcStk.AppendLine(",EditBy=@CreateBy#s")
            sSqlFinalAcStk.AppendLine(",EditDate=@CreateDate#s")
            sSqlFinalAcStk.AppendLine("Where Code=@Code#s")
        End If
        If sSqlAcStkUom.Length > 0 Then
            sSqlFinalAcStkUom.AppendLine("Update AcStkUom Set")
            sSqlFinalAcStkUom.AppendLine("StockID=StockID")
            sSqlFinalAcStkUom.Append(sSqlAcStkUom.ToString)
            sSqlFinalAcStkUom.AppendLine(",EditBy=@CreateBy#s")
            sSqlFinalAcStkUom.AppendLine(",EditDate=@CreateDate#s")
            sSqlFinalAcStkUom.AppendLine("Where StockID=@Code#s")
            ' Only the base-unit row is updated, so an item's other units keep their own barcode,
            ' description and price.
            sSqlFinalAcStkUom.AppendLine("and IsBaseUom='Y'")
        End If
        If sSqlAcPosPrice.Length > 0 Then
            sSqlFinalAcPosPrice.AppendLine("Update AcStkPosPrice Set")
            sSqlFinalAcPosPrice.AppendLine("StockID=StockID")
            sSqlFinalAcPosPrice.Append(sSqlAcPosPrice.ToString)
            sSqlFinalAcPosPrice.AppendLine(",EditBy=@CreateBy#s")
            sSqlFinalAcPosPrice.AppendLine(",EditDate=@CreateDate#s")
            ' Updates every AcStkPosPrice row for the item, with no further filter.
            sSqlFinalAcPosPrice.AppendLine("Where StockID=@Code#s")
        End If
        ' Any of the three parts may be empty; then only a blank line stands in its place.
        Dim sSqlFullFinal As New StringBuilder
        sSqlFullFinal.Append(sSqlFinalAcStk.ToString)
        sSqlFullFinal.AppendLine("")
        sSqlFullFinal.Append(sSqlFinalAcStkUom.ToString)
        sSqlFullFinal.AppendLine("")
        sSqlFullFinal.Append(sSqlFinalAcPosPrice.ToString)
        Return sSqlFullFinal
    End Function
    ''' <summary>
    ''' Stages stock-adjustment rows and posts them in one batch. Each processing row becomes a
    ''' finished INSERT into StkAdjIntegration through GenerateScript, appended to one script. After
    ''' the loop, a call to pfPostSystemIntegrationStkAdj with the file name and run timestamp is
    ''' appended, and the whole script runs in a single execution. Any error in that execution sets
    ''' bIsImportError, and no per-row status is kept.
    ''' </summary>
    Public Sub ReadStockAdjExcelFile(ByVal pbar As ProgressBarControl, ByVal lblProgressSub As LabelControl, ByVal strFileName As String, ByRef bIsImportError As Boolean)
        Dim sSql As New StringBuilder
        Dim sSqlGenerated As New StringBuilder
        Dim iCounter As Integer = 0
        Dim iProgress As Integer
        ' Captured once, so every staged row and the posting call carry the same timestamp.
        Dim currDateTime As DateTime = Now
        sSql.AppendLine("Select * from AcILinxStockAdj")
        Dim SC As New SmartSQLClientCommand(sSql.ToString)
        ' The adjustment mapping is read once for the whole file, unlike the stock import, which
        ' re-reads its mapping per row inside GenerateSQLUpdateStockItem.
        Dim dtMapping As DataTable = SC.ExecuteDataTable()
        sSql.Length = 0
        SC.SQL = ""
        Dim TotalRows As Integer = DatasetForProcessing.Tables(0).Rows.Count
        pbar.Position = 0
        If TotalRows > 0 Then pbar.Properties.Maximum = TotalRows
        For Each dr As DataRow In DatasetForProcessing.Tables(0).Rows
            iProgress += 1
            pbar.Position += 1
            lblProgressSub.Visible = True
            lblProgressSub.Text = String.Format("Importing Data [{0}/{1}]", iProgress, TotalRows)
            Application.DoEvents()
            sSql.Length = 0
            ' iCounter and iProgress advance together. iCounter becomes ItemNo, the row's 1-based
            ' position among the data rows, so the first data row is item 1.
            iCounter = iCounter + 1
            ' The same INSERT text is rebuilt for every row; only the parameter values differ.
            sSql.AppendLine("Insert into StkAdjIntegration")
            sSql.AppendLine("(")
            sSql.AppendLine(" DocumentDate,AdjustmentType,Counter,ItemNo,StockID")
            sSql.AppendLine(",Uom,UomQty,Remark,CreateBy,ExcelFileName")
            sSql.AppendLine(",CreateDate,UserDocumentNo")
            sSql.AppendLine(")")
            sSql.AppendLine("Values")
            sSql.AppendLine("(")
            sSql.AppendLine(" @DocumentDate#d,@AdjustmentType#s,@Counter#s,@ItemNo#s,@StockID#s")
            sSql.AppendLine(",@Uom#s,@UomQty#s,@Remark#s,@CreateBy#s,@ExcelFileName#s")
            sSql.AppendLine(",@CreateDate#t,@UserDocumentNo#s")
            sSql.AppendLine(")")

            SC.SQL = sSql.ToString
            ' Names are compared case-sensitively here, and only Remark checks IsUse. The
            ' DocumentNo mapping fills the UserDocumentNo parameter.
            For Each drMap As DataRow In dtMapping.Rows
                If drMap("SystemFieldNAme").ToString = "DocumentDate" Then
                    SC.SetParameter("DocumentDate", dr(drMap("FileFieldName").ToString).ToString.Trim)
                ElseIf drMap("SystemFieldNAme").ToString = "AdjustmentType" Then
                    SC.SetParameter("AdjustmentType", dr(drMap("FileFieldName").ToString).ToString.Trim)
                ElseIf drMap("SystemFieldNAme").ToString = "Counter" Then
                    SC.SetParameter("Counter", dr(drMap("FileFieldName").ToString).ToString.Trim)
                ElseIf drMap("SystemFieldNAme").ToString = "StockID" Then
                    SC.SetParameter("StockID", dr(drMap("FileFieldName").ToString).ToString.Trim)
                ElseIf drMap("SystemFieldNAme").ToString = "Uom" Then
                    SC.SetParameter("Uom", dr(drMap("FileFieldName").ToString).ToString.Trim)
                ElseIf drMap("SystemFieldNAme").ToString = "UomQty" Then
                    SC.SetParameter("UomQty", dr(drMap("FileFieldName").ToString).ToString.Trim)
                ElseIf drMap("SystemFieldNAme").ToString = "Remark" Then
                    If drMap("IsUse").ToString = "Y" And drMap("FileFieldName").ToString <> "" Then
                        SC.SetParameter("Remark", dr(drMap("FileFieldName").ToString).ToString.Trim)
                    Else
                        SC.SetParameter("Remark", "")
                    End If
                ElseIf drMap("SystemFieldNAme").ToString = "DocumentNo" Then
                    SC.SetParameter("UserDocumentNo", dr(drMap("FileFieldName").ToString).ToString.Trim)
                Else
                    'Not Map for this
                    Continue For
                End If
            Next
            SC.SetParameter("ItemNo", iCounter)
            SC.SetParameter("CreateBy", "ILINX")
            SC.SetParameter("ExcelFileName", Path.GetFileName(strFileName))
            SC.SetParameter("CreateDate", currDateTime)
            ' The script for this row is appended to the batch; nothing is sent to the database
            ' inside the loop.
            sSqlGenerated.AppendLine(SC.GenerateScript(SC.SQL))
        Next
        ' The timestamp text has year-month-day and 24-hour hour:minute:second, with no fractional
        ' seconds.
        Dim sFileDate As String = String.Format("{0:yyyy-MM-dd HH:mm:ss}", currDateTime).ToString
        ' The file name is written into the SQL text directly, so single quotes are doubled:
        ' stock's.xlsx becomes stock''s.xlsx inside the literal. Only the name part of the path is
        ' used.
        sSqlGenerated.AppendLine("Exec [dbo].[pfPostSystemIntegrationStkAdj] '" & Path.GetFileName(strFileName).Replace("'", "''") & "','" & sFileDate & "'")
        sSqlGenerated.AppendLine("")

        SC.SQL = sSqlGenerated.ToString
        Dim SAErrMessage As New SmartAccErrMsgList
        ' A single execution covers every staged insert and the posting call, so an empty file
        ' still runs the posting procedure.
        SC.ExecuteNonQueryCommand(SAErrMessage)
        If SAErrMessage.Count > 0 Then
            bIsImportError = True
        End If
    End Sub
    ''' <summary>
    ''' Generic writer. It runs FormatQuery once per processing row, binding every field of the
    ''' format by name, and records the outcome in a detail log tied to ProcessMasterLog. Each row
    ''' counts as processed or rejected, and rejection text goes to the log's RecordLogList. The log
    ''' is saved in Finally, so partial counts still reach the database when setup fails.
    ''' </summary>
    Public Sub DoExecuteImportToDatabase(ByVal pbar As ProgressBarControl, ByVal FileName As String)
        ' Starts at 1 and is incremented before each row, so the first data row is reported as 2.
        ' That matches its spreadsheet row, with the header in row 1.
        Dim RowsCount As Integer = 1
        Dim AIFD As New AcFileIntegrateDLog
        With AIFD
            .AcFileIntegrateMLogID = ProcessMasterLog.AcFileIntegrateMLogID
            ' A new GUID per call gives each processed file its own detail-log row under the
            ' master log.
            .AcFileIntegrateDLogID = Guid.NewGuid.ToString
            .AcFileFormatMID = AcFileFormatMID
            .ProcessedFileName = FileName
            .RecordPresented = DatasetForProcessing.Tables(0).Rows.Count  'MUST be the before filtered values
        End With
        Try
            ' Loaded at call time, so it reflects the current value of AcFileFormatMID.
            Dim dtFileFormatField As DataTable = getFileFormatFieldList(AcFileIntegrateMID, AcFileFormatMID)
            ' Using disposes the field table when the loop ends or throws.
            Using dtFileFormatField
                Dim SC As New SmartCommand(FormatQuery)
                pbar.Position = 0
                ' Unlike the stock writers, Maximum is set even when there are no rows.
                pbar.Properties.Maximum = DatasetForProcessing.Tables(0).Rows.Count
                For Each drImport As DataRow In DatasetForProcessing.Tables(0).Rows
                    RowsCount += 1
                    pbar.Position += 1
                    Application.DoEvents()
                    For Each dr As DataRow In dtFileFormatField.Rows
                        ' Each FileFieldColumn serves as both the parameter name and the
                        ' processing column to read, so it must equal a header text. Values are
                        ' trimmed, and parameters are set again on the same command for every row.
                        SC.SetParameter(dr("FileFieldColumn").ToString, Trim(drImport(dr("FileFieldColumn").ToString).ToString).ToString, True)
                    Next
                    Try
                        Dim SAErrMessage As New SmartAccErrMsgList
                        SC.ExecuteNonQueryCommand(SAErrMessage)
                        ' Errors the command reports through the list count as rejections and are
                        ' also copied to ErrMessage with the row number. Thrown exceptions below
                        ' are counted and logged but not added to ErrMessage.
                        If SAErrMessage.Count > 0 Then
                            AIFD.IncreaseRecordRejected()
                            AIFD.RecordLogList.AppendLine(String.Empty)
                            AIFD.RecordLogList.AppendLine(SAErrMessage.Text)
                            ErrMessage.Add("Excel Row Count - " & RowsCount & ": " & SAErrMessage.Text)
                        Else
                            AIFD.IncreaseRecordProcessed()
                        End If
                    Catch ex As Exception
                        AIFD.IncreaseRecordRejected()
                        AIFD.RecordLogList.AppendLine(String.Empty)
                        AIFD.RecordLogList.AppendLine("Excel Row Count - " & RowsCount & ": " & ex.ToString)
                    End Try
                Next
            End Using
        Catch ex As Exception
            ' Failures outside the per-row Try, such as loading the field list or reading an
            ' unknown column name, end the loop here. They are written to ErrMessage and to the
            ' file log.
            ErrMessage.Add("Error while doing DoExecuteImportToDatabase")
            ErrMessage.Add(ex.ToString)
            SmartFileLogger.Instance.WriteToLog("Import - " & ex.ToString, "Error")
        Finally
            'Add AIFD into AIFD table. 
            AIFD.UpdateCurrentLogToDatabase()
        End Try
    End Sub
    ''' <summary>
    ''' Returns a new DataSet holding a copy of three columns from every AcCSM row, in a table
    ''' renamed Table, with each column caption set to its column name.
    ''' </summary>
    Public Function DoExportFile() As DataSet
        Dim SDataSet1 As New DataSet("Export")
        Dim SC As New SmartSQLClientCommand("Select DocumentNo,DocumentDate,Amount From AcCSM")
        Dim dtMaster As DataTable = SC.ExecuteDataTable()
        ' Copy gives the DataSet its own table, since a DataTable can belong to only one DataSet
        ' at a time.
        SDataSet1.Tables.Add(dtMaster.Copy)
        SDataSet1.Tables(0).TableName = "Table"
        For Each ColInfo As DataColumn In SDataSet1.Tables(0).Columns
            ColInfo.Caption = ColInfo.ColumnName
        Next
        Return SDataSet1
    End Function
    ''' <summary>
    ''' Does the same for three columns of every AcCSD row: a copied table named Table, with
    ''' captions equal to the column names.
    ''' </summary>
    Public Function DoExportDetailFile() As DataSet
        Dim SDataSet1 As New DataSet("Export")
        Dim SC As New SmartSQLClientCommand("Select DocumentNo,ItemNo,StockID From AcCSD")
        Dim dtMaster As DataTable = SC.ExecuteDataTable()
        SDataSet1.Tables.Add(dtMaster.Copy)
        SDataSet1.Tables(0).TableName = "Table"
        For Each ColInfo As DataColumn In SDataSet1.Tables(0).Columns
            ColInfo.Caption = ColInfo.ColumnName
        Next
        Return SDataSet1
    End Function
    
End Class
