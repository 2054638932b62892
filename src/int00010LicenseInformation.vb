' When loaded, fills the license information dialog with one SmartCoverInfo control docked to
' cover the whole form.
Partial Public Class int00010LicenseInformation
    Inherits smartScreenBase

    Private Sub int00010LicenseInformation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ctrl As SmartCoverInfo
        ctrl = New SmartCoverInfo
        ctrl.Dock = DockStyle.Fill
        Me.Controls.Add(ctrl)
    End Sub
End Class
