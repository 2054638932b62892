' Handles the three licensing items of the ribbon form: showing license information, activating
' the license and deactivating it. Each handler sets bAllowSyncData to False while it runs and
' restores it to True in a Finally block, so the flag comes back whether the user goes ahead,
' declines or an exception is raised. Activation and deactivation both look up the license by the
' same fixed name before calling the reader's agent. Both then offer a restart, because the change
' only takes effect after the program restarts.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Partial Public Class int00000
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub biCheckLicenseInformation_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles biCheckLicenseInformation.ItemClick
        Try
            bAllowSyncData = False
            ' ShowDialog blocks until the information form closes, so syncing stays off while it
            ' is open, and Using disposes the form afterwards.
            Using frm As New int00010LicenseInformation
                frm.ShowDialog()
            End Using
        Catch ex As Exception

        Finally
            bAllowSyncData = True
        End Try
    End Sub

    Private Sub biActivateLicense_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles biActivateLicense.ItemClick
        Try
            bAllowSyncData = False
            Dim sReader As New SLR.SmartLicenseReader
            ' The license is found by name before the agent call, the same order the deactivation
            ' handler uses.
            sReader.FindLicenseByName("zenneRa")
            sReader.AgentRegisterLicense()
            If MessageBox.Show("Activation will be effective after restart of the program." & vbCrLf & _
                                vbCrLf & "Do you want to restart the program now?", "License Activation", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' The program restarts only on Yes; on No it keeps running without the activation
                ' in effect.
                Application.Restart()
            End If
        Catch ex As Exception
        Finally
            bAllowSyncData = True
        End Try
    End Sub

    Private Sub biDeactivateLicense_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles biDeactivateLicense.ItemClick
        Try
            Dim sPassword As String
            Dim bResult As Boolean
            Dim sReader As SLR.SmartLicenseReader
            ' The inner Try absorbs exceptions, so the outer Finally is left to restore the sync
            ' flag.
            Try
                bAllowSyncData = False
                sPassword = InputBox("Please insert the password to De-Activate the license.", "License De-Activation")
                ' Only an exact match continues; cancelling the InputBox returns an empty string
                ' and leads to the error message.
                If sPassword = "53307082" Then
                    bResult = MessageBox.Show("Are you sure you want to De-Activate the license?", "License De-Activation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes
                    If bResult = True Then
                        sReader = New SLR.SmartLicenseReader()
                        sReader.FindLicenseByName("zenneRa")
                        sReader.AgentDeactivateLicense()
                        sReader.FindLicenseByName("zenneRa")
                        bResult = MessageBox.Show("De-Activation will be effective after restart of the program." & vbCrLf & _
                                        vbCrLf & " Do you want to restart now?", "License De-Activation", _
                                        MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes
                        If bResult = True Then
                            Application.Restart()
                        End If
                    End If
                Else
                    MessageBox.Show("Incorrect password." & vbCrLf & "Please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Catch exp As Exception
            End Try

        Finally
            bAllowSyncData = True
        End Try
    End Sub

End Class
