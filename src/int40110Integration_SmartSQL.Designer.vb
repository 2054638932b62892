<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class int40110Integration_SmartSQL
    Inherits smartScreenBase

    'Form overrides dispose to clean up the component list.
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
        Me.panelControlIntegration_SmartSQL = New DevExpress.XtraEditors.PanelControl
        Me.btnErrorLog = New DevExpress.XtraEditors.SimpleButton
        Me.lblProgressSub = New DevExpress.XtraEditors.LabelControl
        Me.lblProgressMain = New DevExpress.XtraEditors.LabelControl
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl
        Me.pbarControlSub = New DevExpress.XtraEditors.ProgressBarControl
        Me.pbarControlMain = New DevExpress.XtraEditors.ProgressBarControl
        Me.btnStartProcess = New DevExpress.XtraEditors.SimpleButton
        Me.eRptMaster = New FlexCel.Report.FlexCelReport
        CType(Me.panelControlIntegration_SmartSQL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelControlIntegration_SmartSQL.SuspendLayout()
        CType(Me.pbarControlSub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbarControlMain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panelControlIntegration_SmartSQL
        '
        Me.panelControlIntegration_SmartSQL.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.panelControlIntegration_SmartSQL.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.panelControlIntegration_SmartSQL.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.panelControlIntegration_SmartSQL.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.panelControlIntegration_SmartSQL.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.panelControlIntegration_SmartSQL.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.panelControlIntegration_SmartSQL.ContentImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.panelControlIntegration_SmartSQL.Controls.Add(Me.btnErrorLog)
        Me.panelControlIntegration_SmartSQL.Controls.Add(Me.lblProgressSub)
        Me.panelControlIntegration_SmartSQL.Controls.Add(Me.lblProgressMain)
        Me.panelControlIntegration_SmartSQL.Controls.Add(Me.lblStatus)
        Me.panelControlIntegration_SmartSQL.Controls.Add(Me.pbarControlSub)
        Me.panelControlIntegration_SmartSQL.Controls.Add(Me.pbarControlMain)
        Me.panelControlIntegration_SmartSQL.Controls.Add(Me.btnStartProcess)
        Me.panelControlIntegration_SmartSQL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelControlIntegration_SmartSQL.Location = New System.Drawing.Point(0, 0)
        Me.panelControlIntegration_SmartSQL.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.panelControlIntegration_SmartSQL.Name = "panelControlIntegration_SmartSQL"
        Me.panelControlIntegration_SmartSQL.Size = New System.Drawing.Size(632, 492)
        Me.panelControlIntegration_SmartSQL.TabIndex = 0
        '
        'btnErrorLog
        '
        Me.btnErrorLog.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnErrorLog.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnErrorLog.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnErrorLog.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnErrorLog.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnErrorLog.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnErrorLog.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnErrorLog.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnErrorLog.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnErrorLog.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnErrorLog.Location = New System.Drawing.Point(12, 351)
        Me.btnErrorLog.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnErrorLog.Name = "btnErrorLog"
        Me.btnErrorLog.Size = New System.Drawing.Size(75, 23)
        Me.btnErrorLog.TabIndex = 116
        Me.btnErrorLog.Text = "Error Log"
        Me.btnErrorLog.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.btnErrorLog.Visible = False
        '
        'lblProgressSub
        '
        Me.lblProgressSub.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lblProgressSub.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lblProgressSub.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblProgressSub.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lblProgressSub.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lblProgressSub.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lblProgressSub.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lblProgressSub.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.lblProgressSub.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lblProgressSub.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lblProgressSub.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lblProgressSub.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lblProgressSub.Location = New System.Drawing.Point(15, 211)
        Me.lblProgressSub.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lblProgressSub.Name = "lblProgressSub"
        Me.lblProgressSub.Size = New System.Drawing.Size(63, 13)
        Me.lblProgressSub.TabIndex = 7
        Me.lblProgressSub.Text = "Sub Progress"
        Me.lblProgressSub.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lblProgressSub.Visible = False
        '
        'lblProgressMain
        '
        Me.lblProgressMain.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lblProgressMain.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lblProgressMain.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblProgressMain.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lblProgressMain.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lblProgressMain.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lblProgressMain.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lblProgressMain.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.lblProgressMain.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lblProgressMain.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lblProgressMain.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lblProgressMain.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lblProgressMain.Location = New System.Drawing.Point(15, 87)
        Me.lblProgressMain.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lblProgressMain.Name = "lblProgressMain"
        Me.lblProgressMain.Size = New System.Drawing.Size(67, 13)
        Me.lblProgressMain.TabIndex = 6
        Me.lblProgressMain.Text = "Main Progress"
        Me.lblProgressMain.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lblProgressMain.Visible = False
        '
        'lblStatus
        '
        Me.lblStatus.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.lblStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblStatus.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.lblStatus.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStatus.Appearance.Options.UseFont = True
        Me.lblStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.lblStatus.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.lblStatus.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.lblStatus.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.lblStatus.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.lblStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.[Default]
        Me.lblStatus.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.None
        Me.lblStatus.LineLocation = DevExpress.XtraEditors.LineLocation.[Default]
        Me.lblStatus.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.[Default]
        Me.lblStatus.Location = New System.Drawing.Point(15, 323)
        Me.lblStatus.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(37, 13)
        Me.lblStatus.TabIndex = 5
        Me.lblStatus.Text = "Status"
        Me.lblStatus.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        Me.lblStatus.Visible = False
        '
        'pbarControlSub
        '
        Me.pbarControlSub.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.pbarControlSub.Location = New System.Drawing.Point(12, 230)
        Me.pbarControlSub.Name = "pbarControlSub"
        Me.pbarControlSub.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.pbarControlSub.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.pbarControlSub.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.pbarControlSub.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.pbarControlSub.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.pbarControlSub.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.pbarControlSub.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.pbarControlSub.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.pbarControlSub.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.pbarControlSub.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.pbarControlSub.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.pbarControlSub.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.pbarControlSub.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.pbarControlSub.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.pbarControlSub.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.pbarControlSub.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.pbarControlSub.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.pbarControlSub.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.pbarControlSub.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.pbarControlSub.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.pbarControlSub.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.pbarControlSub.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.pbarControlSub.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.pbarControlSub.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.pbarControlSub.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.pbarControlSub.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.pbarControlSub.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.pbarControlSub.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.pbarControlSub.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.pbarControlSub.Properties.ProgressKind = DevExpress.XtraEditors.Controls.ProgressKind.Horizontal
        Me.pbarControlSub.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        Me.pbarControlSub.Size = New System.Drawing.Size(608, 43)
        Me.pbarControlSub.TabIndex = 2
        Me.pbarControlSub.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'pbarControlMain
        '
        Me.pbarControlMain.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.pbarControlMain.Location = New System.Drawing.Point(12, 106)
        Me.pbarControlMain.Name = "pbarControlMain"
        Me.pbarControlMain.Properties.AccessibleRole = System.Windows.Forms.AccessibleRole.Default
        Me.pbarControlMain.Properties.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.pbarControlMain.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.pbarControlMain.Properties.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.pbarControlMain.Properties.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.pbarControlMain.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.pbarControlMain.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.pbarControlMain.Properties.AppearanceDisabled.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.pbarControlMain.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.pbarControlMain.Properties.AppearanceDisabled.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.pbarControlMain.Properties.AppearanceDisabled.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.pbarControlMain.Properties.AppearanceDisabled.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.pbarControlMain.Properties.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.pbarControlMain.Properties.AppearanceFocused.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.pbarControlMain.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.pbarControlMain.Properties.AppearanceFocused.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.pbarControlMain.Properties.AppearanceFocused.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.pbarControlMain.Properties.AppearanceFocused.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.pbarControlMain.Properties.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.pbarControlMain.Properties.AppearanceReadOnly.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.pbarControlMain.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.pbarControlMain.Properties.AppearanceReadOnly.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.pbarControlMain.Properties.AppearanceReadOnly.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.pbarControlMain.Properties.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.pbarControlMain.Properties.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.pbarControlMain.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.pbarControlMain.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.pbarControlMain.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Default
        Me.pbarControlMain.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.pbarControlMain.Properties.ProgressKind = DevExpress.XtraEditors.Controls.ProgressKind.Horizontal
        Me.pbarControlMain.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        Me.pbarControlMain.Size = New System.Drawing.Size(608, 43)
        Me.pbarControlMain.TabIndex = 1
        Me.pbarControlMain.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'btnStartProcess
        '
        Me.btnStartProcess.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[Default]
        Me.btnStartProcess.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.btnStartProcess.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.btnStartProcess.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.btnStartProcess.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.btnStartProcess.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.btnStartProcess.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.btnStartProcess.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.btnStartProcess.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnStartProcess.ImageLocation = DevExpress.XtraEditors.ImageLocation.[Default]
        Me.btnStartProcess.Location = New System.Drawing.Point(515, 5)
        Me.btnStartProcess.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnStartProcess.Name = "btnStartProcess"
        Me.btnStartProcess.Size = New System.Drawing.Size(105, 47)
        Me.btnStartProcess.TabIndex = 0
        Me.btnStartProcess.Text = "Start Process"
        Me.btnStartProcess.ToolTipIconType = DevExpress.Utils.ToolTipIconType.WindLogo
        '
        'int40110Integration_SmartSQL
        '
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.[Default]
        Me.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.[Default]
        Me.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.[Default]
        Me.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(632, 492)
        Me.Controls.Add(Me.panelControlIntegration_SmartSQL)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.Name = "int40110Integration_SmartSQL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Integration Process"
        CType(Me.panelControlIntegration_SmartSQL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelControlIntegration_SmartSQL.ResumeLayout(False)
        Me.panelControlIntegration_SmartSQL.PerformLayout()
        CType(Me.pbarControlSub.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbarControlMain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panelControlIntegration_SmartSQL As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pbarControlSub As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents pbarControlMain As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents btnStartProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProgressSub As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProgressMain As DevExpress.XtraEditors.LabelControl
    Friend WithEvents eRptMaster As FlexCel.Report.FlexCelReport
    Friend WithEvents btnErrorLog As DevExpress.XtraEditors.SimpleButton
End Class
