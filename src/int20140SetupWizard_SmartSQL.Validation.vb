' Validates the setup wizard's stock, stock adjustment and cash sales export settings, turns them
' into SQL scripts, and loads field lists from the SmartSQL database into the grids and checked
' lists. The Retrieve methods fill grdStock, grdStockAdj, clbSalesM and clbSalesD. The Validate
' functions read those controls and the path and name text boxes, and show a warning for the first
' problem they find. The GenerateSQLScript functions read the same controls again to build the
' statements that store the choices. The generators do no checking of their own, so the name rules
' and compulsory-row rules are enforced only by the matching Validate function.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.Data
Imports System.Text
Imports System.IO

Partial Public Class int20140SetupWizard_SmartSQL
    Inherits smartScreenBase

#Region "Validation"

#Region "Stock Item"
    ''' <summary>
    ''' Validates the Stock Item configuration for stockmovement file.
    ''' </summary>
    Private Function ValidateStockConfig() As Boolean

        ' The checks run in a fixed order and stop at the first failure, so the user sees one
        ' warning at a time: file name, folder name, import path, then the grid rows.
        If txtFileNameStockItem.Text = String.Empty Then
            MessageBox.Show("Stock File Name cannot be empty.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        ElseIf IsFileNameValid(txtFileNameStockItem.Text) = False Then
            MessageBox.Show("Stock File Name is not valid!" & ControlChars.NewLine & _
                            "A file name can't contain the following characters:" & ControlChars.NewLine & _
                            "\ / : ? "" <> |" & ControlChars.NewLine & _
                            "File type can only be xls or xlsx.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        ElseIf txtStockItemFolder.Text = String.Empty Then
            MessageBox.Show("Folder Name cannot be empty.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        ElseIf IsFileFolderNameValid(txtStockItemFolder.Text) = False Then
            MessageBox.Show("Folder Name is not valid!" & ControlChars.NewLine & _
                            "A folder name can't contain the following characters:" & ControlChars.NewLine & _
                            "\ / : * ? "" <> |", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        ElseIf Directory.Exists(txtImportStockItemPath.Text) = False Then
            ' Directory.Exists returns False for an empty or missing path, so a blank import path
            ' also lands here.
            MessageBox.Show("The file path does not exists.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        Else
            ' The grid's data source is read as a DataView. Each row carries the IsCompulsory and
            ' IsUse flags as "Y" or another string, plus the FileFieldName the user typed.
            Dim _dvStockM As DataView = CType(gvStock.DataSource, DataView)

            For Each _row As DataRowView In _dvStockM
                ' A compulsory row fails if it is not in use or has no file field name. For
                ' example, IsCompulsory "Y" with IsUse "N" stops here even when a name is filled
                ' in.
                If _row.Row("IsCompulsory").ToString.Equals("Y") And (_row.Row("IsUse").ToString <> "Y" Or _row.Row("FileFieldName").ToString = "") Then
                    MessageBox.Show("Highlighted Rows are compulsory!" & ControlChars.NewLine & _
                                    "Please complete the information.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
                ' Rows not in use are skipped entirely, so their file field names may hold
                ' anything.
                If _row.Row("IsUse").ToString = "Y" Then
                    ' Space, @ and # are rejected in any in-use name; for example, "Item Code" or
                    ' "#Qty" fails here.
                    If _row.Row("FileFieldName").ToString.Contains(" ") Or _row.Row("FileFieldName").ToString.Contains("@") Or _row.Row("FileFieldName").ToString.Contains("#") Then
                        MessageBox.Show("[File Field Name] must not contain space, @ or #.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Return False
                    End If
                    ' This is reached only by non-compulsory in-use rows with a blank name,
                    ' because compulsory ones were already caught above.
                    If _row.Row("FileFieldName").ToString = "" Then
                        MessageBox.Show("[File Field Name] cannot be blank for column In Use!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Return False
                    End If
                End If
            Next
        End If
        ' Reached only when every header check passed and no row failed, which includes a grid
        ' with no rows.
        Return True
    End Function
#End Region

#Region "StockAdj"
    ''' <summary>
    ''' Validates the StockAdj configuration for stockmovement file.
    ''' </summary>
    ''' <returns>System.Boolean.</returns>
    Private Function ValidateStockAdjConfig() As Boolean

        ' Runs the same sequence of checks as ValidateStockConfig, applied to the stock adjustment
        ' text boxes and the gvStockAdj grid.
        If txtFileNameStockAdj.Text = String.Empty Then
            MessageBox.Show("Stock Adjustment File Name cannot be empty.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        ElseIf IsFileNameValid(txtFileNameStockAdj.Text) = False Then
            MessageBox.Show("Stock Adjustment File Name is not valid!" & ControlChars.NewLine & _
                            "A file name can't contain the following characters:" & ControlChars.NewLine & _
                            "\ / : ? "" <> |" & ControlChars.NewLine & _
                            "File type can only be xls or xlsx.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        ElseIf txtStockAdjFolder.Text = String.Empty Then
            MessageBox.Show("Folder Name cannot be empty.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        ElseIf IsFileFolderNameValid(txtStockAdjFolder.Text) = False Then
            MessageBox.Show("Folder Name is not valid!" & ControlChars.NewLine & _
                            "A folder name can't contain the following characters:" & ControlChars.NewLine & _
                            "\ / : * ? "" <> |", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        ElseIf Directory.Exists(txtImportStockAdjPath.Text) = False Then
            MessageBox.Show("The file path does not exists.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        Else

            Dim _dvStockAdj As DataView = CType(gvStockAdj.DataSource, DataView)


            For Each _row As DataRowView In _dvStockAdj
                If _row.Row("IsCompulsory").ToString.Equals("Y") And (_row.Row("IsUse").ToString <> "Y" Or _row.Row("FileFieldName").ToString = "") Then
                    MessageBox.Show("Highlighted Rows are compulsory!" & ControlChars.NewLine & _
                                    "Please complete the information.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return False
                End If
                If _row.Row("IsUse").ToString = "Y" Then
                    If _row.Row("FileFieldName").ToString.Contains(" ") Or _row.Row("FileFieldName").ToString.Contains("@") Or _row.Row("FileFieldName").ToString.Contains("#") Then
                        MessageBox.Show("[File Field Name] must not contain space, @ or #.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Return False
                    End If
                    If _row.Row("FileFieldName").ToString = "" Then
                        MessageBox.Show("[File Field Name] cannot be blank for column In Use!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Return False
                    End If
                End If
            Next
        End If
        Return True
    End Function
#End Region

#Region "Sales"
    ''' <summary>
    ''' Validates the Sales configuration.
    ''' </summary>
    ''' <returns>System.Boolean.</returns>
    Private Function ValidateSalesConfig() As Boolean
        ' Unlike the stock files, the sales file name is entered without an extension. It goes
        ' through the folder-name check and any dot is rejected, so "CashSales" passes while
        ' "CashSales.xls" fails.
        If txtFileNameSales.Text = String.Empty Then
            MessageBox.Show("Sales File Name cannot be empty.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        ElseIf IsFileFolderNameValid(txtFileNameSales.Text) = False Or txtFileNameSales.Text.Contains(".") Then
            MessageBox.Show("Sales File Name is not valid!" & ControlChars.NewLine & _
                            "A file name can't contain the following characters:" & ControlChars.NewLine & _
                            "\ / : * ? "" <> | .", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        ElseIf txtWSNameMSales.Text = String.Empty Or txtWSNameDSales.Text = String.Empty Then
            ' Both the master and the detail worksheet names must be filled; if either one is
            ' blank, this single message is shown.
            MessageBox.Show("Worksheet Name cannot be empty.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        ElseIf IsWorkSheetNameValid(txtWSNameMSales.Text) = False Or IsWorkSheetNameValid(txtWSNameDSales.Text) = False Then
            MessageBox.Show("Worksheet Name is not valid!" & ControlChars.NewLine & _
                            "A Worksheet name can't contain the following characters:" & ControlChars.NewLine & _
                            "\ / : * ? "" <> | [ ]", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        ElseIf Directory.Exists(txtExportSalesPath.Text) = False Then
            ' For sales, the path checked is the export path rather than an import path.
            MessageBox.Show("The file path does not exists.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        Else
            ' The column choices in clbSalesM and clbSalesD are not checked here; only the names
            ' and the path are.
            Return True
        End If
    End Function
#End Region

#Region "File Validation"
    ''' <summary>
    ''' Validate if contains any unlawful characters
    ''' </summary>
    ''' <param name="FileName">String</param>
    ''' <returns>Boolean</returns>
    Private Function IsFileNameValid(ByVal FileName As String) As Boolean
        ' Returns True only for a name with exactly one dot and an xls or xlsx extension in any
        ' case, holding none of the platform's invalid file name characters, except that at most
        ' one '*' is allowed.
        Dim _findDot As String = FileName
        ' Splitting on the dot leaves the extension as the last part. A name without any dot
        ' yields one part, the whole name, which then fails the extension test.
        Dim _resultDot() As String = _findDot.Split(".")

        Dim _findStar As String = FileName
        ' The '*' count is checked separately: two parts mean exactly one star.
        Dim _resultStar() As String = _findStar.Split("*")

        For Each InvalidChar As Char In IO.Path.GetInvalidFileNameChars()

            ' '*' is left out of the character scan so that a single star can reach the star count
            ' below.
            If InvalidChar <> "*" Then
                If _findDot.Contains(InvalidChar) Then
                    Return False
                End If
            End If
        Next
        ' More than one dot fails; for example, "stock.2.xls" splits into three parts.
        If _resultDot.Length > 2 Then : Return False : End If
        If _resultStar.Length > 2 Then : Return False : End If
        ' Worked example: "Stock*.XLSX" passes the scan, splits into ["Stock*", "XLSX"] and
        ' ["Stock", ".XLSX"], and its lowered extension "xlsx" matches, so the result is True.
        If _resultDot(_resultDot.Length - 1).ToString.ToLower <> "xls" And _resultDot(_resultDot.Length - 1).ToString.ToLower <> "xlsx" Then : Return False : End If
        Return True
    End Function

    ''' <summary>
    ''' Rejects any character from Path.GetInvalidFileNameChars, which on Windows includes \ / : * ?
    ''' " &lt; &gt; | and control characters. An empty string passes, which is why the callers test
    ''' for empty first.
    ''' </summary>
    Private Function IsFileFolderNameValid(ByVal FolderName As String) As Boolean
        For Each InvalidChar As Char In IO.Path.GetInvalidFileNameChars()
            If FolderName.Contains(InvalidChar) Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Runs the same character scan as IsFileFolderNameValid, then also rejects square brackets,
    ''' which the warning text lists as barred from worksheet names.
    ''' </summary>
    Private Function IsWorkSheetNameValid(ByVal WorkSheetName As String) As Boolean
        For Each InvalidChar As Char In IO.Path.GetInvalidFileNameChars()
            If WorkSheetName.Contains(InvalidChar) Then
                Return False
            End If
        Next
        If WorkSheetName.Contains("[") Then
            Return False
        End If
        If WorkSheetName.Contains("]") Then
            Return False
        End If
        Return True
    End Function
#End Region

#End Region

    ''' <summary>
    ''' Generates the SQL script(Stock).
    ''' </summary>
    ''' <returns>String.</returns>
    Private Function GenerateSQLScript_Stock() As String

        ' Builds one UPDATE per row of the stock grid, keyed by SystemFieldName, that stores the
        ' trimmed file field name and the IsUse flag.
        Dim _sql As New StringBuilder
        Dim _dt As DataTable
        Dim _dv As DataView
        Try
            _dv = CType(gvStock.DataSource, DataView)
            ' The whole underlying table is copied, so every row is written, including rows not in
            ' use and any that a view filter would hide.
            _dt = _dv.Table.Copy

            For Each _row As DataRow In _dt.Rows
                _sql.Append("Update AcILinxStock Set ")
                ' Single quotes are doubled so each value stays inside its literal, and only
                ' FileFieldName is trimmed. Example: SystemFieldName "ItemNo", FileFieldName "
                ' ItemCode ", IsUse "Y" gives "Update AcILinxStock Set FileFieldName='ItemCode',
                ' IsUse='Y'" followed by "Where SystemFieldName='ItemNo'".
                _sql.Append("FileFieldName='" + _row("FileFieldName").ToString.Trim.Replace("'", "''") + "', ")
                _sql.AppendLine("IsUse='" + _row("IsUse").ToString.Replace("'", "''") + "'")
                _sql.AppendLine("Where SystemFieldName='" + _row("SystemFieldName").ToString.Replace("'", "''") + "'")
            Next
        Catch ex As Exception
            ' On any error a message is shown and the statements built so far are still returned,
            ' so the caller may receive a partial script or an empty string.
            MessageBox.Show("Exception with message: " & ex.Message, "Command Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return _sql.ToString

    End Function

    ''' <summary>
    ''' Generates the SQL script(StockAdj).
    ''' </summary>
    ''' <returns>String.</returns>
    Private Function GenerateSQLScript_StockAdj() As String

        ' Uses the same construction as GenerateSQLScript_Stock, writing to AcILinxStockAdj from
        ' the gvStockAdj grid.
        Dim _sql As New StringBuilder
        Dim _dt As DataTable
        Dim _dv As DataView
        Try
            _dv = CType(gvStockAdj.DataSource, DataView)
            _dt = _dv.Table.Copy

            For Each _row As DataRow In _dt.Rows
                _sql.Append("Update AcILinxStockAdj Set ")
                _sql.Append("FileFieldName='" + _row("FileFieldName").ToString.Trim.Replace("'", "''") + "', ")
                _sql.AppendLine("IsUse='" + _row("IsUse").ToString.Replace("'", "''") + "'")
                _sql.AppendLine("Where SystemFieldName='" + _row("SystemFieldName").ToString.Replace("'", "''") + "'")
            Next
        Catch ex As Exception
            MessageBox.Show("Exception with message: " & ex.Message, "Command Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return _sql.ToString

    End Function

    ''' <summary>
    ''' Generates the SQL script(Sales).
    ''' </summary>
    ''' <returns>String.</returns>
    Private Function GenerateSQLScript_Sales() As String

        Dim _sql As New StringBuilder

        Try
            ' The selection tables are emptied first and then refilled with only the checked
            ' column names, one INSERT each, so unchecked columns drop out of the stored
            ' selection.
            _sql.AppendLine("Truncate Table AcILinxCashSalesM")
            For i As Integer = 0 To clbSalesM.Items.Count - 1
                If clbSalesM.Items(i).CheckState = CheckState.Checked Then
                    ' The item's ToString is the column name that RetrieveSalesField added, and
                    ' quotes are doubled as in the stock scripts.
                    _sql.AppendLine("Insert into AcILinxCashSalesM Values('" & clbSalesM.Items(i).ToString.Replace("'", "''") & "')")
                End If
            Next

            ' A blank line separates the master and detail batches in the script text.
            _sql.AppendLine("")
            _sql.AppendLine("Truncate Table AcILinxCashSalesD")
            For i As Integer = 0 To clbSalesD.Items.Count - 1
                If clbSalesD.Items(i).CheckState = CheckState.Checked Then
                    _sql.AppendLine("Insert into AcILinxCashSalesD Values('" & clbSalesD.Items(i).ToString.Replace("'", "''") & "')")
                End If
            Next

        Catch ex As Exception
            MessageBox.Show("Exception with message: " & ex.Message, "Command Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return _sql.ToString

    End Function

#Region "Event"

    ''' <summary>
    ''' Handles the Click event of btnRetrieveStockField control.
    ''' Retrieve button for Stock.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnRetrieveStockField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrieveStockField.Click
        ' False marks a retrieve started by the user, so a missing connection is reported; only
        ' callers passing True stay silent.
        Call RetrieveStockField(False)
    End Sub

    ''' <summary>
    ''' Handles the Click event of btnRetrieveStockAdjField control.
    ''' Retrieve button for StockAdj.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnRetrieveStockAdjField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrieveStockAdjField.Click
        Call RetrieveStockAdjField(False)
    End Sub
    ''' <summary>
    ''' Handles the Click event of btnRetrieveSalesField control.
    ''' Retrieve button for Sales.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnRetrieveSalesField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrieveSalesField.Click
        Call RetrieveSalesField(False)
    End Sub
