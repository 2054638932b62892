Public Class int20040SetupWizard

#Region " Constant String "

    ''' <summary>
    ''' Service name passed with the built URL on every ResetInstance call.
    ''' </summary>
    Private Const STR_SmartIMSService As String = "SmartIMSService"
    ''' <summary>
    ''' Name under which both the server register entry and the connection entry are written on
    ''' save.
    ''' </summary>
    Private Const STR_AcServerConnectionName As String = "i-Center"

#End Region

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Public Property Database() As String
        Get
            ' Returns the combo's text, so a typed name that is not in the list is returned as it
            ' stands.
            Return cbDatabase.Text
        End Get
        Set(ByVal Value As String)
            cbDatabase.Text = Value
        End Set
    End Property

    Public WriteOnly Property Databases() As String()
        Set(ByVal Value As String())
            ' Setting the list replaces all previous items rather than adding to them.
            cbDatabase.Properties.Items.Clear()
            cbDatabase.Properties.Items.AddRange(Value)
        End Set
    End Property

    Public WriteOnly Property DefaultDatabase() As String
        Set(ByVal Value As String)
            ' An empty name leaves the selection alone. A name not in the list gives IndexOf -1,
            ' so no item is selected.
            If Not Value = "" Then
                cbDatabase.SelectedIndex = cbDatabase.Properties.Items.IndexOf(Value)
            End If
        End Set
    End Property

    Private servers As System.Data.Sql.SqlDataSourceEnumerator = System.Data.Sql.SqlDataSourceEnumerator.Instance
    Private tableServers As New DataTable

    Private Sub int20040SetupWizard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtAcServerProtocol.EditValue = SmartClientEmbeddedDB.Instance.AcServerProtocol
        txtAcServerIPHost.Text = SmartClientEmbeddedDB.Instance.AcServerIPHost
        txtAcServerPort.Text = SmartClientEmbeddedDB.Instance.AcServerPort
        tbUserName.Text = SmartClientEmbeddedDB.Instance.LastUserName
        tbPassword.Text = SmartClientEmbeddedDB.Instance.LastPassword
        ' Only the combo text is set here. Its item list stays empty until the database listing is
        ' retrieved.
        cbDatabase.Text = SmartClientEmbeddedDB.Instance.LastDatabaseName
        ' The comparison is case-sensitive, so only exactly "Y" checks the box and "y" or an empty
        ' value leaves it unchecked.
        txtEnableLogActivity.Checked = SmartClientEmbeddedDB.Instance.EnableLogFile.Equals("Y")
    End Sub

    Private Sub RefreshLabelStatus(ByVal strMessage As String, ByVal bIsSuccess As Boolean)
        lblConnectStatus.Text = strMessage
        lblConnectStatus2.Text = strMessage
        lblConnectStatus4.Text = strMessage
        If bIsSuccess Then
            lblConnectStatus.Appearance.ForeColor = System.Drawing.Color.Green
            lblConnectStatus2.Appearance.ForeColor = System.Drawing.Color.Green
            lblConnectStatus4.Appearance.ForeColor = System.Drawing.Color.Green
        Else
            lblConnectStatus.Appearance.ForeColor = System.Drawing.Color.Red
            lblConnectStatus2.Appearance.ForeColor = System.Drawing.Color.Red
            lblConnectStatus4.Appearance.ForeColor = System.Drawing.Color.Red
        End If
    End Sub

    ' Step 1
    ' Save i-Center Connection Detail
    Private Sub btnSaveStep01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveStep01.Click
        ' Answering No does nothing, and no status is shown.
        If MessageBox.Show("Are you sure you want to save the settings?", "Save Settings", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
            ' The reset comes before the login so that the login reaches the server typed on the
            ' form, not the one loaded earlier.
            SmartConnectionLib.ResetInstance(String.Format("{2}://{0}:{1}/bin", txtAcServerIPHost.Text, txtAcServerPort.Text, txtAcServerProtocol.Text), STR_SmartIMSService)
            ' AndAlso runs the script only after a successful login. Settings are written only
            ' when both return True. If the script file is missing, nothing is saved and the label
            ' still shows the login success message.
            If PerformLogin() AndAlso RunDefaultValueScript() Then
                'Save Server Register
                SmartClientEmbeddedDB.Instance.WritePropertyServerRegisterDetail(STR_AcServerConnectionName, txtAcServerProtocol.Text, txtAcServerIPHost.Text, txtAcServerPort.Text)

                'Save Server Connection
                SmartClientEmbeddedDB.Instance.WritePropertyServerConnectionDetail(STR_AcServerConnectionName, cbDatabase.Text, tbUserName.Text, tbPassword.Text, txtEnableLogActivity.EditValue.ToString)

                'Refresh Setting
                SmartClientEmbeddedDB.Instance.RefreshProperty()

                RefreshLabelStatus("i-Center database connection information saved.", True)
            End If
        End If
    End Sub

    Private Sub btnRetrieveDatabaseListing_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRetrieveDatabaseListing.Click
        ' Retrieve database list
        RetrieveDatabaseListing()
    End Sub

    'Retrieve Database
    Private Sub RetrieveDatabaseListing()
        Try
            SmartConnectionLib.ResetInstance(String.Format("{2}://{0}:{1}/bin", txtAcServerIPHost.Text, txtAcServerPort.Text, txtAcServerProtocol.Text), STR_SmartIMSService)
            ' Replaces the combo list with the connection names reported by the server.
            Me.Databases = SmartConnectionLib.Instance.SmartLoginService.GetConnectionNames

            ' The last saved database is preferred, and the server's default name is used only
            ' when none was saved.
            If SmartClientEmbeddedDB.Instance.LastDatabaseName = String.Empty Then
                Me.DefaultDatabase = SmartConnectionLib.Instance.SmartLoginService.GetDefaultConnectionName
            Else
                Me.DefaultDatabase = SmartClientEmbeddedDB.Instance.LastDatabaseName
            End If
            RefreshLabelStatus("Database listing retrieved. Please choose the desired database for data synchronization.", True)
        Catch ex As Exception
            ' Any failure in the block ends here. Steps that ran before it, such as replacing the
            ' list, are not undone.
            RefreshLabelStatus("Failed to retrieve database listing. Please input correct IP Address/Host Name, Port Number, and Security Protocol.", False)
        End Try
    End Sub

    'Perform Login
    Private Function PerformLogin() As Boolean
        ' True only when Login itself returns True. A False result and an exception each show
        ' their own red message.
        Dim bIsSuccess As Boolean = False
        Try
            ' A new security object is built on each call from the library's key and IV.
            Dim SmartAcSecurity As New SmartAccLibrary.SmartAcc.Security.SmartAccSecurity(SmartAccLibrary.SmartAccSecureKey.SmartTripleDesKey(), SmartAccLibrary.SmartAccSecureKey.SmartTripleDesIV())

            ' The password is lower-cased before encryption. tbPassword already forces lower case,
            ' and this keeps the value that way when text is set from code, as in Load. The login
            ' goes through SmartConnectionLib.Instance. In this form only RetrieveDatabaseListing
            ' and the Step 1 save call ResetInstance with the entered host and port.
            If SmartConnectionLib.Instance.SmartLoginService.Login(tbUserName.Text, SmartAcSecurity.Encrypt(tbPassword.Text.ToLower), cbDatabase.Text, SmartConnectionLib.Instance.SmartUserInfo) Then
                RefreshLabelStatus("Successfully to login to i-Center Database.", True)
                bIsSuccess = True
            Else
                RefreshLabelStatus("Failed to login to i-Center Database. Please input correct user name and password.", False)
                bIsSuccess = False
            End If
        Catch ex As Exception
            RefreshLabelStatus("Failed to login to i-Center Database. Please make sure all information had been input in Step 1.", False)
            bIsSuccess = False
        End Try

        Return bIsSuccess
    End Function

    ' Test Login To i-Center Database
    Private Sub btnTestLogin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestLogin.Click
        ' The returned result is ignored, so the label is the only feedback.
        PerformLogin()
    End Sub

    Private Function RunDefaultValueScript() As Boolean
        ' The script is expected in the application's startup folder.
        Dim strSqlFilePath As String = System.Windows.Forms.Application.StartupPath & "\iLinxDefault.sql"

        If System.IO.File.Exists(strSqlFilePath) Then
            ' GO is a batch separator, not SQL. The script is cut into separate commands at every
            ' line that holds only GO, in any case.
            Dim regex As New System.Text.RegularExpressions.Regex( _
                      "^\s*GO\s*$", System.Text.RegularExpressions.RegexOptions.Multiline _
                       Or System.Text.RegularExpressions.RegexOptions.IgnoreCase)

            ' A single error list collects the errors from every script command and from the
            ' stored procedure. The list is checked only once, at the end.
            Dim vErrList As SmartAccErrMsgList = New SmartAccErrMsgList
            ' For example, a script with "CREATE ..." then a GO line then "INSERT ..." becomes two
            ' commands. A script ending in a GO line also yields a final empty piece, which is
            ' still passed to SmartCommand.
            For Each strCommand As String In regex.Split(System.IO.File.ReadAllText(strSqlFilePath))
                Dim cmd As SmartCommand = New SmartCommand(strCommand)
                cmd.ExecuteNonQueryCommand(vErrList)
            Next

            ' The stored procedure runs after the script even when script commands have already
            ' recorded errors.
            Dim cmdStoreProcedure As SmartCommand = New SmartCommand("Exec pfiLinxDefault")
            cmdStoreProcedure.ExecuteNonQueryCommand(vErrList)
            ' Any recorded error shows all messages together and returns False.
            If vErrList.Count > 0 Then
                MessageBox.Show(vErrList.Text, "Error populating default value in i-Center, please retry.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Else
                Return True
            End If
        Else
            ' A missing script file returns False without any message.
            Return False
        End If
    End Function

    Private Function VerifyStep1() As Boolean
        Dim bIsVerify As Boolean = False

        ' Step 1 verification consists only of the login.
        bIsVerify = PerformLogin()

        Return bIsVerify
    End Function

    Private Sub btnVerify_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVerify.Click
        'set default
        txtStep1Result.SelectedIndex = -1

        Dim bVerifyStep1 As Boolean = VerifyStep1()

        If bVerifyStep1 Then
            txtStep1Result.SelectedIndex = 0
        Else
            ' Index 0 stands for passed and index 1 for failed.
            txtStep1Result.SelectedIndex = 1
        End If


        ' The overall result is read back from the combo, so only index 0 counts as a pass.
        bVerifyStep1 = txtStep1Result.SelectedIndex = 0

        If bVerifyStep1 Then
            RefreshLabelStatus("All steps verified successfully. The data integration should be able to work now.", True)
        Else
            RefreshLabelStatus("Some steps verified failed. The data integration will not able to work until all verification pass.", False)
        End If
    End Sub

    Private Sub btnImportSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImportSetting.Click
        Try
            ' The login is checked before the import dialog opens. On failure, both the label and
            ' a message box report it.
            If Not PerformLogin() Then
                RefreshLabelStatus("Unable to connect i-Center database. Please ensure you'd input correct information in Step 1.", False)
                MessageBox.Show("Unable to connect i-Center database.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' Using disposes the dialog once ShowDialog returns.
            Using frm As New int20041ImportSetting
                frm.ShowDialog()
            End Using
        Catch ex As Exception
            RefreshLabelStatus("Unable to connect i-Center database. Please ensure you'd input correct information in Step 1.", False)
        End Try
    End Sub

    Private Sub btnExportSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExportSetting.Click
        Try
            ' Same check as import, this time guarding the export dialog.
            If Not PerformLogin() Then
                RefreshLabelStatus("Unable to connect i-Center database. Please ensure you'd input correct information in Step 1.", False)
                MessageBox.Show("Unable to connect i-Center database.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Using frm As New int20042ExportSetting
                frm.ShowDialog()
            End Using
        Catch ex As Exception
            RefreshLabelStatus("Unable to connect i-Center database. Please ensure you'd input correct information in Step 1.", False)
        End Try
    End Sub
End Class
