' Turns the column metadata of six stock tables (AcStockCompany, AcStockLocation, AcStockBrand,
' AcStockGroup, AcStockCategory, AcStockColor) into mapping grids on this form, with one loader
' per table. Each loader reads the table's columns from INFORMATION_SCHEMA.COLUMNS, deletes the
' names in that table's exclude list, and marks the names in its required list as required and
' used. Unless only the bare schema is wanted, it then overlays the saved mapping and file name
' from the AcFileFormatM row whose ID the form holds for that table. The result is bound to that
' table's grid, and any exception shows a message and closes the whole form.
Imports SmartAccLibrary.ObjectClass

Partial Public Class int20041ImportSetting
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Load Schema"
    ''' <summary>
    ''' Fills grdStock from the AcStockCompany columns. With IsLoadSchemaOnly True the grid shows
    ''' only defaults plus the required flags; with False the saved format identified by
    ''' StockMasterFormatMID is layered on top and txtImportStockFileName receives its file name.
    ''' </summary>
    Private Sub LoadStockSchema(ByVal IsLoadSchemaOnly As Boolean)
        Try
            Dim Err As New SmartAccErrMsgList
            ' Each returned row describes one column: FileFieldName is the column name, IsRequired
            ' and IsUse start as 'N', FileFieldColumn starts empty, and the data type, length,
            ' precision and scale are carried along from the metadata view.
            Dim sComm As New SmartCommand("Select COLUMN_NAME As FileFieldName,'N' As IsRequired,'N' As IsUse,'' As FileFieldColumn,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,NUMERIC_PRECISION,NUMERIC_SCALE From INFORMATION_SCHEMA.COLUMNS Where TABLE_NAME='AcStockCompany'")
            Dim DT As DataTable = sComm.ExecuteDataTable(Err)
            ' Errors are collected in Err rather than raised, so a non-empty list is turned into
            ' an exception here to reach the catch block.
            If Err.Count > 0 Then Throw New Exception("Error")
            ' Lifts any length limit the empty-string literal gave this column (-1 means
            ' unlimited), so the mapped values written into it later are not rejected for length.
            DT.Columns("FileFieldColumn").MaxLength = -1

            ' Exclusion runs before the required pass. Deleted rows no longer appear in later
            ' Select results, so a name in both lists ends up removed rather than required. A name
            ' with no matching column is skipped.
            For Each Str As String In StockExcludeField
                Dim Rows() As DataRow = DT.Select("FileFieldName='" & Str & "'")
                If Rows.Length > 0 Then
                    For Each Row As DataRow In Rows
                        ' BeginEdit and EndEdit bracket the Delete; the row leaves the table's
                        ' current rows and therefore never reaches the bound grid.
                        Row.BeginEdit()
                        Row.Delete()
                        Row.EndEdit()
                    Next
                End If
            Next
            ' Required fields also get IsUse 'Y', so a required column starts out selected for
            ' import.
            For Each Str As String In StockRequiredField
                Dim Rows() As DataRow = DT.Select("FileFieldName='" & Str & "'")
                If Rows.Length > 0 Then
                    For Each Row As DataRow In Rows
                        Row.BeginEdit()
                        Row("IsRequired") = "Y"
                        Row("IsUse") = "Y"
                        Row.EndEdit()
                    Next
                End If
            Next

            ' The saved-format overlay is skipped when only the bare schema is wanted. If no
            ' AcFileFormatM row matches, the grid keeps its defaults and the file-name box is left
            ' as it was.
            If IsLoadSchemaOnly = False Then
                Dim FormatComm As New SmartCommand("Select * From AcFileFormatM Where AcFileFormatMID=@AcFileFormatMID#s")
                FormatComm.SetParameter("AcFileFormatMID", StockMasterFormatMID, True)
                Dim FormatDT As DataTable = FormatComm.ExecuteDataTable(Err)
                If FormatDT.Rows.Count > 0 Then
                    ' KeyFields holds comma-separated entries of the form Name;Column. For example
                    ' "Code;A,Name;C" sets FileFieldColumn to "A" on the Code row and "C" on the
                    ' Name row, and marks both rows used.
                    Dim KeyFields As String = FormatDT.Rows(0)("KeyFields").ToString
                    ' An empty KeyFields, including a database null (ToString turns DBNull into an
                    ' empty string), leaves every row with its defaults.
                    If KeyFields <> String.Empty Then
                        Dim SplitKeyField() As String = KeyFields.Split(",")
                        For Each KeyStr As String In SplitKeyField
                            ' An entry without a semicolon has no second part, so indexing
                            ' SplitKeyStr(1) throws and the catch block closes the form. A name
                            ' that matches no column is ignored.
                            Dim SplitKeyStr() As String = KeyStr.Split(";")
                            Dim Rows() As DataRow = DT.Select("FileFieldName='" & SplitKeyStr(0).ToString & "'")
                            If Rows.Length > 0 Then
                                For Each Row As DataRow In Rows
                                    ' This overlay runs after the required pass, so a saved
                                    ' mapping can mark further columns used but never clears a
                                    ' required flag. Excluded names find no row and are dropped.
                                    Row("FileFieldColumn") = SplitKeyStr(1).ToString
                                    Row("IsUse") = "Y"
                                Next
                            End If
                        Next
                    End If
                    ' The saved file name is shown even when KeyFields is empty.
                    txtImportStockFileName.Text = FormatDT.Rows(0)("FormatFileName").ToString
                End If
            End If

            ' Binding comes last, after every edit, so the grid opens with the final defaults and
            ' overlay already applied.
            grdStock.DataSource = DT
            ' Leaves the grid with no row selected after the new data source is set.
            gvStock.ClearSelection()
        Catch ex As Exception
            ' Any failure above, including the format query or a malformed key entry, ends here
            ' and closes the entire form.
            MessageBox.Show("Error loading Stock Master schema, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as LoadStockSchema, applied to the AcStockLocation columns with the StockPOSPrice
    ''' exclude and required lists and StockPOSPriceFormatMID, filling grdStockLocation and
    ''' txtImportStockPOSPriceFileName.
    ''' </summary>
    Private Sub LoadStockPOSPriceSchema(ByVal IsLoadSchemaOnly As Boolean)
        Try
            Dim Err As New SmartAccErrMsgList
            Dim sComm As New SmartCommand("Select COLUMN_NAME As FileFieldName,'N' As IsRequired,'N' As IsUse,'' As FileFieldColumn,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,NUMERIC_PRECISION,NUMERIC_SCALE From INFORMATION_SCHEMA.COLUMNS Where TABLE_NAME='AcStockLocation'")
            Dim DT As DataTable = sComm.ExecuteDataTable(Err)
            ' A non-empty error list becomes an exception so the catch block reports it and closes
            ' the form.
            If Err.Count > 0 Then Throw New Exception("Error")
            DT.Columns("FileFieldColumn").MaxLength = -1

            ' Exclusion again precedes the required pass, so a name in both lists is removed, not
            ' flagged.
            For Each Str As String In StockPOSPriceExcludeField
                Dim Rows() As DataRow = DT.Select("FileFieldName='" & Str & "'")
                If Rows.Length > 0 Then
                    For Each Row As DataRow In Rows
                        Row.BeginEdit()
                        Row.Delete()
                        Row.EndEdit()
                    Next
                End If
            Next
            ' Required columns are flagged and preselected; names missing from the table are
            ' ignored.
            For Each Str As String In StockPOSPriceRequiredField
                Dim Rows() As DataRow = DT.Select("FileFieldName='" & Str & "'")
                If Rows.Length > 0 Then
                    For Each Row As DataRow In Rows
                        Row.BeginEdit()
                        Row("IsRequired") = "Y"
                        Row("IsUse") = "Y"
                        Row.EndEdit()
                    Next
                End If
            Next

            ' With no matching format row, the grid keeps its defaults and
            ' txtImportStockPOSPriceFileName is untouched.
            If IsLoadSchemaOnly = False Then
                Dim FormatComm As New SmartCommand("Select * From AcFileFormatM Where AcFileFormatMID=@AcFileFormatMID#s")
                FormatComm.SetParameter("AcFileFormatMID", StockPOSPriceFormatMID, True)
                Dim FormatDT As DataTable = FormatComm.ExecuteDataTable(Err)
                If FormatDT.Rows.Count > 0 Then
                    Dim KeyFields As String = FormatDT.Rows(0)("KeyFields").ToString
                    If KeyFields <> String.Empty Then
                        Dim SplitKeyField() As String = KeyFields.Split(",")
                        For Each KeyStr As String In SplitKeyField
                            ' Each Name;Column pair is split on ',' then ';'; a pair lacking ';'
                            ' throws and closes the form.
                            Dim SplitKeyStr() As String = KeyStr.Split(";")
                            Dim Rows() As DataRow = DT.Select("FileFieldName='" & SplitKeyStr(0).ToString & "'")
                            If Rows.Length > 0 Then
                                For Each Row As DataRow In Rows
                                    Row("FileFieldColumn") = SplitKeyStr(1).ToString
                                    Row("IsUse") = "Y"
                                Next
                            End If
                        Next
                    End If
                    txtImportStockPOSPriceFileName.Text = FormatDT.Rows(0)("FormatFileName").ToString
                End If
            End If

            ' The location grid is bound only once all deletions, flags and mappings are in place.
            grdStockLocation.DataSource = DT
            gvStockLocation.ClearSelection()
        Catch ex As Exception
            MessageBox.Show("Error loading Stock POS Price schema, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as LoadStockSchema for the AcStockBrand columns, using the StockBrand lists and
    ''' StockBrandFormatMID and filling grdBrand and txtImportBrandFileName.
    ''' </summary>
    Private Sub LoadStockBrandSchema(ByVal IsLoadSchemaOnly As Boolean)
        Try
            Dim Err As New SmartAccErrMsgList
            Dim sComm As New SmartCommand("Select COLUMN_NAME As FileFieldName,'N' As IsRequired,'N' As IsUse,'' As FileFieldColumn,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,NUMERIC_PRECISION,NUMERIC_SCALE From INFORMATION_SCHEMA.COLUMNS Where TABLE_NAME='AcStockBrand'")
            Dim DT As DataTable = sComm.ExecuteDataTable(Err)
            If Err.Count > 0 Then Throw New Exception("Error")
            ' Removes the length limit so mapped values of any length fit into FileFieldColumn.
            DT.Columns("FileFieldColumn").MaxLength = -1

            ' Brand exclusions are removed first so the required and key passes cannot revive
            ' them.
            For Each Str As String In StockBrandExcludeField
                Dim Rows() As DataRow = DT.Select("FileFieldName='" & Str & "'")
                If Rows.Length > 0 Then
                    For Each Row As DataRow In Rows
                        Row.BeginEdit()
                        Row.Delete()
                        Row.EndEdit()
                    Next
                End If
            Next
            For Each Str As String In StockBrandRequiredField
                Dim Rows() As DataRow = DT.Select("FileFieldName='" & Str & "'")
                If Rows.Length > 0 Then
                    For Each Row As DataRow In Rows
                        Row.BeginEdit()
                        Row("IsRequired") = "Y"
                        Row("IsUse") = "Y"
                        Row.EndEdit()
                    Next
                End If
            Next

            ' The saved brand format is read only when IsLoadSchemaOnly is False.
            If IsLoadSchemaOnly = False Then
                Dim FormatComm As New SmartCommand("Select * From AcFileFormatM Where AcFileFormatMID=@AcFileFormatMID#s")
                FormatComm.SetParameter("AcFileFormatMID", StockBrandFormatMID, True)
                Dim FormatDT As DataTable = FormatComm.ExecuteDataTable(Err)
                If FormatDT.Rows.Count > 0 Then
                    Dim KeyFields As String = FormatDT.Rows(0)("KeyFields").ToString
                    If KeyFields <> String.Empty Then
                        Dim SplitKeyField() As String = KeyFields.Split(",")
                        For Each KeyStr As String In SplitKeyField
                            Dim SplitKeyStr() As String = KeyStr.Split(";")
                            Dim Rows() As DataRow = DT.Select("FileFieldName='" & SplitKeyStr(0).ToString & "'")
                            If Rows.Length > 0 Then
                                For Each Row As DataRow In Rows
                                    ' A saved mapping overrides the empty default and marks the
                                    ' column used, on top of any required flag.
                                    Row("FileFieldColumn") = SplitKeyStr(1).ToString
                                    Row("IsUse") = "Y"
                                Next
                            End If
                        Next
                    End If
                    txtImportBrandFileName.Text = FormatDT.Rows(0)("FormatFileName").ToString
                End If
            End If

            ' Binding after all edits keeps the grid showing the finished mapping.
            grdBrand.DataSource = DT
            gvBrand.ClearSelection()
        Catch ex As Exception
            MessageBox.Show("Error loading Stock Brand schema, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as LoadStockSchema for the AcStockGroup columns, using the StockGroup lists and
    ''' StockGroupFormatMID and filling grdGroup and txtImportGroupFileName.
    ''' </summary>
    Private Sub LoadStockGroupSchema(ByVal IsLoadSchemaOnly As Boolean)
        Try
            Dim Err As New SmartAccErrMsgList
            Dim sComm As New SmartCommand("Select COLUMN_NAME As FileFieldName,'N' As IsRequired,'N' As IsUse,'' As FileFieldColumn,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,NUMERIC_PRECISION,NUMERIC_SCALE From INFORMATION_SCHEMA.COLUMNS Where TABLE_NAME='AcStockGroup'")
            Dim DT As DataTable = sComm.ExecuteDataTable(Err)
            ' The error list from the schema query is the only check before the rows are edited.
            If Err.Count > 0 Then Throw New Exception("Error")
            DT.Columns("FileFieldColumn").MaxLength = -1

            For Each Str As String In StockGroupExcludeField
                Dim Rows() As DataRow = DT.Select("FileFieldName='" & Str & "'")
                If Rows.Length > 0 Then
                    For Each Row As DataRow In Rows
                        Row.BeginEdit()
                        Row.Delete()
                        Row.EndEdit()
                    Next
                End If
            Next
            ' Required group columns become IsRequired and IsUse 'Y' before any saved mapping is
            ' applied.
            For Each Str As String In StockGroupRequiredField
                Dim Rows() As DataRow = DT.Select("FileFieldName='" & Str & "'")
                If Rows.Length > 0 Then
                    For Each Row As DataRow In Rows
                        Row.BeginEdit()
                        Row("IsRequired") = "Y"
                        Row("IsUse") = "Y"
                        Row.EndEdit()
                    Next
                End If
            Next

            If IsLoadSchemaOnly = False Then
                Dim FormatComm As New SmartCommand("Select * From AcFileFormatM Where AcFileFormatMID=@AcFileFormatMID#s")
                FormatComm.SetParameter("AcFileFormatMID", StockGroupFormatMID, True)
                Dim FormatDT As DataTable = FormatComm.ExecuteDataTable(Err)
                If FormatDT.Rows.Count > 0 Then
                    ' KeyFields follows the same Name;Column, comma-separated layout as in the
                    ' other loaders.
                    Dim KeyFields As String = FormatDT.Rows(0)("KeyFields").ToString
                    If KeyFields <> String.Empty Then
                        Dim SplitKeyField() As String = KeyFields.Split(",")
                        For Each KeyStr As String In SplitKeyField
                            Dim SplitKeyStr() As String = KeyStr.Split(";")
                            Dim Rows() As DataRow = DT.Select("FileFieldName='" & SplitKeyStr(0).ToString & "'")
                            If Rows.Length > 0 Then
                                For Each Row As DataRow In Rows
                                    Row("FileFieldColumn") = SplitKeyStr(1).ToString
                                    Row("IsUse") = "Y"
                                Next
                            End If
                        Next
                    End If
                    ' The group file name comes from the same format row, whether or not KeyFields
                    ' held entries.
                    txtImportGroupFileName.Text = FormatDT.Rows(0)("FormatFileName").ToString
                End If
            End If

            grdGroup.DataSource = DT
            gvGroup.ClearSelection()
        Catch ex As Exception
            MessageBox.Show("Error loading Stock Group schema, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as LoadStockSchema for the AcStockCategory columns, using the StockCategory lists
    ''' and StockCategoryFormatMID and filling grdCategory and txtImportCategoryFileName.
    ''' </summary>
    Private Sub LoadStockCategorySchema(ByVal IsLoadSchemaOnly As Boolean)
        Try
            Dim Err As New SmartAccErrMsgList
            Dim sComm As New SmartCommand("Select COLUMN_NAME As FileFieldName,'N' As IsRequired,'N' As IsUse,'' As FileFieldColumn,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,NUMERIC_PRECISION,NUMERIC_SCALE From INFORMATION_SCHEMA.COLUMNS Where TABLE_NAME='AcStockCategory'")
            Dim DT As DataTable = sComm.ExecuteDataTable(Err)
            If Err.Count > 0 Then Throw New Exception("Error")
            DT.Columns("FileFieldColumn").MaxLength = -1

            ' Category exclusions are deleted before flags are set, so later filters no longer
            ' match them.
            For Each Str As String In StockCategoryExcludeField
                Dim Rows() As DataRow = DT.Select("FileFieldName='" & Str & "'")
                If Rows.Length > 0 Then
                    For Each Row As DataRow In Rows
                        Row.BeginEdit()
                        Row.Delete()
                        Row.EndEdit()
                    Next
                End If
            Next
            For Each Str As String In StockCategoryRequiredField
                Dim Rows() As DataRow = DT.Select("FileFieldName='" & Str & "'")
                If Rows.Length > 0 Then
                    For Each Row As DataRow In Rows
                        Row.BeginEdit()
                        Row("IsRequired") = "Y"
                        Row("IsUse") = "Y"
                        Row.EndEdit()
                    Next
                End If
            Next

            ' Only a full load reads the saved category format; a schema-only load stops at the
            ' required flags.
            If IsLoadSchemaOnly = False Then
                Dim FormatComm As New SmartCommand("Select * From AcFileFormatM Where AcFileFormatMID=@AcFileFormatMID#s")
                FormatComm.SetParameter("AcFileFormatMID", StockCategoryFormatMID, True)
                Dim FormatDT As DataTable = FormatComm.ExecuteDataTable(Err)
                If FormatDT.Rows.Count > 0 Then
                    Dim KeyFields As String = FormatDT.Rows(0)("KeyFields").ToString
                    If KeyFields <> String.Empty Then
                        Dim SplitKeyField() As String = KeyFields.Split(",")
                        For Each KeyStr As String In SplitKeyField
                            Dim SplitKeyStr() As String = KeyStr.Split(";")
                            Dim Rows() As DataRow = DT.Select("FileFieldName='" & SplitKeyStr(0).ToString & "'")
                            If Rows.Length > 0 Then
                                For Each Row As DataRow In Rows
                                    ' The text after the semicolon becomes this column's mapping,
                                    ' and the row is marked used.
                                    Row("FileFieldColumn") = SplitKeyStr(1).ToString
                                    Row("IsUse") = "Y"
                                Next
                            End If
                        Next
                    End If
                    txtImportCategoryFileName.Text = FormatDT.Rows(0)("FormatFileName").ToString
                End If
            End If

            grdCategory.DataSource = DT
            gvCategory.ClearSelection()
        Catch ex As Exception
            ' Failure closes the form, so the other grids are not left half-loaded beside this
            ' one.
            MessageBox.Show("Error loading Stock Category schema, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as LoadStockSchema for the AcStockColor columns, using the StockColor lists and
    ''' StockColorFormatMID and filling grdColor and txtImportColorFileName.
    ''' </summary>
    Private Sub LoadStockColorSchema(ByVal IsLoadSchemaOnly As Boolean)
        Try
            Dim Err As New SmartAccErrMsgList
            Dim sComm As New SmartCommand("Select COLUMN_NAME As FileFieldName,'N' As IsRequired,'N' As IsUse,'' As FileFieldColumn,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,NUMERIC_PRECISION,NUMERIC_SCALE From INFORMATION_SCHEMA.COLUMNS Where TABLE_NAME='AcStockColor'")
            Dim DT As DataTable = sComm.ExecuteDataTable(Err)
            If Err.Count > 0 Then Throw New Exception("Error")
            DT.Columns("FileFieldColumn").MaxLength = -1

            ' Color exclusions run first, so a name that is both excluded and required is removed.
            For Each Str As String In StockColorExcludeField
                Dim Rows() As DataRow = DT.Select("FileFieldName='" & Str & "'")
                If Rows.Length > 0 Then
                    For Each Row As DataRow In Rows
                        Row.BeginEdit()
                        Row.Delete()
                        Row.EndEdit()
                    Next
                End If
            Next
            For Each Str As String In StockColorRequiredField
                Dim Rows() As DataRow = DT.Select("FileFieldName='" & Str & "'")
                If Rows.Length > 0 Then
                    For Each Row As DataRow In Rows
                        Row.BeginEdit()
                        Row("IsRequired") = "Y"
                        Row("IsUse") = "Y"
                        Row.EndEdit()
                    Next
                End If
            Next

            ' When only the schema is requested, the saved color mapping and file name are not
            ' read.
            If IsLoadSchemaOnly = False Then
                Dim FormatComm As New SmartCommand("Select * From AcFileFormatM Where AcFileFormatMID=@AcFileFormatMID#s")
                FormatComm.SetParameter("AcFileFormatMID", StockColorFormatMID, True)
                Dim FormatDT As DataTable = FormatComm.ExecuteDataTable(Err)
                If FormatDT.Rows.Count > 0 Then
                    Dim KeyFields As String = FormatDT.Rows(0)("KeyFields").ToString
                    If KeyFields <> String.Empty Then
                        Dim SplitKeyField() As String = KeyFields.Split(",")
                        For Each KeyStr As String In SplitKeyField
                            ' Splitting on ';' yields the field name at index 0 and its mapped
                            ' value at index 1.
                            Dim SplitKeyStr() As String = KeyStr.Split(";")
                            Dim Rows() As DataRow = DT.Select("FileFieldName='" & SplitKeyStr(0).ToString & "'")
                            If Rows.Length > 0 Then
                                For Each Row As DataRow In Rows
                                    Row("FileFieldColumn") = SplitKeyStr(1).ToString
                                    Row("IsUse") = "Y"
                                Next
                            End If
                        Next
                    End If
                    txtImportColorFileName.Text = FormatDT.Rows(0)("FormatFileName").ToString
                End If
            End If

            ' The color grid receives the table only after the overlay, so it never shows the
            ' plain defaults first.
            grdColor.DataSource = DT
            gvColor.ClearSelection()
        Catch ex As Exception
            MessageBox.Show("Error loading Stock Color schema, please retry.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End Try
    End Sub
#End Region

End Class
