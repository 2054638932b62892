' Loads the SmartSQL integration settings from SmartClientEmbeddedDB.Instance into this setup
' screen and builds a SQL Server connection string from the instance, database and credential
' fields. Each Y/N flag is normalised in the shared settings before it is bound to its checkbox.
' The same settings object then re-initialises SmartSQLClient with the stored connection string;
' only if that connection succeeds are the three Retrieve...Field methods called. The test button
' re-initialises SmartSQLClient with the string built from the current fields. The instance
' dropdown fills itself once, from the SQL Server enumerator and table prepared in the
' constructor.
Imports SmartAccLibrary
Imports System.Text
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class int20140SetupWizard_SmartSQL
    Inherits smartScreenBase

    Public Sub New()
        InitializeComponent()
        ' The shared enumerator is kept for cboInstanceName_ButtonClick. tableServers starts as an
        ' empty table so that the first click sees zero rows and runs the network enumeration.
        servers = SqlDataSourceEnumerator.Instance
        tableServers = New DataTable
    End Sub

    Private Sub int20140SetupWizard_SmartSQL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        lblRemarkStockName.ToolTip = GetRemarkToolTip("StockMaster")
        lblRemarkStockAdjName.ToolTip = GetRemarkToolTip(IntegrateType_StockAdj)

        cboInstanceName.Text = SmartClientEmbeddedDB.Instance.DatabaseInstance_SmartSQL
        cboDatabaseName.Text = SmartClientEmbeddedDB.Instance.DatabaseName_SmartSQL
        txtUserName.Text = SmartClientEmbeddedDB.Instance.DatabaseUserName_SmartSQL
        txtPassword.Text = SmartClientEmbeddedDB.Instance.DatabasePassword_SmartSQL

        ' Any stored value other than "Y" is rewritten as "N" in the shared settings, and that
        ' includes Nothing, which VB string equality treats as empty. The Equals call on the next
        ' line therefore always runs on a non-null string. The same pattern repeats for each flag
        ' below.
        If SmartClientEmbeddedDB.Instance.DatabaseIsIntegratedSecurity_SmartSQL = "Y" Then
        Else
            SmartClientEmbeddedDB.Instance.DatabaseIsIntegratedSecurity_SmartSQL = "N"
        End If
        chkIntegratedSecurity.Checked = SmartClientEmbeddedDB.Instance.DatabaseIsIntegratedSecurity_SmartSQL.Equals("Y")

        ' This sets the same enabled state as chkIntegratedSecurity_EditValueChanged, so
        ' credentials can only be typed when SQL authentication is chosen.
        If chkIntegratedSecurity.Checked Then
            txtUserName.Enabled = False
            txtPassword.Enabled = False
        Else
            txtUserName.Enabled = True
            txtPassword.Enabled = True
        End If

        ' The stored string is shown as saved, not rebuilt by getConnectionString. It can differ
        ' from the fields above until the integrated security box is toggled.
        txtConnectionString.Text = SmartClientEmbeddedDB.Instance.DatabaseConnectionString_SmartSQL

        If SmartClientEmbeddedDB.Instance.IntegrateStockItem_SmartSQL = "Y" Then
        Else
            SmartClientEmbeddedDB.Instance.IntegrateStockItem_SmartSQL = "N"
        End If
        chkIntegrateStockItem.Checked = SmartClientEmbeddedDB.Instance.IntegrateStockItem_SmartSQL.Equals("Y")
        If SmartClientEmbeddedDB.Instance.IntegrateStockAdj_SmartSQL = "Y" Then
        Else
            SmartClientEmbeddedDB.Instance.IntegrateStockAdj_SmartSQL = "N"
        End If
        chkIntegrateStockAdj.Checked = SmartClientEmbeddedDB.Instance.IntegrateStockAdj_SmartSQL.Equals("Y")

        If SmartClientEmbeddedDB.Instance.IntegrateSales_SmartSQL = "Y" Then
        Else
            SmartClientEmbeddedDB.Instance.IntegrateSales_SmartSQL = "N"
        End If
        chkIntegrateSales.Checked = SmartClientEmbeddedDB.Instance.IntegrateSales_SmartSQL.Equals("Y")

        If SmartClientEmbeddedDB.Instance.EnableLogFile_SmartSQL = "Y" Then
        Else
            SmartClientEmbeddedDB.Instance.EnableLogFile_SmartSQL = "N"
        End If
        chkEnableLog.Checked = SmartClientEmbeddedDB.Instance.EnableLogFile_SmartSQL.Equals("Y")

        '---------------------------------------------STOCK ITEM---------------------------------------------
        txtImportStockItemPath.Text = SmartClientEmbeddedDB.Instance.ImportStockItemPath_SmartSQL

        txtFileNameStockItem.Text = SmartClientEmbeddedDB.Instance.FileNameStockItem_SmartSQL
        txtWSNameStockItem.Text = SmartClientEmbeddedDB.Instance.WSNameStockItem_SmartSQL
        txtStockItemFolder.Text = SmartClientEmbeddedDB.Instance.StockItemFolder_SmartSQL

        '---------------------------------------------STOCK ADJ----------------------------------------------
        txtImportStockAdjPath.Text = SmartClientEmbeddedDB.Instance.ImportStockAdjPath_SmartSQL

        txtFileNameStockAdj.Text = SmartClientEmbeddedDB.Instance.FileNameStockAdj_SmartSQL
        txtWSNameStockAdj.Text = SmartClientEmbeddedDB.Instance.WSNameStockAdj_SmartSQL
        txtStockAdjFolder.Text = SmartClientEmbeddedDB.Instance.StockAdjFolder_SmartSQL

        '-------------------------------------------------SALES----------------------------------------------
        txtExportSalesPath.Text = SmartClientEmbeddedDB.Instance.ExportSalesPath_SmartSQL

        txtFileNameSales.Text = SmartClientEmbeddedDB.Instance.FileNameSales_SmartSQL

        ' The .xls entry is always at index 0, and the selection code below falls back to index 0.
        cboFileFormatSales.Properties.Items.Clear()
        cboFileFormatSales.Properties.Items.Add("Excel 97-2003 Workbook (*.xls)")

        'check excel version if more than 11, it mean 2007 or later
        Dim xp As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.ApplicationClass
        Try
            ' If reading Version throws, the exception is swallowed and only the .xls format is
            ' offered.
            If xp.Version >= 12 Then
                cboFileFormatSales.Properties.Items.Add("Excel Workbook (*.xlsx)")
            End If
        Catch ex As Exception
        Finally
            ' Releasing the COM reference and forcing a collection stops this reference from
            ' keeping the Excel instance created above alive.
            If Marshal.IsComObject(xp) Then Marshal.ReleaseComObject(xp)
            xp = Nothing
            GC.Collect()
        End Try

        ' The stored format text is matched case-insensitively against the list entries. If
        ' nothing matches, for example a saved .xlsx when only .xls was added, this block sets no
        ' index. A stored value that is Nothing or empty selects .xls.
        If Not SmartClientEmbeddedDB.Instance.FileFormatSales_SmartSQL Is Nothing Then
            If SmartClientEmbeddedDB.Instance.FileFormatSales_SmartSQL.ToString <> "" Then
                For i = 0 To cboFileFormatSales.Properties.Items.Count - 1
                    If String.Compare(cboFileFormatSales.Properties.Items(i).ToString, SmartClientEmbeddedDB.Instance.FileFormatSales_SmartSQL.ToString, True) = 0 Then
                        cboFileFormatSales.SelectedIndex = i
                        Exit For
                    End If
                Next
            Else
                cboFileFormatSales.SelectedIndex = 0
            End If
        Else
            cboFileFormatSales.SelectedIndex = 0
        End If

        txtWSNameMSales.Text = SmartClientEmbeddedDB.Instance.WSNameMSales_SmartSQL
        txtWSNameDSales.Text = SmartClientEmbeddedDB.Instance.WSNameDSales_SmartSQL

        If SmartClientEmbeddedDB.Instance.MultipleFileSales_SmartSQL = "Y" Then
        Else
            SmartClientEmbeddedDB.Instance.MultipleFileSales_SmartSQL = "N"
        End If
        chkMultipleFileSales.Checked = SmartClientEmbeddedDB.Instance.MultipleFileSales_SmartSQL.Equals("Y")

        ' The default here is the opposite of the other flags. Anything other than "N", including
        ' an unset value, becomes "Y", so counter sales start checked.
        If SmartClientEmbeddedDB.Instance.SalesByCounter_SmartSQL = "N" Then
        Else
            SmartClientEmbeddedDB.Instance.SalesByCounter_SmartSQL = "Y"
        End If
        chkSalesByCounter.Checked = SmartClientEmbeddedDB.Instance.SalesByCounter_SmartSQL.Equals("Y")

        ' If the stored connection fails, the field retrievals are skipped without any message.
        SmartSQLClient.ReInitInstance(SmartClientEmbeddedDB.Instance.DatabaseConnectionString_SmartSQL)
        If SmartSQLClient.Instance.TestConnection Then
            RetrieveStockField(True)
            RetrieveStockAdjField(True)
            RetrieveSalesField(True)
        End If

    End Sub

    ''' <summary>
    ''' Builds the tooltip text for an import file name. The example names come from the current
    ''' date with the given prefix, so the month name and the "ddMMMyyyy" form follow the current
    ''' culture. The text only illustrates asterisk matching; no files are searched here.
    ''' </summary>
    Private Function GetRemarkToolTip(ByVal FileNamePrefix As String) As String
        Dim sb As New StringBuilder
        Dim strFileMonthly As String = FileNamePrefix & "_" & Now.ToString("MMMM")
        Dim strFileDaily As String = FileNamePrefix & "_" & Now.ToString("yyyy-MM-dd")
        Dim strFileCustomFormat As String = FileNamePrefix & "_" & Now.ToString("ddMMMyyyy")
        ' "123" shows that * matches trailing characters. The bare prefix in the next line shows
        ' that * also matches nothing.
        Dim strFileSame As String = FileNamePrefix & "123"
        Dim strFileNameStar As String = FileNamePrefix

        sb.AppendLine("   Put asterisk (*) in the import file name to let the system search for all files that match the pattern in the import path.")
        sb.AppendLine("")
        sb.AppendLine("   Eg1:  " & FileNamePrefix & "_*.xlsx")
        sb.AppendLine("")
        sb.AppendLine("             System will import the following file:")
        sb.AppendLine("             " & strFileMonthly & ".xlsx")
        sb.AppendLine("             " & strFileDaily & ".xlsx")
        sb.AppendLine("             " & strFileCustomFormat & ".xlsx")
        sb.AppendLine("")
        sb.AppendLine("   Eg2:  " & FileNamePrefix & "*.xls")
        sb.AppendLine("")
        sb.AppendLine("             System will import the following file:")
        sb.AppendLine("             " & strFileSame & ".xls")
        sb.AppendLine("             " & strFileNameStar & ".xls")


        Return sb.ToString
    End Function
    ''' <summary>
    ''' Toggling authentication is the only shown event that rebuilds txtConnectionString from the
    ''' fields.
    ''' </summary>
    Private Sub chkIntegratedSecurity_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIntegratedSecurity.EditValueChanged
        If chkIntegratedSecurity.Checked Then
            txtUserName.Enabled = False
            txtPassword.Enabled = False
        Else
            txtUserName.Enabled = True
            txtPassword.Enabled = True
        End If
        ValidateConnectionString()
    End Sub

    Private Sub ValidateConnectionString()
        txtConnectionString.EditValue = getConnectionString()
    End Sub

    ''' <summary>
    ''' With integrated security, user and password are left out. Otherwise they are inserted as
    ''' typed. For example, instance "SRV\SQL" and database "Acc" with integrated security give
    ''' "Data Source=SRV\SQL;Initial Catalog=Acc;Integrated Security=True;Asynchronous Processing =
    ''' True".
    ''' </summary>
    Private Function getConnectionString() As String
        Dim ConnString As String = String.Empty
        If IsIntegratedSecurity Then
            ConnString = String.Format("Data Source={0};Initial Catalog={1};Integrated Security=True;Asynchronous Processing = True", cboInstanceName.Text, cboDatabaseName.Text)
        Else
            ConnString = String.Format("Data Source={0};Initial Catalog={1};Persist Security Info=True;User ID={2};Password={3};Asynchronous Processing = True", cboInstanceName.Text, cboDatabaseName.Text, txtUserName.Text, txtPassword.Text)
        End If
        Return ConnString
    End Function

    Private ReadOnly Property IsIntegratedSecurity() As Boolean
        Get
            Return chkIntegratedSecurity.Checked
        End Get
    End Property
    ''' <summary>
    ''' Maps True to "Y" and False to "N", the only two values the Load normalisation leaves in the
    ''' flag settings.
    ''' </summary>
    Private Function getYNFromBoolean(ByVal value As Boolean) As String
        If value Then
            Return "Y"
        Else : Return "N"
        End If

    End Function
    ''' <summary>
    ''' These properties read the checkbox state live each time and hold no copy.
    ''' </summary>
    Private ReadOnly Property IsIntegrateStockItem() As Boolean
        Get
            Return chkIntegrateStockItem.Checked
        End Get
    End Property
    Private ReadOnly Property IsIntegrateStockAdj() As Boolean
        Get
            Return chkIntegrateStockAdj.Checked
        End Get
    End Property
    Private ReadOnly Property IsIntegrateSales() As Boolean
        Get
            Return chkIntegrateSales.Checked
        End Get
    End Property
    Private ReadOnly Property IsEnabledLogFile() As Boolean
        Get
            Return chkEnableLog.Checked
        End Get
    End Property

    Private Sub btnTestConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestConnection.Click
        ' The fields are trimmed, so whitespace-only names count as blank. Both checks run because
        ' And does not short-circuit.
        If Not cboInstanceName.Text.Trim = "" And Not cboDatabaseName.Text.Trim = "" Then
            TestSmartSQLDatabaseConnection()
        Else
            MessageBox.Show("Instance Name and Database Name Cannot Be Blank !", "Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Tests the string built from the current fields, not the contents of txtConnectionString.
    ''' ReInitInstance replaces the shared SmartSQLClient instance even when the test fails, so
    ''' later SmartSQLClient calls use this string. The click handler ignores the Boolean result.
    ''' </summary>
    Private Function TestSmartSQLDatabaseConnection() As Boolean
        Dim Result As Boolean = False
        SmartSQLClient.ReInitInstance(getConnectionString)
        If SmartSQLClient.Instance.TestConnection Then
            MessageBox.Show("Success to connect to SmartSQL database: " & cboDatabaseName.Text, "Test Connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Result = True
        Else
            MessageBox.Show("Failed to connect to SmartSQL database: " & cboDatabaseName.Text, "Test Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Result = False
        End If

        Return Result

    End Function

    Private Sub cboInstanceName_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cboInstanceName.ButtonClick
        ' The enumeration runs only while the cached table is empty. After one successful lookup
        ' that found servers, later clicks do nothing. A lookup that returned no rows is retried
        ' on the next click.
        If tableServers.Rows.Count = 0 Then
            Try
                ' The placeholder stays visible while GetDataSources blocks, because the lookup
                ' runs on the UI thread.
                cboInstanceName.EditValue = "Retrieving...please wait."

                tableServers = servers.GetDataSources

                Dim sources As List(Of String) = New List(Of String)

                For Each dsRow As DataRow In tableServers.Rows

                    ' A default instance has an empty InstanceName and is listed by server name
                    ' alone. A named instance is listed as "SERVER\INSTANCE", the form Data Source
                    ' expects.
                    If String.IsNullOrEmpty(dsRow("InstanceName").ToString) Then
                        sources.Add(dsRow("ServerName").ToString)
                    Else : sources.Add(dsRow("ServerName") & "\" & dsRow("InstanceName"))
                    End If

                Next

                cboInstanceName.Properties.Items.AddRange(sources)
            Finally
                ' Whether or not the lookup throws, the editor is reset to the stored instance,
                ' which discards any name typed before the click. An exception still propagates,
                ' because there is no Catch.
                cboInstanceName.EditValue = SmartClientEmbeddedDB.Instance.DatabaseInstance_SmartSQL
            End Try
        End If

    End Sub

End Class
