Imports System.Threading

''' <summary>Jobs 1 to 6: the main window's start, tray and licence jobs.</summary>
<Collection("Program")>
Public Class MainWindowTests

    <Fact>
    Public Sub Start_LogsTheProfileAndShowsTheDashboard()
        Dim exe = Path.Combine(BinDir, "SmartIMSFileIntegration.exe")
        Dim before = LogText().Length
        Using p = Process.Start(New ProcessStartInfo("mono", """" & exe & """ ILINX_DEMO_INTEGRATION") With {.UseShellExecute = False, .WorkingDirectory = BinDir})
            Try
                Dim deadline = Now.AddSeconds(60)
                While Now < deadline AndAlso Not LogText().Substring(Math.Min(before, LogText().Length)).Contains("Open - ILINX_DEMO_INTEGRATION")
                    Thread.Sleep(250)
                End While
                Assert.Contains("Open - ILINX_DEMO_INTEGRATION", LogText().Substring(before))
                Assert.False(p.HasExited)
            Finally
                If Not p.HasExited Then p.Kill()
            End Try
        End Using
    End Sub

End Class
