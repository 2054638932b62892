' Handles the setup form's save and connect actions. It lists the databases on a chosen SQL Server
' instance, then saves the SmartSQL connection only after testing it and running a default-value
' script. It also saves the integration-type switches, fills folder boxes from a folder picker,
' and enables or disables each integration's controls from its checkbox. Finally, it inserts or
' updates one AcILinxIntegration row per integration type. The connection save rebuilds
' SmartSQLClient.Instance from getConnectionString, and the three detail saves test that same
' instance before they build any command. The field server and the SmartClientEmbeddedDB.Instance
' properties are shared with the rest of the class.
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports FlexCel.Core
Imports FlexCel.XlsAdapter
Imports SmartAccLibrary
Imports System.Collections.Generic
Imports BaseObjects

Partial Public Class int20140SetupWizard_SmartSQL
    Inherits SmartIMSFileIntegration.smartScreenBase

#Region "Connecting to Server & Database"
    ''' <summary>
    ''' Queries the server only while the combo has no items, and nothing here clears the list.
    ''' Later clicks therefore keep the first list, even after the instance name is changed.
    ''' </summary>
    Private Sub cboDatabaseName_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cboDatabaseName.ButtonClick
        Dim constr As String
        Dim DbList As New List(Of String)

        'Check user click combobox button while server is empty
        If cboInstanceName.Text = "" Then
            MessageBox.Show("You must select a server.", "Retrieve Database", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            ' The shared server field feeds the connection string built next.
            server = cboInstanceName.Text
        End If

        'Creating Connection string for user choice of other server
        constr = "Data Source=" + server + " ;Integrated Security=True;Initial Catalog=master"

        ' The listing always uses Windows authentication against master, whatever the user name
        ' and password boxes hold. For example, instance "SRV\SQL1" gives "Data Source=SRV\SQL1
        ' ;Integrated Security=True;Initial Catalog=master".
        If cboDatabaseName.Properties.Items.Count = 0 Then
            'if there are no item in the combobox, connect to server and read Databases names
            'and populate them into the combobox
            Try

                ' A placeholder text shown while the query runs; the Finally block always
                ' overwrites it.
                cboDatabaseName.EditValue = "Retrieving...please wait."

                'Creating SqlConnection for code below 
                Using conn As New SqlConnection(constr)

                    conn.Open()

                    ' sys.databases lists every database on the instance, including system ones
                    ' such as master and tempdb, so those appear in the combo as well.
                    Dim query As String = "select name from sys.databases;"
                    Dim com As New SqlCommand(query, conn)
                    Dim reader As SqlDataReader = com.ExecuteReader

                    ' Column 0 is name, the only column selected.
                    While (reader.Read)
                        DbList.Add(reader(0).ToString)
                    End While

                    ' Names are added in the order the server returns them, because the query has
                    ' no ORDER BY. If a failure happens before this line, the combo stays empty,
                    ' so the next button click runs the query again.
                    cboDatabaseName.Properties.Items.AddRange(DbList)

                End Using

            Catch ex As Exception
                ' Only the message is shown. The item list is left as it was before the failure.
                MessageBox.Show(ex.Message, "Retrieve Database", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Finally
                ' Runs on success and on failure, so the combo falls back to the stored database
                ' name. A connection error is shown to the user by the Catch above.
                cboDatabaseName.EditValue = SmartClientEmbeddedDB.Instance.DatabaseName_SmartSQL

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Saves the connection only when both names are non-blank after trimming and the user
    ''' confirms. The stored values are written only if the connection test and the default-value
    ''' script both succeed.
    ''' </summary>
    Private Sub btnSaveSetting1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveSetting1.Click
        If Not cboInstanceName.Text.Trim() = "" And Not cboDatabaseName.Text.Trim() = "" Then
            Dim boolSaveConnection As Boolean

            boolSaveConnection = MessageBox.Show("Are you sure you want to save the connection?", "Save Connection", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes

            If boolSaveConnection Then

                ' The controls are overwritten with trimmed text, so the four values passed to
                ' WritePropertyServerConnection_SmartSQL below are exactly what the form now
                ' shows.
                cboInstanceName.Text = cboInstanceName.Text.Trim
                cboDatabaseName.Text = cboDatabaseName.Text.Trim
                txtUserName.Text = txtUserName.Text.Trim
                txtPassword.Text = txtPassword.Text.Trim

                ' The shared client is replaced before it is tested. If the test or script below
                ' fails, nothing here restores the previous client; only the stored properties
                ' stay as they were.
                SmartSQLClient.ReInitInstance(getConnectionString)

                ' AndAlso short-circuits, so the default script runs only after a successful
                ' connection test, and a failing script also blocks the save.
                ' RunDefaultValueScript shows its own error box, so a script failure produces two
                ' messages.
                If SmartSQLClient.Instance.TestConnection AndAlso RunDefaultValueScript() Then
                    SmartClientEmbeddedDB.Instance.WritePropertyServerConnection_SmartSQL(cboInstanceName.Text, cboDatabaseName.Text, txtUserName.Text, txtPassword.Text, getYNFromBoolean(IsIntegratedSecurity), getConnectionString)
                    ' Called right after each Write… call in this file.
                    SmartClientEmbeddedDB.Instance.RefreshProperty()

                    MessageBox.Show("SmartSQL database connection information saved.", "Save Connection", _
                        MessageBoxButtons.OK, MessageBoxIcon.Information)

                Else
                    MessageBox.Show("Unable to save SmartSQL database connection. Failed to connect to SmartSQL database: " & cboDatabaseName.Text, "Save Connection", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Else
            MessageBox.Show("Instance Name and Database Name Cannot Be Blank !", "Save Connection", MessageBoxButtons.OK, _
                        MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Reads iLinx_SmartSQL_Default.sql from the application folder, splits it into batches, and
    ''' runs them in file order. It stops at the first batch that reports an error. It returns True
    ''' only when the file exists and every batch ran without error. Batches that ran before a
    ''' failing one are not wrapped in a transaction here.
    ''' </summary>
    Private Function RunDefaultValueScript() As Boolean
        Dim strSQLFile As String = Application.StartupPath & "\iLinx_SmartSQL_Default.sql"

        If File.Exists(strSQLFile) Then
            ' Splits at any line that holds only "GO", in any case. GO separates batches in SQL
            ' scripts and is not itself a SQL statement.
            Dim r As Regex = New Regex("^\s*GO\s*$", RegexOptions.IgnoreCase Or RegexOptions.Multiline)
            ' A line like "  go  " matches, but "GO 5" or "GO -- end" does not and stays inside
            ' its batch. A script that ends with GO leaves a final piece holding only line breaks,
            ' and that piece is still sent as a command.
            Dim sqlList() As String = r.Split(File.ReadAllText(strSQLFile))

            ' One error list serves all batches. Because it is checked after each batch, Count > 0
            ' means the batch just run is the one that failed.
            Dim errMsg As New SmartAccErrMsgList
            For Each sql As String In sqlList
                Dim smartCmd As New SmartSQLClientCommand(sql)
                smartCmd.ExecuteNonQueryCommand(errMsg)

                If errMsg.Count > 0 Then
                    MessageBox.Show(errMsg.Text, "Error populating default value in SmartSQL", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            Next

            Return True
        Else
            ' A missing file counts as a failure, so the connection cannot be saved unless the
            ' script is present.
            MessageBox.Show("Default Script for SmartSQL not found!", "Error Run Script SmartSQL", MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Return False
        End If
    End Function
#End Region

#Region "Common Data"
    ''' <summary>
    ''' Saves the four integration flags from the IsIntegrate… and IsEnabledLogFile properties. When
    ''' none of the three checkboxes is ticked, the confirmation defaults to No (Button2); otherwise
    ''' it defaults to Yes.
    ''' </summary>
    Private Sub btnSaveSetting2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveSetting2.Click
        ' Runs before the confirmation, so the log directory is created even if the user then
        ' declines. CreateDirectory also creates any missing parent folders.
        If Not Directory.Exists(SmartClientEmbeddedDB.Instance.LogFIleDirectory_SmartSQL) Then
            Directory.CreateDirectory(SmartClientEmbeddedDB.Instance.LogFIleDirectory_SmartSQL)
        End If

        Dim saveIntegrationType As Boolean

        If Not chkIntegrateStockItem.Checked And Not chkIntegrateStockAdj.Checked And Not chkIntegrateSales.Checked Then
            saveIntegrationType = MessageBox.Show("You have not selected any integration type." & vbCrLf & "Are you sure to continue?", "Save Settings", _
                                                  MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes
        Else
            saveIntegrationType = MessageBox.Show("Are you sure you want to save the settings?", "Save Settings", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes
        End If

        If saveIntegrationType Then

            SmartClientEmbeddedDB.Instance.WritePropertyIntegrationType_SmartSQL(getYNFromBoolean(IsIntegrateStockItem), getYNFromBoolean(IsIntegrateStockAdj), getYNFromBoolean(IsIntegrateSales), getYNFromBoolean(IsEnabledLogFile))
            SmartClientEmbeddedDB.Instance.RefreshProperty()

            MessageBox.Show("SmartSQL Integration Settings saved.", "Save Settings", _
                MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
#End Region

#Region "Stock Item"
    ''' <summary>
    ''' The result of ShowDialog is not checked; a path is taken only when SelectedPath is
    ''' non-empty, which is not the case after cancelling a new dialog. A backslash is appended so
    ''' folder names can be joined directly: "C:\Data" becomes "C:\Data\", while "D:\" is kept as
    ''' is.
    ''' </summary>
    Private Sub txtImportStockItemPath_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtImportStockItemPath.ButtonClick
        Using fb As New FolderBrowserDialog()
            fb.ShowDialog()
            If Not fb.SelectedPath = String.Empty Then
                Dim strPath As String = fb.SelectedPath
                If Not strPath(strPath.Length - 1) = "\" Then
                    strPath += "\"
                End If
                txtImportStockItemPath.Text = strPath
            End If
        End Using
    End Sub
#End Region

#Region "Stock Adjustment"
    ''' <summary>
    ''' Works like the stock item picker but fills txtImportStockAdjPath.
    ''' </summary>
    Private Sub txtImportStockAdjPath_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtImportStockAdjPath.ButtonClick
        Using fb As New FolderBrowserDialog()
            fb.ShowDialog()
            If Not fb.SelectedPath = String.Empty Then
                Dim strPath As String = fb.SelectedPath
                If Not strPath(strPath.Length - 1) = "\" Then
                    strPath += "\"
                End If
                txtImportStockAdjPath.Text = strPath
            End If
        End Using
    End Sub
#End Region

#Region "Export Sales"
    ''' <summary>
    ''' Works like the stock item picker but fills txtExportSalesPath, which the sales save uses as
    ''' DirPath.
    ''' </summary>
    Private Sub txtExportSalesPath_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtExportSalesPath.ButtonClick
        Using fb As New FolderBrowserDialog()
            fb.ShowDialog()
            If Not fb.SelectedPath = String.Empty Then
                Dim strPath As String = fb.SelectedPath
                If Not strPath(strPath.Length - 1) = "\" Then
                    strPath += "\"
                End If
                txtExportSalesPath.Text = strPath
            End If
        End Using
    End Sub
#End Region

#Region "Grid View Control"

    ''' <summary>
    ''' One handler for all three checkboxes recomputes every group from all three states, so which
    ''' box raised the event does not matter. Each checkbox governs its group box, its grid or
    ''' detail boxes, its retrieve button and its detail save button.
    ''' </summary>
    Private Sub chkIntegrateType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIntegrateSales.CheckedChanged, chkIntegrateStockAdj.CheckedChanged, chkIntegrateStockItem.CheckedChanged

        If chkIntegrateStockItem.Checked = False Then
            grpStockItem1.Enabled = False
            grdStock.Enabled = False
            btnRetrieveStockField.Enabled = False
            btnSaveDetailStockItem.Enabled = False
        Else
            grpStockItem1.Enabled = True
            grdStock.Enabled = True
            btnRetrieveStockField.Enabled = True
            btnSaveDetailStockItem.Enabled = True
        End If

        If chkIntegrateStockAdj.Checked = False Then
            grpStockAdj1.Enabled = False
            grdStockAdj.Enabled = False
            btnRetrieveStockAdjField.Enabled = False
            btnSaveDetailStockAdj.Enabled = False
        Else
            grpStockAdj1.Enabled = True
            grdStockAdj.Enabled = True
            btnRetrieveStockAdjField.Enabled = True
            btnSaveDetailStockAdj.Enabled = True
        End If

        ' Sales has two group boxes, gbSalesM and gbSalesD, where the other types have a single
        ' grid.
        If chkIntegrateSales.Checked = False Then
            grpSales1.Enabled = False
            gbSalesM.Enabled = False
            gbSalesD.Enabled = False
            btnRetrieveSalesField.Enabled = False
            btnSaveDetailSales.Enabled = False
        Else
            grpSales1.Enabled = True
            gbSalesM.Enabled = True
            gbSalesD.Enabled = True
            btnRetrieveSalesField.Enabled = True
            btnSaveDetailSales.Enabled = True
        End If


    End Sub


    ''' <summary>
    ''' The Checked state of this box is read directly by btnSaveDetailSales_Click when the sales
    ''' configuration is saved.
    ''' </summary>
    Private Sub chkMultipleFileSales_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMultipleFileSales.CheckedChanged

    End Sub

    ''' <summary>
    ''' The Checked state of this box is read directly by btnSaveDetailSales_Click and stored as
    ''' IsCSByCounter.
    ''' </summary>
    Private Sub chkSalesByCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSalesByCounter.Click

    End Sub
#End Region


    ''' <summary>
    ''' The order is: connection test, ValidateStockConfig, confirmation, path normalisation,
    ''' creation of the imported-file folder, then one command. That command inserts or updates the
    ''' row for this Type and then runs the text from GenerateSQLScript_Stock.
    ''' </summary>
    Private Sub btnSaveDetailStockItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveDetailStockItem.Click
        If SmartSQLClient.Instance.TestConnection Then
            If ValidateStockConfig() Then
                If MessageBox.Show("Are you sure to save the stock configuration?", "Save Stock Configuration", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' Appended to the text box itself, so the stored DirPath and moveToPath both
                    ' have the separator. For example, "C:\In" plus folder "Done" gives
                    ' "C:\In\Done" rather than "C:\InDone".
                    If Not txtImportStockItemPath.Text.EndsWith("\") Then
                        txtImportStockItemPath.Text += "\"
                    End If

                    ' Created before the database write, so the folder exists even if the save
                    ' fails afterwards.
                    Dim moveToPath As String = txtImportStockItemPath.Text + txtStockItemFolder.Text
                    If Not Directory.Exists(moveToPath) Then
                        Directory.CreateDirectory(moveToPath)
                    End If

                    Dim sb As New System.Text.StringBuilder()
                    Dim errMsg As New SmartAccErrMsgList

                    With sb
                        ' The insert-or-update keeps at most one row per Type when the rows come
                        ' only from here. Each @…#s placeholder name matches a SetParameter call
                        ' below.
                        .AppendLine("If not exists(Select 1 from AcILinxIntegration where Type=@Type#s)")
                        .AppendLine("Begin")
                        .AppendLine("")
                        .AppendLine("INSERT INTO AcILinxIntegration")
                        .AppendLine("(Type,DirPath,ExcelFileName,FileFormat,ImportedFileFolder,MasterWSName,DetailWSName,IsMultipleFile,IsCSByCounter)")
                        .AppendLine("Select @Type#s,@DirPath#s,@ExcelFileName#s,@FileFormat#s,@ImportedFileFolder#s,")
                        .AppendLine("@MasterWSName#s,@DetailWSName#s,@IsMultipleFile#s,@IsCSByCounter#s")
                        .AppendLine("")
                        .AppendLine("End Else Begin")
                        .AppendLine("")
                        .AppendLine("Update AcILinxIntegration Set")
                        .AppendLine("DirPath=@DirPath#s")
                        .AppendLine(",ExcelFileName=@ExcelFileName#s")
                        .AppendLine(",FileFormat=@FileFormat#s")
                        .AppendLine(",ImportedFileFolder=@ImportedFileFolder#s")
                        .AppendLine(",MasterWSName=@MasterWSName#s")
                        .AppendLine(",DetailWSName=@DetailWSName#s")
                        .AppendLine(",IsMultipleFile=@IsMultipleFile#s")
                        .AppendLine(",IsCSByCounter=@IsCSByCounter#s")
                        .AppendLine("Where Type=@Type#s")
                        .AppendLine("")
                        .AppendLine("End")
                        .AppendLine("")
                        ' The generated script becomes part of the same command text, so a failure
                        ' in either the upsert or the script is reported through the same errMsg.
                        .AppendLine(GenerateSQLScript_Stock())
                    End With

                    Try
                        Dim cmd As New SmartSQLClientCommand(sb.ToString)
                        cmd.SetParameter("Type", IntegrateType_Stock)
                        cmd.SetParameter("DirPath", txtImportStockItemPath.Text.Trim())
                        cmd.SetParameter("ExcelFileName", txtFileNameStockItem.Text.Trim())
                        ' Stock items use neither FileFormat, DetailWSName, IsMultipleFile nor
                        ' IsCSByCounter. Empty strings are stored, so an update clears any earlier
                        ' values in those columns for this Type.
                        cmd.SetParameter("FileFormat", "")
                        cmd.SetParameter("ImportedFileFolder", txtStockItemFolder.Text.Trim())
                        cmd.SetParameter("MasterWSName", txtWSNameStockItem.Text.Trim())
                        cmd.SetParameter("DetailWSName", "")
                        cmd.SetParameter("IsMultipleFile", "")
                        cmd.SetParameter("IsCSByCounter", "")
                        cmd.ExecuteNonQueryCommand(errMsg)

                        ' Failures arrive two ways: as entries in errMsg from
                        ' ExecuteNonQueryCommand, or as exceptions caught below.
                        If errMsg.Count <> 0 Then
                            MessageBox.Show(errMsg.Text, "Error Save Stock Configuration", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Else
                            MessageBox.Show("Stock Configuration Saved.", "Save Stock Configuration", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Error Save Stock Configuration", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
            End If
        Else
            MessageBox.Show("No Connection to SmartSQL database.", "No Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as the stock item save, using the adjustment controls,
    ''' IntegrateType_StockAdj and GenerateSQLScript_StockAdj.
    ''' </summary>
    Private Sub btnSaveDetailStockAdj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveDetailStockAdj.Click
        If SmartSQLClient.Instance.TestConnection Then
            If ValidateStockAdjConfig() Then
                If MessageBox.Show("Are you sure to save the stock adjustment configuration?", "Save Stock Adjustment Configuration", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    If Not txtImportStockAdjPath.Text.EndsWith("\") Then
                        txtImportStockAdjPath.Text += "\"
                    End If

                    ' Same joining rule as for stock items: the path already ends with "\", so the
                    ' folder name is added straight after it.
                    Dim moveToPath As String = txtImportStockAdjPath.Text + txtStockAdjFolder.Text
                    If Not Directory.Exists(moveToPath) Then
                        Directory.CreateDirectory(moveToPath)
                    End If

                    Dim sb As New System.Text.StringBuilder()
                    Dim errMsg As New SmartAccErrMsgList

                    With sb
                        .AppendLine("If not exists(Select 1 from AcILinxIntegration where Type=@Type#s)")
                        .AppendLine("Begin")
                        .AppendLine("")
                        .AppendLine("INSERT INTO AcILinxIntegration")
                        .AppendLine("(Type,DirPath,ExcelFileName,FileFormat,ImportedFileFolder,MasterWSName,DetailWSName,IsMultipleFile,IsCSByCounter)")
                        .AppendLine("Select @Type#s,@DirPath#s,@ExcelFileName#s,@FileFormat#s,@ImportedFileFolder#s,")
                        .AppendLine("@MasterWSName#s,@DetailWSName#s,@IsMultipleFile#s,@IsCSByCounter#s")
                        .AppendLine("")
                        .AppendLine("End Else Begin")
                        .AppendLine("")
                        .AppendLine("Update AcILinxIntegration Set")
                        .AppendLine("DirPath=@DirPath#s")
                        .AppendLine(",ExcelFileName=@ExcelFileName#s")
                        .AppendLine(",FileFormat=@FileFormat#s")
                        .AppendLine(",ImportedFileFolder=@ImportedFileFolder#s")
                        .AppendLine(",MasterWSName=@MasterWSName#s")
                        .AppendLine(",DetailWSName=@DetailWSName#s")
                        .AppendLine(",IsMultipleFile=@IsMultipleFile#s")
                        .AppendLine(",IsCSByCounter=@IsCSByCounter#s")
                        .AppendLine("Where Type=@Type#s")
                        .AppendLine("")
                        .AppendLine("End")
                        .AppendLine("")
                        .AppendLine(GenerateSQLScript_StockAdj())
                    End With

                    Try
                        Dim cmd As New SmartSQLClientCommand(sb.ToString)
                        ' As with stock items, the four unused columns are written as empty
                        ' strings so an update clears them.
                        cmd.SetParameter("Type", IntegrateType_StockAdj)
                        cmd.SetParameter("DirPath", txtImportStockAdjPath.Text.Trim())
                        cmd.SetParameter("ExcelFileName", txtFileNameStockAdj.Text.Trim())
                        cmd.SetParameter("FileFormat", "")
                        cmd.SetParameter("ImportedFileFolder", txtStockAdjFolder.Text.Trim())
                        cmd.SetParameter("MasterWSName", txtWSNameStockAdj.Text.Trim())
                        cmd.SetParameter("DetailWSName", "")
                        cmd.SetParameter("IsMultipleFile", "")
                        cmd.SetParameter("IsCSByCounter", "")
                        cmd.ExecuteNonQueryCommand(errMsg)

                        If errMsg.Count <> 0 Then
                            MessageBox.Show(errMsg.Text, "Error Save Stock Adjustment Configuration", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Else
                            MessageBox.Show("Configuration Saved.", "Save Stock Adjustment Configuration", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Error Save Stock Adjustment Configuration", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
            End If
        Else
            MessageBox.Show("No Connection to SmartSQL database.", "No Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Differs from the two stock saves: no folder is created, ImportedFileFolder is stored empty,
    ''' and FileFormat, both sheet names and the two checkbox flags are filled from the form.
    ''' </summary>
    Private Sub btnSaveDetailSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveDetailSales.Click
        If SmartSQLClient.Instance.TestConnection Then
            If ValidateSalesConfig() Then
                If MessageBox.Show("Are you sure to save the sales configuration?", "Save Sales Configuration", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    If Not txtExportSalesPath.Text.EndsWith("\") Then
                        txtExportSalesPath.Text += "\"
                    End If

                    Dim sb As New System.Text.StringBuilder()
                    Dim errMsg As New SmartAccErrMsgList

                    With sb
                        .AppendLine("If not exists(Select 1 from AcILinxIntegration where Type=@Type#s)")
                        .AppendLine("Begin")
                        .AppendLine("")
                        .AppendLine("INSERT INTO AcILinxIntegration")
                        .AppendLine("(Type,DirPath,ExcelFileName,FileFormat,ImportedFileFolder,MasterWSName,DetailWSName,IsMultipleFile,IsCSByCounter)")
                        .AppendLine("Select @Type#s,@DirPath#s,@ExcelFileName#s,@FileFormat#s,@ImportedFileFolder#s,")
                        .AppendLine("@MasterWSName#s,@DetailWSName#s,@IsMultipleFile#s,@IsCSByCounter#s")
                        .AppendLine("")
                        .AppendLine("End Else Begin")
                        .AppendLine("")
                        .AppendLine("Update AcILinxIntegration Set")
                        .AppendLine("DirPath=@DirPath#s")
                        .AppendLine(",ExcelFileName=@ExcelFileName#s")
                        .AppendLine(",FileFormat=@FileFormat#s")
                        .AppendLine(",ImportedFileFolder=@ImportedFileFolder#s")
                        .AppendLine(",MasterWSName=@MasterWSName#s")
                        .AppendLine(",DetailWSName=@DetailWSName#s")
                        .AppendLine(",IsMultipleFile=@IsMultipleFile#s")
                        .AppendLine(",IsCSByCounter=@IsCSByCounter#s")
                        .AppendLine("Where Type=@Type#s")
                        .AppendLine("")
                        .AppendLine("End")
                        .AppendLine("")
                        .AppendLine(GenerateSQLScript_Sales())
                    End With

                    Try
                        Dim cmd As New SmartSQLClientCommand(sb.ToString)
                        ' The sales row is keyed by IntegrateType_CashSales.
                        cmd.SetParameter("Type", IntegrateType_CashSales)
                        cmd.SetParameter("DirPath", txtExportSalesPath.Text.Trim())
                        cmd.SetParameter("ExcelFileName", txtFileNameSales.Text.Trim())
                        ' The file format is taken from the combo text as is, without the Trim
                        ' applied to the other text fields.
                        cmd.SetParameter("FileFormat", cboFileFormatSales.Text)
                        cmd.SetParameter("ImportedFileFolder", "")
                        cmd.SetParameter("MasterWSName", txtWSNameMSales.Text.Trim())
                        cmd.SetParameter("DetailWSName", txtWSNameDSales.Text.Trim())
                        ' Both flags come straight from the checkboxes through getYNFromBoolean,
                        ' not from class properties as in btnSaveSetting2_Click.
                        cmd.SetParameter("IsMultipleFile", getYNFromBoolean(chkMultipleFileSales.Checked))
                        cmd.SetParameter("IsCSByCounter", getYNFromBoolean(chkSalesByCounter.Checked))
                        cmd.ExecuteNonQueryCommand(errMsg)

                        If errMsg.Count <> 0 Then
                            MessageBox.Show(errMsg.Text, "Error Save Sales Configuration", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Else
                            MessageBox.Show("Configuration Saved.", "Save Sales Configuration", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Error Save Sales Configuration", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
            End If
        Else
            MessageBox.Show("No Connection to SmartSQL database.", "No Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
