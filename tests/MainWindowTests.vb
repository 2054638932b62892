Imports System.Threading

''' <summary>The main window's start, tray and licence jobs.</summary>
<Collection("Program")>
Public Class MainWindowTests

    ''' <summary>Shows the program's main window as the program does (Load runs), with its timer stopped.</summary>
    Private Shared Function ShownMainWindow() As int00000
        ' The settings are reset to i-Center before the window loads, so Load reads the shipped
        ' values.
        ResetSettings(int00000.Product_iCenter)
        Dim f = MainForm()
        ' Show is called only when neither the window nor its tray icon is visible, so a window
        ' already up does not run Load again.
        If Not f.Visible AndAlso Not f.nfiMain.Visible Then f.Show()
        Application.DoEvents()
        ' The auto-login timer is stopped so it cannot log in or close the program partway through
        ' a test.
        CType(GetField(f, "timerAutoLogin"), Windows.Forms.Timer).Stop()
        Return f
    End Function

    <Fact>
    Public Sub Start_LogsTheProfileAndKeepsRunning()
        Dim exe = Path.Combine(BinDir, "SmartIMSFileIntegration.exe")
        Dim before = LogText().Length
        ' The program runs under mono as its own process, with the profile ID as its argument and
        ' the bin folder as its working directory.
        Using p = Process.Start(New ProcessStartInfo("mono", """" & exe & """ ILINX_DEMO_INTEGRATION") With {.UseShellExecute = False, .WorkingDirectory = BinDir})
            Try
                Dim deadline = Now.AddSeconds(60)
                ' The log is polled every 250 ms for up to 60 seconds, looking only at text
                ' written after the start.
                While Now < deadline AndAlso Not LogText().Substring(before).Contains("Open - ILINX_DEMO_INTEGRATION")
                    Thread.Sleep(250)
                End While
                Assert.Contains("Open - ILINX_DEMO_INTEGRATION", LogText().Substring(before))
                ' The program is still running after opening the profile; the Finally block kills
                ' it so it does not outlive the test.
                Assert.False(p.HasExited)
            Finally
                If Not p.HasExited Then p.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Load_ShowsDashboardLicenceAndGoesToTray()
        Dim f = ShownMainWindow()
        ' The profile ID is the first comma-separated part of this process's command line.
        Dim id = Command().Split(","c)(0)
        Assert.Equal("i-Linx 2017.1 Build 0002", f.Text)
        Assert.Equal("i-Center Database", f.lblDBName.Text)
        Assert.Equal("ICENTER", f.txtICenterDatabase.Text)
        Assert.Equal(id, f.txtFileIntegrationProfileID.Text)
        Assert.Equal("Evaluation", f.txtLicense.EditValue)
        ' 60000 ms is one minute between auto-login attempts.
        Assert.Equal(60000, CType(GetField(f, "timerAutoLogin"), Windows.Forms.Timer).Interval)
        ' After Load the tray icon is showing.
        Assert.True(f.nfiMain.Visible)
        Assert.Contains("Open - " & id, LogText())
    End Sub

    <Theory>
    <InlineData("ILINX_IMPORT_STOCK_SMARTSQL", "SMARTSQL", "SmartSQL Database", "ILINX_IMPORT_STOCK_SMARTSQL", Nothing)>
    <InlineData("ANY_smartsql", "SMARTSQL", "SmartSQL Database", Nothing, Nothing)>
    <InlineData("QUAVILOR_SERIALNO_GALSARO", "GalsaRo", "GalsaRo Database", "", "QUAVILOR_SERIALNO_GALSARO")>
    <InlineData("OTHER_GALSARO", "GalsaRo", "GalsaRo Database", "", Nothing)>
    <InlineData("ILINX_DEMO_INTEGRATION", "i-Center", "i-Center Database", "", Nothing)>
    Public Sub ProductType_IsTakenFromTheProfileIDsEnding(ByVal id As String, ByVal product As String, ByVal caption As String, ByVal smartSqlType As String, ByVal galsaroType As String)
        Dim f As New int00000
        ' SetProductType reads only this ID, so a form that is never shown is enough.
        SetField(f, "FAcFileIntegrateMID", id)
        CallPrivate(f, "SetProductType")
        ' A SMARTSQL ending in any case gives SmartSQL and a GALSARO ending gives GalsaRo; other
        ' IDs give i-Center, and only the two full IDs listed set their integration-type field.
        Assert.Equal(product, f.IntegrateProduct)
        Assert.Equal(caption, f.lblDBName.Text)
        Assert.Equal(smartSqlType, f.IntegrationType_SmartSQL)
        Assert.Equal(galsaroType, f.IntegrationType_Galsaro)
        ' The form is disposed here because it is never shown or closed.
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Tray_MinimizeShowAndClose()
        Dim f = ShownMainWindow()
        f.ShowToolStripMenuItem.PerformClick()
        Assert.True(f.Visible)
        ' A double-click on the tray icon hides the window that Show made visible.
        CallPrivate(f, "nfiMain_DoubleClick", f.nfiMain, EventArgs.Empty)
        Assert.False(f.Visible)
        f.ShowToolStripMenuItem.PerformClick()
        ' Close on the window only hides it to the tray; the icon stays.
        f.biClose.PerformClick()
        Assert.False(f.Visible)
        Assert.True(f.nfiMain.Visible)
        f.ShowToolStripMenuItem.PerformClick()
        f.MinimizeToTrayToolStripMenuItem.PerformClick()
        Assert.False(f.Visible)
        Dim before = LogText().Length
        ' Only the tray's Close ends the program, logging its close and disposing the form.
        f.CloseToolStripMenuItem.PerformClick()
        ' Application.Exit leaves a quit message for this thread; it is taken here, not by a later test's dialog.
        Application.DoEvents()
        Assert.Contains("[Program] Closed", LogText().Substring(before))
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub LicenseDetail_ShowsTheLicenceInformation()
        Dim f = ShownMainWindow()
        Dim shown As SmartCoverInfo = Nothing
        ' PerformClick blocks while the modal dialog is open, so a timer polls every 200 ms,
        ' checks the dialog and closes it to let the click return.
        Dim t As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim dlg = Application.OpenForms.OfType(Of int00010LicenseInformation)().FirstOrDefault()
                               If dlg Is Nothing Then Return
                               t.Stop()
                               shown = dlg.Controls.OfType(Of SmartCoverInfo)().Single()
                               Assert.Equal("Evaluation", shown.txtProductLicenseType.Text)
                               Assert.False(shown.txtProductIsActivate.Checked)
                               dlg.Close()
                           End Sub
        t.Start()
        f.biCheckLicenseInformation.PerformClick()
        t.Dispose()
        ' A non-null value proves the dialog appeared and its checks ran.
        Assert.NotNull(shown)
    End Sub

    <Fact>
    Public Sub LicenseActivation_IsRefusedAndTheLicenceStaysEvaluation()
        Dim f = ShownMainWindow()
        Dim out As New StringWriter
        Dim old = Console.Out
        ' The refusal is written to the console, so output is captured for the duration of the
        ' click.
        Console.SetOut(out)
        Using w As New DialogWatcher With {.Answer = DialogResult.No}
            f.biActivateLicense.PerformClick()
            ' The refused activation raises no dialog.
            Assert.Empty(w.Texts)
        End Using
        Console.SetOut(old)
        Assert.Contains("activation refused", out.ToString())
        ' The licence stays invalid and the screen still shows Evaluation.
        Assert.False(CBool(CallPrivate(f, "IsLicenseValid")))
        Assert.Equal("Evaluation", f.txtLicense.EditValue)
    End Sub

    <Fact>
    Public Sub LicenseDeactivation_ChecksThePassword()
        Dim f = ShownMainWindow()
        ' A wrong password is refused before any confirmation is asked.
        Using w As New DialogWatcher With {.Input = "wrong"}
            f.biDeactivateLicense.PerformClick()
            Assert.Contains("Incorrect password.", w.AllText)
        End Using
        Dim out As New StringWriter
        Dim old = Console.Out
        Console.SetOut(out)
        ' With the right password and the confirmation answered Yes, the request goes on and its
        ' refusal appears on the console.
        Using w As New DialogWatcher With {.Input = "53307082", .Answer = DialogResult.Yes}
            f.biDeactivateLicense.PerformClick()
            Assert.Contains("Are you sure you want to De-Activate the license?", w.AllText)
        End Using
        Console.SetOut(old)
        Assert.Contains("de-activation refused", out.ToString())
    End Sub

    <Fact>
    Public Sub CheckUpdates_OpensTheUpdater()
        Dim f = ShownMainWindow()
        Using w As New DialogWatcher
            f.biCheckUpdates.PerformClick()
            ' The update check tells the user when no updater is installed.
            Assert.Contains("The updater program is not installed on this machine.", w.AllText)
        End Using
    End Sub

End Class
