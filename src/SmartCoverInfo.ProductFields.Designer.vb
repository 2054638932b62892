<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SmartCoverInfo
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        InitializeComponentPart1()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart1()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.lyMaster = New DevExpress.XtraLayout.LayoutControl
        Me.txtServiceProviderContactPerson = New DevExpress.XtraEditors.TextEdit
        Me.txtProductLicenseType = New DevExpress.XtraEditors.TextEdit
        Me.txtProductActivationDate = New DevExpress.XtraEditors.DateEdit
        Me.txtProductSerialKey = New DevExpress.XtraEditors.TextEdit
        Me.txtProductIsActivate = New DevExpress.XtraEditors.CheckEdit
        Me.txtProductRegisteredToCompanyROC = New DevExpress.XtraEditors.TextEdit
        Me.txtProductRegisteredToCompanyName = New DevExpress.XtraEditors.TextEdit
        Me.txtCoverSerialKey = New DevExpress.XtraEditors.TextEdit
        Me.txtCoverActivateDate = New DevExpress.XtraEditors.DateEdit
        Me.txtCoverYearVersion = New DevExpress.XtraEditors.TextEdit
        Me.txtServiceProviderEmail = New DevExpress.XtraEditors.TextEdit
        Me.txtServiceProviderSmartAccWebSite = New DevExpress.XtraEditors.HyperLinkEdit
        Me.txtServiceProviderName = New DevExpress.XtraEditors.TextEdit
        Me.txtServiceProviderFax = New DevExpress.XtraEditors.TextEdit
        Me.txtServiceProviderTelephone = New DevExpress.XtraEditors.TextEdit
        Me.txtServiceProviderWebSite = New DevExpress.XtraEditors.HyperLinkEdit
        Me.txtCoverValidSubscriber = New DevExpress.XtraEditors.CheckEdit
        Me.txtProductVersion = New DevExpress.XtraEditors.TextEdit
        Me.txtCoverDaysToExpire = New DevExpress.XtraEditors.TextEdit
        Me.txtCoverExpiryDate = New DevExpress.XtraEditors.DateEdit
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        CType(Me.lyMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lyMaster.SuspendLayout()
        CType(Me.txtServiceProviderContactPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductLicenseType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductActivationDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductActivationDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductSerialKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductIsActivate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductRegisteredToCompanyROC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductRegisteredToCompanyName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverSerialKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverActivateDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverActivateDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverYearVersion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceProviderEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceProviderSmartAccWebSite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceProviderName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceProviderFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceProviderTelephone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceProviderWebSite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverValidSubscriber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductVersion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverDaysToExpire.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverExpiryDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverExpiryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lyMaster
        '
        Me.lyMaster.Controls.Add(Me.txtServiceProviderContactPerson)
        Me.lyMaster.Controls.Add(Me.txtProductLicenseType)
        Me.lyMaster.Controls.Add(Me.txtProductActivationDate)
        Me.lyMaster.Controls.Add(Me.txtProductSerialKey)
        Me.lyMaster.Controls.Add(Me.txtProductIsActivate)
        Me.lyMaster.Controls.Add(Me.txtProductRegisteredToCompanyROC)
        Me.lyMaster.Controls.Add(Me.txtProductRegisteredToCompanyName)
        Me.lyMaster.Controls.Add(Me.txtCoverSerialKey)
        Me.lyMaster.Controls.Add(Me.txtCoverActivateDate)
        Me.lyMaster.Controls.Add(Me.txtCoverYearVersion)
        Me.lyMaster.Controls.Add(Me.txtServiceProviderEmail)
        Me.lyMaster.Controls.Add(Me.txtServiceProviderSmartAccWebSite)
        Me.lyMaster.Controls.Add(Me.txtServiceProviderName)
        Me.lyMaster.Controls.Add(Me.txtServiceProviderFax)
        Me.lyMaster.Controls.Add(Me.txtServiceProviderTelephone)
        Me.lyMaster.Controls.Add(Me.txtServiceProviderWebSite)
        Me.lyMaster.Controls.Add(Me.txtCoverValidSubscriber)
        Me.lyMaster.Controls.Add(Me.txtProductVersion)
        Me.lyMaster.Controls.Add(Me.txtCoverDaysToExpire)
        Me.lyMaster.Controls.Add(Me.txtCoverExpiryDate)
        Me.lyMaster.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lyMaster.Location = New System.Drawing.Point(0, 0)
        Me.lyMaster.Name = "lyMaster"
        Me.lyMaster.Root = Me.LayoutControlGroup1
        Me.lyMaster.Size = New System.Drawing.Size(335, 704)
        Me.lyMaster.TabIndex = 0
        Me.lyMaster.Text = "LayoutControl1"
        '
        'txtServiceProviderContactPerson
        '
        Me.txtServiceProviderContactPerson.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtServiceProviderContactPerson.Location = New System.Drawing.Point(132, 479)
        Me.txtServiceProviderContactPerson.Name = "txtServiceProviderContactPerson"
        Me.txtServiceProviderContactPerson.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtServiceProviderContactPerson.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtServiceProviderContactPerson.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtServiceProviderContactPerson.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtServiceProviderContactPerson.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtServiceProviderContactPerson.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtServiceProviderContactPerson.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtServiceProviderContactPerson.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtServiceProviderContactPerson.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtServiceProviderContactPerson.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtServiceProviderContactPerson.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtServiceProviderContactPerson.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtServiceProviderContactPerson.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtServiceProviderContactPerson.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtServiceProviderContactPerson.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtServiceProviderContactPerson.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtServiceProviderContactPerson.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtServiceProviderContactPerson.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtServiceProviderContactPerson.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtServiceProviderContactPerson.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtServiceProviderContactPerson.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtServiceProviderContactPerson.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtServiceProviderContactPerson.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtServiceProviderContactPerson.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtServiceProviderContactPerson.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtServiceProviderContactPerson.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtServiceProviderContactPerson.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtServiceProviderContactPerson.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.[Normal]
        Me.txtServiceProviderContactPerson.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.txtServiceProviderContactPerson.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtServiceProviderContactPerson.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtServiceProviderContactPerson.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtServiceProviderContactPerson.Properties.ReadOnly = True
        Me.txtServiceProviderContactPerson.Size = New System.Drawing.Size(179, 20)
        Me.txtServiceProviderContactPerson.StyleController = Me.lyMaster
        Me.txtServiceProviderContactPerson.TabIndex = 25
        Me.txtServiceProviderContactPerson.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtProductLicenseType
        '
        Me.txtProductLicenseType.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtProductLicenseType.Location = New System.Drawing.Point(132, 169)
        Me.txtProductLicenseType.Name = "txtProductLicenseType"
        Me.txtProductLicenseType.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtProductLicenseType.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtProductLicenseType.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductLicenseType.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductLicenseType.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductLicenseType.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductLicenseType.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductLicenseType.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductLicenseType.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductLicenseType.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductLicenseType.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductLicenseType.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductLicenseType.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductLicenseType.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductLicenseType.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductLicenseType.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductLicenseType.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductLicenseType.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductLicenseType.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductLicenseType.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductLicenseType.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductLicenseType.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductLicenseType.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductLicenseType.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductLicenseType.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductLicenseType.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductLicenseType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtProductLicenseType.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.[Normal]
        Me.txtProductLicenseType.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.txtProductLicenseType.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtProductLicenseType.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtProductLicenseType.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtProductLicenseType.Properties.ReadOnly = True
        Me.txtProductLicenseType.Size = New System.Drawing.Size(179, 20)
        Me.txtProductLicenseType.StyleController = Me.lyMaster
        Me.txtProductLicenseType.TabIndex = 24
        Me.txtProductLicenseType.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtProductActivationDate
        '
        Me.txtProductActivationDate.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtProductActivationDate.EditValue = Nothing
        Me.txtProductActivationDate.Location = New System.Drawing.Point(132, 145)
        Me.txtProductActivationDate.Name = "txtProductActivationDate"
        Me.txtProductActivationDate.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtProductActivationDate.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtProductActivationDate.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductActivationDate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductActivationDate.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductActivationDate.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductActivationDate.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductActivationDate.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductActivationDate.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDown.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductActivationDate.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDown.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDown.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDown.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDown.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDownHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductActivationDate.Properties.AppearanceDropDownHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDownHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDownHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDownHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDownHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDownHeaderHighlight.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductActivationDate.Properties.AppearanceDropDownHeaderHighlight.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDownHeaderHighlight.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDownHeaderHighlight.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDownHeaderHighlight.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDownHeaderHighlight.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDownHighlight.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductActivationDate.Properties.AppearanceDropDownHighlight.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDownHighlight.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDownHighlight.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDownHighlight.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceDropDownHighlight.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductActivationDate.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductActivationDate.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductActivationDate.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductActivationDate.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductActivationDate.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductActivationDate.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductActivationDate.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductActivationDate.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductActivationDate.Properties.AppearanceWeekNumber.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductActivationDate.Properties.AppearanceWeekNumber.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceWeekNumber.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductActivationDate.Properties.AppearanceWeekNumber.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductActivationDate.Properties.AppearanceWeekNumber.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductActivationDate.Properties.AppearanceWeekNumber.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductActivationDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject3.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject3.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject3.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject3.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject3.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject3.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductActivationDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, CType(2, DevExpress.XtraEditors.ImageLocation), Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.txtProductActivationDate.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.[Normal]
        Me.txtProductActivationDate.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.txtProductActivationDate.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtProductActivationDate.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtProductActivationDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.txtProductActivationDate.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.[Default]
        Me.txtProductActivationDate.Properties.ReadOnly = True
        Me.txtProductActivationDate.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.txtProductActivationDate.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.txtProductActivationDate.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtProductActivationDate.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductActivationDate.Properties.VistaTimeProperties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject4.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject4.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject4.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject4.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject4.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject4.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(1, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, CType(2, DevExpress.XtraEditors.ImageLocation), Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.txtProductActivationDate.Properties.VistaTimeProperties.CharacterCasing = System.Windows.Forms.CharacterCasing.[Normal]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.txtProductActivationDate.Properties.VistaTimeProperties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtProductActivationDate.Properties.VistaTimeProperties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtProductActivationDate.Properties.VistaTimeProperties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.txtProductActivationDate.Properties.VistaTimeProperties.SpinStyle = DevExpress.XtraEditors.Controls.SpinStyles.Horizontal
        Me.txtProductActivationDate.Properties.VistaTimeProperties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.txtProductActivationDate.Properties.WeekNumberRule = CType(-1, DevExpress.XtraEditors.Controls.WeekNumberRule)
        Me.txtProductActivationDate.Size = New System.Drawing.Size(179, 20)
        Me.txtProductActivationDate.StyleController = Me.lyMaster
        Me.txtProductActivationDate.TabIndex = 23
        Me.txtProductActivationDate.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtProductSerialKey
        '
        Me.txtProductSerialKey.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtProductSerialKey.Location = New System.Drawing.Point(132, 73)
        Me.txtProductSerialKey.Name = "txtProductSerialKey"
        Me.txtProductSerialKey.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtProductSerialKey.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtProductSerialKey.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductSerialKey.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductSerialKey.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductSerialKey.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductSerialKey.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductSerialKey.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductSerialKey.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductSerialKey.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductSerialKey.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductSerialKey.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductSerialKey.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductSerialKey.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductSerialKey.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductSerialKey.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductSerialKey.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductSerialKey.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductSerialKey.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductSerialKey.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductSerialKey.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtProductSerialKey.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtProductSerialKey.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtProductSerialKey.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtProductSerialKey.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtProductSerialKey.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtProductSerialKey.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtProductSerialKey.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.[Normal]
        Me.txtProductSerialKey.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.txtProductSerialKey.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtProductSerialKey.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtProductSerialKey.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtProductSerialKey.Properties.ReadOnly = True
        Me.txtProductSerialKey.Size = New System.Drawing.Size(179, 20)
        Me.txtProductSerialKey.StyleController = Me.lyMaster
        Me.txtProductSerialKey.TabIndex = 22
        Me.txtProductSerialKey.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtProductIsActivate
        '
    End Sub

    Friend WithEvents lyMaster As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents txtServiceProviderContactPerson As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtProductLicenseType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtProductActivationDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtProductSerialKey As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtProductIsActivate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtProductRegisteredToCompanyROC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtProductRegisteredToCompanyName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCoverSerialKey As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCoverActivateDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtCoverYearVersion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtServiceProviderEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtServiceProviderSmartAccWebSite As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtServiceProviderName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtServiceProviderFax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtServiceProviderTelephone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtServiceProviderWebSite As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtCoverValidSubscriber As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtProductVersion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCoverDaysToExpire As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCoverExpiryDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
End Class
