Partial Class int20041ImportSetting
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(int20041ImportSetting))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.chkIsUDGroup3.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIsUDGroup3.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsUDGroup3.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIsUDGroup3.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.chkIsUDGroup3.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.chkIsUDGroup3.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.chkIsUDGroup3.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIsUDGroup3.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsUDGroup3.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIsUDGroup3.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.chkIsUDGroup3.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.chkIsUDGroup3.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.chkIsUDGroup3.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIsUDGroup3.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsUDGroup3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIsUDGroup3.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.chkIsUDGroup3.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.chkIsUDGroup3.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.chkIsUDGroup3.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIsUDGroup3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.chkIsUDGroup3.Properties.Caption = "Is Import Stock UD Group 3"
        Me.chkIsUDGroup3.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.chkIsUDGroup3.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.chkIsUDGroup3.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.chkIsUDGroup3.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.chkIsUDGroup3.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkIsUDGroup3.Properties.ValueChecked = "Y"
        Me.chkIsUDGroup3.Properties.ValueUnchecked = "N"
        Me.chkIsUDGroup3.Size = New System.Drawing.Size(215, 19)
        Me.chkIsUDGroup3.TabIndex = 133
        Me.chkIsUDGroup3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'txtImportPath
        '
        Me.txtImportPath.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtImportPath.Location = New System.Drawing.Point(160, 82)
        Me.txtImportPath.Name = "txtImportPath"
        Me.txtImportPath.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.[Default]
        Me.txtImportPath.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.txtImportPath.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtImportPath.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImportPath.Properties.Appearance.Options.UseBackColor = True
        Me.txtImportPath.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtImportPath.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImportPath.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImportPath.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImportPath.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImportPath.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImportPath.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtImportPath.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImportPath.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImportPath.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImportPath.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImportPath.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImportPath.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtImportPath.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImportPath.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImportPath.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImportPath.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImportPath.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.txtImportPath.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtImportPath.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.txtImportPath.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.txtImportPath.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.txtImportPath.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImportPath.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject1.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject1.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject1.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject1.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject1.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.txtImportPath.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.txtImportPath.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtImportPath.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.txtImportPath.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.txtImportPath.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.txtImportPath.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.[Default]
        Me.txtImportPath.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtImportPath.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.txtImportPath.Size = New System.Drawing.Size(360, 20)
        Me.txtImportPath.TabIndex = 120
        Me.txtImportPath.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'btnRetrieveCompanyFromICenter
        '
        Me.btnRetrieveCompanyFromICenter.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnRetrieveCompanyFromICenter.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRetrieveCompanyFromICenter.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnRetrieveCompanyFromICenter.Appearance.Options.UseFont = True
        Me.btnRetrieveCompanyFromICenter.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnRetrieveCompanyFromICenter.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnRetrieveCompanyFromICenter.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnRetrieveCompanyFromICenter.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnRetrieveCompanyFromICenter.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnRetrieveCompanyFromICenter.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnRetrieveCompanyFromICenter.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRetrieveCompanyFromICenter.Image = Global.SmartIMSFileIntegration.My.Resources.Resources.data_find_32
        Me.btnRetrieveCompanyFromICenter.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnRetrieveCompanyFromICenter.Location = New System.Drawing.Point(538, 12)
        Me.btnRetrieveCompanyFromICenter.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnRetrieveCompanyFromICenter.Name = "btnRetrieveCompanyFromICenter"
        Me.btnRetrieveCompanyFromICenter.Size = New System.Drawing.Size(249, 42)
        Me.btnRetrieveCompanyFromICenter.TabIndex = 137
        Me.btnRetrieveCompanyFromICenter.Text = "Retrieve Company from i-Center"
        Me.btnRetrieveCompanyFromICenter.ToolTip = "Press to retrieve the list of location from connected i-Center"
        Me.btnRetrieveCompanyFromICenter.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.btnRetrieveCompanyFromICenter.ToolTipTitle = "Retrieve Company from i-Center"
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
        Me.LabelControl4.Location = New System.Drawing.Point(57, 15)
        Me.LabelControl4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl4.TabIndex = 136
        Me.LabelControl4.Text = "Company ID"
        Me.LabelControl4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        '
        'cboAcCompany
        '
        Me.cboAcCompany.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cboAcCompany.Location = New System.Drawing.Point(160, 12)
        Me.cboAcCompany.Name = "cboAcCompany"
        Me.cboAcCompany.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.[Default]
        Me.cboAcCompany.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[Default]
        Me.cboAcCompany.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboAcCompany.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboAcCompany.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboAcCompany.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboAcCompany.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboAcCompany.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboAcCompany.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboAcCompany.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboAcCompany.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboAcCompany.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboAcCompany.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboAcCompany.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboAcCompany.Properties.AppearanceDropDown.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboAcCompany.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboAcCompany.Properties.AppearanceDropDown.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboAcCompany.Properties.AppearanceDropDown.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboAcCompany.Properties.AppearanceDropDown.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboAcCompany.Properties.AppearanceDropDown.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboAcCompany.Properties.AppearanceDropDownHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboAcCompany.Properties.AppearanceDropDownHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboAcCompany.Properties.AppearanceDropDownHeader.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboAcCompany.Properties.AppearanceDropDownHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboAcCompany.Properties.AppearanceDropDownHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboAcCompany.Properties.AppearanceDropDownHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboAcCompany.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboAcCompany.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboAcCompany.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboAcCompany.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboAcCompany.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboAcCompany.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboAcCompany.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cboAcCompany.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.cboAcCompany.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.cboAcCompany.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.cboAcCompany.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.cboAcCompany.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboAcCompany.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.None
        Me.cboAcCompany.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        SerializableAppearanceObject2.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        SerializableAppearanceObject2.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        SerializableAppearanceObject2.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        SerializableAppearanceObject2.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        SerializableAppearanceObject2.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        SerializableAppearanceObject2.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.cboAcCompany.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.cboAcCompany.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboAcCompany.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AcCompanyID", "Company ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AcCompanyName", "Company Name", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cboAcCompany.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.cboAcCompany.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.cboAcCompany.Properties.HeaderClickMode = DevExpress.XtraEditors.Controls.HeaderClickMode.[Default]
        Me.cboAcCompany.Properties.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.[Default]
        Me.cboAcCompany.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cboAcCompany.Properties.NullText = "[Please choose a company]"
        Me.cboAcCompany.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.[Default]
        Me.cboAcCompany.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboAcCompany.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cboAcCompany.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboAcCompany.Size = New System.Drawing.Size(360, 20)
        Me.cboAcCompany.TabIndex = 135
        Me.cboAcCompany.ToolTip = "Your data will syhcronize with the selected company."
        Me.cboAcCompany.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.cboAcCompany.ToolTipTitle = "Company ID (in i-Center)"
        '
        'ToolTipController1
        '
        Me.ToolTipController1.SetAllowHtmlText(Me, DevExpress.Utils.DefaultBoolean.[Default])
        '
        'Appearance
        '
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        '
        'int20041ImportSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 670)
        Me.Controls.Add(Me.btnRetrieveCompanyFromICenter)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cboAcCompany)
        Me.Controls.Add(Me.gcStock)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.gcStockGrouping)
        Me.Controls.Add(Me.gcStockPOSPrice)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtImportID)
        Me.Controls.Add(Me.txtImportPath)
        Me.Controls.Add(Me.chkIsPOSPrice)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MinimizeBox = False
        Me.Name = "int20041ImportSetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import Setting"
        Me.ToolTipController1.SetToolTipIconType(Me, DevExpress.Utils.ToolTipIconType.None)
        CType(Me.RepositoryItemCheckEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdStock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuExport.ResumeLayout(False)
        CType(Me.gvStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsSync, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportStockFileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportStockPOSPriceFileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdStockLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStockLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsPOSPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcStockPOSPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcStockPOSPrice.ResumeLayout(False)
        Me.gcStockPOSPrice.PerformLayout()
        CType(Me.gcStock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcStock.ResumeLayout(False)
        Me.gcStock.PerformLayout()
        CType(Me.gcUDGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcUDGroup3.ResumeLayout(False)
        Me.gcUDGroup3.PerformLayout()
        CType(Me.grdUDGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUDGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportUDGroup3FileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcStockGrouping, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcStockGrouping.ResumeLayout(False)
        CType(Me.xtcStockGrouping, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcStockGrouping.ResumeLayout(False)
        Me.xtpStockBrand.ResumeLayout(False)
        CType(Me.gcBrand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcBrand.ResumeLayout(False)
        Me.gcBrand.PerformLayout()
        CType(Me.grdBrand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvBrand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportBrandFileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsBrand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpStockGroup.ResumeLayout(False)
        CType(Me.gcGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcGroup.ResumeLayout(False)
        Me.gcGroup.PerformLayout()
        CType(Me.grdGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportGroupFileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpStockCategory.ResumeLayout(False)
        CType(Me.gcCategory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcCategory.ResumeLayout(False)
        Me.gcCategory.PerformLayout()
        CType(Me.grdCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportCategoryFileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpStockColor.ResumeLayout(False)
        CType(Me.gcColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcColor.ResumeLayout(False)
        Me.gcColor.PerformLayout()
        CType(Me.grdColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportColorFileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpStockSize.ResumeLayout(False)
        CType(Me.gcSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSize.ResumeLayout(False)
        Me.gcSize.PerformLayout()
        CType(Me.grdSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportSizeFileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpStockUDGroup1.ResumeLayout(False)
        CType(Me.gcUDGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcUDGroup1.ResumeLayout(False)
        Me.gcUDGroup1.PerformLayout()
        CType(Me.grdUDGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUDGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportUDGroup1FileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsUDGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpStockUDGroup2.ResumeLayout(False)
        CType(Me.gcUDGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcUDGroup2.ResumeLayout(False)
        Me.gcUDGroup2.PerformLayout()
        CType(Me.grdUDGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUDGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportUDGroup2FileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsUDGroup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpStockUDGroup3.ResumeLayout(False)
        CType(Me.chkIsUDGroup3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAcCompany.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
