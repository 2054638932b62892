' Stand-in for SmartAccLibrary's SmartCommand: runs the program's SQL on the database of the logged-in connection of the
' stand-in server (MariaDB, sql_mode MSSQL), binding @Name#s|#t|#d|#n tokens as parameters; a leading Exec runs as CALL.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports MySqlConnector
Imports SmartAccLibrary.SmartIMS

Namespace SmartAccLibrary.SmartAcc.Controller
    Public Class SmartCommand
        ' String literals and comments are matched too, so that tokens inside them stay text.
        Private Shared ReadOnly TokenPattern As New Regex("'(?:[^']|'')*'|--[^\r\n]*|/\*.*?\*/|@(?<name>\w+)#(?<type>[stdn])\b", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Private Shared ReadOnly ExecPattern As New Regex("^\s*exec(ute)?\s+((\[dbo\]|dbo)\s*\.\s*)?\[?(?<name>\w+)\]?(?<args>.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)

        Private ReadOnly FParameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Property SQL As String

        Public Sub New(ByVal sql As String)
            Me.SQL = sql
        End Sub

        ''' <summary>Sets the value of the @name#x tokens. The flag is taken as callers pass it; the token's type decides the binding.</summary>
        Public Sub SetParameter(ByVal name As String, ByVal value As Object, Optional ByVal flag As Boolean = False)
            FParameters(name) = value
        End Sub

        ''' <summary>The first result set as a table of its own (no DataSet); errors go to errList, or are thrown without one.</summary>
        Public Function ExecuteDataTable(ByVal errList As SmartAccErrMsgList) As DataTable
            Dim table As New DataTable
            Try
                Execute(Sub(cmd)
                            Using reader As MySqlDataReader = cmd.ExecuteReader()
                                Do While reader.FieldCount = 0 AndAlso reader.NextResult()
                                Loop
                                If reader.FieldCount > 0 Then
                                    For i As Integer = 0 To reader.FieldCount - 1
                                        Dim name As String = reader.GetName(i), unique As String = name, n As Integer = 1
                                        While table.Columns.Contains(unique)
                                            unique = name & n
                                            n += 1
                                        End While
                                        table.Columns.Add(unique, reader.GetFieldType(i))
                                    Next
                                    While reader.Read()
                                        Dim values(reader.FieldCount - 1) As Object
                                        reader.GetValues(values)
                                        table.Rows.Add(values)
                                    End While
                                End If
                                ' Reading on lets errors of the batch's later statements surface.
                                Do While reader.NextResult()
                                Loop
                            End Using
                        End Sub)
            Catch ex As Exception When errList IsNot Nothing
                errList.Add(ex.Message)
            End Try
            Return table
        End Function

        ''' <summary>Rows affected; errors go to errList, or are thrown without one.</summary>
        Public Function ExecuteNonQueryCommand(Optional ByVal errList As SmartAccErrMsgList = Nothing) As Integer
            Dim affected As Integer = 0
            Try
                Execute(Sub(cmd) affected = cmd.ExecuteNonQuery())
            Catch ex As Exception When errList IsNot Nothing
                errList.Add(ex.Message)
            End Try
            Return affected
        End Function

        ''' <summary>The sql with every token that has a value written as a SQL literal.</summary>
        Public Function GenerateScript(ByVal sql As String) As String
            Return TokenPattern.Replace(If(sql, String.Empty),
                Function(m As Match)
                    Dim value As Object = Nothing
                    If Not m.Groups("name").Success OrElse Not FParameters.TryGetValue(m.Groups("name").Value, value) Then Return m.Value
                    Return ToLiteral(value, Char.ToLower(m.Groups("type").Value(0)))
                End Function)
        End Function

        Private Sub Execute(ByVal run As Action(Of MySqlCommand))
            Dim text As String = If(SQL, String.Empty)
            Dim exec As Match = ExecPattern.Match(text)
            If exec.Success Then
                text = "CALL " & exec.Groups("name").Value & "(" & exec.Groups("args").Value.Trim().TrimEnd(";"c) & ")"
            End If
            ' An empty batch (as between two GO lines) has nothing to run.
            If text.Trim() = String.Empty Then Return

            Dim connectionString As String = SmartConnectionLib.Instance.SessionConnectionString()
            If connectionString Is Nothing Then Throw New InvalidOperationException("Not logged in to the server.")

            Using conn As New MySqlConnection(connectionString)
                conn.Open()
                Using mode As New MySqlCommand("SET SESSION sql_mode = CONCAT(@@SESSION.sql_mode, ',MSSQL,NO_BACKSLASH_ESCAPES')", conn)
                    mode.ExecuteNonQuery()
                End Using
                Using cmd As New MySqlCommand() With {.Connection = conn}
                    cmd.CommandText = TokenPattern.Replace(text,
                        Function(m As Match)
                            If Not m.Groups("name").Success Then Return m.Value
                            Dim name As String = m.Groups("name").Value
                            Dim value As Object = Nothing
                            If Not FParameters.TryGetValue(name, value) Then Throw New InvalidOperationException("Parameter @" & name & " has no value.")
                            If Not cmd.Parameters.Contains("@" & name) Then cmd.Parameters.AddWithValue("@" & name, ToParameterValue(value, Char.ToLower(m.Groups("type").Value(0))))
                            Return "@" & name
                        End Function)
                    run(cmd)
                End Using
            End Using
        End Sub

        ''' <summary>Dates as DateTime (date part only for #d), other values as given; strings are left to the server to convert.</summary>
        Private Shared Function ToParameterValue(ByVal value As Object, ByVal type As Char) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            Select Case type
                Case "s"c
                    If TypeOf value Is String Then Return value
                    Return Convert.ToString(value, CultureInfo.InvariantCulture)
                Case "d"c
                    If TypeOf value Is DateTime Then Return CType(value, DateTime).Date
                    Return value
                Case "n"c
                    If TypeOf value Is Boolean Then Return If(CBool(value), 1, 0)
                    Return value
                Case Else
                    Return value
            End Select
        End Function

        Private Shared Function ToLiteral(ByVal value As Object, ByVal type As Char) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return "NULL"
            If TypeOf value Is DateTime Then
                Return "'" & CType(value, DateTime).ToString(If(type = "d"c, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss.fff"), CultureInfo.InvariantCulture) & "'"
            End If
            If type = "n"c Then
                If TypeOf value Is Boolean Then Return If(CBool(value), "1", "0")
                Dim number As Decimal
                If Decimal.TryParse(Convert.ToString(value, CultureInfo.InvariantCulture), NumberStyles.Number, CultureInfo.InvariantCulture, number) Then
                    Return number.ToString(CultureInfo.InvariantCulture)
                End If
            End If
            Return "'" & Convert.ToString(value, CultureInfo.InvariantCulture).Replace("'", "''") & "'"
        End Function
    End Class
End Namespace
