' The form sets up per-company stock import settings. The constructor fills in default profile
' IDs, format IDs and procedure names from IntegrationType member names, along with per-table
' exclude and required column lists and two export template paths. The retrieve button logs in and
' fills the company combo from AcCompany. Choosing a company logs in again and rebuilds every
' identifier with the company text inserted. It then resets the checkboxes and file names and
' reloads the profile and each table schema. The database work in both handlers runs only when
' PerformLogin returns True.
Imports DevExpress.XtraEditors
Imports System.io
Imports SlrLib.Slrs
Imports System.Runtime.InteropServices

Imports RemObjects.SDK
Imports RemObjects.SDK.Server
Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Linq
Imports DataAbstract
Imports RemObjects.DataAbstract.Storage

Imports SmartAccLibrary
Imports Microsoft.Office.Interop
Imports SmartIntegration

Partial Public Class int20041ImportSetting
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Initialize"

    'Export Template

    Public Sub New()
        ' Until a company is chosen, the IDs have no company segment: Enum.ToString gives the
        ' member name, so this yields "ILINX_STOCK_INTEGRATION". cboAcCompany_TextChanged later
        ' replaces every one of these values.
        StockIntegrateProfileID = "ILINX_" & IntegrationType.STOCK_INTEGRATION.ToString ' Stock
        StockMasterFormatMID = "ILINX_" & IntegrationType.IMPORT_STOCK.ToString ' Stock
        StockPOSPriceFormatMID = "ILINX_" & IntegrationType.IMPORT_STKLOC.ToString ' Stock
        StockBrandFormatMID = "ILINX_" & IntegrationType.IMPORT_STKBRAND.ToString ' Stock
        StockGroupFormatMID = "ILINX_" & IntegrationType.IMPORT_STKGROUP.ToString ' Stock
        StockCategoryFormatMID = "ILINX_" & IntegrationType.IMPORT_STKCATEGORY.ToString ' Stock
        StockColorFormatMID = "ILINX_" & IntegrationType.IMPORT_STKCOLOR.ToString ' Stock
        StockSizeFormatMID = "ILINX_" & IntegrationType.IMPORT_STKSIZE.ToString ' Stock
        StockUDGroup1FormatMID = "ILINX_" & IntegrationType.IMPORT_STKUDGROUP1.ToString ' Stock
        StockUDGroup2FormatMID = "ILINX_" & IntegrationType.IMPORT_STKUDGROUP2.ToString ' Stock
        StockUDGroup3FormatMID = "ILINX_" & IntegrationType.IMPORT_STKUDGROUP3.ToString ' Stock

        ' Each procedure name uses the same IntegrationType member as its matching format ID, with
        ' "PFILINX_" in place of "ILINX_". For example, StockProcedureName and
        ' StockMasterFormatMID both come from IMPORT_STOCK.
        StockProcedureName = "PFILINX_" & IntegrationType.IMPORT_STOCK.ToString ' Stock
        StockPOSPriceProcedureName = "PFILINX_" & IntegrationType.IMPORT_STKLOC.ToString ' Stock
        StockBrandProcedureName = "PFILINX_" & IntegrationType.IMPORT_STKBRAND.ToString ' Stock
        StockGroupProcedureName = "PFILINX_" & IntegrationType.IMPORT_STKGROUP.ToString ' Stock
        StockCategoryProcedureName = "PFILINX_" & IntegrationType.IMPORT_STKCATEGORY.ToString ' Stock
        StockColorProcedureName = "PFILINX_" & IntegrationType.IMPORT_STKCOLOR.ToString ' Stock
        StockSizeProcedureName = "PFILINX_" & IntegrationType.IMPORT_STKSIZE.ToString ' Stock
        StockUDGroup1ProcedureName = "PFILINX_" & IntegrationType.IMPORT_STKUDGROUP1.ToString ' Stock
        StockUDGroup2ProcedureName = "PFILINX_" & IntegrationType.IMPORT_STKUDGROUP2.ToString ' Stock
        StockUDGroup3ProcedureName = "PFILINX_" & IntegrationType.IMPORT_STKUDGROUP3.ToString ' Stock

        ' The stock and POS price exclude lists hold the five audit columns plus that table's own
        ' key column (AcStockCompanyID, AcStockLocationID). The lookup tables below list only the
        ' five audit columns.
        StockExcludeField = New String() {"AcStockCompanyID", "CreateBy", "CreateDate", "EditBy", "EditDate", "Stamp"}
        StockRequiredField = New String() {"AcCompanyID", "AcStockID", "AcStockUOMID", "StockDescription1", "StockPrice1", "StockBarcode"}

        StockPOSPriceExcludeField = New String() {"AcStockLocationID", "CreateBy", "CreateDate", "EditBy", "EditDate", "Stamp"}
        StockPOSPriceRequiredField = New String() {"AcCompanyID", "AcLocationID", "AcStockID", "AcStockUOMID", "StockPOSPrice"}

        ' Each lookup table (brand, group, category, color, size, UD groups 1–3) gets its own
        ' array with the same five names. Its required pair is always the table's ID column and
        ' its Desc column.
        StockBrandExcludeField = New String() {"CreateBy", "CreateDate", "EditBy", "EditDate", "Stamp"}
        StockBrandRequiredField = New String() {"AcStockBrandID", "AcStockBrandDesc"}

        StockGroupExcludeField = New String() {"CreateBy", "CreateDate", "EditBy", "EditDate", "Stamp"}
        StockGroupRequiredField = New String() {"AcStockGroupID", "AcStockGroupDesc"}

        StockCategoryExcludeField = New String() {"CreateBy", "CreateDate", "EditBy", "EditDate", "Stamp"}
        StockCategoryRequiredField = New String() {"AcStockCategoryID", "AcStockCategoryDesc"}

        StockColorExcludeField = New String() {"CreateBy", "CreateDate", "EditBy", "EditDate", "Stamp"}
        StockColorRequiredField = New String() {"AcStockColorID", "AcStockColorDesc"}

        StockSizeExcludeField = New String() {"CreateBy", "CreateDate", "EditBy", "EditDate", "Stamp"}
        StockSizeRequiredField = New String() {"AcStockSizeID", "AcStockSizeDesc"}

        StockUDGroup1ExcludeField = New String() {"CreateBy", "CreateDate", "EditBy", "EditDate", "Stamp"}
        StockUDGroup1RequiredField = New String() {"AcStockUDGroup1ID", "AcStockUDGroup1Desc"}

        StockUDGroup2ExcludeField = New String() {"CreateBy", "CreateDate", "EditBy", "EditDate", "Stamp"}
        StockUDGroup2RequiredField = New String() {"AcStockUDGroup2ID", "AcStockUDGroup2Desc"}

        StockUDGroup3ExcludeField = New String() {"CreateBy", "CreateDate", "EditBy", "EditDate", "Stamp"}
        StockUDGroup3RequiredField = New String() {"AcStockUDGroup3ID", "AcStockUDGroup3Desc"}

        ' The paths are built from Application.StartupPath, so they point into an "Export
        ' Template" folder beside the executable. Both the .xls and .xlsx variants are kept.
        ExportTemplateXls = Application.StartupPath & "\Export Template\Generic Reports.template.xls"
        ExportTemplateXlsx = Application.StartupPath & "\Export Template\Generic Reports.template.xlsx"

        InitializeComponent()
        ' This is set after InitializeComponent, so it overrides any AutoScroll value the designer
        ' code assigns.
        Me.AutoScroll = True ' allow form scroll bar
    End Sub

