Partial Class int20042ExportSetting
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(int20042ExportSetting))
        Me.chkIsSalesDetail.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chkIsSalesDetail.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chkIsSalesDetail.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsSalesDetail.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chkIsSalesDetail.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chkIsSalesDetail.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chkIsSalesDetail.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chkIsSalesDetail.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chkIsSalesDetail.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.chkIsSalesDetail.Properties.Caption = "Is Export Sales Detail"
        Me.chkIsSalesDetail.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.chkIsSalesDetail.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.chkIsSalesDetail.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.chkIsSalesDetail.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.chkIsSalesDetail.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkIsSalesDetail.Properties.ValueChecked = "Y"
        Me.chkIsSalesDetail.Properties.ValueUnchecked = "N"
        Me.chkIsSalesDetail.Size = New System.Drawing.Size(145, 18)
        Me.chkIsSalesDetail.TabIndex = 137
        Me.chkIsSalesDetail.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.chkIsSalesPayment.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.chkIsSalesPayment.EditValue = "N"
        Me.chkIsSalesPayment.Location = New System.Drawing.Point(55, 626)
        Me.chkIsSalesPayment.Name = "chkIsSalesPayment"
        Me.chkIsSalesPayment.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.chkIsSalesPayment.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsSalesPayment.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chkIsSalesPayment.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chkIsSalesPayment.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chkIsSalesPayment.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chkIsSalesPayment.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chkIsSalesPayment.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsSalesPayment.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chkIsSalesPayment.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chkIsSalesPayment.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chkIsSalesPayment.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chkIsSalesPayment.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chkIsSalesPayment.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsSalesPayment.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chkIsSalesPayment.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chkIsSalesPayment.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chkIsSalesPayment.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chkIsSalesPayment.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chkIsSalesPayment.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.chkIsSalesPayment.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.chkIsSalesPayment.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.chkIsSalesPayment.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.chkIsSalesPayment.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.chkIsSalesPayment.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.chkIsSalesPayment.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.chkIsSalesPayment.Properties.Caption = "Is Export Sales Payment"
        Me.chkIsSalesPayment.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.UserDefined
        Me.chkIsSalesPayment.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.chkIsSalesPayment.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.chkIsSalesPayment.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.chkIsSalesPayment.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.chkIsSalesPayment.Properties.ValueChecked = "Y"
        Me.chkIsSalesPayment.Properties.ValueUnchecked = "N"
        Me.chkIsSalesPayment.Size = New System.Drawing.Size(145, 18)
        Me.chkIsSalesPayment.TabIndex = 137
        Me.chkIsSalesPayment.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.ToolTipController1.SetAllowHtmlText(Me, DevExpress.Utils.DefaultBoolean.[Default])
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 668)
        Me.Controls.Add(Me.txtExportPath)
        Me.Controls.Add(Me.chkIsSalesPayment)
        Me.Controls.Add(Me.chkIsSalesDetail)
        Me.Controls.Add(Me.gcSalesPayment)
        Me.Controls.Add(Me.gcSalesDetail)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.gcSalesMaster)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtExportID)
        Me.Controls.Add(Me.btnRetrieveCompanyFromICenter)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cboAcCompany)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.MinimizeBox = False
        Me.Name = "int20042ExportSetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Export Setting"
        Me.ToolTipController1.SetToolTipIconType(Me, DevExpress.Utils.ToolTipIconType.WindLogo)
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAcCompany.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSalesMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSalesMaster.ResumeLayout(False)
        Me.gcSalesMaster.PerformLayout()
        CType(Me.grdSalesMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuExport.ResumeLayout(False)
        CType(Me.gvSalesMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsSync, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSalesMasterSheetName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSalesDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSalesDetail.ResumeLayout(False)
        Me.gcSalesDetail.PerformLayout()
        CType(Me.grdSalesDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSalesDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSalesDetailSheetName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportSalesDetailFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSalesPayment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSalesPayment.ResumeLayout(False)
        Me.gcSalesPayment.PerformLayout()
        CType(Me.grdSalesPayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSalesPayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSalesPaymentSheetName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportSalesPaymentFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportSalesMasterFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsSalesDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsSalesPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
