Imports System.Linq
Imports SmartAccLibrary.SmartAcc.Security
Imports MySqlConnector

''' <summary>GalsaRo: the setup wizard, and the sales and inventory run behind the licence gate.</summary>
<Collection("Program")>
Public Class GalsaRoTests
    Implements IDisposable

    ''' <summary>
    ''' This runs after each test of this class. It puts the settings back on the iCenter product
    ''' and clears the main form's GalsaRo type, so later tests of the Program collection start
    ''' without GalsaRo state; xUnit runs the tests of one collection one at a time.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ResetSettings(int00000.Product_iCenter)
        MainForm().IntegrationType_Galsaro = Nothing
    End Sub

    ''' <summary>A folder of its own, named as the settings store it (with a trailing backslash).</summary>
    Private Shared Function NewExportFolder() As String
        ' For example, a temp path of /tmp/ gives /tmp/galsaro_, then 32 hex digits, then a
        ' backslash; callers add file names straight after it and strip the backslash with TrimEnd
        ' before they list the directory.
        Dim dir = Path.Combine(Path.GetTempPath(), "galsaro_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return dir & "\"
    End Function

    ''' <summary>Settings for GalsaRo as the wizard's writers leave them, logged in on GALSARO as int00000 does before a run.</summary>
    Private Shared Sub PrepareRun(ByVal customerCode As String, ByVal exportFolder As String)
        ' Order matters here: RefreshProperty comes after both writes and before the db values are
        ' read for the url and the login.
        ResetSettings(int00000.Product_Galsaro)
        MainForm().IntegrationType_Galsaro = int00000.Quavilor_SerialNo_Galsaro
        Dim db = SmartClientEmbeddedDB.Instance
        db.WritePropertyServerConnectionDetail("GalsaRo", "GALSARO", "ADMIN", "admin", "Y")
        db.WritePropertyQuavilor_GalsaRo("GR01", customerCode, "2024-01-01", "2024-01-01", exportFolder)
        db.RefreshProperty()
        SmartConnectionLib.ResetInstance(String.Format("{2}://{0}:{1}/bin", db.AcServerIPHost, db.AcServerPort, db.AcServerProtocol), "SmartIMSService")
        Dim sec As New SmartAccSecurity(SmartAccSecureKey.SmartTripleDesKey, SmartAccSecureKey.SmartTripleDesIV)
        ' The stored password is lowered before it is encrypted; passing the SmartUserInfo
        ' property ByRef makes VB write the object Login returns back into the property, and a
        ' failed login stops the test here.
        Assert.True(SmartConnectionLib.Instance.SmartLoginService.Login(db.LastUserName, sec.Encrypt(db.LastPassword.ToLower), db.LastDatabaseName, SmartConnectionLib.Instance.SmartUserInfo))
    End Sub

    Private Shared Function ServerLogRows(ByVal customerCode As String) As List(Of String)
        Dim rows As New List(Of String)
        ' This opens a direct connection, with a fixed address and account, to the galsaro
        ' database, apart from the session that PrepareRun logged in.
        Using conn As New MySqlConnection("Server=127.0.0.1;Port=3306;User ID=smartims;Password=smartims;Database=galsaro")
            conn.Open()
            ' Ordering by IntegrationType puts INV before SALES, the order the run test expects.
            Using cmd As New MySqlCommand("SELECT IntegrationType, FileName FROM AcZenneRaQuavilorIntegrationLog WHERE QuavilorCustomerCode = @c ORDER BY IntegrationType", conn)
                cmd.Parameters.AddWithValue("@c", customerCode)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        rows.Add(r.GetString(0) & " " & r.GetString(1))
                    End While
                End Using
            End Using
        End Using
        Return rows
    End Function

    <Fact>
    Public Sub Wizard_LogsInListsCompaniesAndKeepsItsSettings()
        ResetSettings(int00000.Product_Galsaro)
        Dim folder = NewExportFolder()
        ' Every dialog is answered Yes, and the check after the wizard allows only dialogs that
        ' start with Save Settings, so the failed login below must report only through
        ' lblConnectStatus.
        Using w As New DialogWatcher With {.Answer = DialogResult.Yes}
            Using f As New int20240SetupWizard_Quavilor_GalsaRo
                f.Show()
                Application.DoEvents()
                f.btnRetrieveDatabaseListing.PerformClick()
                Assert.Contains("GALSARO", f.cbDatabase.Properties.Items.Cast(Of Object).Select(Function(i) i.ToString()))
                f.cbDatabase.SelectedIndex = f.cbDatabase.Properties.Items.IndexOf("GALSARO")
                f.tbPassword.Text = "wrong"
                f.btnTestLogin.PerformClick()
                Assert.StartsWith("Failed to login", f.lblConnectStatus.Text)
                f.tbPassword.Text = "admin"
                f.btnSaveStep01.PerformClick()
                Assert.Equal("GalsaRo database connection information saved.", f.lblConnectStatus.Text)

                f.btnRetrieveCompanyListing.PerformClick()
                Assert.Equal({"GR01", "GR02"}, f.cboCompanyID.Properties.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray())
                f.cboCompanyID.SelectedIndex = 1
                f.txtCustomerCode.Text = "CUST-W"
                f.dtIntegrationStartDate.DateTime = New Date(2024, 1, 2)
                f.dtIntegrationDocumentDate.DateTime = New Date(2024, 1, 3)
                f.txtExportFilePath.Text = folder
                f.btnSaveStep02.PerformClick()
                f.btnVerify.PerformClick()
                Assert.Equal(0, f.txtStep1Result.SelectedIndex)
                Assert.Equal(0, f.txtStep2Result.SelectedIndex)
            End Using
            Assert.Empty(w.Texts.Where(Function(t) Not t.StartsWith("Save Settings")))
        End Using

        Dim saved = File.ReadAllText(SettingsFile)
        Assert.Contains("<LastDatabaseName>GALSARO</LastDatabaseName>", saved)
        Assert.Contains("<QuavilorCustomerCode>CUST-W</QuavilorCustomerCode>", saved)
        ' The password is stored encrypted; Verify below logs in with what reopening reads back.
        Assert.DoesNotContain("admin", saved)
        Using f As New int20240SetupWizard_Quavilor_GalsaRo
            f.Show()
            Application.DoEvents()
            Assert.Equal("CUST-W", f.txtCustomerCode.Text)
            ' Only the document date is checked after reopening; the start date of 2 January is
            ' saved but not asserted.
            Assert.Equal(New Date(2024, 1, 3), f.dtIntegrationDocumentDate.DateTime)
            Assert.Equal(folder, f.txtExportFilePath.Text)
            ' Verify Now checks what reopening put back: the database (step 1 logs in with it) and the company (step 2).
            f.btnVerify.PerformClick()
            Assert.Equal(0, f.txtStep1Result.SelectedIndex)
            Assert.Equal(0, f.txtStep2Result.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub Wizard_WithNoDatesSaved_StillShowsTheOtherSettings()
        ResetSettings(int00000.Product_Galsaro)
        Dim folder = NewExportFolder()
        ' Both dates are written empty, and the wizard must still show the export folder when it
        ' opens.
        SmartClientEmbeddedDB.Instance.WritePropertyQuavilor_GalsaRo("GR01", "CUST-E", "", "", folder)
        SmartClientEmbeddedDB.Instance.RefreshProperty()
        Using f As New int20240SetupWizard_Quavilor_GalsaRo
            f.Show()
            Application.DoEvents()
            Assert.Equal(folder, f.txtExportFilePath.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Run_WritesSalesAndInventoryFilesAndLogsThemOnTheServer()
        ' The code is unique to this run, for example R140307250 at 14:03:07.250, so the file
        ' patterns and ServerLogRows match only this run's output.
        Dim code = "R" & DateTime.Now.ToString("HHmmssfff")
        Dim folder = NewExportFolder()
        PrepareRun(code, folder)
        Using f As New int40210Integration_Quavilor_GalsaRo(int00000.Quavilor_SerialNo_Galsaro)
            ' StartProcess is called with no Show or click; the files are checked only after it
            ' returns, and the status ends on the inventory step.
            f.StartProcess()
            Assert.Equal("Export Inventory Information Completed.", f.lblStatus.Text)
        End Using
        Dim sales = Directory.GetFiles(folder, "MCS_SALES_" & code & "_*.txt").Single()
        Dim inv = Directory.GetFiles(folder, "MCS_INV_" & code & "_*.txt").Single()
        ' The first sales line has eleven tab-separated fields: the date is 20240201, and the
        ' sixth and tenth fields are empty.
        Assert.Equal({"C5F0", code, "KL01", "20240201", "1", "", "SN125-0001", "EU", "INV-0001|RA1001|Lim Wei Ming|0123456789", "", "5300.00"},
                     File.ReadAllLines(sales)(0).Split(vbTab(0)))
        Assert.Equal(3, File.ReadAllLines(sales).Length)
        ' The inventory line carries today's date, so the expected value comes from Date.Today
        ' when the test runs.
        Assert.Equal({"C5F0", code, "KL01", Date.Today.ToString("yyyyMMdd"), "9", "MC-125"}, File.ReadAllLines(inv)(0).Split(vbTab(0)))
        Assert.Equal(3, File.ReadAllLines(inv).Length)
        ' The server has exactly one log row per file under this customer code, giving the type
        ' and the file name.
        Assert.Equal({"INV " & Path.GetFileName(inv), "SALES " & Path.GetFileName(sales)}, ServerLogRows(code).ToArray())
    End Sub

    ''' <summary>A run that cannot start shows its own message, writes nothing and shows no error log.</summary>
    <Theory>
    <InlineData("", int00000.Quavilor_SerialNo_Galsaro, "Please re-check configuration setting!")>
    <InlineData("CUST-E", Nothing, "Integration Type unknown.!")>
    Public Sub Run_ThatCannotStart_ShowsItsMessage(ByVal customerCode As String, ByVal integrationType As String, ByVal message As String)
        Dim folder = NewExportFolder()
        PrepareRun(customerCode, folder)
        ' This overrides the type PrepareRun set: Nothing gives the unknown-type message, and the
        ' empty customer code of the other case gives the configuration message.
        MainForm().IntegrationType_Galsaro = integrationType
        Using f As New int40210Integration_Quavilor_GalsaRo(int00000.Quavilor_SerialNo_Galsaro)
            f.Show()
            f.btnStartProcess.PerformClick()
            Assert.Equal(message, f.lblStatus.Text)
            Assert.False(f.btnErrorLog.Visible)
        End Using
        ' TrimEnd drops the trailing backslash so GetFiles lists the directory made for the test,
        ' which must stay empty.
        Assert.Empty(Directory.GetFiles(folder.TrimEnd("\"c)))
    End Sub

    ''' <summary>A sales file of this minute is never overwritten: the run stops before the inventory and its Error Log says why.</summary>
    <Fact>
    Public Sub Run_WithAnExistingFile_StopsAndShowsTheErrorLog()
        Dim code = "X" & DateTime.Now.ToString("HHmmssfff")
        Dim folder = NewExportFolder()
        PrepareRun(code, folder)
        ' Files for this minute and the next are both written so that a minute boundary before the
        ' run names its file still collides: written at 10:59:59.9 as 1059 and 1100, a run at
        ' 11:00:00.1 meets 1100.
        For Each t In {Now, Now.AddMinutes(1)}
            File.WriteAllText(folder & "MCS_SALES_" & code & "_" & t.ToString("yyyyMMddHHmm") & ".txt", "kept")
        Next
        Dim shown As String = Nothing
        Using f As New int40210Integration_Quavilor_GalsaRo(int00000.Quavilor_SerialNo_Galsaro)
            f.Show()
            f.btnStartProcess.PerformClick()
            Assert.Matches("^File MCS_SALES_.* Already Exists!$", f.lblStatus.Text)
            Assert.True(f.btnErrorLog.Visible)
            ' The ticks are handled by the message loop running during the Error Log click: the
            ' first tick that finds the log window records its caption and memo and closes it,
            ' letting the click return, and the Using then stops the timer.
            Using t As New Timer With {.Interval = 200}
                AddHandler t.Tick, Sub()
                                       Dim v = Application.OpenForms.OfType(Of int00030logInformation)().FirstOrDefault()
                                       If v IsNot Nothing Then shown = v.Text & ": " & v.MemoInformation.Text : v.Close()
                                   End Sub
                t.Start()
                f.btnErrorLog.PerformClick()
            End Using
        End Using
        ' The caption Error Log comes first, then the memo, which names the sales step before the
        ' message.
        Assert.Matches("^Error Log: Export Sales Information:File MCS_SALES_.* Already Exists!", shown)
        ' The run stopped at sales, so there is no inventory file and no server log row for this
        ' code.
        Assert.Empty(Directory.GetFiles(folder.TrimEnd("\"c), "MCS_INV_*"))
        Assert.Empty(ServerLogRows(code))
    End Sub

End Class