#End Region

#Region "Click Event"


    ''' <summary>
    ''' Replaces the stock grid's data with every row of AcILinxStock when the connection test
    ''' succeeds, and changes nothing otherwise.
    ''' </summary>
    Private Sub RetrieveStockField(ByVal sIsSystemAutoRetrieve As Boolean)
        If SmartSQLClient.Instance.TestConnection = True Then
            Dim _sql As StringBuilder = New StringBuilder
            Dim _cmd As SmartSQLClientCommand
            Dim _dt As DataTable
            _sql.AppendLine("Select * from AcILinxStock")
            _cmd = New SmartSQLClientCommand(_sql.ToString)

            _dt = _cmd.ExecuteDataTable()

            ' Binding a fresh table discards any unsaved edits in the grid. ValidateStockConfig
            ' and GenerateSQLScript_Stock later read these rows through gvStock.
            grdStock.DataSource = _dt
        Else
            ' True suppresses the message, so an automatic load without a connection fails
            ' silently.
            If sIsSystemAutoRetrieve = False Then
                MessageBox.Show("No Connection to SmartSQL database.", "No Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Works like RetrieveStockField, for AcILinxStockAdj and grdStockAdj.
    ''' </summary>
    Private Sub RetrieveStockAdjField(ByVal sIsSystemAutoRetrieve As Boolean)
        If SmartSQLClient.Instance.TestConnection = True Then
            Dim _sql As StringBuilder = New StringBuilder
            Dim _cmd As SmartSQLClientCommand
            Dim _dt As DataTable
            _sql.AppendLine("Select * from AcILinxStockAdj")
            _cmd = New SmartSQLClientCommand(_sql.ToString)

            _dt = _cmd.ExecuteDataTable()

            Me.grdStockAdj.DataSource = _dt
        Else
            If sIsSystemAutoRetrieve = False Then
                MessageBox.Show("No Connection to SmartSQL database.", "No Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Fills the two checked lists with the column names of AcCSM (master) and AcCSD (detail),
    ''' locks the key columns on, then checks each column already stored in AcILinxCashSalesM and
    ''' AcILinxCashSalesD.
    ''' </summary>
    Private Sub RetrieveSalesField(ByVal sIsSystemAutoRetrieve As Boolean)
        If SmartSQLClient.Instance.TestConnection = True Then

            Dim _dtM As DataTable
            Dim _dtD As DataTable
            Dim _dtM2 As DataTable
            Dim _dtD2 As DataTable
            Dim _objRowD As DataRow
            Dim _objRowM As DataRow
            Dim _objRowD2 As DataRow
            Dim _objRowM2 As DataRow
            Dim _i As Integer

            Dim _index As Integer

            Dim _sql As StringBuilder = New StringBuilder
            Dim _cmd As SmartSQLClientCommand

            ' Clearing first means the list holds only the current columns, with no checks except
            ' those set below.
            clbSalesM.Items.Clear()
            ' The syscolumns rows whose id equals the table's object_id are that table's columns,
            ' and each name comes back as SystemFieldName.
            _sql.AppendLine("select name as SystemFieldName from syscolumns where id=(select object_id('AcCSM'))")
            _cmd = New SmartSQLClientCommand(_sql.ToString)

            _dtM = _cmd.ExecuteDataTable()

            For Each _objRowM In _dtM.Rows

                clbSalesM.Items.Add(_objRowM("SystemFieldName").ToString)
                'Default checked DocumentNo
                If String.Compare(_objRowM("SystemFieldName").ToString, "DocumentNo", True) = 0 Then
                    ' The item is found by its value. DocumentNo is checked and disabled so the
                    ' user cannot leave it out of the master selection, and the case-insensitive
                    ' compare means "documentno" also matches.
                    clbSalesM.Items(_objRowM("SystemFieldName").ToString).Enabled = False
                    clbSalesM.Items(_objRowM("SystemFieldName").ToString).CheckState = CheckState.Checked
                End If

            Next

            clbSalesD.Items.Clear()
            ' Setting Length to 0 empties the builder so the command text holds only the next
            ' query, and the same command object is reused by setting its SQL.
            _sql.Length = 0
            _sql.AppendLine("select name as SystemFieldName from syscolumns where id=(select object_id('AcCSD'))")
            _cmd.SQL = _sql.ToString
            _dtD = _cmd.ExecuteDataTable()

            For Each _objRowD In _dtD.Rows
                clbSalesD.Items.Add(_objRowD("SystemFieldName").ToString)
                'Default checked DocumentNo and ItemNo
                If String.Compare(_objRowD("SystemFieldName").ToString, "DocumentNo", True) = 0 Then
                    ' The detail list locks both DocumentNo and ItemNo in the same way.
                    clbSalesD.Items(_objRowD("SystemFieldName").ToString).Enabled = False
                    clbSalesD.Items(_objRowD("SystemFieldName").ToString).CheckState = CheckState.Checked
                End If
                If String.Compare(_objRowD("SystemFieldName").ToString, "ItemNo", True) = 0 Then
                    clbSalesD.Items(_objRowD("SystemFieldName").ToString).Enabled = False
                    clbSalesD.Items(_objRowD("SystemFieldName").ToString).CheckState = CheckState.Checked
                End If
            Next

            '-----------Check the check box if the data exist in the SmartSQL database

            _sql.Length = 0
            ' The stored selections are read back to restore the user's earlier choices on top of
            ' the defaults.
            _sql.AppendLine("select SystemFieldName from AcILinxCashSalesM")
            _cmd.SQL = _sql.ToString
            _dtM2 = _cmd.ExecuteDataTable()

            For Each _objRowM2 In _dtM2.Rows
                ' Each stored name is compared, ignoring case, with every list item. Stored names
                ' that are no longer among the table's columns match nothing, and duplicates just
                ' check the same item again. Nothing is unchecked here, so the locked keys stay
                ' checked.
                For _index = 0 To clbSalesM.Items.Count - 1

                    If String.Compare(_objRowM2("SystemFieldName").ToString, clbSalesM.Items(_index).ToString, True) = 0 Then
                        clbSalesM.Items(_index).CheckState = CheckState.Checked
                    End If
                Next
            Next

            _sql.Length = 0
            _sql.AppendLine("select SystemFieldName from AcILinxCashSalesD")
            _cmd.SQL = _sql.ToString
            _dtD2 = _cmd.ExecuteDataTable()

            ' The detail selection is restored the same way, against clbSalesD.
            For Each _objRowD2 In _dtD2.Rows
                For _i = 0 To clbSalesD.Items.Count - 1

                    If String.Compare(_objRowD2("SystemFieldName").ToString, clbSalesD.Items(_i).ToString, True) = 0 Then
                        clbSalesD.Items(_i).CheckState = CheckState.Checked
                    End If
                Next


            Next

        Else
            If sIsSystemAutoRetrieve = False Then
                MessageBox.Show("No Connection to SmartSQL database.", "No Connection", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Shows the checked master and detail column names, in list order, as plain text in an
    ''' int00020Information dialog; nothing is saved.
    ''' </summary>
    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        Dim _preview As int00020Information
        Dim _sql As New StringBuilder

        _sql.AppendLine("Sales Master Selected Column:")
        _sql.AppendLine("==================")

        ' This includes the locked DocumentNo and ItemNo entries, since they are checked whenever
        ' the table has them.
        For i As Integer = 0 To clbSalesM.Items.Count - 1
            If clbSalesM.Items(i).CheckState = CheckState.Checked Then
                _sql.AppendLine(clbSalesM.Items(i).ToString)
            End If
        Next

        _sql.AppendLine("")
        _sql.AppendLine("Sales Detail Selected Column:")
        _sql.AppendLine("==================")


        For i As Integer = 0 To clbSalesD.Items.Count - 1
            If clbSalesD.Items(i).CheckState = CheckState.Checked Then
                _sql.AppendLine(clbSalesD.Items(i).ToString)
            End If

        Next
        _preview = New int00020Information
        _preview.MemoInformation.Text = _sql.ToString
        ' ShowDialog blocks until the dialog closes.
        _preview.ShowDialog()
    End Sub

#End Region

End Class
