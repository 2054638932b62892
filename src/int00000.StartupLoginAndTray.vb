' Runs the startup side of the integration form. It takes a profile ID from the command line and
' picks one of three target products from the ID's suffix. It then checks the license, logs in
' where that product needs it, runs one integration process and exits the program.
' IntegrateProduct, set by SetProductType, steers every button handler and every timerAutoLogin
' tick down one of three branches, so SetProgramArgs must run before SetProductType. The setup and
' update handlers clear bAllowSyncData while their dialogs are open, which keeps timer ticks from
' starting a run underneath them. The remaining handlers hide the form to the tray and bring it
' back.
Imports RemObjects.DataAbstract.ClientRelated
Imports RemObjects.DataAbstract
Imports RemObjects.SDK
Imports RemObjects.SDK.Sparkle
Imports System.ComponentModel
Imports System.TimeSpan
Imports SmartAccLibrary.SmartIMS

Partial Public Class int00000
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region " Product "

    ''' <summary>
    ''' Reads the license and copies it into the shared SmartLicenseInfo.Instance, which other code
    ''' can read afterwards. It returns True only for an activated license that is not blocked as of
    ''' today. Both branches fix the expiry to a far-future date and clear ProductIsExpired, so
    ''' expiry never causes a False here.
    ''' </summary>
    Private Function IsLicenseValid() As Boolean
        Try
            ' The license is looked up by a fixed name, so every profile and product shares the
            ' same license check.
            Dim li_License = New SLR.SmartLicenseReader
            li_License.FindLicenseByName("i-Linx")
            If li_License.ProductIsActivate = True Then
                ' The txtLicense text is set before the block check, so a blocked license briefly
                ' shows "Valid" and is then overwritten with "Blocked" below.
                Me.txtLicense.EditValue = "Valid"
                With SmartLicenseInfo.Instance
                    .ProductIsActivate = li_License.ProductIsActivate
                    .ProductRegisteredToCompanyName = li_License.ProductRegisteredToCompanyName
                    .ProductRegisteredToCompanyROC = li_License.ProductRegisteredToCompanyROC
                    .ProductSerialKey = li_License.ProductSerialKey
                    .ProductActivationDate = li_License.ProductActivationDate
                    .ProductLicenseType = li_License.ProductLicenseType
                    .ProductLicenseUserCount = li_License.ProductLicenseUserCount
                    .ProductIsBlock = li_License.ProductIsBlock
                    .ProductBlockFromDate = li_License.ProductBlockFromDate
                    .ProductBlockMessage = li_License.ProductBlockMessage
                    .ProductExpiryDate = New Date(3000, 1, 1)
                    .ProductIsExpired = False
                    .ServiceProviderName = li_License.ServiceProviderName
                    .ServiceProviderContactPerson = li_License.ServiceProviderContactPerson
                    .ServiceProviderTelephone = li_License.ServiceProviderTelephone
                    .ServiceProviderFax = li_License.ServiceProviderFax
                    .ServiceProviderEmail = li_License.ServiceProviderEmail
                    .ServiceProviderWebSite = li_License.ServiceProviderWebSite
                    .SmartAccWebSite = li_License.SmartAccWebSite
                    .CoverIsSubscribe = li_License.CoverIsSubscribe
                    .CoverSerialKey = li_License.CoverSerialKey
                    .CoverProductSerialKey = li_License.CoverProductSerialKey
                    .CoverActivationDate = li_License.CoverActivationDate
                    .CoverExpiryDate = li_License.CoverExpiryDate
                    .CoverDaysToExpire = li_License.CoverDaysToExpire
                    .CoverYearVersion = li_License.CoverYearVersion

                    ' A block only takes effect from ProductBlockFromDate on, compared by date
                    ' without time. For example, a license with ProductIsBlock set and a block
                    ' date of tomorrow still returns True today. The shared instance is also
                    ' marked not activated, and its type gets a "(Blocked)" suffix.
                    If .ProductIsBlock = True And Now.Date >= .ProductBlockFromDate Then
                        .ProductIsActivate = False
                        Me.txtLicense.EditValue = "Blocked"
                        .ProductLicenseType = li_License.ProductLicenseType & "(Blocked)"
                        Return False
                    Else
                        Return True
                    End If

                End With
            Else
                ' An unactivated license is still copied into the shared instance so its details
                ' can be shown, but the function returns False. Every caller then closes the
                ' program, so evaluation mode never reaches an integration run.
                Me.txtLicense.EditValue = "Evaluation"
                With SmartLicenseInfo.Instance
                    .ProductIsActivate = li_License.ProductIsActivate
                    .ProductRegisteredToCompanyName = li_License.ProductRegisteredToCompanyName
                    .ProductRegisteredToCompanyROC = li_License.ProductRegisteredToCompanyROC
                    .ProductSerialKey = li_License.ProductSerialKey
                    .ProductActivationDate = li_License.ProductActivationDate
                    .ProductLicenseType = "Evaluation"
                    .ProductLicenseUserCount = li_License.ProductLicenseUserCount
                    .ProductIsBlock = li_License.ProductIsBlock
                    .ProductBlockFromDate = li_License.ProductBlockFromDate
                    .ProductBlockMessage = li_License.ProductBlockMessage
                    .ProductExpiryDate = New Date(3000, 1, 1)
                    .ProductIsExpired = False
                    .ServiceProviderName = li_License.ServiceProviderName
                    .ServiceProviderContactPerson = li_License.ServiceProviderContactPerson
                    .ServiceProviderTelephone = li_License.ServiceProviderTelephone
                    .ServiceProviderFax = li_License.ServiceProviderFax
                    .ServiceProviderEmail = li_License.ServiceProviderEmail
                    .ServiceProviderWebSite = li_License.ServiceProviderWebSite
                    .SmartAccWebSite = li_License.SmartAccWebSite
                    .CoverIsSubscribe = li_License.CoverIsSubscribe
                    .CoverSerialKey = li_License.CoverSerialKey
                    .CoverProductSerialKey = li_License.CoverProductSerialKey
                    .CoverActivationDate = li_License.CoverActivationDate
                    .CoverExpiryDate = li_License.CoverExpiryDate
                    .CoverDaysToExpire = li_License.CoverDaysToExpire
                    .CoverYearVersion = li_License.CoverYearVersion

                End With
                Return False
            End If
        Catch ex As Exception
            ' Any failure while reading the license counts as invalid, with no message and no log
            ' entry.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Keeps only the text before the first comma of the command line. An empty command line splits
    ''' into one empty string, which leaves FAcFileIntegrateMID empty, and SetProductType then
    ''' treats that as the Product_iCenter case.
    ''' </summary>
    Private Sub SetProgramArgs()
        FAcFileIntegrateMID = Command().Split(","c)(0)
    End Sub

    Private Sub SetProductType()
        ' The product is taken from the last 8 or last 7 characters of the profile ID, compared
        ' without regard to case. For example, "XYZGALSARO" gives "GALSARO". Any suffix that
        ' matches neither is treated as i-Center.
        Dim str_Product = Microsoft.VisualBasic.Right(FAcFileIntegrateMID, 8)
        ' The third argument asks String.Compare to ignore case. The 8-character check runs first,
        ' so an ID whose last 8 characters match Product_SmartSQL never reaches the 7-character
        ' check.
        If String.Compare(str_Product, Product_SmartSQL, True) = 0 Then
            IntegrateProduct = Product_SmartSQL
        Else
            str_Product = Microsoft.VisualBasic.Right(FAcFileIntegrateMID, 7)
            If String.Compare(str_Product, "GALSARO", True) = 0 Then
                IntegrateProduct = Product_Galsaro
            Else
                IntegrateProduct = Product_iCenter
            End If
        End If

        If IntegrateProduct = Product_SmartSQL Then
            ' #### SMARTSQL ####
            Me.lblDBName.Text = "SmartSQL Database"
            Me.lblDBConnectionStatus.Text = "SmartSQL Connection"

            ' The upper-cased ID must equal one of the three SmartSQL type constants exactly. If
            ' none matches, FIntegrationType_SmartSQL is not assigned here and keeps whatever
            ' value it already had.
            If UCase(FAcFileIntegrateMID) = Import_Stock_SmartSQL Or UCase(FAcFileIntegrateMID) = Import_StockAdj_SmartSQL Or UCase(FAcFileIntegrateMID) = Export_Sales_SmartSQL Then
                FIntegrationType_SmartSQL = UCase(FAcFileIntegrateMID)
            ElseIf FAcFileIntegrateMID = Import_StockAdj_SmartSQL Then
                FIntegrationType_SmartSQL = ""  '### Future Expansion ####
            End If
        ElseIf IntegrateProduct = Product_Galsaro Then
            ' #### GALSARO ####
            Me.lblDBName.Text = "GalsaRo Database"
            Me.lblDBConnectionStatus.Text = "GalsaRo Connection"
            FIntegrationType_SmartSQL = "" ' Initiate Value must reset
            ' FIntegrationType_Galsaro is set only on an exact match. Otherwise the run and timer
            ' paths report an unsupported type and close the program.
            If UCase(FAcFileIntegrateMID) = Quavilor_SerialNo_Galsaro Then
                FIntegrationType_Galsaro = UCase(FAcFileIntegrateMID)
            End If

        Else
            ' #### iCenter ####
            Me.lblDBName.Text = "i-Center Database"
            Me.lblDBConnectionStatus.Text = "i-Center Connection"
            FIntegrationType_SmartSQL = "" ' Initiate Value must reset
        End If

    End Sub

    ''' <summary>
    ''' Each product branch clears bAllowSyncData, closes open MDI children and shows that product's
    ''' setup wizard modally. The Finally block turns syncing back on even when the wizard throws.
    ''' After the wizard closes, the stored settings are reloaded and the dashboard is refreshed so
    ''' that it reflects the new values.
    ''' </summary>
    Private Sub biSetupConnectivity_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles biSetupConnectivity.ItemClick
        If IntegrateProduct = Product_iCenter Then
            Try
                bAllowSyncData = False
                ' Only the Product_iCenter branch signs out before the wizard. After the wizard,
                ' it rebuilds the connection from the host, port and protocol the wizard may have
                ' changed.
                PerformSignOut()
                CloseAllMDI(Me)

                Using NextWindow = New int20040SetupWizard
                    NextWindow.ShowDialog()
                    SmartClientEmbeddedDB.Instance.RefreshProperty()
                    RefreshConnectionDashBoard()

                    SmartConnectionLib.ResetInstance(String.Format("{2}://{0}:{1}/bin", SmartClientEmbeddedDB.Instance.AcServerIPHost, SmartClientEmbeddedDB.Instance.AcServerPort, SmartClientEmbeddedDB.Instance.AcServerProtocol), STR_SmartIMSService)
                End Using
            Catch ex As Exception
                MessageBox.Show(ex.ToString, "Error on Setup Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                bAllowSyncData = True
            End Try

        ElseIf IntegrateProduct = Product_Galsaro Then
            Try
                bAllowSyncData = False
                CloseAllMDI(Me)

                Using NextWindow = New int20240SetupWizard_Quavilor_GalsaRo
                    NextWindow.ShowDialog()
                    SmartClientEmbeddedDB.Instance.RefreshProperty()
                    RefreshConnectionDashBoard()
                End Using
            Catch ex As Exception
                MessageBox.Show(ex.ToString, "Error on Setup Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                bAllowSyncData = True
            End Try

        Else
            Try
                bAllowSyncData = False
                CloseAllMDI(Me)

                Using NextWindow = New int20140SetupWizard_SmartSQL
                    NextWindow.ShowDialog()
                    SmartClientEmbeddedDB.Instance.RefreshProperty()
                    RefreshConnectionDashBoard()
                End Using
            Catch ex As Exception
                MessageBox.Show(ex.ToString, "Error on Setup Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                bAllowSyncData = True
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Fills the dashboard fields for the current product and sets txtTest01_iCenterConnection.
    ''' Index 0 means a working connection and index 1 means a failed one. The Product_iCenter
    ''' branch performs no connection test here; it only shows the stored database name and the
    ''' profile ID.
    ''' </summary>
    Private Sub RefreshConnectionDashBoard()
        If IntegrateProduct = Product_SmartSQL Then
            txtICenterDatabase.Text = SmartClientEmbeddedDB.Instance.DatabaseName_SmartSQL
            txtFileIntegrationProfileID.Text = FAcFileIntegrateMID

            ' SmartSQL status comes from SmartSQLClient's own TestConnection. lblConnectDatabase,
            ' the prompt to connect, is shown only when that test fails.
            If SmartSQLClient.Instance.TestConnection = True Then
                lblConnectDatabase.Visible = False
                txtTest01_iCenterConnection.SelectedIndex = 0
            Else
                lblConnectDatabase.Visible = True
                txtTest01_iCenterConnection.SelectedIndex = 1
            End If

        ElseIf IntegrateProduct = Product_Galsaro Then
            txtICenterDatabase.Text = SmartClientEmbeddedDB.Instance.LastDatabaseName
            txtFileIntegrationProfileID.Text = FAcFileIntegrateMID

            Me.lblDBName.Text = "GalsaRo Database"
            Me.lblDBConnectionStatus.Text = "GalsaRo Connection"

            Try

                ' GalsaRo is tested with a real login on a fresh connection. Any exception counts
                ' as a failed connection.
                SmartConnectionLib_ResetInstance()

                ' The stored password is lower-cased and then encrypted with the Triple DES key
                ' and IV from SmartAccSecureKey before it is sent to Login. The same steps repeat
                ' in PerformLogin and OpenIntegrationQuavilorGalsaro.
                Dim li_SmartTripleDesKey = New SmartAccLibrary.SmartAcc.Security.SmartAccSecurity(SmartAccLibrary.SmartAccSecureKey.SmartTripleDesKey(), SmartAccLibrary.SmartAccSecureKey.SmartTripleDesIV())

                If SmartConnectionLib.Instance.SmartLoginService.Login(SmartClientEmbeddedDB.Instance.LastUserName, li_SmartTripleDesKey.Encrypt(SmartClientEmbeddedDB.Instance.LastPassword.ToLower), SmartClientEmbeddedDB.Instance.LastDatabaseName, SmartConnectionLib.Instance.SmartUserInfo) = True Then
                    txtTest01_iCenterConnection.SelectedIndex = 0
                Else
                    txtTest01_iCenterConnection.SelectedIndex = 1
                End If
            Catch ex As Exception
                txtTest01_iCenterConnection.SelectedIndex = 1
            End Try

        Else
            txtICenterDatabase.Text = SmartClientEmbeddedDB.Instance.LastDatabaseName
            txtFileIntegrationProfileID.Text = FAcFileIntegrateMID

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds SmartConnectionLib against the currently stored server settings, using the same URL
    ''' pattern as the other reset calls in this file.
    ''' </summary>
    Private Sub SmartConnectionLib_ResetInstance()
        SmartConnectionLib.ResetInstance(String.Format("{2}://{0}:{1}/bin", SmartClientEmbeddedDB.Instance.AcServerIPHost, SmartClientEmbeddedDB.Instance.AcServerPort, SmartClientEmbeddedDB.Instance.AcServerProtocol), STR_SmartIMSService)
    End Sub

    ''' <summary>
    ''' Returns True only when the stored database name, user name and password are all non-empty.
    ''' The VB = operator treats a Nothing string as equal to String.Empty, so unset values also
    ''' count as not registered.
    ''' </summary>
    Private Function IsInformationRegistered() As Boolean
        IsInformationRegistered = False
        If SmartClientEmbeddedDB.Instance.LastDatabaseName = String.Empty OrElse _
            SmartClientEmbeddedDB.Instance.LastUserName = String.Empty OrElse _
            SmartClientEmbeddedDB.Instance.LastPassword = String.Empty Then
            Return False
        Else
            Return True
        End If
    End Function

