<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SmartWaitProgressForm
    Inherits System.Windows.Forms.Form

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
        Me.mpBar = New DevExpress.XtraEditors.MarqueeProgressBarControl
        CType(Me.mpBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mpBar
        '
        Me.mpBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mpBar.Location = New System.Drawing.Point(0, 0)
        Me.mpBar.Name = "mpBar"
        Me.mpBar.Properties.ShowTitle = True
        Me.mpBar.Size = New System.Drawing.Size(320, 28)
        Me.mpBar.TabIndex = 0
        '
        'SmartWaitProgressForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 28)
        Me.ControlBox = False
        Me.Controls.Add(Me.mpBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SmartWaitProgressForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SmartWaitProgressForm"
        Me.TopMost = True
        CType(Me.mpBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mpBar As DevExpress.XtraEditors.MarqueeProgressBarControl
End Class
