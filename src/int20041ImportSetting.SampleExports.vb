' Builds blank Excel sample templates, one Click handler per import mapping tab (stock, POS price,
' brand, group, category, color, size and two UD groups). Each handler follows the same path: run
' that tab's validator, read the mapping rows behind its grid, and take xls or xlsx from the
' import file name typed on that tab. It then asks for a target with a SaveFileDialog opened on
' the desktop, deletes any existing file there, and builds a column-only DataTable from the rows
' marked in use. DoExportTemplate writes that table, and a success message appears only if the
' file then exists. The handlers share no state beyond form controls and these helpers, and differ
' only in which validator, grid, text box and error text they use.
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports RemObjects.DataAbstract
Imports DevExpress.XtraGrid.Columns
Imports FlexCel.Core
Imports FlexCel.XlsAdapter
Imports SmartIMSFieldMapping
Imports SmartERPClass

Partial Public Class int20041ImportSetting
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes the stock master sample. Nothing happens unless ValidateStockFile returns True. The
    ''' dialog's filter and default extension copy the format of the import file name, so the sample
    ''' matches the format the import expects.
    ''' </summary>
    Private Sub btnExportStockSample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportStockSample.Click

        Dim StockMaster As DataView
        Dim fileNameExt As String

        If ValidateStockFile() = True Then

            ' The grid's data source is converted to a DataView, so a source of any other type
            ' throws here. Walking the view follows its current sort and filter, which makes the
            ' sample's column order the grid's row order.
            StockMaster = gvStock.DataSource

            Using sfdSampleExport As New SaveFileDialog

                fileNameExt = GetFileNameExtension(txtImportStockFileName.Text)

                ' Only the exact lowercase strings "xls" and "xlsx" are accepted. Any other value,
                ' empty included, shows the error and leaves before the dialog opens, and the
                ' Using block still disposes the dialog.
                If fileNameExt = "xls" Then

                    sfdSampleExport.DefaultExt = "xls"
                    sfdSampleExport.Filter = "Excel File |*.xls"

                ElseIf fileNameExt = "xlsx" Then

                    sfdSampleExport.DefaultExt = "xlsx"
                    sfdSampleExport.Filter = "Excel File |*.xlsx"

                Else
                    MessageBox.Show("Stock Master File Type is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub

                End If

                sfdSampleExport.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                ' The proposed save name comes from FileNameFormat applied to the same import file
                ' name text used for the extension.
                sfdSampleExport.FileName = FileNameFormat(txtImportStockFileName.Text)

                ' Cancelling the dialog ends the handler with nothing deleted or written.
                If sfdSampleExport.ShowDialog = DialogResult.OK Then

                    ' OverwritePrompt is True unless changed, so by this point the dialog has
                    ' already asked the user to confirm replacing an existing file before it is
                    ' removed.
                    If sfdSampleExport.OverwritePrompt Then

                        If File.Exists(sfdSampleExport.FileName) Then

                            File.Delete(sfdSampleExport.FileName)

                        End If

                    End If

                    ' Only columns are added, never rows, so the exported sheet carries just the
                    ' header line a user fills in for import.
                    Using dtExport As New DataTable

                        For Each dr As DataRowView In StockMaster

                            ' A mapping row becomes a column only when IsUse reads exactly "Y".
                            ' Lowercase "y", blanks and DBNull (which turns into an empty string)
                            ' are skipped.
                            If dr.Item("IsUse").ToString = "Y" Then

                                ' The file column label takes precedence over the field name.
                                ' Example: rows ("A", "StockCode") and ("", "Description") as
                                ' (FileFieldColumn, FileFieldName) give columns "A" then
                                ' "Description". If both values are empty, the DataTable assigns a
                                ' default name such as "Column1", and a name already added throws
                                ' a DuplicateNameException.
                                If dr.Row.Item("FileFieldColumn").ToString = String.Empty Then

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldName").ToString)

                                Else

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldColumn").ToString)

                                End If

                            End If

                        Next

                        ' DoExportTemplate shows its own error. Any existing file was deleted above,
                        ' so the success message appears only when the report run wrote the file.
                        DoExportTemplate(dtExport, sfdSampleExport.FileName)

                        If File.Exists(sfdSampleExport.FileName) Then MessageBox.Show("File Exported.", "Export Sample", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End Using

                End If

            End Using

        End If

    End Sub

    ''' <summary>
    ''' Same flow as the stock sample, but driven by ValidateStockPOSPriceFile, the gvStockLocation
    ''' mapping grid and the POS price import file name.
    ''' </summary>
    Private Sub btnExportPOSSample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportPOSSample.Click

        Dim StockLocation As DataView
        Dim fileNameExt As String

        If ValidateStockPOSPriceFile() = True Then

            ' The data source must be a DataView here as well; the conversion throws on any other
            ' type.
            StockLocation = gvStockLocation.DataSource

            Using sfdSampleExport As New SaveFileDialog

                fileNameExt = GetFileNameExtension(txtImportStockPOSPriceFileName.Text)

                ' Only exact "xls" or "xlsx" reach the dialog; anything else stops the handler
                ' after the message.
                If fileNameExt = "xls" Then

                    sfdSampleExport.DefaultExt = "xls"
                    sfdSampleExport.Filter = "Excel File |*.xls"

                ElseIf fileNameExt = "xlsx" Then

                    sfdSampleExport.DefaultExt = "xlsx"
                    sfdSampleExport.Filter = "Excel File |*.xlsx"

                Else
                    MessageBox.Show("Stock Master File Type is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub

                End If

                sfdSampleExport.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                sfdSampleExport.FileName = FileNameFormat(txtImportStockPOSPriceFileName.Text)

                If sfdSampleExport.ShowDialog = DialogResult.OK Then

                    ' Deleting the confirmed target ensures that a file found after the export is
                    ' the newly written one.
                    If sfdSampleExport.OverwritePrompt Then

                        If File.Exists(sfdSampleExport.FileName) Then

                            File.Delete(sfdSampleExport.FileName)

                        End If

                    End If

                    Using dtExport As New DataTable

                        For Each dr As DataRowView In StockLocation

                            ' Rows not marked "Y" leave no column, so an empty or all-unused grid
                            ' produces a table with no columns.
                            If dr.Item("IsUse").ToString = "Y" Then

                                If dr.Row.Item("FileFieldColumn").ToString = String.Empty Then

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldName").ToString)

                                Else

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldColumn").ToString)

                                End If

                            End If

                        Next

                        ' Any error is reported inside DoExportTemplate; this handler only checks
                        ' the file's presence afterwards.
                        DoExportTemplate(dtExport, sfdSampleExport.FileName)

                        If File.Exists(sfdSampleExport.FileName) Then MessageBox.Show("File Exported.", "Export Sample", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End Using

                End If

            End Using

        End If

    End Sub

    ''' <summary>
    ''' Brand sample export, gated by ValidateStockBrandFile and reading gvBrand with the brand
    ''' import file name.
    ''' </summary>
    Private Sub btnExportBrandSample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportBrandSample.Click

        Dim StockBrand As DataView
        Dim fileNameExt As String

        If ValidateStockBrandFile() = True Then

            StockBrand = gvBrand.DataSource

            Using sfdSampleExport As New SaveFileDialog

                fileNameExt = GetFileNameExtension(txtImportBrandFileName.Text)

                ' The chosen extension fixes the dialog filter, so the user can only pick a target
                ' of the import's own format.
                If fileNameExt = "xls" Then

                    sfdSampleExport.DefaultExt = "xls"
                    sfdSampleExport.Filter = "Excel File |*.xls"

                ElseIf fileNameExt = "xlsx" Then

                    sfdSampleExport.DefaultExt = "xlsx"
                    sfdSampleExport.Filter = "Excel File |*.xlsx"

                Else
                    MessageBox.Show("Stock Brand File Type is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub

                End If

                sfdSampleExport.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                sfdSampleExport.FileName = FileNameFormat(txtImportBrandFileName.Text)

                If sfdSampleExport.ShowDialog = DialogResult.OK Then

                    ' The existing file is removed so the presence check after the export reflects
                    ' this run only.
                    If sfdSampleExport.OverwritePrompt Then

                        If File.Exists(sfdSampleExport.FileName) Then

                            File.Delete(sfdSampleExport.FileName)

                        End If

                    End If

                    Using dtExport As New DataTable

                        For Each dr As DataRowView In StockBrand

                            If dr.Item("IsUse").ToString = "Y" Then

                                ' An empty FileFieldColumn falls back to FileFieldName, and a
                                ' repeated resulting name throws while the table is built.
                                If dr.Row.Item("FileFieldColumn").ToString = String.Empty Then

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldName").ToString)

                                Else

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldColumn").ToString)

                                End If

                            End If

                        Next

                        DoExportTemplate(dtExport, sfdSampleExport.FileName)

                        If File.Exists(sfdSampleExport.FileName) Then MessageBox.Show("File Exported.", "Export Sample", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End Using

                End If

            End Using

        End If

    End Sub

    ''' <summary>
    ''' Group sample export, gated by ValidateStockGroupFile and reading gvGroup with the group
    ''' import file name.
    ''' </summary>
    Private Sub btnExportGroupSample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportGroupSample.Click

        Dim StockGroup As DataView
        Dim fileNameExt As String

        If ValidateStockGroupFile() = True Then

            StockGroup = gvGroup.DataSource

            Using sfdSampleExport As New SaveFileDialog

                fileNameExt = GetFileNameExtension(txtImportGroupFileName.Text)

                ' Extensions other than exact "xls" or "xlsx" end the handler with the group error
                ' message.
                If fileNameExt = "xls" Then

                    sfdSampleExport.DefaultExt = "xls"
                    sfdSampleExport.Filter = "Excel File |*.xls"

                ElseIf fileNameExt = "xlsx" Then

                    sfdSampleExport.DefaultExt = "xlsx"
                    sfdSampleExport.Filter = "Excel File |*.xlsx"

                Else
                    MessageBox.Show("Stock Group File Type is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub

                End If

                sfdSampleExport.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                sfdSampleExport.FileName = FileNameFormat(txtImportGroupFileName.Text)

                If sfdSampleExport.ShowDialog = DialogResult.OK Then

                    ' Clearing the old file keeps a failed write from being shown as "File
                    ' Exported."
                    If sfdSampleExport.OverwritePrompt Then

                        If File.Exists(sfdSampleExport.FileName) Then

                            File.Delete(sfdSampleExport.FileName)

                        End If

                    End If

                    Using dtExport As New DataTable

                        For Each dr As DataRowView In StockGroup

                            ' Only rows whose IsUse is exactly "Y" contribute a header, in the
                            ' order the grid's view presents them.
                            If dr.Item("IsUse").ToString = "Y" Then

                                If dr.Row.Item("FileFieldColumn").ToString = String.Empty Then

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldName").ToString)

                                Else

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldColumn").ToString)

                                End If

                            End If

                        Next

                        DoExportTemplate(dtExport, sfdSampleExport.FileName)

                        If File.Exists(sfdSampleExport.FileName) Then MessageBox.Show("File Exported.", "Export Sample", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End Using

                End If

            End Using

        End If

    End Sub

    ''' <summary>
    ''' Category sample export, gated by ValidateStockCategoryFile and reading gvCategory with the
    ''' category import file name.
    ''' </summary>
    Private Sub btnExportCategorySample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportCategorySample.Click

        Dim StockCategory As DataView
        Dim fileNameExt As String

        If ValidateStockCategoryFile() = True Then

            StockCategory = gvCategory.DataSource

            Using sfdSampleExport As New SaveFileDialog

                fileNameExt = GetFileNameExtension(txtImportCategoryFileName.Text)

                ' Only exact "xls" or "xlsx" are accepted before the dialog is shown.
                If fileNameExt = "xls" Then

                    sfdSampleExport.DefaultExt = "xls"
                    sfdSampleExport.Filter = "Excel File |*.xls"

                ElseIf fileNameExt = "xlsx" Then

                    sfdSampleExport.DefaultExt = "xlsx"
                    sfdSampleExport.Filter = "Excel File |*.xlsx"

                Else
                    MessageBox.Show("Stock Category File Type is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub

                End If

                sfdSampleExport.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                sfdSampleExport.FileName = FileNameFormat(txtImportCategoryFileName.Text)

                If sfdSampleExport.ShowDialog = DialogResult.OK Then

                    ' The confirmed existing file is deleted first so the later existence test
                    ' means a fresh write.
                    If sfdSampleExport.OverwritePrompt Then

                        If File.Exists(sfdSampleExport.FileName) Then

                            File.Delete(sfdSampleExport.FileName)

                        End If

                    End If

                    Using dtExport As New DataTable

                        For Each dr As DataRowView In StockCategory

                            If dr.Item("IsUse").ToString = "Y" Then

                                ' Column names come from FileFieldColumn when it is set, otherwise
                                ' from FileFieldName.
                                If dr.Row.Item("FileFieldColumn").ToString = String.Empty Then

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldName").ToString)

                                Else

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldColumn").ToString)

                                End If

                            End If

                        Next

                        DoExportTemplate(dtExport, sfdSampleExport.FileName)

                        If File.Exists(sfdSampleExport.FileName) Then MessageBox.Show("File Exported.", "Export Sample", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End Using

                End If

            End Using

        End If

    End Sub

    ''' <summary>
    ''' Color sample export, gated by ValidateStockColorFile and reading gvColor with the color
    ''' import file name.
    ''' </summary>
    Private Sub btnExportColorSample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportColorSample.Click

        Dim StockColor As DataView
        Dim fileNameExt As String

        If ValidateStockColorFile() = True Then

            StockColor = gvColor.DataSource

            Using sfdSampleExport As New SaveFileDialog

                fileNameExt = GetFileNameExtension(txtImportColorFileName.Text)

                ' The dialog filter follows the color import file's format, and other extensions
                ' stop with the color error message.
                If fileNameExt = "xls" Then

                    sfdSampleExport.DefaultExt = "xls"
                    sfdSampleExport.Filter = "Excel File |*.xls"

                ElseIf fileNameExt = "xlsx" Then

                    sfdSampleExport.DefaultExt = "xlsx"
                    sfdSampleExport.Filter = "Excel File |*.xlsx"

                Else
                    MessageBox.Show("Stock Color File Type is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub

                End If

                sfdSampleExport.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                sfdSampleExport.FileName = FileNameFormat(txtImportColorFileName.Text)

                If sfdSampleExport.ShowDialog = DialogResult.OK Then

                    ' Removing the prior file ties the success message to this export's output.
                    If sfdSampleExport.OverwritePrompt Then

                        If File.Exists(sfdSampleExport.FileName) Then

                            File.Delete(sfdSampleExport.FileName)

                        End If

                    End If

                    Using dtExport As New DataTable

                        For Each dr As DataRowView In StockColor

                            ' Rows not marked exactly "Y" are left out of the color template's
                            ' header.
                            If dr.Item("IsUse").ToString = "Y" Then

                                If dr.Row.Item("FileFieldColumn").ToString = String.Empty Then

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldName").ToString)

                                Else

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldColumn").ToString)

                                End If

                            End If

                        Next

                        DoExportTemplate(dtExport, sfdSampleExport.FileName)

                        If File.Exists(sfdSampleExport.FileName) Then MessageBox.Show("File Exported.", "Export Sample", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End Using

                End If

            End Using

        End If

    End Sub

    ''' <summary>
    ''' Size sample export, gated by ValidateStockSizeFile and reading gvSize with the size import
    ''' file name.
    ''' </summary>
    Private Sub btnExportSizeSample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportSizeSample.Click

        Dim StockSize As DataView
        Dim fileNameExt As String

        If ValidateStockSizeFile() = True Then

            StockSize = gvSize.DataSource

            Using sfdSampleExport As New SaveFileDialog

                fileNameExt = GetFileNameExtension(txtImportSizeFileName.Text)

                ' Only exact "xls" or "xlsx" proceed; anything else shows the size error and
                ' exits.
                If fileNameExt = "xls" Then

                    sfdSampleExport.DefaultExt = "xls"
                    sfdSampleExport.Filter = "Excel File |*.xls"

                ElseIf fileNameExt = "xlsx" Then

                    sfdSampleExport.DefaultExt = "xlsx"
                    sfdSampleExport.Filter = "Excel File |*.xlsx"

                Else
                    MessageBox.Show("Stock Size File Type is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub

                End If

                sfdSampleExport.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                sfdSampleExport.FileName = FileNameFormat(txtImportSizeFileName.Text)

                If sfdSampleExport.ShowDialog = DialogResult.OK Then

                    ' The old target is deleted so File.Exists below reports only what this run
                    ' wrote.
                    If sfdSampleExport.OverwritePrompt Then

                        If File.Exists(sfdSampleExport.FileName) Then

                            File.Delete(sfdSampleExport.FileName)

                        End If

                    End If

                    Using dtExport As New DataTable

                        For Each dr As DataRowView In StockSize

                            If dr.Item("IsUse").ToString = "Y" Then

                                ' An empty FileFieldColumn falls back to FileFieldName, and a
                                ' duplicate resulting name throws.
                                If dr.Row.Item("FileFieldColumn").ToString = String.Empty Then

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldName").ToString)

                                Else

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldColumn").ToString)

                                End If

                            End If

                        Next

                        DoExportTemplate(dtExport, sfdSampleExport.FileName)

                        If File.Exists(sfdSampleExport.FileName) Then MessageBox.Show("File Exported.", "Export Sample", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End Using

                End If

            End Using

        End If

    End Sub

    ''' <summary>
    ''' UD group 1 sample export, gated by ValidateStockUDGroup1File and reading gvUDGroup1 with its
    ''' import file name.
    ''' </summary>
    Private Sub btnExportUDGroup1Sample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportUDGroup1Sample.Click

        Dim UDGroup1 As DataView
        Dim fileNameExt As String

        If ValidateStockUDGroup1File() = True Then

            UDGroup1 = gvUDGroup1.DataSource

            Using sfdSampleExport As New SaveFileDialog

                fileNameExt = GetFileNameExtension(txtImportUDGroup1FileName.Text)

                ' Only exact "xls" or "xlsx" proceed; other values show the UD group 1 error and
                ' exit.
                If fileNameExt = "xls" Then

                    sfdSampleExport.DefaultExt = "xls"
                    sfdSampleExport.Filter = "Excel File |*.xls"

                ElseIf fileNameExt = "xlsx" Then

                    sfdSampleExport.DefaultExt = "xlsx"
                    sfdSampleExport.Filter = "Excel File |*.xlsx"

                Else
                    MessageBox.Show("Stock UD Group 1 File Type is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub

                End If

                sfdSampleExport.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                sfdSampleExport.FileName = FileNameFormat(txtImportUDGroup1FileName.Text)

                If sfdSampleExport.ShowDialog = DialogResult.OK Then

                    ' The prior file is removed so the success message depends on DoExportTemplate
                    ' writing a new one.
                    If sfdSampleExport.OverwritePrompt Then

                        If File.Exists(sfdSampleExport.FileName) Then

                            File.Delete(sfdSampleExport.FileName)

                        End If

                    End If

                    Using dtExport As New DataTable

                        For Each dr As DataRowView In UDGroup1

                            ' Only rows whose IsUse is exactly "Y" become header columns.
                            If dr.Item("IsUse").ToString = "Y" Then

                                If dr.Row.Item("FileFieldColumn").ToString = String.Empty Then

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldName").ToString)

                                Else

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldColumn").ToString)

                                End If

                            End If

                        Next

                        DoExportTemplate(dtExport, sfdSampleExport.FileName)

                        If File.Exists(sfdSampleExport.FileName) Then MessageBox.Show("File Exported.", "Export Sample", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End Using

                End If

            End Using

        End If

    End Sub

    ''' <summary>
    ''' UD group 2 sample export, gated by ValidateStockUDGroup2File and reading gvUDGroup2 with its
    ''' import file name.
    ''' </summary>
    Private Sub btnExportUDGroup2Sample_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportUDGroup2Sample.Click

        Dim UDGroup2 As DataView
        Dim fileNameExt As String

        If ValidateStockUDGroup2File() = True Then

            UDGroup2 = gvUDGroup2.DataSource

            Using sfdSampleExport As New SaveFileDialog

                fileNameExt = GetFileNameExtension(txtImportUDGroup2FileName.Text)

                ' Only exact "xls" or "xlsx" proceed; other values show the UD group 2 error and
                ' exit.
                If fileNameExt = "xls" Then

                    sfdSampleExport.DefaultExt = "xls"
                    sfdSampleExport.Filter = "Excel File |*.xls"

                ElseIf fileNameExt = "xlsx" Then

                    sfdSampleExport.DefaultExt = "xlsx"
                    sfdSampleExport.Filter = "Excel File |*.xlsx"

                Else
                    MessageBox.Show("Stock UD Group 2 File Type is not valid, file type can only be xls or xlsx.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub

                End If

                sfdSampleExport.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                sfdSampleExport.FileName = FileNameFormat(txtImportUDGroup2FileName.Text)

                If sfdSampleExport.ShowDialog = DialogResult.OK Then

                    ' The confirmed existing file is deleted so a missing file afterwards means
                    ' the export did not write.
                    If sfdSampleExport.OverwritePrompt Then

                        If File.Exists(sfdSampleExport.FileName) Then

                            File.Delete(sfdSampleExport.FileName)

                        End If

                    End If

                    Using dtExport As New DataTable

                        For Each dr As DataRowView In UDGroup2

                            ' Rows marked "Y" supply the columns, using FileFieldColumn when set
                            ' and FileFieldName otherwise.
                            If dr.Item("IsUse").ToString = "Y" Then

                                If dr.Row.Item("FileFieldColumn").ToString = String.Empty Then

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldName").ToString)

                                Else

                                    dtExport.Columns.Add(dr.Row.Item("FileFieldColumn").ToString)

                                End If

                            End If

                        Next

                        ' DoExportTemplate reports its own errors; the check below shows success
                        ' only when a file now exists at the chosen path.
                        DoExportTemplate(dtExport, sfdSampleExport.FileName)

                        If File.Exists(sfdSampleExport.FileName) Then MessageBox.Show("File Exported.", "Export Sample", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End Using

                End If

            End Using

        End If

    End Sub

End Class
