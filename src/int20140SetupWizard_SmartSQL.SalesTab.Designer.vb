Partial Class int20140SetupWizard_SmartSQL
    Inherits SmartIMSFileIntegration.smartScreenBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(int20140SetupWizard_SmartSQL))
        Me.colStockAdj_IsUse.AppearanceHeader.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.colStockAdj_IsUse.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.colStockAdj_IsUse.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.colStockAdj_IsUse.Caption = "Is Use"
        Me.colStockAdj_IsUse.ColumnEdit = Me.chkIsUse_StockAdj
        Me.colStockAdj_IsUse.FieldName = "IsUse"
        Me.colStockAdj_IsUse.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.Value
        Me.colStockAdj_IsUse.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        Me.colStockAdj_IsUse.GroupInterval = DevExpress.XtraGrid.ColumnGroupInterval.[Default]
        Me.colStockAdj_IsUse.ImageAlignment = System.Drawing.StringAlignment.Near
        Me.colStockAdj_IsUse.MinWidth = 10
        Me.colStockAdj_IsUse.Name = "colStockAdj_IsUse"
        Me.colStockAdj_IsUse.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStockAdj_IsUse.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStockAdj_IsUse.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStockAdj_IsUse.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.[Default]
        Me.colStockAdj_IsUse.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Default]
        Me.colStockAdj_IsUse.OptionsFilter.ImmediateUpdatePopupDateFilterOnCheck = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStockAdj_IsUse.OptionsFilter.ImmediateUpdatePopupDateFilterOnDateChange = DevExpress.Utils.DefaultBoolean.[Default]
        Me.colStockAdj_IsUse.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.[Default]
        Me.colStockAdj_IsUse.SortMode = DevExpress.XtraGrid.ColumnSortMode.[Default]
        Me.colStockAdj_IsUse.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        Me.colStockAdj_IsUse.Visible = True
        Me.colStockAdj_IsUse.VisibleIndex = 2
        Me.colStockAdj_IsUse.Width = 71
        Me.chkIsUse_StockAdj.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.chkIsUse_StockAdj.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsUse_StockAdj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIsUse_StockAdj.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.chkIsUse_StockAdj.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.chkIsUse_StockAdj.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.chkIsUse_StockAdj.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIsUse_StockAdj.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsUse_StockAdj.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIsUse_StockAdj.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.chkIsUse_StockAdj.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.chkIsUse_StockAdj.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.chkIsUse_StockAdj.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIsUse_StockAdj.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsUse_StockAdj.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIsUse_StockAdj.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.chkIsUse_StockAdj.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.chkIsUse_StockAdj.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.chkIsUse_StockAdj.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIsUse_StockAdj.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsUse_StockAdj.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIsUse_StockAdj.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.chkIsUse_StockAdj.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.chkIsUse_StockAdj.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.chkIsUse_StockAdj.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.chkIsUse_StockAdj.AutoHeight = False
        Me.chkIsUse_StockAdj.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.chkIsUse_StockAdj.CheckStyle = CType(-2, DevExpress.XtraEditors.Controls.CheckStyles)
        Me.chkIsUse_StockAdj.DisplayValueChecked = "Y"
        Me.chkIsUse_StockAdj.DisplayValueUnchecked = "N"
        Me.chkIsUse_StockAdj.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.chkIsUse_StockAdj.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.[Default]
        Me.chkIsUse_StockAdj.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.chkIsUse_StockAdj.Name = "chkIsUse_StockAdj"
        Me.chkIsUse_StockAdj.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkIsUse_StockAdj.ValueChecked = "Y"
        Me.chkIsUse_StockAdj.ValueUnchecked = "N"
        Me.btnSaveDetailStockAdj.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.Default
        Me.btnSaveDetailStockAdj.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnSaveDetailStockAdj.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnSaveDetailStockAdj.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnSaveDetailStockAdj.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnSaveDetailStockAdj.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnSaveDetailStockAdj.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnSaveDetailStockAdj.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnSaveDetailStockAdj.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSaveDetailStockAdj.Image = CType(resources.GetObject("btnSaveDetailStockAdj.Image"), System.Drawing.Image)
        Me.btnSaveDetailStockAdj.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnSaveDetailStockAdj.Location = New System.Drawing.Point(614, 349)
        Me.btnSaveDetailStockAdj.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnSaveDetailStockAdj.Name = "btnSaveDetailStockAdj"
        Me.btnSaveDetailStockAdj.Size = New System.Drawing.Size(122, 47)
        Me.btnSaveDetailStockAdj.TabIndex = 114
        Me.btnSaveDetailStockAdj.Text = "Save Setting"
        Me.btnSaveDetailStockAdj.ToolTip = "Save your current page setting."
        Me.btnSaveDetailStockAdj.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.btnSaveDetailStockAdj.ToolTipTitle = "Save Setting"
        Me.XtraTabPage_Sales.Appearance.Header.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage_Sales.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.XtraTabPage_Sales.Appearance.Header.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.XtraTabPage_Sales.Appearance.Header.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.XtraTabPage_Sales.Appearance.Header.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.XtraTabPage_Sales.Appearance.Header.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.XtraTabPage_Sales.Appearance.HeaderActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage_Sales.Appearance.HeaderActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.XtraTabPage_Sales.Appearance.HeaderActive.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.XtraTabPage_Sales.Appearance.HeaderActive.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.XtraTabPage_Sales.Appearance.HeaderActive.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.XtraTabPage_Sales.Appearance.HeaderActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.XtraTabPage_Sales.Appearance.HeaderDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage_Sales.Appearance.HeaderDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.XtraTabPage_Sales.Appearance.HeaderDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.XtraTabPage_Sales.Appearance.HeaderDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.XtraTabPage_Sales.Appearance.HeaderDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.XtraTabPage_Sales.Appearance.HeaderDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.XtraTabPage_Sales.Appearance.HeaderHotTracked.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage_Sales.Appearance.HeaderHotTracked.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.XtraTabPage_Sales.Appearance.HeaderHotTracked.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.XtraTabPage_Sales.Appearance.HeaderHotTracked.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.XtraTabPage_Sales.Appearance.HeaderHotTracked.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.XtraTabPage_Sales.Appearance.HeaderHotTracked.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.XtraTabPage_Sales.Appearance.PageClient.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XtraTabPage_Sales.Appearance.PageClient.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.XtraTabPage_Sales.Appearance.PageClient.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.XtraTabPage_Sales.Appearance.PageClient.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.XtraTabPage_Sales.Appearance.PageClient.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.XtraTabPage_Sales.Appearance.PageClient.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.XtraTabPage_Sales.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.XtraTabPage_Sales.Controls.Add(Me.btnPreview)
        Me.XtraTabPage_Sales.Controls.Add(Me.gbSalesD)
        Me.XtraTabPage_Sales.Controls.Add(Me.gbSalesM)
        Me.XtraTabPage_Sales.Controls.Add(Me.btnRetrieveSalesField)
        Me.XtraTabPage_Sales.Controls.Add(Me.btnSaveDetailSales)
        Me.XtraTabPage_Sales.Controls.Add(Me.grpSales1)
        Me.XtraTabPage_Sales.Name = "XtraTabPage_Sales"
        Me.XtraTabPage_Sales.ShowCloseButton = DevExpress.Utils.DefaultBoolean.[Default]
        Me.XtraTabPage_Sales.Size = New System.Drawing.Size(739, 399)
        Me.XtraTabPage_Sales.Text = "Sales"
        Me.XtraTabPage_Sales.TooltipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.btnPreview.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.Default
        Me.btnPreview.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnPreview.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnPreview.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnPreview.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnPreview.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnPreview.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnPreview.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnPreview.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnPreview.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnPreview.Location = New System.Drawing.Point(601, 203)
        Me.btnPreview.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(75, 23)
        Me.btnPreview.TabIndex = 123
        Me.btnPreview.Text = "Preview"
        Me.btnPreview.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.btnRetrieveSalesField.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.Default
        Me.btnRetrieveSalesField.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnRetrieveSalesField.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnRetrieveSalesField.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnRetrieveSalesField.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnRetrieveSalesField.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnRetrieveSalesField.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnRetrieveSalesField.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnRetrieveSalesField.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRetrieveSalesField.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnRetrieveSalesField.Location = New System.Drawing.Point(601, 161)
        Me.btnRetrieveSalesField.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnRetrieveSalesField.Name = "btnRetrieveSalesField"
        Me.btnRetrieveSalesField.Size = New System.Drawing.Size(75, 23)
        Me.btnRetrieveSalesField.TabIndex = 116
        Me.btnRetrieveSalesField.Text = "Retrieve"
        Me.btnRetrieveSalesField.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.btnSaveDetailSales.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.Default
        Me.btnSaveDetailSales.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnSaveDetailSales.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnSaveDetailSales.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnSaveDetailSales.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnSaveDetailSales.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnSaveDetailSales.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.btnSaveDetailSales.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnSaveDetailSales.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSaveDetailSales.Image = CType(resources.GetObject("btnSaveDetailSales.Image"), System.Drawing.Image)
        Me.btnSaveDetailSales.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnSaveDetailSales.Location = New System.Drawing.Point(614, 349)
        Me.btnSaveDetailSales.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnSaveDetailSales.Name = "btnSaveDetailSales"
        Me.btnSaveDetailSales.Size = New System.Drawing.Size(122, 47)
        Me.btnSaveDetailSales.TabIndex = 115
        Me.btnSaveDetailSales.Text = "Save Setting"
        Me.btnSaveDetailSales.ToolTip = "Save your current page setting."
        Me.btnSaveDetailSales.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.btnSaveDetailSales.ToolTipTitle = "Save Setting"
        Me.ToolTipControllerRemark.SetAllowHtmlText(Me, DevExpress.Utils.DefaultBoolean.[Default])
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[Default]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(778, 573)
        Me.Controls.Add(Me.wzMain)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.Name = "int20140SetupWizard_SmartSQL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Connection Wizard"
        Me.ToolTipControllerRemark.SetToolTipIconType(Me, DevExpress.Utils.ToolTipIconType.WindLogo)
        CType(Me.wzMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wzMain.ResumeLayout(False)
        Me.CompletionWizardPage1.ResumeLayout(False)
        Me.CompletionWizardPage1.PerformLayout()
        Me.WizardPage1.ResumeLayout(False)
        Me.WizardPage1.PerformLayout()
        CType(Me.txtConnectionString.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIntegratedSecurity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInstanceName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDatabaseName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUserName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage2.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.chkEnableLog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.chkIntegrateSales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIntegrateStockAdj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIntegrateStockItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage3.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage_StockItem.ResumeLayout(False)
        CType(Me.grdStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsUse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpStockItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpStockItem1.ResumeLayout(False)
        Me.grpStockItem1.PerformLayout()
        CType(Me.grpStockAdj1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpStockAdj1.ResumeLayout(False)
        Me.grpStockAdj1.PerformLayout()
        CType(Me.txtFileNameStockAdj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStockAdjFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWSNameStockAdj.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportStockAdjPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gbSalesD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSalesD.ResumeLayout(False)
        CType(Me.clbSalesD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gbSalesM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbSalesM.ResumeLayout(False)
        CType(Me.clbSalesM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpSales1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSales1.ResumeLayout(False)
        Me.grpSales1.PerformLayout()
        CType(Me.cboFileFormatSales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSalesByCounter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFileNameSales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWSNameDSales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMultipleFileSales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWSNameMSales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportSalesPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFileNameStockItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStockItemFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWSNameStockItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImportStockItemPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage_StockAdj.ResumeLayout(False)
        CType(Me.grdStockAdj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStockAdj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsUse_StockAdj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage_Sales.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
