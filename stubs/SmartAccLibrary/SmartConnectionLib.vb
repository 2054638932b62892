' Stand-in for SmartAccLibrary's SmartConnectionLib, its login service and user info: the server at the url is the
' stand-in server (MariaDB at the url's host and port), whose SmartIMSService database holds the connections and users.
Imports System.Text.RegularExpressions
Imports MySqlConnector
Imports SmartAccLibrary.SmartAcc.Security

Namespace SmartAccLibrary.SmartIMS
    Public Class SmartConnectionLib
        ' The stand-in server's own account; program users are checked against its user table.
        Private Const ServiceAccount As String = "smartims"
        Private Const ServiceAccountPassword As String = "smartims"

        Private Shared FInstance As SmartConnectionLib

        Private ReadOnly FUrl As String
        Private ReadOnly FServiceName As String
        Private ReadOnly FLoginService As SmartLoginService
        Private FDatabaseName As String

        Public Property SmartUserInfo As New SmartUserInfo

        Private Sub New(ByVal url As String, ByVal serviceName As String)
            FUrl = url
            FServiceName = serviceName
            FLoginService = New SmartLoginService(Me)
        End Sub

        Public Shared Sub ResetInstance(ByVal url As String, ByVal serviceName As String)
            FInstance = New SmartConnectionLib(url, serviceName)
        End Sub

        Public Shared Function Instance() As SmartConnectionLib
            If FInstance Is Nothing Then FInstance = New SmartConnectionLib(String.Empty, String.Empty)
            Return FInstance
        End Function

        Public ReadOnly Property SmartLoginService As SmartLoginService
            Get
                Return FLoginService
            End Get
        End Property

        ''' <summary>Connection string to a database of the server at the url; throws when the url names no host.</summary>
        Friend Function BuildConnectionString(ByVal database As String) As String
            Dim m As Match = Regex.Match(If(FUrl, String.Empty), "^\s*(?<scheme>[A-Za-z]*):?//(?<host>[^:/\s]+)(:(?<port>\d+))?")
            If Not m.Success Then Throw New InvalidOperationException("No server address: '" & FUrl & "'.")
            Dim port As Integer
            If m.Groups("port").Success Then
                port = Integer.Parse(m.Groups("port").Value)
            Else
                port = If(m.Groups("scheme").Value.ToLower = "https", 443, 80)
            End If
            Dim csb As New MySqlConnectionStringBuilder With {
                .Server = m.Groups("host").Value, .Port = CUInt(port), .UserID = ServiceAccount, .Password = ServiceAccountPassword,
                .Database = database, .AllowUserVariables = True, .NoBackslashEscapes = True, .ConnectionTimeout = 5}
            Return csb.ConnectionString
        End Function

        Friend Function OpenControlConnection() As MySqlConnection
            Dim conn As New MySqlConnection(BuildConnectionString(FServiceName))
            conn.Open()
            Using mode As New MySqlCommand("SET SESSION sql_mode = CONCAT(@@SESSION.sql_mode, ',NO_BACKSLASH_ESCAPES')", conn)
                mode.ExecuteNonQuery()
            End Using
            Return conn
        End Function

        ''' <summary>Connection string of the database chosen at Login; Nothing when no one is logged in.</summary>
        Friend Function SessionConnectionString() As String
            If String.IsNullOrEmpty(FDatabaseName) Then Return Nothing
            Return BuildConnectionString(FDatabaseName)
        End Function

        Friend Sub SetSession(ByVal database As String, ByVal userInfo As SmartUserInfo)
            FDatabaseName = database
            SmartUserInfo = userInfo
        End Sub
    End Class

    Public Class SmartLoginService
        Private ReadOnly FOwner As SmartConnectionLib

        Friend Sub New(ByVal owner As SmartConnectionLib)
            FOwner = owner
        End Sub

        ''' <summary>True when the user of the connection has this password (sent encrypted); the session then opens its database.</summary>
        Public Function Login(ByVal userName As String, ByVal encryptedPassword As String, ByVal connectionName As String, ByRef userInfo As SmartUserInfo) As Boolean
            Dim database As String = Nothing, userID As String = Nothing, password As String = Nothing
            Using conn As MySqlConnection = FOwner.OpenControlConnection()
                Using cmd As New MySqlCommand("SELECT c.DatabaseName, u.UserID, u.Password FROM SmartConnection c JOIN SmartUser u ON u.ConnectionName = c.ConnectionName WHERE c.ConnectionName = @Connection AND u.UserID = @UserID", conn)
                    cmd.Parameters.AddWithValue("@Connection", If(connectionName, String.Empty))
                    cmd.Parameters.AddWithValue("@UserID", If(userName, String.Empty))
                    Using reader As MySqlDataReader = cmd.ExecuteReader()
                        If reader.Read() Then
                            database = reader.GetString(0)
                            userID = reader.GetString(1)
                            password = reader.GetString(2)
                        End If
                    End Using
                End Using
            End Using

            Dim given As String = Nothing
            Try
                given = New SmartAccSecurity(SmartAccSecureKey.SmartTripleDesKey, SmartAccSecureKey.SmartTripleDesIV).Decrypt(encryptedPassword)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is System.Security.Cryptography.CryptographicException OrElse TypeOf ex Is ArgumentNullException
                given = Nothing
            End Try

            If database Is Nothing OrElse given Is Nothing OrElse Not String.Equals(given, password, StringComparison.Ordinal) Then
                FOwner.SetSession(Nothing, New SmartUserInfo)
                Return False
            End If

            userInfo = New SmartUserInfo With {.UserID = userID}
            FOwner.SetSession(database, userInfo)
            Return True
        End Function

        Public Sub Logout()
            FOwner.SetSession(Nothing, New SmartUserInfo)
        End Sub

        Public Function GetConnectionNames() As String()
            Dim names As New List(Of String)
            Using conn As MySqlConnection = FOwner.OpenControlConnection()
                Using cmd As New MySqlCommand("SELECT ConnectionName FROM SmartConnection ORDER BY SequenceNo, ConnectionName", conn)
                    Using reader As MySqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            names.Add(reader.GetString(0))
                        End While
                    End Using
                End Using
            End Using
            Return names.ToArray()
        End Function

        Public Function GetDefaultConnectionName() As String
            Using conn As MySqlConnection = FOwner.OpenControlConnection()
                Using cmd As New MySqlCommand("SELECT ConnectionName FROM SmartConnection WHERE IsDefault = 'Y' ORDER BY SequenceNo LIMIT 1", conn)
                    Return Convert.ToString(cmd.ExecuteScalar())
                End Using
            End Using
        End Function
    End Class

    Public Class SmartUserInfo
        Public Property UserID As String = String.Empty
    End Class
End Namespace
