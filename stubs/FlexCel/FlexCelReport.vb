' Stand-in for FlexCel Report FlexCelReport, on the XlsFile stand-in: fills a template's whole-table tags from the added tables.
'   <#Name.**>  the cell and the cells to its right take the captions (DataColumn.Caption) of table Name's columns.
'   <#Name.*>   the row takes table Name's first data row, one column per table column, and the rows under it the
'               other data rows; rows below the tag are moved down to make room (with no data rows the tag's row is
'               removed). At most one such tag in a row.
' Tags are matched case-insensitively and must fill their cell; expanded cells keep the tag cell's format.
Imports System.Text.RegularExpressions
Imports FlexCel.XlsAdapter
Imports NPOI.SS.UserModel

Namespace FlexCel.Report

    Public Class FlexCelReport
        Inherits System.ComponentModel.Component

        Private Shared ReadOnly TagPattern As New Regex("^<#([^.<>]+)\.(\*\*?)>$", RegexOptions.Compiled)
        Private ReadOnly FTables As New List(Of DataTable)

        Public Sub ClearTables()
            FTables.Clear()
        End Sub

        ''' <summary>Adds every table of the set, each known by its TableName.</summary>
        Public Sub AddTable(ByVal Tables As DataSet)
            For Each dt As DataTable In Tables.Tables
                FTables.Add(dt)
            Next
        End Sub

        ''' <summary>Fills TemplateFile's tags and writes OutputFile, as .xls or .xlsx by its extension.</summary>
        Public Sub Run(ByVal TemplateFile As String, ByVal OutputFile As String)
            Dim Xls As New XlsFile(True)
            Xls.Open(TemplateFile)
            Dim Wb As IWorkbook = Xls.Workbook
            For s As Integer = 0 To Wb.NumberOfSheets - 1
                FillSheet(Wb, Wb.GetSheetAt(s))
            Next
            Xls.Save(OutputFile)
        End Sub

        Private Sub FillSheet(ByVal Wb As IWorkbook, ByVal Sheet As ISheet)
            Dim DateStyles As New Dictionary(Of Short, ICellStyle)
            Dim r As Integer = 0
            While r <= Sheet.LastRowNum
                Dim aRow As IRow = Sheet.GetRow(r)
                Dim NextRow As Integer = r + 1
                If aRow IsNot Nothing Then
                    For Each TagCell As ICell In aRow.Cells.ToList()
                        If TagCell.CellType <> CellType.String Then Continue For
                        Dim m As Match = TagPattern.Match(TagCell.StringCellValue.Trim())
                        If Not m.Success Then Continue For

                        Dim dt As DataTable = FindTable(m.Groups(1).Value)
                        Dim Col As Integer = TagCell.ColumnIndex
                        Dim Style As ICellStyle = TagCell.CellStyle
                        If m.Groups(2).Value = "**" Then
                            For c As Integer = 0 To dt.Columns.Count - 1
                                Dim aCell As ICell = If(aRow.GetCell(Col + c), aRow.CreateCell(Col + c))
                                aCell.SetCellValue(dt.Columns(c).Caption)
                                aCell.CellStyle = Style
                            Next
                            If dt.Columns.Count = 0 Then aRow.RemoveCell(TagCell)
                        Else
                            Dim n As Integer = dt.Rows.Count
                            If n = 0 Then
                                ' No data: the tag's row goes and the rows below move up.
                                Sheet.RemoveRow(aRow)
                                Dim Last As Integer = Sheet.LastRowNum
                                If r < Last Then
                                    Sheet.ShiftRows(r + 1, Last, -1)
                                    ' HSSF keeps the emptied last row.
                                    Dim Left As IRow = Sheet.GetRow(Last)
                                    If Left IsNot Nothing AndAlso Left.Cells.Count = 0 Then Sheet.RemoveRow(Left)
                                End If
                                NextRow = r
                                Exit For
                            End If
                            If n > 1 AndAlso r < Sheet.LastRowNum Then Sheet.ShiftRows(r + 1, Sheet.LastRowNum, n - 1)
                            For i As Integer = 0 To n - 1
                                Dim DataRow As IRow = If(Sheet.GetRow(r + i), Sheet.CreateRow(r + i))
                                For c As Integer = 0 To dt.Columns.Count - 1
                                    Dim aCell As ICell = If(DataRow.GetCell(Col + c), DataRow.CreateCell(Col + c))
                                    aCell.CellStyle = Style
                                    SetValue(Wb, aCell, dt.Rows(i)(c), DateStyles)
                                Next
                            Next
                            NextRow = Math.Max(NextRow, r + n)
                        End If
                    Next
                End If
                r = NextRow
            End While
        End Sub

        Private Function FindTable(ByVal Name As String) As DataTable
            For Each dt As DataTable In FTables
                If String.Equals(dt.TableName, Name, StringComparison.OrdinalIgnoreCase) Then Return dt
            Next
            Throw New ArgumentException(String.Format("The report has no table named ""{0}"".", Name))
        End Function

        ''' <summary>Numbers as numbers, booleans as booleans, dates with a date format, nulls blank, the rest as text.</summary>
        Private Shared Sub SetValue(ByVal Wb As IWorkbook, ByVal aCell As ICell, ByVal Value As Object, ByVal DateStyles As Dictionary(Of Short, ICellStyle))
            If Value Is Nothing OrElse TypeOf Value Is DBNull Then
                aCell.SetBlank()
            ElseIf TypeOf Value Is Boolean Then
                aCell.SetCellValue(CBool(Value))
            ElseIf TypeOf Value Is Date Then
                Dim Style As ICellStyle = Nothing
                If Not DateStyles.TryGetValue(aCell.CellStyle.Index, Style) Then
                    Style = Wb.CreateCellStyle()
                    Style.CloneStyleFrom(aCell.CellStyle)
                    Style.DataFormat = Wb.CreateDataFormat().GetFormat("yyyy-mm-dd hh:mm:ss")
                    DateStyles(aCell.CellStyle.Index) = Style
                End If
                aCell.SetCellValue(CDate(Value))
                aCell.CellStyle = Style
            ElseIf TypeOf Value Is Byte OrElse TypeOf Value Is SByte OrElse TypeOf Value Is Short OrElse TypeOf Value Is UShort OrElse
                   TypeOf Value Is Integer OrElse TypeOf Value Is UInteger OrElse TypeOf Value Is Long OrElse TypeOf Value Is ULong OrElse
                   TypeOf Value Is Single OrElse TypeOf Value Is Double OrElse TypeOf Value Is Decimal Then
                aCell.SetCellValue(Convert.ToDouble(Value))
            Else
                aCell.SetCellValue(Convert.ToString(Value))
            End If
        End Sub
    End Class

End Namespace
