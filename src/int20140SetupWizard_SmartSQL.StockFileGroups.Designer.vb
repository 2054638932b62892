Partial Class int20140SetupWizard_SmartSQL
    Inherits smartScreenBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(int20140SetupWizard_SmartSQL))
        '
        'colStock_SystemFieldName
        '
        Me.colStock_SystemFieldName.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.colStock_SystemFieldName.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.colStock_SystemFieldName.Caption = "System Field Name"
        Me.colStock_SystemFieldName.FieldName = "SystemFieldName"
        Me.colStock_SystemFieldName.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colStock_SystemFieldName.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        Me.colStock_SystemFieldName.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.colStock_SystemFieldName.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.colStock_SystemFieldName.Name = "colStock_SystemFieldName"
        Me.colStock_SystemFieldName.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_SystemFieldName.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_SystemFieldName.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_SystemFieldName.OptionsColumn.ReadOnly = True
        Me.colStock_SystemFieldName.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.[Default]
        Me.colStock_SystemFieldName.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Default]
        Me.colStock_SystemFieldName.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_SystemFieldName.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_SystemFieldName.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.colStock_SystemFieldName.SortMode = DevExpress.XtraGrid.ColumnSortMode.[Default]
        Me.colStock_SystemFieldName.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.colStock_SystemFieldName.Visible = True
        Me.colStock_SystemFieldName.VisibleIndex = 0
        Me.colStock_SystemFieldName.Width = 250
        '
        'colStock_FileFieldName
        '
        Me.colStock_FileFieldName.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colStock_FileFieldName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.colStock_FileFieldName.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.colStock_FileFieldName.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.colStock_FileFieldName.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.colStock_FileFieldName.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.colStock_FileFieldName.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colStock_FileFieldName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.colStock_FileFieldName.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.colStock_FileFieldName.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.colStock_FileFieldName.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.colStock_FileFieldName.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.colStock_FileFieldName.Caption = "File Field Name"
        Me.colStock_FileFieldName.FieldName = "FileFieldName"
        Me.colStock_FileFieldName.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colStock_FileFieldName.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        Me.colStock_FileFieldName.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.colStock_FileFieldName.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.colStock_FileFieldName.Name = "colStock_FileFieldName"
        Me.colStock_FileFieldName.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_FileFieldName.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_FileFieldName.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_FileFieldName.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.[Default]
        Me.colStock_FileFieldName.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Default]
        Me.colStock_FileFieldName.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_FileFieldName.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_FileFieldName.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.colStock_FileFieldName.SortMode = DevExpress.XtraGrid.ColumnSortMode.[Default]
        Me.colStock_FileFieldName.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.colStock_FileFieldName.Visible = True
        Me.colStock_FileFieldName.VisibleIndex = 1
        Me.colStock_FileFieldName.Width = 250
        '
        'colStock_IsUse
        '
        Me.colStock_IsUse.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colStock_IsUse.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.colStock_IsUse.AppearanceCell.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.colStock_IsUse.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.colStock_IsUse.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.colStock_IsUse.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.colStock_IsUse.AppearanceHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.colStock_IsUse.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.colStock_IsUse.AppearanceHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.colStock_IsUse.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.colStock_IsUse.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.colStock_IsUse.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.colStock_IsUse.Caption = "Is Use"
        Me.colStock_IsUse.ColumnEdit = Me.chkIsUse
        Me.colStock_IsUse.FieldName = "IsUse"
        Me.colStock_IsUse.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colStock_IsUse.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        Me.colStock_IsUse.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.Default
        Me.colStock_IsUse.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.colStock_IsUse.MinWidth = 10
        Me.colStock_IsUse.Name = "colStock_IsUse"
        Me.colStock_IsUse.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_IsUse.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_IsUse.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_IsUse.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.[Default]
        Me.colStock_IsUse.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Default]
        Me.colStock_IsUse.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_IsUse.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStock_IsUse.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.Default
        Me.colStock_IsUse.SortMode = DevExpress.XtraGrid.ColumnSortMode.[Default]
        Me.colStock_IsUse.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.colStock_IsUse.Visible = True
        Me.colStock_IsUse.VisibleIndex = 2
        Me.colStock_IsUse.Width = 71
        '
        'chkIsUse
        '
        Me.chkIsUse.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.chkIsUse.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsUse.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIsUse.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.chkIsUse.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.chkIsUse.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.chkIsUse.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIsUse.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsUse.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIsUse.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.chkIsUse.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.chkIsUse.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.chkIsUse.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIsUse.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsUse.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIsUse.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.chkIsUse.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.chkIsUse.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.chkIsUse.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIsUse.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsUse.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIsUse.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.chkIsUse.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.chkIsUse.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.chkIsUse.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIsUse.AutoHeight = False
        Me.chkIsUse.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.chkIsUse.CheckStyle = CType(-2, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.chkIsUse.DisplayValueChecked = "Y"
        Me.chkIsUse.DisplayValueUnchecked = "N"
        Me.chkIsUse.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.chkIsUse.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.chkIsUse.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.chkIsUse.Name = "chkIsUse"
        Me.chkIsUse.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkIsUse.ValueChecked = CType("Y", Object)
        Me.chkIsUse.ValueUnchecked = CType("N", Object)
        '
        'btnSaveDetailStockItem
        '
        Me.btnSaveDetailStockItem.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnSaveDetailStockItem.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnSaveDetailStockItem.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnSaveDetailStockItem.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnSaveDetailStockItem.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnSaveDetailStockItem.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnSaveDetailStockItem.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnSaveDetailStockItem.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnSaveDetailStockItem.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSaveDetailStockItem.Image = CType(resources.GetObject("btnSaveDetailStockItem.Image"), System.Drawing.Image)
        Me.btnSaveDetailStockItem.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnSaveDetailStockItem.Location = New System.Drawing.Point(614, 349)
        Me.btnSaveDetailStockItem.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnSaveDetailStockItem.Name = "btnSaveDetailStockItem"
        Me.btnSaveDetailStockItem.Size = New System.Drawing.Size(122, 47)
        Me.btnSaveDetailStockItem.TabIndex = 113
        Me.btnSaveDetailStockItem.Text = "Save Setting"
        Me.btnSaveDetailStockItem.ToolTip = "Save your current page setting."
        Me.btnSaveDetailStockItem.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.btnSaveDetailStockItem.ToolTipTitle = "Save Setting"
        '
        'grpStockItem1
        '
        Me.ToolTipControllerRemark.SetAllowHtmlText(Me.grpStockItem1, DevExpress.Utils.DefaultBoolean.[Default])
        Me.grpStockItem1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.grpStockItem1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.grpStockItem1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.grpStockItem1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.grpStockItem1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.grpStockItem1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.grpStockItem1.AppearanceCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.grpStockItem1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.grpStockItem1.AppearanceCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.grpStockItem1.AppearanceCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.grpStockItem1.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.grpStockItem1.AppearanceCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.grpStockItem1.CaptionImageLocation = DevExpress.Utils.GroupElementLocation.[Default]
        Me.grpStockItem1.CaptionLocation = DevExpress.Utils.Locations.[Default]
        Me.grpStockItem1.ContentImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.grpStockItem1.Controls.Add(Me.lblRemarkStockName)
        Me.grpStockItem1.Controls.Add(Me.lblFileNameStockItem)
        Me.grpStockItem1.Controls.Add(Me.txtFileNameStockItem)
        Me.grpStockItem1.Controls.Add(Me.lblStockItemFolder)
        Me.grpStockItem1.Controls.Add(Me.lblWSNameStockItem)
        Me.grpStockItem1.Controls.Add(Me.lblFilePathStockItem)
        Me.grpStockItem1.Controls.Add(Me.txtStockItemFolder)
        Me.grpStockItem1.Controls.Add(Me.txtWSNameStockItem)
        Me.grpStockItem1.Controls.Add(Me.txtImportStockItemPath)
        Me.grpStockItem1.Location = New System.Drawing.Point(3, 3)
        Me.grpStockItem1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.grpStockItem1.Name = "grpStockItem1"
        Me.grpStockItem1.Size = New System.Drawing.Size(592, 146)
        Me.grpStockItem1.TabIndex = 8
        Me.grpStockItem1.Text = "Stock Item"
        Me.ToolTipControllerRemark.SetToolTipIconType(Me.grpStockItem1, DevExpress.Utils.ToolTipIconType.WindLogo)
        '
        'lblRemarkStockName
        '
        Me.lblRemarkStockName.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lblRemarkStockName.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRemarkStockName.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblRemarkStockName.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lblRemarkStockName.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRemarkStockName.Appearance.Options.UseFont = True
        Me.lblRemarkStockName.Appearance.Options.UseForeColor = True
        Me.lblRemarkStockName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lblRemarkStockName.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lblRemarkStockName.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lblRemarkStockName.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lblRemarkStockName.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lblRemarkStockName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lblRemarkStockName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRemarkStockName.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lblRemarkStockName.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lblRemarkStockName.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lblRemarkStockName.Location = New System.Drawing.Point(341, 69)
        Me.lblRemarkStockName.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lblRemarkStockName.Name = "lblRemarkStockName"
        Me.lblRemarkStockName.Size = New System.Drawing.Size(52, 13)
        Me.lblRemarkStockName.TabIndex = 130
        Me.lblRemarkStockName.Text = "Remark*"
        Me.lblRemarkStockName.ToolTipController = Me.ToolTipControllerRemark
        Me.lblRemarkStockName.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'ToolTipControllerRemark
        '
        Me.ToolTipControllerRemark.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.ToolTipControllerRemark.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.ToolTipControllerRemark.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.ToolTipControllerRemark.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.ToolTipControllerRemark.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.ToolTipControllerRemark.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.ToolTipControllerRemark.AppearanceTitle.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.ToolTipControllerRemark.AppearanceTitle.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.ToolTipControllerRemark.AppearanceTitle.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.ToolTipControllerRemark.AppearanceTitle.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.ToolTipControllerRemark.AppearanceTitle.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.ToolTipControllerRemark.AppearanceTitle.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.ToolTipControllerRemark.AutoPopDelay = 500000
        Me.ToolTipControllerRemark.CloseOnClick = DevExpress.Utils.DefaultBoolean.[Default]
        Me.ToolTipControllerRemark.IconSize = DevExpress.Utils.ToolTipIconSize.Small
        Me.ToolTipControllerRemark.Rounded = True
        Me.ToolTipControllerRemark.ShowBeak = True
        Me.ToolTipControllerRemark.ToolTipLocation = CType(1, DevExpress.Utils.ToolTipLocation)
        Me.ToolTipControllerRemark.ToolTipType = DevExpress.Utils.ToolTipType.[Default]
        '
        'grpStockAdj1
        '
        Me.ToolTipControllerRemark.SetAllowHtmlText(Me.grpStockAdj1, DevExpress.Utils.DefaultBoolean.[Default])
        Me.grpStockAdj1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.grpStockAdj1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.grpStockAdj1.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.grpStockAdj1.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.grpStockAdj1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.grpStockAdj1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.grpStockAdj1.AppearanceCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.grpStockAdj1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.grpStockAdj1.AppearanceCaption.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.grpStockAdj1.AppearanceCaption.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.grpStockAdj1.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.grpStockAdj1.AppearanceCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.grpStockAdj1.CaptionImageLocation = DevExpress.Utils.GroupElementLocation.[Default]
        Me.grpStockAdj1.CaptionLocation = DevExpress.Utils.Locations.[Default]
        Me.grpStockAdj1.ContentImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.grpStockAdj1.Controls.Add(Me.lblRemarkStockAdjName)
        Me.grpStockAdj1.Controls.Add(Me.lblFileNameStockAdj)
        Me.grpStockAdj1.Controls.Add(Me.txtFileNameStockAdj)
        Me.grpStockAdj1.Controls.Add(Me.lblStockAdjFolder)
        Me.grpStockAdj1.Controls.Add(Me.lblWSNameStockAdj)
        Me.grpStockAdj1.Controls.Add(Me.lblFilePathStockAdj)
        Me.grpStockAdj1.Controls.Add(Me.txtStockAdjFolder)
        Me.grpStockAdj1.Controls.Add(Me.txtWSNameStockAdj)
        Me.grpStockAdj1.Controls.Add(Me.txtImportStockAdjPath)
        Me.grpStockAdj1.Location = New System.Drawing.Point(3, 3)
        Me.grpStockAdj1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.grpStockAdj1.Name = "grpStockAdj1"
        Me.grpStockAdj1.Size = New System.Drawing.Size(592, 146)
        Me.grpStockAdj1.TabIndex = 7
        Me.grpStockAdj1.Text = "Stock Adjustment"
        Me.ToolTipControllerRemark.SetToolTipIconType(Me.grpStockAdj1, DevExpress.Utils.ToolTipIconType.WindLogo)
        '
        'lblRemarkStockAdjName
        '
        Me.lblRemarkStockAdjName.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lblRemarkStockAdjName.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRemarkStockAdjName.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblRemarkStockAdjName.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lblRemarkStockAdjName.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRemarkStockAdjName.Appearance.Options.UseFont = True
        Me.lblRemarkStockAdjName.Appearance.Options.UseForeColor = True
        Me.lblRemarkStockAdjName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lblRemarkStockAdjName.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lblRemarkStockAdjName.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lblRemarkStockAdjName.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lblRemarkStockAdjName.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lblRemarkStockAdjName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lblRemarkStockAdjName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRemarkStockAdjName.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lblRemarkStockAdjName.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lblRemarkStockAdjName.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lblRemarkStockAdjName.Location = New System.Drawing.Point(341, 69)
        Me.lblRemarkStockAdjName.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lblRemarkStockAdjName.Name = "lblRemarkStockAdjName"
        Me.lblRemarkStockAdjName.Size = New System.Drawing.Size(52, 13)
        Me.lblRemarkStockAdjName.TabIndex = 131
        Me.lblRemarkStockAdjName.Text = "Remark*"
        Me.lblRemarkStockAdjName.ToolTipController = Me.ToolTipControllerRemark
        Me.lblRemarkStockAdjName.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'lblFileNameStockAdj
        '
        Me.lblFileNameStockAdj.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lblFileNameStockAdj.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lblFileNameStockAdj.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFileNameStockAdj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lblFileNameStockAdj.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lblFileNameStockAdj.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lblFileNameStockAdj.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lblFileNameStockAdj.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lblFileNameStockAdj.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lblFileNameStockAdj.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lblFileNameStockAdj.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lblFileNameStockAdj.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lblFileNameStockAdj.Location = New System.Drawing.Point(16, 69)
        Me.lblFileNameStockAdj.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lblFileNameStockAdj.Name = "lblFileNameStockAdj"
        Me.lblFileNameStockAdj.Size = New System.Drawing.Size(46, 13)
        Me.lblFileNameStockAdj.TabIndex = 15
        Me.lblFileNameStockAdj.Text = "File Name"
        Me.lblFileNameStockAdj.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtFileNameStockAdj
        '
        Me.txtFileNameStockAdj.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtFileNameStockAdj.Location = New System.Drawing.Point(175, 66)
        Me.txtFileNameStockAdj.Name = "txtFileNameStockAdj"
        Me.txtFileNameStockAdj.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtFileNameStockAdj.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtFileNameStockAdj.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtFileNameStockAdj.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtFileNameStockAdj.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtFileNameStockAdj.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtFileNameStockAdj.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtFileNameStockAdj.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtFileNameStockAdj.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtFileNameStockAdj.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtFileNameStockAdj.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtFileNameStockAdj.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtFileNameStockAdj.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtFileNameStockAdj.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtFileNameStockAdj.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtFileNameStockAdj.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtFileNameStockAdj.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtFileNameStockAdj.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtFileNameStockAdj.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtFileNameStockAdj.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtFileNameStockAdj.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtFileNameStockAdj.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtFileNameStockAdj.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtFileNameStockAdj.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtFileNameStockAdj.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtFileNameStockAdj.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtFileNameStockAdj.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtFileNameStockAdj.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtFileNameStockAdj.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtFileNameStockAdj.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtFileNameStockAdj.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtFileNameStockAdj.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.txtFileNameStockAdj.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtFileNameStockAdj.Properties.MaxLength = 50
        Me.txtFileNameStockAdj.Size = New System.Drawing.Size(160, 20)
        Me.txtFileNameStockAdj.TabIndex = 14
        Me.txtFileNameStockAdj.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'lblStockAdjFolder
        '
        Me.lblStockAdjFolder.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lblStockAdjFolder.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lblStockAdjFolder.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStockAdjFolder.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lblStockAdjFolder.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lblStockAdjFolder.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lblStockAdjFolder.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lblStockAdjFolder.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lblStockAdjFolder.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lblStockAdjFolder.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lblStockAdjFolder.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lblStockAdjFolder.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lblStockAdjFolder.Location = New System.Drawing.Point(16, 106)
        Me.lblStockAdjFolder.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lblStockAdjFolder.Name = "lblStockAdjFolder"
        Me.lblStockAdjFolder.Size = New System.Drawing.Size(153, 13)
        Me.lblStockAdjFolder.TabIndex = 13
        Me.lblStockAdjFolder.Text = "Move Imported File(s) To Folder"
        Me.lblStockAdjFolder.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'lblWSNameStockAdj
        '
        Me.lblWSNameStockAdj.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lblWSNameStockAdj.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lblWSNameStockAdj.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblWSNameStockAdj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lblWSNameStockAdj.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lblWSNameStockAdj.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lblWSNameStockAdj.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lblWSNameStockAdj.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lblWSNameStockAdj.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lblWSNameStockAdj.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lblWSNameStockAdj.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lblWSNameStockAdj.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lblWSNameStockAdj.Location = New System.Drawing.Point(404, 106)
        Me.lblWSNameStockAdj.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lblWSNameStockAdj.Name = "lblWSNameStockAdj"
        Me.lblWSNameStockAdj.Size = New System.Drawing.Size(83, 13)
        Me.lblWSNameStockAdj.TabIndex = 12
        Me.lblWSNameStockAdj.Text = "WorkSheet Name"
        Me.lblWSNameStockAdj.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lblWSNameStockAdj.Visible = False
        '
        'lblFilePathStockAdj
        '
        Me.lblFilePathStockAdj.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lblFilePathStockAdj.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lblFilePathStockAdj.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFilePathStockAdj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lblFilePathStockAdj.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lblFilePathStockAdj.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lblFilePathStockAdj.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lblFilePathStockAdj.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.lblFilePathStockAdj.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lblFilePathStockAdj.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lblFilePathStockAdj.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lblFilePathStockAdj.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lblFilePathStockAdj.Location = New System.Drawing.Point(16, 36)
        Me.lblFilePathStockAdj.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lblFilePathStockAdj.Name = "lblFilePathStockAdj"
        Me.lblFilePathStockAdj.Size = New System.Drawing.Size(41, 13)
        Me.lblFilePathStockAdj.TabIndex = 11
        Me.lblFilePathStockAdj.Text = "File Path"
        Me.lblFilePathStockAdj.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtStockAdjFolder
        '
        Me.txtStockAdjFolder.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtStockAdjFolder.Location = New System.Drawing.Point(175, 103)
        Me.txtStockAdjFolder.Name = "txtStockAdjFolder"
        Me.txtStockAdjFolder.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtStockAdjFolder.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtStockAdjFolder.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtStockAdjFolder.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtStockAdjFolder.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtStockAdjFolder.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtStockAdjFolder.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtStockAdjFolder.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtStockAdjFolder.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtStockAdjFolder.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtStockAdjFolder.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtStockAdjFolder.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtStockAdjFolder.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtStockAdjFolder.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtStockAdjFolder.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtStockAdjFolder.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtStockAdjFolder.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtStockAdjFolder.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtStockAdjFolder.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtStockAdjFolder.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtStockAdjFolder.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtStockAdjFolder.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtStockAdjFolder.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtStockAdjFolder.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtStockAdjFolder.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtStockAdjFolder.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtStockAdjFolder.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtStockAdjFolder.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtStockAdjFolder.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtStockAdjFolder.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.txtStockAdjFolder.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtStockAdjFolder.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Default
        Me.txtStockAdjFolder.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtStockAdjFolder.Properties.MaxLength = 50
        Me.txtStockAdjFolder.Size = New System.Drawing.Size(160, 20)
        Me.txtStockAdjFolder.TabIndex = 10
        Me.txtStockAdjFolder.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'txtWSNameStockAdj
        '
        Me.txtWSNameStockAdj.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtWSNameStockAdj.Location = New System.Drawing.Point(493, 103)
        Me.txtWSNameStockAdj.Name = "txtWSNameStockAdj"
        Me.txtWSNameStockAdj.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.txtWSNameStockAdj.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtWSNameStockAdj.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtWSNameStockAdj.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtWSNameStockAdj.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtWSNameStockAdj.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtWSNameStockAdj.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtWSNameStockAdj.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtWSNameStockAdj.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtWSNameStockAdj.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtWSNameStockAdj.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtWSNameStockAdj.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtWSNameStockAdj.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtWSNameStockAdj.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtWSNameStockAdj.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtWSNameStockAdj.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtWSNameStockAdj.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtWSNameStockAdj.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtWSNameStockAdj.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
    End Sub

End Class
