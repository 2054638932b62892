' Stand-in for FlexCel XlsAdapter XlsFile, on NPOI (HSSF for .xls, XSSF for .xlsx); rows, columns and sheets are 1-based.
Imports System.IO
Imports FlexCel.Core
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel

Namespace FlexCel.XlsAdapter

    Public Class XlsFile
        Private FWorkbook As IWorkbook
        Private FActiveSheet As Integer = 1
        Private ReadOnly FAllowOverwritingFiles As Boolean
        Private ReadOnly FFormatter As New DataFormatter()

        Public Sub New(ByVal AllowOverwritingFiles As Boolean)
            FAllowOverwritingFiles = AllowOverwritingFiles
        End Sub

        Friend ReadOnly Property Workbook As IWorkbook
            Get
                Return FWorkbook
            End Get
        End Property

        ''' <summary>Reads an .xls or .xlsx file, told apart by its content. The file is not held open.</summary>
        Public Sub Open(ByVal FileName As String)
            Using ms As New MemoryStream(File.ReadAllBytes(FileName))
                FWorkbook = WorkbookFactory.Create(ms)
            End Using
            FActiveSheet = FWorkbook.ActiveSheetIndex + 1
        End Sub

        ''' <summary>Writes the workbook as .xls or .xlsx by FileName's extension; an existing file only when overwriting is allowed.</summary>
        Public Sub Save(ByVal FileName As String)
            If File.Exists(FileName) AndAlso Not FAllowOverwritingFiles Then
                Throw New IOException(String.Format("File ""{0}"" already exists.", FileName))
            End If
            Dim Target As IWorkbook = InFormatFor(FWorkbook, FileName)
            Using ms As New MemoryStream()
                Target.Write(ms, True)
                File.WriteAllBytes(FileName, ms.ToArray())
            End Using
        End Sub

        Public ReadOnly Property SheetCount As Integer
            Get
                Return FWorkbook.NumberOfSheets
            End Get
        End Property

        Public Property ActiveSheet As Integer
            Get
                Return FActiveSheet
            End Get
            Set(ByVal value As Integer)
                If value < 1 OrElse value > SheetCount Then
                    Throw New ArgumentOutOfRangeException("ActiveSheet", value, "Sheet index must be between 1 and " & SheetCount)
                End If
                FActiveSheet = value
            End Set
        End Property

        Public Property SheetName As String
            Get
                Return FWorkbook.GetSheetName(FActiveSheet - 1)
            End Get
            Set(ByVal value As String)
                FWorkbook.SetSheetName(FActiveSheet - 1, value)
            End Set
        End Property

        Private ReadOnly Property Sheet As ISheet
            Get
                Return FWorkbook.GetSheetAt(FActiveSheet - 1)
            End Get
        End Property

        ''' <summary>The last row holding anything, 0 for an empty sheet.</summary>
        Public ReadOnly Property RowCount As Integer
            Get
                If Sheet.PhysicalNumberOfRows = 0 Then Return 0
                Return Sheet.LastRowNum + 1
            End Get
        End Property

        ''' <summary>The last column used in any row of the sheet.</summary>
        Public ReadOnly Property ColCount As Integer
            Get
                Dim Result As Integer = 0
                For r As Integer = 0 To RowCount - 1
                    Dim aRow As IRow = Sheet.GetRow(r)
                    If aRow IsNot Nothing Then Result = Math.Max(Result, CInt(aRow.LastCellNum))
                Next
                Return Result
            End Get
        End Property

        ''' <summary>How many cells the row stores (not its last column).</summary>
        Public Function ColCountInRow(ByVal Row As Integer) As Integer
            Dim aRow As IRow = Sheet.GetRow(Row - 1)
            If aRow Is Nothing Then Return 0
            Return aRow.Cells.Count
        End Function

        ''' <summary>The column of the Index-th stored cell of the row, cells in column order.</summary>
        Public Function ColFromIndex(ByVal Row As Integer, ByVal Index As Integer) As Integer
            Return CellAtIndex(Row, Index).ColumnIndex + 1
        End Function

        ''' <summary>
        ''' The raw value of the Index-th stored cell of the row: Double, String, Boolean, a TFormula
        ''' holding the result stored in the file, the error text (e.g. "#DIV/0!"), or Nothing when blank.
        ''' XF receives the cell's format index.
        ''' </summary>
        Public Function GetCellValueIndexed(ByVal Row As Integer, ByVal Index As Integer, ByRef XF As Integer) As Object
            Dim aCell As ICell = CellAtIndex(Row, Index)
            XF = aCell.CellStyle.Index
            Select Case aCell.CellType
                Case CellType.Formula
                    Return New TFormula("=" & aCell.CellFormula, ValueOf(aCell, aCell.CachedFormulaResultType))
                Case Else
                    Return ValueOf(aCell, aCell.CellType)
            End Select
        End Function

        ''' <summary>The cell's text as displayed with its number format; a formula shows its stored result.</summary>
        Public Function GetStringFromCell(ByVal Row As Integer, ByVal Col As Integer) As TRichString
            Dim aRow As IRow = Sheet.GetRow(Row - 1)
            Dim aCell As ICell = If(aRow Is Nothing, Nothing, aRow.GetCell(Col - 1))
            If aCell Is Nothing Then Return New TRichString(String.Empty)
            If aCell.CellType <> CellType.Formula Then Return New TRichString(FFormatter.FormatCellValue(aCell))

            Select Case aCell.CachedFormulaResultType
                Case CellType.Numeric
                    Return New TRichString(FFormatter.FormatRawCellContents(aCell.NumericCellValue, aCell.CellStyle.DataFormat, aCell.CellStyle.GetDataFormatString()))
                Case CellType.Boolean
                    Return New TRichString(If(aCell.BooleanCellValue, "TRUE", "FALSE"))
                Case Else
                    Return New TRichString(Convert.ToString(ValueOf(aCell, aCell.CachedFormulaResultType)))
            End Select
        End Function

        Private Function CellAtIndex(ByVal Row As Integer, ByVal Index As Integer) As ICell
            Dim aRow As IRow = Sheet.GetRow(Row - 1)
            If aRow Is Nothing OrElse Index < 1 OrElse Index > aRow.Cells.Count Then
                Throw New ArgumentOutOfRangeException("Index", Index, String.Format("Row {0} has no cell number {1}.", Row, Index))
            End If
            Return aRow.Cells(Index - 1)
        End Function

        Private Shared Function ValueOf(ByVal aCell As ICell, ByVal aType As CellType) As Object
            Select Case aType
                Case CellType.Numeric
                    Return aCell.NumericCellValue
                Case CellType.String
                    Return aCell.StringCellValue
                Case CellType.Boolean
                    Return aCell.BooleanCellValue
                Case CellType.Error
                    Return FormulaError.ForInt(aCell.ErrorCellValue).String
                Case Else
                    Return Nothing
            End Select
        End Function

        ''' <summary>
        ''' Inserts copies of SheetCount sheets of SourceWorkbook, from SourceSheet on, before DestSheet
        ''' (SheetCount + 1 adds them at the end), keeping their names, values, formulas and number formats.
        ''' </summary>
        Public Sub InsertAndCopySheets(ByVal SourceSheet As Integer, ByVal DestSheet As Integer, ByVal SheetCount As Integer, ByVal SourceWorkbook As XlsFile)
            Dim Styles As New Dictionary(Of String, ICellStyle)
            For i As Integer = 0 To SheetCount - 1
                Dim Name As String = SourceWorkbook.Workbook.GetSheetName(SourceSheet - 1 + i)
                CopySheet(SourceWorkbook.Workbook.GetSheetAt(SourceSheet - 1 + i), FWorkbook.CreateSheet(Name), Styles)
                FWorkbook.SetSheetOrder(Name, DestSheet - 1 + i)
            Next
        End Sub

        ''' <summary>Copies each cell's value or formula and number format; Styles holds the target's style for each format.</summary>
        Private Shared Sub CopySheet(ByVal SrcSheet As ISheet, ByVal DstSheet As ISheet, ByVal Styles As Dictionary(Of String, ICellStyle))
            Dim Target As IWorkbook = DstSheet.Workbook
            For r As Integer = 0 To SrcSheet.LastRowNum
                Dim SrcRow As IRow = SrcSheet.GetRow(r)
                If SrcRow Is Nothing Then Continue For
                Dim DstRow As IRow = DstSheet.CreateRow(r)
                For Each SrcCell As ICell In SrcRow.Cells
                    Dim DstCell As ICell = DstRow.CreateCell(SrcCell.ColumnIndex)
                    Select Case SrcCell.CellType
                        Case CellType.Numeric : DstCell.SetCellValue(SrcCell.NumericCellValue)
                        Case CellType.String : DstCell.SetCellValue(SrcCell.StringCellValue)
                        Case CellType.Boolean : DstCell.SetCellValue(SrcCell.BooleanCellValue)
                        Case CellType.Formula : DstCell.SetCellFormula(SrcCell.CellFormula)
                        Case CellType.Error : DstCell.SetCellErrorValue(SrcCell.ErrorCellValue)
                    End Select
                    Dim Fmt As String = SrcCell.CellStyle.GetDataFormatString()
                    If Not Styles.ContainsKey(Fmt) Then
                        Styles(Fmt) = Target.CreateCellStyle()
                        Styles(Fmt).DataFormat = Target.CreateDataFormat().GetFormat(Fmt)
                    End If
                    DstCell.CellStyle = Styles(Fmt)
                Next
            Next
        End Sub

        ''' <summary>
        ''' The workbook itself when FileName's extension asks for its own format (or is neither .xls
        ''' nor .xlsx); else a copy in the other format holding each sheet's values, formulas and number
        ''' formats.
        ''' </summary>
        Private Shared Function InFormatFor(ByVal Source As IWorkbook, ByVal FileName As String) As IWorkbook
            Dim Ext As String = Path.GetExtension(FileName).ToLowerInvariant()
            Dim Target As IWorkbook
            If Ext = ".xls" AndAlso TypeOf Source Is XSSFWorkbook Then
                Target = New HSSFWorkbook()
            ElseIf Ext = ".xlsx" AndAlso TypeOf Source Is HSSFWorkbook Then
                Target = New XSSFWorkbook()
            Else
                Return Source
            End If

            Dim Styles As New Dictionary(Of String, ICellStyle)
            For s As Integer = 0 To Source.NumberOfSheets - 1
                CopySheet(Source.GetSheetAt(s), Target.CreateSheet(Source.GetSheetName(s)), Styles)
            Next
            Return Target
        End Function
    End Class

End Namespace
