Imports System.Linq

''' <summary>The Export File Setting screen, against the stand-in server.</summary>
<Collection("Program")>
Public Class ExportSettingTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for every test, so the constructor creates one
    ''' folder under the temp path per test and Dispose deletes it with everything in it; the N
    ''' format gives the Guid as 32 hex digits with no hyphens.
    ''' </summary>
    Private ReadOnly FFolder As String = Path.Combine(Path.GetTempPath(), "export-tests-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(FFolder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(FFolder, True)
    End Sub

    Private Shared Function Fields(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView) As String()
        ' Reads FileFieldName from every row of the table behind the grid's DataView, so any
        ' filter or sort on the view is ignored; a row whose FileFieldName is DBNull makes CStr
        ' throw.
        Return CType(view.DataSource, DataView).Table.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("FileFieldName"))).ToArray()
    End Function

    <Fact>
    Public Sub CompanyChosen_GridsShowTheServersColumnsAndTicksEnableTheirFiles()
        Using f = SettingScreen(Of int20042ExportSetting)("DEMO")
            Assert.Equal("ZENNERA_DEMO_SALES_INTEGRATION", f.txtExportID.Text)
            Assert.Equal("/tmp/ilinx/Export\", f.txtExportPath.Text)
            Assert.Equal("DemoSalesMaster_*.xlsx", f.txtExportSalesMasterFile.Text)
            Assert.Equal("Master", f.txtSalesMasterSheetName.Text)
            Assert.True(f.chkIsSalesDetail.Checked)
            Assert.Contains("CustomerName", Fields(f.gvSalesMaster))
            Assert.Contains("ItemQuantity", Fields(f.gvSalesDetail))
            Assert.Contains("PaymentAmount", Fields(f.gvSalesPayment))
            ' Single also fails the test when DocumentNo is in no row or in more than one.
            Dim docNo = CType(f.gvSalesMaster.DataSource, DataView).Table.Select("FileFieldName='DocumentNo'").Single()
            Assert.Equal("Y", docNo("IsRequired"))
            Assert.Equal("Y", docNo("IsUse"))
            Assert.Equal("DocNo", docNo("FileFieldColumn"))
            ' The payment grid starts disabled for DEMO, and ticking its box alone enables it.
            Assert.False(f.gcSalesPayment.Enabled)
            f.chkIsSalesPayment.Checked = True
            Assert.True(f.gcSalesPayment.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ExportTableSchema_WritesTheUsedFields()
        Using f = SettingScreen(Of int20042ExportSetting)("DEMO")
            ' The row is changed in the table itself, not through the grid, so the export meets
            ' CustomerName marked as used with the Excel column Customer.
            Dim row = CType(f.gvSalesMaster.DataSource, DataView).Table.Select("FileFieldName='CustomerName'").Single()
            row("IsUse") = "Y"
            row("FileFieldColumn") = "Customer"
            Dim file = Path.Combine(FFolder, "Sales Master Schema.xlsx")
            Using w As New DialogWatcher With {.FileName = file}
                ' A right-click on the grid opens its menu with the grid as the source (Mono's ContextMenuStrip.Show alone does not set it).
                CallPrivate(f.mnuExport, "SetSourceControl", f.grdSalesMaster)
                f.mnuExport.Show(f.grdSalesMaster, Drawing.Point.Empty)
                f.mniExport.PerformClick()
                Assert.Contains("File Exported.", w.AllText)
            End Using
            ' Each expected entry holds a system name, an Excel name and a data type after the
            ' header; CustomerName sits between DocumentDate and DocumentAmount with the Excel
            ' name set above.
            Assert.Equal({"System Field Name|Excel Field Name|Data Type", "DocumentNo|DocNo|varchar", "DocumentDate|DocDate|date", "CustomerName|Customer|varchar", "DocumentAmount|Amount|decimal"}, Cells(file))
        End Using
    End Sub

    <Theory>
    <InlineData("btnExportSalesMasterSample")>
    <InlineData("btnExportSalesDetailSample")>
    <InlineData("btnExportSalesPaymentSample")>
    Public Sub ExportSample_ShowsTheServersRefusalOfTop(ByVal button As String)
        Using f = SettingScreen(Of int20042ExportSetting)("DEMO")
            f.chkIsSalesDetail.Checked = True
            f.chkIsSalesPayment.Checked = True
            Dim file = Path.Combine(FFolder, "Sample.xlsx")
            Using w As New DialogWatcher With {.FileName = file}
                CType(GetField(f, button), DevExpress.XtraEditors.SimpleButton).PerformClick()
                ' Contains rather than Equal lets other dialog text come with this message.
                Assert.Contains("Error retrieving sales from i-Center, please retry.", w.AllText)
            End Using
            ' The failed retrieval leaves no sample file behind.
            Assert.False(IO.File.Exists(file))
        End Using
    End Sub

    <Fact>
    Public Sub Save_WithMissingFolder_ShowsTheScreensMessage()
        Using f = SettingScreen(Of int20042ExportSetting)("DEMO")
            f.txtExportPath.Text = Path.Combine(FFolder, "missing")
            Using w As New DialogWatcher
                f.btnSave.PerformClick()
                ' Equal, not Contains: the dialog text must be exactly this message, so an extra
                ' dialog or a change of wording fails the test.
                Assert.Equal("Error: The export path does not exists.", w.AllText)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Save_ShowsTheServersAnswer()
        Using f = SettingScreen(Of int20042ExportSetting)("SAMPLE")
            f.txtExportPath.Text = FFolder
            Using w As New DialogWatcher With {.Answer = DialogResult.Yes}
                f.btnSave.PerformClick()
                Assert.Contains("Save Setting: Are you sure you want to save the export setting?", w.AllText)
                ' The screen's own line and the server's error text are checked separately,
                ' because the server's text comes after the screen's line.
                Assert.Contains("Error saving export setting." & vbNewLine, w.AllText)
                Assert.Contains("You have an error in your SQL syntax", w.AllText)
            End Using
            ' After the click the path box holds the folder with a trailing backslash, even though
            ' the server refused the save.
            Assert.Equal(FFolder & "\", f.txtExportPath.Text)
            ' This reads through the logged-in session's database: no setting row with the SAMPLE
            ' id exists, so the refused save wrote nothing under it.
            Dim rows = New SmartCommand("Select * From AcFileIntegrateM Where AcFileIntegrateMID='ZENNERA_SAMPLE_SALES_INTEGRATION'").ExecuteDataTable(New SmartAccErrMsgList)
            Assert.Equal(0, rows.Rows.Count)
        End Using
    End Sub

End Class
