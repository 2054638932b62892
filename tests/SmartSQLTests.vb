Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel

''' <summary>
''' SmartSQL: its setup wizard, its stock run and its sales file. SQL Server has no stand-in, so
''' the wizard and the runs stop where the program reaches the database.
''' </summary>
<Collection("Program")>
Public Class SmartSQLTests

    ''' <summary>
    ''' No SQL Server is reachable, so the test only checks the failure message that the Test
    ''' Connection box shows.
    ''' </summary>
    <Fact>
    Public Sub Wizard_TestConnection_SaysNoConnectionCouldBeMade()
        ResetSettings(int00000.Product_SmartSQL)
        ' The wizard is shown non-modally, and DoEvents lets its Load handler run before the
        ' controls are set.
        Using f As New int20140SetupWizard_SmartSQL, w As New DialogWatcher
            f.Show()
            Application.DoEvents()
            f.cboInstanceName.Text = "127.0.0.1"
            f.cboDatabaseName.Text = "SMARTSQL"
            f.btnTestConnection.PerformClick()
            Assert.Equal("Test Connection: Failed to connect to SmartSQL database: SMARTSQL", w.AllText)
        End Using
    End Sub

    <Fact>
    Public Sub Wizard_DatabaseListButton_AsksForAServerFirst()
        ResetSettings(int00000.Product_SmartSQL)
        Using f As New int20140SetupWizard_SmartSQL, w As New DialogWatcher
            f.Show()
            Application.DoEvents()
            f.cboInstanceName.Text = ""
            ' Selects the page that holds the database list, so that its button can be clicked.
            f.wzMain.SelectedPage = f.WizardPage1
            ' The button that the designer gives the database list, as it stands on screen beside the list.
            Dim controls = Function(c As Control) c.Controls.Cast(Of Control)()
            controls(f.cboDatabaseName).SelectMany(controls).OfType(Of Button)().Single().PerformClick()
            Assert.Equal("Retrieve Database: You must select a server.", w.AllText)
        End Using
    End Sub

    <Fact>
    Public Sub Wizard_DatabaseListButton_ShowsWhyAServerCannotBeReached()
        ResetSettings(int00000.Product_SmartSQL)
        Using f As New int20140SetupWizard_SmartSQL, w As New DialogWatcher
            f.Show()
            Application.DoEvents()
            ' The instance name carries a port (1) after the comma.
            f.cboInstanceName.Text = "127.0.0.1,1"
            f.wzMain.SelectedPage = f.WizardPage1
            Dim controls = Function(c As Control) c.Controls.Cast(Of Control)()
            controls(f.cboDatabaseName).SelectMany(controls).OfType(Of Button)().Single().PerformClick()
            ' Only the prefix is checked, because the rest of the message is the text of the
            ' client's error.
            Assert.StartsWith("Retrieve Database: ", w.AllText)
        End Using
    End Sub

    <Fact>
    Public Sub StockRun_ReadsTheFileAndStopsAtTheDatabaseWithTheErrorLogged()
        ' Settings as the wizard saves them: connection and type in the .dat, paths as read from AcILinxIntegration.
        ' The connection string leaves out the wizard's "Asynchronous Processing", which Mono's client refuses
        ' before it looks for a server.
        ResetSettings(int00000.Product_SmartSQL)
        Dim ecd = SmartClientEmbeddedDB.Instance
        ecd.WritePropertyServerConnection_SmartSQL("127.0.0.1", "SMARTSQL", "sa", "sa", "N", "Data Source=127.0.0.1;Initial Catalog=SMARTSQL;Persist Security Info=True;User ID=sa;Password=sa")
        ecd.WritePropertyIntegrationType_SmartSQL("Y", "N", "N", "N")
        ecd.RefreshProperty()
        ' A unique temporary folder for this run. Its Imported subfolder stays empty, and the test
        ' checks that the file was not moved into it.
        Dim dir = Path.Combine(Path.GetTempPath(), "sqltests_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(dir, "Imported"))
        ecd.ImportStockItemPath_SmartSQL = dir & "\"
        ' The pattern StockMaster*.xlsx matches the StockMaster_1.xlsx written below.
        ecd.FileNameStockItem_SmartSQL = "StockMaster*.xlsx"
        ecd.StockItemFolder_SmartSQL = "Imported"
        Dim file = Path.Combine(dir, "StockMaster_1.xlsx")
        Dim wb As New XSSFWorkbook
        Dim sheet = wb.CreateSheet("Sheet1")
        ' Row 0 is the header row, which the run reads as column names; row 1 is the single item.
        For r = 0 To 1
            Dim cells = If(r = 0, {"Code", "BarCode", "Description"}, {"SQLT-001", "9555000000017", "SmartSQL test item"})
            Dim row = sheet.CreateRow(r)
            For c = 0 To 2 : row.CreateCell(c).SetCellValue(cells(c)) : Next
        Next
        Using fs As New FileStream(file, FileMode.Create) : wb.Write(fs) : End Using
        MainForm().IntegrationType_SmartSQL = int00000.Import_Stock_SmartSQL
        ' The log length is taken before the run, so the later check only looks at text the run
        ' appended.
        Dim before = LogText().Length

        Using run As New int40110Integration_SmartSQL(int00000.Import_Stock_SmartSQL)
            run.StartProcess()
            Assert.Equal("Error Encountered at Import Stock Item: StockMaster_1.xlsx!", run.lblStatus.Text)
            ' The first row of the file reached the run's dataset, so the failure came after the
            ' file was read.
            Dim read As DataTable = GetField(run, "FSmartIntegration").DatasetForProcessing.Tables(0)
            Assert.Equal("SQLT-001", read.Rows(0)("Code"))
            ' The error log shows that the failure came from the database call in
            ' SmartSQLClientCommand.ExecuteDataTable.
            Dim errorLog = GetField(run, "FErrorLog").ToString()
            Assert.Contains("SqlException", errorLog)
            Assert.Contains("SmartSQLClientCommand.ExecuteDataTable", errorLog)
        End Using
        ' After the error the file stays in its folder, and Imported stays empty.
        Assert.True(IO.File.Exists(file))
        Assert.Empty(Directory.GetFiles(Path.Combine(dir, "Imported")))
        Assert.Contains("Error Encountered at Import Stock Item: StockMaster_1.xlsx!", LogText().Substring(before))
        ' The folder is not deleted when an assertion fails, because this line is not in a Finally
        ' block.
        Directory.Delete(dir, True)
    End Sub

    Public Shared ReadOnly Property Tokens As IEnumerable(Of Object())
        Get
            Dim stamp As New Date(2024, 3, 5, 14, 7, 9)
            Return {
                New Object() {"Where Code=@Code#s", "O'Neil", "Where Code=N'O''Neil'"},
                New Object() {"Values(@ItemNo#s)", 12, "Values(N'12')"},
                New Object() {"Values(@CreateDate#t)", stamp, "Values('2024-03-05 14:07:09')"},
                New Object() {"EditDate=@CreateDate#s", stamp, "EditDate='2024-03-05 14:07:09'"},
                New Object() {"Values(@DocumentDate#d)", stamp, "Values('2024-03-05')"},
                New Object() {"Values(@DocumentDate#d)", "05/03/2024", "Values(N'05/03/2024')"},
                New Object() {"Values(@Remark#s)", Nothing, "Values(NULL)"},
                New Object() {"Values(@Remark#s)", DBNull.Value, "Values(NULL)"}}
        End Get
    End Property

    <Theory>
    <MemberData(NameOf(Tokens))>
    Public Sub GenerateScript_RendersEachTokenAsALiteral(ByVal sql As String, ByVal value As Object, ByVal expected As String)
        Dim cmd As New SmartSQLClientCommand(sql)
        ' Takes the parameter name from the SQL, so each row may hold only one token. For example,
        ' "Where Code=@Code#s" splits on @ into "Code#s", which splits on # into "Code".
        cmd.SetParameter(sql.Split("@"c)(1).Split("#"c)(0), value)
        Assert.Equal(expected, cmd.GenerateScript(cmd.SQL))
    End Sub

    ''' <summary>
    ''' A valid name has at most one star and an .xls or .xlsx extension in any case. The rows
    ''' refuse csv, an extra dot, two stars, and a slash.
    ''' </summary>
    <Theory>
    <InlineData("StockMaster*.xlsx", True)>
    <InlineData("Stock.XLS", True)>
    <InlineData("Stock.csv", False)>
    <InlineData("Stock.1.xls", False)>
    <InlineData("S*t*.xls", False)>
    <InlineData("in/Stock.xls", False)>
    Public Sub IsFileNameValid_AllowsOneStarAndOnlyExcelFiles(ByVal name As String, ByVal valid As Boolean)
        Using f As New int20140SetupWizard_SmartSQL
            ' CallPrivate returns an Object, so the boxed Boolean is compared with the expected
            ' value.
            Assert.Equal(valid, CallPrivate(f, "IsFileNameValid", name))
        End Using
    End Sub

    ''' <summary>kind: Stock or StockAdj; use/field: the one mapping row, which is compulsory.</summary>
    <Theory>
    <InlineData("Stock", "", "Imported", True, "Y", "Code", "Stock File Name cannot be empty.")>
    <InlineData("Stock", "Stock.csv", "Imported", True, "Y", "Code", "Stock File Name is not valid!")>
    <InlineData("Stock", "Stock*.xlsx", "", True, "Y", "Code", "Folder Name cannot be empty.")>
    <InlineData("Stock", "Stock*.xlsx", "a/b", True, "Y", "Code", "Folder Name is not valid!")>
    <InlineData("Stock", "Stock*.xlsx", "Imported", False, "Y", "Code", "The file path does not exists.")>
    <InlineData("Stock", "Stock*.xlsx", "Imported", True, "N", "Code", "Highlighted Rows are compulsory!")>
    <InlineData("Stock", "Stock*.xlsx", "Imported", True, "Y", "Stock Code", "[File Field Name] must not contain space, @ or #.")>
    <InlineData("StockAdj", "Adj*.xls", "Imported", True, "Y", "", "Highlighted Rows are compulsory!")>
    <InlineData("StockAdj", "Adj*.xls", "Imported", True, "Y", "DocNo", "")>
    Public Sub ValidateStockConfigs_CheckNameFolderPathAndCompulsoryRows(ByVal kind As String, ByVal fileName As String, ByVal folder As String, ByVal pathExists As Boolean, ByVal use As String, ByVal field As String, ByVal message As String)
        ' The mapping holds one compulsory row for Code. Each case varies its FileFieldName and
        ' IsUse.
        Dim map As New DataTable
        map.Columns.Add("SystemFieldName") : map.Columns.Add("FileFieldName") : map.Columns.Add("IsUse") : map.Columns.Add("IsCompulsory")
        map.Rows.Add("Code", field, use, "Y")
        ' When pathExists is false, the path is a fresh GUID subfolder that is never created.
        Dim dir = If(pathExists, Path.GetTempPath(), Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N")))
        Using f As New int20140SetupWizard_SmartSQL, w As New DialogWatcher
            If kind = "Stock" Then
                f.txtFileNameStockItem.Text = fileName : f.txtStockItemFolder.Text = folder : f.txtImportStockItemPath.Text = dir
                f.grdStock.DataSource = map
            Else
                f.txtFileNameStockAdj.Text = fileName : f.txtStockAdjFolder.Text = folder : f.txtImportStockAdjPath.Text = dir
                f.grdStockAdj.DataSource = map
            End If
            ' kind picks both the controls and the method, ValidateStockConfig or
            ' ValidateStockAdjConfig. Each row breaks exactly one rule, so the method returns True
            ' only where no message is expected.
            Assert.Equal(message = "", CallPrivate(f, "Validate" & kind & "Config"))
            ' The rows cover each rule in turn: an empty name, a bad name, an empty folder, a bad
            ' folder, a missing path, an unused or unnamed compulsory row, and a space in a field
            ' name.
            If message = "" Then Assert.Empty(w.Texts) Else Assert.StartsWith("Warning: " & message, w.AllText)
        End Using
    End Sub

    <Theory>
    <InlineData("Sales.xls", "Master", "Detail", "Sales File Name is not valid!")>
    <InlineData("Sales", "Master", "", "Worksheet Name cannot be empty.")>
    <InlineData("Sales", "[Master]", "Detail", "Worksheet Name is not valid!")>
    <InlineData("Sales", "Master", "Detail", "")>
    Public Sub ValidateSalesConfig_RefusesDotsAndBadSheetNames(ByVal fileName As String, ByVal master As String, ByVal detail As String, ByVal message As String)
        Using f As New int20140SetupWizard_SmartSQL, w As New DialogWatcher
            f.txtFileNameSales.Text = fileName : f.txtWSNameMSales.Text = master : f.txtWSNameDSales.Text = detail
            ' The path exists, so only the name and sheet checks can fail.
            f.txtExportSalesPath.Text = Path.GetTempPath()
            Assert.Equal(message = "", CallPrivate(f, "ValidateSalesConfig"))
            If message = "" Then Assert.Empty(w.Texts) Else Assert.StartsWith("Warning: " & message, w.AllText)
        End Using
    End Sub

    <Fact>
    Public Sub SalesFile_HoldsTheMasterAndDetailSheetsInOneWorkbook()
        ' DoExportFile and DoExportDetailFile need SQL Server: their DataSets are built here in the same shape.
        ResetSettings(int00000.Product_SmartSQL)
        Dim ecd = SmartClientEmbeddedDB.Instance
        ' The workbook's file name and its two sheet names come from these settings.
        ecd.FileNameSales_SmartSQL = "CashSales" : ecd.WSNameMSales_SmartSQL = "Master" : ecd.WSNameDSales_SmartSQL = "Detail"
        ' Each DataSet holds one table named Table, the same shape that DoExportFile and
        ' DoExportDetailFile build.
        Dim master As New DataSet("Export"), detail As New DataSet("Export")
        master.Tables.Add("Table").Columns.Add("DocumentNo") : master.Tables(0).Columns.Add("Amount", GetType(Decimal))
        master.Tables(0).Rows.Add("CS-0001", 12.5D)
        detail.Tables.Add("Table").Columns.Add("DocumentNo") : detail.Tables(0).Columns.Add("ItemNo", GetType(Integer))
        detail.Tables(0).Rows.Add("CS-0001", 1) : detail.Tables(0).Rows.Add("CS-0001", 2)
        Dim dir = Path.Combine(Path.GetTempPath(), "sqlsales_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)

        Using run As New int40110Integration_SmartSQL(int00000.Export_Sales_SmartSQL)
            ' A fresh SmartIntegration_SmartSQL is put in place because the test calls the export
            ' directly instead of through StartProcess.
            SetField(run, "FSmartIntegration", New SmartIntegration_SmartSQL)
            ' The arguments are the master and detail data, the folder with a trailing backslash,
            ' and the extension.
            CallPrivate(run, "ExportSalesFile", master, detail, dir & "\", ".xls")
        End Using
        ' The export writes exactly one file, named from the setting plus the extension.
        Assert.Equal({"CashSales.xls"}, Directory.GetFiles(dir).Select(Function(f) Path.GetFileName(f)))
        Dim wb As IWorkbook
        Using fs As New FileStream(Path.Combine(dir, "CashSales.xls"), FileMode.Open) : wb = WorkbookFactory.Create(fs) : End Using
        ' Renders each row as its cells joined by commas. LastRowNum is zero-based, hence the +1.
        Dim text = Function(s As ISheet) Enumerable.Range(0, s.LastRowNum + 1).Select(Function(r) String.Join(",", s.GetRow(r).Cells.Select(Function(c) c.ToString())))
        ' The sheets come in this order: Master first, then Detail.
        Assert.Equal({"Master", "Detail"}, Enumerable.Range(0, wb.NumberOfSheets).Select(Function(i) wb.GetSheetName(i)))
        ' The header row holds the column names, and the decimal 12.5D is written as 12.5.
        Assert.Equal({"DocumentNo,Amount", "CS-0001,12.5"}, text(wb.GetSheet("Master")))
        Assert.Equal({"DocumentNo,ItemNo", "CS-0001,1", "CS-0001,2"}, text(wb.GetSheet("Detail")))
        Directory.Delete(dir, True)
    End Sub

End Class
