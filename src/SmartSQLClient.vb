' Keeps one process-wide SmartSQLClient that owns a single shared SqlConnection and runs SQL
' against it. ReInitInstance must run before the command methods, because Instance() alone builds
' an object through the parameterless constructor, which sets no connection. The execute methods
' bind each command to the shared connection, allow 6000 seconds (100 minutes), and return caught
' exceptions in a SmartAccErrMsgList instead of throwing. The lookup helpers read settings and
' location rows. The table routines drop, create and extend iCenterAcStkAll and ignore any
' failure.
#Region "Imports"

Imports System.Data.SqlClient
Imports System.Text

#End Region

Public Class SmartSQLClient

#Region "Attributes..."

    ''' <summary>
    ''' Shared by every caller; replaced wholesale by ReInitInstance, so references taken earlier
    ''' keep pointing at the old object and its disposed connection.
    ''' </summary>
    Private Shared FInstance As SmartSQLClient
    Private FSmartSQLClientConnectionString As String
    Private FSmartSQLClientConnection As SqlClient.SqlConnection
    Private FSmartSQLClientCommand As SqlCommand
    Private FSmartSQLClientTransaction As SqlTransaction
    Private FSmartSQLClientDataAdapter As SqlDataAdapter

#End Region

#Region "Properties..."

    Public Property SmartSQLClientConnectionString() As String
        Get
            Return FSmartSQLClientConnectionString
        End Get
        Set(ByVal Value As String)
            FSmartSQLClientConnectionString = Value
        End Set
    End Property

    Public Property SmartSQLClientConnection() As SqlClient.SqlConnection
        Get
            Return FSmartSQLClientConnection
        End Get
        Set(ByVal Value As SqlClient.SqlConnection)
            FSmartSQLClientConnection = Value
        End Set
    End Property

#End Region

