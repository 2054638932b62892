Imports System.Linq
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel
Imports SmartAccLibrary.SmartAcc.Security

''' <summary>i-Center: the file integration run behind the licence gate, and the auto-login timer.</summary>
<Collection("Program")>
Public Class ICenterRunTests

    ''' <summary>
    ''' The import run reads from this folder and files its inputs into the Processing, Processed
    ''' and Error folders beneath it; every check below looks only at names carrying the run's tag,
    ''' so files left by other runs do not disturb it.
    ''' </summary>
    Private Const ImportDir As String = "/tmp/ilinx/Import"
    Private Const ExportDir As String = "/tmp/ilinx/Export"

    ''' <summary>The shipped settings, and a connection to their server with no one logged in, as at the program's start.</summary>
    Private Shared Sub ResetConnection()
        ResetSettings(int00000.Product_iCenter)
        With SmartClientEmbeddedDB.Instance
            SmartConnectionLib.ResetInstance(String.Format("{2}://{0}:{1}/bin", .AcServerIPHost, .AcServerPort, .AcServerProtocol), "SmartIMSService")
        End With
    End Sub

    ''' <summary>Logs in with the saved settings as int00000's PerformLogin does.</summary>
    Private Shared Sub LogIn()
        ' Starting from a reset connection means each login begins logged out, whatever an earlier
        ' test left behind.
        ResetConnection()
        With SmartClientEmbeddedDB.Instance
            ' The saved password is lower-cased before it is triple-DES encrypted, and Login fills
            ' SmartUserInfo on success; a failed login fails the calling test here rather than
            ' later.
            Dim key As New SmartAccSecurity(SmartAccSecureKey.SmartTripleDesKey(), SmartAccSecureKey.SmartTripleDesIV())
            Assert.True(SmartConnectionLib.Instance.SmartLoginService.Login(.LastUserName, key.Encrypt(.LastPassword.ToLower), .LastDatabaseName, SmartConnectionLib.Instance.SmartUserInfo))
        End With
    End Sub

    ''' <summary>The stamp file of the duplicate guard, where the run writes it.</summary>
    Private Shared Function StampFile(ByVal id As String) As String
        ' For profile ILINX_DEMO_EXPORT this gives ILINX_DEMO_EXPORT.txt in the program's start-up
        ' folder.
        Return Path.Combine(Application.StartupPath, id & ".txt")
    End Function

    Private Shared Function Query(ByVal sql As String, Optional ByVal tag As String = "") As DataTable
        Dim cmd As New SmartCommand(sql)
        cmd.SetParameter("Tag", tag, True)
        Return cmd.ExecuteDataTable(Nothing)
    End Function

    ''' <summary>
    ''' Builds an .xlsx in the import folder; its header row matches the stock master columns, so
    ''' each data row lands on sheet row 1 and onward.
    ''' </summary>
    Private Shared Sub WriteStockFile(ByVal name As String, ParamArray rows()() As Object)
        Dim wb As New XSSFWorkbook
        Dim sheet = wb.CreateSheet("Sheet1")
        ' The header is prepended, so the first data row becomes sheet row 1 and the second
        ' becomes row 2, the numbering the run's error text uses.
        Dim all = {New Object() {"Company", "StockCode", "UOM", "Description", "Price", "Barcode"}}.Concat(rows).ToArray()
        For r = 0 To all.Length - 1
            Dim row = sheet.CreateRow(r)
            For c = 0 To all(r).Length - 1
                ' Doubles become numeric cells so prices arrive as numbers; every other value is
                ' written as text through CStr.
                If TypeOf all(r)(c) Is Double Then row.CreateCell(c).SetCellValue(CDbl(all(r)(c))) Else row.CreateCell(c).SetCellValue(CStr(all(r)(c)))
            Next
        Next
        ' FileMode.Create overwrites a file of the same name.
        Using fs As New FileStream(Path.Combine(ImportDir, name), FileMode.Create)
            wb.Write(fs)
        End Using
    End Sub

    <Fact>
    Public Sub Import_MovesBothFilesToProcessedWithTheirRowsOnTheServer()
        LogIn()
        ' Eight upper-case hex characters make stock codes and file names unique to this run, e.g.
        ' "T1A2B3C4-1".
        Dim tag = "T" & Guid.NewGuid.ToString("N").Substring(0, 8).ToUpper
        WriteStockFile("StockMaster_" & tag & "_A.xlsx", {"DEMO", tag & "-1", "UNIT", "Tea A", 1.5, "111"}, {"DEMO", tag & "-2", "BOX", "Tea B", 2.25, "222"})
        ' File B holds one good row and one whose company NOPE does not exist, so only that row
        ' should be rejected.
        WriteStockFile("StockMaster_" & tag & "_B.xlsx", {"DEMO", tag & "-3", "UNIT", "Tea C", 3.0, "333"}, {"NOPE", tag & "-4", "UNIT", "Bad company", 4.0, "444"})

        Using run As New int40010Integration("ILINX_DEMO_INTEGRATION")
            run.StartProcess()
        End Using

        ' Neither the import root nor Processing may keep a tagged file once the run ends.
        Assert.Empty(Directory.GetFiles(ImportDir, "*" & tag & "*"))
        Assert.Empty(Directory.GetFiles(Path.Combine(ImportDir, "Processing"), "*" & tag & "*"))
        ' Sorting by name puts file A before file B for the two checks that follow.
        Dim done = Directory.GetFiles(Path.Combine(ImportDir, "Processed"), "*" & tag & "*").Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray()
        Assert.Equal(2, done.Length)
        ' A suffix follows "-Processed-", so only the start of each name is checked.
        Assert.StartsWith("StockMaster_" & tag & "_A.xlsx-Processed-", done(0))
        Assert.StartsWith("StockMaster_" & tag & "_B.xlsx-Processed-", done(1))

        Dim stock = Query("Select AcStockID, AcStockUOMID, StockDescription1, StockPrice1, StockBarcode From AcStockCompany Where AcCompanyID='DEMO' And AcStockID Like Concat(@Tag#s, '%') Order By AcStockID", tag)
        ' The three good rows across both files arrive, with prices shown to two decimals (1.5
        ' becomes 1.50); the NOPE row is absent.
        Assert.Equal({tag & "-1|UNIT|Tea A|1.50|111", tag & "-2|BOX|Tea B|2.25|222", tag & "-3|UNIT|Tea C|3.00|333"},
                     stock.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray())

        Dim errors = Directory.GetFiles(Path.Combine(ImportDir, "Error"), "*" & tag & "*")
        ' File B is both filed as processed and copied to Error under a "-Error-" name; only the
        ' part of the name up to that marker is compared.
        Assert.Equal("StockMaster_" & tag & "_B.xlsx-Error-", Path.GetFileName(errors.Single()).Substring(0, ("StockMaster_" & tag & "_B.xlsx-Error-").Length))
        ' Row 3 counts the header: header is row 1, Tea C row 2, the NOPE row row 3.
        Assert.Contains("Excel Row Count - 3: Company not found.", File.ReadAllText(errors.Single()))

        ' The last column is a comparison that yields 1 once the master log has an end time.
        Dim logs = Query("Select d.RecordPresented, d.RecordProcessed, d.RecordRejected, m.ProcessEndTime > '2000-01-01' From AcFileIntegrateDLog d Join AcFileIntegrateMLog m On m.AcFileIntegrateMLogID = d.AcFileIntegrateMLogID Where d.ProcessedFileName Like Concat('%', @Tag#s, '%') Order By d.ProcessedFileName", tag)
        ' Presented, processed and rejected per file, so A is 2|2|0 and B is 2|1|1, both with an
        ' end time.
        Assert.Equal({"2|2|0|1", "2|1|1|1"}, logs.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray())
    End Sub

    <Fact>
    Public Sub Export_WritesTheServersRowsUnderTheirCaptionsAndASecondRunIsRefused()
        LogIn()
        ' Removing the stamp first keeps the duplicate guard from refusing the first run.
        File.Delete(StampFile("ILINX_DEMO_EXPORT"))
        Directory.CreateDirectory(ExportDir)
        ' Existing export files are noted so that Except leaves only the one this run writes.
        Dim before = Directory.GetFiles(ExportDir, "SalesMaster_*.xlsx")
        Try
            Using run As New int40010Integration("ILINX_DEMO_EXPORT")
                run.StartProcess()
            End Using

            Dim written = Directory.GetFiles(ExportDir, "SalesMaster_*.xlsx").Except(before).Single()
            Using fs = File.OpenRead(written)
                Dim sheet = New XSSFWorkbook(fs).GetSheetAt(0)
                Assert.Equal("Sales", sheet.SheetName)
                Assert.Equal("DocumentNo|DocumentDate|AcLocationID|CustomerName|DocumentAmount", String.Join("|", sheet.GetRow(0).Cells.Select(Function(c) c.StringCellValue)))
                Dim server = Query("Select DocumentNo, DocumentDate, AcLocationID, CustomerName, DocumentAmount From AcCSM Where AcCompanyID='DEMO' Order By DocumentNo")
                Assert.NotEmpty(server.Rows)
                ' LastRowNum is the zero-based index of the last row, so rows 1 to LastRowNum are
                ' exactly the data rows below the header; both sides use one format, so dates and
                ' amounts compare as text.
                Assert.Equal(server.Rows.Cast(Of DataRow).Select(Function(r) String.Format("{0}|{1:yyyy-MM-dd}|{2}|{3}|{4:0.00}", r.ItemArray)),
                             Enumerable.Range(1, sheet.LastRowNum).Select(Function(i) sheet.GetRow(i)).Select(Function(row) String.Format("{0}|{1:yyyy-MM-dd}|{2}|{3}|{4:0.00}",
                                 row.GetCell(0).StringCellValue, row.GetCell(1).DateCellValue, row.GetCell(2).StringCellValue, row.GetCell(3).StringCellValue, row.GetCell(4).NumericCellValue)))
            End Using

            ' Only log text written after this point is searched, so earlier refusals do not
            ' count.
            Dim logBefore = LogText().Length
            Using run As New int40010Integration("ILINX_DEMO_EXPORT")
                run.StartProcess()
            End Using
            ' The second run, within 15 minutes of the first, writes no file, leaving one more
            ' than at the start.
            Assert.Equal(before.Length + 1, Directory.GetFiles(ExportDir, "SalesMaster_*.xlsx").Length)
            Assert.Contains("Duplicate Task found within 15 minutes, process terminated.", LogText().Substring(logBefore))
        Finally
            ' The stamp is removed even when an assertion fails, so later export runs are not
            ' refused.
            File.Delete(StampFile("ILINX_DEMO_EXPORT"))
        End Try
    End Sub

    <Fact>
    Public Sub Timer_LogsInAndTheLicenceGateClosesTheProgram()
        ResetConnection()
        Dim f = MainForm()
        If Not f.Visible AndAlso Not f.nfiMain.Visible Then f.Show()
        Application.DoEvents()
        ' The timer is stopped so that only the direct call below performs the tick.
        CType(GetField(f, "timerAutoLogin"), Windows.Forms.Timer).Stop()
        Dim before = LogText().Length

        ' The handler runs on this thread, so its login and closing have both happened before the
        ' checks.
        CallPrivate(f, "timerAutoLogin_Tick", f, EventArgs.Empty)

        Assert.Equal("ADMIN", SmartConnectionLib.Instance.SmartUserInfo.UserID)
        ' After logging in as ADMIN the program logs its close, and no login failure is written.
        Assert.Contains("[Program] Closed", LogText().Substring(before))
        Assert.DoesNotContain("Unable to Login", LogText().Substring(before))
    End Sub

    ''' <summary>The export file name rules: a bare * is the time as yyyy-MM-dd HHmmss, *(fmt) the time in fmt; an unclosed *( stays.</summary>
    <Theory>
    <InlineData("SalesMaster_*.xlsx", "SalesMaster_{0:yyyy-MM-dd HHmmss}.xlsx")>
    <InlineData("Sales_*(yyyyMMdd).xlsx", "Sales_{0:yyyyMMdd}.xlsx")>
    <InlineData("*(yyyy)_Sales_*.xls", "{0:yyyy}_Sales_{0:yyyy-MM-dd HHmmss}.xls")>
    <InlineData("Sales.xlsx", "Sales.xlsx")>
    <InlineData("Sales_*(yyyy.xlsx", "Sales_*(yyyy.xlsx")>
    Public Sub FileNameFormat_ReplacesEveryStarWithTheTime(ByVal pattern As String, ByVal expected As String)
        Using run As New int40010Integration("ILINX_DEMO_EXPORT")
            ' The private method is called without StartProcess having run, so the field is given
            ' an empty SmartIntegration first.
            SetField(run, "FSmartIntegration", New SmartIntegration)
            ' Now is read before and after the call; if the second ticks over between them, the
            ' name matches the later reading.
            Dim first = String.Format(expected, Now)
            Dim name = CStr(CallPrivate(run, "FileNameFormat", pattern))
            Assert.Contains(name, {first, String.Format(expected, Now)})
        End Using
    End Sub

    ''' <summary>The duplicate guard: an export within 15 minutes of the stamp, or an unreadable stamp, is refused.</summary>
    <Theory>
    <InlineData(Nothing, True)>
    <InlineData("-14", False)>
    <InlineData("-16", True)>
    <InlineData("not a date", False)>
    Public Sub ValidExport_RefusesAnExportWithin15Minutes(ByVal stampText As String, ByVal allowed As Boolean)
        ' A fresh ID gives each case its own stamp file.
        Dim id = "ILINX_GUARD_" & Guid.NewGuid.ToString("N").Substring(0, 8)
        Dim stamp = StampFile(id)
        Dim minutes As Integer
        ' A number is a stamp that many minutes from now, written as the run writes it.
        If stampText IsNot Nothing Then File.WriteAllText(stamp, If(Integer.TryParse(stampText, minutes), Now.AddMinutes(minutes).ToString(), stampText))
        ' The content is kept so the check below can tell whether ValidExport wrote a new stamp;
        ' with no file it is Nothing, which VB compares as an empty string.
        Dim old = If(File.Exists(stamp), File.ReadAllText(stamp), Nothing)
        Try
            Using run As New int40010Integration(id)
                SetField(run, "FSmartIntegration", New SmartIntegration)
                ' Cases: no stamp is allowed, a stamp 14 minutes old is refused, 16 minutes old is
                ' allowed, and unreadable text is refused.
                Assert.Equal(allowed, CBool(CallPrivate(run, "ValidExport", id)))
            End Using
            ' An allowed export stamps the time anew; a refused one leaves the stamp as it was.
            Assert.Equal(allowed, File.ReadAllText(stamp) <> old)
        Finally
            ' Each case removes its own stamp file.
            File.Delete(stamp)
        End Try
    End Sub

End Class
