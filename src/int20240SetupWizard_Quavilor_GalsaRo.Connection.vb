Imports SmartIMSFileIntegration.SmartIMSLibrary
Imports SmartAccLibrary
Imports SmartAccLibrary.SmartAcc.Security

Partial Public Class int20240SetupWizard_Quavilor_GalsaRo
    Inherits SmartIMSFileIntegration.smartScreenBase

    Public Sub New()
        InitializeComponent()
        servers = System.Data.Sql.SqlDataSourceEnumerator.Instance
        tableServers = New DataTable()
    End Sub

    ''' <summary>
    ''' Reads and writes the combo's text directly, so the value may be a typed name that is not
    ''' among the listed items.
    ''' </summary>
    Public Property Database() As String
        Get
            Return cbDatabase.Text
        End Get
        Set(ByVal value As String)
            cbDatabase.Text = value
        End Set
    End Property

    Public WriteOnly Property Databases() As String()

        Set(ByVal value As String())
            ' Clears before adding, so the list holds only the names from the last retrieval
            ' rather than piling up.
            cbDatabase.Properties.Items.Clear()
            cbDatabase.Properties.Items.AddRange(value)
        End Set
    End Property

    Public WriteOnly Property DefaultDatabase() As String

        Set(ByVal Value As String)
            ' An empty value leaves the selection as it is; Nothing compares equal to an empty
            ' string in Visual Basic, so it is skipped too.
            If (Value <> "") Then
                ' A name not in the list gives IndexOf -1, so no item ends up selected, for
                ' example a stored last database the server no longer offers.
                cbDatabase.SelectedIndex = cbDatabase.Properties.Items.IndexOf(Value)
            End If
        End Set
    End Property

    Private Sub int20240SetupWizard_Quavilor_GalsaRo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the form from stored settings; any exception is swallowed, so the field that
        ' failed and every field after it keep their designer values.
        Try
            txtAcServerProtocol.EditValue = SmartClientEmbeddedDB.Instance().AcServerProtocol
            txtAcServerIPHost.Text = SmartClientEmbeddedDB.Instance().AcServerIPHost
            txtAcServerPort.Text = SmartClientEmbeddedDB.Instance().AcServerPort
            tbUserName.Text = SmartClientEmbeddedDB.Instance().LastUserName
            tbPassword.Text = SmartClientEmbeddedDB.Instance().LastPassword
            cbDatabase.Text = SmartClientEmbeddedDB.Instance().LastDatabaseName
            ' Only the exact value "Y" ticks the box; "y", "N" or anything else leaves it clear.
            txtEnableLogActivity.Checked = SmartClientEmbeddedDB.Instance().EnableLogFile.Equals("Y")
            'Step 2 Settings
            cboCompanyID.Text = SmartClientEmbeddedDB.Instance().QuavilorAcCompanyID_GalsaRo
            txtCustomerCode.Text = SmartClientEmbeddedDB.Instance().QuavilorCustomerCode_GalsaRo
            Dim dtValue As DateTime
            ' A stored date that does not parse leaves the editor at its current value instead of
            ' failing the load.
            If DateTime.TryParse(SmartClientEmbeddedDB.Instance().QuavilorIntegrationStartDate_GalsaRo, dtValue) Then dtIntegrationStartDate.DateTime = dtValue
            If DateTime.TryParse(SmartClientEmbeddedDB.Instance().QuavilorIntegrationDocumentDate_GalsaRo, dtValue) Then dtIntegrationDocumentDate.DateTime = dtValue
            txtExportFilePath.Text = SmartClientEmbeddedDB.Instance().QuavilorExportFilePath_GalsaRo
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes one message to all three status labels, green on success and red on failure.
    ''' </summary>
    Private Sub RefreshLabelStatus(ByVal strMessage As String, ByVal bIsSuccess As Boolean)
        lblConnectStatus.Text = strMessage
        lblConnectStatus2.Text = strMessage
        lblConnectStatus4.Text = strMessage
        If bIsSuccess Then
            lblConnectStatus.Appearance.ForeColor = Color.Green
            lblConnectStatus2.Appearance.ForeColor = Color.Green
            lblConnectStatus4.Appearance.ForeColor = Color.Green
        Else
            lblConnectStatus.Appearance.ForeColor = Color.Red
            lblConnectStatus2.Appearance.ForeColor = Color.Red
            lblConnectStatus4.Appearance.ForeColor = Color.Red
        End If
    End Sub

    Private Sub btnSaveStep01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveStep01.Click
        ' Forces logging on, so the connection detail is always saved with "Y" whatever the user
        ' had ticked.
        txtEnableLogActivity.EditValue = "Y"
        If System.Windows.Forms.MessageBox.Show("Are you sure to save the settings?", "Save Settings", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
            ' AndAlso runs the default script only after a successful login, and nothing is
            ' written unless both succeed; each failure has already shown its own message.
            If PerformLogin() AndAlso RunDefaultValueScript() Then
                SmartClientEmbeddedDB.Instance().WritePropertyServerRegisterDetail(STR_AcServerConnectionName, txtAcServerProtocol.Text, txtAcServerIPHost.Text, txtAcServerPort.Text)
                SmartClientEmbeddedDB.Instance().WritePropertyServerConnectionDetail(STR_AcServerConnectionName, cbDatabase.Text, tbUserName.Text, tbPassword.Text, txtEnableLogActivity.EditValue.ToString())
                SmartClientEmbeddedDB.Instance().RefreshProperty()
                RefreshLabelStatus("GalsaRo database connection information saved.", True)
            End If
        End If
    End Sub

    Private Sub btnRetrieveDatabaseListing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrieveDatabaseListing.Click
        RetrieveDatabaseListing()
    End Sub

    Private Sub SmartConnectionLib_ResetInstance()
        SmartConnectionLib.ResetInstance(String.Format("{2}://{0}:{1}/bin", txtAcServerIPHost.Text, txtAcServerPort.Text, txtAcServerProtocol.Text), STR_SmartIMSService)
    End Sub

    Private Sub RetrieveDatabaseListing()
        Try
            ' The connection is rebuilt before each retrieval so that edits to host, port or
            ' protocol take effect.
            SmartConnectionLib_ResetInstance()
            Databases = SmartConnectionLib.Instance().SmartLoginService.GetConnectionNames()
            ' With no last database stored, the server's default connection is preselected;
            ' otherwise the last one used is preselected.
            If SmartClientEmbeddedDB.Instance().LastDatabaseName = String.Empty Then
                DefaultDatabase = SmartConnectionLib.Instance().SmartLoginService.GetDefaultConnectionName()
            Else
                DefaultDatabase = SmartClientEmbeddedDB.Instance().LastDatabaseName
            End If
            RefreshLabelStatus("Database listing retrieved. Please choose the desired database for data synchronization.", True)
        Catch ex As Exception
            ' Any failure ends here with the same message; if it happens before the list is set,
            ' the old list stays.
            RefreshLabelStatus("Failed to retrieve database listing. Please input correct IP Address/Host Name, Port Number, and Security Protocol.", False)
        End Try
    End Sub

#Region "Security"


    ''' <summary>
    ''' Returns True only when the service accepts the login; a refusal and an exception both give
    ''' False, with different status messages.
    ''' </summary>
    Private Function PerformLogin() As Boolean
        Dim bIsSuccess As Boolean = False
        Try
            SmartConnectionLib_ResetInstance()
            Dim sSecurity As New SmartAccSecurity(SmartAccSecureKey.SmartTripleDesKey, SmartAccSecureKey.SmartTripleDesIV)
            ' The password is lower-cased before Triple DES encryption, so passwords that differ
            ' only in case send the same value.
            If SmartConnectionLib.Instance().SmartLoginService.Login(tbUserName.Text, sSecurity.Encrypt(tbPassword.Text.ToLower), cbDatabase.Text, SmartConnectionLib.Instance().SmartUserInfo) Then
                RefreshLabelStatus("Successfully login to GalsaRo Database.", True)
                bIsSuccess = True
            Else
                RefreshLabelStatus("Failed to login to GalsaRo Database. Please input correct user name and password.", False)
                bIsSuccess = False
            End If
        Catch ex As Exception
            RefreshLabelStatus("No Connection! Please make sure GalsaRo Server Socket is turned on and correct information input in Step 1.", False)
            bIsSuccess = False
        End Try
        Return bIsSuccess
    End Function

    Private Sub btnTestLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestLogin.Click
        ' The result is ignored here; the status labels set by the login show the outcome.
        PerformLogin()
    End Sub

#End Region

    Private Function RunDefaultValueScript() As Boolean
        ' The script must be in the application's startup folder; without it step 1 cannot be
        ' saved.
        Dim sFilePath As String = System.Windows.Forms.Application.StartupPath & "\zenneRa_GalsaRo_Quavilor_Default.sql"
        If System.IO.File.Exists(sFilePath) Then
            ' Splits the script into batches at lines holding only GO, in any case; Multiline
            ' makes ^ and $ match at each line, so "A\r\nGO\r\nB" gives "A\r\n" and "\nB", while
            ' "GO 5" is not a separator.
            Dim reg As System.Text.RegularExpressions.Regex = New System.Text.RegularExpressions.Regex("^\s*GO\s*$", System.Text.RegularExpressions.RegexOptions.IgnoreCase Or System.Text.RegularExpressions.RegexOptions.Multiline)
            Dim listCommands() As String = reg.Split(System.IO.File.ReadAllText(sFilePath))
            Dim msgError As New SmartAccErrMsgList
            ' Every batch runs even after one fails, with errors gathered in msgError, so the
            ' other batches are still applied, yet any error makes the function return False and
            ' blocks the save.
            For Each sCommand As String In listCommands
                Dim oSmartCmd As New SmartCommand(sCommand)
                oSmartCmd.ExecuteNonQueryCommand(msgError)
            Next
            If msgError.Count > 0 Then
                System.Windows.Forms.MessageBox.Show(msgError.Text, "Error populating default value in GalsaRo, please retry.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Else
                Return True
            End If
        Else
            System.Windows.Forms.MessageBox.Show("Default Script for GalsaRo not found!", "Error Run Script GalsaRo", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
    End Function

    Private Function VerifyStep1() As Boolean
        Dim bIsSuccess As Boolean = False
        ' Step 1 counts as valid only when a fresh login with the current fields succeeds.
        bIsSuccess = PerformLogin()
        Return bIsSuccess
    End Function

    Private Function VerifyStep2() As Boolean
        ' Every field is required, and And evaluates all the tests; each date must also be later
        ' than 1 January 1900, so 1900-01-01 00:00 fails while 1900-01-02 passes.
        If cboCompanyID.Text.Trim <> "" And txtCustomerCode.Text.Trim <> "" And dtIntegrationStartDate.Text <> "" And dtIntegrationStartDate.DateTime > CDate("1900-01-01") _
            And dtIntegrationDocumentDate.Text <> "" And dtIntegrationDocumentDate.DateTime > CDate("1900-01-01") _
            And txtExportFilePath.Text.Trim <> "" Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
