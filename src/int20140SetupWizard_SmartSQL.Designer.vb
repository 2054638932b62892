Partial Public Class int20140SetupWizard_SmartSQL
    Inherits SmartIMSFileIntegration.smartScreenBase

'NOTE: The following procedure is required by the Windows Form Designer
'It can be modified using the Windows Form Designer.  
'Do not modify it using the code editor.
<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.colStock_IsCompulsory = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colStockAdj_IsCompulsory = New DevExpress.XtraGrid.Columns.GridColumn
        Me.wzMain = New DevExpress.XtraWizard.WizardControl
        Me.WelcomeWizardPage1 = New DevExpress.XtraWizard.WelcomeWizardPage
        Me.CompletionWizardPage1 = New DevExpress.XtraWizard.CompletionWizardPage
        Me.lblConnectStatus4 = New DevExpress.XtraEditors.LabelControl
        Me.WizardPage1 = New DevExpress.XtraWizard.WizardPage
        Me.txtConnectionString = New DevExpress.XtraEditors.TextEdit
        Me.chkIntegratedSecurity = New DevExpress.XtraEditors.CheckEdit
        Me.cboInstanceName = New DevExpress.XtraEditors.ComboBoxEdit
        Me.lblInstanceName = New DevExpress.XtraEditors.LabelControl
        Me.cboDatabaseName = New DevExpress.XtraEditors.ComboBoxEdit
        Me.btnTestConnection = New DevExpress.XtraEditors.SimpleButton
        Me.lblDatabaseName = New DevExpress.XtraEditors.LabelControl
        Me.lbPassword = New DevExpress.XtraEditors.LabelControl
        Me.lblUserName = New DevExpress.XtraEditors.LabelControl
        Me.txtUserName = New DevExpress.XtraEditors.TextEdit
        Me.txtPassword = New DevExpress.XtraEditors.TextEdit
        Me.btnSaveSetting1 = New DevExpress.XtraEditors.SimpleButton
        Me.WizardPage2 = New DevExpress.XtraWizard.WizardPage
        Me.btnSaveSetting2 = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.chkEnableLog = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.chkIntegrateSales = New DevExpress.XtraEditors.CheckEdit
        Me.chkIntegrateStockAdj = New DevExpress.XtraEditors.CheckEdit
        Me.chkIntegrateStockItem = New DevExpress.XtraEditors.CheckEdit
        Me.WizardPage3 = New DevExpress.XtraWizard.WizardPage
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage_StockItem = New DevExpress.XtraTab.XtraTabPage
        Me.btnRetrieveStockField = New DevExpress.XtraEditors.SimpleButton
        Me.grdStock = New DevExpress.XtraGrid.GridControl
        Me.gvStock = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colStock_SystemFieldName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colStock_FileFieldName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colStock_IsUse = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkIsUse = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.btnSaveDetailStockItem = New DevExpress.XtraEditors.SimpleButton
        Me.grpStockItem1 = New DevExpress.XtraEditors.GroupControl
        Me.lblRemarkStockName = New DevExpress.XtraEditors.LabelControl
        Me.ToolTipControllerRemark = New DevExpress.Utils.ToolTipController(Me.components)
        Me.grpStockAdj1 = New DevExpress.XtraEditors.GroupControl
        Me.lblRemarkStockAdjName = New DevExpress.XtraEditors.LabelControl
        Me.lblFileNameStockAdj = New DevExpress.XtraEditors.LabelControl
        Me.txtFileNameStockAdj = New DevExpress.XtraEditors.TextEdit
        Me.lblStockAdjFolder = New DevExpress.XtraEditors.LabelControl
        Me.lblWSNameStockAdj = New DevExpress.XtraEditors.LabelControl
        Me.lblFilePathStockAdj = New DevExpress.XtraEditors.LabelControl
        Me.txtStockAdjFolder = New DevExpress.XtraEditors.TextEdit
        Me.txtWSNameStockAdj = New DevExpress.XtraEditors.TextEdit
        Me.txtImportStockAdjPath = New DevExpress.XtraEditors.ButtonEdit
        Me.gbSalesD = New DevExpress.XtraEditors.GroupControl
        Me.clbSalesD = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.gbSalesM = New DevExpress.XtraEditors.GroupControl
        Me.clbSalesM = New DevExpress.XtraEditors.CheckedListBoxControl
        Me.grpSales1 = New DevExpress.XtraEditors.GroupControl
        Me.cboFileFormatSales = New DevExpress.XtraEditors.ComboBoxEdit
        Me.lblFileFormatSales = New DevExpress.XtraEditors.LabelControl
        Me.chkSalesByCounter = New DevExpress.XtraEditors.CheckEdit
        Me.txtFileNameSales = New DevExpress.XtraEditors.TextEdit
        Me.lblFileNameSales = New DevExpress.XtraEditors.LabelControl
        Me.lblWSNameDSales = New DevExpress.XtraEditors.LabelControl
        Me.txtWSNameDSales = New DevExpress.XtraEditors.TextEdit
        Me.lblWSNameMSales = New DevExpress.XtraEditors.LabelControl
        Me.lblFilePathSales = New DevExpress.XtraEditors.LabelControl
        Me.chkMultipleFileSales = New DevExpress.XtraEditors.CheckEdit
        Me.txtWSNameMSales = New DevExpress.XtraEditors.TextEdit
        Me.txtExportSalesPath = New DevExpress.XtraEditors.ButtonEdit
        Me.lblFileNameStockItem = New DevExpress.XtraEditors.LabelControl
        Me.txtFileNameStockItem = New DevExpress.XtraEditors.TextEdit
        Me.lblStockItemFolder = New DevExpress.XtraEditors.LabelControl
        Me.lblWSNameStockItem = New DevExpress.XtraEditors.LabelControl
        Me.lblFilePathStockItem = New DevExpress.XtraEditors.LabelControl
        Me.txtStockItemFolder = New DevExpress.XtraEditors.TextEdit
        Me.txtWSNameStockItem = New DevExpress.XtraEditors.TextEdit
        Me.txtImportStockItemPath = New DevExpress.XtraEditors.ButtonEdit
        Me.XtraTabPage_StockAdj = New DevExpress.XtraTab.XtraTabPage
        Me.btnRetrieveStockAdjField = New DevExpress.XtraEditors.SimpleButton
        Me.grdStockAdj = New DevExpress.XtraGrid.GridControl
        Me.gvStockAdj = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colStockAdj_SystemFieldName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colStockAdj_FileFieldName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colStockAdj_IsUse = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkIsUse_StockAdj = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.btnSaveDetailStockAdj = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage_Sales = New DevExpress.XtraTab.XtraTabPage
        Me.btnPreview = New DevExpress.XtraEditors.SimpleButton
        Me.btnRetrieveSalesField = New DevExpress.XtraEditors.SimpleButton
        Me.btnSaveDetailSales = New DevExpress.XtraEditors.SimpleButton
        CType(Me.wzMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wzMain.SuspendLayout()
        Me.CompletionWizardPage1.SuspendLayout()
        Me.WizardPage1.SuspendLayout()
        CType(Me.txtConnectionString.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIntegratedSecurity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInstanceName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDatabaseName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUserName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chkEnableLog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkIntegrateSales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIntegrateStockAdj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIntegrateStockItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage3.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage_StockItem.SuspendLayout()
        CType(Me.grdStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIsUse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpStockItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpStockItem1.SuspendLayout()
        CType(Me.grpStockAdj1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpStockAdj1.SuspendLayout()
        CType(Me.txtFileNameStockAdj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStockAdjFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWSNameStockAdj.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImportStockAdjPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbSalesD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSalesD.SuspendLayout()
        CType(Me.clbSalesD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbSalesM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbSalesM.SuspendLayout()
        CType(Me.clbSalesM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpSales1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSales1.SuspendLayout()
        CType(Me.cboFileFormatSales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSalesByCounter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFileNameSales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWSNameDSales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMultipleFileSales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWSNameMSales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExportSalesPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFileNameStockItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStockItemFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWSNameStockItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImportStockItemPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage_StockAdj.SuspendLayout()
        CType(Me.grdStockAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStockAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIsUse_StockAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage_Sales.SuspendLayout()
        Me.SuspendLayout()
        '
        'colStock_IsCompulsory
        '
        Me.colStock_IsCompulsory.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colStock_IsCompulsory.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.colStock_IsCompulsory.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.colStock_IsCompulsory.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.colStock_IsCompulsory.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.colStock_IsCompulsory.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.colStock_IsCompulsory.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colStock_IsCompulsory.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.colStock_IsCompulsory.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.colStock_IsCompulsory.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.colStock_IsCompulsory.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.colStock_IsCompulsory.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.colStock_IsCompulsory.Caption = "Is Compulsory"
        Me.colStock_IsCompulsory.FieldName = "IsCompulsory"
        Me.colStock_IsCompulsory.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colStock_IsCompulsory.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        Me.colStock_IsCompulsory.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.[Default]
        Me.colStock_IsCompulsory.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.colStock_IsCompulsory.Name = "colStock_IsCompulsory"
        Me.colStock_IsCompulsory.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_IsCompulsory.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_IsCompulsory.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_IsCompulsory.OptionsColumn.ReadOnly = True
        Me.colStock_IsCompulsory.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.[Default]
        Me.colStock_IsCompulsory.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Default]
        Me.colStock_IsCompulsory.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_IsCompulsory.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_IsCompulsory.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.[Default]
        Me.colStock_IsCompulsory.SortMode = DevExpress.XtraGrid.ColumnSortMode.[Default]
        Me.colStock_IsCompulsory.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        '
        'colStockAdj_IsCompulsory
        '
        Me.colStockAdj_IsCompulsory.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colStockAdj_IsCompulsory.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.colStockAdj_IsCompulsory.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.colStockAdj_IsCompulsory.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.colStockAdj_IsCompulsory.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.colStockAdj_IsCompulsory.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.colStockAdj_IsCompulsory.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colStockAdj_IsCompulsory.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.colStockAdj_IsCompulsory.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.colStockAdj_IsCompulsory.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.colStockAdj_IsCompulsory.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.colStockAdj_IsCompulsory.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.colStockAdj_IsCompulsory.Caption = "Is Compulsory"
        Me.colStockAdj_IsCompulsory.FieldName = "IsCompulsory"
        Me.colStockAdj_IsCompulsory.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colStockAdj_IsCompulsory.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        Me.colStockAdj_IsCompulsory.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.[Default]
        Me.colStockAdj_IsCompulsory.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.colStockAdj_IsCompulsory.Name = "colStockAdj_IsCompulsory"
        Me.colStockAdj_IsCompulsory.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStockAdj_IsCompulsory.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStockAdj_IsCompulsory.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStockAdj_IsCompulsory.OptionsColumn.ReadOnly = True
        Me.colStockAdj_IsCompulsory.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.[Default]
        Me.colStockAdj_IsCompulsory.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Default]
        Me.colStockAdj_IsCompulsory.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStockAdj_IsCompulsory.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStockAdj_IsCompulsory.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.[Default]
        Me.colStockAdj_IsCompulsory.SortMode = DevExpress.XtraGrid.ColumnSortMode.[Default]
        Me.colStockAdj_IsCompulsory.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        '
        'wzMain
        '
        Me.ToolTipControllerRemark.SetAllowHtmlText(Me.wzMain, DevExpress.Utils.DefaultBoolean.[Default])
        Me.wzMain.Appearance.AeroWizardTitle.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.wzMain.Appearance.AeroWizardTitle.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.wzMain.Appearance.AeroWizardTitle.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.wzMain.Appearance.AeroWizardTitle.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.wzMain.Appearance.AeroWizardTitle.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.wzMain.Appearance.AeroWizardTitle.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.wzMain.Appearance.ExteriorPage.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.wzMain.Appearance.ExteriorPage.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.wzMain.Appearance.ExteriorPage.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.wzMain.Appearance.ExteriorPage.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.wzMain.Appearance.ExteriorPage.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.wzMain.Appearance.ExteriorPage.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.wzMain.Appearance.ExteriorPageTitle.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.wzMain.Appearance.ExteriorPageTitle.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.wzMain.Appearance.ExteriorPageTitle.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.wzMain.Appearance.ExteriorPageTitle.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.wzMain.Appearance.ExteriorPageTitle.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.wzMain.Appearance.ExteriorPageTitle.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.wzMain.Appearance.Page.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.wzMain.Appearance.Page.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.wzMain.Appearance.Page.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.wzMain.Appearance.Page.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.wzMain.Appearance.Page.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.wzMain.Appearance.Page.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.wzMain.Appearance.PageTitle.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.wzMain.Appearance.PageTitle.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.wzMain.Appearance.PageTitle.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.wzMain.Appearance.PageTitle.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.wzMain.Appearance.PageTitle.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.wzMain.Appearance.PageTitle.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.wzMain.Controls.Add(Me.WelcomeWizardPage1)
        Me.wzMain.Controls.Add(Me.CompletionWizardPage1)
        Me.wzMain.Controls.Add(Me.WizardPage1)
        Me.wzMain.Controls.Add(Me.WizardPage2)
        Me.wzMain.Controls.Add(Me.WizardPage3)
        Me.wzMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wzMain.ImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.wzMain.Location = New System.Drawing.Point(0, 0)
        Me.wzMain.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.wzMain.Name = "wzMain"
        Me.wzMain.NavigationMode = DevExpress.XtraWizard.NavigationMode.Sequential
        Me.wzMain.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.WelcomeWizardPage1, Me.WizardPage1, Me.WizardPage2, Me.WizardPage3, Me.CompletionWizardPage1})
        Me.wzMain.Size = New System.Drawing.Size(778, 573)
        Me.ToolTipControllerRemark.SetToolTipIconType(Me.wzMain, DevExpress.Utils.ToolTipIconType.WindLogo)
        Me.wzMain.WizardStyle = DevExpress.XtraWizard.WizardStyle.Wizard97
        '
        'WelcomeWizardPage1
        '
        Me.ToolTipControllerRemark.SetAllowHtmlText(Me.WelcomeWizardPage1, DevExpress.Utils.DefaultBoolean.[Default])
        Me.WelcomeWizardPage1.IntroductionText = "This screen enabled you to configure connectivity to SmartSQL Database for file i" & _
            "ntegration process."
        Me.WelcomeWizardPage1.Name = "WelcomeWizardPage1"
        Me.WelcomeWizardPage1.Size = New System.Drawing.Size(561, 440)
        Me.ToolTipControllerRemark.SetToolTipIconType(Me.WelcomeWizardPage1, DevExpress.Utils.ToolTipIconType.WindLogo)
        '
        'CompletionWizardPage1
        '
        Me.ToolTipControllerRemark.SetAllowHtmlText(Me.CompletionWizardPage1, DevExpress.Utils.DefaultBoolean.[Default])
        Me.CompletionWizardPage1.Controls.Add(Me.lblConnectStatus4)
        Me.CompletionWizardPage1.FinishText = "You have successfully completed the wizard."
        Me.CompletionWizardPage1.Name = "CompletionWizardPage1"
        Me.CompletionWizardPage1.Size = New System.Drawing.Size(561, 440)
        Me.ToolTipControllerRemark.SetToolTipIconType(Me.CompletionWizardPage1, DevExpress.Utils.ToolTipIconType.WindLogo)
        '
        'lblConnectStatus4
        '
        Me.lblConnectStatus4.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lblConnectStatus4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblConnectStatus4.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblConnectStatus4.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lblConnectStatus4.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblConnectStatus4.Appearance.Options.UseFont = True
        Me.lblConnectStatus4.Appearance.Options.UseForeColor = True
        Me.lblConnectStatus4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lblConnectStatus4.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lblConnectStatus4.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lblConnectStatus4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lblConnectStatus4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lblConnectStatus4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lblConnectStatus4.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lblConnectStatus4.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lblConnectStatus4.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lblConnectStatus4.Location = New System.Drawing.Point(3, 400)
        Me.lblConnectStatus4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lblConnectStatus4.Name = "lblConnectStatus4"
        Me.lblConnectStatus4.Size = New System.Drawing.Size(53, 13)
        Me.lblConnectStatus4.TabIndex = 112
        Me.lblConnectStatus4.Text = "Message:"
        Me.lblConnectStatus4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'WizardPage1
        '
        Me.ToolTipControllerRemark.SetAllowHtmlText(Me.WizardPage1, DevExpress.Utils.DefaultBoolean.[Default])
        Me.WizardPage1.Controls.Add(Me.txtConnectionString)
        Me.WizardPage1.Controls.Add(Me.chkIntegratedSecurity)
        Me.WizardPage1.Controls.Add(Me.cboInstanceName)
        Me.WizardPage1.Controls.Add(Me.lblInstanceName)
        Me.WizardPage1.Controls.Add(Me.cboDatabaseName)
        Me.WizardPage1.Controls.Add(Me.btnTestConnection)
        Me.WizardPage1.Controls.Add(Me.lblDatabaseName)
        Me.WizardPage1.Controls.Add(Me.lbPassword)
        Me.WizardPage1.Controls.Add(Me.lblUserName)
        Me.WizardPage1.Controls.Add(Me.txtUserName)
        Me.WizardPage1.Controls.Add(Me.txtPassword)
        Me.WizardPage1.Controls.Add(Me.btnSaveSetting1)
        Me.WizardPage1.DescriptionText = "Please fill in information below to connect to SmartSQL database"
        Me.WizardPage1.Name = "WizardPage1"
        Me.WizardPage1.Size = New System.Drawing.Size(746, 428)
        Me.WizardPage1.Text = "Step 1 of 3: SmartSQL Database Connection"
        Me.ToolTipControllerRemark.SetToolTipIconType(Me.WizardPage1, DevExpress.Utils.ToolTipIconType.WindLogo)
        '
        'txtConnectionString
        '
        Me.txtConnectionString.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtConnectionString.Location = New System.Drawing.Point(56, 358)
        Me.txtConnectionString.Name = "txtConnectionString"
        Me.txtConnectionString.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtConnectionString.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtConnectionString.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtConnectionString.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtConnectionString.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtConnectionString.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtConnectionString.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtConnectionString.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtConnectionString.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtConnectionString.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtConnectionString.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtConnectionString.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtConnectionString.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtConnectionString.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtConnectionString.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtConnectionString.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtConnectionString.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtConnectionString.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtConnectionString.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtConnectionString.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtConnectionString.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtConnectionString.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtConnectionString.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtConnectionString.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtConnectionString.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtConnectionString.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtConnectionString.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtConnectionString.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConnectionString.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.txtConnectionString.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtConnectionString.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtConnectionString.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtConnectionString.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtConnectionString.Size = New System.Drawing.Size(623, 20)
        Me.txtConnectionString.TabIndex = 112
        Me.txtConnectionString.ToolTip = "Enter user name to login to i-Center"
        Me.txtConnectionString.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.txtConnectionString.ToolTipTitle = "i-Center User Name"
        Me.txtConnectionString.Visible = False
        '
        'chkIntegratedSecurity
        '
        Me.chkIntegratedSecurity.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.chkIntegratedSecurity.EditValue = True
        Me.chkIntegratedSecurity.Location = New System.Drawing.Point(351, 193)
        Me.chkIntegratedSecurity.Name = "chkIntegratedSecurity"
        Me.chkIntegratedSecurity.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.chkIntegratedSecurity.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIntegratedSecurity.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIntegratedSecurity.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.chkIntegratedSecurity.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.chkIntegratedSecurity.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.chkIntegratedSecurity.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIntegratedSecurity.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIntegratedSecurity.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIntegratedSecurity.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.chkIntegratedSecurity.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.chkIntegratedSecurity.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.chkIntegratedSecurity.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIntegratedSecurity.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIntegratedSecurity.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIntegratedSecurity.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.chkIntegratedSecurity.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.chkIntegratedSecurity.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.chkIntegratedSecurity.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIntegratedSecurity.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIntegratedSecurity.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIntegratedSecurity.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.chkIntegratedSecurity.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.chkIntegratedSecurity.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.chkIntegratedSecurity.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIntegratedSecurity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.chkIntegratedSecurity.Properties.Caption = "Integrated Security"
        Me.chkIntegratedSecurity.Properties.CheckStyle = CType(-2, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.chkIntegratedSecurity.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.chkIntegratedSecurity.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.chkIntegratedSecurity.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.chkIntegratedSecurity.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkIntegratedSecurity.Size = New System.Drawing.Size(123, 19)
        Me.chkIntegratedSecurity.TabIndex = 109
        Me.chkIntegratedSecurity.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'cboInstanceName
        '
        Me.cboInstanceName.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cboInstanceName.Location = New System.Drawing.Point(354, 49)
        Me.cboInstanceName.Name = "cboInstanceName"
        Me.cboInstanceName.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.cboInstanceName.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cboInstanceName.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboInstanceName.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboInstanceName.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboInstanceName.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboInstanceName.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboInstanceName.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboInstanceName.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboInstanceName.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboInstanceName.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboInstanceName.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboInstanceName.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboInstanceName.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboInstanceName.Properties.AppearanceDropDown.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboInstanceName.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboInstanceName.Properties.AppearanceDropDown.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboInstanceName.Properties.AppearanceDropDown.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboInstanceName.Properties.AppearanceDropDown.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboInstanceName.Properties.AppearanceDropDown.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboInstanceName.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboInstanceName.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboInstanceName.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboInstanceName.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboInstanceName.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboInstanceName.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboInstanceName.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboInstanceName.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboInstanceName.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboInstanceName.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboInstanceName.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboInstanceName.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboInstanceName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject4.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject4.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject4.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject4.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject4.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject4.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboInstanceName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.cboInstanceName.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboInstanceName.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.cboInstanceName.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.cboInstanceName.Properties.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.[Default]
        Me.cboInstanceName.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cboInstanceName.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.[Default]
        Me.cboInstanceName.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cboInstanceName.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cboInstanceName.Size = New System.Drawing.Size(183, 20)
        Me.cboInstanceName.TabIndex = 105
        Me.cboInstanceName.ToolTip = "Enter SmartSQL Instance Name"
        Me.cboInstanceName.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.cboInstanceName.ToolTipTitle = "Database Instance"
        '
        'lblInstanceName
        '
        Me.lblInstanceName.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lblInstanceName.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lblInstanceName.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblInstanceName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lblInstanceName.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lblInstanceName.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lblInstanceName.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lblInstanceName.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lblInstanceName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lblInstanceName.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lblInstanceName.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lblInstanceName.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lblInstanceName.Location = New System.Drawing.Point(212, 52)
        Me.lblInstanceName.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lblInstanceName.Name = "lblInstanceName"
        Me.lblInstanceName.Size = New System.Drawing.Size(72, 13)
        Me.lblInstanceName.TabIndex = 114
        Me.lblInstanceName.Text = "Instance Name"
        Me.lblInstanceName.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'cboDatabaseName
        '
        Me.cboDatabaseName.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cboDatabaseName.Location = New System.Drawing.Point(354, 84)
        Me.cboDatabaseName.Name = "cboDatabaseName"
        Me.cboDatabaseName.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.cboDatabaseName.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cboDatabaseName.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboDatabaseName.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboDatabaseName.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboDatabaseName.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboDatabaseName.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboDatabaseName.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboDatabaseName.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboDatabaseName.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboDatabaseName.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboDatabaseName.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboDatabaseName.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboDatabaseName.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub
End Class