#Region "Constructor..."

    Private Sub New()
        FSmartSQLClientTransaction = Nothing
    End Sub

    ''' <summary>
    ''' Builds the connection from the given string and opens it at once through TestConnection. The
    ''' Boolean it returns is ignored, so construction succeeds even when the server cannot be
    ''' reached.
    ''' </summary>
    Private Sub New(ByVal strConnectionString As String)
        FSmartSQLClientTransaction = Nothing
        SmartSQLClientConnectionString = strConnectionString
        Try
            SmartSQLClientConnection = New SqlClient.SqlConnection(SmartSQLClientConnectionString)
        Catch ex As Exception
            ' A connection string the client refuses (Mono's refuses "Asynchronous Processing")
            ' leaves no connection, so the test below and every command fail.
        End Try
        TestConnection()
    End Sub


    Public Shared Function Instance() As SmartSQLClient
        ' Creates the instance lazily through the parameterless constructor, leaving
        ' SmartSQLClientConnection as Nothing until ReInitInstance is called.
        If FInstance Is Nothing Then
            FInstance = New SmartSQLClient
        End If
        Return FInstance
    End Function

    Public Shared Sub ReInitInstance(ByVal strConnectionString As String)
        ' Disposes the previous instance's connection before swapping in a new instance, so only
        ' one instance's connection stays open.
        If FInstance IsNot Nothing AndAlso FInstance.SmartSQLClientConnection IsNot Nothing Then FInstance.SmartSQLClientConnection.Dispose()
        FInstance = New SmartSQLClient(strConnectionString)
    End Sub

    Public Shared Sub ReInitInstance()
        ' Reuses the POS connection string held by SmartClientEmbeddedDB.
        ReInitInstance(SmartClientEmbeddedDB.Instance().POSDatabaseConnectionString)
    End Sub


#End Region

#Region "Method..."

    Public Function TestConnection() As Boolean
        Dim blnStatus As Boolean = False
        Try
            ' Open throws on a connection that is already open, so it is closed first; Close on a
            ' closed SqlConnection does nothing. Together they reopen the shared connection from
            ' any state.
            SmartSQLClientConnection.Close()
            SmartSQLClientConnection.Open()
            blnStatus = True
        Catch ex As Exception
            blnStatus = False
        End Try
        Return blnStatus
    End Function

    Public Function CheckConnectionIsOpen() As Boolean
        Dim blnStatus As Boolean = False
        ' Tests a separate, temporary connection built from the embedded POS string, not the
        ' shared one. True means the server accepted a new connection, and the shared connection's
        ' state is untouched.
        Dim oSQLConn As New SqlConnection(SmartClientEmbeddedDB.Instance().POSDatabaseConnectionString)
        Try
            oSQLConn.Open()
            blnStatus = True
        Catch ex As Exception
            blnStatus = False
        Finally
            oSQLConn.Close()
            oSQLConn.Dispose()
        End Try
        Return blnStatus
    End Function

    Public Function ExecuteNonQuery(ByVal SQL As String) As SmartAccErrMsgList
        Dim oMsgList As New SmartAccErrMsgList
        Try
            Using oCmd As New SqlClient.SqlCommand
                oCmd.Connection = SmartSQLClientConnection
                ' The shared connection must already be open, because SqlCommand.ExecuteNonQuery
                ' does not open it.
                oCmd.CommandTimeout = 6000
                With oCmd
                    .CommandText = SQL
                    .ExecuteNonQuery()
                End With
            End Using
        Catch ex As Exception
            ' ex.ToString adds the stack trace to the message. An empty list is the only signal of
            ' success.
            oMsgList.Add(ex.ToString)
        End Try
        Return oMsgList
    End Function

    Public Function ExecuteNonQuery(ByVal cmd As SqlCommand) As SmartAccErrMsgList
        Dim oMsgList As New SmartAccErrMsgList
        Try
            ' Overrides whatever connection the caller set on cmd, so the caller's parameters
            ' always run on the shared connection.
            cmd.Connection = Me.SmartSQLClientConnection
            cmd.CommandTimeout = 6000
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            oMsgList.Add(ex.ToString)
        End Try
        Return oMsgList
    End Function


    Public Function ExecuteDataTable(ByVal strSQL As String) As DataTable
        Using oDs As New DataSet
            Using oSqlCmd As New SqlClient.SqlCommand
                oSqlCmd.Connection = SmartSQLClientConnection
                oSqlCmd.CommandTimeout = 6000
                With oSqlCmd
                    .CommandText = strSQL

                    ' SqlDataAdapter.Fill opens and closes the connection itself if it is closed,
                    ' and leaves it open if it was open.
                    Using oSqlAdapter As New SqlClient.SqlDataAdapter(oSqlCmd)
                        oSqlAdapter.Fill(oDs)
                    End Using
                End With
            End Using
            ' Only the first result set is returned. A statement that yields no result set makes
            ' Tables(0) throw, and this method, unlike ExecuteNonQuery, lets exceptions escape.
            Return oDs.Tables(0)
        End Using
    End Function

    Public Function GetPOSCounterDownload() As String
        Using oSqlCmd As New SqlCommand
            With oSqlCmd
                .Connection = Me.SmartSQLClientConnection

                .CommandText = "Select DownCounter From SysSetting WITH (NOLOCK)"
                ' ExecuteScalar gives the first column of the first row. No row yields Nothing,
                ' and a NULL value (DBNull) makes the String conversion throw. No CommandTimeout
                ' is set, so the default applies.
                GetPOSCounterDownload = CType(.ExecuteScalar, String)
            End With
        End Using
    End Function

    Public Function GetPOSCounterUpload() As String
        Using oSqlCmd As New SqlCommand
            With oSqlCmd
                .Connection = Me.SmartSQLClientConnection

                .CommandText = "Select UpCounter From SysSetting WITH (NOLOCK)"
                GetPOSCounterUpload = CType(.ExecuteScalar, String)
            End With
        End Using
    End Function

    Public Function GetPOSCounterCompanyUpload() As String

        Dim omsglist As New SmartAccErrMsgList
        Dim strSql As New SmartCommand("Select AcCompanyID From AcLocation WITH (NOLOCK) WHERE AcLocationID = @AcLocationID#s")
        ' The upload counter value itself is used as the AcLocationID key.
        strSql.SetParameter("AcLocationID", GetPOSCounterUpload, True)
        Dim odt As DataTable = strSql.ExecuteDataTable(omsglist)

        ' Errors gathered in omsglist are not read here. When no row matches, Rows(0) raises an
        ' exception that reaches the caller.
        GetPOSCounterCompanyUpload = odt.Rows(0)(0).ToString
    End Function

    Public Function GetAcLocationByClientSocketID(ByVal strAcClientSocketID As String) As String

        Dim omsglist As New SmartAccErrMsgList
        Dim strSql As New SmartCommand("Select AcLocationID From AcClientSocket WITH (NOLOCK) WHERE AcClientSocketID = @AcClientSocketID#s")
        strSql.SetParameter("AcClientSocketID", strAcClientSocketID, True)
        Dim odt As DataTable = strSql.ExecuteDataTable(omsglist)

        ' Same pattern as GetPOSCounterCompanyUpload: the first column of the first matching row,
        ' with an exception if there is none.
        GetAcLocationByClientSocketID = odt.Rows(0)(0).ToString
    End Function

    Public Sub DropAndCreateTableAcStkAll()
        Dim strSql As New StringBuilder

        ' The drop runs in its own Try, so a failed drop still lets the CREATE below be attempted.
        ' If the table survives, the CREATE then fails silently.
        Try
            strSql.AppendLine("IF EXISTS (SELECT * FROM sysobjects WHERE id = OBJECT_ID(N'[dbo].[iCenterAcStkAll]') AND type in (N'U'))")
            strSql.AppendLine("BEGIN")
            strSql.AppendLine("DROP Table [dbo].[iCenterAcStkAll]")
            strSql.AppendLine("END")

            Dim oSQLCmd = New SmartSQLClientCommand(strSql.ToString)
            oSQLCmd.ExecuteNonQueryCommand()
        Catch ex As Exception

        End Try
        ' Empties the builder so the CREATE script does not include the DROP text.
        strSql.Length = 0
        Try
            ' This schema has no NextModifierGroup column. AlterTableAcStkAll has to run after
            ' this method to add it.
            strSql.AppendLine("CREATE TABLE [dbo].[iCenterAcStkAll](")
            strSql.AppendLine("[AcStockID] [nvarchar](20) NOT NULL,")
            strSql.AppendLine("[AcStockUOMID] [nvarchar](20) NOT NULL,")
            strSql.AppendLine("[StockDescription1] [nvarchar](100) NOT NULL,")
            strSql.AppendLine("[StockDescription2] [nvarchar](100) NULL,")
            strSql.AppendLine("[StockUOMRate] [numeric](18, 4) NOT NULL,")
            strSql.AppendLine("[StockCost] [numeric](18, 4) NOT NULL,")
            strSql.AppendLine("[StockPrice1] [numeric](18, 2) NOT NULL,")
            strSql.AppendLine("[StockPrice2] [numeric](18, 2) NOT NULL,")
            strSql.AppendLine("[StockPrice3] [numeric](18, 2) NOT NULL,")

            strSql.AppendLine("[StockPrice4] [numeric](18, 2) NOT NULL,")
            strSql.AppendLine("[StockPrice5] [numeric](18, 2) NOT NULL,")
            strSql.AppendLine("[StockGovernmentTaxRate] [numeric](18, 2) NOT NULL,")

            strSql.AppendLine("[StockBarcode] [nvarchar](20) NOT NULL,")
            strSql.AppendLine("[AcStockBrandID] [nvarchar](20) NOT NULL,")
            strSql.AppendLine("[AcStockGroupID] [nvarchar](20) NOT NULL,")
            strSql.AppendLine("[AcStockCategoryID] [nvarchar](20) NOT NULL,")
            strSql.AppendLine("[AcStockColorID] [nvarchar](20) NOT NULL,")
            strSql.AppendLine("[AcStockSizeID] [nvarchar](20) NOT NULL,")
            strSql.AppendLine("[StockIsNotAllowDiscount] [nvarchar](1) NOT NULL,")
            strSql.AppendLine("[StockIsOpenPrice] [nvarchar](1) NOT NULL,")
            strSql.AppendLine("[StockIsWeightItem] [nvarchar](1) NOT NULL,")
            strSql.AppendLine("[StockNotes] [nvarchar](max) NULL,")
            strSql.AppendLine("[StockPOSPrice] [numeric](18, 2) NOT NULL,")
            strSql.AppendLine("[CreateBy] [nvarchar](20) NULL,")
            strSql.AppendLine("[CreateDate] [datetime] NULL,")
            strSql.AppendLine("[EditBy] [nvarchar](20) NULL,")
            strSql.AppendLine("[EditDate] [datetime] NULL")
            strSql.AppendLine(") ON [PRIMARY]")

            Dim oSQLCmd As New SmartSQLClientCommand(strSql.ToString)
            oSQLCmd.ExecuteNonQueryCommand()
        Catch ex As Exception

        End Try
    End Sub

    Public Sub AlterTableAcStkAll()
        Dim strSql As New StringBuilder

        Try
            ' Guarded by the existence check, so it does nothing when the table is missing. On a
            ' second run the ADD fails because the column already exists, and the empty Catch
            ' hides that from callers.
            strSql.AppendLine("IF EXISTS (SELECT * FROM sysobjects WHERE id = OBJECT_ID(N'[dbo].[iCenterAcStkAll]') AND type in (N'U'))")
            strSql.AppendLine("BEGIN")
            strSql.AppendLine("ALTER TABLE [dbo].[iCenterAcStkAll] ADD NextModifierGroup nvarchar(50)")
            strSql.AppendLine("END")

            Dim oSQLCmd = New SmartSQLClientCommand(strSql.ToString)
            oSQLCmd.ExecuteNonQueryCommand()
        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
