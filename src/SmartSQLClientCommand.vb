#Region "Imports"

Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Text.RegularExpressions

#End Region

''' <summary>
''' One SQL text run on SmartSQLClient's shared connection. Values are written into the text as
''' @Name#s (string), @Name#t (date and time) or @Name#d (date) and given with SetParameter under
''' the bare name. A name that is never set counts as NULL. Values stay set when SQL changes.
''' </summary>
Public Class SmartSQLClientCommand

#Region "Attributes..."

    Private Shared ReadOnly FTokenPattern As New Regex("@(\w+)#([std])", RegexOptions.IgnoreCase)
    Private FSQL As String
    Private FParameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

#End Region

#Region "Properties..."

    Public Property SQL() As String
        Get
            Return FSQL
        End Get
        Set(ByVal Value As String)
            FSQL = Value
        End Set
    End Property

#End Region

#Region "Constructor..."

    Public Sub New(ByVal strSQL As String)
        FSQL = strSQL
    End Sub

#End Region

#Region "Method..."

    Public Sub SetParameter(ByVal strName As String, ByVal oValue As Object)
        FParameters(strName) = oValue
    End Sub

    ''' <summary>
    ''' Runs the query and returns its first result set. Errors are thrown, as in
    ''' SmartSQLClient.ExecuteDataTable.
    ''' </summary>
    Public Function ExecuteDataTable() As DataTable
        Using oCmd As SqlCommand = CreateCommand()
            oCmd.Connection = SmartSQLClient.Instance.SmartSQLClientConnection
            oCmd.CommandTimeout = 6000
            Dim oDt As New DataTable
            Using oAdapter As New SqlDataAdapter(oCmd)
                oAdapter.Fill(oDt)
            End Using
            Return oDt
        End Using
    End Function

    ''' <summary>
    ''' Runs the command. Errors come back in the returned list instead of being thrown.
    ''' </summary>
    Public Function ExecuteNonQueryCommand() As SmartAccErrMsgList
        Using oCmd As SqlCommand = CreateCommand()
            Return SmartSQLClient.Instance.ExecuteNonQuery(oCmd)
        End Using
    End Function

    ''' <summary>
    ''' Runs the command and adds any error to errList. Returns True when it ran without error.
    ''' </summary>
    Public Function ExecuteNonQueryCommand(ByVal errList As SmartAccErrMsgList) As Boolean
        Dim oMsgList As SmartAccErrMsgList = ExecuteNonQueryCommand()
        If oMsgList.Count > 0 Then
            errList.Add(oMsgList.Text)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns strSQL with every token replaced by its value as a T-SQL literal: N'text' with
    ''' quotes doubled, a Date as 'yyyy-MM-dd HH:mm:ss' ('yyyy-MM-dd' for #d), NULL when unset.
    ''' </summary>
    Public Function GenerateScript(ByVal strSQL As String) As String
        Return FTokenPattern.Replace(strSQL, AddressOf RenderLiteral)
    End Function

    Private Function RenderLiteral(ByVal oToken As Match) As String
        Dim oValue As Object = GetValue(oToken.Groups(1).Value)
        If oValue Is Nothing OrElse TypeOf oValue Is DBNull Then
            Return "NULL"
        ElseIf TypeOf oValue Is Date Then
            Return "'" & CDate(oValue).ToString(DateFormat(oToken.Groups(2).Value), CultureInfo.InvariantCulture) & "'"
        Else
            Return "N'" & Convert.ToString(oValue, CultureInfo.InvariantCulture).Replace("'", "''") & "'"
        End If
    End Function

    ''' <summary>
    ''' Builds the SqlCommand: each token becomes @Name, bound once per name. A Date binds as
    ''' datetime (date when the name's first token is #d); other values bind as text, which SQL
    ''' Server converts to the column's type.
    ''' </summary>
    Private Function CreateCommand() As SqlCommand
        Dim oCmd As New SqlCommand
        Dim oNames As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        oCmd.CommandText = FTokenPattern.Replace(FSQL, _
            Function(oToken As Match)
                Dim strName As String = oToken.Groups(1).Value
                If Not oNames.ContainsKey(strName) Then
                    oNames.Add(strName, strName)
                    Dim oValue As Object = GetValue(strName)
                    If oValue Is Nothing OrElse TypeOf oValue Is DBNull Then
                        oCmd.Parameters.Add("@" & strName, SqlDbType.NVarChar).Value = DBNull.Value
                    ElseIf TypeOf oValue Is Date Then
                        If oToken.Groups(2).Value.ToLower = "d" Then
                            oCmd.Parameters.Add("@" & strName, SqlDbType.Date).Value = CDate(oValue).Date
                        Else
                            oCmd.Parameters.Add("@" & strName, SqlDbType.DateTime).Value = oValue
                        End If
                    Else
                        oCmd.Parameters.Add("@" & strName, SqlDbType.NVarChar).Value = Convert.ToString(oValue, CultureInfo.InvariantCulture)
                    End If
                End If
                Return "@" & oNames(strName)
            End Function)
        Return oCmd
    End Function

    Private Function GetValue(ByVal strName As String) As Object
        Dim oValue As Object = Nothing
        FParameters.TryGetValue(strName, oValue)
        Return oValue
    End Function

    Private Shared Function DateFormat(ByVal strSuffix As String) As String
        If strSuffix.ToLower = "d" Then Return "yyyy-MM-dd"
        Return "yyyy-MM-dd HH:mm:ss"
    End Function

#End Region

End Class
