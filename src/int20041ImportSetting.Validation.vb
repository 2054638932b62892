' Validates the import settings for several stock tabs and exports a sample Excel header file for
' the UD Group 3 tab. Each ValidateStock...File function checks its own file-name text box, then
' the rows of its grid's DataView, and returns False at the first problem after showing one
' message box. The export click runs the UD Group 3 validation, builds an empty DataTable with one
' column per used grid row, and hands it to DoExportTemplate. DoExportTemplate loads that table
' into the shared eRptMaster report and runs it against the xls or xlsx template. eRptMaster's
' tables are cleared and replaced on every export.
Imports FlexCel.Core
Imports FlexCel.XlsAdapter
Imports FlexCel.Report
Imports System.IO
Imports System.Data.OleDb
Imports SmartAccLibrary.IntegrationClass

Partial Public Class int20041ImportSetting
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Stock UD Group 3 Tab"

    ''' <summary>
    ''' Runs only when validation passes. The dialog's format comes from the configured import file
    ''' name, so the sample always has the same xls or xlsx type as the file it describes. Success
    ''' is reported only when the output file exists afterwards, because DoExportTemplate shows its
    ''' own errors and does not rethrow them.
    ''' </summary>
    Private Sub btnExportUDGroup3Sample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportUDGroup3Sample.Click
        If ValidateStockUDGroup3File() = True Then
            Dim dv As DataView = CType(gvUDGroup3.DataSource, DataView)
            Using sfd As New SaveFileDialog
                ' The extension is taken from the text box, not from a path the user picks. Any
                ' value other than exactly "xls" or "xlsx" stops the export before the dialog
                ' opens.
                Dim fileExtension As String = GetFileNameExtension(txtImportUDGroup3FileName.Text)
                If fileExtension = "xls" Then
                    sfd.DefaultExt = "xls"
                    sfd.Filter = "Excel File |*.xls"
                Else
                    If fileExtension = "xlsx" Then
                        sfd.DefaultExt = "xlsx"
                        sfd.Filter = "Excel File |*.xlsx"
                    Else
                        MessageBox.Show("Stock UD Group 3 File Type is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                End If
                sfd.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                ' The suggested file name comes from the text box text after FileNameFormat
                ' processes it.
                sfd.FileName = FileNameFormat(txtImportUDGroup3FileName.Text)
                If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' OverwritePrompt is a dialog setting, not a record of whether the user was
                    ' asked. It is True by default, so once the dialog returns OK an existing file
                    ' at that path is removed before the report writes it.
                    If sfd.OverwritePrompt = True Then
                        If File.Exists(sfd.FileName) Then
                            File.Delete(sfd.FileName)
                        End If
                    End If
                    ' The table gets columns but no rows, so the exported file holds only a header
                    ' line. Column names must be unique across the used rows, because
                    ' DataColumnCollection.Add throws on a duplicate name.
                    Using dt As New DataTable
                        For Each drv As DataRowView In dv
                            If drv("IsUse").ToString = "Y" Then
                                ' The Excel column name wins when it is set. If it is empty, the
                                ' fixed field name is used instead. For example, a used row with
                                ' FileFieldName "Code" and an empty FileFieldColumn adds column
                                ' "Code". Setting FileFieldColumn to "ItemCode" adds "ItemCode"
                                ' instead.
                                If drv.Row("FileFieldColumn").ToString = String.Empty Then
                                    dt.Columns.Add(drv.Row("FileFieldName").ToString)
                                Else
                                    dt.Columns.Add(drv.Row("FileFieldColumn").ToString)
                                End If
                            End If
                        Next
                        DoExportTemplate(dt, sfd.FileName)
                        ' Any existing file was deleted above, so the file only exists here if the
                        ' report run wrote it.
                        If File.Exists(sfd.FileName) Then
                            MessageBox.Show("File Exported.", "Export Sample", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    End Using
                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Wraps the table in a DataSet, feeds it to eRptMaster and writes the report to FileName. Any
    ''' exception, including one from the report run, is shown in a message box and swallowed.
    ''' Callers therefore learn of success only by checking whether the output file exists.
    ''' </summary>
    Private Sub DoExportTemplate(ByVal dtSource As DataTable, ByVal FileName As String)
        Try
            Using ds As New DataSet
                ' A DataTable can belong to only one DataSet. Passing in a table that already sits
                ' in another DataSet throws, and the Catch below reports it as an export error.
                ds.Tables.Add(dtSource)
                ' The report sees the data under the name "Table", whatever the table was called
                ' before.
                ds.Tables(0).TableName = "Table"

                ' Clearing first keeps a table from an earlier export from staying registered
                ' alongside the new one.
                eRptMaster.ClearTables()
                eRptMaster.AddTable(ds)

                Dim fileExtension As String = GetFileNameExtension(FileName)
                Dim TemplateFile As String = String.Empty
                ' The template follows the output file's extension, so an xls output uses
                ' ExportTemplateXls and an xlsx output uses ExportTemplateXlsx.
                If fileExtension = "xls" Then
                    TemplateFile = ExportTemplateXls
                Else
                    If fileExtension = "xlsx" Then
                        TemplateFile = ExportTemplateXlsx
                    End If
                End If

                Dim OutputFile As String = FileName
                eRptMaster.Run(TemplateFile, OutputFile)
            End Using
        Catch ex As Exception
            MessageBox.Show("Error exporting template file." + vbCrLf + ex.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Accepts a bare file name, with no folders, that may contain one "*" as a wildcard and must
    ''' end in .xls or .xlsx, with the extension matched in any case. For example, "Stock*.xlsx"
    ''' passes: it splits into 2 parts on "." and 2 on "*", and its last part is "xlsx".
    ''' "Stock.v2.xls" fails with 3 dot parts. "A*B*.xls" fails with 3 star parts. "Stock" fails
    ''' because its only part is not an extension.
    ''' </summary>
    Private Function IsFileNameValid(ByVal FileName As String) As Boolean
        Dim strCheck As String = FileName
        Dim illegal As String
        ' The invalid file-name characters include path separators, so any folder prefix is
        ' rejected. '*' is also in that set, which is why it is skipped here and limited by the
        ' count check below instead.
        For Each cha As Char In Path.GetInvalidFileNameChars
            illegal = CType(cha, String)
            If illegal <> "*" Then
                If strCheck.Contains(illegal) = True Then
                    Return False
                End If
            End If
        Next
        ' More than one dot is rejected, so a name such as "a.b.xls" never reaches the extension
        ' check.
        Dim arrFileName() As String = strCheck.Split(".")
        If arrFileName.Length > 2 Then
            Return False
        End If
        Dim arrWildCard() As String = strCheck.Split("*")
        If arrWildCard.Length > 2 Then
            Return False
        End If
        ' The last dot-separated part is the extension. With no dot at all, it is the whole name
        ' and fails this test.
        If arrFileName(arrFileName.Length - 1).ToString.ToLower <> "xls" And arrFileName(arrFileName.Length - 1).ToString.ToLower <> "xlsx" Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Checks run in order: the name is not empty, the name passes IsFileNameValid, the used Excel
    ''' column names hold no space, @ or #, and every entry in StockRequiredField is switched on.
    ''' The first failure shows its message and returns False, so the user sees one problem at a
    ''' time.
    ''' </summary>
    Private Function ValidateStockFile() As Boolean
        If txtImportStockFileName.Text = String.Empty Then
            MessageBox.Show("Stock Master File Name cannot be empty.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        If IsFileNameValid(txtImportStockFileName.Text) = False Then
            MessageBox.Show("Stock Master File Name is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        Dim dv As DataView = CType(gvStock.DataSource, DataView)
        ' This loop walks the DataView, so any RowFilter on the view limits which rows are
        ' checked. The required-field query below uses dv.Table.Select, which looks at every row
        ' of the underlying table.
        For Each drv As DataRowView In dv
            If drv.Row("IsUse").ToString = "Y" Then
                ' Only used rows are checked, and an empty column name passes. For example, "Item
                ' Code" and "Qty#" fail, while "ItemCode" passes.
                If drv.Row("FileFieldColumn").ToString.Contains(" ") = True Or drv.Row("FileFieldColumn").ToString.Contains("@") = True Or drv.Row("FileFieldColumn").ToString.Contains("#") = True Then
                    MessageBox.Show("Stock Master Excel Field Name must not contain space, @ or #.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        Next
        For Each tmpStringColumn As String In StockRequiredField
            ' The match is on FileFieldName, the fixed field, not on the Excel column name. A
            ' required name such as "StockCode" needs a row with that FileFieldName and IsUse 'Y'.
            ' If that row's IsUse is anything else, rows.Length is 0 and validation fails.
            Dim rows() As DataRow = dv.Table.Select("IsUse='Y' And FileFieldName='" + tmpStringColumn + "'")
            If rows.Length = 0 Then
                MessageBox.Show("Please make sure all required field in Stock Master is use.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Applies the same four checks to txtImportStockPOSPriceFileName, the gvStockLocation grid and
    ''' StockPOSPriceRequiredField.
    ''' </summary>
    Private Function ValidateStockPOSPriceFile() As Boolean
        If txtImportStockPOSPriceFileName.Text = String.Empty Then
            MessageBox.Show("Stock POS Price File Name cannot be empty.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        If IsFileNameValid(txtImportStockPOSPriceFileName.Text) = False Then
            MessageBox.Show("Stock POS Price File Name is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        ' The POS price settings are read from gvStockLocation's DataView.
        Dim dv As DataView = CType(gvStockLocation.DataSource, DataView)
        For Each drv As DataRowView In dv
            If drv.Row("IsUse").ToString = "Y" Then
                If drv.Row("FileFieldColumn").ToString.Contains(" ") = True Or drv.Row("FileFieldColumn").ToString.Contains("@") = True Or drv.Row("FileFieldColumn").ToString.Contains("#") = True Then
                    MessageBox.Show("Stock POS Price Excel Field Name must not contain space, @ or #.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        Next
        ' Each name in StockPOSPriceRequiredField must match a used row's FileFieldName in the
        ' whole table behind gvStockLocation.
        For Each tmpStringColumn As String In StockPOSPriceRequiredField
            Dim rows() As DataRow = dv.Table.Select("IsUse='Y' And FileFieldName='" + tmpStringColumn + "'")
            If rows.Length = 0 Then
                MessageBox.Show("Please make sure all required field in Stock POS Price is use.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Applies the same four checks to txtImportBrandFileName, the gvBrand grid and
    ''' StockBrandRequiredField.
    ''' </summary>
    Private Function ValidateStockBrandFile() As Boolean
        If txtImportBrandFileName.Text = String.Empty Then
            MessageBox.Show("Stock Brand File Name cannot be empty.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        If IsFileNameValid(txtImportBrandFileName.Text) = False Then
            MessageBox.Show("Stock Brand File Name is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        Dim dv As DataView = CType(gvBrand.DataSource, DataView)
        For Each drv As DataRowView In dv
            If drv.Row("IsUse").ToString = "Y" Then
                If drv.Row("FileFieldColumn").ToString.Contains(" ") = True Or drv.Row("FileFieldColumn").ToString.Contains("@") = True Or drv.Row("FileFieldColumn").ToString.Contains("#") = True Then
                    MessageBox.Show("Stock Brand Excel Field Name must not contain space, @ or #.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        Next
        ' Any required brand field whose row has IsUse other than 'Y' makes rows.Length 0 and ends
        ' validation.
        For Each tmpStringColumn As String In StockBrandRequiredField
            Dim rows() As DataRow = dv.Table.Select("IsUse='Y' And FileFieldName='" + tmpStringColumn + "'")
            If rows.Length = 0 Then
                MessageBox.Show("Please make sure all required field in Stock Brand is use.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Applies the same four checks to txtImportGroupFileName, the gvGroup grid and
    ''' StockGroupRequiredField.
    ''' </summary>
    Private Function ValidateStockGroupFile() As Boolean
        If txtImportGroupFileName.Text = String.Empty Then
            MessageBox.Show("Stock Group File Name cannot be empty.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        If IsFileNameValid(txtImportGroupFileName.Text) = False Then
            MessageBox.Show("Stock Group File Name is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        Dim dv As DataView = CType(gvGroup.DataSource, DataView)
        For Each drv As DataRowView In dv
            If drv.Row("IsUse").ToString = "Y" Then
                ' Only rows with IsUse 'Y' are tested, so an unused row may keep a column name
                ' with spaces.
                If drv.Row("FileFieldColumn").ToString.Contains(" ") = True Or drv.Row("FileFieldColumn").ToString.Contains("@") = True Or drv.Row("FileFieldColumn").ToString.Contains("#") = True Then
                    MessageBox.Show("Stock Group Excel Field Name must not contain space, @ or #.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        Next
        For Each tmpStringColumn As String In StockGroupRequiredField
            Dim rows() As DataRow = dv.Table.Select("IsUse='Y' And FileFieldName='" + tmpStringColumn + "'")
            If rows.Length = 0 Then
                MessageBox.Show("Please make sure all required field in Stock Group is use.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Applies the same four checks to txtImportCategoryFileName, the gvCategory grid and
    ''' StockCategoryRequiredField.
    ''' </summary>
    Private Function ValidateStockCategoryFile() As Boolean
        If txtImportCategoryFileName.Text = String.Empty Then
            MessageBox.Show("Stock Category File Name cannot be empty.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        If IsFileNameValid(txtImportCategoryFileName.Text) = False Then
            MessageBox.Show("Stock Category File Name is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        Dim dv As DataView = CType(gvCategory.DataSource, DataView)
        For Each drv As DataRowView In dv
            If drv.Row("IsUse").ToString = "Y" Then
                If drv.Row("FileFieldColumn").ToString.Contains(" ") = True Or drv.Row("FileFieldColumn").ToString.Contains("@") = True Or drv.Row("FileFieldColumn").ToString.Contains("#") = True Then
                    MessageBox.Show("Stock Category Excel Field Name must not contain space, @ or #.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        Next
        ' The query runs on gvCategory's underlying table, so every row counts here, whatever the
        ' view filters.
        For Each tmpStringColumn As String In StockCategoryRequiredField
            Dim rows() As DataRow = dv.Table.Select("IsUse='Y' And FileFieldName='" + tmpStringColumn + "'")
            If rows.Length = 0 Then
                MessageBox.Show("Please make sure all required field in Stock Category is use.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Applies the same four checks to txtImportColorFileName, the gvColor grid and
    ''' StockColorRequiredField.
    ''' </summary>
    Private Function ValidateStockColorFile() As Boolean
        If txtImportColorFileName.Text = String.Empty Then
            MessageBox.Show("Stock Color File Name cannot be empty.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        If IsFileNameValid(txtImportColorFileName.Text) = False Then
            MessageBox.Show("Stock Color File Name is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        Dim dv As DataView = CType(gvColor.DataSource, DataView)
        For Each drv As DataRowView In dv
            If drv.Row("IsUse").ToString = "Y" Then
                If drv.Row("FileFieldColumn").ToString.Contains(" ") = True Or drv.Row("FileFieldColumn").ToString.Contains("@") = True Or drv.Row("FileFieldColumn").ToString.Contains("#") = True Then
                    MessageBox.Show("Stock Color Excel Field Name must not contain space, @ or #.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        Next
        ' Each required colour field must appear as a FileFieldName on at least one row with IsUse
        ' 'Y'.
        For Each tmpStringColumn As String In StockColorRequiredField
            Dim rows() As DataRow = dv.Table.Select("IsUse='Y' And FileFieldName='" + tmpStringColumn + "'")
            If rows.Length = 0 Then
                MessageBox.Show("Please make sure all required field in Stock Color is use.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Applies the same four checks to txtImportSizeFileName, the gvSize grid and
    ''' StockSizeRequiredField.
    ''' </summary>
    Private Function ValidateStockSizeFile() As Boolean
        If txtImportSizeFileName.Text = String.Empty Then
            MessageBox.Show("Stock Size File Name cannot be empty.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        If IsFileNameValid(txtImportSizeFileName.Text) = False Then
            MessageBox.Show("Stock Size File Name is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        Dim dv As DataView = CType(gvSize.DataSource, DataView)
        For Each drv As DataRowView In dv
            If drv.Row("IsUse").ToString = "Y" Then
                If drv.Row("FileFieldColumn").ToString.Contains(" ") = True Or drv.Row("FileFieldColumn").ToString.Contains("@") = True Or drv.Row("FileFieldColumn").ToString.Contains("#") = True Then
                    MessageBox.Show("Stock Size Excel Field Name must not contain space, @ or #.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        Next
        ' An empty StockSizeRequiredField skips this loop, so validation then rests on the name
        ' and column checks alone.
        For Each tmpStringColumn As String In StockSizeRequiredField
            Dim rows() As DataRow = dv.Table.Select("IsUse='Y' And FileFieldName='" + tmpStringColumn + "'")
            If rows.Length = 0 Then
                MessageBox.Show("Please make sure all required field in Stock Size is use.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Applies the same four checks to txtImportUDGroup1FileName, the gvUDGroup1 grid and
    ''' StockUDGroup1RequiredField.
    ''' </summary>
    Private Function ValidateStockUDGroup1File() As Boolean
        If txtImportUDGroup1FileName.Text = String.Empty Then
            MessageBox.Show("Stock UD Group 1 File Name cannot be empty.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        If IsFileNameValid(txtImportUDGroup1FileName.Text) = False Then
            MessageBox.Show("Stock UD Group 1 File Name is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        Dim dv As DataView = CType(gvUDGroup1.DataSource, DataView)
        For Each drv As DataRowView In dv
            If drv.Row("IsUse").ToString = "Y" Then
                ' The space, @ and # test applies to the Excel column name only, not to the fixed
                ' FileFieldName.
                If drv.Row("FileFieldColumn").ToString.Contains(" ") = True Or drv.Row("FileFieldColumn").ToString.Contains("@") = True Or drv.Row("FileFieldColumn").ToString.Contains("#") = True Then
                    MessageBox.Show("Stock UD Group 1 Excel Field Name must not contain space, @ or #.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        Next
        For Each tmpStringColumn As String In StockUDGroup1RequiredField
            Dim rows() As DataRow = dv.Table.Select("IsUse='Y' And FileFieldName='" + tmpStringColumn + "'")
            If rows.Length = 0 Then
                MessageBox.Show("Please make sure all required field in Stock UD Group 1 is use.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Applies the same four checks to txtImportUDGroup2FileName, the gvUDGroup2 grid and
    ''' StockUDGroup2RequiredField.
    ''' </summary>
    Private Function ValidateStockUDGroup2File() As Boolean
        If txtImportUDGroup2FileName.Text = String.Empty Then
            MessageBox.Show("Stock UD Group 2 File Name cannot be empty.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        If IsFileNameValid(txtImportUDGroup2FileName.Text) = False Then
            MessageBox.Show("Stock UD Group 2 File Name is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        Dim dv As DataView = CType(gvUDGroup2.DataSource, DataView)
        For Each drv As DataRowView In dv
            If drv.Row("IsUse").ToString = "Y" Then
                If drv.Row("FileFieldColumn").ToString.Contains(" ") = True Or drv.Row("FileFieldColumn").ToString.Contains("@") = True Or drv.Row("FileFieldColumn").ToString.Contains("#") = True Then
                    MessageBox.Show("Stock UD Group 2 Excel Field Name must not contain space, @ or #.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        Next
        ' Every name in StockUDGroup2RequiredField must be switched on. The first missing one
        ' stops the loop with a single message.
        For Each tmpStringColumn As String In StockUDGroup2RequiredField
            Dim rows() As DataRow = dv.Table.Select("IsUse='Y' And FileFieldName='" + tmpStringColumn + "'")
            If rows.Length = 0 Then
                MessageBox.Show("Please make sure all required field in Stock UD Group 2 is use.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Next
        Return True
    End Function

#End Region

End Class
