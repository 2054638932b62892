' Lets the user pick a company, set up sales export files, save the resulting integration profile
' to the database, and produce a sample sales master workbook. Choosing a company derives the
' profile, format and object IDs into form fields. The save and the sample export read those
' fields later, and both refuse to run while txtExportID is empty. Saving turns the grid rows
' marked IsUse='Y' into key strings and select queries, then sends one transactional script that
' stores a profile, one format per enabled file, and links in a fixed sequence. The sample export
' runs the master query, fills a report template through DoExportSample, and can rename the first
' sheet, with '*' placeholders in names expanded to the current time by FileNameFormat.
Imports SmartAccLibrary.ARAPAdapter
Imports SmartAccLibrary.FormFactory
Imports SmartAccLibrary
Imports System.IO
Imports System.Text
Imports SmartIMSFileIntegration.SmartIntegration

Partial Public Class int20042ExportSetting
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The checks run in order, and the first failure stops the save with a message. The detail and
    ''' payment files are validated only when their boxes are checked, while the master file is
    ''' always validated. Nothing reaches the database until the user confirms and PerformLogin
    ''' succeeds.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Try
            If txtExportID.Text = String.Empty Then
                MessageBox.Show("Please select a company first", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Directory.Exists returns False for an empty string, so past this check the path has
            ' at least one character and the last-character index below stays in range.
            If Not Directory.Exists(txtExportPath.Text) Then
                MessageBox.Show("The export path does not exists.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' The backslash is written back into the text box, so the stored directories end with
            ' "\". For example, "C:\Exports" becomes "C:\Exports\".
            If Not txtExportPath.Text.ToString().Chars(txtExportPath.Text.Length - 1) = "\" Then  'Add "\" if user key is not
                txtExportPath.Text = txtExportPath.Text & "\"
            End If

            If chkIsSalesDetail.CheckState = CheckState.Checked Then
                If Not ValidateSalesDetailFile() Then Exit Sub
            End If

            If chkIsSalesPayment.CheckState = CheckState.Checked Then
                If Not ValidateSalesPaymentFile() Then Exit Sub
            End If

            If ValidateSalesMasterFile() Then
                If MessageBox.Show("Are you sure you want to save the export setting?", "Save Setting", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    If PerformLogin() Then
                        SmartWaitProgress.Instance.ProgressShow("Saving...")

                        Dim scriptGen As New SmartScriptGenerator()
                        Dim errList As New SmartAccErrMsgList()
                        Dim dv As DataView = Me.gvSalesMaster.DataSource
                        ' The grid's table is copied, so the filtered rows handed to the script
                        ' generator come from a snapshot rather than the grid's own table.
                        Dim dt As DataTable = dv.Table.Copy()
                        Dim dr() As DataRow
                        ' Only rows whose IsUse is exactly 'Y' become key fields and query
                        ' columns.
                        dr = dt.Select("IsUse='Y'")

                        Dim key As String = String.Empty
                        For Each it As DataRow In dr
                            ' Each used row adds "name;column,". Rows DocNo/A and Amount/B give
                            ' "DocNo;A,Amount;B," before the trailing comma is trimmed. With no
                            ' used rows the key stays empty.
                            key = key & it("FileFieldName").ToString & ";" & it("FileFieldColumn").ToString & ","
                        Next
                        If key.Length > 0 AndAlso key.Chars(key.Length - 1) = "," Then
                            key = key.Remove(key.Length - 1)
                        End If


                        Dim dvDetail As DataView = Me.gvSalesDetail.DataSource
                        Dim dtDetail As DataTable = dvDetail.Table.Copy()
                        Dim drDetail() As DataRow
                        ' Detail and payment rows are collected even when their boxes are
                        ' unchecked, but the results are read only inside the checked branches
                        ' further down.
                        drDetail = dtDetail.Select("IsUse='Y'")

                        Dim keyDetail As String = String.Empty
                        For Each it As DataRow In drDetail
                            keyDetail = keyDetail & it("FileFieldName").ToString & ";" & it("FileFieldColumn").ToString & ","
                        Next

                        If keyDetail.Length > 0 AndAlso keyDetail.Chars(keyDetail.Length - 1) = "," Then
                            keyDetail = keyDetail.Remove(keyDetail.Length - 1)
                        End If

                        Dim dvPayment As DataView = Me.gvSalesPayment.DataSource
                        Dim dtPayment As DataTable = dvPayment.Table.Copy()
                        Dim drPayment() As DataRow
                        drPayment = dtPayment.Select("IsUse='Y'")

                        Dim keyPayment As String = String.Empty
                        For Each it As DataRow In drPayment
                            keyPayment = keyPayment & it("FileFieldName").ToString & ";" & it("FileFieldColumn").ToString & ","
                        Next
                        If keyPayment.Length > 0 AndAlso keyPayment.Chars(keyPayment.Length - 1) = "," Then
                            keyPayment = keyPayment.Remove(keyPayment.Length - 1)
                        End If

                        '------------------------Start perform sql script------------------------------

                        'Insert AcFileIntegrateM
                        'Insert AcFileFormatM
                        'Insert AcFileFormatD
                        'Insert AcFileIntegrateD
                        Dim sql As New StringBuilder()
                        ' SET XACT_ABORT ON makes any runtime error roll back the whole
                        ' transaction, so the profile, its formats and its links are saved
                        ' together or not at all. NOCOUNT suppresses row-count messages from the
                        ' batch.
                        sql.AppendLine("SET NOCOUNT ON")
                        sql.AppendLine("SET XACT_ABORT ON")
                        sql.AppendLine("BEGIN TRAN")

                        ' The appended delete clears every AcFileIntegrateD link of this profile.
                        ' After the inserts further down, only links for the files checked now
                        ' remain.
                        Dim cmdInsertAcFileIntegrateM As New SmartCommand(scriptGen.GenerateFileIntegrateMInsertScript() + " ; Delete AcFileIntegrateD Where AcFileIntegrateMID=@AcFileIntegrateMID#s")
                        cmdInsertAcFileIntegrateM.SetParameter("AcFileIntegrateMID", SalesIntegrateProfileID, True)
                        cmdInsertAcFileIntegrateM.SetParameter("Active", "Y", True)
                        ' The same chosen folder is stored as both the import and the export
                        ' directory of the profile.
                        cmdInsertAcFileIntegrateM.SetParameter("FileImportDirectory", Me.txtExportPath.Text, True)
                        cmdInsertAcFileIntegrateM.SetParameter("FileExportDirectory", Me.txtExportPath.Text, True)
                        sql.AppendLine(cmdInsertAcFileIntegrateM.GenerateScript(cmdInsertAcFileIntegrateM.SQL))

                        ' The appended delete removes the AcFileFormatD rows of this format ID
                        ' before the format is written.
                        Dim cmdInsertAcFileFormatM As New SmartCommand(scriptGen.GenerateFileFormatMInsertScript() + " ; Delete AcFileFormatD Where AcFileFormatMID=@AcFileFormatMID#s")
                        cmdInsertAcFileFormatM.SetParameter("AcFileFormatMID", SalesMasterFormatMID, True)
                        cmdInsertAcFileFormatM.SetParameter("FormatAction", "EXPORT", True)
                        cmdInsertAcFileFormatM.SetParameter("KeyFields", key, True)
                        cmdInsertAcFileFormatM.SetParameter("FormatFileName", Me.txtExportSalesMasterFile.Text, True)


                        ' The third argument is True exactly when the master is the last file in
                        ' the sequence, meaning neither detail nor payment is checked. The detail
                        ' query gets True when payment is off, and payment, which is always last,
                        ' gets True. The second argument is False here and True in the sample
                        ' export.
                        Dim cmdSelectSalesMaster As New SmartCommand(scriptGen.GenerateSalesMasterSelectScript(dr, False, Me.chkIsSalesDetail.CheckState = Windows.Forms.CheckState.Unchecked And Me.chkIsSalesPayment.CheckState = Windows.Forms.CheckState.Unchecked))
                        cmdSelectSalesMaster.SetParameter("AcCompanyID", Me.cboAcCompany.Text, True)
                        cmdSelectSalesMaster.SetParameter("AcObjectID", AcObjectID, True)

                        ' The select is not executed here. Its script text, rendered with its
                        ' parameters, is stored as FormatQuery in the format row.
                        cmdInsertAcFileFormatM.SetParameter("FormatQuery", cmdSelectSalesMaster.GenerateScript(cmdSelectSalesMaster.SQL), True)

                        ' GetFileNameExtension lowercases the text after the last dot, so
                        ' "SalesMaster*.XLS" picks the xls template. Every other extension, xlsx
                        ' included, falls to the xlsx template.
                        If GetFileNameExtension(txtExportSalesMasterFile.Text) = "xls" Then
                            cmdInsertAcFileFormatM.SetParameter("FormatTemplateFileName", "Generic Reports.template.xls", True)
                        Else
                            cmdInsertAcFileFormatM.SetParameter("FormatTemplateFileName", "Generic Reports.template.xlsx", True)
                        End If
                        cmdInsertAcFileFormatM.SetParameter("FormatSheetName", txtSalesMasterSheetName.Text, True)

                        sql.AppendLine(cmdInsertAcFileFormatM.GenerateScript(cmdInsertAcFileFormatM.SQL))

                        If chkIsSalesDetail.CheckState = Windows.Forms.CheckState.Checked Then
                            ' This has the same shape as the master format but is keyed by
                            ' SalesDetailFormatMID. The format and its link are added only while
                            ' the detail box is checked.
                            Dim cmdInsertAcFileFormatMSalesDetail As New SmartCommand(scriptGen.GenerateFileFormatMInsertScript() + " ; Delete AcFileFormatD Where AcFileFormatMID=@AcFileFormatMID#s")
                            cmdInsertAcFileFormatMSalesDetail.SetParameter("AcFileFormatMID", SalesDetailFormatMID, True)
                            cmdInsertAcFileFormatMSalesDetail.SetParameter("FormatAction", "EXPORT", True)
                            cmdInsertAcFileFormatMSalesDetail.SetParameter("KeyFields", keyDetail, True)
                            cmdInsertAcFileFormatMSalesDetail.SetParameter("FormatFileName", Me.txtExportSalesDetailFile.Text, True)

                            Dim cmdSelectSalesSalesDetail As New SmartCommand(scriptGen.GenerateSalesDetailSelectScript(drDetail, False, Me.chkIsSalesPayment.CheckState = Windows.Forms.CheckState.Unchecked))
                            cmdSelectSalesSalesDetail.SetParameter("AcCompanyID", Me.cboAcCompany.Text, True)
                            cmdSelectSalesSalesDetail.SetParameter("AcObjectID", AcObjectID, True)

                            cmdInsertAcFileFormatMSalesDetail.SetParameter("FormatQuery", cmdSelectSalesSalesDetail.GenerateScript(cmdSelectSalesSalesDetail.SQL), True)

                            If GetFileNameExtension(txtExportSalesDetailFile.Text) = "xls" Then
                                cmdInsertAcFileFormatMSalesDetail.SetParameter("FormatTemplateFileName", "Generic Reports.template.xls", True)
                            Else
                                cmdInsertAcFileFormatMSalesDetail.SetParameter("FormatTemplateFileName", "Generic Reports.template.xlsx", True)
                            End If
                            cmdInsertAcFileFormatMSalesDetail.SetParameter("FormatSheetName", txtSalesDetailSheetName.Text, True)

                            sql.AppendLine(cmdInsertAcFileFormatMSalesDetail.GenerateScript(cmdInsertAcFileFormatMSalesDetail.SQL))

                        End If

                        If chkIsSalesPayment.CheckState = Windows.Forms.CheckState.Checked Then
                            ' This is the payment counterpart, keyed by SalesPaymentFormatMID and
                            ' added only when the payment box is checked.
                            Dim cmdInsertAcFileFormatMSalesPayment As New SmartCommand(scriptGen.GenerateFileFormatMInsertScript() + " ; Delete AcFileFormatD Where AcFileFormatMID=@AcFileFormatMID#s")
                            cmdInsertAcFileFormatMSalesPayment.SetParameter("AcFileFormatMID", SalesPaymentFormatMID, True)
                            cmdInsertAcFileFormatMSalesPayment.SetParameter("FormatAction", "EXPORT", True)
                            cmdInsertAcFileFormatMSalesPayment.SetParameter("KeyFields", keyPayment, True)
                            cmdInsertAcFileFormatMSalesPayment.SetParameter("FormatFileName", Me.txtExportSalesPaymentFile.Text, True)

                            Dim cmdSelectSalesSalesPayment As New SmartCommand(scriptGen.GenerateSalesPaymentSelectScript(drPayment, False, True))
                            cmdSelectSalesSalesPayment.SetParameter("AcCompanyID", Me.cboAcCompany.Text, True)
                            cmdSelectSalesSalesPayment.SetParameter("AcObjectID", AcObjectID, True)

                            cmdInsertAcFileFormatMSalesPayment.SetParameter("FormatQuery", cmdSelectSalesSalesPayment.GenerateScript(cmdSelectSalesSalesPayment.SQL), True)

                            If GetFileNameExtension(txtExportSalesPaymentFile.Text) = "xls" Then
                                cmdInsertAcFileFormatMSalesPayment.SetParameter("FormatTemplateFileName", "Generic Reports.template.xls", True)
                            Else
                                cmdInsertAcFileFormatMSalesPayment.SetParameter("FormatTemplateFileName", "Generic Reports.template.xlsx", True)
                            End If
                            cmdInsertAcFileFormatMSalesPayment.SetParameter("FormatSheetName", txtSalesPaymentSheetName.Text, True)

                            sql.AppendLine(cmdInsertAcFileFormatMSalesPayment.GenerateScript(cmdInsertAcFileFormatMSalesPayment.SQL))

                        End If


                        Dim cmdInsertAcFileIntegrateDSales As New SmartCommand(scriptGen.GenerateFileIntegrateDInsertScript())
                        cmdInsertAcFileIntegrateDSales.SetParameter("AcFileIntegrateMID", SalesIntegrateProfileID, True)
                        cmdInsertAcFileIntegrateDSales.SetParameter("AcFileFormatMID", SalesMasterFormatMID, True)
                        ' Sequence numbers are fixed per file and not renumbered, so master plus
                        ' payment alone are stored as 1 and 3.
                        cmdInsertAcFileIntegrateDSales.SetParameter("FileSequence", "1", True)
                        sql.AppendLine(cmdInsertAcFileIntegrateDSales.GenerateScript(cmdInsertAcFileIntegrateDSales.SQL))

                        If chkIsSalesDetail.CheckState = Windows.Forms.CheckState.Checked Then
                            Dim cmdInsertAcFileIntegrateDSalesDetail As New SmartCommand(scriptGen.GenerateFileIntegrateDInsertScript())
                            cmdInsertAcFileIntegrateDSalesDetail.SetParameter("AcFileIntegrateMID", SalesIntegrateProfileID, True)
                            cmdInsertAcFileIntegrateDSalesDetail.SetParameter("AcFileFormatMID", SalesDetailFormatMID, True)
                            cmdInsertAcFileIntegrateDSalesDetail.SetParameter("FileSequence", "2", True)
                            sql.AppendLine(cmdInsertAcFileIntegrateDSalesDetail.GenerateScript(cmdInsertAcFileIntegrateDSalesDetail.SQL))
                        End If

                        If chkIsSalesPayment.CheckState = Windows.Forms.CheckState.Checked Then
                            Dim cmdInsertAcFileIntegrateDSalesPayment As New SmartCommand(scriptGen.GenerateFileIntegrateDInsertScript())
                            cmdInsertAcFileIntegrateDSalesPayment.SetParameter("AcFileIntegrateMID", SalesIntegrateProfileID, True)
                            cmdInsertAcFileIntegrateDSalesPayment.SetParameter("AcFileFormatMID", SalesPaymentFormatMID, True)
                            cmdInsertAcFileIntegrateDSalesPayment.SetParameter("FileSequence", "3", True)
                            sql.AppendLine(cmdInsertAcFileIntegrateDSalesPayment.GenerateScript(cmdInsertAcFileIntegrateDSalesPayment.SQL))
                        End If


                        sql.AppendLine("COMMIT")

                        ' The whole script, from SET NOCOUNT to COMMIT, is sent as a single
                        ' command.
                        Dim cmdInsertMD As New SmartCommand(sql.ToString)

                        cmdInsertMD.ExecuteNonQueryCommand(errList)
                        ' Failures arrive through errList rather than as an exception. The wait
                        ' indicator is hidden on both paths before the message box appears.
                        If errList.Count > 0 Then
                            SmartWaitProgress.Instance.ProgressHide()
                            MessageBox.Show("Error saving export setting." & vbNewLine & errList.Text, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Else
                            SmartWaitProgress.Instance.ProgressHide()
                            MessageBox.Show("Export Setting save completed.", "Save", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' ProgressHide runs here even when the failure came before ProgressShow, such as an
            ' exception thrown during validation.
            SmartWaitProgress.Instance.ProgressHide()
            MessageBox.Show("Error saving export setting." & vbNewLine & ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Loads every company into the lookup and clears txtExportID. Saving and the sample export
    ''' stay blocked until a company is picked again through cboAcCompany_TextChanged.
    ''' </summary>
    Private Sub btnRetrieveCompanyFromICenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrieveCompanyFromICenter.Click
        Try
            If PerformLogin() Then
                Dim errList As New SmartAccErrMsgList()

                Dim cmdRetrieveCompany As SmartCommand
                cmdRetrieveCompany = New SmartCommand("Select a.AcCompanyID, a.AcCompanyName From AcCompany a")

                ' The data source is assigned before errList is checked. On error, the exception
                ' thrown below lands in this handler's catch, which shows one generic message.
                cboAcCompany.Properties.DataSource = cmdRetrieveCompany.ExecuteDataTable(errList)
                cboAcCompany.Properties.DisplayMember = "AcCompanyID"
                Me.txtExportID.Text = ""

                If errList.Count > 0 Then
                    Throw New Exception("Error")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Error loading company, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Exports the used sales master columns, with live data for the chosen company, to a workbook
    ''' the user names.
    ''' </summary>
    Private Sub btnExportSalesMasterSample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportSalesMasterSample.Click
        If Me.txtExportID.Text = String.Empty Then
            MessageBox.Show("Please select a company first.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If ValidateSalesMasterFile() Then

            Using sfd As New SaveFileDialog

                Dim extension As String
                extension = GetFileNameExtension(Me.txtExportSalesMasterFile.Text)

                ' Only xls and xlsx are accepted. The dialog's filter and default extension follow
                ' the configured file name, so the saved file matches the template DoExportSample
                ' picks.
                If extension = "xls" Then
                    sfd.DefaultExt = "xls"
                    sfd.Filter = "Excel File |*.xls"
                ElseIf extension = "xlsx" Then
                    sfd.DefaultExt = "xlsx"
                    sfd.Filter = "Excel File |*.xlsx"
                Else
                    MessageBox.Show("Sales Master File Type is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                sfd.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                ' '*' placeholders in the configured name are expanded now, so the suggested name
                ' carries the current time. For example, "SalesMaster*.xlsx" becomes
                ' "SalesMaster", then a yyyy-MM-dd HHmmss stamp, then ".xlsx".
                sfd.FileName = FileNameFormat(Me.txtExportSalesMasterFile.Text)
                If sfd.ShowDialog = DialogResult.OK Then

                    Dim errList As New SmartAccErrMsgList()
                    Dim scriptGen As New SmartScriptGenerator()


                    Dim dv As DataView = Me.gvSalesMaster.DataSource
                    Dim dt As DataTable = dv.Table.Copy()
                    Dim dr() As DataRow
                    dr = dt.Select("IsUse='Y'")


                    If PerformLogin() Then
                        SmartWaitProgress.Instance.ProgressShow("Exporting...")

                        ' Unlike the stored query, only AcCompanyID is set and the second argument
                        ' is True. The rows are fetched right away to fill the sample.
                        Dim cmdSelect As New SmartCommand(scriptGen.GenerateSalesMasterSelectScript(dr, True, False))
                        cmdSelect.SetParameter("AcCompanyID", Me.cboAcCompany.Text, True)

                        Dim dtSource As DataTable = cmdSelect.ExecuteDataTable(errList)

                        If errList.Count > 0 Then
                            SmartWaitProgress.Instance.ProgressHide()
                            MessageBox.Show("Error retrieving sales from i-Center, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If

                        Try
                        ' OverwritePrompt is on by default, so the dialog has already asked the
                        ' user to confirm replacing the file. The old file is then removed before
                        ' the report writes a new one.
                        If sfd.OverwritePrompt Then
                            If IO.File.Exists(sfd.FileName) = True Then
                                IO.File.Delete(sfd.FileName)
                            End If
                        End If
                        Catch
                            ' Hides the wait indicator before the exception continues out of this
                            ' handler to its caller.
                            SmartWaitProgress.Instance.ProgressHide()
                            Throw
                        End Try

                        ' DoExportSample shows its own error and does not rethrow, so this method
                        ' carries on either way.
                        DoExportSample(dtSource, sfd.FileName)

                        If Me.txtSalesMasterSheetName.Text <> String.Empty Then
                            ' The sheet name also goes through FileNameFormat, so a '*' in it
                            ' becomes a timestamp.
                            DoRenameSheetName(sfd.FileName, FileNameFormat(Me.txtSalesMasterSheetName.Text))
                        End If

                        SmartWaitProgress.Instance.ProgressHide()
                        ' Any existing file was deleted above, so the file only exists here if the
                        ' report run wrote it.
                        If IO.File.Exists(sfd.FileName) Then MessageBox.Show("File Exported.", "Export Sample", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End If
                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' The dialog result is not checked. Cancelling a fresh dialog leaves SelectedPath empty, so
    ''' the text box keeps its value.
    ''' </summary>
    Private Sub txtExportPath_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtExportPath.ButtonClick
        Using fbd As New FolderBrowserDialog
            fbd.ShowDialog()

            If fbd.SelectedPath <> String.Empty Then
                Dim strFolder As String
                strFolder = fbd.SelectedPath
                ' Root folders such as "C:\" already end with a backslash and are kept as they
                ' are. Other folders get one appended.
                If Not strFolder.Chars(strFolder.Length - 1) = "\" Then  'Add "\" if user key is not
                    strFolder = strFolder & "\"
                End If
                Me.txtExportPath.Text = strFolder
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Every real company selection resets the form to defaults and derives all IDs from the
    ''' company text.
    ''' </summary>
    Private Sub cboAcCompany_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAcCompany.TextChanged
        ' This runs for every value except the prompt and an empty text.
        If cboAcCompany.Text <> "[Please choose a company]" And cboAcCompany.Text <> "" Then

            If PerformLogin() Then
                ' The IDs are built from the company and enum names. For company "ABC" the profile
                ' ID is "ZENNERA_ABC_SALES_INTEGRATION" and AcObjectID is "ABCSALES".
                Me.txtExportID.Text = "ZENNERA_" & cboAcCompany.Text & "_" & IntegrationType.SALES_INTEGRATION.ToString
                SalesIntegrateProfileID = "ZENNERA_" & cboAcCompany.Text & "_" & IntegrationType.SALES_INTEGRATION.ToString
                SalesMasterFormatMID = "ZENNERA_" & cboAcCompany.Text & "_" & IntegrationType.EXPORT_SALES_MASTER.ToString
                SalesDetailFormatMID = "ZENNERA_" & cboAcCompany.Text & "_" & IntegrationType.EXPORT_SALES_DETAIL.ToString
                SalesPaymentFormatMID = "ZENNERA_" & cboAcCompany.Text & "_" & IntegrationType.EXPORT_SALES_PAYMENT.ToString
                AcObjectID = cboAcCompany.Text & "SALES"
                ' These defaults are set before LoadProfile and the schema loads, so anything
                ' those calls write into the same fields takes precedence.
                chkIsSalesDetail.CheckState = CheckState.Unchecked
                chkIsSalesPayment.CheckState = CheckState.Unchecked
                txtExportSalesMasterFile.Text = "SalesMaster*.xlsx"
                txtExportSalesDetailFile.Text = "SalesDetail*.xlsx"
                txtExportSalesPaymentFile.Text = "SalesPayment*.xlsx"
                Me.txtExportPath.Text = ""
                txtSalesMasterSheetName.Text = ""
                txtSalesDetailSheetName.Text = ""
                txtSalesPaymentSheetName.Text = ""

                LoadProfile()
                LoadSalesMasterSchema(False)
                LoadSalesDetailSchema(False)
                LoadSalesPaymentSchema(False)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Gives dtSource to the report object as a table named "Table" and runs it into FileName. The
    ''' xls or xlsx template is chosen by the file's extension.
    ''' </summary>
    Private Sub DoExportSample(ByVal dtSource As DataTable, ByVal FileName As String)

        Try
            Using ds As New DataSet()
                ds.Tables.Add(dtSource)
                ds.Tables(0).TableName = "Table"
                ' Tables from any earlier run are cleared first, so only this data set is bound.
                Me.eRptMaster.ClearTables()
                Me.eRptMaster.AddTable(ds)
                Dim extension As String = GetFileNameExtension(FileName)

                Dim strTempExportTemplate As String = String.Empty
                ' Any other extension leaves the template empty. The sample button lets only xls
                ' or xlsx names reach here.
                If extension = "xls" Then
                    strTempExportTemplate = ExportTemplateXls
                ElseIf extension = "xlsx" Then
                    strTempExportTemplate = ExportTemplateXlsx
                End If

                Dim strExportFile As String = FileName

                Me.eRptMaster.Run(strTempExportTemplate, strExportFile)

            End Using
        Catch ex As Exception
            ' Errors are shown here and swallowed, so callers can learn of a failure only by
            ' checking whether the output file exists.
            MessageBox.Show("Error exporting template file, please retry." & vbNewLine & ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Renames the first worksheet of an existing workbook and saves it over the same file. If the
    ''' file is missing, nothing happens and no message is shown.
    ''' </summary>
    Private Sub DoRenameSheetName(ByVal FileName As String, ByVal SheetName As String)
        Try
            ' The True argument to FlexCel's XlsFile allows overwriting files, which Save needs
            ' because it writes back to the path it opened.
            Dim xlsTemp As New FlexCel.XlsAdapter.XlsFile(True)

            If IO.File.Exists(FileName) = True Then
                xlsTemp.Open(FileName)
                ' FlexCel sheet indices start at 1, so this selects the first sheet, and SheetName
                ' then renames it.
                xlsTemp.ActiveSheet = 1

                xlsTemp.SheetName = SheetName

                xlsTemp.Save(FileName)

            End If
        Catch ex As Exception
            MessageBox.Show("Error renaming excel file sheet name." & vbNewLine & ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    ''' <summary>
    ''' Accepts a name that has no invalid file-name characters, contains at most one dot, and whose
    ''' last dot segment is xls or xlsx, ignoring case.
    ''' </summary>
    Private Function IsFileNameValid(ByVal FileName As String) As Boolean
        Dim temp As String = FileName
        For Each strPath As String In Path.GetInvalidFileNameChars()
            ' '*' is let through because it is the timestamp placeholder that FileNameFormat
            ' expands later.
            If strPath <> "*" AndAlso temp.Contains(strPath) Then
                Return False
            End If
        Next

        ' For example, "SalesMaster*.xlsx" splits into two parts and passes, while
        ' "Sales.Master.xlsx" splits into three and fails.
        Dim strArr As String() = temp.Split(".")

        ' Should have file format
        If strArr.Length > 2 Then
            Return False
        ElseIf Not (strArr(strArr.Length - 1).ToString.ToLower = "xls" Or strArr(strArr.Length - 1).ToString.ToLower = "xlsx") Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns the lowercased text after the last dot. A name without a dot comes back whole and
    ''' lowercased, so "Report" gives "report", and an empty name gives an empty string.
    ''' </summary>
    Private Function GetFileNameExtension(ByVal FileName As String) As String
        Dim strArr As String() = FileName.Split(".")
        Dim extension As String = String.Empty
        extension = strArr(strArr.Length - 1).ToString.ToLower
        Return extension
    End Function

    ''' <summary>
    ''' Replaces each '*' with the current time. A bare '*' uses yyyy-MM-dd HHmmss, and '*(fmt)'
    ''' uses fmt as a custom DateTime format. Each pass of the While loop replaces only the first
    ''' '*' and rescans, until none remain.
    ''' </summary>
    Private Function FileNameFormat(ByVal strInput As String) As String
        Dim result As String = strInput
        While (result.Contains("*"))
            Dim DateTime As DateTime
            ' Now is read once per pass, so several stars in one name can receive slightly
            ' different times.
            DateTime = Now()
            Dim strLength As Integer
            strLength = result.Length

            For i As Integer = 0 To strLength - 1 Step 1
                If result(i) = "*" Then
                    ' The bounds check keeps a trailing '*' from indexing past the end, and such a
                    ' star is treated as a bare one.
                    If Not (i + 1 >= strLength) AndAlso result(i + 1) = "(" Then
                        ' find the end (parentheses)
                        Dim EndIndex As Integer = 0
                        For j As Integer = i To strLength - 1
                            If result(j) = ")" Then
                                EndIndex = j
                                Exit For
                            End If
                        Next
                        Try
                            ' For "Sales*(yyyyMMdd).xlsx", the star is at 5 and ')' is at 15, so
                            ' the format is the 8 characters starting at 7. Remove(5, 11) then
                            ' drops "*(yyyyMMdd)", and the formatted date is inserted at 5.
                            Dim dtFormat As String = result.Substring(i + 2, EndIndex - (i + 2))
                            result = result.Remove(i, EndIndex - (i - 1))
                            result = result.Insert(i, DateTime.ToString(dtFormat))
                        Catch ex As Exception
                            ' With no closing ')', EndIndex stays 0 and the Substring length goes
                            ' negative and throws. The whole result then becomes an empty string
                            ' and the loop stops.
                            result = String.Empty
                            Exit While
                        End Try
                    Else
                        result = result.Remove(i, 1)
                        result = result.Insert(i, DateTime.ToString("yyyy-MM-dd HHmmss"))
                    End If
                    ' Exit For restarts the scan after each replacement, because the string's
                    ' length and indices have moved.
                    Exit For
                End If
            Next
        End While
        Return result
    End Function

End Class
