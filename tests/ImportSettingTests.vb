Imports System.Linq

''' <summary>The Import File Setting screen, against the stand-in server.</summary>
<Collection("Program")>
Public Class ImportSettingTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own empty folder, removed
    ''' with its contents in Dispose.
    ''' </summary>
    Private ReadOnly FFolder As String = Path.Combine(Path.GetTempPath(), "import-tests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(FFolder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(FFolder, True)
    End Sub

    ''' <summary>
    ''' Each row gives the button to click, a check box to tick, the tab page to select (empty when
    ''' none) and the expected file name and header.
    ''' </summary>
    <Theory>
    <InlineData("btnExportStockSample", "", "", "StockMaster.xlsx", "Company|StockCode|UOM|Description|Price|Barcode")>
    <InlineData("btnExportPOSSample", "chkIsPOSPrice", "", "StockPOSPrice.xlsx", "AcCompanyID|AcLocationID|AcStockID|AcStockUOMID|StockPOSPrice")>
    <InlineData("btnExportBrandSample", "chkIsBrand", "xtpStockBrand", "StockBrand.xlsx", "BrandCode|BrandName")>
    <InlineData("btnExportGroupSample", "chkIsGroup", "xtpStockGroup", "StockGroup.xlsx", "AcStockGroupID|AcStockGroupDesc")>
    <InlineData("btnExportCategorySample", "chkIsCategory", "xtpStockCategory", "StockCategory.xlsx", "AcStockCategoryID|AcStockCategoryDesc")>
    <InlineData("btnExportColorSample", "chkIsColor", "xtpStockColor", "StockColor.xlsx", "AcStockColorID|AcStockColorDesc")>
    <InlineData("btnExportSizeSample", "chkIsSize", "xtpStockSize", "StockSize.xlsx", "AcStockSizeID|AcStockSizeDesc")>
    <InlineData("btnExportUDGroup1Sample", "chkIsUDGroup1", "xtpStockUDGroup1", "StockUDGroup1.xlsx", "AcStockUDGroup1ID|AcStockUDGroup1Desc")>
    <InlineData("btnExportUDGroup2Sample", "chkIsUDGroup2", "xtpStockUDGroup2", "StockUDGroup2.xlsx", "AcStockUDGroup2ID|AcStockUDGroup2Desc")>
    <InlineData("btnExportUDGroup3Sample", "chkIsUDGroup3", "xtpStockUDGroup3", "StockUDGroup3.xls", "AcStockUDGroup3ID|AcStockUDGroup3Desc")>
    Public Sub ExportSample_WritesTheTypesUsedFieldsAsHeader(ByVal button As String, ByVal check As String, ByVal page As String, ByVal name As String, ByVal header As String)
        ' DEMO's saved stock and brand formats map their fields to file columns; the other types use their field names.
        Using f = SettingScreen(Of int20041ImportSetting)("DEMO")
            ' Ticking the check box turns on the grouping type whose sample button is clicked.
            If check <> "" Then CType(GetField(f, check), DevExpress.XtraEditors.CheckEdit).Checked = True
            ' The grouping types sit on tabs of xtcStockGrouping; the row's own tab is made
            ' current before its button is clicked.
            If page <> "" Then f.xtcStockGrouping.SelectedTabPage = CType(GetField(f, page), DevExpress.XtraTab.XtraTabPage)
            ' The last type is given an .xls name, which takes the .xls template.
            If name.EndsWith(".xls") Then f.txtImportUDGroup3FileName.Text = name
            ' The sample is written into this test's own folder, where the watcher supplies the
            ' path.
            Dim file = Path.Combine(FFolder, name)
            Using w As New DialogWatcher With {.FileName = file}
                CType(GetField(f, button), DevExpress.XtraEditors.SimpleButton).PerformClick()
                Assert.Contains("File Exported.", w.AllText)
            End Using
            ' The sample holds its header row and no data rows, joined with "|".
            Assert.Equal({header}, Cells(file))
        End Using
    End Sub

    <Fact>
    Public Sub ExportTableSchema_FromTheStockGridsMenu_WritesTheUsedFields()
        Using f = SettingScreen(Of int20041ImportSetting)("DEMO")
            ' The brand field, unused in DEMO's stock format, is marked used so it must appear in
            ' the schema.
            Dim row = CType(f.gvStock.DataSource, DataView).Table.Select("FileFieldName='AcStockBrandID'").Single()
            row("IsUse") = "Y"
            Dim file = Path.Combine(FFolder, "Stock Master Schema.xlsx")
            Using w As New DialogWatcher With {.FileName = file}
                ' A right-click on the grid opens its menu with the grid as the source (Mono's ContextMenuStrip.Show alone does not set it).
                CallPrivate(f.mnuExport, "SetSourceControl", f.grdStock)
                f.mnuExport.Show(f.grdStock, Drawing.Point.Empty)
                f.mniExport.PerformClick()
                Assert.Contains("File Exported.", w.AllText)
            End Using
            ' The header row, then one row per used field with its Excel name and data type; the
            ' brand field has no Excel name, so its middle cell is empty.
            Assert.Equal({"System Field Name|Excel Field Name|Data Type", "AcCompanyID|Company|varchar", "AcStockID|StockCode|varchar",
                          "AcStockUOMID|UOM|varchar", "StockDescription1|Description|varchar", "StockPrice1|Price|decimal",
                          "StockBarcode|Barcode|varchar", "AcStockBrandID||varchar"}, Cells(file))
        End Using
    End Sub

    <Fact>
    Public Sub CompanyChosen_ShowsItsSavedPathTicksAndFileNames()
        Using f = SettingScreen(Of int20041ImportSetting)("DEMO")
            Assert.Equal("ILINX_DEMO_STOCK_INTEGRATION", f.txtImportID.Text)
            ' The saved path ends in a backslash, which the screen shows as stored.
            Assert.Equal("/tmp/ilinx/Import\", f.txtImportPath.Text)
            Assert.Equal("StockMaster*.xlsx", f.txtImportStockFileName.Text)
            Assert.True(f.chkIsBrand.Checked)
            Assert.False(f.chkIsGroup.Checked)
            Assert.Equal("StockBrand*.xlsx", f.txtImportBrandFileName.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Save_ShowsTheServersAnswer()
        ' SAMPLE has no saved setting; the confirmation is answered Yes and the server's reply is
        ' an SQL error, which the screen must pass on.
        Using f = SettingScreen(Of int20041ImportSetting)("SAMPLE")
            f.txtImportPath.Text = FFolder
            Using w As New DialogWatcher With {.Answer = DialogResult.Yes}
                f.btnSave.PerformClick()
                Assert.Contains("Save Setting: Are you sure you want to save the import setting?", w.AllText)
                Assert.Contains("Error saving import setting." & vbCrLf, w.AllText)
                Assert.Contains("You have an error in your SQL syntax", w.AllText)
            End Using
            ' The wait window is gone once the answer has been shown.
            Dim deadline = Now.AddSeconds(3)
            ' Window messages are pumped for up to three seconds while waiting for the wait window
            ' to close.
            While Application.OpenForms.OfType(Of SmartWaitProgressForm)().Any() AndAlso Now < deadline
                Application.DoEvents()
            End While
            Assert.Empty(Application.OpenForms.OfType(Of SmartWaitProgressForm)())
            ' A backslash is appended to the path even though the save failed.
            Assert.Equal(FFolder & "\", f.txtImportPath.Text)
            Dim rows = New SmartCommand("Select * From AcFileIntegrateM Where AcFileIntegrateMID='ILINX_SAMPLE_STOCK_INTEGRATION'").ExecuteDataTable(New SmartAccErrMsgList)
            ' The failed save leaves no setting row on the server.
            Assert.Equal(0, rows.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub StockProcedure_WithoutAPrice_GivesNewLocationsThePriceZero()
        Using f = SettingScreen(Of int20041ImportSetting)("DEMO")
            Dim table = CType(f.gvStock.DataSource, DataView).Table
            ' With the price field unused, the generated procedure must supply a price itself.
            table.Select("FileFieldName='StockPrice1'").Single()("IsUse") = "N"
            Dim script = New SmartScriptGenerator().GenerateStockMasterProcedureInsertScript("P", table.Select("IsUse='Y'"), True)
            ' New locations get the literal price 0 between the UOM and the NEWID() value.
            Assert.Contains("@Company,@StockCode,@UOM,0, NEWID(),AcLocationID", script)
        End Using
    End Sub

    <Theory>
    <InlineData("no company", "Error: Please select a company first")>
    <InlineData("missing folder", "Error: The import path does not exists.")>
    <InlineData("no file name", "Error: Stock Master File Name cannot be empty.")>
    <InlineData("brand without its ID", "Error: Please make sure all required field in Stock Brand is use.")>
    Public Sub Save_StopsWithTheScreensMessage(ByVal fault As String, ByVal message As String)
        Using f = SettingScreen(Of int20041ImportSetting)("DEMO")
            ' An existing folder is set first so that each case trips only its own fault.
            f.txtImportPath.Text = FFolder
            Select Case fault
                Case "no company" : f.txtImportID.Text = ""
                ' The "missing" subfolder is never created.
                Case "missing folder" : f.txtImportPath.Text = Path.Combine(FFolder, "missing")
                Case "no file name" : f.txtImportStockFileName.Text = ""
                Case "brand without its ID"
                    f.chkIsBrand.Checked = True
                    CType(f.gvBrand.DataSource, DataView).Table.Select("FileFieldName='AcStockBrandID'").Single()("IsUse") = "N"
            End Select
            Using w As New DialogWatcher
                f.btnSave.PerformClick()
                ' The exact match proves the error is the only text shown, so no save confirmation
                ' follows.
                Assert.Equal(message, w.AllText)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Accepted: one dot, at most one star and an xls or xlsx type in any case; refused: two dots,
    ''' two stars, a csv type, no type, or a folder part.
    ''' </summary>
    <Theory>
    <InlineData("StockMaster.xlsx", True)>
    <InlineData("Stock*.XLS", True)>
    <InlineData("Stock.Master.xlsx", False)>
    <InlineData("Stock*Master*.xlsx", False)>
    <InlineData("StockMaster.csv", False)>
    <InlineData("StockMaster", False)>
    <InlineData("Import/StockMaster.xlsx", False)>
    Public Sub IsFileNameValid_TakesOneDotOneStarAndAnExcelType(ByVal name As String, ByVal valid As Boolean)
        ' A bare form is enough, since the check needs only the name.
        Using f As New int20041ImportSetting
            Assert.Equal(valid, CallPrivate(f, "IsFileNameValid", name))
        End Using
    End Sub

    <Theory>
    <InlineData("StockMaster.csv", "", "", "Stock Master File Name is not valid, file type can only be xls or xlsx.")>
    <InlineData("StockMaster.xlsx", "AcStockID", "Stock Code", "Stock Master Excel Field Name must not contain space, @ or #.")>
    <InlineData("StockMaster.xlsx", "AcStockID", "", "Please make sure all required field in Stock Master is use.")>
    Public Sub ExportSample_RefusesABadNameOrField(ByVal name As String, ByVal field As String, ByVal column As String, ByVal message As String)
        Using f = SettingScreen(Of int20041ImportSetting)("DEMO")
            f.txtImportStockFileName.Text = name
            If field <> "" Then
                ' The field's row in the stock grid is changed before the sample is asked for.
                Dim row = CType(f.gvStock.DataSource, DataView).Table.Select("FileFieldName='" & field & "'").Single()
                ' An empty column stands for a required field left unused.
                If column = "" Then row("IsUse") = "N" Else row("FileFieldColumn") = column
            End If
            Using w As New DialogWatcher
                f.btnExportStockSample.PerformClick()
                ' Each refusal is the single dialog text, with "Error: " put in front.
                Assert.Equal("Error: " & message, w.AllText)
            End Using
        End Using
    End Sub

End Class
