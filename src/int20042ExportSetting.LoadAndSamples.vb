' Exports Excel sample files of sales detail and sales payment data, and schema templates for the
' sales grids. A sample export checks that a company is chosen and the file settings are valid,
' then picks the file type from the configured file name. It sends the grid fields flagged
' IsUse='Y' to a script generator, runs the script for the chosen company and writes the result
' with DoExportSample, optionally renaming the sheet afterwards. On load the form builds a
' file-name tooltip, triggers the company retrieval button, then loads the three schemas. The
' schema export rewrites column type text on a copy of whichever grid opened the context menu.
Imports System.IO

Partial Public Class int20042ExportSetting
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each ID is the literal prefix joined to the enum member's name text, so renaming an enum
    ''' member changes the ID string.
    ''' </summary>
    Private SalesIntegrateProfileID As String = "ILINX_" & SmartIntegration.IntegrationType.SALES_INTEGRATION.ToString ' Sales Integration Format

    ''' <summary>
    ''' Master, detail and payment format IDs are built the same way as the profile ID above.
    ''' </summary>
    Private SalesMasterFormatMID As String = "ILINX_" & SmartIntegration.IntegrationType.EXPORT_SALES_MASTER.ToString 'Sales Master Format
    Private SalesDetailFormatMID As String = "ILINX_" & SmartIntegration.IntegrationType.EXPORT_SALES_DETAIL.ToString 'Sales Detail Format
    Private SalesPaymentFormatMID As String = "ILINX_" & SmartIntegration.IntegrationType.EXPORT_SALES_PAYMENT.ToString 'Sales Payment Format

    'Pls remember to populate those required fields that required by the template generation
    Private SalesMasterRequiredField() As String = {"DocumentNo"}
    ''' <summary>
    ''' Detail and payment, like master, list DocumentNo as their only required field.
    ''' </summary>
    Private SalesDetailRequiredField() As String = {"DocumentNo"}
    Private SalesPaymentRequiredField() As String = {"DocumentNo"}

    ''' <summary>
    ''' Both template paths are resolved once, when the form is created, against the executable's
    ''' folder.
    ''' </summary>
    Private ExportTemplateXls As String = Application.StartupPath + "\Export Template\Generic Reports.template.xls"
    Private ExportTemplateXlsx As String = Application.StartupPath + "\Export Template\Generic Reports.template.xlsx"

    Public Sub New()
        InitializeComponent()
        ' Lets the user scroll to controls when the form is smaller than its content.
        Me.AutoScroll = True
    End Sub

