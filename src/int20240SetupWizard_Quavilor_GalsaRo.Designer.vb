Partial Class int20240SetupWizard_Quavilor_GalsaRo
    Inherits SmartIMSFileIntegration.smartScreenBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(int20240SetupWizard_Quavilor_GalsaRo))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.wzMain = New DevExpress.XtraWizard.WizardControl
        Me.WelcomeWizardPage1 = New DevExpress.XtraWizard.WelcomeWizardPage
        Me.wpStep01 = New DevExpress.XtraWizard.WizardPage
        Me.lblConnectStatus = New DevExpress.XtraEditors.LabelControl
        Me.txtEnableLogActivity = New DevExpress.XtraEditors.CheckEdit
        Me.cbDatabase = New DevExpress.XtraEditors.ComboBoxEdit
        Me.btnTestLogin = New DevExpress.XtraEditors.SimpleButton
        Me.btnRetrieveDatabaseListing = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.tbUserName = New DevExpress.XtraEditors.TextEdit
        Me.tbPassword = New DevExpress.XtraEditors.TextEdit
        Me.btnSaveStep01 = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.txtAcServerPort = New DevExpress.XtraEditors.SpinEdit
        Me.txtAcServerIPHost = New DevExpress.XtraEditors.TextEdit
        Me.txtAcServerProtocol = New DevExpress.XtraEditors.RadioGroup
        Me.CompletionWizardPage1 = New DevExpress.XtraWizard.CompletionWizardPage
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.txtStep2Result = New DevExpress.XtraEditors.RadioGroup
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.lblConnectStatus4 = New DevExpress.XtraEditors.LabelControl
        Me.btnVerify = New DevExpress.XtraEditors.SimpleButton
        Me.txtStep1Result = New DevExpress.XtraEditors.RadioGroup
        Me.WizardPage1 = New DevExpress.XtraWizard.WizardPage
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.txtExportFilePath = New DevExpress.XtraEditors.ButtonEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.cboCompanyID = New DevExpress.XtraEditors.ComboBoxEdit
        Me.btnRetrieveCompanyListing = New DevExpress.XtraEditors.SimpleButton
        Me.btnSaveStep02 = New DevExpress.XtraEditors.SimpleButton
        Me.dtIntegrationStartDate = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.txtCustomerCode = New DevExpress.XtraEditors.TextEdit
        Me.lblConnectStatus2 = New DevExpress.XtraEditors.LabelControl
        Me.dtIntegrationDocumentDate = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        CType(Me.wzMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wzMain.SuspendLayout()
        Me.wpStep01.SuspendLayout()
        CType(Me.txtEnableLogActivity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbDatabase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbUserName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAcServerPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAcServerIPHost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAcServerProtocol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CompletionWizardPage1.SuspendLayout()
        CType(Me.txtStep2Result.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStep1Result.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage1.SuspendLayout()
        CType(Me.txtExportFilePath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCompanyID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtIntegrationStartDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtIntegrationStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomerCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtIntegrationDocumentDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'wzMain
        '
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
        Me.wzMain.Controls.Add(Me.wpStep01)
        Me.wzMain.Controls.Add(Me.CompletionWizardPage1)
        Me.wzMain.Controls.Add(Me.WizardPage1)
        Me.wzMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wzMain.ImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.wzMain.Location = New System.Drawing.Point(0, 0)
        Me.wzMain.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.wzMain.Name = "wzMain"
        Me.wzMain.NavigationMode = DevExpress.XtraWizard.NavigationMode.Sequential
        Me.wzMain.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.WelcomeWizardPage1, Me.wpStep01, Me.WizardPage1, Me.CompletionWizardPage1})
        Me.wzMain.Size = New System.Drawing.Size(777, 573)
        Me.wzMain.WizardStyle = DevExpress.XtraWizard.WizardStyle.Wizard97
        '
        'WelcomeWizardPage1
        '
        Me.WelcomeWizardPage1.IntroductionText = "This screen enabled you to configure connectivity to GalsaRo Database for Quavilor " & _
            "integration process."
        Me.WelcomeWizardPage1.Name = "WelcomeWizardPage1"
        Me.WelcomeWizardPage1.Size = New System.Drawing.Size(560, 440)
        '
        'wpStep01
        '
        Me.wpStep01.Controls.Add(Me.lblConnectStatus)
        Me.wpStep01.Controls.Add(Me.txtEnableLogActivity)
        Me.wpStep01.Controls.Add(Me.cbDatabase)
        Me.wpStep01.Controls.Add(Me.btnTestLogin)
        Me.wpStep01.Controls.Add(Me.btnRetrieveDatabaseListing)
        Me.wpStep01.Controls.Add(Me.LabelControl11)
        Me.wpStep01.Controls.Add(Me.LabelControl10)
        Me.wpStep01.Controls.Add(Me.LabelControl9)
        Me.wpStep01.Controls.Add(Me.tbUserName)
        Me.wpStep01.Controls.Add(Me.tbPassword)
        Me.wpStep01.Controls.Add(Me.btnSaveStep01)
        Me.wpStep01.Controls.Add(Me.LabelControl5)
        Me.wpStep01.Controls.Add(Me.LabelControl4)
        Me.wpStep01.Controls.Add(Me.txtAcServerPort)
        Me.wpStep01.Controls.Add(Me.txtAcServerIPHost)
        Me.wpStep01.Controls.Add(Me.txtAcServerProtocol)
        Me.wpStep01.DescriptionText = "Please fill in the below information in order to connect to your GalsaRo Server S" & _
            "ocket."
        Me.wpStep01.Name = "wpStep01"
        Me.wpStep01.Size = New System.Drawing.Size(745, 428)
        Me.wpStep01.Text = "Step 1 of 2: Connect to Your GalsaRo Server Socket"
        '
        'lblConnectStatus
        '
        Me.lblConnectStatus.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lblConnectStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblConnectStatus.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblConnectStatus.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lblConnectStatus.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblConnectStatus.Appearance.Options.UseFont = True
        Me.lblConnectStatus.Appearance.Options.UseForeColor = True
        Me.lblConnectStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lblConnectStatus.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lblConnectStatus.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lblConnectStatus.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lblConnectStatus.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lblConnectStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lblConnectStatus.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lblConnectStatus.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lblConnectStatus.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lblConnectStatus.Location = New System.Drawing.Point(26, 400)
        Me.lblConnectStatus.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lblConnectStatus.Name = "lblConnectStatus"
        Me.lblConnectStatus.Size = New System.Drawing.Size(53, 13)
        Me.lblConnectStatus.TabIndex = 111
        Me.lblConnectStatus.Text = "Message:"
        Me.lblConnectStatus.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'txtEnableLogActivity
        '
        Me.txtEnableLogActivity.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtEnableLogActivity.EditValue = "Y"
        Me.txtEnableLogActivity.Location = New System.Drawing.Point(24, 336)
        Me.txtEnableLogActivity.Name = "txtEnableLogActivity"
        Me.txtEnableLogActivity.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtEnableLogActivity.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtEnableLogActivity.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtEnableLogActivity.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtEnableLogActivity.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtEnableLogActivity.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtEnableLogActivity.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtEnableLogActivity.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtEnableLogActivity.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtEnableLogActivity.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtEnableLogActivity.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtEnableLogActivity.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtEnableLogActivity.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtEnableLogActivity.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtEnableLogActivity.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtEnableLogActivity.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtEnableLogActivity.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtEnableLogActivity.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtEnableLogActivity.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtEnableLogActivity.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtEnableLogActivity.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtEnableLogActivity.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtEnableLogActivity.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtEnableLogActivity.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtEnableLogActivity.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtEnableLogActivity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtEnableLogActivity.Properties.Caption = "Enable Log"
        Me.txtEnableLogActivity.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.txtEnableLogActivity.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtEnableLogActivity.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtEnableLogActivity.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtEnableLogActivity.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.txtEnableLogActivity.Properties.ValueChecked = "Y"
        Me.txtEnableLogActivity.Properties.ValueUnchecked = "N"
        Me.txtEnableLogActivity.Size = New System.Drawing.Size(75, 19)
        Me.txtEnableLogActivity.TabIndex = 9
        Me.txtEnableLogActivity.TabStop = False
        Me.txtEnableLogActivity.ToolTip = "Log file for your process will be created if this option checked."
        Me.txtEnableLogActivity.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.txtEnableLogActivity.ToolTipTitle = "Enable Log"
        Me.txtEnableLogActivity.Visible = False
        '
        'cbDatabase
        '
        Me.cbDatabase.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cbDatabase.Location = New System.Drawing.Point(264, 153)
        Me.cbDatabase.Name = "cbDatabase"
        Me.cbDatabase.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        CType(Me.cbDatabase.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cbDatabase.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbDatabase.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbDatabase.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbDatabase.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbDatabase.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbDatabase.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbDatabase.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbDatabase.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbDatabase.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbDatabase.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbDatabase.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbDatabase.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbDatabase.Properties.AppearanceDropDown.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbDatabase.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbDatabase.Properties.AppearanceDropDown.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbDatabase.Properties.AppearanceDropDown.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbDatabase.Properties.AppearanceDropDown.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbDatabase.Properties.AppearanceDropDown.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbDatabase.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbDatabase.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbDatabase.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbDatabase.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbDatabase.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbDatabase.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbDatabase.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cbDatabase.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbDatabase.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cbDatabase.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cbDatabase.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cbDatabase.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbDatabase.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject1.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject1.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject1.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject1.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject1.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cbDatabase.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.cbDatabase.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cbDatabase.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.cbDatabase.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.cbDatabase.Properties.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.[Default]
        Me.cbDatabase.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cbDatabase.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.[Default]
        Me.cbDatabase.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cbDatabase.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbDatabase.Size = New System.Drawing.Size(183, 20)
        Me.cbDatabase.TabIndex = 3
        Me.cbDatabase.ToolTip = "Choose your desired database for integration"
        Me.cbDatabase.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.cbDatabase.ToolTipTitle = "List of GalsaRo Databases"
        '
        'btnTestLogin
        '
        Me.btnTestLogin.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnTestLogin.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnTestLogin.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnTestLogin.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnTestLogin.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnTestLogin.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnTestLogin.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnTestLogin.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnTestLogin.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnTestLogin.Image = My.Resources.Resources.data_connection_32
        Me.btnTestLogin.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnTestLogin.Location = New System.Drawing.Point(264, 249)
        Me.btnTestLogin.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnTestLogin.Name = "btnTestLogin"
        Me.btnTestLogin.Size = New System.Drawing.Size(183, 44)
        Me.btnTestLogin.TabIndex = 6
        Me.btnTestLogin.Text = "Test Login"
        Me.btnTestLogin.ToolTip = "Press to test whether your input of User Name and Password are able to login to Dy" & _
            "naMod"
        Me.btnTestLogin.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.btnTestLogin.ToolTipTitle = "Test Login"
        '
        'btnRetrieveDatabaseListing
        '
        Me.btnRetrieveDatabaseListing.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnRetrieveDatabaseListing.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnRetrieveDatabaseListing.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnRetrieveDatabaseListing.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnRetrieveDatabaseListing.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnRetrieveDatabaseListing.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnRetrieveDatabaseListing.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnRetrieveDatabaseListing.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnRetrieveDatabaseListing.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRetrieveDatabaseListing.Image = My.Resources.Resources.data_find_32
        Me.btnRetrieveDatabaseListing.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnRetrieveDatabaseListing.Location = New System.Drawing.Point(264, 100)
        Me.btnRetrieveDatabaseListing.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnRetrieveDatabaseListing.Name = "btnRetrieveDatabaseListing"
        Me.btnRetrieveDatabaseListing.Size = New System.Drawing.Size(183, 41)
        Me.btnRetrieveDatabaseListing.TabIndex = 2
        Me.btnRetrieveDatabaseListing.Text = "Retrieve Database"
        Me.btnRetrieveDatabaseListing.ToolTip = "Press to retrieve GalsaRo database"
        Me.btnRetrieveDatabaseListing.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.btnRetrieveDatabaseListing.ToolTipTitle = "Retrieve Database"
        '
        'LabelControl11
        '
        Me.LabelControl11.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl11.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl11.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl11.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl11.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl11.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl11.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl11.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl11.Location = New System.Drawing.Point(122, 150)
        Me.LabelControl11.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl11.TabIndex = 104
        Me.LabelControl11.Text = "Database"
        Me.LabelControl11.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'LabelControl10
        '
        Me.LabelControl10.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl10.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl10.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl10.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl10.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl10.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl10.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl10.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl10.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl10.Location = New System.Drawing.Point(123, 221)
        Me.LabelControl10.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl10.TabIndex = 103
        Me.LabelControl10.Text = "Password"
        Me.LabelControl10.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'LabelControl9
        '
        Me.LabelControl9.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl9.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl9.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl9.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl9.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl9.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl9.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl9.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl9.Location = New System.Drawing.Point(122, 191)
        Me.LabelControl9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl9.TabIndex = 102
        Me.LabelControl9.Text = "User Name"
        Me.LabelControl9.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'tbUserName
        '
        Me.tbUserName.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.tbUserName.Location = New System.Drawing.Point(264, 188)
        Me.tbUserName.Name = "tbUserName"
        Me.tbUserName.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.tbUserName.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.tbUserName.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.tbUserName.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.tbUserName.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.tbUserName.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.tbUserName.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.tbUserName.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.tbUserName.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.tbUserName.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.tbUserName.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.tbUserName.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.tbUserName.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.tbUserName.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.tbUserName.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.tbUserName.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.tbUserName.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.tbUserName.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.tbUserName.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.tbUserName.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.tbUserName.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.tbUserName.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.tbUserName.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.tbUserName.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.tbUserName.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.tbUserName.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.tbUserName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.tbUserName.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbUserName.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.tbUserName.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.tbUserName.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.tbUserName.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.tbUserName.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.tbUserName.Size = New System.Drawing.Size(183, 20)
        Me.tbUserName.TabIndex = 4
        Me.tbUserName.ToolTip = "Enter user name to login to GalsaRo"
        Me.tbUserName.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.tbUserName.ToolTipTitle = "GalsaRo User Name"
        '
        'tbPassword
        '
        Me.tbPassword.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.tbPassword.Location = New System.Drawing.Point(264, 218)
        Me.tbPassword.Name = "tbPassword"
        Me.tbPassword.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.tbPassword.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.tbPassword.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.tbPassword.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.tbPassword.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.tbPassword.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.tbPassword.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.tbPassword.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.tbPassword.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.tbPassword.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.tbPassword.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.tbPassword.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.tbPassword.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.tbPassword.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.tbPassword.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.tbPassword.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.tbPassword.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.tbPassword.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.tbPassword.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.tbPassword.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.tbPassword.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.tbPassword.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.tbPassword.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.tbPassword.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.tbPassword.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.tbPassword.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.tbPassword.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.tbPassword.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.tbPassword.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.tbPassword.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.tbPassword.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.tbPassword.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.tbPassword.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.tbPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tbPassword.Size = New System.Drawing.Size(183, 20)
        Me.tbPassword.TabIndex = 5
        Me.tbPassword.ToolTip = "Enter password to login to GalsaRo"
        Me.tbPassword.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.tbPassword.ToolTipTitle = "GalsaRo Password"
        '
        'btnSaveStep01
        '
        Me.btnSaveStep01.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnSaveStep01.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnSaveStep01.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnSaveStep01.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnSaveStep01.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnSaveStep01.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnSaveStep01.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnSaveStep01.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnSaveStep01.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSaveStep01.Image = CType(resources.GetObject("btnSaveStep01.Image"), System.Drawing.Image)
        Me.btnSaveStep01.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnSaveStep01.Location = New System.Drawing.Point(264, 308)
        Me.btnSaveStep01.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnSaveStep01.Name = "btnSaveStep01"
        Me.btnSaveStep01.Size = New System.Drawing.Size(183, 47)
        Me.btnSaveStep01.TabIndex = 7
        Me.btnSaveStep01.Text = "Save Setting"
        Me.btnSaveStep01.ToolTip = "Save your current page setting."
        Me.btnSaveStep01.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.btnSaveStep01.ToolTipTitle = "Save Setting"
        '
        'LabelControl5
        '
        Me.LabelControl5.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl5.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl5.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl5.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl5.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl5.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl5.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl5.Location = New System.Drawing.Point(123, 73)
        Me.LabelControl5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl5.TabIndex = 99
        Me.LabelControl5.Text = "Port Number"
        Me.LabelControl5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'LabelControl4
        '
        Me.LabelControl4.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl4.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl4.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl4.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl4.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl4.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl4.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl4.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl4.Location = New System.Drawing.Point(122, 40)
        Me.LabelControl4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(114, 13)
        Me.LabelControl4.TabIndex = 98
        Me.LabelControl4.Text = "IP Address / Host Name"
        Me.LabelControl4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'txtAcServerPort
        '
        Me.txtAcServerPort.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtAcServerPort.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAcServerPort.Location = New System.Drawing.Point(264, 70)
        Me.txtAcServerPort.Name = "txtAcServerPort"
        Me.txtAcServerPort.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        CType(Me.txtAcServerPort.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtAcServerPort.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAcServerPort.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtAcServerPort.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtAcServerPort.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtAcServerPort.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtAcServerPort.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtAcServerPort.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAcServerPort.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtAcServerPort.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtAcServerPort.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtAcServerPort.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtAcServerPort.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtAcServerPort.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAcServerPort.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtAcServerPort.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtAcServerPort.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtAcServerPort.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtAcServerPort.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtAcServerPort.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAcServerPort.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtAcServerPort.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtAcServerPort.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtAcServerPort.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtAcServerPort.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtAcServerPort.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject3.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject3.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject3.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject3.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject3.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject3.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtAcServerPort.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.txtAcServerPort.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtAcServerPort.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.txtAcServerPort.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtAcServerPort.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        CType(Me.txtAcServerPort.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        CType(Me.txtAcServerPort.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtAcServerPort.Properties.SpinStyle = DevExpress.XtraEditors.Controls.SpinStyles.Vertical
        Me.txtAcServerPort.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.txtAcServerPort.Size = New System.Drawing.Size(91, 20)
        Me.txtAcServerPort.TabIndex = 1
        Me.txtAcServerPort.ToolTip = "GalsaRo Server Socket port number. Default is 8000."
        Me.txtAcServerPort.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.txtAcServerPort.ToolTipTitle = "Port Number"
        '
        'txtAcServerIPHost
        '
        Me.txtAcServerIPHost.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtAcServerIPHost.Location = New System.Drawing.Point(264, 37)
        Me.txtAcServerIPHost.Name = "txtAcServerIPHost"
        Me.txtAcServerIPHost.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtAcServerIPHost.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtAcServerIPHost.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAcServerIPHost.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtAcServerIPHost.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtAcServerIPHost.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtAcServerIPHost.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtAcServerIPHost.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtAcServerIPHost.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAcServerIPHost.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtAcServerIPHost.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtAcServerIPHost.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtAcServerIPHost.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtAcServerIPHost.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtAcServerIPHost.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAcServerIPHost.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtAcServerIPHost.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtAcServerIPHost.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtAcServerIPHost.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtAcServerIPHost.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtAcServerIPHost.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAcServerIPHost.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtAcServerIPHost.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtAcServerIPHost.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtAcServerIPHost.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtAcServerIPHost.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtAcServerIPHost.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtAcServerIPHost.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtAcServerIPHost.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtAcServerIPHost.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtAcServerIPHost.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtAcServerIPHost.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.txtAcServerIPHost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtAcServerIPHost.Size = New System.Drawing.Size(183, 20)
        Me.txtAcServerIPHost.TabIndex = 0
        Me.txtAcServerIPHost.ToolTip = "Eg: 127.0.0.1/localhost/abc.dyndns.org etc"
        Me.txtAcServerIPHost.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.txtAcServerIPHost.ToolTipTitle = "GalsaRo Server Socket IP Adress/Host Name"
        '
        'txtAcServerProtocol
        '
        Me.txtAcServerProtocol.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtAcServerProtocol.Location = New System.Drawing.Point(499, 40)
        Me.txtAcServerProtocol.Name = "txtAcServerProtocol"
        Me.txtAcServerProtocol.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtAcServerProtocol.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAcServerProtocol.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtAcServerProtocol.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtAcServerProtocol.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtAcServerProtocol.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtAcServerProtocol.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtAcServerProtocol.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAcServerProtocol.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtAcServerProtocol.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtAcServerProtocol.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtAcServerProtocol.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtAcServerProtocol.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtAcServerProtocol.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAcServerProtocol.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtAcServerProtocol.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtAcServerProtocol.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtAcServerProtocol.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtAcServerProtocol.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtAcServerProtocol.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtAcServerProtocol.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtAcServerProtocol.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtAcServerProtocol.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtAcServerProtocol.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtAcServerProtocol.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtAcServerProtocol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtAcServerProtocol.Properties.Columns = 2
        Me.txtAcServerProtocol.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtAcServerProtocol.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtAcServerProtocol.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtAcServerProtocol.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("http", "http"), New DevExpress.XtraEditors.Controls.RadioGroupItem("https", "https")})
        Me.txtAcServerProtocol.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtAcServerProtocol.Size = New System.Drawing.Size(119, 25)
        Me.txtAcServerProtocol.TabIndex = 8
        Me.txtAcServerProtocol.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        Me.txtAcServerProtocol.Visible = False
        '
        'CompletionWizardPage1
        '
        Me.CompletionWizardPage1.Controls.Add(Me.LabelControl12)
        Me.CompletionWizardPage1.Controls.Add(Me.txtStep2Result)
        Me.CompletionWizardPage1.Controls.Add(Me.LabelControl24)
        Me.CompletionWizardPage1.Controls.Add(Me.lblConnectStatus4)
        Me.CompletionWizardPage1.Controls.Add(Me.btnVerify)
        Me.CompletionWizardPage1.Controls.Add(Me.txtStep1Result)
        Me.CompletionWizardPage1.FinishText = "You have successfully completed the wizard. Please ensure verify your settings is " & _
            "correct by pressing ""Verify Now"" button."
        Me.CompletionWizardPage1.Name = "CompletionWizardPage1"
        Me.CompletionWizardPage1.Size = New System.Drawing.Size(560, 440)
        '
        'LabelControl12
        '
        Me.LabelControl12.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl12.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl12.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl12.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl12.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl12.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl12.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl12.Location = New System.Drawing.Point(14, 157)
        Me.LabelControl12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(230, 13)
        Me.LabelControl12.TabIndex = 115
        Me.LabelControl12.Text = "Step 2: Integration Configuration Setting"
        Me.LabelControl12.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'txtStep2Result
        '
        Me.txtStep2Result.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtStep2Result.Location = New System.Drawing.Point(268, 151)
        Me.txtStep2Result.Name = "txtStep2Result"
        Me.txtStep2Result.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtStep2Result.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtStep2Result.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtStep2Result.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtStep2Result.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtStep2Result.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtStep2Result.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtStep2Result.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtStep2Result.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtStep2Result.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtStep2Result.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtStep2Result.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtStep2Result.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtStep2Result.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtStep2Result.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtStep2Result.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtStep2Result.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtStep2Result.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtStep2Result.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtStep2Result.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtStep2Result.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtStep2Result.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtStep2Result.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtStep2Result.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtStep2Result.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtStep2Result.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtStep2Result.Properties.Columns = 2
        Me.txtStep2Result.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtStep2Result.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtStep2Result.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtStep2Result.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Y", "OK"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Incomplete")})
        Me.txtStep2Result.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtStep2Result.Size = New System.Drawing.Size(172, 31)
        Me.txtStep2Result.TabIndex = 114
        Me.txtStep2Result.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'LabelControl24
        '
        Me.LabelControl24.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl24.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl24.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl24.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl24.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl24.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl24.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl24.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl24.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl24.Location = New System.Drawing.Point(14, 101)
        Me.LabelControl24.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(244, 13)
        Me.LabelControl24.TabIndex = 113
        Me.LabelControl24.Text = "Step 1: GalsaRo Server Socket Connection"
        Me.LabelControl24.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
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
        Me.lblConnectStatus4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'btnVerify
        '
        Me.btnVerify.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnVerify.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnVerify.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnVerify.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnVerify.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnVerify.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnVerify.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnVerify.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnVerify.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnVerify.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnVerify.Location = New System.Drawing.Point(268, 219)
        Me.btnVerify.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnVerify.Name = "btnVerify"
        Me.btnVerify.Size = New System.Drawing.Size(172, 56)
        Me.btnVerify.TabIndex = 46
        Me.btnVerify.Text = "Verify Now"
        Me.btnVerify.ToolTip = "Press to verify all input steps."
        Me.btnVerify.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.btnVerify.ToolTipTitle = "Verify Now"
        '
        'txtStep1Result
        '
        Me.txtStep1Result.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtStep1Result.Location = New System.Drawing.Point(268, 95)
        Me.txtStep1Result.Name = "txtStep1Result"
        Me.txtStep1Result.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtStep1Result.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtStep1Result.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtStep1Result.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtStep1Result.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtStep1Result.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtStep1Result.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtStep1Result.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtStep1Result.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtStep1Result.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtStep1Result.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtStep1Result.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtStep1Result.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtStep1Result.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtStep1Result.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtStep1Result.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtStep1Result.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtStep1Result.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtStep1Result.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtStep1Result.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtStep1Result.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtStep1Result.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtStep1Result.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtStep1Result.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtStep1Result.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtStep1Result.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtStep1Result.Properties.Columns = 2
        Me.txtStep1Result.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtStep1Result.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtStep1Result.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtStep1Result.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Y", "OK"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "Incomplete")})
        Me.txtStep1Result.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtStep1Result.Size = New System.Drawing.Size(172, 31)
        Me.txtStep1Result.TabIndex = 43
        Me.txtStep1Result.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'WizardPage1
        '
        Me.WizardPage1.Controls.Add(Me.LabelControl13)
        Me.WizardPage1.Controls.Add(Me.dtIntegrationDocumentDate)
        Me.WizardPage1.Controls.Add(Me.LabelControl8)
        Me.WizardPage1.Controls.Add(Me.LabelControl7)
        Me.WizardPage1.Controls.Add(Me.txtExportFilePath)
        Me.WizardPage1.Controls.Add(Me.LabelControl6)
        Me.WizardPage1.Controls.Add(Me.cboCompanyID)
        Me.WizardPage1.Controls.Add(Me.btnRetrieveCompanyListing)
        Me.WizardPage1.Controls.Add(Me.btnSaveStep02)
        Me.WizardPage1.Controls.Add(Me.dtIntegrationStartDate)
        Me.WizardPage1.Controls.Add(Me.LabelControl3)
        Me.WizardPage1.Controls.Add(Me.LabelControl2)
        Me.WizardPage1.Controls.Add(Me.LabelControl1)
        Me.WizardPage1.Controls.Add(Me.txtCustomerCode)
        Me.WizardPage1.Controls.Add(Me.lblConnectStatus2)
        Me.WizardPage1.DescriptionText = "Please input integration details accordingly."
        Me.WizardPage1.Name = "WizardPage1"
        Me.WizardPage1.Size = New System.Drawing.Size(745, 428)
        Me.WizardPage1.Text = "Step 2 of 2: Configure Quavilor Integration Setting"
        '
        'LabelControl8
        '
        Me.LabelControl8.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl8.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl8.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl8.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl8.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl8.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl8.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl8.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl8.Location = New System.Drawing.Point(228, 288)
        Me.LabelControl8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(273, 13)
        Me.LabelControl8.TabIndex = 126
        Me.LabelControl8.Text = "* Browse the folder ""UPLOAD"" in Quavilor DMS Directory"
        Me.LabelControl8.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'LabelControl7
        '
        Me.LabelControl7.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl7.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl7.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl7.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl7.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl7.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl7.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl7.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl7.Location = New System.Drawing.Point(228, 244)
        Me.LabelControl7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl7.TabIndex = 125
        Me.LabelControl7.Text = "File Path"
        Me.LabelControl7.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'txtExportFilePath
        '
        Me.txtExportFilePath.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtExportFilePath.Location = New System.Drawing.Point(228, 262)
        Me.txtExportFilePath.Name = "txtExportFilePath"
        Me.txtExportFilePath.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        CType(Me.txtExportFilePath.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtExportFilePath.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtExportFilePath.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtExportFilePath.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtExportFilePath.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtExportFilePath.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtExportFilePath.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtExportFilePath.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtExportFilePath.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtExportFilePath.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtExportFilePath.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtExportFilePath.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtExportFilePath.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtExportFilePath.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtExportFilePath.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtExportFilePath.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtExportFilePath.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtExportFilePath.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtExportFilePath.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtExportFilePath.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtExportFilePath.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtExportFilePath.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtExportFilePath.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtExportFilePath.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtExportFilePath.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtExportFilePath.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject5.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject5.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject5.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject5.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject5.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject5.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtExportFilePath.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "", Nothing, Nothing, True)})
        Me.txtExportFilePath.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtExportFilePath.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtExportFilePath.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtExportFilePath.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        CType(Me.txtExportFilePath.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        CType(Me.txtExportFilePath.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        CType(Me.txtExportFilePath.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).MaxLength = 200
        Me.txtExportFilePath.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.txtExportFilePath.Size = New System.Drawing.Size(393, 20)
        Me.txtExportFilePath.TabIndex = 124
        Me.txtExportFilePath.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'LabelControl6
        '
        Me.LabelControl6.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl6.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl6.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl6.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl6.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl6.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl6.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl6.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl6.Location = New System.Drawing.Point(509, 146)
        Me.LabelControl6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(112, 13)
        Me.LabelControl6.TabIndex = 123
        Me.LabelControl6.Text = "* Provided By Quavilor"
        Me.LabelControl6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'cboCompanyID
        '
        Me.cboCompanyID.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cboCompanyID.Location = New System.Drawing.Point(365, 110)
        Me.cboCompanyID.Name = "cboCompanyID"
        Me.cboCompanyID.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        CType(Me.cboCompanyID.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cboCompanyID.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboCompanyID.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboCompanyID.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboCompanyID.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboCompanyID.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboCompanyID.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboCompanyID.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboCompanyID.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboCompanyID.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboCompanyID.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboCompanyID.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboCompanyID.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboCompanyID.Properties.AppearanceDropDown.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboCompanyID.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboCompanyID.Properties.AppearanceDropDown.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboCompanyID.Properties.AppearanceDropDown.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboCompanyID.Properties.AppearanceDropDown.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboCompanyID.Properties.AppearanceDropDown.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboCompanyID.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboCompanyID.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboCompanyID.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboCompanyID.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboCompanyID.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboCompanyID.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboCompanyID.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboCompanyID.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboCompanyID.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboCompanyID.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboCompanyID.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboCompanyID.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboCompanyID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject2.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject2.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject2.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject2.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject2.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject2.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboCompanyID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.cboCompanyID.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboCompanyID.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.cboCompanyID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.cboCompanyID.Properties.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.[Default]
        Me.cboCompanyID.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cboCompanyID.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.[Default]
        Me.cboCompanyID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cboCompanyID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboCompanyID.Size = New System.Drawing.Size(138, 20)
        Me.cboCompanyID.TabIndex = 122
        Me.cboCompanyID.ToolTip = "Choose your desired Company ID"
        Me.cboCompanyID.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.cboCompanyID.ToolTipTitle = "List of GalsaRo Company ID"
        '
        'btnRetrieveCompanyListing
        '
        Me.btnRetrieveCompanyListing.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnRetrieveCompanyListing.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnRetrieveCompanyListing.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnRetrieveCompanyListing.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnRetrieveCompanyListing.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnRetrieveCompanyListing.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnRetrieveCompanyListing.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnRetrieveCompanyListing.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnRetrieveCompanyListing.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRetrieveCompanyListing.Image = My.Resources.Resources.data_find_32
        Me.btnRetrieveCompanyListing.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnRetrieveCompanyListing.Location = New System.Drawing.Point(320, 52)
        Me.btnRetrieveCompanyListing.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnRetrieveCompanyListing.Name = "btnRetrieveCompanyListing"
        Me.btnRetrieveCompanyListing.Size = New System.Drawing.Size(183, 41)
        Me.btnRetrieveCompanyListing.TabIndex = 121
        Me.btnRetrieveCompanyListing.Text = "Retrieve Company ID"
        Me.btnRetrieveCompanyListing.ToolTip = "Press to retrieve GalsaRo CompanyID"
        Me.btnRetrieveCompanyListing.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.btnRetrieveCompanyListing.ToolTipTitle = "Retrieve Database"
        '
        'btnSaveStep02
        '
        Me.btnSaveStep02.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnSaveStep02.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnSaveStep02.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnSaveStep02.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnSaveStep02.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnSaveStep02.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnSaveStep02.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnSaveStep02.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnSaveStep02.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSaveStep02.Image = CType(resources.GetObject("btnSaveStep02.Image"), System.Drawing.Image)
        Me.btnSaveStep02.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnSaveStep02.Location = New System.Drawing.Point(320, 318)
        Me.btnSaveStep02.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnSaveStep02.Name = "btnSaveStep02"
        Me.btnSaveStep02.Size = New System.Drawing.Size(183, 47)
        Me.btnSaveStep02.TabIndex = 120
        Me.btnSaveStep02.Text = "Save Setting"
        Me.btnSaveStep02.ToolTip = "Save your current page setting."
        Me.btnSaveStep02.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.btnSaveStep02.ToolTipTitle = "Save Setting"
        '
        'dtIntegrationStartDate
        '
        Me.dtIntegrationStartDate.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.dtIntegrationStartDate.EditValue = Nothing
        Me.dtIntegrationStartDate.Location = New System.Drawing.Point(365, 176)
        Me.dtIntegrationStartDate.Name = "dtIntegrationStartDate"
        Me.dtIntegrationStartDate.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        CType(Me.dtIntegrationStartDate.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.dtIntegrationStartDate.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationStartDate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationStartDate.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationStartDate.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationStartDate.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDown.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationStartDate.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDown.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDown.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDown.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDown.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHeaderHighlight.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHeaderHighlight.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHeaderHighlight.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHeaderHighlight.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHeaderHighlight.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHeaderHighlight.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHighlight.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHighlight.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHighlight.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHighlight.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHighlight.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceDropDownHighlight.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationStartDate.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationStartDate.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceWeekNumber.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationStartDate.Properties.AppearanceWeekNumber.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceWeekNumber.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceWeekNumber.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceWeekNumber.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.AppearanceWeekNumber.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationStartDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject8.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject8.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject8.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject8.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject8.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject8.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationStartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject8, "", Nothing, Nothing, True)})
        Me.dtIntegrationStartDate.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.dtIntegrationStartDate.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.dtIntegrationStartDate.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.dtIntegrationStartDate.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        CType(Me.dtIntegrationStartDate.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        CType(Me.dtIntegrationStartDate.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dtIntegrationStartDate.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.[Default]
        Me.dtIntegrationStartDate.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.dtIntegrationStartDate.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.dtIntegrationStartDate.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[Default]
        Me.dtIntegrationStartDate.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        CType(Me.dtIntegrationStartDate.Properties.VistaTimeProperties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject9.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject9.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject9.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject9.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject9.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject9.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, "", Nothing, Nothing, True)})
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        CType(Me.dtIntegrationStartDate.Properties.VistaTimeProperties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        CType(Me.dtIntegrationStartDate.Properties.VistaTimeProperties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.SpinStyle = DevExpress.XtraEditors.Controls.SpinStyles.Vertical
        Me.dtIntegrationStartDate.Properties.VistaTimeProperties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.dtIntegrationStartDate.Properties.WeekNumberRule = DevExpress.XtraEditors.Controls.WeekNumberRule.[Default]
        Me.dtIntegrationStartDate.Size = New System.Drawing.Size(138, 20)
        Me.dtIntegrationStartDate.TabIndex = 119
        Me.dtIntegrationStartDate.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'LabelControl3
        '
        Me.LabelControl3.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl3.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl3.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl3.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl3.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl3.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl3.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl3.Location = New System.Drawing.Point(228, 179)
        Me.LabelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(107, 13)
        Me.LabelControl3.TabIndex = 118
        Me.LabelControl3.Text = "Integration Start Date"
        Me.LabelControl3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'LabelControl2
        '
        Me.LabelControl2.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl2.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl2.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl2.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl2.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl2.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl2.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl2.Location = New System.Drawing.Point(228, 146)
        Me.LabelControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(120, 13)
        Me.LabelControl2.TabIndex = 117
        Me.LabelControl2.Text = "Quavilor Customer Code"
        Me.LabelControl2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'LabelControl1
        '
        Me.LabelControl1.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl1.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl1.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl1.Location = New System.Drawing.Point(228, 113)
        Me.LabelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl1.TabIndex = 116
        Me.LabelControl1.Text = "Company ID"
        Me.LabelControl1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'txtCustomerCode
        '
        Me.txtCustomerCode.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtCustomerCode.Location = New System.Drawing.Point(365, 143)
        Me.txtCustomerCode.Name = "txtCustomerCode"
        Me.txtCustomerCode.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtCustomerCode.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtCustomerCode.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtCustomerCode.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtCustomerCode.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtCustomerCode.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtCustomerCode.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtCustomerCode.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtCustomerCode.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtCustomerCode.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtCustomerCode.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtCustomerCode.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtCustomerCode.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtCustomerCode.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtCustomerCode.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtCustomerCode.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtCustomerCode.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtCustomerCode.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtCustomerCode.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtCustomerCode.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtCustomerCode.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtCustomerCode.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtCustomerCode.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtCustomerCode.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtCustomerCode.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtCustomerCode.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtCustomerCode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtCustomerCode.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtCustomerCode.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtCustomerCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtCustomerCode.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtCustomerCode.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.txtCustomerCode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtCustomerCode.Properties.MaxLength = 20
        Me.txtCustomerCode.Size = New System.Drawing.Size(138, 20)
        Me.txtCustomerCode.TabIndex = 113
        Me.txtCustomerCode.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'lblConnectStatus2
        '
        Me.lblConnectStatus2.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lblConnectStatus2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblConnectStatus2.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblConnectStatus2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lblConnectStatus2.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblConnectStatus2.Appearance.Options.UseFont = True
        Me.lblConnectStatus2.Appearance.Options.UseForeColor = True
        Me.lblConnectStatus2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lblConnectStatus2.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lblConnectStatus2.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lblConnectStatus2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lblConnectStatus2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lblConnectStatus2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lblConnectStatus2.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lblConnectStatus2.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lblConnectStatus2.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lblConnectStatus2.Location = New System.Drawing.Point(26, 400)
        Me.lblConnectStatus2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lblConnectStatus2.Name = "lblConnectStatus2"
        Me.lblConnectStatus2.Size = New System.Drawing.Size(53, 13)
        Me.lblConnectStatus2.TabIndex = 112
        Me.lblConnectStatus2.Text = "Message:"
        Me.lblConnectStatus2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'dtIntegrationDocumentDate
        '
        Me.dtIntegrationDocumentDate.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.dtIntegrationDocumentDate.EditValue = Nothing
        Me.dtIntegrationDocumentDate.Location = New System.Drawing.Point(365, 211)
        Me.dtIntegrationDocumentDate.Name = "dtIntegrationDocumentDate"
        Me.dtIntegrationDocumentDate.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        CType(Me.dtIntegrationDocumentDate.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.dtIntegrationDocumentDate.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationDocumentDate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationDocumentDate.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationDocumentDate.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationDocumentDate.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDown.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDown.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDown.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDown.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDown.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHeaderHighlight.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHeaderHighlight.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHeaderHighlight.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHeaderHighlight.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHeaderHighlight.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHeaderHighlight.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHighlight.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHighlight.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHighlight.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHighlight.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHighlight.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceDropDownHighlight.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationDocumentDate.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationDocumentDate.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceWeekNumber.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationDocumentDate.Properties.AppearanceWeekNumber.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceWeekNumber.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceWeekNumber.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceWeekNumber.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.AppearanceWeekNumber.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationDocumentDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject6.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject6.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject6.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject6.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject6.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject6.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationDocumentDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "", Nothing, Nothing, True)})
        Me.dtIntegrationDocumentDate.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.dtIntegrationDocumentDate.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.dtIntegrationDocumentDate.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.dtIntegrationDocumentDate.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        CType(Me.dtIntegrationDocumentDate.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        CType(Me.dtIntegrationDocumentDate.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dtIntegrationDocumentDate.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.[Default]
        Me.dtIntegrationDocumentDate.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.dtIntegrationDocumentDate.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.dtIntegrationDocumentDate.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        CType(Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject4.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject4.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject4.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject4.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject4.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject4.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        CType(Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        CType(Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.SpinStyle = DevExpress.XtraEditors.Controls.SpinStyles.Vertical
        Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.dtIntegrationDocumentDate.Properties.WeekNumberRule = DevExpress.XtraEditors.Controls.WeekNumberRule.[Default]
        Me.dtIntegrationDocumentDate.Size = New System.Drawing.Size(138, 20)
        Me.dtIntegrationDocumentDate.TabIndex = 127
        Me.dtIntegrationDocumentDate.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'LabelControl13
        '
        Me.LabelControl13.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.LabelControl13.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.LabelControl13.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.LabelControl13.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.LabelControl13.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.LabelControl13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.LabelControl13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.LabelControl13.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.LabelControl13.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.LabelControl13.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.LabelControl13.Location = New System.Drawing.Point(228, 212)
        Me.LabelControl13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(131, 13)
        Me.LabelControl13.TabIndex = 128
        Me.LabelControl13.Text = "Integration Document Date"
        Me.LabelControl13.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'int20240SetupWizard_Quavilor_GalsaRo
        '
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(777, 573)
        Me.Controls.Add(Me.wzMain)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.Name = "int20240SetupWizard_Quavilor_GalsaRo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Connection Wizard"
        CType(Me.wzMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wzMain.ResumeLayout(False)
        Me.wpStep01.ResumeLayout(False)
        Me.wpStep01.PerformLayout()
        CType(Me.txtEnableLogActivity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbDatabase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbUserName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAcServerPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAcServerIPHost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAcServerProtocol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CompletionWizardPage1.ResumeLayout(False)
        Me.CompletionWizardPage1.PerformLayout()
        CType(Me.txtStep2Result.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStep1Result.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage1.ResumeLayout(False)
        Me.WizardPage1.PerformLayout()
        CType(Me.txtExportFilePath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCompanyID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtIntegrationStartDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtIntegrationStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustomerCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtIntegrationDocumentDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtIntegrationDocumentDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
