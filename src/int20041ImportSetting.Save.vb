' Saves the stock import setup for the selected company when the Save button is pressed. The
' handler validates the form, asks for confirmation and a login, then copies each mapping grid's
' table and keeps only the rows flagged IsUse='Y'. From those rows it drops and regenerates a
' database procedure for the stock master and for each ticked option: POS price, brand, group,
' category, color, size and three UD groups. Each of those commands runs on its own. If none of
' them recorded an error, one SQL batch inside a transaction rewrites the integration profile, one
' file format with its field list per ticked option plus the master, and the profile's ordered
' list of formats. Errors from every command go into one shared list that is reported at the end,
' and exceptions are caught and shown with the progress indicator hidden.
Imports System.Data.SqlClient
Imports System.Text
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports System.Data
Imports System.Data.Common

Imports SmartAccLibrary
Imports SLRClasses
Imports RemObjects.DataAbstract.Expressions
Imports SLRClasses.ErrMsg

Partial Public Class int20041ImportSetting
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The work runs in three phases. First come guard checks that end the handler early with Exit
    ''' Sub. Next, procedures are regenerated command by command. Last, a single transactional batch
    ''' writes the metadata. Each option checkbox is read again in every phase, so that option's
    ''' validation, procedure, key list, format and profile entry all follow the same ticked state.
    ''' Nothing touches the database until the confirmation and login gates have passed.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Try
            ' A company must be chosen first. An empty txtImportID stops the save before any file
            ' or database work is done.
            If Me.txtImportID.Text = String.Empty Then
                MessageBox.Show("Please select a company first", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' This directory test runs before the trailing-backslash step below. An empty path
            ' fails here too, because Directory.Exists returns False for an empty string. That
            ' keeps the last-character lookup on the next check from ever indexing an empty
            ' string.
            If Not IO.Directory.Exists(txtImportPath.Text) Then
                MessageBox.Show("The import path does not exists.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Makes sure the folder ends with a backslash, and writes the result back into the
            ' text box so the saved FileImportDirectory and FileExportDirectory carry it. For
            ' example, "C:\Import" becomes "C:\Import\", and "C:\Import\" is left unchanged.
            If txtImportPath.Text.ToString.Chars(txtImportPath.Text.Length - 1) <> "\" Then
                txtImportPath.Text = txtImportPath.Text & "\"
            End If

            ' Each optional file is validated only when its checkbox is ticked, in the order POS
            ' price, brand, group, category, color, size, then UD groups 1 to 3. The first
            ' validator that returns False ends the save, and nothing has been written at that
            ' point.
            If Me.chkIsPOSPrice.CheckState = Windows.Forms.CheckState.Checked Then
                If ValidateStockPOSPriceFile() = False Then
                    Exit Sub
                End If
            End If

            If Me.chkIsBrand.CheckState = Windows.Forms.CheckState.Checked Then
                If ValidateStockBrandFile() = False Then
                    Exit Sub
                End If
            End If

            If Me.chkIsGroup.CheckState = Windows.Forms.CheckState.Checked Then
                If ValidateStockGroupFile() = False Then
                    Exit Sub
                End If
            End If

            If Me.chkIsCategory.CheckState = Windows.Forms.CheckState.Checked Then
                If ValidateStockCategoryFile() = False Then
                    Exit Sub
                End If
            End If

            If Me.chkIsColor.CheckState = Windows.Forms.CheckState.Checked Then
                If ValidateStockColorFile() = False Then
                    Exit Sub
                End If
            End If

            If Me.chkIsSize.CheckState = Windows.Forms.CheckState.Checked Then
                If ValidateStockSizeFile() = False Then
                    Exit Sub
                End If
            End If

            If Me.chkIsUDGroup1.CheckState = Windows.Forms.CheckState.Checked Then
                If ValidateStockUDGroup1File() = False Then
                    Exit Sub
                End If
            End If

            If Me.chkIsUDGroup2.CheckState = Windows.Forms.CheckState.Checked Then
                If ValidateStockUDGroup2File() = False Then
                    Exit Sub
                End If
            End If

            If Me.chkIsUDGroup3.CheckState = Windows.Forms.CheckState.Checked Then
                If ValidateStockUDGroup3File() = False Then
                    Exit Sub
                End If
            End If

            ' The stock master file is validated whatever the checkboxes say, after all the
            ' optional files. The master procedure, format and profile entry are saved on every
            ' run.
            If Not ValidateStockFile() Then
                Exit Sub
            End If

            ' The confirmation comes after all validation, so the user is asked only once the
            ' inputs have passed. Any answer other than Yes cancels with no changes made.
            If MessageBox.Show("Are you sure you want to save the import setting?", "Save Setting", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If

            ' PerformLogin is the last gate. If it returns False the database stays untouched,
            ' because no command has run yet.
            If Not PerformLogin() Then
                Exit Sub
            End If

            ' From here on, every exit path hides this indicator again. Both branches of the final
            ' result check and the Catch block call ProgressHide.
            SmartWaitProgress.Instance.ProgressShow("Saving...")

            ' oScriptGenerator supplies the SQL text for every procedure and metadata statement.
            ' oErrMsgList is handed to each executed command, and its Count decides whether the
            ' metadata batch runs and which closing message appears. The DataTable, DataRow() and
            ' KEYFIELDs variables below come as one set per grid: stock master, stock location
            ' (used for POS price), brand, group, category, color, size and UD groups 1 to 3.
            Dim oScriptGenerator As New SmartScriptGenerator
            Dim oErrMsgList As New SmartAccErrMsgList
            Dim dv As DataView
            Dim dtStock As DataTable
            Dim drStock() As DataRow
            Dim dtStockLocation As DataTable
            Dim drStockLocation() As DataRow
            Dim dtBrand As DataTable
            Dim drBrand() As DataRow
            Dim dtGroup As DataTable
            Dim drGroup() As DataRow
            Dim dtCategory As DataTable
            Dim drCategory() As DataRow
            Dim dtColor As DataTable
            Dim drColor() As DataRow
            Dim dtSize As DataTable
            Dim drSize() As DataRow
            Dim dtUDGroup1 As DataTable
            Dim drUDGroup1() As DataRow
            Dim dtUDGroup2 As DataTable
            Dim drUDGroup2() As DataRow
            Dim dtUDGroup3 As DataTable
            Dim drUDGroup3() As DataRow
            Dim strKEYFIELDs As String
            Dim strStockLocationKEYFIELDs As String
            Dim strBrandKEYFIELDs As String
            Dim strGroupKEYFIELDs As String
            Dim strCategoryKEYFIELDs As String
            Dim strColorKEYFIELDs As String
            Dim strSizeKEYFIELDs As String
            Dim strUDGroup1KEYFIELDs As String
            Dim strUDGroup2KEYFIELDs As String
            Dim strUDGroup3KEYFIELDs As String

            ' Each grid's DataSource is cast to a DataView. If it holds anything else, the cast
            ' throws and the Catch reports it. The single dv variable is reused for every grid in
            ' turn.
            dv = CType(Me.gvStock.DataSource, DataView)
            ' Copy duplicates the whole underlying table and ignores any filter or sort on the
            ' view. The FileFieldColumn edits made below therefore change only this copy, not the
            ' rows shown in the grid.
            dtStock = CType(dv.Table.Copy(), DataTable)
            ' Only mapping rows whose IsUse column is 'Y' take part. drStock holds references into
            ' dtStock, so a FileFieldColumn filled in during this loop is seen by every later loop
            ' over drStock, including the Exec query and the field-detail rows.
            drStock = dtStock.Select("IsUse='Y'")
            '=======================Build KEYFIELDs
            strKEYFIELDs = String.Empty
            ' KeyFields is a comma-separated list of FileFieldName;FileFieldColumn pairs. For
            ' example, rows (StockCode, A) and (Description, B) give "StockCode;A,Description;B,"
            ' before the trailing comma is trimmed. Each pair is appended before an empty column
            ' is filled in. A row (StockCode, empty) therefore adds "StockCode;" to the key list,
            ' while later loops see its FileFieldColumn as StockCode.
            For Each dtrow As DataRow In drStock
                strKEYFIELDs &= dtrow.Item("FileFieldName").ToString & ";" & dtrow.Item("FileFieldColumn").ToString & ","
                ' An empty FileFieldColumn falls back to the FileFieldName. The generated Exec
                ' parameters and the stored field-detail rows then use the field name rather than
                ' an empty name.
                If dtrow.Item("FileFieldColumn").ToString = String.Empty Then
                    dtrow.Item("FileFieldColumn") = dtrow.Item("FileFieldName").ToString
                End If
            Next
            ' Removes the single trailing comma. When no row has IsUse='Y', the string is still
            ' empty here, so reading its last character throws. That ends the save through the
            ' Catch before any procedure or metadata command has run.
            If strKEYFIELDs.Chars(strKEYFIELDs.Length - 1) = "," Then
                strKEYFIELDs = strKEYFIELDs.Remove(strKEYFIELDs.Length - 1)
            End If

            ' The stock location rows feed the POS price procedure and format. The table is copied
            ' and filtered whether or not POS price is ticked. Its KeyFields string and the column
            ' fallback are built only when POS price is ticked; otherwise
            ' strStockLocationKEYFIELDs stays empty and no later code reads it.
            dv = CType(Me.gvStockLocation.DataSource, DataView)
            dtStockLocation = CType(dv.Table.Copy(), DataTable)
            drStockLocation = dtStockLocation.Select("IsUse='Y'")
            '=======================Build KEYFIELDs
            strStockLocationKEYFIELDs = String.Empty
            If chkIsPOSPrice.CheckState = Windows.Forms.CheckState.Checked Then
                For Each dtrow As DataRow In drStockLocation
                    strStockLocationKEYFIELDs &= dtrow.Item("FileFieldName").ToString & ";" & dtrow.Item("FileFieldColumn").ToString & ","
                    If dtrow.Item("FileFieldColumn").ToString = String.Empty Then
                        dtrow.Item("FileFieldColumn") = dtrow.Item("FileFieldName").ToString
                    End If
                Next
                ' This is the same trailing-comma trim as for the stock master. If POS price is
                ' ticked but no location row is marked IsUse='Y', this line sees an empty string
                ' and throws into the Catch.
                If strStockLocationKEYFIELDs.Chars(strStockLocationKEYFIELDs.Length - 1) = "," Then
                    strStockLocationKEYFIELDs = strStockLocationKEYFIELDs.Remove(strStockLocationKEYFIELDs.Length - 1)
                End If
            End If

            ' The brand, group, category, color, size and three UD group grids all follow the
            ' stock location pattern. Each is copied and filtered on IsUse='Y', and only when its
            ' checkbox is ticked are the KeyFields built and empty columns filled. For example,
            ' brand rows (BrandCode, empty) and (BrandDesc, Desc) give
            ' "BrandCode;,BrandDesc;Desc", and the first row's FileFieldColumn becomes BrandCode.
            dv = CType(Me.gvBrand.DataSource, DataView)
            dtBrand = CType(dv.Table.Copy(), DataTable)
            drBrand = dtBrand.Select("IsUse='Y'")
            '=======================Build KEYFIELDs
            strBrandKEYFIELDs = String.Empty
            If chkIsBrand.CheckState = Windows.Forms.CheckState.Checked Then
                For Each dtrow As DataRow In drBrand
                    strBrandKEYFIELDs &= dtrow.Item("FileFieldName").ToString & ";" & dtrow.Item("FileFieldColumn").ToString & ","
                    If dtrow.Item("FileFieldColumn").ToString = String.Empty Then
                        dtrow.Item("FileFieldColumn") = dtrow.Item("FileFieldName").ToString
                    End If
                Next
                If strBrandKEYFIELDs.Chars(strBrandKEYFIELDs.Length - 1) = "," Then
                    strBrandKEYFIELDs = strBrandKEYFIELDs.Remove(strBrandKEYFIELDs.Length - 1)
                End If
            End If

            ' Group mapping rows. chkIsGroup is read again later for the group procedure, format
            ' and profile entry, so all of these steps agree on whether group is part of the save.
            dv = CType(Me.gvGroup.DataSource, DataView)
            dtGroup = CType(dv.Table.Copy(), DataTable)
            drGroup = dtGroup.Select("IsUse='Y'")
            '=======================Build KEYFIELDs
            strGroupKEYFIELDs = String.Empty
            If chkIsGroup.CheckState = Windows.Forms.CheckState.Checked Then
                For Each dtrow As DataRow In drGroup
                    strGroupKEYFIELDs &= dtrow.Item("FileFieldName").ToString & ";" & dtrow.Item("FileFieldColumn").ToString & ","
                    If dtrow.Item("FileFieldColumn").ToString = String.Empty Then
                        dtrow.Item("FileFieldColumn") = dtrow.Item("FileFieldName").ToString
                    End If
                Next
                If strGroupKEYFIELDs.Chars(strGroupKEYFIELDs.Length - 1) = "," Then
                    strGroupKEYFIELDs = strGroupKEYFIELDs.Remove(strGroupKEYFIELDs.Length - 1)
                End If
            End If

            ' Category mapping rows. drCategory is filled even when category is unticked, but the
            ' only code that reads it is guarded by chkIsCategory.
            dv = CType(Me.gvCategory.DataSource, DataView)
            dtCategory = CType(dv.Table.Copy(), DataTable)
            drCategory = dtCategory.Select("IsUse='Y'")
            '=======================Build KEYFIELDs
            strCategoryKEYFIELDs = String.Empty
            If chkIsCategory.CheckState = Windows.Forms.CheckState.Checked Then
                For Each dtrow As DataRow In drCategory
                    strCategoryKEYFIELDs &= dtrow.Item("FileFieldName").ToString & ";" & dtrow.Item("FileFieldColumn").ToString & ","
                    If dtrow.Item("FileFieldColumn").ToString = String.Empty Then
                        dtrow.Item("FileFieldColumn") = dtrow.Item("FileFieldName").ToString
                    End If
                Next
                If strCategoryKEYFIELDs.Chars(strCategoryKEYFIELDs.Length - 1) = "," Then
                    strCategoryKEYFIELDs = strCategoryKEYFIELDs.Remove(strCategoryKEYFIELDs.Length - 1)
                End If
            End If

            ' Color mapping rows. When color is unticked, their empty FileFieldColumn values are
            ' left as they are, because no later step uses them.
            dv = CType(Me.gvColor.DataSource, DataView)
            dtColor = CType(dv.Table.Copy(), DataTable)
            drColor = dtColor.Select("IsUse='Y'")
            '=======================Build KEYFIELDs
            strColorKEYFIELDs = String.Empty
            If chkIsColor.CheckState = Windows.Forms.CheckState.Checked Then
                For Each dtrow As DataRow In drColor
                    strColorKEYFIELDs &= dtrow.Item("FileFieldName").ToString & ";" & dtrow.Item("FileFieldColumn").ToString & ","
                    If dtrow.Item("FileFieldColumn").ToString = String.Empty Then
                        dtrow.Item("FileFieldColumn") = dtrow.Item("FileFieldName").ToString
                    End If
                Next
                If strColorKEYFIELDs.Chars(strColorKEYFIELDs.Length - 1) = "," Then
                    strColorKEYFIELDs = strColorKEYFIELDs.Remove(strColorKEYFIELDs.Length - 1)
                End If
            End If

            ' Size mapping rows. They are treated in the same way as the other grouping grids,
            ' keyed by chkIsSize.
            dv = CType(Me.gvSize.DataSource, DataView)
            dtSize = CType(dv.Table.Copy(), DataTable)
            drSize = dtSize.Select("IsUse='Y'")
            '=======================Build KEYFIELDs
            strSizeKEYFIELDs = String.Empty
            If chkIsSize.CheckState = Windows.Forms.CheckState.Checked Then
                For Each dtrow As DataRow In drSize
                    strSizeKEYFIELDs &= dtrow.Item("FileFieldName").ToString & ";" & dtrow.Item("FileFieldColumn").ToString & ","
                    If dtrow.Item("FileFieldColumn").ToString = String.Empty Then
                        dtrow.Item("FileFieldColumn") = dtrow.Item("FileFieldName").ToString
                    End If
                Next
                If strSizeKEYFIELDs.Chars(strSizeKEYFIELDs.Length - 1) = "," Then
                    strSizeKEYFIELDs = strSizeKEYFIELDs.Remove(strSizeKEYFIELDs.Length - 1)
                End If
            End If

            ' UD group 1 mapping rows. Their key string is later stored on the UD group 1 file
            ' format.
            dv = CType(Me.gvUDGroup1.DataSource, DataView)
            dtUDGroup1 = CType(dv.Table.Copy(), DataTable)
            drUDGroup1 = dtUDGroup1.Select("IsUse='Y'")
            '=======================Build KEYFIELDs
            strUDGroup1KEYFIELDs = String.Empty
            If chkIsUDGroup1.CheckState = Windows.Forms.CheckState.Checked Then
                For Each dtrow As DataRow In drUDGroup1
                    strUDGroup1KEYFIELDs &= dtrow.Item("FileFieldName").ToString & ";" & dtrow.Item("FileFieldColumn").ToString & ","
                    If dtrow.Item("FileFieldColumn").ToString = String.Empty Then
                        dtrow.Item("FileFieldColumn") = dtrow.Item("FileFieldName").ToString
                    End If
                Next
                If strUDGroup1KEYFIELDs.Chars(strUDGroup1KEYFIELDs.Length - 1) = "," Then
                    strUDGroup1KEYFIELDs = strUDGroup1KEYFIELDs.Remove(strUDGroup1KEYFIELDs.Length - 1)
                End If
            End If

            ' UD group 2 mapping rows. They have the same copy, filter, key and fallback steps as
            ' UD group 1.
            dv = CType(Me.gvUDGroup2.DataSource, DataView)
            dtUDGroup2 = CType(dv.Table.Copy(), DataTable)
            drUDGroup2 = dtUDGroup2.Select("IsUse='Y'")
            '=======================Build KEYFIELDs
            strUDGroup2KEYFIELDs = String.Empty
            If chkIsUDGroup2.CheckState = Windows.Forms.CheckState.Checked Then
                For Each dtrow As DataRow In drUDGroup2
                    strUDGroup2KEYFIELDs &= dtrow.Item("FileFieldName").ToString & ";" & dtrow.Item("FileFieldColumn").ToString & ","
                    If dtrow.Item("FileFieldColumn").ToString = String.Empty Then
                        dtrow.Item("FileFieldColumn") = dtrow.Item("FileFieldName").ToString
                    End If
                Next
                If strUDGroup2KEYFIELDs.Chars(strUDGroup2KEYFIELDs.Length - 1) = "," Then
                    strUDGroup2KEYFIELDs = strUDGroup2KEYFIELDs.Remove(strUDGroup2KEYFIELDs.Length - 1)
                End If
            End If

            ' UD group 3 mapping rows. This is the last grid processed before any database command
            ' runs.
            dv = CType(Me.gvUDGroup3.DataSource, DataView)
            dtUDGroup3 = CType(dv.Table.Copy(), DataTable)
            drUDGroup3 = dtUDGroup3.Select("IsUse='Y'")
            '=======================Build KEYFIELDs
            strUDGroup3KEYFIELDs = String.Empty
            If chkIsUDGroup3.CheckState = Windows.Forms.CheckState.Checked Then
                For Each dtrow As DataRow In drUDGroup3
                    strUDGroup3KEYFIELDs &= dtrow.Item("FileFieldName").ToString & ";" & dtrow.Item("FileFieldColumn").ToString & ","
                    If dtrow.Item("FileFieldColumn").ToString = String.Empty Then
                        dtrow.Item("FileFieldColumn") = dtrow.Item("FileFieldName").ToString
                    End If
                Next
                If strUDGroup3KEYFIELDs.Chars(strUDGroup3KEYFIELDs.Length - 1) = "," Then
                    strUDGroup3KEYFIELDs = strUDGroup3KEYFIELDs.Remove(strUDGroup3KEYFIELDs.Length - 1)
                End If
            End If

            ' The stock master procedure is dropped and recreated from the selected stock rows on
            ' every save. Each ExecuteNonQueryCommand runs by itself, outside the transaction
            ' built later, and is given oErrMsgList. The following command runs no matter what
            ' this one recorded, so the create is still attempted after a failed drop.
            Dim oDropProcedureCmd As New SmartCommand(oScriptGenerator.GenerateProcedureDropScript(Me.StockProcedureName))
            oDropProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)
            ' The third argument is True exactly when POS price is unticked: unticked passes True,
            ' ticked passes False. The CType only restates the comparison, which is already a
            ' Boolean.
            Dim oProcedureCmd As New SmartCommand(oScriptGenerator.GenerateStockMasterProcedureInsertScript(Me.StockProcedureName, drStock, CType(Me.chkIsPOSPrice.CheckState = Windows.Forms.CheckState.Unchecked, Boolean)))
            oProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)

            '=======================Create new Stock POS PRICE Procedure and drop old one
            If chkIsPOSPrice.CheckState = Windows.Forms.CheckState.Checked Then
                ' With POS price ticked, its procedure is rebuilt from the stock location rows.
                ' This uses its own generator method instead of the grouping one shared by the
                ' other options.
                Dim oDropStockPOSPriceProcedureCmd As New SmartCommand(oScriptGenerator.GenerateProcedureDropScript(Me.StockPOSPriceProcedureName))
                oDropStockPOSPriceProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)
                Dim oStockPOSPriceProcedureCmd As New SmartCommand(oScriptGenerator.GenerateStockPOSPriceProcedureInsertScript(Me.StockPOSPriceProcedureName, drStockLocation))
                oStockPOSPriceProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)
            End If

            ' Each grouping option repeats the drop-then-create pair for its own procedure name.
            ' Procedures of unticked options are not touched by this save.
            If chkIsBrand.CheckState = Windows.Forms.CheckState.Checked Then
                Dim oDropBrandProcedureCmd As New SmartCommand(oScriptGenerator.GenerateProcedureDropScript(Me.StockBrandProcedureName))
                oDropBrandProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)

                ' The grouping options share GenerateStockGroupingProcedureInsertScript. Only the
                ' procedure name, the selected rows and the IntegrationType name passed as a
                ' string differ; here that name is IMPORT_STKBRAND.
                Dim oBrandProcedureCmd As New SmartCommand(oScriptGenerator.GenerateStockGroupingProcedureInsertScript(Me.StockBrandProcedureName, drBrand, SmartIntegration.IntegrationType.IMPORT_STKBRAND.ToString))
                oBrandProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)
            End If

            If chkIsGroup.CheckState = Windows.Forms.CheckState.Checked Then
                Dim oDropGroupProcedureCmd As New SmartCommand(oScriptGenerator.GenerateProcedureDropScript(Me.StockGroupProcedureName))
                oDropGroupProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)

                ' The group procedure is generated with IMPORT_STKGROUP from drGroup.
                Dim oGroupProcedureCmd As New SmartCommand(oScriptGenerator.GenerateStockGroupingProcedureInsertScript(Me.StockGroupProcedureName, drGroup, SmartIntegration.IntegrationType.IMPORT_STKGROUP.ToString))
                oGroupProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)
            End If

            If chkIsCategory.CheckState = Windows.Forms.CheckState.Checked Then
                Dim oDropCategoryProcedureCmd As New SmartCommand(oScriptGenerator.GenerateProcedureDropScript(Me.StockCategoryProcedureName))
                oDropCategoryProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)

                ' The category procedure is generated with IMPORT_STKCATEGORY from drCategory.
                Dim oCategoryProcedureCmd As New SmartCommand(oScriptGenerator.GenerateStockGroupingProcedureInsertScript(Me.StockCategoryProcedureName, drCategory, SmartIntegration.IntegrationType.IMPORT_STKCATEGORY.ToString))
                oCategoryProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)
            End If

            If chkIsColor.CheckState = Windows.Forms.CheckState.Checked Then
                Dim oDropColorProcedureCmd As New SmartCommand(oScriptGenerator.GenerateProcedureDropScript(Me.StockColorProcedureName))
                oDropColorProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)

                ' The color procedure is generated with IMPORT_STKCOLOR from drColor.
                Dim oColorProcedureCmd As New SmartCommand(oScriptGenerator.GenerateStockGroupingProcedureInsertScript(Me.StockColorProcedureName, drColor, SmartIntegration.IntegrationType.IMPORT_STKCOLOR.ToString))
                oColorProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)
            End If

            If chkIsSize.CheckState = Windows.Forms.CheckState.Checked Then
                Dim oDropSizeProcedureCmd As New SmartCommand(oScriptGenerator.GenerateProcedureDropScript(Me.StockSizeProcedureName))
                oDropSizeProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)

                ' The size procedure is generated with IMPORT_STKSIZE from drSize.
                Dim oSizeProcedureCmd As New SmartCommand(oScriptGenerator.GenerateStockGroupingProcedureInsertScript(Me.StockSizeProcedureName, drSize, SmartIntegration.IntegrationType.IMPORT_STKSIZE.ToString))
                oSizeProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)
            End If

            If chkIsUDGroup1.CheckState = Windows.Forms.CheckState.Checked Then
                Dim oDropUDGroup1ProcedureCmd As New SmartCommand(oScriptGenerator.GenerateProcedureDropScript(Me.StockUDGroup1ProcedureName))
                oDropUDGroup1ProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)

                ' The UD group 1 procedure is generated with IMPORT_STKUDGROUP1. UD groups 2 and 3
                ' below follow the same pattern with their own names and rows.
                Dim oUDGroup1ProcedureCmd As New SmartCommand(oScriptGenerator.GenerateStockGroupingProcedureInsertScript(Me.StockUDGroup1ProcedureName, drUDGroup1, SmartIntegration.IntegrationType.IMPORT_STKUDGROUP1.ToString))
                oUDGroup1ProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)
            End If
            If chkIsUDGroup2.CheckState = Windows.Forms.CheckState.Checked Then
                Dim oDropUDGroup2ProcedureCmd As New SmartCommand(oScriptGenerator.GenerateProcedureDropScript(Me.StockUDGroup2ProcedureName))
                oDropUDGroup2ProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)

                Dim oUDGroup2ProcedureCmd As New SmartCommand(oScriptGenerator.GenerateStockGroupingProcedureInsertScript(Me.StockUDGroup2ProcedureName, drUDGroup2, SmartIntegration.IntegrationType.IMPORT_STKUDGROUP2.ToString))
                oUDGroup2ProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)
            End If
            If chkIsUDGroup3.CheckState = Windows.Forms.CheckState.Checked Then
                Dim oDropUDGroup3ProcedureCmd As New SmartCommand(oScriptGenerator.GenerateProcedureDropScript(Me.StockUDGroup3ProcedureName))
                oDropUDGroup3ProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)

                Dim oUDGroup3ProcedureCmd As New SmartCommand(oScriptGenerator.GenerateStockGroupingProcedureInsertScript(Me.StockUDGroup3ProcedureName, drUDGroup3, SmartIntegration.IntegrationType.IMPORT_STKUDGROUP3.ToString))
                oUDGroup3ProcedureCmd.ExecuteNonQueryCommand(oErrMsgList)
            End If

            ' The metadata batch is built and run only when none of the drops and creates above
            ' recorded an error. Otherwise nothing in this block runs and the collected errors are
            ' shown. Procedures already regenerated stay in place either way, because they ran
            ' outside this batch.
            If oErrMsgList.Count = 0 Then
                Dim Str As New Text.StringBuilder
                ' NOCOUNT suppresses row-count messages for each statement. XACT_ABORT makes SQL
                ' Server roll back the whole open transaction when any statement raises a runtime
                ' error. The profile, formats and field lists are therefore replaced together or
                ' not at all.
                Str.AppendLine("SET NOCOUNT ON")
                Str.AppendLine("SET XACT_ABORT ON")
                ' The transaction covers everything appended up to the COMMIT at the end. Nothing
                ' placed in the StringBuilder runs until the single execute that follows it.
                Str.AppendLine("BEGIN TRAN")
                Dim intSequence As Integer
                Dim cmd As SmartCommand

                'SMF : File Integration Profile
                'Delete Old Code 
                Dim oCmdMDFIP As New SmartCommand(oScriptGenerator.GenerateFileIntegrateMInsertScript & " ; Delete AcFileIntegrateD Where AcFileIntegrateMID=@AcFileIntegrateMID#s")
                ' The profile master statement is followed by a delete of all of that profile's
                ' detail rows. The format entries appended near the end of the batch then recreate
                ' those rows with fresh sequence numbers. Both the import and export directory
                ' receive the normalised path from the text box.
                oCmdMDFIP.SetParameter("AcFileIntegrateMID", StockIntegrateProfileID, True)
                oCmdMDFIP.SetParameter("Active", "Y", True)
                oCmdMDFIP.SetParameter("FileImportDirectory", txtImportPath.Text, True)
                oCmdMDFIP.SetParameter("FileExportDirectory", txtImportPath.Text, True)
                ' GenerateScript yields text that is appended to the batch rather than executed.
                ' Every statement in this block is collected the same way.
                Str.AppendLine(oCmdMDFIP.GenerateScript(oCmdMDFIP.SQL))

                'Create New Code
                'SMF BRAND IMPORT
                If chkIsBrand.CheckState = Windows.Forms.CheckState.Checked Then
                    ' Brand file format. The master statement for StockBrandFormatMID is paired
                    ' with a delete of that format's field rows, so saving again replaces the
                    ' field list instead of adding to it.
                    Dim oCmd1BRAND As New SmartCommand(oScriptGenerator.GenerateFileFormatMInsertScript & " ; Delete AcFileFormatD Where AcFileFormatMID=@AcFileFormatMID#s")
                    oCmd1BRAND.SetParameter("AcFileFormatMID", Me.StockBrandFormatMID, True)
                    oCmd1BRAND.SetParameter("FormatAction", "IMPORT", True)
                    oCmd1BRAND.SetParameter("KeyFields", strBrandKEYFIELDs, True)
                    oCmd1BRAND.SetParameter("FormatFileName", Me.txtImportBrandFileName.Text, True)
                    ' FormatQuery is an Exec of the brand procedure with one parameter per
                    ' selected row, each named by its FileFieldColumn, which was already filled in
                    ' when empty. The space after the procedure name separates it from the first
                    ' parameter.
                    Dim strQuery As String = "Exec " & Me.StockBrandProcedureName & " "
                    For Each dtrow As DataRow In drBrand
                        ' Only datetime columns get the #t suffix; nvarchar and every other
                        ' DATA_TYPE get #s. For example, rows (BrandCode, nvarchar), (CreatedOn,
                        ' datetime) and (Rank, int) append "@BrandCode#s,@CreatedOn#t,@Rank#s,"
                        ' after the procedure name.
                        If dtrow.Item("DATA_TYPE").ToString = "nvarchar" Then
                            strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                        Else
                            If dtrow.Item("DATA_TYPE").ToString = "datetime" Then
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#t,"
                            Else
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                            End If
                        End If
                    Next
                    ' Drops the comma left behind by the last parameter.
                    If strQuery.Chars(strQuery.Length - 1) = "," Then
                        strQuery = strQuery.Remove(strQuery.Length - 1)
                    End If
                    oCmd1BRAND.SetParameter("FormatQuery", strQuery, True)
                    ' Every format saved here uses the same template file name and an empty sheet
                    ' name. Only the format ID, key fields, file name and query differ between
                    ' options.
                    oCmd1BRAND.SetParameter("FormatTemplateFileName", "Generic Reports.template.xls", True)
                    oCmd1BRAND.SetParameter("FormatSheetName", "", True)
                    Str.AppendLine(oCmd1BRAND.GenerateScript(oCmd1BRAND.SQL))

                    ' Field rows are numbered from 1 in the order of the selected rows, so each
                    ' FileFieldSequence matches that field's position in FormatQuery and
                    ' KeyFields. For example, three brand rows get sequences 1, 2 and 3. The
                    ' FileFieldColumn stored here is the filled-in value, which can differ from
                    ' the one captured in KeyFields.
                    intSequence = 1
                    For Each dtrow As DataRow In drBrand
                        cmd = New SmartCommand(oScriptGenerator.GenerateFileFormatDInsertScript)
                        cmd.SetParameter("AcFileFormatMID", Me.StockBrandFormatMID, True)
                        cmd.SetParameter("FileFieldName", dtrow.Item("FileFieldName").ToString, True)
                        cmd.SetParameter("FileFieldColumn", dtrow.Item("FileFieldColumn").ToString, True)
                        ' FileFieldSequence is the only parameter set without the True argument.
                        ' intSequence is shared by every block and is reset to 1 before each one.
                        cmd.SetParameter("FileFieldSequence", intSequence)
                        intSequence = intSequence + 1
                        Str.AppendLine(cmd.GenerateScript(cmd.SQL))
                    Next
                End If

                'SMF : Group IMPORT
                If chkIsGroup.CheckState = Windows.Forms.CheckState.Checked Then
                    ' Group file format. It has the same statements as brand, keyed by
                    ' StockGroupFormatMID, with strGroupKEYFIELDs and the group file name.
                    Dim oCmd1GROUP As New SmartCommand(oScriptGenerator.GenerateFileFormatMInsertScript & " ; Delete AcFileFormatD Where AcFileFormatMID=@AcFileFormatMID#s")
                    oCmd1GROUP.SetParameter("AcFileFormatMID", Me.StockGroupFormatMID, True)
                    oCmd1GROUP.SetParameter("FormatAction", "IMPORT", True)
                    oCmd1GROUP.SetParameter("KeyFields", strGroupKEYFIELDs, True)
                    oCmd1GROUP.SetParameter("FormatFileName", Me.txtImportGroupFileName.Text, True)
                    Dim strQuery As String = "Exec " & Me.StockGroupProcedureName & " "
                    For Each dtrow As DataRow In drGroup
                        If dtrow.Item("DATA_TYPE").ToString = "nvarchar" Then
                            strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                        Else
                            If dtrow.Item("DATA_TYPE").ToString = "datetime" Then
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#t,"
                            Else
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                            End If
                        End If
                    Next
                    If strQuery.Chars(strQuery.Length - 1) = "," Then
                        strQuery = strQuery.Remove(strQuery.Length - 1)
                    End If
                    oCmd1GROUP.SetParameter("FormatQuery", strQuery, True)
                    oCmd1GROUP.SetParameter("FormatTemplateFileName", "Generic Reports.template.xls", True)
                    oCmd1GROUP.SetParameter("FormatSheetName", "", True)
                    Str.AppendLine(oCmd1GROUP.GenerateScript(oCmd1GROUP.SQL))

                    ' Resetting to 1 keeps the group field numbering independent of the brand
                    ' block above.
                    intSequence = 1
                    For Each dtrow As DataRow In drGroup
                        cmd = New SmartCommand(oScriptGenerator.GenerateFileFormatDInsertScript)
                        cmd.SetParameter("AcFileFormatMID", Me.StockGroupFormatMID, True)
                        cmd.SetParameter("FileFieldName", dtrow.Item("FileFieldName").ToString, True)
                        cmd.SetParameter("FileFieldColumn", dtrow.Item("FileFieldColumn").ToString, True)
                        cmd.SetParameter("FileFieldSequence", intSequence)
                        intSequence = intSequence + 1
                        Str.AppendLine(cmd.GenerateScript(cmd.SQL))
                    Next
                End If

                'SMF : Category IMPORT
                If chkIsCategory.CheckState = Windows.Forms.CheckState.Checked Then
                    ' Category file format, keyed by StockCategoryFormatMID, with its field rows
                    ' deleted and rewritten.
                    Dim oCmd1CATEGORY As New SmartCommand(oScriptGenerator.GenerateFileFormatMInsertScript & " ; Delete AcFileFormatD Where AcFileFormatMID=@AcFileFormatMID#s")
                    oCmd1CATEGORY.SetParameter("AcFileFormatMID", Me.StockCategoryFormatMID, True)
                    oCmd1CATEGORY.SetParameter("FormatAction", "IMPORT", True)
                    oCmd1CATEGORY.SetParameter("KeyFields", strCategoryKEYFIELDs, True)
                    oCmd1CATEGORY.SetParameter("FormatFileName", Me.txtImportCategoryFileName.Text, True)
                    Dim strQuery As String = "Exec " & Me.StockCategoryProcedureName & " "
                    For Each dtrow As DataRow In drCategory
                        If dtrow.Item("DATA_TYPE").ToString = "nvarchar" Then
                            strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                        Else
                            If dtrow.Item("DATA_TYPE").ToString = "datetime" Then
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#t,"
                            Else
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                            End If
                        End If
                    Next
                    If strQuery.Chars(strQuery.Length - 1) = "," Then
                        strQuery = strQuery.Remove(strQuery.Length - 1)
                    End If
                    oCmd1CATEGORY.SetParameter("FormatQuery", strQuery, True)
                    oCmd1CATEGORY.SetParameter("FormatTemplateFileName", "Generic Reports.template.xls", True)
                    oCmd1CATEGORY.SetParameter("FormatSheetName", "", True)
                    Str.AppendLine(oCmd1CATEGORY.GenerateScript(oCmd1CATEGORY.SQL))

                    intSequence = 1
                    For Each dtrow As DataRow In drCategory
                        cmd = New SmartCommand(oScriptGenerator.GenerateFileFormatDInsertScript)
                        cmd.SetParameter("AcFileFormatMID", Me.StockCategoryFormatMID, True)
                        cmd.SetParameter("FileFieldName", dtrow.Item("FileFieldName").ToString, True)
                        cmd.SetParameter("FileFieldColumn", dtrow.Item("FileFieldColumn").ToString, True)
                        cmd.SetParameter("FileFieldSequence", intSequence)
                        intSequence = intSequence + 1
                        Str.AppendLine(cmd.GenerateScript(cmd.SQL))
                    Next
                End If

                'SMF : Color IMPORT
                If chkIsColor.CheckState = Windows.Forms.CheckState.Checked Then
                    ' Color file format, keyed by StockColorFormatMID.
                    Dim oCmd1COLOR As New SmartCommand(oScriptGenerator.GenerateFileFormatMInsertScript & " ; Delete AcFileFormatD Where AcFileFormatMID=@AcFileFormatMID#s")
                    oCmd1COLOR.SetParameter("AcFileFormatMID", Me.StockColorFormatMID, True)
                    oCmd1COLOR.SetParameter("FormatAction", "IMPORT", True)
                    oCmd1COLOR.SetParameter("KeyFields", strColorKEYFIELDs, True)
                    oCmd1COLOR.SetParameter("FormatFileName", Me.txtImportColorFileName.Text, True)
                    Dim strQuery As String = "Exec " & Me.StockColorProcedureName & " "
                    For Each dtrow As DataRow In drColor
                        If dtrow.Item("DATA_TYPE").ToString = "nvarchar" Then
                            strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                        Else
                            If dtrow.Item("DATA_TYPE").ToString = "datetime" Then
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#t,"
                            Else
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                            End If
                        End If
                    Next
                    If strQuery.Chars(strQuery.Length - 1) = "," Then
                        strQuery = strQuery.Remove(strQuery.Length - 1)
                    End If
                    oCmd1COLOR.SetParameter("FormatQuery", strQuery, True)
                    oCmd1COLOR.SetParameter("FormatTemplateFileName", "Generic Reports.template.xls", True)
                    oCmd1COLOR.SetParameter("FormatSheetName", "", True)
                    Str.AppendLine(oCmd1COLOR.GenerateScript(oCmd1COLOR.SQL))

                    intSequence = 1
                    For Each dtrow As DataRow In drColor
                        cmd = New SmartCommand(oScriptGenerator.GenerateFileFormatDInsertScript)
                        cmd.SetParameter("AcFileFormatMID", Me.StockColorFormatMID, True)
                        cmd.SetParameter("FileFieldName", dtrow.Item("FileFieldName").ToString, True)
                        cmd.SetParameter("FileFieldColumn", dtrow.Item("FileFieldColumn").ToString, True)
                        cmd.SetParameter("FileFieldSequence", intSequence)
                        intSequence = intSequence + 1
                        Str.AppendLine(cmd.GenerateScript(cmd.SQL))
                    Next
                End If

                'SMF : Size IMPORT
                If chkIsSize.CheckState = Windows.Forms.CheckState.Checked Then
                    ' Size file format, keyed by StockSizeFormatMID.
                    Dim oCmd1SIZE As New SmartCommand(oScriptGenerator.GenerateFileFormatMInsertScript & " ; Delete AcFileFormatD Where AcFileFormatMID=@AcFileFormatMID#s")
                    oCmd1SIZE.SetParameter("AcFileFormatMID", Me.StockSizeFormatMID, True)
                    oCmd1SIZE.SetParameter("FormatAction", "IMPORT", True)
                    oCmd1SIZE.SetParameter("KeyFields", strSizeKEYFIELDs, True)
                    oCmd1SIZE.SetParameter("FormatFileName", Me.txtImportSizeFileName.Text, True)
                    Dim strQuery As String = "Exec " & Me.StockSizeProcedureName & " "
                    For Each dtrow As DataRow In drSize
                        If dtrow.Item("DATA_TYPE").ToString = "nvarchar" Then
                            strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                        Else
                            If dtrow.Item("DATA_TYPE").ToString = "datetime" Then
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#t,"
                            Else
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                            End If
                        End If
                    Next
                    If strQuery.Chars(strQuery.Length - 1) = "," Then
                        strQuery = strQuery.Remove(strQuery.Length - 1)
                    End If
                    oCmd1SIZE.SetParameter("FormatQuery", strQuery, True)
                    oCmd1SIZE.SetParameter("FormatTemplateFileName", "Generic Reports.template.xls", True)
                    oCmd1SIZE.SetParameter("FormatSheetName", "", True)
                    Str.AppendLine(oCmd1SIZE.GenerateScript(oCmd1SIZE.SQL))

                    intSequence = 1
                    For Each dtrow As DataRow In drSize
                        cmd = New SmartCommand(oScriptGenerator.GenerateFileFormatDInsertScript)
                        cmd.SetParameter("AcFileFormatMID", Me.StockSizeFormatMID, True)
                        cmd.SetParameter("FileFieldName", dtrow.Item("FileFieldName").ToString, True)
                        cmd.SetParameter("FileFieldColumn", dtrow.Item("FileFieldColumn").ToString, True)
                        cmd.SetParameter("FileFieldSequence", intSequence)
                        intSequence = intSequence + 1
                        Str.AppendLine(cmd.GenerateScript(cmd.SQL))
                    Next
                End If

                'SMF : UD Group 1 IMPORT
                If chkIsUDGroup1.CheckState = Windows.Forms.CheckState.Checked Then
                    ' UD group 1 file format, keyed by StockUDGroup1FormatMID, with the same query
                    ' rules as brand.
                    Dim oCmd1UD1 As New SmartCommand(oScriptGenerator.GenerateFileFormatMInsertScript & " ; Delete AcFileFormatD Where AcFileFormatMID=@AcFileFormatMID#s")
                    oCmd1UD1.SetParameter("AcFileFormatMID", Me.StockUDGroup1FormatMID, True)
                    oCmd1UD1.SetParameter("FormatAction", "IMPORT", True)
                    oCmd1UD1.SetParameter("KeyFields", strUDGroup1KEYFIELDs, True)
                    oCmd1UD1.SetParameter("FormatFileName", Me.txtImportUDGroup1FileName.Text, True)
                    Dim strQuery As String = "Exec " & Me.StockUDGroup1ProcedureName & " "
                    For Each dtrow As DataRow In drUDGroup1
                        If dtrow.Item("DATA_TYPE").ToString = "nvarchar" Then
                            strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                        Else
                            If dtrow.Item("DATA_TYPE").ToString = "datetime" Then
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#t,"
                            Else
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                            End If
                        End If
                    Next
                    If strQuery.Chars(strQuery.Length - 1) = "," Then
                        strQuery = strQuery.Remove(strQuery.Length - 1)
                    End If
                    oCmd1UD1.SetParameter("FormatQuery", strQuery, True)
                    oCmd1UD1.SetParameter("FormatTemplateFileName", "Generic Reports.template.xls", True)
                    oCmd1UD1.SetParameter("FormatSheetName", "", True)
                    Str.AppendLine(oCmd1UD1.GenerateScript(oCmd1UD1.SQL))

                    intSequence = 1
                    For Each dtrow As DataRow In drUDGroup1
                        cmd = New SmartCommand(oScriptGenerator.GenerateFileFormatDInsertScript)
                        cmd.SetParameter("AcFileFormatMID", Me.StockUDGroup1FormatMID, True)
                        cmd.SetParameter("FileFieldName", dtrow.Item("FileFieldName").ToString, True)
                        cmd.SetParameter("FileFieldColumn", dtrow.Item("FileFieldColumn").ToString, True)
                        cmd.SetParameter("FileFieldSequence", intSequence)
                        intSequence = intSequence + 1
                        Str.AppendLine(cmd.GenerateScript(cmd.SQL))
                    Next
                End If

                'SMF : UD Group 2 IMPORT
                If chkIsUDGroup2.CheckState = Windows.Forms.CheckState.Checked Then
                    ' UD group 2 file format, keyed by StockUDGroup2FormatMID.
                    Dim oCmd1UD2 As New SmartCommand(oScriptGenerator.GenerateFileFormatMInsertScript & " ; Delete AcFileFormatD Where AcFileFormatMID=@AcFileFormatMID#s")
                    oCmd1UD2.SetParameter("AcFileFormatMID", Me.StockUDGroup2FormatMID, True)
                    oCmd1UD2.SetParameter("FormatAction", "IMPORT", True)
                    oCmd1UD2.SetParameter("KeyFields", strUDGroup2KEYFIELDs, True)
                    oCmd1UD2.SetParameter("FormatFileName", Me.txtImportUDGroup2FileName.Text, True)
                    Dim strQuery As String = "Exec " & Me.StockUDGroup2ProcedureName & " "
                    For Each dtrow As DataRow In drUDGroup2
                        If dtrow.Item("DATA_TYPE").ToString = "nvarchar" Then
                            strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                        Else
                            If dtrow.Item("DATA_TYPE").ToString = "datetime" Then
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#t,"
                            Else
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                            End If
                        End If
                    Next
                    If strQuery.Chars(strQuery.Length - 1) = "," Then
                        strQuery = strQuery.Remove(strQuery.Length - 1)
                    End If
                    oCmd1UD2.SetParameter("FormatQuery", strQuery, True)
                    oCmd1UD2.SetParameter("FormatTemplateFileName", "Generic Reports.template.xls", True)
                    oCmd1UD2.SetParameter("FormatSheetName", "", True)
                    Str.AppendLine(oCmd1UD2.GenerateScript(oCmd1UD2.SQL))

                    intSequence = 1
                    For Each dtrow As DataRow In drUDGroup2
                        cmd = New SmartCommand(oScriptGenerator.GenerateFileFormatDInsertScript)
                        cmd.SetParameter("AcFileFormatMID", Me.StockUDGroup2FormatMID, True)
                        cmd.SetParameter("FileFieldName", dtrow.Item("FileFieldName").ToString, True)
                        cmd.SetParameter("FileFieldColumn", dtrow.Item("FileFieldColumn").ToString, True)
                        cmd.SetParameter("FileFieldSequence", intSequence)
                        intSequence = intSequence + 1
                        Str.AppendLine(cmd.GenerateScript(cmd.SQL))
                    Next
                End If

                'SMF : UD Group 3 IMPORT
                If chkIsUDGroup3.CheckState = Windows.Forms.CheckState.Checked Then
                    ' UD group 3 file format, keyed by StockUDGroup3FormatMID. It is the last
                    ' grouping format before the stock master.
                    Dim oCmd1UD3 As New SmartCommand(oScriptGenerator.GenerateFileFormatMInsertScript & " ; Delete AcFileFormatD Where AcFileFormatMID=@AcFileFormatMID#s")
                    oCmd1UD3.SetParameter("AcFileFormatMID", Me.StockUDGroup3FormatMID, True)
                    oCmd1UD3.SetParameter("FormatAction", "IMPORT", True)
                    oCmd1UD3.SetParameter("KeyFields", strUDGroup3KEYFIELDs, True)
                    oCmd1UD3.SetParameter("FormatFileName", Me.txtImportUDGroup3FileName.Text, True)
                    Dim strQuery As String = "Exec " & Me.StockUDGroup3ProcedureName & " "
                    For Each dtrow As DataRow In drUDGroup3
                        If dtrow.Item("DATA_TYPE").ToString = "nvarchar" Then
                            strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                        Else
                            If dtrow.Item("DATA_TYPE").ToString = "datetime" Then
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#t,"
                            Else
                                strQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                            End If
                        End If
                    Next
                    If strQuery.Chars(strQuery.Length - 1) = "," Then
                        strQuery = strQuery.Remove(strQuery.Length - 1)
                    End If
                    oCmd1UD3.SetParameter("FormatQuery", strQuery, True)
                    oCmd1UD3.SetParameter("FormatTemplateFileName", "Generic Reports.template.xls", True)
                    oCmd1UD3.SetParameter("FormatSheetName", "", True)
                    Str.AppendLine(oCmd1UD3.GenerateScript(oCmd1UD3.SQL))

                    intSequence = 1
                    For Each dtrow As DataRow In drUDGroup3
                        cmd = New SmartCommand(oScriptGenerator.GenerateFileFormatDInsertScript)
                        cmd.SetParameter("AcFileFormatMID", Me.StockUDGroup3FormatMID, True)
                        cmd.SetParameter("FileFieldName", dtrow.Item("FileFieldName").ToString, True)
                        cmd.SetParameter("FileFieldColumn", dtrow.Item("FileFieldColumn").ToString, True)
                        cmd.SetParameter("FileFieldSequence", intSequence)
                        intSequence = intSequence + 1
                        Str.AppendLine(cmd.GenerateScript(cmd.SQL))
                    Next
                End If

                'SMF : Master
                Dim oCmd1 As New SmartCommand(oScriptGenerator.GenerateFileFormatMInsertScript & " ; Delete AcFileFormatD Where AcFileFormatMID=@AcFileFormatMID#s")
                ' The stock master format is written on every save, after the grouping formats and
                ' before POS price. It uses strKEYFIELDs, which was built whatever the checkboxes
                ' say.
                oCmd1.SetParameter("AcFileFormatMID", Me.StockMasterFormatMID, True)
                oCmd1.SetParameter("FormatAction", "IMPORT", True)
                oCmd1.SetParameter("KeyFields", strKEYFIELDs, True)
                oCmd1.SetParameter("FormatFileName", Me.txtImportStockFileName.Text, True)
                ' strQuery1 applies the same #s/#t rule to the stock rows. For example, StockCode
                ' as nvarchar and LastCost as decimal give "@StockCode#s,@LastCost#s".
                Dim strQuery1 As String = "Exec " & Me.StockProcedureName & " "
                For Each dtrow As DataRow In drStock
                    If dtrow.Item("DATA_TYPE").ToString = "nvarchar" Then
                        strQuery1 &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                    Else
                        If dtrow.Item("DATA_TYPE").ToString = "datetime" Then
                            strQuery1 &= "@" & dtrow.Item("FileFieldColumn").ToString & "#t,"
                        Else
                            strQuery1 &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                        End If
                    End If
                Next
                If strQuery1.Chars(strQuery1.Length - 1) = "," Then
                    strQuery1 = strQuery1.Remove(strQuery1.Length - 1)
                End If
                oCmd1.SetParameter("FormatQuery", strQuery1, True)
                oCmd1.SetParameter("FormatTemplateFileName", "Generic Reports.template.xls", True)
                oCmd1.SetParameter("FormatSheetName", "", True)
                Str.AppendLine(oCmd1.GenerateScript(oCmd1.SQL))

                ' The stock master field rows start again at 1, independent of any grouping format
                ' written before them.
                intSequence = 1
                For Each dtrow As DataRow In drStock
                    cmd = New SmartCommand(oScriptGenerator.GenerateFileFormatDInsertScript)
                    cmd.SetParameter("AcFileFormatMID", Me.StockMasterFormatMID, True)
                    cmd.SetParameter("FileFieldName", dtrow.Item("FileFieldName").ToString, True)
                    cmd.SetParameter("FileFieldColumn", dtrow.Item("FileFieldColumn").ToString, True)
                    cmd.SetParameter("FileFieldSequence", intSequence)
                    intSequence = intSequence + 1
                    Str.AppendLine(cmd.GenerateScript(cmd.SQL))
                Next


                'SMF : STOCK POS PRICE FFM
                If chkIsPOSPrice.CheckState = Windows.Forms.CheckState.Checked Then
                    ' The POS price format is built from the stock location rows and
                    ' strStockLocationKEYFIELDs. Both are filled only when POS price is ticked,
                    ' which this block also requires.
                    Dim oCmdIFIPStockPOSPriceFFM As New SmartCommand(oScriptGenerator.GenerateFileFormatMInsertScript & " ; Delete AcFileFormatD Where AcFileFormatMID=@AcFileFormatMID#s")
                    oCmdIFIPStockPOSPriceFFM.SetParameter("AcFileFormatMID", Me.StockPOSPriceFormatMID, True)
                    oCmdIFIPStockPOSPriceFFM.SetParameter("FormatAction", "IMPORT", True)
                    oCmdIFIPStockPOSPriceFFM.SetParameter("KeyFields", strStockLocationKEYFIELDs, True)
                    oCmdIFIPStockPOSPriceFFM.SetParameter("FormatFileName", Me.txtImportStockPOSPriceFileName.Text, True)
                    ' This query calls the POS price procedure recreated earlier, using the same
                    ' #s/#t suffix rule.
                    Dim strStockPOSPriceQuery As String = "Exec " & Me.StockPOSPriceProcedureName & " "
                    For Each dtrow As DataRow In drStockLocation
                        If dtrow.Item("DATA_TYPE").ToString = "nvarchar" Then
                            strStockPOSPriceQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                        Else
                            If dtrow.Item("DATA_TYPE").ToString = "datetime" Then
                                strStockPOSPriceQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#t,"
                            Else
                                strStockPOSPriceQuery &= "@" & dtrow.Item("FileFieldColumn").ToString & "#s,"
                            End If
                        End If
                    Next
                    If strStockPOSPriceQuery.Chars(strStockPOSPriceQuery.Length - 1) = "," Then
                        strStockPOSPriceQuery = strStockPOSPriceQuery.Remove(strStockPOSPriceQuery.Length - 1)
                    End If
                    oCmdIFIPStockPOSPriceFFM.SetParameter("FormatQuery", strStockPOSPriceQuery, True)
                    oCmdIFIPStockPOSPriceFFM.SetParameter("FormatTemplateFileName", "Generic Reports.template.xls", True)
                    oCmdIFIPStockPOSPriceFFM.SetParameter("FormatSheetName", "", True)
                    Str.AppendLine(oCmdIFIPStockPOSPriceFFM.GenerateScript(oCmdIFIPStockPOSPriceFFM.SQL))

                    ' POS price field rows are numbered from 1 in the order of the selected
                    ' location rows.
                    intSequence = 1
                    For Each dtrow As DataRow In drStockLocation
                        cmd = New SmartCommand(oScriptGenerator.GenerateFileFormatDInsertScript)
                        cmd.SetParameter("AcFileFormatMID", Me.StockPOSPriceFormatMID, True)
                        cmd.SetParameter("FileFieldName", dtrow.Item("FileFieldName").ToString, True)
                        cmd.SetParameter("FileFieldColumn", dtrow.Item("FileFieldColumn").ToString, True)
                        cmd.SetParameter("FileFieldSequence", intSequence)
                        intSequence = intSequence + 1
                        Str.AppendLine(cmd.GenerateScript(cmd.SQL))
                    Next
                End If

                'SMF : IFIP 
                Dim oCmdIFIP As SmartCommand
                ' The profile's detail list orders its formats: ticked grouping options first, in
                ' the fixed order brand, group, category, color, size, UD1, UD2, UD3, then the
                ' stock master, then POS price. intSequence counts only the formats actually
                ' added, so the numbers have no gaps. For example, with brand, size and POS price
                ' ticked: brand 1, size 2, master 3, POS price 4.
                intSequence = 1
                ' Each entry links StockIntegrateProfileID to one format ID. These rows replace
                ' the ones removed by the delete issued with the profile master statement.
                If chkIsBrand.CheckState = Windows.Forms.CheckState.Checked Then
                    oCmdIFIP = New SmartCommand(oScriptGenerator.GenerateFileIntegrateDInsertScript)
                    oCmdIFIP.SetParameter("AcFileIntegrateMID", Me.StockIntegrateProfileID, True)
                    oCmdIFIP.SetParameter("AcFileFormatMID", Me.StockBrandFormatMID, True)
                    oCmdIFIP.SetParameter("FileSequence", intSequence)
                    Str.AppendLine(oCmdIFIP.GenerateScript(oCmdIFIP.SQL))
                    intSequence = intSequence + 1
                End If

                If chkIsGroup.CheckState = Windows.Forms.CheckState.Checked Then
                    oCmdIFIP = New SmartCommand(oScriptGenerator.GenerateFileIntegrateDInsertScript)
                    oCmdIFIP.SetParameter("AcFileIntegrateMID", Me.StockIntegrateProfileID, True)
                    oCmdIFIP.SetParameter("AcFileFormatMID", Me.StockGroupFormatMID, True)
                    oCmdIFIP.SetParameter("FileSequence", intSequence)
                    Str.AppendLine(oCmdIFIP.GenerateScript(oCmdIFIP.SQL))
                    intSequence = intSequence + 1
                End If

                If chkIsCategory.CheckState = Windows.Forms.CheckState.Checked Then
                    oCmdIFIP = New SmartCommand(oScriptGenerator.GenerateFileIntegrateDInsertScript)
                    oCmdIFIP.SetParameter("AcFileIntegrateMID", Me.StockIntegrateProfileID, True)
                    oCmdIFIP.SetParameter("AcFileFormatMID", Me.StockCategoryFormatMID, True)
                    oCmdIFIP.SetParameter("FileSequence", intSequence)
                    Str.AppendLine(oCmdIFIP.GenerateScript(oCmdIFIP.SQL))
                    intSequence = intSequence + 1
                End If

                If chkIsColor.CheckState = Windows.Forms.CheckState.Checked Then
                    oCmdIFIP = New SmartCommand(oScriptGenerator.GenerateFileIntegrateDInsertScript)
                    oCmdIFIP.SetParameter("AcFileIntegrateMID", Me.StockIntegrateProfileID, True)
                    oCmdIFIP.SetParameter("AcFileFormatMID", Me.StockColorFormatMID, True)
                    oCmdIFIP.SetParameter("FileSequence", intSequence)
                    Str.AppendLine(oCmdIFIP.GenerateScript(oCmdIFIP.SQL))
                    intSequence = intSequence + 1
                End If

                If chkIsSize.CheckState = Windows.Forms.CheckState.Checked Then
                    oCmdIFIP = New SmartCommand(oScriptGenerator.GenerateFileIntegrateDInsertScript)
                    oCmdIFIP.SetParameter("AcFileIntegrateMID", Me.StockIntegrateProfileID, True)
                    oCmdIFIP.SetParameter("AcFileFormatMID", Me.StockSizeFormatMID, True)
                    oCmdIFIP.SetParameter("FileSequence", intSequence)
                    Str.AppendLine(oCmdIFIP.GenerateScript(oCmdIFIP.SQL))
                    intSequence = intSequence + 1
                End If

                If chkIsUDGroup1.CheckState = Windows.Forms.CheckState.Checked Then
                    oCmdIFIP = New SmartCommand(oScriptGenerator.GenerateFileIntegrateDInsertScript)
                    oCmdIFIP.SetParameter("AcFileIntegrateMID", Me.StockIntegrateProfileID, True)
                    oCmdIFIP.SetParameter("AcFileFormatMID", Me.StockUDGroup1FormatMID, True)
                    oCmdIFIP.SetParameter("FileSequence", intSequence)
                    Str.AppendLine(oCmdIFIP.GenerateScript(oCmdIFIP.SQL))
                    intSequence = intSequence + 1
                End If

                If chkIsUDGroup2.CheckState = Windows.Forms.CheckState.Checked Then
                    oCmdIFIP = New SmartCommand(oScriptGenerator.GenerateFileIntegrateDInsertScript)
                    oCmdIFIP.SetParameter("AcFileIntegrateMID", Me.StockIntegrateProfileID, True)
                    oCmdIFIP.SetParameter("AcFileFormatMID", Me.StockUDGroup2FormatMID, True)
                    oCmdIFIP.SetParameter("FileSequence", intSequence)
                    Str.AppendLine(oCmdIFIP.GenerateScript(oCmdIFIP.SQL))
                    intSequence = intSequence + 1
                End If

                If chkIsUDGroup3.CheckState = Windows.Forms.CheckState.Checked Then
                    oCmdIFIP = New SmartCommand(oScriptGenerator.GenerateFileIntegrateDInsertScript)
                    oCmdIFIP.SetParameter("AcFileIntegrateMID", Me.StockIntegrateProfileID, True)
                    oCmdIFIP.SetParameter("AcFileFormatMID", Me.StockUDGroup3FormatMID, True)
                    oCmdIFIP.SetParameter("FileSequence", intSequence)
                    Str.AppendLine(oCmdIFIP.GenerateScript(oCmdIFIP.SQL))
                    intSequence = intSequence + 1
                End If

                ' The master's FileSequence is one more than the number of ticked grouping
                ' options: 1 when none are ticked, 9 when all eight are.
                Dim oCmdIFIPMaster As New SmartCommand(oScriptGenerator.GenerateFileIntegrateDInsertScript)
                oCmdIFIPMaster.SetParameter("AcFileIntegrateMID", Me.StockIntegrateProfileID, True)
                oCmdIFIPMaster.SetParameter("AcFileFormatMID", Me.StockMasterFormatMID, True)
                oCmdIFIPMaster.SetParameter("FileSequence", intSequence)
                Str.AppendLine(oCmdIFIPMaster.GenerateScript(oCmdIFIPMaster.SQL))
                ' The increment puts POS price, if ticked, right after the master.
                intSequence = intSequence + 1

                If chkIsPOSPrice.CheckState = Windows.Forms.CheckState.Checked Then
                    Dim oCmdIFIPStockPOSPrice As New SmartCommand(oScriptGenerator.GenerateFileIntegrateDInsertScript)
                    oCmdIFIPStockPOSPrice.SetParameter("AcFileIntegrateMID", Me.StockIntegrateProfileID, True)
                    oCmdIFIPStockPOSPrice.SetParameter("AcFileFormatMID", Me.StockPOSPriceFormatMID, True)
                    oCmdIFIPStockPOSPrice.SetParameter("FileSequence", intSequence)
                    Str.AppendLine(oCmdIFIPStockPOSPrice.GenerateScript(oCmdIFIPStockPOSPrice.SQL))
                End If

                ' COMMIT closes the transaction opened at the top of the batch.
                Str.AppendLine("COMMIT")
                ' The whole batch goes to the database as one command. Any error it records lands
                ' in the same oErrMsgList that is checked next.
                Dim oCmd As New SmartCommand(Str.ToString)
                oCmd.ExecuteNonQueryCommand(oErrMsgList)
            End If

            ' A non-empty list can hold errors from the procedure phase or from the batch phase.
            ' The collected text is shown on a new line below the summary message.
            If oErrMsgList.Count > 0 Then
                SmartWaitProgress.Instance.ProgressHide()
                MessageBox.Show("Error saving import setting." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & oErrMsgList.Text, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' The success message appears only when no command recorded an error.
                SmartWaitProgress.Instance.ProgressHide()
                MessageBox.Show("Import Setting save completed.", "Save", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' Exceptions end up here, such as a grid DataSource that is not a DataView or an empty
            ' selected-row list for a ticked option. ex.ToString puts the exception type, message
            ' and stack trace into the dialog.
            SmartWaitProgress.Instance.ProgressHide()
            MessageBox.Show("Error saving import setting." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
