' Runs the export on the UI thread, so every progress and status change calls DoEvents to repaint
' between blocking steps. Each step only starts if the one before it succeeded: integration-type
' check, settings validation, default script, sales export, then inventory export. FErrorLog is
' the state these steps share. It is cleared at the start of a run, the script runner and both
' exports append to it, it decides whether inventory runs after sales, and at the end it decides
' whether the error-log button is shown.
#Region "Imports"
Imports System.Data.SqlClient
Imports FlexCel.Core
Imports FlexCel.Report
Imports System.Text.RegularExpressions
#End Region

''' <summary>
''' A screen that checks the settings, runs the default SQL script, and then exports sales and then
''' inventory as tab-separated files. Each written file is recorded in
''' AcZenneRaQuavilorIntegrationLog.
''' </summary>
Public Class int40210Integration_Quavilor_GalsaRo
    Inherits smartScreenBase

    Private FSmartIntegration As SmartIntegration_SmartSQL
    Dim FAcFileIntegrateMID As String
    ''' <summary>
    ''' Holds the error text for the current run only. Reset_Label_ProgressBar empties it, and
    ''' btnErrorLog_Click shows its contents.
    ''' </summary>
    Private FErrorLog As New System.Text.StringBuilder
    Dim bIsIntegrateError As Boolean = False
    Private LogFileDirectory As String = SmartClientEmbeddedDB.Instance.LogFIleDirectory_SmartSQL

    Sub New(ByVal strAcFileIntegrateMID As String)
        InitializeComponent()
        FAcFileIntegrateMID = strAcFileIntegrateMID
    End Sub

    Private Sub btnStartProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartProcess.Click
        ' Disabling the button keeps a second click, which DoEvents inside StartProcess could let
        ' through, from starting a new run while one is still going. The Finally turns the button
        ' back on even if StartProcess throws.
        btnStartProcess.Enabled = False
        Try
            Call StartProcess()
        Finally
            btnStartProcess.Enabled = True
        End Try
    End Sub

    Public Sub StartProcess()
        ' Only this exact type string runs the export. Any other value only shows a status
        ' message, without resetting the labels or FErrorLog from an earlier run.
        If int00000.IntegrationType_Galsaro = "QUAVILOR_SERIALNO_GALSARO" Then
            ' This must run first so that the FErrorLog checks later in this method see only this
            ' run's errors.
            Call Reset_Label_ProgressBar()

            'Validate Integration Setting
            If ValidateIntegrationSetting() Then
                If RunDefaultValueScript() Then
                    ' The main bar has one step for each export, so sales is step 1 of 2 and
                    ' inventory is step 2 of 2.
                    pbarControlMain.Properties.Maximum = 2
                    pbarControlMain.Position = 1
                    lblProgressMain.Text = "Export Sales Information - Integration [" & pbarControlMain.Position.ToString & "]/[" & pbarControlMain.Properties.Maximum & "]"
                    lblProgressMain.Visible = True
                    ' Lets the label repaint before the sales query blocks the UI thread.
                    System.Windows.Forms.Application.DoEvents()

                    ExportSalesInformation()

                    ' Only failures that were appended to FErrorLog stop the inventory export
                    ' here: a sales exception, an existing file, errors from the sales
                    ' procedure, or a failed log insert.
                    If FErrorLog.Length = 0 Then
                        'Export Inventory
                        pbarControlMain.Position = 2
                        lblProgressMain.Text = "Export Inventory Information - Integration [" & pbarControlMain.Position.ToString & "]/[" & pbarControlMain.Properties.Maximum & "]"
                        System.Windows.Forms.Application.DoEvents()

                        ExportInventoryInformation()
                    End If
                End If
            End If

            'Finally, set Error Log Form's Visibility.
            Call SetLogInformationVisibility()
        Else
            Call Display_Label_Status("Integration Type unknown.!", True)
        End If
    End Sub

    Private Function ValidateIntegrationSetting() As Boolean
        Dim DTSql As New DataSet

        Try
            ' Loads the embedded dataset file. The settings count as configured only when it
            ' contains the AcQuavilorIntegration_GalsaRo table.
            DTSql.ReadXml(SmartClientEmbeddedDB.Instance.DatasetFile)
            '*****************************************************************************************************************
            'First, validate setting
            '*****************************************************************************************************************
            If DTSql.Tables.IndexOf("AcQuavilorIntegration_GalsaRo") >= 0 Then
                ' All four settings must be non-empty: company ID, customer code, export path and
                ' start date. If any one is empty, the run stops with a red status message.
                If (SmartClientEmbeddedDB.Instance.QuavilorAcCompanyID_GalsaRo.ToString <> "" And SmartClientEmbeddedDB.Instance.QuavilorCustomerCode_GalsaRo.ToString <> "" _
                And SmartClientEmbeddedDB.Instance.QuavilorExportFilePath_GalsaRo.ToString <> "" _
                And SmartClientEmbeddedDB.Instance.QuavilorIntegrationStartDate_GalsaRo.ToString <> "") Then
                    Return True
                Else
                    Call Display_Label_Status("Please re-check configuration setting!", True)
                    Return False
                End If
            Else
                Call Display_Label_Status("Please configure integration setting to proceed!", True)
                Return False
            End If
        Catch ex As Exception
            ' After an exception the function reaches its end without a Return, so VB gives back
            ' the default False and StartProcess stops. Nothing is added to FErrorLog, so the
            ' error-log button stays hidden and only this method name shows.
            Call Display_Label_Status("ValidateIntegrationSetting()", True)
        Finally
            ' Runs on every path, including the early Returns above.
            DTSql.Dispose()
        End Try
    End Function


    Private Function RunDefaultValueScript() As Boolean
        ' The script is looked up in the application's startup folder. If it is missing, the run
        ' stops before any export, and nothing is added to FErrorLog.
        Dim sDefaultSQLScriptFile As String = System.Windows.Forms.Application.StartupPath + "\zenneRa_GalsaRo_Quavilor_Default.sql"

        If System.IO.File.Exists(sDefaultSQLScriptFile) Then
            ' Splits the script into batches at every line that holds only GO, in any case. Each
            ' batch runs even after an earlier one fails, and the collected errors are checked
            ' only once all batches have run.
            Dim FReg As Regex = New Regex("^\s*GO\s*$", RegexOptions.IgnoreCase Or RegexOptions.Multiline)
            Dim FInsertSql() As String = FReg.Split(System.IO.File.ReadAllText(sDefaultSQLScriptFile))
            ' One error list collects the errors from all batches, so a failure in any batch makes
            ' the count below non-zero.
            Dim SmartErrMsgList As New SmartAccErrMsgList

            For Each txt As String In FInsertSql
                Dim Cmd As New SmartCommand(txt)
                Cmd.ExecuteNonQueryCommand(SmartErrMsgList)
            Next

            ' Any batch error returns False, so StartProcess skips both exports. The text is also
            ' put in FErrorLog so the error-log button appears.
            If SmartErrMsgList.Count > 0 Then
                Call Display_Label_Status("Error Encountered at RunDefaultValueScript()!", True)
                FErrorLog.AppendLine("Error Encountered at RunDefaultValueScript()!" + vbNewLine + SmartErrMsgList.Text)
                SmartFileLogger.Instance.WriteToLog("Error Encountered at RunDefaultValueScript()!" + SmartErrMsgList.Text, "Integration Process Screen")
                Return False
            Else
                Return True
            End If
        Else
            Call Display_Label_Status("Default Script {zenneRa_GalsaRo_Quavilor_Default.sql} GalsaRo not found!", True)
            SmartFileLogger.Instance.WriteToLog("Default Script {zenneRa_GalsaRo_Quavilor_Default.sql} GalsaRo not found!", "Integration Process Screen")
            Return False
        End If
    End Function

    ''' <summary>
    ''' Builds MCS_SALES_&lt;customer code&gt;_&lt;stamp&gt;.txt from
    ''' pfGetiLinxQuavilorSalesInformation and logs it as a SALES run.
    ''' </summary>
    Private Sub ExportSalesInformation()
        Try
            Dim FSmartErrList As New SmartAccErrMsgList
            Dim sExportFilePath As String = SmartClientEmbeddedDB.Instance.QuavilorExportFilePath_GalsaRo
            Dim sQuavilorCustomerCode As String = SmartClientEmbeddedDB.Instance.QuavilorCustomerCode_GalsaRo
            ' One Now value is used for the file-name stamp, the procedure parameter and the log
            ' row's LastRunningDate, so all three match. The stamp only goes down to the minute,
            ' so a second run in the same minute finds the file already there.
            Dim sCurrentDateTime As Date = Now
            Dim sCurrentDateTimeString As String = sCurrentDateTime.ToString("yyyyMMddHHmm")
            Dim sExportFileName As String = String.Format("MCS_SALES_{0}_{1}.txt", sQuavilorCustomerCode, sCurrentDateTimeString)

            ' Gives the same result whether or not the configured folder ends in a backslash:
            ' "D:\Out" and "D:\Out\" both become "D:\Out\MCS_SALES_...txt".
            If sExportFilePath.EndsWith("\") Then
                sExportFilePath = sExportFilePath + sExportFileName
            Else
                sExportFilePath = sExportFilePath + "\" + sExportFileName
            End If

            ' An existing file is never overwritten. Its name goes into FErrorLog, which also
            ' stops StartProcess from running the inventory export.
            If System.IO.File.Exists(sExportFilePath) = False Then

                ' Besides the settings, the procedure is passed the run timestamp and the file
                ' name being produced.
                Dim cmd As New SmartCommand("Exec dbo.pfGetiLinxQuavilorSalesInformation @CompanyID#s, @IntegrationStaDate#d,@IntegrationDocumentDate#d, @sCurrentDateTime#s, @IntegrationFileName#s")
                cmd.SetParameter("CompanyID", SmartClientEmbeddedDB.Instance.QuavilorAcCompanyID_GalsaRo, True)
                cmd.SetParameter("IntegrationStaDate", SmartClientEmbeddedDB.Instance.QuavilorIntegrationStartDate_GalsaRo, True)
                cmd.SetParameter("IntegrationDocumentDate", SmartClientEmbeddedDB.Instance.QuavilorIntegrationDocumentDate_GalsaRo, True)
                cmd.SetParameter("sCurrentDateTime", sCurrentDateTime.ToString("yyyy-MM-dd HH:mm:ss.fff"), True)
                cmd.SetParameter("IntegrationFileName", sExportFileName, True)
                Dim DT As DataTable = cmd.ExecuteDataTable(FSmartErrList)

                'Once Readed, write into file
                Dim fileData As New System.Text.StringBuilder
                ' The sub bar's maximum is the row count. With zero rows the loop is skipped and
                ' fileData stays empty.
                pbarControlSub.Properties.Maximum = DT.Rows.Count
                pbarControlSub.Position = 0
                ' A tab character, used as the field separator.
                Dim sSpace As String = Convert.ToChar(9)
                Dim iCount As Integer = 0
                For Each dr As DataRow In DT.Rows
                    iCount = iCount + 1

                    lblProgressSub.Text = "Sales Infor:Processing Row [" & iCount.ToString & "]/[" & DT.Rows.Count & "]"
                    lblProgressSub.Visible = True
                    pbarControlSub.Position = iCount
                    System.Windows.Forms.Application.DoEvents()

                    ' Each sales row becomes 11 tab-separated fields. Fields 6 and 10 are empty,
                    ' field 8 is always EU, and the last field is the unit price with GST.
                    fileData.Append("C5F0")
                    fileData.Append(sSpace)
                    fileData.Append(SmartClientEmbeddedDB.Instance.QuavilorCustomerCode_GalsaRo)
                    fileData.Append(sSpace)
                    fileData.Append(dr("AcLocationID").ToString)
                    fileData.Append(sSpace)
                    ' VB's Format writes the document date as eight digits, year then month then
                    ' day.
                    fileData.Append(Format(dr("DocumentDate"), "yyyyMMdd"))
                    fileData.Append(sSpace)
                    fileData.Append(dr("Quantity").ToString)
                    fileData.Append(sSpace)
                    fileData.Append("")
                    fileData.Append(sSpace)
                    fileData.Append(dr("StockSerialNumber").ToString)
                    fileData.Append(sSpace)
                    fileData.Append("EU")
                    fileData.Append(sSpace)
                    ' Four columns are packed into one field, separated by pipes. For example,
                    ' document "INV1", ID "M2", name "N" and phone "P" give "INV1|M2|N|P".
                    Dim SmartMCSID_With_StockDescription As String = dr("DocumentNumber").ToString + "|" + dr("RA_MCS_ID").ToString + "|" + dr("CustomerName").ToString + "|" + dr("CustomerMobilePhone").ToString
                    fileData.Append(SmartMCSID_With_StockDescription)
                    fileData.Append(sSpace)
                    fileData.Append("")
                    fileData.Append(sSpace)
                    fileData.Append(dr("ItemUnitPriceWithGST").ToString)
                    ' Line breaks go only between rows. Three rows give two breaks and no break at
                    ' the end of the file.
                    If iCount <> DT.Rows.Count Then
                        fileData.Append(Environment.NewLine)
                    End If
                Next

                ' The file is written only after the query's error list is checked. After a
                ' procedure error no file is written and no log row is inserted.
                If FSmartErrList.Count > 0 Then
                    Call Display_Label_Status("Error Encountered at ExportSalesInformation()!", True)
                    FErrorLog.AppendLine("Error Encountered at ExportSalesInformation()!" + vbNewLine + FSmartErrList.Text)
                    SmartFileLogger.Instance.WriteToLog("Error Encountered at ExportSalesInformation()!", "Integration Process Screen")
                Else
                    System.IO.File.WriteAllText(sExportFilePath, fileData.ToString)

                    Dim sbLogSQL As New System.Text.StringBuilder
                    sbLogSQL.Append("Insert Into [AcZenneRaQuavilorIntegrationLog](AcCompanyID,QuavilorCustomerCode,IntegrationType,LastRunningDate,FileName)")
                    sbLogSQL.Append("VAlues(@AcCompanyID#s,@QuavilorCustomerCode#s,@IntegrationType#s,@LastRunningDate#s,@FileName#s)")
                    ' The same command object is reused for the log insert by replacing its SQL
                    ' and setting the insert's parameters.
                    cmd.SQL = sbLogSQL.ToString
                    cmd.SetParameter("AcCompanyID", SmartClientEmbeddedDB.Instance.QuavilorAcCompanyID_GalsaRo, True)
                    cmd.SetParameter("QuavilorCustomerCode", sQuavilorCustomerCode, True)
                    cmd.SetParameter("IntegrationType", "SALES", True)
                    cmd.SetParameter("LastRunningDate", sCurrentDateTime.ToString("yyyy-MM-dd HH:mm:ss.fff"), True)
                    cmd.SetParameter("FileName", sExportFileName, True)
                    ' This uses the same error list, which was empty at this point, so any entry
                    ' now comes from the insert. If the insert fails, the file already written
                    ' stays on disk without a log row.
                    cmd.ExecuteNonQueryCommand(FSmartErrList)

                    If FSmartErrList.Count > 0 Then
                        Call Display_Label_Status("Error Encountered at ExportSalesInformation()!", True)
                        FErrorLog.AppendLine("Error Encountered at ExportSalesInformation()!" + vbNewLine + FSmartErrList.Text)
                        SmartFileLogger.Instance.WriteToLog("Error Encountered at ExportSalesInformation()!" + FSmartErrList.Text, "Integration Process Screen")
                    Else
                        Call Display_Label_Status("Export Sales Information Completed.", False)
                    End If
                End If
            Else
                Call Display_Label_Status(String.Format("File {0} Already Exists!", sExportFileName), True)
                FErrorLog.AppendLine(String.Format("Export Sales Information:File {0} Already Exists!", sExportFileName))
            End If
        Catch ex As Exception
            ' The exception goes to FErrorLog and the file log, but the status label is not
            ' changed, so it still shows the last message.
            FErrorLog.AppendLine(ex.ToString)
            SmartFileLogger.Instance.WriteToLog("Error Encountered at ExportSalesInformation()!" + ex.ToString, "Integration Process Screen")
        End Try
    End Sub


    ''' <summary>
    ''' Builds MCS_INV_&lt;customer code&gt;_&lt;stamp&gt;.txt from
    ''' pfGetiLinxQuavilorInventoryInformation and logs it as an INV run.
    ''' </summary>
    Private Sub ExportInventoryInformation()
        Try
            Dim FSmartErrList As New SmartAccErrMsgList
            Dim sExportFilePath As String = SmartClientEmbeddedDB.Instance.QuavilorExportFilePath_GalsaRo
            Dim sQuavilorCustomerCode As String = SmartClientEmbeddedDB.Instance.QuavilorCustomerCode_GalsaRo
            Dim sCurrentDateTime As Date = Now
            Dim sCurrentDateTimeString As String = sCurrentDateTime.ToString("yyyyMMddHHmm")
            ' Built the same way as the sales name but with an MCS_INV prefix. Now is read again
            ' here, so the stamp can differ from the sales file's stamp if the minute changed in
            ' between.
            Dim sExportFileName As String = String.Format("MCS_INV_{0}_{1}.txt", sQuavilorCustomerCode, sCurrentDateTimeString)

            If sExportFilePath.EndsWith("\") Then
                sExportFilePath = sExportFilePath + sExportFileName
            Else
                sExportFilePath = sExportFilePath + "\" + sExportFileName
            End If

            If System.IO.File.Exists(sExportFilePath) = False Then

                ' Only the company ID is passed, unlike the sales call.
                Dim cmd As New SmartCommand("Exec dbo.pfGetiLinxQuavilorInventoryInformation @CompanyID#s")
                cmd.SetParameter("CompanyID", SmartClientEmbeddedDB.Instance.QuavilorAcCompanyID_GalsaRo, True)
                Dim DT As DataTable = cmd.ExecuteDataTable(FSmartErrList)

                'Once Readed, write into file
                Dim fileData As New System.Text.StringBuilder
                pbarControlSub.Properties.Maximum = DT.Rows.Count
                pbarControlSub.Position = 0
                Dim sSpace As String = Convert.ToChar(9)
                Dim iCount As Integer = 0
                For Each dr As DataRow In DT.Rows
                    iCount = iCount + 1

                    lblProgressSub.Text = "Inventory Infor:Processing Row [" & iCount.ToString & "]/[" & DT.Rows.Count & "]"
                    lblProgressSub.Visible = True
                    pbarControlSub.Position = iCount
                    System.Windows.Forms.Application.DoEvents()

                    ' Each inventory row becomes 6 tab-separated fields: the fixed code, customer
                    ' code, location, current date, balance quantity and stock ID.
                    fileData.Append("C5F0")
                    fileData.Append(sSpace)
                    fileData.Append(SmartClientEmbeddedDB.Instance.QuavilorCustomerCode_GalsaRo)
                    fileData.Append(sSpace)
                    fileData.Append(dr("AcLocationID").ToString)
                    fileData.Append(sSpace)
                    ' Uses the procedure's CurrentDate column, formatted as eight digits, year
                    ' then month then day.
                    fileData.Append(Format(dr("CurrentDate"), "yyyyMMdd"))
                    fileData.Append(sSpace)
                    fileData.Append(dr("BalanceQty").ToString)
                    fileData.Append(sSpace)
                    fileData.Append(dr("AcStockID").ToString)

                    ' As in the sales export, rows are joined without a trailing line break.
                    If iCount <> DT.Rows.Count Then
                        fileData.Append(Environment.NewLine)
                    End If
                Next

                System.IO.File.WriteAllText(sExportFilePath, fileData.ToString)

                If FSmartErrList.Count > 0 Then
                    Call Display_Label_Status("Error Encountered at ExportInventoryInformation()!", True)
                    FErrorLog.AppendLine("Error Encountered at ExportInventoryInformation()!" + vbNewLine + FSmartErrList.Text)
                    SmartFileLogger.Instance.WriteToLog("Error Encountered at ExportInventoryInformation()!" + FSmartErrList.Text, "Integration Process Screen")
                Else
                    Dim sbLogSQL As New System.Text.StringBuilder
                    sbLogSQL.Append("Insert Into [AcZenneRaQuavilorIntegrationLog](AcCompanyID,QuavilorCustomerCode,IntegrationType,LastRunningDate,FileName)")
                    sbLogSQL.Append("VAlues(@AcCompanyID#s,@QuavilorCustomerCode#s,@IntegrationType#s,@LastRunningDate#s,@FileName#s)")
                    ' The command object is reused here, with the log SQL and the INV integration
                    ' type in place of SALES.
                    cmd.SQL = sbLogSQL.ToString
                    cmd.SetParameter("AcCompanyID", SmartClientEmbeddedDB.Instance.QuavilorAcCompanyID_GalsaRo, True)
                    cmd.SetParameter("QuavilorCustomerCode", sQuavilorCustomerCode, True)
                    cmd.SetParameter("IntegrationType", "INV", True)
                    cmd.SetParameter("LastRunningDate", sCurrentDateTime.ToString("yyyy-MM-dd HH:mm:ss.fff"), True)
                    cmd.SetParameter("FileName", sExportFileName, True)
                    cmd.ExecuteNonQueryCommand(FSmartErrList)

                    If FSmartErrList.Count > 0 Then
                        Call Display_Label_Status("Error Encountered at ExportInventoryInformation()!", True)
                        FErrorLog.AppendLine("Error Encountered at ExportInventoryInformation()!" + vbNewLine + FSmartErrList.Text)
                        SmartFileLogger.Instance.WriteToLog("Error Encountered at ExportInventoryInformation()!" + FSmartErrList.Text, "Integration Process Screen")
                    Else
                        ' This green message replaces the sales completion message as the final
                        ' status of a run with no errors.
                        Call Display_Label_Status("Export Inventory Information Completed.", False)
                    End If
                End If
            Else
                Call Display_Label_Status(String.Format("File {0} Already Exists!", sExportFileName), True)
                FErrorLog.AppendLine(String.Format("Export Inventory Information:File {0} Already Exists!", sExportFileName))
            End If
        Catch ex As Exception
            ' As in the sales export, the status label is left unchanged and the exception goes
            ' only to FErrorLog and the file log.
            FErrorLog.AppendLine(ex.ToString)
            SmartFileLogger.Instance.WriteToLog("Error Encountered at ExportInventoryInformation()!" + ex.ToString, "Integration Process Screen")
        End Try
    End Sub

    Private Sub Reset_Label_ProgressBar()
        lblProgressMain.Text = ""
        lblProgressMain.Visible = False
        lblProgressSub.Text = ""
        lblProgressSub.Visible = False
        pbarControlMain.Position = 0
        pbarControlSub.Position = 0
        lblStatus.Text = ""
        lblStatus.Visible = False
        btnErrorLog.Visible = False
        ' Setting Length to 0 empties the builder, so the next run's FErrorLog checks start clean.
        FErrorLog.Length = 0
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Shows a status message in red when it is an error and in green otherwise, then repaints at
    ''' once because the caller keeps the UI thread busy.
    ''' </summary>
    Private Sub Display_Label_Status(ByVal sMsg As String, ByVal bIsErrorMsg As Boolean)
        lblStatus.Visible = True
        If bIsErrorMsg Then
            lblStatus.Appearance.ForeColor = Drawing.Color.Red
        Else
            lblStatus.Appearance.ForeColor = Drawing.Color.Green
        End If
        lblStatus.Text = sMsg
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The button shows exactly when this run put text into FErrorLog.
    ''' </summary>
    Private Sub SetLogInformationVisibility()
        If FErrorLog.Length = 0 Then
            btnErrorLog.Visible = False
        Else
            btnErrorLog.Visible = True
        End If
    End Sub

    Private Sub btnErrorLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnErrorLog.Click
        ' Opens a modal viewer with the error text from the last run. Using disposes the viewer
        ' once the dialog closes.
        Using FViewer As New int00030logInformation
            FViewer.Text = "Error Log"
            FViewer.MemoInformation.Text = FErrorLog.ToString
            FViewer.ShowDialog()
        End Using
    End Sub
End Class
