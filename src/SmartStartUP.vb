Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports RemObjects.DataAbstract

Partial Public Class SmartStartUP
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rpgFile As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents biClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents biDownloadUpload As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgPerforme As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents biSetupConnectivity As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents remoteDataAdapter As RemObjects.DataAbstract.RemoteDataAdapter
    Friend WithEvents remoteService As RemObjects.SDK.RemoteService
    Friend WithEvents clientChannel As RemObjects.SDK.IpHttpClientChannel
    Friend WithEvents message As RemObjects.SDK.BinMessage
    Friend WithEvents binDataStreamer As RemObjects.DataAbstract.Bin2DataStreamer
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents gcConnectionDashBoard As DevExpress.XtraEditors.GroupControl
    Friend WithEvents pnlConnectionAction As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblConnectStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mdiManager As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFileIntegrationProfileID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents mnuSystemTray As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MinimizeToTrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nfiMain As System.Windows.Forms.NotifyIcon
    Friend WithEvents StyleController1 As DevExpress.XtraEditors.StyleController
    Friend WithEvents DefaultBarAndDockingController1 As DevExpress.XtraBars.DefaultBarAndDockingController
    Friend WithEvents biCheckUpdates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgHelp As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents chkMinimize As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents lblConnectDatabase As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDBName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtICenterDatabase As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTest01_iCenterConnection As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblDBConnectionStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents biCheckLicenseInformation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents txtLicense As DevExpress.XtraBars.BarEditItem
    Friend WithEvents txtLicenseType As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents biActivateLicense As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents biDeactivateLicense As DevExpress.XtraBars.BarButtonItem

    Private WithEvents timerAutoLogin As System.Windows.Forms.Timer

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
    ''' Skin libraries are registered and form skinning is enabled before any form is shown, so skin
    ''' names set later, such as on load, can be resolved.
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

        ' This gives a title such as "i-Linx 2017.1 Build 0002". NotifyIcon.Text throws if it is
        ' longer than 63 characters, so the title must stay under that length when it is copied to
        ' the tray icon.
        Me.Text = String.Format("{0} {1} Build {2}", "i-Linx", "2017.1", "0002")
        nfiMain.Text = Me.Text
        ' The server host, port and protocol used below come from this instance, so it is
        ' refreshed before the dashboard and the connection URL read them.
        SmartClientEmbeddedDB.Instance().RefreshProperty()

        RefreshConnectionDashBoard()

        SmartFileLogger.Instance().WriteToLog("Open - " & FAcFileIntegrateMID, "Program")

        Call IsLicenseValid()
        If IsInformationRegistered() Then
            SmartConnectionLib.ResetInstance(String.Format("{2}://{0}:{1}/bin", SmartClientEmbeddedDB.Instance().AcServerIPHost, SmartClientEmbeddedDB.Instance().AcServerPort, SmartClientEmbeddedDB.Instance().AcServerProtocol), STR_SmartIMSService)
        End If
        ' Pending window messages are processed before the timer starts and the tray state is set.
        Application.DoEvents()

        'AutoLogin
        timerAutoLogin.Interval = 60000
        ' The interval of 60000 ms is one minute, so the first auto-login tick comes a full minute
        ' after load, not immediately.
        timerAutoLogin.Enabled = True

        MinimizeToTray(False)
    End Sub
End Class