#End Region

#Region " Integration "

    '#### iCenter ####
    Private Sub PerformLogin()
        ' Used on the Product_iCenter path. It logs in with the stored credentials and checks the
        ' license. It then runs int40010Integration once without a window and exits the program,
        ' whether the run finishes or throws.
        Try

            lblConnectStatus.Visible = False
            ' For Product_iCenter this call only refreshes the displayed names; the login below is
            ' the real connection test.
            RefreshConnectionDashBoard()

            Dim li_SmartTripleDesKey = New SmartAccLibrary.SmartAcc.Security.SmartAccSecurity(SmartAccLibrary.SmartAccSecureKey.SmartTripleDesKey(), SmartAccLibrary.SmartAccSecureKey.SmartTripleDesIV())

            If SmartConnectionLib.Instance.SmartLoginService.Login(SmartClientEmbeddedDB.Instance.LastUserName, li_SmartTripleDesKey.Encrypt(SmartClientEmbeddedDB.Instance.LastPassword.ToLower), SmartClientEmbeddedDB.Instance.LastDatabaseName, SmartConnectionLib.Instance.SmartUserInfo) = True Then

                Try
                    ' The license is checked only after a successful login, and an invalid license
                    ' closes the program without any message.
                    If Not IsLicenseValid() Then
                        CloseApplication()
                        Exit Sub
                    End If

                    txtTest01_iCenterConnection.SelectedIndex = 0
                    lblConnectDatabase.Visible = False
                    ' The integration object is created at most once per form and reuses the
                    ' current profile ID.
                    If Fint40010Integration Is Nothing Then
                        Fint40010Integration = New int40010Integration(FAcFileIntegrateMID)
                    End If
                    Try
                        ' The timer is stopped before the run so that a tick cannot start a second
                        ' login while StartProcess is still working.
                        timerAutoLogin.Stop()
                        Fint40010Integration.StartProcess()
                    Finally
                        ' Application.Exit returns to its caller, so the catch below and the
                        ' MinimizeToTray call still run after it.
                        Application.Exit()

                    End Try
                Catch ex As Exception
                    SmartFileLogger.Instance.WriteToLog("Unable to Login (0) " & vbNewLine & ex.ToString, "Integration Process Screen")
                    CloseAllMDI(Me)
                    lblConnectDatabase.Visible = True
                End Try
                ' This call passes False, so the form is hidden only when chkMinimize is ticked.
                MinimizeToTray(False)
            Else
                SmartFileLogger.Instance.WriteToLog("Unable to Login (1)", "Integration Process Screen")
                txtTest01_iCenterConnection.SelectedIndex = 1
                lblConnectStatus.Visible = True
                CloseAllMDI(Me)
                ' A refused login shows lblConnectStatus and rebuilds the connection so the next
                ' tick starts with a new one. The program stays open, so a later tick can retry.
                SmartConnectionLib.ResetInstance(String.Format("{2}://{0}:{1}/bin", SmartClientEmbeddedDB.Instance.AcServerIPHost, SmartClientEmbeddedDB.Instance.AcServerPort, SmartClientEmbeddedDB.Instance.AcServerProtocol), STR_SmartIMSService)
            End If
        Catch ex As Exception
            ' Unlike a refused login, an exception during login signs out and closes the program.
            SmartFileLogger.Instance.WriteToLog("Unable to Login (2)" & vbNewLine & ex.ToString, "Integration Process Screen")
            txtTest01_iCenterConnection.SelectedIndex = 1
            SmartConnectionLib.ResetInstance(String.Format("{2}://{0}:{1}/bin", SmartClientEmbeddedDB.Instance.AcServerIPHost, SmartClientEmbeddedDB.Instance.AcServerPort, SmartClientEmbeddedDB.Instance.AcServerProtocol), STR_SmartIMSService)
            CloseAllMDI(Me)
            PerformSignOut()
            CloseApplication()

        End Try
    End Sub

    ''' <summary>
    ''' Logs out of the server. A logout error only shows lblConnectStatus, and open MDI children
    ''' are closed in every case.
    ''' </summary>
    Sub PerformSignOut()
        Try
            SmartConnectionLib.Instance.SmartLoginService.Logout()
        Catch ex As Exception
            lblConnectStatus.Visible = True
        Finally
            CloseAllMDI(Me)
        End Try
    End Sub

    '#### Start SmartSQL ####
    Private Sub OpenIntegrationSmartSQL(ByVal bIsSystemAuto As Boolean)

        ' Both modes check the license first and stop the timer. A run happens only when no
        ' SmartSQL integration form exists yet, so a repeated call during a run does nothing. An
        ' unattended call runs StartProcess with no window, while a manual call shows the form
        ' modally. Either way, the form is disposed, the field is cleared and the program exits.
        If Not IsLicenseValid() Then
            CloseApplication()
            Exit Sub
        End If

        If bIsSystemAuto Then
            timerAutoLogin.Stop()
            If Fint40110Integration_SmartSQL Is Nothing Then
                Try
                    Fint40110Integration_SmartSQL = New int40110Integration_SmartSQL(FAcFileIntegrateMID)
                    Fint40110Integration_SmartSQL.StartProcess()
                Finally
                    Fint40110Integration_SmartSQL.Dispose()
                    Fint40110Integration_SmartSQL = Nothing
                    Application.Exit()
                End Try
            End If
        Else
            timerAutoLogin.Stop()
            If Fint40110Integration_SmartSQL Is Nothing Then
                Try
                    Fint40110Integration_SmartSQL = New int40110Integration_SmartSQL(FAcFileIntegrateMID)
                    Fint40110Integration_SmartSQL.ShowDialog()
                Finally
                    Fint40110Integration_SmartSQL.Dispose()
                    Fint40110Integration_SmartSQL = Nothing
                    Application.Exit()
                End Try
            End If
        End If

    End Sub
    '#### End SmartSQL ####

    '#### Start Quavilor Galsaro ####
    Private Sub OpenIntegrationQuavilorGalsaro(ByVal bIsSystemAuto As Boolean)

        ' The license warning appears only for a manual start, because a tick must not block on a
        ' message box. Both modes close the program when the license is invalid.
        If Not IsLicenseValid() Then
            If Not bIsSystemAuto Then
                MessageBox.Show("Please activate license to proceed!", "License Control", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            CloseApplication()
            Exit Sub
        Else
            ' ### Start Login ##
            Try
                ' Unlike Product_SmartSQL, GalsaRo needs a server login before the integration
                ' form is created. The run itself follows the same pattern: StartProcess when
                ' unattended, ShowDialog when manual, then dispose, clear the field and exit.
                Dim li_SmartTripleDesKey = New SmartAccLibrary.SmartAcc.Security.SmartAccSecurity(SmartAccLibrary.SmartAccSecureKey.SmartTripleDesKey(), SmartAccLibrary.SmartAccSecureKey.SmartTripleDesIV())

                If SmartConnectionLib.Instance.SmartLoginService.Login(SmartClientEmbeddedDB.Instance.LastUserName, li_SmartTripleDesKey.Encrypt(SmartClientEmbeddedDB.Instance.LastPassword.ToLower), SmartClientEmbeddedDB.Instance.LastDatabaseName, SmartConnectionLib.Instance.SmartUserInfo) = True Then
                    If bIsSystemAuto Then
                        timerAutoLogin.Stop()
                        If Fint40210Integration_Quavilor_GalsaRo Is Nothing Then
                            Try
                                Fint40210Integration_Quavilor_GalsaRo = New int40210Integration_Quavilor_GalsaRo(FAcFileIntegrateMID)
                                Fint40210Integration_Quavilor_GalsaRo.StartProcess()
                            Finally
                                Fint40210Integration_Quavilor_GalsaRo.Dispose()
                                Fint40210Integration_Quavilor_GalsaRo = Nothing
                                Application.Exit()
                            End Try
                        End If
                    Else
                        timerAutoLogin.Stop()
                        If Fint40210Integration_Quavilor_GalsaRo Is Nothing Then
                            Try
                                Fint40210Integration_Quavilor_GalsaRo = New int40210Integration_Quavilor_GalsaRo(FAcFileIntegrateMID)
                                Fint40210Integration_Quavilor_GalsaRo.ShowDialog()
                            Finally
                                Fint40210Integration_Quavilor_GalsaRo.Dispose()
                                Fint40210Integration_Quavilor_GalsaRo = Nothing
                                Application.Exit()
                            End Try
                        End If
                    End If
                Else
                    ' A refused GalsaRo login logs, rebuilds the connection, signs out and closes
                    ' the program, with no retry.
                    SmartFileLogger.Instance.WriteToLog("Unable to Login GalsaRo Database", "Integration Process Screen")
                    txtTest01_iCenterConnection.SelectedIndex = 1
                    SmartConnectionLib.ResetInstance(String.Format("{2}://{0}:{1}/bin", SmartClientEmbeddedDB.Instance.AcServerIPHost, SmartClientEmbeddedDB.Instance.AcServerPort, SmartClientEmbeddedDB.Instance.AcServerProtocol), STR_SmartIMSService)
                    CloseAllMDI(Me)
                    PerformSignOut()
                    CloseApplication()
                End If
            Catch ex As Exception
                ' An exception here means the server could not be reached. The error box is shown
                ' only for a manual start; the log entry, the connection reset, the sign-out and
                ' the close happen in both modes.
                SmartFileLogger.Instance.WriteToLog("Unable to Connect GalsaRo Server Socket" & vbNewLine & ex.ToString, "Integration Process Screen")
                txtTest01_iCenterConnection.SelectedIndex = 1
                If Not bIsSystemAuto Then
                    MessageBox.Show("No connection to GalsaRo Server Socket!", "No Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                SmartConnectionLib.ResetInstance(String.Format("{2}://{0}:{1}/bin", SmartClientEmbeddedDB.Instance.AcServerIPHost, SmartClientEmbeddedDB.Instance.AcServerPort, SmartClientEmbeddedDB.Instance.AcServerProtocol), STR_SmartIMSService)
                CloseAllMDI(Me)
                PerformSignOut()
                CloseApplication()

            End Try
        End If
        '### End Login


    End Sub

    ''' <summary>
    ''' Every path that ends the program in this file goes through here or calls Application.Exit
    ''' directly, and this one also writes a "Closed" log entry.
    ''' </summary>
    Private Sub CloseApplication()
        SmartFileLogger.Instance.WriteToLog("Closed", "Program")
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Starts a manual run for the current product. GalsaRo is run only when its type equals
    ''' Quavilor_SerialNo_Galsaro; any other type shows an error and closes the program.
    ''' Product_iCenter goes through PerformLogin, which runs unattended even when started from this
    ''' button.
    ''' </summary>
    Private Sub biDownloadUpload_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles biDownloadUpload.ItemClick

        If IntegrateProduct = Product_SmartSQL Then
            OpenIntegrationSmartSQL(False)
        ElseIf IntegrateProduct = Product_Galsaro Then
            If FIntegrationType_Galsaro = Quavilor_SerialNo_Galsaro Then
                OpenIntegrationQuavilorGalsaro(False)
            Else
                MessageBox.Show("Unsupported Integration Type for GalsaRo!", "Integration Type", MessageBoxButtons.OK, MessageBoxIcon.Error)
                SmartFileLogger.Instance.WriteToLog("Unsupported Integration Type for GalsaRo!", "Integration Process Screen")
                CloseApplication()
            End If

        Else
            PerformLogin()
        End If


    End Sub

    Private Sub biClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles biClose.ItemClick
        ' Passing True hides the form to the tray even when chkMinimize is not ticked, so this
        ' close button hides the form and does not exit.
        MinimizeToTray(True)
    End Sub

#End Region

#Region "minimize to tray"

    Private Sub MinimizeToTrayToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MinimizeToTrayToolStripMenuItem.Click
        MinimizeToTray()
    End Sub

    ''' <summary>
    ''' Toggles the form between hidden and maximized. Hiding goes through the menu item, which
    ''' calls MinimizeToTray without the force flag, so a double-click hides the form only when
    ''' chkMinimize is ticked.
    ''' </summary>
    Private Sub nfiMain_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles nfiMain.DoubleClick
        If Me.WindowState = FormWindowState.Minimized Then
            Me.Show()
            Me.WindowState = FormWindowState.Maximized
        Else
            MinimizeToTrayToolStripMenuItem.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' The form hides only when chkMinimize is ticked or the caller passes True. Or evaluates both
    ''' operands, so EditValue is always read. DoEvents lets pending window messages run so the form
    ''' disappears at once, before the caller goes on.
    ''' </summary>
    Private Sub MinimizeToTray(Optional ByVal Close As Boolean = False)
        If chkMinimize.EditValue = True Or Close Then
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            Me.Visible = False
            nfiMain.Visible = True
            Application.DoEvents()
        End If
    End Sub
    ''' <summary>
    ''' Disposes nfiMain with the form before the base class releases its remaining components.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal isDisposing As Boolean)
        If isDisposing Then
            Me.nfiMain.Dispose()
        End If
        MyBase.Dispose(isDisposing)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseToolStripMenuItem.Click
        CloseApplication()
    End Sub

    Private Sub ShowToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ShowToolStripMenuItem.Click
        Me.Show()
        Me.WindowState = FormWindowState.Maximized
    End Sub

#End Region

#Region " Integration Feedback "

    ''' <summary>
    ''' Syncing is switched off while the updater runs, so timer ticks cannot start an integration
    ''' at the same time, and the Finally block switches it back on.
    ''' </summary>
    Private Sub biCheckUpdates_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles biCheckUpdates.ItemClick

        Try
            bAllowSyncData = False
            CloseAllMDI(Me)
            SmartUpdaterInfo.OpenSmartUpdater()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "Error on Check Updates", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            bAllowSyncData = True
        End Try

    End Sub

    ''' <summary>
    ''' Each tick starts an unattended run for the current product. Nothing runs while
    ''' bAllowSyncData is False, except for an unsupported GalsaRo type, which closes the program on
    ''' the tick.
    ''' </summary>
    Private Sub timerAutoLogin_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerAutoLogin.Tick

        If IntegrateProduct = Product_SmartSQL Then
            If bAllowSyncData = True Then
                OpenIntegrationSmartSQL(True)
            End If

        ElseIf IntegrateProduct = Product_Galsaro Then
            If FIntegrationType_Galsaro = Quavilor_SerialNo_Galsaro Then
                If bAllowSyncData = True Then
                    OpenIntegrationQuavilorGalsaro(True)
                End If
            Else
                SmartFileLogger.Instance.WriteToLog("TimerAutoLogin:Unsupported Integration Type for GalsaRo!", "Integration Process Screen")
                ' An unsupported GalsaRo type closes the program even on an unattended tick.
                CloseApplication()
            End If

        Else
            ' For Product_iCenter, the status shows failure until PerformLogin succeeds. When
            ' syncing is off or the credentials are incomplete, the tick signs out instead of
            ' logging in.
            txtTest01_iCenterConnection.SelectedIndex = 1
            If bAllowSyncData = True And IsInformationRegistered() Then
                PerformLogin()
            Else
                PerformSignOut()
            End If

        End If

    End Sub

#End Region

End Class
