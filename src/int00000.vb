' Declares the main ribbon window of an integration client, with ribbon buttons to close, transfer
' data, set up connectivity, check for updates and activate or deactivate a license, plus a tray
' icon with its menu and connection status labels and inputs. Data reaches a remote server through
' a chain of RemObjects components: an HTTP client channel, a binary message format, a remote
' service and a remote data adapter with a binary data streamer. The form also holds an auto-login
' timer, product names, integration type codes and three integration helper objects.
Imports System.Security.Cryptography

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class int00000
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Container that the designer pattern uses to hold non-visual components so they are disposed
    ''' together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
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
    ''' <summary>
    ''' These five fields form the remote access stack: the adapter reads and applies table data
    ''' through the remote service, the service sends its calls over the HTTP channel encoded as
    ''' binary messages, and the streamer packs table data for the adapter.
    ''' </summary>
    Friend WithEvents remoteDataAdapter As RemObjects.DataAbstract.RemoteDataAdapter
    Friend WithEvents remoteService As RemObjects.SDK.RemoteService
    Friend WithEvents clientChannel As RemObjects.SDK.IpHttpClientChannel
    Friend WithEvents message As RemObjects.SDK.BinMessage
    Friend WithEvents binDataStreamer As RemObjects.DataAbstract.Bin2DataStreamer
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents gcConnectionDashBoard As DevExpress.XtraEditors.GroupControl
    Friend WithEvents pnlConnectionAction As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblConnectStatus As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Shows MDI child forms as tabs inside this window instead of as floating windows.
    ''' </summary>
    Friend WithEvents mdiManager As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFileIntegrationProfileID As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Context menu for the tray icon declared below, holding the minimize, show and close items.
    ''' </summary>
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
    ''' <summary>
    ''' Despite its txt prefix, this field is a RadioGroup, not a text box.
    ''' </summary>
    Friend WithEvents txtTest01_iCenterConnection As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblDBConnectionStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents biCheckLicenseInformation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents txtLicense As DevExpress.XtraBars.BarEditItem
    Friend WithEvents txtLicenseType As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents biActivateLicense As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents biDeactivateLicense As DevExpress.XtraBars.BarButtonItem

    Const STR_SmartIMSService = "SmartIMSService"

#Region "Global Variable"

    ''' <summary>
    ''' Declared WithEvents so handlers can attach with a Handles clause; the New initializer runs
    ''' when the form is constructed, before the constructor body calls InitializeComponent.
    ''' </summary>
    Dim WithEvents timerAutoLogin As New Timer

    Private FAcFileIntegrateMID As String

    ''' <summary>
    ''' Starts True, so syncing is permitted until code sets it to False.
    ''' </summary>
    Dim bAllowSyncData As Boolean = True
    ''' <summary>
    ''' The Product_ constants below hold the product name strings, and their casing differs
    ''' ("i-Center" versus "SMARTSQL"), so exact comparisons against this field must match that
    ''' casing.
    ''' </summary>
    Public IntegrateProduct As String 'iCenter/SmartSQL

    Public Const Product_iCenter = "i-Center"
    Public Const Product_SmartSQL = "SMARTSQL"

    Private FIntegrationType_SmartSQL As String
    ''' <summary>
    ''' Integration type codes, one for each SmartSQL operation: stock import, stock adjustment
    ''' import and sales export.
    ''' </summary>
    Public Const Import_Stock_SmartSQL = "ILINX_IMPORT_STOCK_SMARTSQL"
    Public Const Import_StockAdj_SmartSQL = "ILINX_IMPORT_STOCKADJ_SMARTSQL"
    Public Const Export_Sales_SmartSQL = "ILINX_EXPORT_SALES_SMARTSQL"

    Public Const Product_Galsaro = "GalsaRo"
    Private FIntegrationType_Galsaro As String
    Public Const Quavilor_SerialNo_Galsaro = "QUAVILOR_SERIALNO_GALSARO"


    ''' <summary>
    ''' One helper per integration kind; each stays Nothing until it is assigned.
    ''' </summary>
    Private Fint40010Integration As int40010Integration
    Private Fint40110Integration_SmartSQL As int40110Integration_SmartSQL
    Private Fint40210Integration_Quavilor_GalsaRo As int40210Integration_Quavilor_GalsaRo

#End Region

    ''' <summary>
    ''' InitializeComponent must run here before any declared control is used, because every
    ''' WithEvents control field above is Nothing until it is created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
