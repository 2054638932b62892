' A skinned ribbon form's startup: Main registers DevExpress skins, and the Load handler reads
' arguments and product type, sets the skin and title, and loads settings from the embedded store.
' Only when registration information exists does it reset the shared connection library to that
' server, then it starts the auto-login timer.
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports RemObjects.DataAbstract

Partial Public Class int00000
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    Public Property IntegrationType_SmartSQL() As String
        Get
            Return FIntegrationType_SmartSQL
        End Get
        Set(ByVal value As String)
            FIntegrationType_SmartSQL = value
        End Set
    End Property
    Public Property IntegrationType_Galsaro() As String
        Get
            Return FIntegrationType_Galsaro
        End Get
        Set(ByVal value As String)
            FIntegrationType_Galsaro = value
        End Set
    End Property
    ''' <summary>
    ''' Registers the bonus and Office skin sets and enables form skinning; it creates and runs no
    ''' form itself.
    ''' </summary>
    Public Shared Sub Main()
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.UserSkins.OfficeSkins.Register()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.LookAndFeel.LookAndFeelHelper.ForceDefaultLookAndFeelChanged()
    End Sub
    Private Sub SmartStartUP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call SetProgramArgs()
        Call SetProductType()

        Me.DefaultBarAndDockingController1.Controller.LookAndFeel.SkinName = "Office 2007 Black"

        Me.Text = String.Format("{0} {1} Build {2}", "i-Linx", "2017.1", "0002")
        nfiMain.Text = Me.Text
        ' Must run before the reset below, which reads host, port and protocol from this instance.
        SmartClientEmbeddedDB.Instance().RefreshProperty()

        RefreshConnectionDashBoard()

        SmartFileLogger.Instance().WriteToLog("Open - " & FAcFileIntegrateMID, "Program")

        Call IsLicenseValid()
        If IsInformationRegistered() Then
            SmartConnectionLib.ResetInstance(String.Format("{2}://{0}:{1}/bin", SmartClientEmbeddedDB.Instance().AcServerIPHost, SmartClientEmbeddedDB.Instance().AcServerPort, SmartClientEmbeddedDB.Instance().AcServerProtocol), STR_SmartIMSService)
        End If
        Application.DoEvents()

        'AutoLogin
        timerAutoLogin.Interval = 60000
        timerAutoLogin.Enabled = True

        MinimizeToTray(False)
    End Sub
End Class
