' Builds T-SQL text for a stock and sales data integration. Stored-procedure bodies import mapped
' file columns into the stock master, stock-location price and stock lookup tables. Upsert
' templates save the file-format and integration setup rows, and select scripts export sales
' documents. Each mapping row pairs a target table column (FileFieldName) with a source column
' (FileFieldColumn), which becomes a procedure parameter written as @ plus that name. The public
' procedure builders declare those parameters from the row's type columns, open a transaction and
' splice in a body from a private builder chosen by import kind. Tokens ending in #s are left in
' the text as they are, and the sales export scripts share staging state through AcProcessTemp and
' AcCsmExportConfirm, keyed by the @AcObjectID#s token.
Imports SmartIntegration
Imports System.Text

''' <summary>
''' Has no fields. Every method starts its own StringBuilder and only returns text, so the builders
''' can be called in any order and in any number.
''' </summary>
Public Class SmartScriptGenerator

    ''' <summary>
    ''' Produces the body of the stock master import procedure. It first emits an insert-if-missing
    ''' script for each mapped lookup ID (UOM, brand, group, category, colour, size and the three
    ''' user-defined groups), in the order their rows occur in drColumn. Next it upserts
    ''' AcStockCompany keyed by company, stock and UOM. When IsGenerateAllStockLocation is True, it
    ''' then refreshes and backfills AcStockLocation for that stock.
    ''' </summary>
    Private Function GenerateStockMasterInsertScript(ByVal drColumn() As DataRow, ByVal IsGenerateAllStockLocation As Boolean) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim CompID As String
        Dim StockID As String
        Dim StockUOMID As String
        Dim POSPrice As String
        ' The key holders start empty and are filled from the AcCompanyID, AcStockID and
        ' AcStockUOMID rows. Every existence test and WHERE clause below takes its operands from
        ' these three values, so each of them must be mapped for those conditions to have a
        ' right-hand side.
        CompID = ""
        StockID = ""
        StockUOMID = ""
        ' Unlike the three keys, this starts as a SQL literal, so it can be dropped straight into
        ' the select list of the location insert.
        POSPrice = "0"
        ' One pass classifies the rows by FileFieldName, and each name matches at most one branch.
        ' If a key name appears twice, the later row wins for the key holders, while every lookup
        ' row still emits its own script. For example, the row (AcStockBrandID, Brand) adds a
        ' script that inserts @Brand into AcStockBrand when it is absent.
        For Each colW As DataRow In drColumn
            If colW("FileFieldName").ToString() = "AcCompanyID" Then
                CompID = "@" & colW("FileFieldColumn").ToString()
            ElseIf colW("FileFieldName").ToString() = "AcStockID" Then
                StockID = "@" & colW("FileFieldColumn").ToString()
            ElseIf colW("FileFieldName").ToString() = "AcStockUOMID" Then
                StockUOMID = "@" & colW("FileFieldColumn").ToString()
                ' The UOM row is both a key and a lookup, so its insert-if-missing script lands
                ' ahead of the AcStockCompany statements that refer to the UOM.
                strSQL.AppendLine(GenerateStockUOMInsertScript(colW("FileFieldColumn").ToString()))
                strSQL.AppendLine("")
            ElseIf colW("FileFieldName").ToString() = "StockPrice1" Then
                ' StockPrice1 is held only for the per-location insert below, where it is written
                ' as StockPOSPrice. Without it, new location rows get the price 0.
                POSPrice = "@" & colW("FileFieldColumn").ToString()
            ElseIf colW("FileFieldName").ToString() = "AcStockBrandID" Then
                strSQL.AppendLine(GenerateStockBrandInsertScript(colW("FileFieldColumn").ToString()))
                strSQL.AppendLine("")
            ElseIf colW("FileFieldName").ToString() = "AcStockGroupID" Then
                strSQL.AppendLine(GenerateStockGroupInsertScript(colW("FileFieldColumn").ToString()))
                strSQL.AppendLine("")
            ElseIf colW("FileFieldName").ToString() = "AcStockCategoryID" Then
                strSQL.AppendLine(GenerateStockCategoryInsertScript(colW("FileFieldColumn").ToString()))
                strSQL.AppendLine("")
            ElseIf colW("FileFieldName").ToString() = "AcStockColorID" Then
                strSQL.AppendLine(GenerateStockColorInsertScript(colW("FileFieldColumn").ToString()))
                strSQL.AppendLine("")
            ElseIf colW("FileFieldName").ToString() = "AcStockSizeID" Then
                strSQL.AppendLine(GenerateStockSizeInsertScript(colW("FileFieldColumn").ToString()))
                strSQL.AppendLine("")
            ElseIf colW("FileFieldName").ToString() = "AcStockUDGroup1ID" Then
                strSQL.AppendLine(GenerateStockUDGroup1InsertScript(colW("FileFieldColumn").ToString()))
                strSQL.AppendLine("")
            ElseIf colW("FileFieldName").ToString() = "AcStockUDGroup2ID" Then
                strSQL.AppendLine(GenerateStockUDGroup2InsertScript(colW("FileFieldColumn").ToString()))
                strSQL.AppendLine("")
            ElseIf colW("FileFieldName").ToString() = "AcStockUDGroup3ID" Then
                strSQL.AppendLine(GenerateStockUDGroup3InsertScript(colW("FileFieldColumn").ToString()))
                strSQL.AppendLine("")
            End If
        Next
        ' The existence test and the UPDATE's WHERE clause use the same three keys. A given
        ' company, stock and UOM therefore either gets one new row or updates the row that already
        ' matches.
        strSQL.AppendLine("If Not Exists(Select 1 From AcStockCompany Where ")
        strSQL.AppendLine("AcCompanyID=" & CompID)
        strSQL.AppendLine("And AcStockID=" & StockID)
        strSQL.AppendLine("And AcStockUOMID=" & StockUOMID & ")")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Insert Into AcStockCompany(")
        ' The insert columns and the select values come from two separate passes over the same
        ' array in the same order, so column i pairs with parameter i. For example, the rows
        ' (AcStockID, ItemCode) and (StockPrice1, Price) give 'AcStockID,StockPrice1,' and
        ' '@ItemCode,@Price,'. The trailing comma of each pass is absorbed by the fixed columns
        ' appended next.
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString())
            strSQL.Append(",")
        Next
        strSQL.AppendLine("AcStockCompanyID,CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("Select ")

        For Each colW As DataRow In drColumn
            strSQL.Append("@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        ' NEWID() supplies the surrogate AcStockCompanyID. The audit columns get the fixed user
        ' literal and the server time, and Stamp starts at 0.
        strSQL.AppendLine("NEWID(),'ILINX',GETDATE(),'ILINX',GETDATE(),0 ")
        strSQL.AppendLine("END")
        strSQL.AppendLine("ELSE")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Update AcStockCompany Set ")
        ' The UPDATE reassigns every mapped column, the key columns included (to the values they
        ' already match). It raises Stamp by one, so each re-import of an existing row increments
        ' it.
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString() & "=@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.AppendLine("EditBy='ILINX',EditDate=GetDate(),Stamp=Stamp+1")
        strSQL.AppendLine("Where")
        strSQL.AppendLine("AcCompanyID=" & CompID)
        strSQL.AppendLine("And AcStockID=" & StockID)
        strSQL.AppendLine("And AcStockUOMID=" & StockUOMID)
        strSQL.AppendLine("END")

        ' This block sits after the IF/ELSE rather than inside it, so it runs whether the stock
        ' row was just inserted or updated.
        If IsGenerateAllStockLocation = True Then
            strSQL.AppendLine("")
            ' Refreshes the POS price on every existing location row of this stock and UOM. The
            ' price assignment ends with a line break and its comma opens the next line, which
            ' still reads as valid SQL. With no StockPrice1 row, only the audit columns and Stamp
            ' are touched.
            strSQL.AppendLine("Update AcStockLocation Set")
            For Each colW As DataRow In drColumn
                If colW("FileFieldName").ToString() = "StockPrice1" Then
                    strSQL.AppendLine("StockPOSPrice=@" & colW("FileFieldColumn").ToString())
                    strSQL.Append(",")
                End If
            Next
            strSQL.AppendLine("EditBy='ILINX',EditDate=GetDate(),Stamp=Stamp+1")
            strSQL.AppendLine("Where")
            strSQL.AppendLine("AcCompanyID=" & CompID)
            strSQL.AppendLine("And AcStockID=" & StockID)
            strSQL.AppendLine("And AcStockUOMID=" & StockUOMID)

            ' Backfill step: adds one AcStockLocation row, active at POS ('Y') and with a new
            ' GUID, for each AcLocation of the company that has none yet for this stock and UOM.
            ' Because it runs after the UPDATE, the new rows take their price from this select
            ' list instead.
            strSQL.AppendLine("")
            strSQL.AppendLine("Insert Into AcStockLocation")
            strSQL.AppendLine("(AcCompanyID,AcStockID,AcStockUOMID,StockPOSPrice,AcStockLocationID,AcLocationID,StockIsActiveAtPOS,CreateBy,CreateDate,EditBy,EditDate,Stamp)")
            strSQL.AppendLine("Select ")
            strSQL.Append(CompID & "," & StockID & "," & StockUOMID & "," & POSPrice)
            strSQL.AppendLine(", NEWID(),AcLocationID,'Y','ILINX',GETDATE(),'ILINX',GETDATE(),0 ")
            strSQL.AppendLine("From AcLocation a")
            strSQL.AppendLine("Where")
            strSQL.AppendLine("AcCompanyID=" & CompID)
            ' The correlated NOT EXISTS matches on the location (a.AcLocationID=b.AcLocationID)
            ' plus the stock keys. Re-running the procedure therefore adds nothing for locations
            ' that are already covered.
            strSQL.AppendLine("And Not Exists(Select 1 From AcStockLocation b Where a.AcLocationID=b.AcLocationID")
            strSQL.AppendLine("And AcCompanyID=" & CompID)
            strSQL.AppendLine("And AcStockID=" & StockID)
            strSQL.AppendLine("And AcStockUOMID=" & StockUOMID & ")")
        End If

        Return strSQL.ToString()
    End Function

    Private Function GenerateStockBrandInsertScript(ByVal colName As String) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockBrandID As String
        StockBrandID = "@" & colName
        strSQL.AppendLine("Insert Into AcStockBrand")
        strSQL.AppendLine("(AcStockBrandID,AcStockBrandDesc,CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        ' A SELECT with a WHERE clause and no FROM returns either one row or none, and this is
        ' what lets a single INSERT act conditionally.
        strSQL.AppendLine("Select " & StockBrandID & "," & StockBrandID & ",'ILINX',GETDATE(),'ILINX',GETDATE(),0")
        strSQL.AppendLine("Where Not Exists (Select 1 From AcStockBrand Where AcStockBrandID=" & StockBrandID & ")")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same insert-if-missing pattern against AcStockGroup, reached from the stock master body when
    ''' an AcStockGroupID row is mapped. The group's description starts as its code.
    ''' </summary>
    Private Function GenerateStockGroupInsertScript(ByVal colName As String) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockGroupID As String
        StockGroupID = "@" & colName
        strSQL.AppendLine("Insert Into AcStockGroup")
        strSQL.AppendLine("(AcStockGroupID,AcStockGroupDesc,CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("Select " & StockGroupID & "," & StockGroupID & ",'ILINX',GETDATE(),'ILINX',GETDATE(),0")
        strSQL.AppendLine("Where Not Exists (Select 1 From AcStockGroup Where AcStockGroupID=" & StockGroupID & ")")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same insert-if-missing pattern against AcStockCategory, used for the AcStockCategoryID row
    ''' of the stock master mapping. An existing category is left as it is.
    ''' </summary>
    Private Function GenerateStockCategoryInsertScript(ByVal colName As String) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockCatID As String
        StockCatID = "@" & colName
        strSQL.AppendLine("Insert Into AcStockCategory")
        strSQL.AppendLine("(AcStockCategoryID,AcStockCategoryDesc,CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("Select " & StockCatID & "," & StockCatID & ",'ILINX',GETDATE(),'ILINX',GETDATE(),0")
        strSQL.AppendLine("Where Not Exists (Select 1 From AcStockCategory Where AcStockCategoryID=" & StockCatID & ")")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same insert-if-missing pattern against AcStockColor, used for the AcStockColorID row. The
    ''' new colour's ID and description both take the parameter value.
    ''' </summary>
    Private Function GenerateStockColorInsertScript(ByVal colName As String) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockColorID As String
        StockColorID = "@" & colName
        strSQL.AppendLine("Insert Into AcStockColor")
        strSQL.AppendLine("(AcStockColorID,AcStockColorDesc,CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("Select " & StockColorID & "," & StockColorID & ",'ILINX',GETDATE(),'ILINX',GETDATE(),0")
        strSQL.AppendLine("Where Not Exists (Select 1 From AcStockColor Where AcStockColorID=" & StockColorID & ")")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same insert-if-missing pattern against AcStockSize, used for the AcStockSizeID row. A repeat
    ''' run finds the size and inserts nothing.
    ''' </summary>
    Private Function GenerateStockSizeInsertScript(ByVal colName As String) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockSizeID As String
        StockSizeID = "@" & colName
        strSQL.AppendLine("Insert Into AcStockSize")
        strSQL.AppendLine("(AcStockSizeID,AcStockSizeDesc,CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("Select " & StockSizeID & "," & StockSizeID & ",'ILINX',GETDATE(),'ILINX',GETDATE(),0")
        strSQL.AppendLine("Where Not Exists (Select 1 From AcStockSize Where AcStockSizeID=" & StockSizeID & ")")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same pattern against AcStockUOM. The stock master body emits it before the AcStockCompany
    ''' upsert, so a UOM first seen in a file is created as the code itself before the stock row
    ''' refers to it.
    ''' </summary>
    Private Function GenerateStockUOMInsertScript(ByVal colName As String) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockUOMID As String
        StockUOMID = "@" & colName
        strSQL.AppendLine("Insert Into AcStockUOM")
        strSQL.AppendLine("(AcStockUOMID,AcStockUOMDesc,CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("Select " & StockUOMID & "," & StockUOMID & ",'ILINX',GETDATE(),'ILINX',GETDATE(),0")
        strSQL.AppendLine("Where Not Exists (Select 1 From AcStockUOM Where AcStockUOMID=" & StockUOMID & ")")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same insert-if-missing pattern against AcStockUDGroup1, emitted for an AcStockUDGroup1ID row
    ''' of the stock master mapping.
    ''' </summary>
    Private Function GenerateStockUDGroup1InsertScript(ByVal colName As String) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockUDGroup1ID As String
        StockUDGroup1ID = "@" & colName
        strSQL.AppendLine("Insert Into AcStockUDGroup1")
        strSQL.AppendLine("(AcStockUDGroup1ID,AcStockUDGroup1Desc,CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("Select " & StockUDGroup1ID & "," & StockUDGroup1ID & ",'ILINX',GETDATE(),'ILINX',GETDATE(),0")
        strSQL.AppendLine("Where Not Exists (Select 1 From AcStockUDGroup1 Where AcStockUDGroup1ID=" & StockUDGroup1ID & ")")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same insert-if-missing pattern against AcStockUDGroup2, emitted for an AcStockUDGroup2ID row
    ''' of the stock master mapping.
    ''' </summary>
    Private Function GenerateStockUDGroup2InsertScript(ByVal colName As String) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockUDGroup2ID As String
        StockUDGroup2ID = "@" & colName
        strSQL.AppendLine("Insert Into AcStockUDGroup2")
        strSQL.AppendLine("(AcStockUDGroup2ID,AcStockUDGroup2Desc,CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("Select " & StockUDGroup2ID & "," & StockUDGroup2ID & ",'ILINX',GETDATE(),'ILINX',GETDATE(),0")
        strSQL.AppendLine("Where Not Exists (Select 1 From AcStockUDGroup2 Where AcStockUDGroup2ID=" & StockUDGroup2ID & ")")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same insert-if-missing pattern against AcStockUDGroup3, emitted for an AcStockUDGroup3ID row
    ''' of the stock master mapping.
    ''' </summary>
    Private Function GenerateStockUDGroup3InsertScript(ByVal colName As String) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockUDGroup3ID As String
        StockUDGroup3ID = "@" & colName
        strSQL.AppendLine("Insert Into AcStockUDGroup3")
        strSQL.AppendLine("(AcStockUDGroup3ID,AcStockUDGroup3Desc,CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("Select " & StockUDGroup3ID & "," & StockUDGroup3ID & ",'ILINX',GETDATE(),'ILINX',GETDATE(),0")
        strSQL.AppendLine("Where Not Exists (Select 1 From AcStockUDGroup3 Where AcStockUDGroup3ID=" & StockUDGroup3ID & ")")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Builds the body of the stock-location price import. It first creates the location if the
    ''' company lacks it, then upserts one AcStockLocation row keyed by company, location, stock and
    ''' UOM. Unlike the master body, every column of the upsert comes straight from drColumn, so the
    ''' price reaches the table through whichever row maps StockPOSPrice.
    ''' </summary>
    Private Function GenerateStockPOSPriceInsertScript(ByVal drColumn() As DataRow) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim CompID As String
        Dim StockID As String
        Dim StockUOMID As String
        Dim POSPrice As String
        Dim LocID As String
        CompID = ""
        StockID = ""
        StockUOMID = ""
        POSPrice = ""
        LocID = ""
        ' Captures the key parameters that are used in the existence checks and WHERE clauses. All
        ' rows, keys included, are written again by the column loops further down.
        For Each colW As DataRow In drColumn
            If colW("FileFieldName").ToString() = "AcCompanyID" Then
                CompID = "@" & colW("FileFieldColumn").ToString()
            ElseIf colW("FileFieldName").ToString() = "AcStockID" Then
                StockID = "@" & colW("FileFieldColumn").ToString()
            ElseIf colW("FileFieldName").ToString() = "AcStockUOMID" Then
                StockUOMID = "@" & colW("FileFieldColumn").ToString()
            ElseIf colW("FileFieldName").ToString() = "StockPOSPrice" Then
                POSPrice = "@" & colW("FileFieldColumn").ToString()
            ElseIf colW("FileFieldName").ToString() = "AcLocationID" Then
                LocID = "@" & colW("FileFieldColumn").ToString()
            End If
        Next

        ' A missing location is created with its ID reused as its description, so the
        ' stock-location row that follows can refer to it. An existing location is left untouched.
        strSQL.AppendLine("If Not Exists(Select 1 From AcLocation Where ")
        strSQL.AppendLine("AcLocationID=" & LocID)
        strSQL.AppendLine("And AcCompanyID=" & CompID & ")")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Insert Into AcLocation(AcLocationID,AcCompanyID,AcLocationDesc,CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("Select " & LocID & "," & CompID & "," & LocID & ",")
        strSQL.AppendLine("'ILINX',GETDATE(),'ILINX',GETDATE(),0")
        strSQL.AppendLine("END")
        strSQL.AppendLine("")

        ' The four-key existence test is repeated word for word in the UPDATE's WHERE clause, so
        ' one price row per company, location, stock and UOM is either created or updated.
        strSQL.AppendLine("If Not Exists(Select 1 From AcStockLocation Where ")
        strSQL.AppendLine("AcCompanyID=" & CompID)
        strSQL.AppendLine("And AcLocationID=" & LocID)
        strSQL.AppendLine("And AcStockID=" & StockID)
        strSQL.AppendLine("And AcStockUOMID=" & StockUOMID & ")")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Insert Into AcStockLocation(")
        ' As in the master body, the column pass and the value pass walk drColumn in the same
        ' order so that names and parameters line up. Append followed by AppendLine("") ends the
        ' column list with a line break.
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("AcStockLocationID,CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("")
        strSQL.AppendLine("Select ")
        For Each colW As DataRow In drColumn
            strSQL.Append("@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        ' Appended without a line break, so END follows on the same line after the trailing space.
        strSQL.Append("NEWID(),'ILINX',GETDATE(),'ILINX',GETDATE(),0 ")
        strSQL.AppendLine("END")
        strSQL.AppendLine("ELSE")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Update AcStockLocation Set ")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString() & "=@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.AppendLine("EditBy='ILINX',EditDate=GetDate(),Stamp=Stamp+1")
        strSQL.AppendLine("Where")
        strSQL.AppendLine("AcCompanyID=" & CompID)
        strSQL.AppendLine("And AcLocationID=" & LocID)
        strSQL.AppendLine("And AcStockID=" & StockID)
        strSQL.AppendLine("And AcStockUOMID=" & StockUOMID)
        strSQL.AppendLine("END")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Full upsert for a stock brand import, keyed by the parameter of the AcStockBrandID row.
    ''' Every mapped row becomes an insert column and an update assignment. No NEWID() is added
    ''' because the mapped ID is the brand's key. A row mapped to AcStockBrandDesc therefore sets
    ''' and later updates the description, which the single-parameter overload never does.
    ''' </summary>
    Private Function GenerateStockBrandInsertScript(ByVal drColumn() As DataRow) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockBrandID As String
        StockBrandID = ""
        For Each colW As DataRow In drColumn
            If colW("FileFieldName").ToString() = "AcStockBrandID" Then
                StockBrandID = "@" & colW("FileFieldColumn").ToString()
            End If
        Next
        ' The existence test and the UPDATE's WHERE clause both use only the captured ID. The
        ' AcStockBrandID row must be mapped for either clause to have an operand.
        strSQL.AppendLine("If Not Exists(Select 1 From AcStockBrand Where ")
        strSQL.AppendLine("AcStockBrandID=" & StockBrandID & ")")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Insert Into AcStockBrand(")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("")
        strSQL.AppendLine("Select ")

        For Each colW As DataRow In drColumn
            strSQL.Append("@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("'ILINX',GETDATE(),'ILINX',GETDATE(),0 ")
        strSQL.AppendLine("END")
        strSQL.AppendLine("ELSE")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Update AcStockBrand Set ")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString() & "=@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.AppendLine("EditBy='ILINX',EditDate=GetDate(),Stamp=Stamp+1")
        strSQL.AppendLine("Where")
        strSQL.AppendLine("AcStockBrandID=" & StockBrandID)
        strSQL.AppendLine("END")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same full upsert as the brand version, against AcStockGroup and keyed by the AcStockGroupID
    ''' row's parameter. It is chosen by the grouping procedure builder.
    ''' </summary>
    Private Function GenerateStockGroupInsertScript(ByVal drColumn() As DataRow) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockGroupID As String
        StockGroupID = ""
        For Each colW As DataRow In drColumn
            If colW("FileFieldName").ToString() = "AcStockGroupID" Then
                StockGroupID = "@" & colW("FileFieldColumn").ToString()
            End If
        Next
        strSQL.AppendLine("If Not Exists(Select 1 From AcStockGroup Where ")
        strSQL.AppendLine("AcStockGroupID=" & StockGroupID & ")")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Insert Into AcStockGroup(")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("")
        strSQL.AppendLine("Select ")

        For Each colW As DataRow In drColumn
            strSQL.Append("@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("'ILINX',GETDATE(),'ILINX',GETDATE(),0 ")
        strSQL.AppendLine("END")
        strSQL.AppendLine("ELSE")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Update AcStockGroup Set ")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString() & "=@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.AppendLine("EditBy='ILINX',EditDate=GetDate(),Stamp=Stamp+1")
        strSQL.AppendLine("Where")
        strSQL.AppendLine("AcStockGroupID=" & StockGroupID)
        strSQL.AppendLine("END")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same full upsert against AcStockCategory, keyed by the AcStockCategoryID row. Mapped
    ''' description or other columns are rewritten on every import.
    ''' </summary>
    Private Function GenerateStockCategoryInsertScript(ByVal drColumn() As DataRow) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockCatID As String
        StockCatID = ""
        For Each colW As DataRow In drColumn
            If colW("FileFieldName").ToString() = "AcStockCategoryID" Then
                StockCatID = "@" & colW("FileFieldColumn").ToString()
            End If
        Next
        strSQL.AppendLine("If Not Exists(Select 1 From AcStockCategory Where ")
        strSQL.AppendLine("AcStockCategoryID=" & StockCatID & ")")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Insert Into AcStockCategory(")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("")
        strSQL.AppendLine("Select ")

        For Each colW As DataRow In drColumn
            strSQL.Append("@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("'ILINX',GETDATE(),'ILINX',GETDATE(),0 ")
        strSQL.AppendLine("END")
        strSQL.AppendLine("ELSE")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Update AcStockCategory Set ")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString() & "=@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.AppendLine("EditBy='ILINX',EditDate=GetDate(),Stamp=Stamp+1")
        strSQL.AppendLine("Where")
        strSQL.AppendLine("AcStockCategoryID=" & StockCatID)
        strSQL.AppendLine("END")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same full upsert against AcStockColor, keyed by the AcStockColorID row. Stamp rises by one
    ''' each time an existing colour is re-imported.
    ''' </summary>
    Private Function GenerateStockColorInsertScript(ByVal drColumn() As DataRow) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockColorID As String
        StockColorID = ""
        For Each colW As DataRow In drColumn
            If colW("FileFieldName").ToString() = "AcStockColorID" Then
                StockColorID = "@" & colW("FileFieldColumn").ToString()
            End If
        Next
        strSQL.AppendLine("If Not Exists(Select 1 From AcStockColor Where ")
        strSQL.AppendLine("AcStockColorID=" & StockColorID & ")")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Insert Into AcStockColor(")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("")
        strSQL.AppendLine("Select ")

        For Each colW As DataRow In drColumn
            strSQL.Append("@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("'ILINX',GETDATE(),'ILINX',GETDATE(),0 ")
        strSQL.AppendLine("END")
        strSQL.AppendLine("ELSE")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Update AcStockColor Set ")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString() & "=@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.AppendLine("EditBy='ILINX',EditDate=GetDate(),Stamp=Stamp+1")
        strSQL.AppendLine("Where")
        strSQL.AppendLine("AcStockColorID=" & StockColorID)
        strSQL.AppendLine("END")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same full upsert against AcStockSize, keyed by the AcStockSizeID row. Columns pair with
    ''' parameters by their position in drColumn.
    ''' </summary>
    Private Function GenerateStockSizeInsertScript(ByVal drColumn() As DataRow) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockSizeID As String
        StockSizeID = ""
        For Each colW As DataRow In drColumn
            If colW("FileFieldName").ToString() = "AcStockSizeID" Then
                StockSizeID = "@" & colW("FileFieldColumn").ToString()
            End If
        Next
        strSQL.AppendLine("If Not Exists(Select 1 From AcStockSize Where ")
        strSQL.AppendLine("AcStockSizeID=" & StockSizeID & ")")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Insert Into AcStockSize(")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("")
        strSQL.AppendLine("Select ")

        For Each colW As DataRow In drColumn
            strSQL.Append("@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("'ILINX',GETDATE(),'ILINX',GETDATE(),0 ")
        strSQL.AppendLine("END")
        strSQL.AppendLine("ELSE")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Update AcStockSize Set ")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString() & "=@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.AppendLine("EditBy='ILINX',EditDate=GetDate(),Stamp=Stamp+1")
        strSQL.AppendLine("Where")
        strSQL.AppendLine("AcStockSizeID=" & StockSizeID)
        strSQL.AppendLine("END")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same full upsert against AcStockUDGroup1, keyed by the AcStockUDGroup1ID row's parameter.
    ''' </summary>
    Private Function GenerateStockUDGroup1InsertScript(ByVal drColumn() As DataRow) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockUDGroup1ID As String
        StockUDGroup1ID = ""
        For Each colW As DataRow In drColumn
            If colW("FileFieldName").ToString() = "AcStockUDGroup1ID" Then
                StockUDGroup1ID = "@" & colW("FileFieldColumn").ToString()
            End If
        Next
        strSQL.AppendLine("If Not Exists(Select 1 From AcStockUDGroup1 Where ")
        strSQL.AppendLine("AcStockUDGroup1ID=" & StockUDGroup1ID & ")")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Insert Into AcStockUDGroup1(")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("")
        strSQL.AppendLine("Select ")

        For Each colW As DataRow In drColumn
            strSQL.Append("@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("'ILINX',GETDATE(),'ILINX',GETDATE(),0 ")
        strSQL.AppendLine("END")
        strSQL.AppendLine("ELSE")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Update AcStockUDGroup1 Set ")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString() & "=@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.AppendLine("EditBy='ILINX',EditDate=GetDate(),Stamp=Stamp+1")
        strSQL.AppendLine("Where")
        strSQL.AppendLine("AcStockUDGroup1ID=" & StockUDGroup1ID)
        strSQL.AppendLine("END")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same full upsert against AcStockUDGroup2, keyed by the AcStockUDGroup2ID row's parameter.
    ''' </summary>
    Private Function GenerateStockUDGroup2InsertScript(ByVal drColumn() As DataRow) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockUDGroup2ID As String
        StockUDGroup2ID = ""
        For Each colW As DataRow In drColumn
            If colW("FileFieldName").ToString() = "AcStockUDGroup2ID" Then
                StockUDGroup2ID = "@" & colW("FileFieldColumn").ToString()
            End If
        Next
        strSQL.AppendLine("If Not Exists(Select 1 From AcStockUDGroup2 Where ")
        strSQL.AppendLine("AcStockUDGroup2ID=" & StockUDGroup2ID & ")")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Insert Into AcStockUDGroup2(")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("")
        strSQL.AppendLine("Select ")

        For Each colW As DataRow In drColumn
            strSQL.Append("@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("'ILINX',GETDATE(),'ILINX',GETDATE(),0 ")
        strSQL.AppendLine("END")
        strSQL.AppendLine("ELSE")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Update AcStockUDGroup2 Set ")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString() & "=@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.AppendLine("EditBy='ILINX',EditDate=GetDate(),Stamp=Stamp+1")
        strSQL.AppendLine("Where")
        strSQL.AppendLine("AcStockUDGroup2ID=" & StockUDGroup2ID)
        strSQL.AppendLine("END")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same full upsert against AcStockUDGroup3, keyed by the AcStockUDGroup3ID row's parameter.
    ''' </summary>
    Private Function GenerateStockUDGroup3InsertScript(ByVal drColumn() As DataRow) As String
        Dim strSQL As StringBuilder = New StringBuilder
        Dim StockUDGroup3ID As String
        StockUDGroup3ID = ""
        For Each colW As DataRow In drColumn
            If colW("FileFieldName").ToString() = "AcStockUDGroup3ID" Then
                StockUDGroup3ID = "@" & colW("FileFieldColumn").ToString()
            End If
        Next
        strSQL.AppendLine("If Not Exists(Select 1 From AcStockUDGroup3 Where ")
        strSQL.AppendLine("AcStockUDGroup3ID=" & StockUDGroup3ID & ")")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Insert Into AcStockUDGroup3(")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("")
        strSQL.AppendLine("Select ")

        For Each colW As DataRow In drColumn
            strSQL.Append("@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.Append("'ILINX',GETDATE(),'ILINX',GETDATE(),0 ")
        strSQL.AppendLine("END")
        strSQL.AppendLine("ELSE")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Update AcStockUDGroup3 Set ")
        For Each colW As DataRow In drColumn
            strSQL.Append(colW("FileFieldName").ToString() & "=@" & colW("FileFieldColumn").ToString())
            strSQL.Append(",")
        Next
        strSQL.AppendLine("EditBy='ILINX',EditDate=GetDate(),Stamp=Stamp+1")
        strSQL.AppendLine("Where")
        strSQL.AppendLine("AcStockUDGroup3ID=" & StockUDGroup3ID)
        strSQL.AppendLine("END")
        Return strSQL.ToString()
    End Function

#Region "Generate Procedure"
    ''' <summary>
    ''' Template upsert for a file-format header, in which every value is a #s token that this
    ''' method leaves as it is. On insert, the description copies the ID. The UPDATE changes only
    ''' the format settings (action, key fields, file name, query, template file and sheet), so the
    ''' description keeps its first value.
    ''' </summary>
    Public Function GenerateFileFormatMInsertScript() As String
        Dim strSQL As StringBuilder = New StringBuilder
        strSQL.AppendLine("If Not Exists(Select 1 From AcFileFormatM Where ")
        strSQL.AppendLine("AcFileFormatMID=@AcFileFormatMID#s)")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Insert Into AcFileFormatM(")
        strSQL.AppendLine("AcFileFormatMID,AcFileFormatMDesc,FormatAction,KeyFields,FormatFileName,FormatQuery,FormatTemplateFileName,FormatSheetName,")
        strSQL.AppendLine("CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("Select @AcFileFormatMID#s,@AcFileFormatMID#s,@FormatAction#s,@KeyFields#s,@FormatFileName#s,@FormatQuery#s,@FormatTemplateFileName#s,@FormatSheetName#s,")
        strSQL.AppendLine("'ILINX',GETDATE(),'ILINX',GETDATE(),0 ")
        strSQL.AppendLine("END")
        strSQL.AppendLine("ELSE")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Update AcFileFormatM Set ")
        strSQL.AppendLine("FormatAction=@FormatAction#s,KeyFields=@KeyFields#s,FormatFileName=@FormatFileName#s,FormatQuery=@FormatQuery#s,FormatTemplateFileName=@FormatTemplateFileName#s,FormatSheetName=@FormatSheetName#s,")
        strSQL.AppendLine("EditBy='ILINX',EditDate=GetDate(),Stamp=Stamp+1")
        strSQL.AppendLine("Where AcFileFormatMID=@AcFileFormatMID#s")
        strSQL.AppendLine("END")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Plain insert with no existence check and a fresh GUID per row. Running it twice for the same
    ''' field therefore stores two detail rows under the same AcFileFormatMID.
    ''' </summary>
    Public Function GenerateFileFormatDInsertScript() As String
        Dim strSQL As StringBuilder = New StringBuilder
        strSQL.AppendLine("Insert Into AcFileFormatD(")
        strSQL.AppendLine("AcFileFormatDID,AcFileFormatMID,FileFieldName,FileFieldColumn,FileFieldSequence,")
        strSQL.AppendLine("CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("Select NEWID(),@AcFileFormatMID#s,@FileFieldName#s,@FileFieldColumn#s,@FileFieldSequence#s,")
        strSQL.AppendLine("'ILINX',GETDATE(),'ILINX',GETDATE(),0 ")
        Return strSQL.ToString()
    End Function

    Public Function GenerateFileIntegrateMInsertScript() As String
        Dim strSQL As StringBuilder = New StringBuilder
        strSQL.AppendLine("If Not Exists(Select 1 From AcFileIntegrateM Where ")
        strSQL.AppendLine("AcFileIntegrateMID=@AcFileIntegrateMID#s)")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Insert Into AcFileIntegrateM(")
        strSQL.AppendLine("AcFileIntegrateMID,AcFileIntegrateMDesc,Active,FileImportDirectory,FileExportDirectory,")
        strSQL.AppendLine("CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("Select @AcFileIntegrateMID#s,@AcFileIntegrateMID#s,@Active#s,@FileImportDirectory#s,@FileExportDirectory#s,")
        strSQL.AppendLine("'ILINX',GETDATE(),'ILINX',GETDATE(),0 ")
        strSQL.AppendLine("END")
        strSQL.AppendLine("ELSE")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("Update AcFileIntegrateM Set ")
        strSQL.AppendLine("Active=@Active#s,FileImportDirectory=@FileImportDirectory#s,FileExportDirectory=@FileExportDirectory#s,")
        strSQL.AppendLine("EditBy='ILINX',EditDate=GetDate(),Stamp=Stamp+1")
        strSQL.AppendLine("Where AcFileIntegrateMID=@AcFileIntegrateMID#s")
        strSQL.AppendLine("END")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Plain insert that links a file format to an integration at a given FileSequence. Each
    ''' execution adds another row with a new GUID.
    ''' </summary>
    Public Function GenerateFileIntegrateDInsertScript() As String
        Dim strSQL As StringBuilder = New StringBuilder
        strSQL.AppendLine("Insert Into AcFileIntegrateD(")
        strSQL.AppendLine("AcFileIntegrateDID,AcFileIntegrateMID,AcFileFormatMID,FileSequence,")
        strSQL.AppendLine("CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("Select NEWID(),@AcFileIntegrateMID#s,@AcFileFormatMID#s,@FileSequence#s,")
        strSQL.AppendLine("'ILINX',GETDATE(),'ILINX',GETDATE(),0 ")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Wraps the stock master body in a CREATE PROC whose parameters are declared from each mapping
    ''' row's type columns. Replace splices the name into the bracketed identifier. Since it runs
    ''' before anything else is appended, it can only touch this first line.
    ''' </summary>
    Public Function GenerateStockMasterProcedureInsertScript(ByVal ProcedureName As String, ByVal drColumn() As DataRow, ByVal IsGenerateAllStockLocation As Boolean) As String
        Dim strSQL As StringBuilder = New StringBuilder
        strSQL.AppendLine("CREATE PROC [dbo].[@ProcedureName#s](")
        strSQL = strSQL.Replace("@ProcedureName#s", ProcedureName)

        Dim vColName As String
        ' Each row declares one parameter. For example, (FileFieldColumn=Price, DATA_TYPE=numeric,
        ' NUMERIC_PRECISION=18, NUMERIC_SCALE=2) gives '@Price AS numeric(18,2),'. An nvarchar
        ' length below 1, such as -1, becomes MAX. Any type outside the four cases is written by
        ' name alone, with no length or precision.
        For Each colW As DataRow In drColumn
            vColName = "@" & colW("FileFieldColumn").ToString()
            Select Case colW("DATA_TYPE").ToString()
                Case "nvarchar"
                    If colW("CHARACTER_MAXIMUM_LENGTH") < 1 Then
                        strSQL.AppendLine(vColName & " AS nvarchar(MAX),")
                    Else
                        strSQL.AppendLine(vColName & " AS nvarchar(" & colW("CHARACTER_MAXIMUM_LENGTH").ToString() & "),")
                    End If
                Case "int"
                    strSQL.AppendLine(vColName & " AS INT,")
                Case "numeric"
                    strSQL.AppendLine(vColName & " AS numeric(" & colW("NUMERIC_PRECISION").ToString() & "," & colW("NUMERIC_SCALE").ToString() & "),")
                Case "datetime"
                    strSQL.AppendLine(vColName & " AS datetime,")
                Case Else
                    strSQL.AppendLine(vColName & " AS " & colW("DATA_TYPE").ToString() & ",")
            End Select
        Next
        ' Each declaration ends with a comma and AppendLine's line break. With the two-character
        ' carriage-return/line-feed break, the comma sits three characters from the end, and
        ' cutting three characters removes both the comma and the break before ')' closes the
        ' list. With an empty drColumn, that character is '(' and nothing is cut.
        If CType(strSQL(strSQL.Length - 3), String) = "," Then strSQL.Length = strSQL.Length - 3
        strSQL.AppendLine(")")
        strSQL.AppendLine("AS")
        ' NOCOUNT suppresses row-count messages. With XACT_ABORT ON, a run-time error aborts and
        ' rolls back the open transaction, so the lookup inserts, the stock upsert and the
        ' location statements are committed together or not at all.
        strSQL.AppendLine("SET NOCOUNT ON")
        strSQL.AppendLine("SET XACT_ABORT ON")
        strSQL.AppendLine("BEGIN TRAN")
        strSQL.AppendLine("")
        strSQL.AppendLine(GenerateStockMasterInsertScript(drColumn, IsGenerateAllStockLocation))
        strSQL.AppendLine("COMMIT")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Drop-if-exists script, so that a following CREATE PROC can run again under the same name.
    ''' Type P or PC matches both SQL and CLR procedures. Replace runs after both lines are written,
    ''' so both tokens receive the name.
    ''' </summary>
    Public Function GenerateProcedureDropScript(ByVal ProcedureName As String) As String
        Dim strSQL As StringBuilder = New StringBuilder
        strSQL.AppendLine("IF  EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[@ProcedureName#s]') AND type in (N'P', N'PC'))")
        strSQL.AppendLine("DROP PROCEDURE [dbo].[@ProcedureName#s]")
        strSQL = strSQL.Replace("@ProcedureName#s", ProcedureName)
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same procedure wrapper as the stock master one (parameter declarations, comma trim, NOCOUNT,
    ''' XACT_ABORT and a transaction), with the location price body inside. The location creation
    ''' and the price upsert therefore commit together.
    ''' </summary>
    Public Function GenerateStockPOSPriceProcedureInsertScript(ByVal ProcedureName As String, ByVal drColumn() As DataRow) As String
        Dim strSQL As StringBuilder = New StringBuilder
        strSQL.AppendLine("CREATE PROC [dbo].[@ProcedureName#s](")
        strSQL = strSQL.Replace("@ProcedureName#s", ProcedureName)
        Dim vColName As String
        For Each colW As DataRow In drColumn
            vColName = "@" & colW("FileFieldColumn").ToString()
            Select Case colW("DATA_TYPE").ToString()
                Case "nvarchar"
                    If colW("CHARACTER_MAXIMUM_LENGTH") < 1 Then
                        strSQL.AppendLine(vColName & " AS nvarchar(MAX),")
                    Else
                        strSQL.AppendLine(vColName & " AS nvarchar(" & colW("CHARACTER_MAXIMUM_LENGTH").ToString() & "),")
                    End If
                Case "int"
                    strSQL.AppendLine(vColName & " AS INT,")
                Case "numeric"
                    strSQL.AppendLine(vColName & " AS numeric(" & colW("NUMERIC_PRECISION").ToString() & "," & colW("NUMERIC_SCALE").ToString() & "),")
                Case "datetime"
                    strSQL.AppendLine(vColName & " AS datetime,")
                Case Else
                    strSQL.AppendLine(vColName & " AS " & colW("DATA_TYPE").ToString() & ",")
            End Select
        Next
        If CType(strSQL(strSQL.Length - 3), String) = "," Then strSQL.Length = strSQL.Length - 3
        strSQL.AppendLine(")")
        strSQL.AppendLine("AS")
        strSQL.AppendLine("SET NOCOUNT ON")
        strSQL.AppendLine("SET XACT_ABORT ON")
        strSQL.AppendLine("BEGIN TRAN")
        strSQL.AppendLine("")
        strSQL.AppendLine(GenerateStockPOSPriceInsertScript(drColumn))
        strSQL.AppendLine("COMMIT")
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Same procedure wrapper, whose body is the full-upsert builder for the lookup table that
    ''' GroupType names.
    ''' </summary>
    Public Function GenerateStockGroupingProcedureInsertScript(ByVal ProcedureName As String, ByVal drColumn() As DataRow, ByVal GroupType As String) As String
        Dim strSQL As StringBuilder = New StringBuilder
        strSQL.AppendLine("CREATE PROC [dbo].[@ProcedureName#s](")
        strSQL = strSQL.Replace("@ProcedureName#s", ProcedureName)
        Dim vColName As String
        For Each colW As DataRow In drColumn
            vColName = "@" & colW("FileFieldColumn").ToString()
            Select Case colW("DATA_TYPE").ToString()
                Case "nvarchar"
                    If colW("CHARACTER_MAXIMUM_LENGTH") < 1 Then
                        strSQL.AppendLine(vColName & " AS nvarchar(MAX),")
                    Else
                        strSQL.AppendLine(vColName & " AS nvarchar(" & colW("CHARACTER_MAXIMUM_LENGTH").ToString() & "),")
                    End If
                Case "int"
                    strSQL.AppendLine(vColName & " AS INT,")
                Case "numeric"
                    strSQL.AppendLine(vColName & " AS numeric(" & colW("NUMERIC_PRECISION").ToString() & "," & colW("NUMERIC_SCALE").ToString() & "),")
                Case "datetime"
                    strSQL.AppendLine(vColName & " AS datetime,")
                Case Else
                    strSQL.AppendLine(vColName & " AS " & colW("DATA_TYPE").ToString() & ",")
            End Select
        Next
        If CType(strSQL(strSQL.Length - 3), String) = "," Then strSQL.Length = strSQL.Length - 3
        strSQL.AppendLine(")")
        strSQL.AppendLine("AS")
        strSQL.AppendLine("SET NOCOUNT ON")
        strSQL.AppendLine("SET XACT_ABORT ON")
        strSQL.AppendLine("BEGIN TRAN")
        strSQL.AppendLine("")
        ' The Case values are enum member names turned into strings at run time, so GroupType must
        ' equal such a name exactly. For example, IntegrationType.IMPORT_STKBRAND.ToString()
        ' yields IMPORT_STKBRAND. Any other string falls to Case Else, which leaves a procedure
        ' that only opens and commits an empty transaction.
        Select Case GroupType
            Case IntegrationType.IMPORT_STKBRAND.ToString()
                strSQL.AppendLine(GenerateStockBrandInsertScript(drColumn))
            Case IntegrationType.IMPORT_STKGROUP.ToString()
                strSQL.AppendLine(GenerateStockGroupInsertScript(drColumn))
            Case IntegrationType.IMPORT_STKCATEGORY.ToString()
                strSQL.AppendLine(GenerateStockCategoryInsertScript(drColumn))
            Case IntegrationType.IMPORT_STKCOLOR.ToString()
                strSQL.AppendLine(GenerateStockColorInsertScript(drColumn))
            Case IntegrationType.IMPORT_STKSIZE.ToString()
                strSQL.AppendLine(GenerateStockSizeInsertScript(drColumn))
            Case IntegrationType.IMPORT_STKUDGROUP1.ToString()
                strSQL.AppendLine(GenerateStockUDGroup1InsertScript(drColumn))
            Case IntegrationType.IMPORT_STKUDGROUP2.ToString()
                strSQL.AppendLine(GenerateStockUDGroup2InsertScript(drColumn))
            Case IntegrationType.IMPORT_STKUDGROUP3.ToString()
                strSQL.AppendLine(GenerateStockUDGroup3InsertScript(drColumn))
            Case Else
                strSQL.AppendLine("")
        End Select
        strSQL.AppendLine("COMMIT")
        Return strSQL.ToString()
    End Function

    Public Function GenerateSalesMasterSelectScript(ByVal drColumn() As DataRow, ByVal IsTest As Boolean, Optional ByVal IsFinal As Boolean = False) As String
        Dim strSQL As StringBuilder = New StringBuilder

        If IsTest = True Then
            strSQL.AppendLine("Select Top 100 ")
            ' A mapping row with an empty FileFieldColumn selects the column under its own name.
            ' Otherwise the column is aliased: for example, (DocumentNo, InvNo) gives 'DocumentNo
            ' As InvNo,'.
            For Each colW As DataRow In drColumn
                If colW("FileFieldColumn").ToString() = String.Empty Then
                    strSQL.Append(colW("FileFieldName").ToString())
                    strSQL.Append(",")
                Else
                    strSQL.Append(colW("FileFieldName").ToString() & " As " & colW("FileFieldColumn").ToString())
                    strSQL.Append(",")
                End If
            Next
            ' The columns are added with Append, so the last character is the trailing comma, and
            ' cutting one character removes it.
            If strSQL(strSQL.Length - 1) = "," Then strSQL.Length = strSQL.Length - 1
            strSQL.AppendLine("")
            strSQL.AppendLine("From AcCSM")
            strSQL.AppendLine("Where AcCompanyID=@AcCompanyID#s")
            strSQL.AppendLine("Order By AcLocationID,DocumentNo")
        Else
            ' The staging order is what prevents duplicates. Suppose D1 is confirmed, D2 is
            ' unconfirmed and already staged, and D3 is new. The first DELETE drops D1 and the
            ' second drops D2. The INSERT then adds D2 and D3, leaving one staged row each. The
            ' second DELETE also clears staged unconfirmed documents of other companies, because
            ' its AcCSM check has no company filter.
            strSQL.AppendLine("DELETE t From AcProcessTemp t WHERE AcObjectID=@AcObjectID#s AND EXISTS (SELECT 1 FROM AcCsmExportConfirm c WHERE t.AcDataID=c.DocumentNo)")
            strSQL.AppendLine("DELETE t From AcProcessTemp t WHERE AcObjectID=@AcObjectID#s AND EXISTS (SELECT 1 FROM AcCSM a WHERE t.AcDataID=a.DocumentNo AND NOT EXISTS (SELECT 1 FROM AcCsmExportConfirm c WHERE a.DocumentNo=c.DocumentNo))")
            strSQL.AppendLine("INSERT INTO AcProcessTemp (AcDataID,AcObjectID) SELECT DocumentNo,@AcObjectID#s FROM AcCSM a WHERE a.AcCompanyID=@AcCompanyID#s AND NOT EXISTS (SELECT 1 FROM AcCsmExportConfirm x WHERE a.DocumentNo=x.DocumentNo)")

            ' Exports only the rows that are staged for this object and still unconfirmed, ordered
            ' by location and document like the test preview.
            strSQL.AppendLine("SELECT ")
            For Each colW As DataRow In drColumn
                If colW("FileFieldColumn").ToString() = String.Empty Then
                    strSQL.Append("a." & colW("FileFieldName").ToString())
                    strSQL.Append(",")
                Else
                    strSQL.Append("a." & colW("FileFieldName").ToString() & " As " & colW("FileFieldColumn").ToString())
                    strSQL.Append(",")
                End If
            Next
            If strSQL(strSQL.Length - 1) = "," Then strSQL.Length = strSQL.Length - 1
            strSQL.AppendLine("")
            strSQL.AppendLine("FROM AcCSM a ")
            strSQL.AppendLine("WHERE a.AcCompanyID=@AcCompanyID#s")
            strSQL.AppendLine("AND EXISTS(SELECT 1 FROM AcProcessTemp t WHERE t.AcDataID=a.DocumentNo AND t.AcObjectID=@AcObjectID#s)")
            strSQL.AppendLine("AND NOT EXISTS (SELECT 1 FROM AcCsmExportConfirm x WHERE a.DocumentNo=x.DocumentNo)")
            strSQL.AppendLine("ORDER BY a.AcLocationID, a.DocumentNo")

            ' Appending the confirm script here makes the same batch both return the rows and mark
            ' them exported, and it also removes their staging rows.
            If IsFinal = True Then
                strSQL.AppendLine(GenerateSalesConfirmInsertScript())
            End If
        End If
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Exports the sales detail lines from the detail view, with the same test and staged modes as
    ''' the master select.
    ''' </summary>
    Public Function GenerateSalesDetailSelectScript(ByVal drColumn() As DataRow, ByVal IsTest As Boolean, Optional ByVal IsFinal As Boolean = False) As String
        Dim strSQL As StringBuilder = New StringBuilder
        If IsTest = True Then
            strSQL.AppendLine("Select ")
            For Each colW As DataRow In drColumn
                If colW("FileFieldColumn").ToString() = String.Empty Then
                    strSQL.Append(colW("FileFieldName").ToString())
                    strSQL.Append(",")
                Else
                    strSQL.Append(colW("FileFieldName").ToString() & " As " & colW("FileFieldColumn").ToString())
                    strSQL.Append(",")
                End If
            Next
            If strSQL(strSQL.Length - 1) = "," Then strSQL.Length = strSQL.Length - 1
            strSQL.AppendLine("")
            ' The test path limits detail lines to the same first 100 documents, chosen with the
            ' same ordering as the master preview, so the two previews cover matching documents.
            strSQL.AppendLine("From Acvw_iLinxAcCSD ")
            strSQL.AppendLine("Where AcCompanyID=@AcCompanyID#s")
            strSQL.AppendLine("And DocumentNo IN (SELECT TOP 100 DocumentNo FROM AcCSM WHERE AcCompanyID=@AcCompanyID#s Order By AcLocationID,DocumentNo)")
            strSQL.AppendLine("Order By DocumentNo")
        Else
            strSQL.AppendLine("SELECT ")
            For Each colW As DataRow In drColumn
                If colW("FileFieldColumn").ToString() = String.Empty Then
                    strSQL.Append("a." & colW("FileFieldName").ToString())
                    strSQL.Append(",")
                Else
                    strSQL.Append("a." & colW("FileFieldName").ToString() & " As " & colW("FileFieldColumn").ToString())
                    strSQL.Append(",")
                End If
            Next
            If strSQL(strSQL.Length - 1) = "," Then strSQL.Length = strSQL.Length - 1
            strSQL.AppendLine("")
            strSQL.AppendLine("FROM Acvw_iLinxAcCSD a ")
            ' The non-test path reads the AcProcessTemp rows that the master script stages. It
            ' returns lines only after that staging has run and before a confirm script has
            ' cleared those rows.
            strSQL.AppendLine("WHERE EXISTS(SELECT 1 FROM AcCSM x WHERE x.DocumentNo=a.DocumentNo AND x.AcCompanyID=@AcCompanyID#s)")
            strSQL.AppendLine("AND EXISTS(SELECT 1 FROM AcProcessTemp t WHERE t.AcDataID=a.DocumentNo AND t.AcObjectID=@AcObjectID#s)")
            strSQL.AppendLine("AND NOT EXISTS(SELECT 1 FROM AcCsmExportConfirm c WHERE a.DocumentNo=c.DocumentNo)")
            strSQL.AppendLine("ORDER BY a.DocumentNo")

            If IsFinal = True Then
                strSQL.AppendLine(GenerateSalesConfirmInsertScript())
            End If
        End If
        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' Exports sales payment rows from the payment view, with the same test and staged modes as the
    ''' master and detail selects.
    ''' </summary>
    Public Function GenerateSalesPaymentSelectScript(ByVal drColumn() As DataRow, ByVal IsTest As Boolean, Optional ByVal IsFinal As Boolean = False) As String
        Dim strSQL As StringBuilder = New StringBuilder
        If IsTest = True Then
            strSQL.AppendLine("Select ")
            For Each colW As DataRow In drColumn
                If colW("FileFieldColumn").ToString() = String.Empty Then
                    ' AppendLine puts each column on its own line, with the comma opening the next
                    ' line. Because the comma is still the last character appended, the
                    ' one-character trim below removes it.
                    strSQL.AppendLine(colW("FileFieldName").ToString())
                    strSQL.Append(",")
                Else
                    strSQL.AppendLine(colW("FileFieldName").ToString() & " As " & colW("FileFieldColumn").ToString())
                    strSQL.Append(",")
                End If
            Next
            If strSQL(strSQL.Length - 1) = "," Then strSQL.Length = strSQL.Length - 1
            strSQL.AppendLine("")
            strSQL.AppendLine("From Acvw_iLinxAcCSMPayment")
            ' The payment view is filtered on company only through this subquery, which picks the
            ' first 100 of the company's documents.
            strSQL.AppendLine("WHERE DocumentNo IN (SELECT TOP 100 DocumentNo FROM AcCSM WHERE AcCompanyID=@AcCompanyID#s Order By AcLocationID,DocumentNo)")
            strSQL.AppendLine("Order By DocumentNo")
        Else
            strSQL.AppendLine("SELECT ")
            For Each colW As DataRow In drColumn
                If colW("FileFieldColumn").ToString() = String.Empty Then
                    strSQL.Append("a." & colW("FileFieldName").ToString())
                    strSQL.Append(",")
                Else
                    strSQL.Append("a." & colW("FileFieldName").ToString() & " As " & colW("FileFieldColumn").ToString())
                    strSQL.Append(",")
                End If
            Next
            If strSQL(strSQL.Length - 1) = "," Then strSQL.Length = strSQL.Length - 1
            strSQL.AppendLine("")
            strSQL.AppendLine("FROM Acvw_iLinxAcCSMPayment a ")
            strSQL.AppendLine("WHERE EXISTS(SELECT 1 FROM AcCSM x WHERE x.DocumentNo=a.DocumentNo AND x.AcCompanyID=@AcCompanyID#s)")
            strSQL.AppendLine("AND EXISTS(SELECT 1 FROM AcProcessTemp t WHERE t.AcDataID=a.DocumentNo AND t.AcObjectID=@AcObjectID#s)")
            strSQL.AppendLine("AND NOT EXISTS(SELECT 1 FROM AcCsmExportConfirm c WHERE a.DocumentNo=c.DocumentNo)")
            ' Shares the staging filters of the detail select, so payments are returned for
            ' exactly the documents that are staged and still unconfirmed.
            strSQL.AppendLine("ORDER BY a.DocumentNo")

            If IsFinal = True Then
                strSQL.AppendLine(GenerateSalesConfirmInsertScript())
            End If
        End If
        Return strSQL.ToString()
    End Function

    Public Function GenerateSalesConfirmInsertScript() As String
        Dim strSQL As StringBuilder = New StringBuilder
        strSQL.AppendLine("INSERT INTO AcCsmExportConfirm (DocumentNo,RefNo,CreateBy,CreateDate,EditBy,EditDate,Stamp)")
        strSQL.AppendLine("SELECT a.AcDataID,a.AcDataID,'ILINX',GETDATE(),'ILINX',GETDATE(),'0' FROM AcProcessTemp a ")
        strSQL.AppendLine("WHERE AcObjectID=@AcObjectID#s AND NOT EXISTS (SELECT 1 FROM AcCsmExportConfirm x WHERE a.AcDataID=x.DocumentNo)")
        strSQL.AppendLine("DELETE t From AcProcessTemp t WHERE AcObjectID=@AcObjectID#s AND EXISTS (SELECT 1 FROM AcCsmExportConfirm c WHERE t.AcDataID=c.DocumentNo)")
        Return strSQL.ToString()
    End Function
#End Region
End Class