#Region "Export Empty Sample File"

    ''' <summary>
    ''' The configured detail file name decides the file type and the suggested name. Only in-use
    ''' fields are queried and exported.
    ''' </summary>
    Private Sub btnExportSalesDetailSample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportSalesDetailSample.Click
        ' An empty export ID is treated as no company being selected, and the handler stops before
        ' any dialog opens.
        If txtExportID.Text = String.Empty Then
            MessageBox.Show("Please select a company first.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Validation runs before the dialog, so an invalid setup never prompts for a path.
        If (Not ValidateSalesDetailFile()) Then Exit Sub

        Using SaveDlg As New SaveFileDialog
            '---only open specified file type---
            '@ 28 June 2012
            Dim fileNameExtension As String = GetFileNameExtension(txtExportSalesDetailFile.Text)
            ' Only "xls" or "xlsx" is accepted; the dialog filter is limited to that single type,
            ' so the user cannot switch formats.
            If fileNameExtension = "xls" Then
                SaveDlg.DefaultExt = "xls"
                SaveDlg.Filter = "Excel File |*.xls"

            ElseIf fileNameExtension = "xlsx" Then
                SaveDlg.DefaultExt = "xlsx"
                SaveDlg.Filter = "Excel File |*.xlsx"

            Else
                MessageBox.Show("Sales Detail File Type is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            SaveDlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
            ' FileNameFormat expands the configured name, e.g. an asterisk becomes the current
            ' date time, as the Load tooltip describes.
            SaveDlg.FileName = FileNameFormat(txtExportSalesDetailFile.Text)
            If SaveDlg.ShowDialog = DialogResult.OK Then
                Dim zErrorMsgList As New SmartAccErrMsgList
                Dim scriptGenerator As New SmartScriptGenerator
                Dim salesView As DataView = gvSalesDetail.DataSource
                ' Rows come from the view's underlying table, not from the view, so any filter or
                ' sort on the view does not narrow them. The copy keeps the rows handed to the
                ' generator apart from the grid's own table.
                Dim salesTable As DataTable = salesView.Table.Copy
                Dim rowList() As DataRow = salesTable.Select("IsUse='Y'")

                ' If login fails the handler simply ends with no export and no message here.
                If PerformLogin() Then
                    SmartWaitProgress.Instance.ProgressShow("Exporting...")
                    Dim command As New SmartCommand(scriptGenerator.GenerateSalesDetailSelectScript(rowList, True, False))
                    command.SetParameter("AcCompanyID", cboAcCompany.Text, True)
                    ' Query errors are collected into the list rather than thrown, so the count
                    ' must be checked before using dt.
                    Dim dt As DataTable = command.ExecuteDataTable(zErrorMsgList)

                    ' The wait form is hidden before the message box, or it would stay on screen
                    ' over the error.
                    If zErrorMsgList.Count > 0 Then
                        SmartWaitProgress.Instance.ProgressHide()
                        MessageBox.Show("Error retrieving sales from i-Center, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                    Try
                    ' OverwritePrompt is True by default, so the user has already confirmed
                    ' replacing an existing file and it is deleted before the new one is written.
                    If SaveDlg.OverwritePrompt Then
                        If File.Exists(SaveDlg.FileName) Then
                            File.Delete(SaveDlg.FileName)
                        End If
                    End If

                    ' The sheet can only be renamed once the file exists, so the rename follows
                    ' the export.
                    DoExportSample(dt, SaveDlg.FileName)
                    If Not txtSalesDetailSheetName.Text = String.Empty Then
                        DoRenameSheetName(SaveDlg.FileName, FileNameFormat(txtSalesDetailSheetName.Text))
                    End If
                    Catch
                        ' Hides the wait form and rethrows, so the exception still reaches the
                        ' caller unhandled.
                        SmartWaitProgress.Instance.ProgressHide()
                        Throw
                    End Try
                    SmartWaitProgress.Instance.ProgressHide()

                    ' Success is reported only if the file is actually present after the export.
                    If File.Exists(SaveDlg.FileName) Then MessageBox.Show("File Exported.", "Export Sample", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If
        End Using
    End Sub

    Private Sub int20042ExportSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sbFormatFileDisplay As New System.Text.StringBuilder
        ' The examples are expanded when the form loads, so the tooltip shows the date time at
        ' which the form was opened.
        Dim suffix As String = FileNameFormat("SalesMaster*.xlsx")
        Dim suffix2 As String = FileNameFormat("SalesMaster*(yyyy-MM-dd).xlsx")
        Dim suffix3 As String = FileNameFormat("SalesMaster*(ddMMMyyyy).xlsx")

        sbFormatFileDisplay.AppendLine("   Put asterisk (*) in the export file name or sheet name to let the system replace the asterisk (*) with the current date time.")
        sbFormatFileDisplay.AppendLine("   By default system will use the format (yyyy-MM-dd HHmmss), if you wish to customize the date format then put (format) after the asterisk(*).")
        sbFormatFileDisplay.AppendLine("")
        sbFormatFileDisplay.AppendLine("   Eg1:   SalesMaster*.xlsx")
        sbFormatFileDisplay.AppendLine("")
        sbFormatFileDisplay.AppendLine("             System will export using the following file name:")
        sbFormatFileDisplay.AppendLine("             " & suffix)
        sbFormatFileDisplay.AppendLine("")
        sbFormatFileDisplay.AppendLine("   Eg2:   SalesMaster*(yyyy-MM-dd).xlsx")
        sbFormatFileDisplay.AppendLine("")
        sbFormatFileDisplay.AppendLine("             System will export using the following file name:")
        sbFormatFileDisplay.AppendLine("             " & suffix2)
        sbFormatFileDisplay.AppendLine("")
        sbFormatFileDisplay.AppendLine("   Eg3:   SalesMaster*(ddMMMyyyy).xlsx")
        sbFormatFileDisplay.AppendLine("")
        sbFormatFileDisplay.AppendLine("             System will export using the following file name:")
        sbFormatFileDisplay.AppendLine("             " & suffix3)

        ' The same help text is shared by all three remark labels.
        lblRemark.ToolTip = sbFormatFileDisplay.ToString
        lblRemark2.ToolTip = sbFormatFileDisplay.ToString
        lblRemark3.ToolTip = sbFormatFileDisplay.ToString

        ' Runs the company retrieval click handler before the schemas are loaded.
        btnRetrieveCompanyFromICenter.PerformClick()

        ' All three schemas are loaded with the same True argument, whatever the state of the
        ' sales detail and payment checkboxes.
        LoadSalesMasterSchema(True)
        LoadSalesDetailSchema(True)
        LoadSalesPaymentSchema(True)

    End Sub

    ''' <summary>
    ''' Follows the same steps as the detail sample export, using the payment grid, payment settings
    ''' and the payment select script.
    ''' </summary>
    Private Sub btnExportSalesPaymentSample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportSalesPaymentSample.Click
        If txtExportID.Text = String.Empty Then
            MessageBox.Show("Please select a company first.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If (Not ValidateSalesPaymentFile()) Then Exit Sub

        Using SaveDlg As New SaveFileDialog
            '---only open specified file type---
            '@ 28 June 2012
            Dim fileNameExtension As String = GetFileNameExtension(txtExportSalesPaymentFile.Text)
            If fileNameExtension = "xls" Then
                SaveDlg.DefaultExt = "xls"
                SaveDlg.Filter = "Excel File |*.xls"

            ElseIf fileNameExtension = "xlsx" Then
                SaveDlg.DefaultExt = "xlsx"
                SaveDlg.Filter = "Excel File |*.xlsx"

            Else
                MessageBox.Show("Sales Payment File Type is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            SaveDlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
            SaveDlg.FileName = FileNameFormat(txtExportSalesPaymentFile.Text)
            If SaveDlg.ShowDialog = DialogResult.OK Then
                Dim zErrorMsgList As New SmartAccErrMsgList
                Dim scriptGenerator As New SmartScriptGenerator
                Dim salesView As DataView = gvSalesPayment.DataSource
                Dim salesTable As DataTable = salesView.Table.Copy
                Dim rowList() As DataRow = salesTable.Select("IsUse='Y'")

                If PerformLogin() Then
                    SmartWaitProgress.Instance.ProgressShow("Exporting...")
                    Dim command As New SmartCommand(scriptGenerator.GenerateSalesPaymentSelectScript(rowList, True, False))
                    command.SetParameter("AcCompanyID", cboAcCompany.Text, True)
                    Dim dt As DataTable = command.ExecuteDataTable(zErrorMsgList)

                    If zErrorMsgList.Count > 0 Then
                        SmartWaitProgress.Instance.ProgressHide()
                        MessageBox.Show("Error retrieving sales from i-Center, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                    Try
                    If SaveDlg.OverwritePrompt Then
                        If File.Exists(SaveDlg.FileName) Then
                            File.Delete(SaveDlg.FileName)
                        End If
                    End If

                    DoExportSample(dt, SaveDlg.FileName)
                    If Not txtSalesPaymentSheetName.Text = String.Empty Then
                        DoRenameSheetName(SaveDlg.FileName, FileNameFormat(txtSalesPaymentSheetName.Text))
                    End If
                    Catch
                        SmartWaitProgress.Instance.ProgressHide()
                        Throw
                    End Try
                    SmartWaitProgress.Instance.ProgressHide()

                    If File.Exists(SaveDlg.FileName) Then MessageBox.Show("File Exported.", "Export Sample", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            End If
        End Using
    End Sub

    ''' <summary>
    ''' Any state other than Checked, including Indeterminate, disables the detail grid.
    ''' </summary>
    Private Sub chkIsSalesDetail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsSalesDetail.CheckedChanged
        If chkIsSalesDetail.CheckState = CheckState.Checked Then
            gcSalesDetail.Enabled = True
        Else
            gcSalesDetail.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the detail checkbox: only Checked enables the payment grid.
    ''' </summary>
    Private Sub chkIsSalesPayment_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsSalesPayment.CheckedChanged
        If chkIsSalesPayment.CheckState = CheckState.Checked Then
            gcSalesPayment.Enabled = True
        Else
            gcSalesPayment.Enabled = False
        End If
    End Sub

#End Region

#Region "Export Schema Template"

    ''' <summary>
    ''' The grid that the context menu was opened on decides which schema is exported.
    ''' </summary>
    Private Sub mniExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mniExport.Click
        DoExportSchema(mnuExport.SourceControl)
    End Sub

    Private Sub DoExportSchema(ByVal GrdControl As DevExpress.XtraGrid.GridControl)
        Try
            Using SaveDlg As New SaveFileDialog
                ' The grid's data source is used as a DataTable here and copied, so the type
                ' rewrites below never show in the grid.
                Dim dt As DataTable = GrdControl.DataSource
                Dim dtCopy As DataTable = dt.Copy
                Dim dvFilterData As New DataView(dtCopy)
                ' Only fields flagged in use appear in the template.
                dvFilterData.RowFilter = "IsUse='Y'"

                For Each row As DataRowView In dvFilterData
                    Dim dbColDataType As String = row("DATA_TYPE").ToString
                    If dbColDataType = "nvarchar" Then
                        ' A length below 1 is written as MAX. For example, 50 gives "nvarchar(50)"
                        ' and -1 gives "nvarchar(MAX)".
                        If row("CHARACTER_MAXIMUM_LENGTH") < 1 Then
                            row("DATA_TYPE") = "nvarchar(MAX)"
                        Else
                            row("DATA_TYPE") = "nvarchar(" & row("CHARACTER_MAXIMUM_LENGTH").ToString & ")"
                        End If
                    ElseIf dbColDataType = "int" Then
                        row("DATA_TYPE") = "int"
                    ElseIf dbColDataType = "numeric" Then
                        ' Precision and scale are joined, e.g. 18 and 2 give "numeric(18,2)".
                        row("DATA_TYPE") = "numeric(" & row("NUMERIC_PRECISION").ToString & "," & row("NUMERIC_SCALE").ToString & ")"
                    ElseIf dbColDataType = "datetime" Then
                        row("DATA_TYPE") = "datetime"
                    Else
                        row("DATA_TYPE") = row("DATA_TYPE").ToString
                    End If
                Next


                ' ToTable keeps only the filtered rows, with the rewritten type text and all
                ' columns.
                Dim dtTemplate As DataTable = dvFilterData.ToTable

                ''Rename Column Name
                dtTemplate.Columns("FileFieldName").Caption = "System Field Name"
                ' Only the captions change, so the column names used in the removals below stay
                ' the same.
                dtTemplate.Columns("FileFieldColumn").Caption = "Excel Field Name"
                dtTemplate.Columns("DATA_TYPE").Caption = "Data Type"

                'Remove unwanted column
                dtTemplate.Columns.Remove("IsRequired")
                dtTemplate.Columns.Remove("IsUse")
                dtTemplate.Columns.Remove("CHARACTER_MAXIMUM_LENGTH")
                dtTemplate.Columns.Remove("NUMERIC_PRECISION")
                dtTemplate.Columns.Remove("NUMERIC_SCALE")

                SaveDlg.DefaultExt = "xlsx"
                ' xlsx is listed first, so it is the default filter, while xls can still be
                ' chosen.
                SaveDlg.Filter = "Excel File |*.xlsx|Excel File (xls) |*.xls"
                SaveDlg.CheckPathExists = True
                Dim SchemaName As String = GrdControl.Name.ToString
                ' The grid's control name chooses the suggested file name; any other grid gets an
                ' empty name.
                If SchemaName = "grdSalesMaster" Then
                    SaveDlg.FileName = "Sales Master Schema"
                ElseIf SchemaName = "grdSalesDetail" Then
                    SaveDlg.FileName = "Sales Detail Schema"
                ElseIf SchemaName = "grdSalesPayment" Then
                    SaveDlg.FileName = "Sales Payment Schema"
                Else
                    SaveDlg.FileName = ""

                End If

                SaveDlg.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop

                If SaveDlg.ShowDialog = DialogResult.OK Then

                    ' As with the sample exports, a confirmed existing file is deleted before
                    ' writing.
                    If SaveDlg.OverwritePrompt Then
                        If File.Exists(SaveDlg.FileName) Then
                            File.Delete(SaveDlg.FileName)
                        End If
                    End If

                    DoExportSample(dtTemplate, SaveDlg.FileName)
                    If File.Exists(SaveDlg.FileName) Then MessageBox.Show("File Exported.", "Export Schema", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End Using

        Catch ex As Exception
            ' ex.ToString includes the stack trace, not just the message. The sample exports only
            ' hide their wait form on an error and pass it on.
            MessageBox.Show("Error exporting table schema, please retry." & vbNewLine & ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
