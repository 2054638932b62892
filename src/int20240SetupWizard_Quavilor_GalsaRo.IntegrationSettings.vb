' Runs the integration settings page of the setup wizard. It verifies two setup steps, loads
' company IDs from the accounting database after a login, lets the user pick an export folder and
' saves the step-two settings. Verification shows each step's outcome in a result combo, where
' index 0 means pass and index 1 means fail. The overall message is then worked out from those
' indexes. The company listing runs its query only after PerformLogin succeeds, and saving checks
' every field, asks for confirmation, writes to the embedded store and then refreshes it.
Imports System.Text


Partial Public Class int20240SetupWizard_Quavilor_GalsaRo
    Inherits SmartIMSFileIntegration.smartScreenBase

    Private Sub btnVerify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerify.Click
        ' Both selections are cleared first, so no earlier result stays shown while the checks run
        ' or if a check throws.
        txtStep1Result.SelectedIndex = -1
        txtStep2Result.SelectedIndex = -1

        Dim retVal1 As Boolean = VerifyStep1()
        If retVal1 Then
            txtStep1Result.SelectedIndex = 0
        Else
            txtStep1Result.SelectedIndex = 1
        End If


        ' Step 2 is checked even when step 1 failed, so both combos always show a fresh result.
        Dim retVal2 As Boolean = VerifyStep2()
        If retVal2 Then
            txtStep2Result.SelectedIndex = 0
        Else
            txtStep2Result.SelectedIndex = 1
        End If

        '2, check all verification results
        Dim allVerifyResult As Boolean = IIf(txtStep1Result.SelectedIndex = 0 And _
                                                txtStep2Result.SelectedIndex = 0, True, False)

        ' The overall result is read back from the combo indexes rather than from retVal1 and
        ' retVal2, and both indexes must be 0 for success.
        If allVerifyResult Then
            RefreshLabelStatus("All steps verified successfully. The data integration should be able to work now.", True)
        Else
            RefreshLabelStatus("Some steps verified failed. The data integration will not able to work until all verification pass.", False)
        End If
    End Sub

#Region "Retrieve Company Listing"

    Private Sub btnRetrieveCompanyListing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrieveCompanyListing.Click
        RetrieveCompanyListing()
    End Sub

    Private Sub RetrieveCompanyListing()
        Try
            lblConnectStatus2.Text = ""
            ' The items are cleared before the login, so a failed login or an empty query leaves
            ' the combo empty instead of holding an earlier listing.
            cboCompanyID.Properties.Items.Clear()
            Dim loginStatus As Boolean = PerformLogin()
            If loginStatus Then
                Dim getData As System.Data.DataTable
                Try
                    Dim getErrorMsg As New SmartAccErrMsgList
                    Dim strSQL As New System.Text.StringBuilder
                    strSQL.AppendLine("Select AcCompanyID from AcCompany")
                    Dim sqlCmd As New SmartCommand(strSQL.ToString)
                    getData = sqlCmd.ExecuteDataTable(getErrorMsg)
                    ' With zero rows no status text is set, so the label stays blank unless an
                    ' entry in the error list brings up the message box.
                    If getData.Rows.Count > 0 Then
                        For Each dr As DataRow In getData.Rows
                            cboCompanyID.Properties.Items.Add(dr.Item("AcCompanyID").ToString)
                        Next
                        lblConnectStatus2.Text = "Company ID listing retrieved. Please choose the desired company id for data synchronization."
                        lblConnectStatus2.Appearance.ForeColor = Color.Green
                    End If
                    ' Errors reported through getErrorMsg are shown in a message box, while
                    ' exceptions from the query go to the inner catch and set the red label.
                    If getErrorMsg.Count > 0 Then
                        MessageBox.Show(getErrorMsg.Text, "Error populating Company ID, please retry.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                Catch ex As Exception
                    lblConnectStatus2.Text = "Failed to retrieve company id listing!"
                    lblConnectStatus2.Appearance.ForeColor = Color.Red
                End Try
            End If


        Catch ex As Exception
            ' Exceptions from outside the query, such as one thrown by PerformLogin, land here, so
            ' the message points back to the connection settings of step 1.
            lblConnectStatus2.Text = "Failed to retrieve company id listing. Please input correct IP Address/Host Name, Port Number, and Security Protocol in Step 1"
            lblConnectStatus2.Appearance.ForeColor = Color.Red
        End Try
    End Sub

    Private Sub txtExportFilePath_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtExportFilePath.ButtonClick
        Using dialog As New FolderBrowserDialog
            dialog.ShowDialog()
            ' The dialog's result is not checked, so the path is taken whenever SelectedPath is
            ' non-empty.
            If Not dialog.SelectedPath = String.Empty Then
                Dim getPath As String = dialog.SelectedPath
                ' This makes sure the path ends in a backslash, so C:\Export becomes C:\Export\
                ' while C:\ is left unchanged.
                If Not getPath.Substring(getPath.Length - 1) = "\" Then
                    getPath = getPath + "\"
                End If
                txtExportFilePath.Text = getPath
            End If
        End Using
    End Sub

    Private Sub btnSaveStep02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveStep02.Click
        lblConnectStatus2.Text = ""
        lblConnectStatus2.Appearance.ForeColor = Color.Green
        ' Every condition is evaluated because And does not short-circuit, and both dates must
        ' fall after 1900-01-01.
        If Not cboCompanyID.Text.Trim = "" And
            Not txtCustomerCode.Text.Trim = "" And
            Not dtIntegrationStartDate.Text = "" And
            dtIntegrationStartDate.DateTime > CDate("1900-01-01") And
            Not dtIntegrationDocumentDate.Text = "" And
            dtIntegrationDocumentDate.DateTime > CDate("1900-01-01") And
            Not txtExportFilePath.Text.Trim = "" Then
            Dim result As DialogResult = MessageBox.Show("Are you sure to save the settings?", "Save Settings", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If result = Windows.Forms.DialogResult.Yes Then
                ' The dates are stored as yyyy-MM-dd text, so 15 March 2024 is saved as
                ' 2024-03-15.
                SmartClientEmbeddedDB.Instance.WritePropertyQuavilor_GalsaRo(cboCompanyID.Text,
                                                                     txtCustomerCode.Text,
                                                                     dtIntegrationStartDate.DateTime.ToString("yyyy-MM-dd"),
                                                                     dtIntegrationDocumentDate.DateTime.ToString("yyyy-MM-dd"),
                                                                     txtExportFilePath.Text)
                ' The refresh comes after the write, so the loaded properties hold the values just
                ' saved.
                SmartClientEmbeddedDB.Instance.RefreshProperty()
                RefreshLabelStatus("Quavilor Integration information saved.", True)
            End If
        Else
            lblConnectStatus2.Text = "Please complete the information to save the setting."
            lblConnectStatus2.Appearance.ForeColor = Color.Red
        End If
    End Sub

#End Region


End Class
