Imports System.Linq
Imports MySqlConnector

''' <summary>i-Center: the setup wizard int20040SetupWizard against the stand-in server.</summary>
<Collection("Program")>
Public Class SetupWizardICenterTests
    Implements IDisposable

    ''' <summary>
    ''' Connection string the tests use to reach the database themselves, both to seed rows before a
    ''' run and to read back what the program wrote.
    ''' </summary>
    Private Const ICenterDb As String = "Server=127.0.0.1;Port=3306;User ID=smartims;Password=smartims;Database=icenter"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from the shipped settings
    ''' with this product chosen.
    ''' </summary>
    Public Sub New()
        ResetSettings(int00000.Product_iCenter)
    End Sub

    ''' <summary>
    ''' Runs after each test, including a failed one: the settings are restored first, and then the
    ''' main window's private SmartConnectionLib_ResetInstance is invoked by reflection.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ResetSettings(int00000.Product_iCenter)
        CallPrivate(MainForm(), "SmartConnectionLib_ResetInstance")
    End Sub

    Private Shared Sub Run(ByVal sql As String, ByVal id As String)
        Using conn As New MySqlConnection(ICenterDb), cmd As New MySqlCommand(sql, conn)
            conn.Open()
            cmd.Parameters.AddWithValue("@id", id)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The wizard's own Back/Next/Finish/Cancel button with this caption.</summary>
    Private Shared Sub Nav(ByVal f As int20040SetupWizard, ByVal caption As String)
        ' The caption must match exactly, including the "&" accelerator marker (for example "&Next
        ' >"). First throws InvalidOperationException when no button has that caption, which fails
        ' the test.
        f.wzMain.Controls.OfType(Of Button)().First(Function(b) b.Text = caption).PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks Setup Connection on the main window and runs the steps in the wizard that it opens (modal, as the program
    ''' shows it); the steps end by closing it. Returns the texts of the message boxes answered meanwhile.
    ''' </summary>
    Private Shared Function SetupConnection(ByVal steps As Action(Of int20040SetupWizard)) As String
        ' The steps run inside a timer tick within the wizard's modal loop, so an assertion
        ' failure cannot propagate from there. It is kept here and rethrown once the wizard has
        ' closed.
        Dim failure As Exception = Nothing
        ' The DialogWatcher answers the message boxes that the steps raise, with Yes by default.
        ' The timer polls every 200 ms until the wizard appears.
        Using w As New DialogWatcher, t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of int20040SetupWizard)().FirstOrDefault()
                                   If f Is Nothing Then Return
                                   ' The timer is stopped before the steps start, so they run only
                                   ' once even though ticks keep arriving during the modal loop.
                                   t.Stop()
                                   Try
                                       steps(f)
                                   Catch ex As Exception
                                       failure = ex
                                       ' Closing the wizard ends its modal loop, so the
                                       ' PerformClick below returns instead of waiting forever.
                                       f.Close()
                                   End Try
                               End Sub
            t.Start()
            ' This call does not return until the wizard closes, because the wizard is shown
            ' modally; the timer ticks keep firing inside that loop.
            MainForm().biSetupConnectivity.PerformClick()
            ' ExceptionDispatchInfo rethrows the failure with its original stack trace, not one
            ' that starts here.
            If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
            Return w.AllText
        End Using
    End Function

    <Fact>
    Public Sub SetupConnection_RetrieveTestSaveVerify_SavesAndDashboardShowsIt()
        ' Saved with no database: Retrieve must choose the server's default, and Save must store it with the log tick.
        File.WriteAllText(SettingsFile, File.ReadAllText(SettingsFile).Replace("<LastDatabaseName>ICENTER</LastDatabaseName>", "<LastDatabaseName />"))
        ' Reloads the settings so the program sees the emptied database name.
        SmartClientEmbeddedDB.Instance.RefreshProperty()
        ' A format lacking its type: pfiLinxDefault, run by Save, fills it.
        Dim format = "WIZARD_TEST_" & Guid.NewGuid().ToString("N")
        ' The key is a new GUID, so repeated runs never collide. The row has an empty FormatType,
        ' and the Finally block deletes it.
        Run("INSERT INTO AcFileFormatM (AcFileFormatMID, FormatType, FormatAction) VALUES (@id, '', 'IMPORT')", format)
        ' The box is cleared so that the check on the main window's database name can only pass if
        ' the save refilled it.
        MainForm().txtICenterDatabase.Text = ""
        Try
            Dim boxes = SetupConnection(Sub(f)
                                            Nav(f, "&Next >")
                                            f.btnRetrieveDatabaseListing.PerformClick()
                                            ' Unchecking this box is what makes EnableLogFile read
                                            ' "N" in the saved file.
                                            f.txtEnableLogActivity.Checked = False
                                            f.btnTestLogin.PerformClick()
                                            Assert.Equal("Successfully to login to i-Center Database.", f.lblConnectStatus.Text)
                                            f.btnSaveStep01.PerformClick()
                                            Assert.Equal("i-Center database connection information saved.", f.lblConnectStatus.Text)
                                            Nav(f, "&Next >")
                                            Nav(f, "&Next >")
                                            f.btnVerify.PerformClick()
                                            ' Index 0 of the result list marks a passed step; the
                                            ' failing-login test expects 1.
                                            Assert.Equal(0, f.txtStep1Result.SelectedIndex)
                                            Assert.Equal("All steps verified successfully. The data integration should be able to work now.", f.lblConnectStatus4.Text)
                                            Nav(f, "&Finish")
                                        End Sub)
            ' The save confirmation is the only box raised; DialogWatcher answers it with Yes.
            Assert.Equal("Save Settings: Are you sure you want to save the settings?", boxes)
            Dim ds As New DataSet
            ds.ReadXml(SettingsFile)
            ' Retrieve picked this database even though the settings named none.
            Assert.Equal("ICENTER", ds.Tables("AcApplication").Rows(0)("LastDatabaseName"))
            Assert.Equal("N", ds.Tables("AcApplication").Rows(0)("EnableLogFile"))
            Assert.Equal("3306", ds.Tables("AcServerConnection").Rows(0)("AcServerPort"))
            Assert.Equal("ICENTER", MainForm().txtICenterDatabase.Text)
            ' Running Save must have filled the empty FormatType of the seeded row with "XLS".
            Using conn As New MySqlConnection(ICenterDb), cmd As New MySqlCommand("SELECT FormatType FROM AcFileFormatM WHERE AcFileFormatMID = @id", conn)
                conn.Open()
                cmd.Parameters.AddWithValue("@id", format)
                Assert.Equal("XLS", cmd.ExecuteScalar())
            End Using
        Finally
            ' Runs even when an assertion fails, so the seeded row never stays behind.
            Run("DELETE FROM AcFileFormatM WHERE AcFileFormatMID = @id", format)
        End Try
    End Sub

    ''' <summary>A refused login (wrong password) or no server (wrong port): Test Login and Verify fail, Save writes nothing, Import File Setting stays shut.</summary>
    <Theory>
    <InlineData("wrong", 3306, "Database listing retrieved. Please choose the desired database for data synchronization.", "Failed to login to i-Center Database. Please input correct user name and password.")>
    <InlineData("admin", 3307, "Failed to retrieve database listing. Please input correct IP Address/Host Name, Port Number, and Security Protocol.", "Failed to login to i-Center Database. Please make sure all information had been input in Step 1.")>
    Public Sub Login_FailsOnWrongPasswordOrPort(ByVal password As String, ByVal port As Integer, ByVal retrieved As String, ByVal refused As String)
        ' Snapshot of the settings file, so the test can show afterwards that nothing was written.
        Dim before = File.ReadAllText(SettingsFile)
        Dim boxes = SetupConnection(Sub(f)
                                        Nav(f, "&Next >")
                                        f.txtAcServerPort.Text = port.ToString
                                        f.tbPassword.Text = password
                                        ' With the wrong password the port is right, so the
                                        ' listing succeeds and only the login is refused. With the
                                        ' wrong port the listing itself fails, and the login
                                        ' message points back to Step 1.
                                        f.btnRetrieveDatabaseListing.PerformClick()
                                        Assert.Equal(retrieved, f.lblConnectStatus.Text)
                                        f.btnTestLogin.PerformClick()
                                        Assert.Equal(refused, f.lblConnectStatus.Text)
                                        ' Save gets the same refusal, and the status keeps the
                                        ' same message.
                                        f.btnSaveStep01.PerformClick()
                                        Assert.Equal(refused, f.lblConnectStatus.Text)
                                        Nav(f, "&Next >")
                                        f.btnImportSetting.PerformClick()
                                        ' After a failed login the import setting screen never
                                        ' opens.
                                        Assert.Empty(Application.OpenForms.OfType(Of int20041ImportSetting)())
                                        Nav(f, "&Next >")
                                        f.btnVerify.PerformClick()
                                        ' Index 1 marks a failed step.
                                        Assert.Equal(1, f.txtStep1Result.SelectedIndex)
                                        ' The test leaves with Cancel rather than Finish.
                                        Nav(f, "Cancel")
                                    End Sub)
        ' The boxes come in this order: the save confirmation, answered Yes, and then the
        ' connection error.
        Assert.Equal("Save Settings: Are you sure you want to save the settings?" & vbLf & "Error: Unable to connect i-Center database.", boxes)
        ' The file must match the snapshot character for character.
        Assert.Equal(before, File.ReadAllText(SettingsFile))
    End Sub

    <Fact>
    Public Sub Save_AfterTheAddressIsCorrected_LogsInAtTheNewAddress()
        ' The settings start with a port that does not match the database's connection string.
        File.WriteAllText(SettingsFile, File.ReadAllText(SettingsFile).Replace("<AcServerPort>3306<", "<AcServerPort>3307<"))
        SmartClientEmbeddedDB.Instance.RefreshProperty()
        ' The reset runs after the reload, so the wizard opens with the changed settings.
        CallPrivate(MainForm(), "SmartConnectionLib_ResetInstance")
        ' No Next click is needed, because the port box and Save are on the page the wizard opens
        ' on.
        SetupConnection(Sub(f)
                            f.txtAcServerPort.Text = "3306"
                            f.btnSaveStep01.PerformClick()
                            Assert.Equal("i-Center database connection information saved.", f.lblConnectStatus.Text)
                            Nav(f, "Cancel")
                        End Sub)
        ' After Save the settings instance reports the corrected port, so the save wrote the port
        ' and reloaded it.
        Assert.Equal("3306", SmartClientEmbeddedDB.Instance.AcServerPort)
    End Sub

End Class