#End Region


#Region "Search Button & Grid EventChanged"

    ''' <summary>
    ''' If login returns False, nothing is loaded and no message is shown.
    ''' </summary>
    Private Sub btnRetrieveCompanyFromICenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrieveCompanyFromICenter.Click
        Try
            Dim blnRet As Boolean = PerformLogin()

            If blnRet = True Then

                Dim aoErrMsg As New SmartAccErrMsgList
                ' The query takes every company row, unfiltered, with only its ID and name
                ' columns.
                Dim aoSmartCmd As New SmartCommand("Select a.AcCompanyID, a.AcCompanyName From AcCompany a")
                ' The result is bound before the error list is checked, so whatever
                ' ExecuteDataTable returns is bound even when errors were recorded.
                cboAcCompany.Properties.DataSource = aoSmartCmd.ExecuteDataTable(aoErrMsg)
                cboAcCompany.Properties.DisplayMember = "AcCompanyID"

                ' The import ID is cleared so it does not keep the previous company's value until
                ' a company is picked again.
                txtImportID.Text = ""

                ' blnRet is reused here: True now means at least one error was recorded. That
                ' throws, and the catch below shows its generic message; the entries in aoErrMsg
                ' are not displayed.
                blnRet = aoErrMsg.Count > 0
                If blnRet Then
                    Throw New Exception("Error")
                End If
            End If

        Catch ex As Exception
            ' The same text appears for any exception in the block, whether it comes from login,
            ' the query or the error check above.
            MessageBox.Show("Error loading company, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The handler runs on every change to the combo text, not only on a pick from the list. Each
    ''' run repeats the login and all the reloads below.
    ''' </summary>
    Private Sub cboAcCompany_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAcCompany.TextChanged
        ' Any text other than the placeholder or an empty one passes; an empty one would give
        ' identifiers such as ILINX__STOCK_INTEGRATION with nothing between the underscores.
        If cboAcCompany.Text <> "[Please choose a company]" AndAlso cboAcCompany.Text <> "" Then
            ' Login runs again here, so the reloads below happen only while a session is
            ' available.
            Dim blnRet As Boolean = PerformLogin()
            If blnRet Then

                ' For example, company text "C01" gives "ILINX_C01_STOCK_INTEGRATION". That value
                ' is both shown in txtImportID and stored as StockIntegrateProfileID.
                txtImportID.Text = "ILINX_" & cboAcCompany.Text & "_" & IntegrationType.STOCK_INTEGRATION.ToString
                StockIntegrateProfileID = "ILINX_" & cboAcCompany.Text & "_" & IntegrationType.STOCK_INTEGRATION.ToString

                ' The format IDs follow the same pattern, e.g. "ILINX_C01_IMPORT_STOCK"; the
                ' procedure names below would be "PFILINX_C01_IMPORT_STOCK" and so on. Each pair
                ' shares one IntegrationType member, as in the constructor.
                StockMasterFormatMID = "ILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STOCK.ToString
                StockPOSPriceFormatMID = "ILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKLOC.ToString
                StockBrandFormatMID = "ILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKBRAND.ToString
                StockGroupFormatMID = "ILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKGROUP.ToString
                StockCategoryFormatMID = "ILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKCATEGORY.ToString
                StockColorFormatMID = "ILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKCOLOR.ToString
                StockSizeFormatMID = "ILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKSIZE.ToString
                StockUDGroup1FormatMID = "ILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKUDGROUP1.ToString
                StockUDGroup2FormatMID = "ILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKUDGROUP2.ToString
                StockUDGroup3FormatMID = "ILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKUDGROUP3.ToString

                StockProcedureName = "PFILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STOCK.ToString
                StockPOSPriceProcedureName = "PFILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKLOC.ToString
                StockBrandProcedureName = "PFILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKBRAND.ToString
                StockGroupProcedureName = "PFILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKGROUP.ToString
                StockCategoryProcedureName = "PFILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKCATEGORY.ToString
                StockColorProcedureName = "PFILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKCOLOR.ToString
                StockSizeProcedureName = "PFILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKSIZE.ToString
                StockUDGroup1ProcedureName = "PFILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKUDGROUP1.ToString
                StockUDGroup2ProcedureName = "PFILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKUDGROUP2.ToString
                StockUDGroup3ProcedureName = "PFILINX_" & cboAcCompany.Text & "_" & IntegrationType.IMPORT_STKUDGROUP3.ToString

                ' All nine optional section checkboxes are cleared when the company changes; the
                ' stock master itself has no checkbox here.
                chkIsPOSPrice.CheckState = CheckState.Unchecked
                chkIsBrand.CheckState = CheckState.Unchecked
                chkIsGroup.CheckState = CheckState.Unchecked
                chkIsCategory.CheckState = CheckState.Unchecked
                chkIsColor.CheckState = CheckState.Unchecked
                chkIsSize.CheckState = CheckState.Unchecked
                chkIsUDGroup1.CheckState = CheckState.Unchecked
                chkIsUDGroup2.CheckState = CheckState.Unchecked
                chkIsUDGroup3.CheckState = CheckState.Unchecked

                ' The import path is emptied and every file name goes back to its fixed .xlsx
                ' default, one per import table.
                txtImportPath.Text = ""
                txtImportStockFileName.Text = "StockMaster.xlsx"
                txtImportStockPOSPriceFileName.Text = "StockPOSPrice.xlsx"
                txtImportBrandFileName.Text = "StockBrand.xlsx"
                txtImportGroupFileName.Text = "StockGroup.xlsx"
                txtImportCategoryFileName.Text = "StockCategory.xlsx"
                txtImportColorFileName.Text = "StockColor.xlsx"
                txtImportSizeFileName.Text = "StockSize.xlsx"
                txtImportUDGroup1FileName.Text = "StockUDGroup1.xlsx"
                txtImportUDGroup2FileName.Text = "StockUDGroup2.xlsx"
                txtImportUDGroup3FileName.Text = "StockUDGroup3.xlsx"

                ' These loads are called only after the identifiers and defaults above are
                ' rebuilt, so any of those fields they read already carry the new company text.
                LoadProfile()
                ' There is one schema load per import table, in the same order as the identifier
                ' lists, each called with False.
                LoadStockSchema(False)
                LoadStockPOSPriceSchema(False)
                LoadStockBrandSchema(False)
                LoadStockGroupSchema(False)
                LoadStockCategorySchema(False)
                LoadStockColorSchema(False)
                LoadStockSizeSchema(False)
                LoadStockUDGroup1Schema(False)
                LoadStockUDGroup2Schema(False)
                LoadStockUDGroup3Schema(False)
            End If
        End If
    End Sub

#End Region


End Class
