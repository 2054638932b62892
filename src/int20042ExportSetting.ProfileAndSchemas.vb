Imports DevExpress.XtraEditors
Imports System.IO
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports SmartAccLibrary
Imports SmartAccLibrary.SmartAcc.Security

Partial Public Class int20042ExportSetting
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Validation"
    ''' <summary>
    ''' Checks and loads the export settings shown in three grids (sales master, detail and payment)
    ''' and logs in again before database work. Each Load…Schema method builds one grid row per
    ''' column of its source table or view, marks required fields as used, can overlay the saved
    ''' format's column mapping and file and sheet names, and binds the result to its grid. The
    ''' matching Validate…File method reads that bound DataView back, so a schema must be loaded
    ''' before its validator runs. LoadProfile fills the export directory and the detail and payment
    ''' check boxes. Load failures show a message and close the form; validators show one message
    ''' and return False at the first problem.
    ''' </summary>
    Private Function ValidateSalesMasterFile() As Boolean
        ' Checks run in a fixed order and stop at the first failure, so only one message is shown:
        ' empty name, then file type through IsFileNameValid, then FileNameFormat, where an empty
        ' result counts as an invalid pattern.
        If txtExportSalesMasterFile.Text = String.Empty Then
            MessageBox.Show("Sales Master File Name cannot be empty.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        ElseIf Not IsFileNameValid(txtExportSalesMasterFile.Text) Then
            MessageBox.Show("Sales Master File Name is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        ElseIf FileNameFormat(txtExportSalesMasterFile.Text) = String.Empty Then
            MessageBox.Show("Sales Master File Name format is not valid, make sure the time format is correct.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        ElseIf txtSalesMasterSheetName.Text <> String.Empty AndAlso FileNameFormat(txtSalesMasterSheetName.Text) = String.Empty Then
            MessageBox.Show("Sales Master Sheet Name format is not valid, make sure the time format is correct.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        ' Relies on LoadSalesMasterSchema having bound its DataTable to grdSalesMaster, which the
        ' grid view exposes here as a DataView.
        Dim dv As DataView = gvSalesMaster.DataSource

        With dv
            For Each row As DataRowView In dv
                ' Only rows marked for use are checked. For example, a used row with
                ' FileFieldColumn "Cust Name" fails because of the space, while the same text on a
                ' row whose IsUse is 'N' is ignored.
                If row.Row.Item("IsUse").ToString = "Y" AndAlso (row.Row.Item("FileFieldColumn").ToString.Contains(" ") Or row.Row.Item("FileFieldColumn").ToString.Contains("#") Or row.Row.Item("FileFieldColumn").ToString.Contains("@")) Then
                    MessageBox.Show("Sales Master Excel Field Name must not contain space, @ or #.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            Next
        End With

        For Each field As String In SalesMasterRequiredField
            ' Select runs on the whole underlying table, not on the view's current filter or sort,
            ' and needs at least one used row per required field; an empty required list passes.
            ' Required rows start as used after loading, so this fails only if IsUse was later
            ' changed away from 'Y'.
            Dim rowList As DataRow() = dv.Table.Select("IsUse='Y' And FileFieldName='" & field & "'")
            If rowList.Length = 0 Then
                MessageBox.Show("Please make sure all required field in Sales Master is use.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Next

        ' Reached only when every check above has passed.
        Return True
    End Function

    ''' <summary>
    ''' Same sequence as ValidateSalesMasterFile, applied to the detail file name, the detail sheet
    ''' name, the gvSalesDetail rows and SalesDetailRequiredField.
    ''' </summary>
    Private Function ValidateSalesDetailFile() As Boolean
        If txtExportSalesDetailFile.Text = String.Empty Then
            MessageBox.Show("Sales Detail File Name cannot be empty.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        ElseIf Not IsFileNameValid(txtExportSalesDetailFile.Text) Then
            MessageBox.Show("Sales Detail File Name is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        ElseIf FileNameFormat(txtExportSalesDetailFile.Text) = String.Empty Then
            MessageBox.Show("Sales Detail File Name format is not valid, make sure the time format is correct.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        ElseIf txtSalesDetailSheetName.Text <> String.Empty AndAlso FileNameFormat(txtSalesDetailSheetName.Text) = String.Empty Then
            MessageBox.Show("Sales Detail Sheet Name format is not valid, make sure the time format is correct.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        ' Relies on LoadSalesDetailSchema having bound grdSalesDetail first.
        Dim dv As DataView = gvSalesDetail.DataSource

        With dv
            For Each row As DataRowView In dv
                If row.Row.Item("IsUse").ToString = "Y" AndAlso (row.Row.Item("FileFieldColumn").ToString.Contains(" ") Or row.Row.Item("FileFieldColumn").ToString.Contains("#") Or row.Row.Item("FileFieldColumn").ToString.Contains("@")) Then
                    MessageBox.Show("Sales Detail Excel Field Name must not contain space, @ or #.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            Next
        End With

        ' Each required detail field needs at least one row with IsUse 'Y'; fields that are absent
        ' from the table also fail here.
        For Each field As String In SalesDetailRequiredField
            Dim rowList As DataRow() = dv.Table.Select("IsUse='Y' And FileFieldName='" & field & "'")
            If rowList.Length = 0 Then
                MessageBox.Show("Please make sure all required field in Sales Detail is use.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Same sequence as ValidateSalesMasterFile, applied to the payment file name, the payment
    ''' sheet name, the gvSalesPayment rows and SalesPaymentRequiredField.
    ''' </summary>
    Private Function ValidateSalesPaymentFile() As Boolean
        If txtExportSalesPaymentFile.Text = String.Empty Then
            MessageBox.Show("Sales Payment File Name cannot be empty.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        ElseIf Not IsFileNameValid(txtExportSalesPaymentFile.Text) Then
            MessageBox.Show("Sales Payment File Name is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        ElseIf FileNameFormat(txtExportSalesPaymentFile.Text) = String.Empty Then
            MessageBox.Show("Sales Payment File Name format is not valid, make sure the time format is correct.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        ElseIf txtSalesPaymentSheetName.Text <> String.Empty AndAlso FileNameFormat(txtSalesPaymentSheetName.Text) = String.Empty Then
            MessageBox.Show("Sales Payment Sheet Name format is not valid, make sure the time format is correct.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        ' Relies on LoadSalesPaymentSchema having bound grdSalesPayment first.
        Dim dv As DataView = gvSalesPayment.DataSource

        With dv
            For Each row As DataRowView In dv
                If row.Row.Item("IsUse").ToString = "Y" AndAlso (row.Row.Item("FileFieldColumn").ToString.Contains(" ") Or row.Row.Item("FileFieldColumn").ToString.Contains("#") Or row.Row.Item("FileFieldColumn").ToString.Contains("@")) Then
                    MessageBox.Show("Sales Payment Excel Field Name must not contain space, @ or #.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            Next
        End With

        For Each field As String In SalesPaymentRequiredField
            Dim rowList As DataRow() = dv.Table.Select("IsUse='Y' And FileFieldName='" & field & "'")
            If rowList.Length = 0 Then
                MessageBox.Show("Please make sure all required field in Sales Payment is use.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Next

        Return True
    End Function
#End Region

#Region "Load Data"
    ''' <summary>
    ''' Reads the saved profile for the ID in txtExportID. The join yields one row per detail
    ''' record, and every row carries the same header directory, so the first row is enough for the
    ''' path.
    ''' </summary>
    Private Sub LoadProfile()
        Try
            Dim ErrorList As New SmartAccErrMsgList
            Dim cmd As New SmartCommand("Select a.FileExportDirectory,b.* From AcFileIntegrateM a Join AcFileIntegrateD b On a.AcFileIntegrateMID=b.AcFileIntegrateMID Where a.AcFileIntegrateMID=@AcFileIntegrateMID#s")
            cmd.SetParameter("AcFileIntegrateMID", txtExportID.Text, True)
            Dim dt As DataTable = cmd.ExecuteDataTable(ErrorList)

            ' Any error collected by the command is turned into an exception so the catch block
            ' below handles it in one place.
            If ErrorList.Count > 0 Then
                Throw New Exception("Error")
            End If

            ' When no rows match, the path box and check boxes keep whatever they already held.
            If dt.Rows.Count > 0 Then
                txtExportPath.Text = dt.Rows(0)("FileExportDirectory").ToString

                For Each row As System.Data.DataRow In dt.Rows
                    ' Boxes are only ever set to Checked here. A profile without a detail or
                    ' payment row leaves the box unchanged, and rows for other formats are
                    ' ignored.
                    If row("AcFileFormatMID").ToString = SalesDetailFormatMID Then
                        chkIsSalesDetail.CheckState = CheckState.Checked
                    ElseIf row("AcFileFormatMID").ToString = SalesPaymentFormatMID Then
                        chkIsSalesPayment.CheckState = CheckState.Checked
                    End If
                Next
            End If
        Catch ex As Exception
            ' Closing on any failure means the form is not left open with a partly filled profile.
            MessageBox.Show("Error loading profile, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Builds the editable mapping grid, with one row per column of the source table, each starting
    ''' as not required, not used and with an empty Excel column name. IsLoadSchemaOnly True stops
    ''' after the defaults and required fields; False also applies the saved format.
    ''' </summary>
    Private Sub LoadSalesMasterSchema(IsLoadSchemaOnly As Boolean)
        Try
            Dim ErrorList As New SmartAccErrMsgList
            Dim cmd As New SmartCommand("Select COLUMN_NAME As FileFieldName,'N' As IsRequired,'N' As IsUse,'' As FileFieldColumn,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,NUMERIC_PRECISION,NUMERIC_SCALE From INFORMATION_SCHEMA.COLUMNS Where TABLE_NAME='AcCSM'")
            Dim DT As DataTable = cmd.ExecuteDataTable(ErrorList)

            If ErrorList.Count > 0 Then
                Throw New Exception("Error")
            End If

            'Set default schema
            DT.Columns!FileFieldColumn.MaxLength = -1

            ' Required rows are marked both required and used before the profile is applied. The
            ' profile can therefore add used fields and set column names but never clears a
            ' required one. Names not found in the schema are skipped without error.
            For Each field As String In SalesMasterRequiredField
                Dim RowList As DataRow() = DT.Select("FileFieldName='" & field & "'")

                If RowList.Length > 0 Then
                    For Each row1 As DataRow In RowList
                        row1.BeginEdit()
                        row1("IsRequired") = "Y"
                        row1("IsUse") = "Y"
                        row1.EndEdit()
                    Next
                End If
            Next

            'Load Profile
            If IsLoadSchemaOnly = False Then
                ' Looks up the saved format record. Its KeyFields hold the mapping, and its file
                ' and sheet names fill the text boxes. When no record matches, the defaults stay
                ' as they are.
                Dim cmd2 As New SmartCommand("Select * From AcFileFormatM Where AcFileFormatMID=@AcFileFormatMID#s")
                cmd2.SetParameter("AcFileFormatMID", SalesMasterFormatMID, True)
                Dim dtFormat As DataTable = cmd2.ExecuteDataTable(ErrorList)

                If dtFormat.Rows.Count > 0 Then
                    Dim FieldList As String = dtFormat.Rows(0)("KeyFields").ToString

                    If FieldList <> String.Empty Then
                        ' KeyFields is a comma-separated list of name;column pairs. For example,
                        ' "DocNo;InvNo,Amount;Total" sets DocNo's Excel column to InvNo and
                        ' Amount's to Total, and marks both as used. A pair without a semicolon
                        ' makes FieldElement(1) throw, which lands in the catch and closes the
                        ' form.
                        Dim FieldArray() As String = FieldList.Split(",")
                        For Each FieldName As String In FieldArray
                            Dim FieldElement As String() = FieldName.Split(";")
                            Dim RowList As DataRow() = DT.Select("FileFieldName='" & FieldElement(0).ToString & "'")

                            If RowList.Length > 0 Then
                                For Each row1 As DataRow In RowList
                                    row1("FileFieldColumn") = FieldElement(1).ToString
                                    row1("IsUse") = "Y"
                                Next
                            End If
                        Next
                    End If

                    ' These replace the file and sheet text only when a format record exists; the
                    ' validators later check whatever ends up in these boxes.
                    txtExportSalesMasterFile.Text = dtFormat.Rows(0)("FormatFileName").ToString
                    txtSalesMasterSheetName.Text = dtFormat.Rows(0)("FormatSheetName").ToString
                End If
            End If

            ' Binding here is what the validators later read back through the grid view's
            ' DataSource. ClearSelection leaves no row selected after the rebind.
            grdSalesMaster.DataSource = DT
            gvSalesMaster.ClearSelection()
        Catch ex As Exception
            ' Any failure, including a malformed KeyFields entry, shows this message and closes
            ' the form.
            MessageBox.Show("Error loading Sales Master schema, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as LoadSalesMasterSchema, using the view named in the query below,
    ''' SalesDetailRequiredField, SalesDetailFormatMID and the detail grid and text boxes.
    ''' </summary>
    Private Sub LoadSalesDetailSchema(IsLoadSchemaOnly As Boolean)
        Try
            Dim ErrorList As New SmartAccErrMsgList
            Dim cmd As New SmartCommand("Select COLUMN_NAME As FileFieldName,'N' As IsRequired,'N' As IsUse,'' As FileFieldColumn,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,NUMERIC_PRECISION,NUMERIC_SCALE From INFORMATION_SCHEMA.COLUMNS Where TABLE_NAME='Acvw_iLinxAcCSD'")
            Dim DT As DataTable = cmd.ExecuteDataTable(ErrorList)

            If ErrorList.Count > 0 Then
                Throw New Exception("Error")
            End If

            'Set default schema
            DT.Columns!FileFieldColumn.MaxLength = -1

            ' Required detail fields are marked before the profile overlay, as in the master
            ' schema.
            For Each field As String In SalesDetailRequiredField
                Dim RowList As DataRow() = DT.Select("FileFieldName='" & field & "'")

                If RowList.Length > 0 Then
                    For Each row1 As DataRow In RowList
                        row1.BeginEdit()
                        row1("IsRequired") = "Y"
                        row1("IsUse") = "Y"
                        row1.EndEdit()
                    Next
                End If
            Next

            'Load Profile
            If IsLoadSchemaOnly = False Then
                Dim cmd2 As New SmartCommand("Select * From AcFileFormatM Where AcFileFormatMID=@AcFileFormatMID#s")
                cmd2.SetParameter("AcFileFormatMID", SalesDetailFormatMID, True)
                Dim dtFormat As DataTable = cmd2.ExecuteDataTable(ErrorList)

                If dtFormat.Rows.Count > 0 Then
                    Dim FieldList As String = dtFormat.Rows(0)("KeyFields").ToString

                    If FieldList <> String.Empty Then
                        Dim FieldArray() As String = FieldList.Split(",")
                        For Each FieldName As String In FieldArray
                            ' Same name;column pairing as the master schema; a pair without a
                            ' semicolon throws and closes the form.
                            Dim FieldElement As String() = FieldName.Split(";")
                            Dim RowList As DataRow() = DT.Select("FileFieldName='" & FieldElement(0).ToString & "'")

                            If RowList.Length > 0 Then
                                For Each row1 As DataRow In RowList
                                    row1("FileFieldColumn") = FieldElement(1).ToString
                                    row1("IsUse") = "Y"
                                Next
                            End If
                        Next
                    End If

                    txtExportSalesDetailFile.Text = dtFormat.Rows(0)("FormatFileName").ToString
                    txtSalesDetailSheetName.Text = dtFormat.Rows(0)("FormatSheetName").ToString
                End If
            End If

            ' ValidateSalesDetailFile reads this table back through gvSalesDetail.
            grdSalesDetail.DataSource = DT
            gvSalesDetail.ClearSelection()
        Catch ex As Exception
            MessageBox.Show("Error loading Sales Detail schema, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as LoadSalesMasterSchema, using the view named in the query below,
    ''' SalesPaymentRequiredField, SalesPaymentFormatMID and the payment grid and text boxes.
    ''' </summary>
    Private Sub LoadSalesPaymentSchema(IsLoadSchemaOnly As Boolean)
        Try
            Dim ErrorList As New SmartAccErrMsgList
            Dim cmd As New SmartCommand("Select COLUMN_NAME As FileFieldName,'N' As IsRequired,'N' As IsUse,'' As FileFieldColumn,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,NUMERIC_PRECISION,NUMERIC_SCALE From INFORMATION_SCHEMA.COLUMNS Where TABLE_NAME='Acvw_iLinxAcCSMPayment'")
            Dim DT As DataTable = cmd.ExecuteDataTable(ErrorList)

            If ErrorList.Count > 0 Then
                Throw New Exception("Error")
            End If

            'Set default schema
            DT.Columns!FileFieldColumn.MaxLength = -1

            For Each field As String In SalesPaymentRequiredField
                Dim RowList As DataRow() = DT.Select("FileFieldName='" & field & "'")

                If RowList.Length > 0 Then
                    For Each row1 As DataRow In RowList
                        row1.BeginEdit()
                        row1("IsRequired") = "Y"
                        row1("IsUse") = "Y"
                        row1.EndEdit()
                    Next
                End If
            Next

            'Load Profile
            If IsLoadSchemaOnly = False Then
                Dim cmd2 As New SmartCommand("Select * From AcFileFormatM Where AcFileFormatMID=@AcFileFormatMID#s")
                cmd2.SetParameter("AcFileFormatMID", SalesPaymentFormatMID, True)
                Dim dtFormat As DataTable = cmd2.ExecuteDataTable(ErrorList)

                If dtFormat.Rows.Count > 0 Then
                    Dim FieldList As String = dtFormat.Rows(0)("KeyFields").ToString

                    If FieldList <> String.Empty Then
                        Dim FieldArray() As String = FieldList.Split(",")
                        For Each FieldName As String In FieldArray
                            ' Same name;column pairing as the master schema; a pair without a
                            ' semicolon throws and closes the form.
                            Dim FieldElement As String() = FieldName.Split(";")
                            Dim RowList As DataRow() = DT.Select("FileFieldName='" & FieldElement(0).ToString & "'")

                            If RowList.Length > 0 Then
                                For Each row1 As DataRow In RowList
                                    row1("FileFieldColumn") = FieldElement(1).ToString
                                    row1("IsUse") = "Y"
                                Next
                            End If
                        Next
                    End If

                    txtExportSalesPaymentFile.Text = dtFormat.Rows(0)("FormatFileName").ToString
                    txtSalesPaymentSheetName.Text = dtFormat.Rows(0)("FormatSheetName").ToString
                End If
            End If

            ' ValidateSalesPaymentFile reads this table back through gvSalesPayment.
            grdSalesPayment.DataSource = DT
            gvSalesPayment.ClearSelection()
        Catch ex As Exception
            MessageBox.Show("Error loading Sales Payment schema, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub
#End Region

#Region "Login"
    ''' <summary>
    ''' Logs in again with the last user name, password and database kept in the embedded client
    ''' store, and passes the shared user info object to the login call.
    ''' </summary>
    Private Function PerformLogin() As Boolean
        Dim PassCheck = False
        Try
            ' The stored password is lowercased and then encrypted with this security object, so
            ' the login call receives the encrypted form rather than the stored text.
            Dim SmartAccSecurity As New SmartAccSecurity(SmartAccSecureKey.SmartTripleDesKey, SmartAccSecureKey.SmartTripleDesIV)
            'Logging Part
            If SmartConnectionLib.Instance.SmartLoginService.Login(SmartClientEmbeddedDB.Instance.LastUserName, SmartAccSecurity.Encrypt(SmartClientEmbeddedDB.Instance.LastPassword.ToLower), SmartClientEmbeddedDB.Instance.LastDatabaseName, SmartConnectionLib.Instance.SmartUserInfo) Then
                PassCheck = True
            Else
                PassCheck = False
            End If
        Catch ex As Exception
            ' Any exception, whether from encryption or from the login service, counts as a failed
            ' login instead of reaching the caller.
            PassCheck = False
        End Try

        ' The message is shown here, so callers only need to check the returned Boolean.
        If PassCheck = False Then
            MessageBox.Show("Unable to connect i-Center database", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Return PassCheck
    End Function
#End Region
End Class
