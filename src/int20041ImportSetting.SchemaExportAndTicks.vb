' Builds the field-mapping grids for the stock size table and the three UD group tables, exports a
' grid's used fields to an Excel file, and turns each import section on or off from its checkbox.
' Each loader reads a table's columns from INFORMATION_SCHEMA and removes the form's excluded
' fields. It then flags required fields and can lay the saved column mapping from AcFileFormatM
' over the result before binding it to its grid. DoExportSchema takes whichever grid the export
' menu was opened on and copies its bound table. It keeps rows with IsUse='Y', turns the type
' columns into SQL type text and passes the result to DoExportTemplate.
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports FlexCel.Core
Imports FlexCel.Render
Imports FlexCel.Report
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Microsoft.Office.Interop

Partial Public Class int20041ImportSetting
    Inherits DevExpress.XtraEditors.XtraForm

#Region "UDField Declaration"
    ''' <summary>
    ''' Builds the AcStockSize mapping table and binds it to grdSize. Each row holds a field name,
    ''' 'Y'/'N' flags in IsRequired and IsUse, the spreadsheet column in FileFieldColumn and the SQL
    ''' type parts. Passing True for IsLoadSchemaOnly leaves the saved format unread, so every row
    ''' keeps its defaults. Any failure shows a message and closes the form.
    ''' </summary>
    Private Sub LoadStockSizeSchema(ByVal IsLoadSchemaOnly As Boolean)
        Try
            Dim ErrMsgList As New SmartAcc.ErrMsgList()
            ' Returns one row per column of AcStockSize. The literal columns start every row as
            ' not required, not used and unmapped ('N', 'N', '').
            Dim SC As New SmartAcc.Controller.SmartCommand("Select COLUMN_NAME As FileFieldName,'N' As IsRequired,'N' As IsUse,'' As FileFieldColumn,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,NUMERIC_PRECISION,NUMERIC_SCALE From INFORMATION_SCHEMA.COLUMNS Where TABLE_NAME='AcStockSize'")
            Dim StockSizeSchema As DataTable = SC.ExecuteDataTable(ErrMsgList)

            ' The command reports problems through ErrMsgList instead of throwing, so an error is
            ' raised here to reach the catch block, which closes the form.
            If ErrMsgList.Count > 0 Then
                Throw New Exception("Error")
            Else
                ' Removes any length limit the column may have taken from the empty literal, so a
                ' mapped column name of any length can be stored later.
                StockSizeSchema.Columns("FileFieldColumn").MaxLength = -1
                For Each ExcludeFieldName As String In StockSizeExcludeField
                    Dim DelRows() As DataRow = StockSizeSchema.Select("FileFieldName='" & ExcludeFieldName & "'")
                    If DelRows.Length > 0 Then
                        For Each DelRow As DataRow In DelRows
                            'USE BEGINEDIT-ENDEDIT
                            DelRow.BeginEdit()
                            ' Delete marks the row Deleted instead of removing it.
                            ' DataTable.Select and the bound grid's default view skip deleted
                            ' rows, so excluded fields disappear from the grid and from later
                            ' lookups.
                            DelRow.Delete()
                            DelRow.EndEdit()
                        Next
                    End If
                Next
                ' Required fields are marked after exclusion, so a field in both lists stays
                ' deleted, because Select no longer returns it. Required fields are also forced
                ' into use.
                For Each RequiredField As String In StockSizeRequiredField
                    Dim RequiredRows() As DataRow = StockSizeSchema.Select("FileFieldName='" & RequiredField & "'")
                    If RequiredRows.Length > 0 Then
                        For Each RequiredRecord As DataRow In RequiredRows
                            RequiredRecord.BeginEdit()
                            RequiredRecord.Item("IsRequired") = "Y"
                            RequiredRecord.Item("IsUse") = "Y"
                            RequiredRecord.EndEdit()
                        Next
                    End If
                Next

                ' Overlays the saved mapping for StockSizeFormatMID. If no AcFileFormatM row
                ' matches, the defaults stay and txtImportSizeFileName is left unchanged.
                If IsLoadSchemaOnly = False Then
                    Dim SC3 As New SmartAcc.Controller.SmartCommand("Select * From AcFileFormatM Where AcFileFormatMID=@AcFileFormatMID#s")
                    SC3.SetParameter("AcFileFormatMID", Me.StockSizeFormatMID, True)
                    Dim StockSizeMainTable As DataTable = SC3.ExecuteDataTable(ErrMsgList)
                    If StockSizeMainTable.Rows.Count > 0 Then
                        Dim KeyFieldsList As String = StockSizeMainTable.Rows(0)("KeyFields").ToString()
                        If KeyFieldsList <> String.Empty Then
                            ' KeyFields holds comma-separated "FieldName;Column" pairs. For
                            ' example, "SizeCode;A,SizeDesc;B" sets FileFieldColumn to A on the
                            ' SizeCode row and to B on SizeDesc, and marks both as used. A pair
                            ' without ';' has no index 1, so the exception goes to the catch
                            ' block, which closes the form.
                            Dim KeyFieldArr As String() = KeyFieldsList.Split(","c)
                            For Each KeyField As String In KeyFieldArr
                                Dim SplitKeyFieldArr As String() = KeyField.Split(";"c)
                                ' A saved name that matches no current row, because it was
                                ' excluded or is not in the table, is passed over without any
                                ' change.
                                Dim DtRows() As DataRow = StockSizeSchema.Select("FileFieldName='" & SplitKeyFieldArr(0).ToString() & "'")
                                If DtRows.Length > 0 Then
                                    For Each Str As DataRow In DtRows
                                        ' These assignments are not wrapped in BeginEdit, so each
                                        ' one is applied to the row straight away.
                                        Str("FileFieldColumn") = SplitKeyFieldArr(1).ToString()
                                        Str("IsUse") = "Y"
                                    Next
                                End If
                            Next
                        End If

                        txtImportSizeFileName.Text = StockSizeMainTable.Rows(0)("FormatFileName").ToString()
                    End If
                End If

                ' The grid is bound only after every edit, so it first shows the finished mapping.
                grdSize.DataSource = StockSizeSchema
                ' Clears the selection so that no row starts out selected.
                gvSize.ClearSelection()
            End If
        Catch ex As Exception
            ' The same message covers query errors and parsing errors. Closing the form means the
            ' import settings cannot be edited while a schema has failed to load.
            MessageBox.Show("Error loading Stock Size schema, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as LoadStockSizeSchema for AcStockUDGroup1. It uses the UD group 1
    ''' exclude and required lists and StockUDGroup1FormatMID, and binds the result to grdUDGroup1.
    ''' </summary>
    Private Sub LoadStockUDGroup1Schema(ByVal IsLoadSchemaOnly As Boolean)
        Try
            Dim ErrMsgList As New SmartAcc.ErrMsgList()
            Dim SC As New SmartAcc.Controller.SmartCommand("Select COLUMN_NAME As FileFieldName,'N' As IsRequired,'N' As IsUse,'' As FileFieldColumn,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,NUMERIC_PRECISION,NUMERIC_SCALE From INFORMATION_SCHEMA.COLUMNS Where TABLE_NAME='AcStockUDGroup1'")
            Dim StockUDGroup1Schema As DataTable = SC.ExecuteDataTable(ErrMsgList)

            If ErrMsgList.Count > 0 Then
                Throw New Exception("Error")
            Else
                StockUDGroup1Schema.Columns("FileFieldColumn").MaxLength = -1
                ' Excluded rows are marked Deleted, which hides them from Select and from the grid
                ' without removing them from the table.
                For Each ExcludeFieldName As String In StockUDGroup1ExcludeField
                    Dim DelRows() As DataRow = StockUDGroup1Schema.Select("FileFieldName='" & ExcludeFieldName & "'")
                    If DelRows.Length > 0 Then
                        For Each DelRow As DataRow In DelRows
                            'USE BEGINEDIT-ENDEDIT
                            DelRow.BeginEdit()
                            DelRow.Delete()
                            DelRow.EndEdit()
                        Next
                    End If
                Next
                ' Runs after exclusion, so only fields that are still present can be flagged as
                ' required and in use.
                For Each RequiredField As String In StockUDGroup1RequiredField
                    Dim RequiredRows() As DataRow = StockUDGroup1Schema.Select("FileFieldName='" & RequiredField & "'")
                    If RequiredRows.Length > 0 Then
                        For Each RequiredRecord As DataRow In RequiredRows
                            RequiredRecord.BeginEdit()
                            RequiredRecord.Item("IsRequired") = "Y"
                            RequiredRecord.Item("IsUse") = "Y"
                            RequiredRecord.EndEdit()
                        Next
                    End If
                Next

                If IsLoadSchemaOnly = False Then
                    Dim SC3 As New SmartAcc.Controller.SmartCommand("Select * From AcFileFormatM Where AcFileFormatMID=@AcFileFormatMID#s")
                    SC3.SetParameter("AcFileFormatMID", Me.StockUDGroup1FormatMID, True)
                    Dim StockUDGroup1MainTable As DataTable = SC3.ExecuteDataTable(ErrMsgList)
                    If StockUDGroup1MainTable.Rows.Count > 0 Then
                        Dim KeyFieldsList As String = StockUDGroup1MainTable.Rows(0)("KeyFields").ToString()
                        If KeyFieldsList <> String.Empty Then
                            ' Each "FieldName;Column" pair maps one field to a spreadsheet column
                            ' and marks it as used.
                            Dim KeyFieldArr As String() = KeyFieldsList.Split(","c)
                            For Each KeyField As String In KeyFieldArr
                                Dim SplitKeyFieldArr As String() = KeyField.Split(";"c)
                                Dim DtRows() As DataRow = StockUDGroup1Schema.Select("FileFieldName='" & SplitKeyFieldArr(0).ToString() & "'")
                                If DtRows.Length > 0 Then
                                    For Each Str As DataRow In DtRows
                                        Str("FileFieldColumn") = SplitKeyFieldArr(1).ToString()
                                        Str("IsUse") = "Y"
                                    Next
                                End If
                            Next
                        End If

                        ' Shows the saved format's file name only when a format row exists.
                        txtImportUDGroup1FileName.Text = StockUDGroup1MainTable.Rows(0)("FormatFileName").ToString()
                    End If
                End If

                grdUDGroup1.DataSource = StockUDGroup1Schema
                gvUDGroup1.ClearSelection()
            End If
        Catch ex As Exception
            MessageBox.Show("Error loading Stock UD Group 1 schema, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as LoadStockSizeSchema for AcStockUDGroup2, with that group's lists
    ''' and StockUDGroup2FormatMID, and binds the result to grdUDGroup2.
    ''' </summary>
    Private Sub LoadStockUDGroup2Schema(ByVal IsLoadSchemaOnly As Boolean)
        Try
            Dim ErrMsgList As New SmartAcc.ErrMsgList()
            Dim SC As New SmartAcc.Controller.SmartCommand("Select COLUMN_NAME As FileFieldName,'N' As IsRequired,'N' As IsUse,'' As FileFieldColumn,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,NUMERIC_PRECISION,NUMERIC_SCALE From INFORMATION_SCHEMA.COLUMNS Where TABLE_NAME='AcStockUDGroup2'")
            Dim StockUDGroup2Schema As DataTable = SC.ExecuteDataTable(ErrMsgList)

            If ErrMsgList.Count > 0 Then
                Throw New Exception("Error")
            Else
                StockUDGroup2Schema.Columns("FileFieldColumn").MaxLength = -1
                ' Deleting, instead of removing, keeps the rows in the table but out of Select
                ' results and out of the grid.
                For Each ExcludeFieldName As String In StockUDGroup2ExcludeField
                    Dim DelRows() As DataRow = StockUDGroup2Schema.Select("FileFieldName='" & ExcludeFieldName & "'")
                    If DelRows.Length > 0 Then
                        For Each DelRow As DataRow In DelRows
                            'USE BEGINEDIT-ENDEDIT
                            DelRow.BeginEdit()
                            DelRow.Delete()
                            DelRow.EndEdit()
                        Next
                    End If
                Next
                For Each RequiredField As String In StockUDGroup2RequiredField
                    Dim RequiredRows() As DataRow = StockUDGroup2Schema.Select("FileFieldName='" & RequiredField & "'")
                    If RequiredRows.Length > 0 Then
                        For Each RequiredRecord As DataRow In RequiredRows
                            RequiredRecord.BeginEdit()
                            RequiredRecord.Item("IsRequired") = "Y"
                            RequiredRecord.Item("IsUse") = "Y"
                            RequiredRecord.EndEdit()
                        Next
                    End If
                Next

                If IsLoadSchemaOnly = False Then
                    Dim SC3 As New SmartAcc.Controller.SmartCommand("Select * From AcFileFormatM Where AcFileFormatMID=@AcFileFormatMID#s")
                    SC3.SetParameter("AcFileFormatMID", Me.StockUDGroup2FormatMID, True)
                    Dim StockUDGroup2MainTable As DataTable = SC3.ExecuteDataTable(ErrMsgList)
                    If StockUDGroup2MainTable.Rows.Count > 0 Then
                        Dim KeyFieldsList As String = StockUDGroup2MainTable.Rows(0)("KeyFields").ToString()
                        If KeyFieldsList <> String.Empty Then
                            ' The saved KeyFields pairs are split on ',' and then on ';' into a
                            ' field name and a column.
                            Dim KeyFieldArr As String() = KeyFieldsList.Split(","c)
                            For Each KeyField As String In KeyFieldArr
                                Dim SplitKeyFieldArr As String() = KeyField.Split(";"c)
                                Dim DtRows() As DataRow = StockUDGroup2Schema.Select("FileFieldName='" & SplitKeyFieldArr(0).ToString() & "'")
                                If DtRows.Length > 0 Then
                                    For Each Str As DataRow In DtRows
                                        Str("FileFieldColumn") = SplitKeyFieldArr(1).ToString()
                                        Str("IsUse") = "Y"
                                    Next
                                End If
                            Next
                        End If

                        txtImportUDGroup2FileName.Text = StockUDGroup2MainTable.Rows(0)("FormatFileName").ToString()
                    End If
                End If

                ' Binding after the overlay means the grid shows the saved mapping straight away.
                grdUDGroup2.DataSource = StockUDGroup2Schema
                gvUDGroup2.ClearSelection()
            End If
        Catch ex As Exception
            MessageBox.Show("Error loading Stock UD Group 2 schema, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as LoadStockSizeSchema for AcStockUDGroup3, with that group's lists
    ''' and StockUDGroup3FormatMID, and binds the result to grdUDGroup3.
    ''' </summary>
    Private Sub LoadStockUDGroup3Schema(ByVal IsLoadSchemaOnly As Boolean)
        Try
            Dim ErrMsgList As New SmartAcc.ErrMsgList()
            Dim SC As New SmartAcc.Controller.SmartCommand("Select COLUMN_NAME As FileFieldName,'N' As IsRequired,'N' As IsUse,'' As FileFieldColumn,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,NUMERIC_PRECISION,NUMERIC_SCALE From INFORMATION_SCHEMA.COLUMNS Where TABLE_NAME='AcStockUDGroup3'")
            Dim StockUDGroup3Schema As DataTable = SC.ExecuteDataTable(ErrMsgList)

            If ErrMsgList.Count > 0 Then
                Throw New Exception("Error")
            Else
                StockUDGroup3Schema.Columns("FileFieldColumn").MaxLength = -1
                For Each ExcludeFieldName As String In StockUDGroup3ExcludeField
                    Dim DelRows() As DataRow = StockUDGroup3Schema.Select("FileFieldName='" & ExcludeFieldName & "'")
                    If DelRows.Length > 0 Then
                        For Each DelRow As DataRow In DelRows
                            'USE BEGINEDIT-ENDEDIT
                            DelRow.BeginEdit()
                            DelRow.Delete()
                            DelRow.EndEdit()
                        Next
                    End If
                Next
                ' A field in both the exclude and the required lists stays hidden, because Select
                ' no longer returns deleted rows.
                For Each RequiredField As String In StockUDGroup3RequiredField
                    Dim RequiredRows() As DataRow = StockUDGroup3Schema.Select("FileFieldName='" & RequiredField & "'")
                    If RequiredRows.Length > 0 Then
                        For Each RequiredRecord As DataRow In RequiredRows
                            RequiredRecord.BeginEdit()
                            RequiredRecord.Item("IsRequired") = "Y"
                            RequiredRecord.Item("IsUse") = "Y"
                            RequiredRecord.EndEdit()
                        Next
                    End If
                Next

                If IsLoadSchemaOnly = False Then
                    Dim SC3 As New SmartAcc.Controller.SmartCommand("Select * From AcFileFormatM Where AcFileFormatMID=@AcFileFormatMID#s")
                    SC3.SetParameter("AcFileFormatMID", Me.StockUDGroup3FormatMID, True)
                    Dim StockUDGroup3MainTable As DataTable = SC3.ExecuteDataTable(ErrMsgList)
                    If StockUDGroup3MainTable.Rows.Count > 0 Then
                        Dim KeyFieldsList As String = StockUDGroup3MainTable.Rows(0)("KeyFields").ToString()
                        If KeyFieldsList <> String.Empty Then
                            Dim KeyFieldArr As String() = KeyFieldsList.Split(","c)
                            For Each KeyField As String In KeyFieldArr
                                ' A pair with no ';' fails at index 1, and the catch block then
                                ' closes the form.
                                Dim SplitKeyFieldArr As String() = KeyField.Split(";"c)
                                Dim DtRows() As DataRow = StockUDGroup3Schema.Select("FileFieldName='" & SplitKeyFieldArr(0).ToString() & "'")
                                If DtRows.Length > 0 Then
                                    For Each Str As DataRow In DtRows
                                        Str("FileFieldColumn") = SplitKeyFieldArr(1).ToString()
                                        Str("IsUse") = "Y"
                                    Next
                                End If
                            Next
                        End If

                        txtImportUDGroup3FileName.Text = StockUDGroup3MainTable.Rows(0)("FormatFileName").ToString()
                    End If
                End If

                grdUDGroup3.DataSource = StockUDGroup3Schema
                gvUDGroup3.ClearSelection()
            End If
        Catch ex As Exception
            ' Any failure while loading this group ends the form after the message.
            MessageBox.Show("Error loading Stock UD Group 3 schema, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub
#End Region

#Region "Form Function"

    Private Sub mniExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mniExport.Click
        ' SourceControl is the control the context menu was opened on, so this one menu item can
        ' export whichever grid was right-clicked.
        DoExportSchema(mnuExport.SourceControl)
    End Sub

    ''' <summary>
    ''' Exports the used rows of a mapping grid to a workbook. Only the field name, spreadsheet
    ''' column and readable SQL type are written. Cancelling the dialog writes nothing.
    ''' </summary>
    Private Sub DoExportSchema(ByVal GrdControl As GridControl)
        Try
            Using FileExport As New SaveFileDialog
                Dim iDataType As String
                ' Relies on the grid being bound directly to a DataTable, as the loaders do.
                Dim dtToExport As DataTable = CType(GrdControl.DataSource, DataTable)
                ' Works on a copy so that rewriting DATA_TYPE does not change the table shown in
                ' the grid. The copy keeps row states, so excluded rows stay deleted.
                Dim dtTable As DataTable = dtToExport.Copy()
                Dim DvToExport As New DataView(dtTable)
                ' The view's default row state filter also leaves out deleted rows, so only
                ' current rows with IsUse='Y' are exported.
                DvToExport.RowFilter = "IsUse='Y'"
                For Each rd As DataRowView In DvToExport
                    iDataType = rd("DATA_TYPE").ToString()
                    If iDataType = "nvarchar" Then
                        ' SQL Server reports -1 as the length for nvarchar(max), which gives
                        ' "nvarchar(MAX)". A length of 50 gives "nvarchar(50)".
                        If rd("CHARACTER_MAXIMUM_LENGTH") < 1 Then
                            rd("DATA_TYPE") = "nvarchar(MAX)"
                        Else
                            rd("DATA_TYPE") = "nvarchar(" & rd("CHARACTER_MAXIMUM_LENGTH").ToString() & ")"
                        End If
                    ElseIf iDataType = "int" Then
                        ' int and datetime carry no size, so they keep their plain names, as does
                        ' any other type in the final branch.
                        rd("DATA_TYPE") = "int"
                    ElseIf iDataType = "numeric" Then
                        ' Precision 18 and scale 2 give "numeric(18,2)".
                        rd("DATA_TYPE") = "numeric(" & rd("NUMERIC_PRECISION").ToString() & "," & rd("NUMERIC_SCALE").ToString() & ")"
                    ElseIf iDataType = "datetime" Then
                        rd("DATA_TYPE") = "datetime"
                    Else
                        rd("DATA_TYPE") = rd("DATA_TYPE").ToString()
                    End If
                Next
                ' ToTable materialises only the rows that pass the filter, which gives a
                ' standalone table to reshape.
                Dim newTable As DataTable = DvToExport.ToTable()
                newTable.Columns("FileFieldName").Caption = "System Field Name"
                newTable.Columns("FileFieldColumn").Caption = "Excel Field Name"
                newTable.Columns("DATA_TYPE").Caption = "Data Type"

                ' For tables built by the loaders, these removals leave three columns:
                ' FileFieldName, FileFieldColumn and DATA_TYPE.
                newTable.Columns.Remove("IsRequired")
                newTable.Columns.Remove("IsUse")
                newTable.Columns.Remove("CHARACTER_MAXIMUM_LENGTH")
                newTable.Columns.Remove("NUMERIC_PRECISION")
                newTable.Columns.Remove("NUMERIC_SCALE")

                FileExport.DefaultExt = "xlsx"
                ' Filter index 1 is selected by default, so the dialog offers .xlsx first.
                FileExport.Filter = "Excel File |*.xlsx|Excel File (xls) |*.xls"
                FileExport.CheckPathExists = True

                ' The suggested file name comes from the grid's control name. A grid not listed
                ' here gets an empty suggestion.
                Dim iValId As String = GrdControl.Name.ToString()
                If iValId = "grdStock" Then
                    FileExport.FileName = "Stock Master Schema"
                ElseIf iValId = "grdStockLocation" Then
                    FileExport.FileName = "Stock POS Price Schema"
                ElseIf iValId = "grdBrand" Then
                    FileExport.FileName = "Stock Brand Schema"
                ElseIf iValId = "grdGroup" Then
                    FileExport.FileName = "Stock Group Schema"
                ElseIf iValId = "grdCategory" Then
                    FileExport.FileName = "Stock Category Schema"
                ElseIf iValId = "grdColor" Then
                    FileExport.FileName = "Stock Color Schema"
                ElseIf iValId = "grdSize" Then
                    FileExport.FileName = "Stock Size Schema"
                ElseIf iValId = "grdUDGroup1" Then
                    FileExport.FileName = "Stock UD Group 1 Schema"
                ElseIf iValId = "grdUDGroup2" Then
                    FileExport.FileName = "Stock UD Group 2 Schema"
                ElseIf iValId = "grdUDGroup3" Then
                    FileExport.FileName = "Stock UD Group 3 Schema"
                Else
                    FileExport.FileName = ""
                End If

                FileExport.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                If FileExport.ShowDialog() = DialogResult.OK _
                Then
                    ' SaveFileDialog prompts before overwriting by default, so the user has
                    ' already agreed before an existing file is deleted here ahead of the new
                    ' export.
                    If FileExport.OverwritePrompt = True Then
                        If IO.File.Exists(FileExport.FileName) = True _
                        Then
                            IO.File.Delete(FileExport.FileName)
                        End If
                    End If

                    ' Success is reported only when the file exists after DoExportTemplate
                    ' returns. If nothing was written, no message appears.
                    DoExportTemplate(newTable, FileExport.FileName)
                    If IO.File.Exists(FileExport.FileName) Then MessageBox.Show("File Exported.", "Export Schema", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End Using

        Catch ex As Exception
            ' Includes the full exception text, with its stack trace, in the message.
            MessageBox.Show("Error exporting table schema, please retry." & vbCrLf & ex.ToString(), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "EnableDisableControl"
    ''' <summary>
    ''' Unchecked and indeterminate states both disable the group control, because only
    ''' CheckState.Checked enables it.
    ''' </summary>
    Private Sub chkIsPOSPrice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsPOSPrice.CheckedChanged
        If chkIsPOSPrice.CheckState = CheckState.Checked Then
            gcStockPOSPrice.Enabled = True
        Else
            gcStockPOSPrice.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enables the brand section only while its checkbox is checked.
    ''' </summary>
    Private Sub chkIsBrand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsBrand.CheckedChanged
        If chkIsBrand.CheckState = CheckState.Checked Then
            gcBrand.Enabled = True
        Else
            gcBrand.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enables the group section only while its checkbox is checked.
    ''' </summary>
    Private Sub chkIsGroup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsGroup.CheckedChanged
        If chkIsGroup.CheckState = CheckState.Checked Then
            gcGroup.Enabled = True
        Else
            gcGroup.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enables the category section only while its checkbox is checked.
    ''' </summary>
    Private Sub chkIsCategory_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsCategory.CheckedChanged
        If chkIsCategory.CheckState = CheckState.Checked Then
            gcCategory.Enabled = True
        Else
            gcCategory.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enables the color section only while its checkbox is checked.
    ''' </summary>
    Private Sub chkIsColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsColor.CheckedChanged
        If chkIsColor.CheckState = CheckState.Checked Then
            gcColor.Enabled = True
        Else
            gcColor.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enables the size section only while its checkbox is checked.
    ''' </summary>
    Private Sub chkIsSize_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsSize.CheckedChanged
        If chkIsSize.CheckState = CheckState.Checked Then
            gcSize.Enabled = True
        Else
            gcSize.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enables UD group 1 only while its checkbox is checked, and any other state disables it.
    ''' </summary>
    Private Sub chkIsUDGroup1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsUDGroup1.CheckedChanged
        If chkIsUDGroup1.CheckState = CheckState.Checked Then
            gcUDGroup1.Enabled = True
        Else
            gcUDGroup1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enables UD group 2 only while its checkbox is checked, and any other state disables it.
    ''' </summary>
    Private Sub chkIsUDGroup2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsUDGroup2.CheckedChanged
        If chkIsUDGroup2.CheckState = CheckState.Checked Then
            gcUDGroup2.Enabled = True
        Else
            gcUDGroup2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enables UD group 3 only while its checkbox is checked, and any other state disables it.
    ''' </summary>
    Private Sub chkIsUDGroup3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsUDGroup3.CheckedChanged
        If chkIsUDGroup3.CheckState = CheckState.Checked Then
            gcUDGroup3.Enabled = True
        Else
            gcUDGroup3.Enabled = False
        End If
    End Sub

#End Region

End Class
