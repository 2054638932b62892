Imports Smart.SmartAccLicDBClient
Imports System.Security.Cryptography

''' <summary>
''' Keeps the application's settings in one shared object backed by an XML DataSet file.
''' RefreshProperty loads the file into the fields, and for the SmartSQL product it also queries
''' that database. Each WriteProperty method does its own read-modify-write of the whole file and
''' changes only the first row of one table. The Write methods do not touch the in-memory fields, so
''' a caller must call RefreshProperty again to see what it saved.
''' </summary>
Public Class SmartClientEmbeddedDB
    ''' <summary>
    ''' Created on the first call to Instance and then reused for the rest of the process, so every
    ''' caller shares the same field values.
    ''' </summary>
    Private Shared FInstance As SmartClientEmbeddedDB
    ''' <summary>
    ''' Always built with a backslash between the folder and the name. For example, a folder of
    ''' C:\App gives C:\App\SmartIMSFileIntegration.dat.
    ''' </summary>
    Private FDatasetFile As String = String.Format("{0}\{1}{2}", My.Application.Info.DirectoryPath, "SmartIMSFileIntegration", ".dat")


#Region "Internal member declaration"
    'Application information
    Private FLastAcServerConnectionName As String
    ''' <summary>
    ''' Set to True only when the stored RememberLastLogin text is exactly Y.
    ''' </summary>
    Private FIsRememberLastLogin As Boolean
    Private FLastUserName As String
    ''' <summary>
    ''' Holds the decrypted text after RefreshProperty, because the file value goes through
    ''' UnprotectText first.
    ''' </summary>
    Private FLastPassword As String
    Private FLastDatabaseName As String
    Private FAcClientSocketID As String
    Private FPOSDatabaseInstance As String
    Private FPOSDatabaseName As String
    Private FPOSDatabaseUserName As String
    Private FPOSDatabasePassword As String
    ''' <summary>
    ''' The POS flags here are kept as the text found in the file and are not converted to Boolean.
    ''' </summary>
    Private FPOSDatabaseIsIntegratedSecurity As String
    Private FPOSDatabaseConnectionString As String
    Private FPOSDatabaseDownloadAll As String
    Private FPOSDatabaseAutoSync As String
    ''' <summary>
    ''' Filled by Double.TryParse in RefreshProperty. A value that does not parse leaves this at 0.
    ''' </summary>
    Private FPOSDatabaseAutoSyncInMinute As Double
    Private FAcClientSocketDescription As String
    Private FTerminalID As String
    Private FEnableLogFile As String

    Private FDatabaseInstance_SmartSQL As String
    Private FDatabaseName_SmartSQL As String
    Private FDatabaseUserName_SmartSQL As String
    Private FDatabasePassword_SmartSQL As String
    Private FDatabaseIsIntegratedSecurity_SmartSQL As String
    Private FDatabaseConnectionString_SmartSQL As String
    Private FIntegrateStockItem_SmartSQL As String
    Private FIntegrateStockAdj_SmartSQL As String
    Private FIntegrateSales_SmartSQL As String
    Private FEnableLogFile_SmartSQL As String
    ''' <summary>
    ''' Not stored in the file. RefreshProperty builds it from the application folder each time it
    ''' runs the SmartSQL branch.
    ''' </summary>
    Private FLogFIleDirectory_SmartSQL As String
    Private FImportStockItemPath_SmartSQL As String
    Private FFileNameStockItem_SmartSQL As String
    Private FWSNameStockItem_SmartSQL As String
    Private FMultipleFileStockItem_SmartSQL As String
    Private FStockItemFolder_SmartSQL As String
    Private FImportStockAdjPath_SmartSQL As String
    Private FFileNameStockAdj_SmartSQL As String
    Private FWSNameStockAdj_SmartSQL As String
    Private FMultipleFileStockAdj_SmartSQL As String
    Private FStockAdjFolder_SmartSQL As String
    Private FExportSalesPath_SmartSQL As String
    Private FFileNameSales_SmartSQL As String
    Private FFileFormatSales_SmartSQL As String
    Private FWSNameMSales_SmartSQL As String
    Private FWSNameDSales_SmartSQL As String
    Private FMultipleFileSales_SmartSQL As String
    Private FSalesByCounter_SmartSQL As String

    Private FAcServerConnectionName As String
    Private FAcServerIPHost As String
    Private FAcServerPort As String
    ''' <summary>
    ''' Declared as Integer, but its property is typed String, so every read and write goes through
    ''' Visual Basic's implicit conversion.
    ''' </summary>
    Private FAcServerSequenceNo As Integer
    Private FAcServerProtocol As String

    ''' <summary>
    ''' These five values are filled only when the integrated product is GalsaRo and the file has
    ''' the AcQuavilorIntegration_GalsaRo table.
    ''' </summary>
    Private FQuavilorAcCompanyID_GalsaRo As String
    Private FQuavilorCustomerCode_GalsaRo As String
    Private FQuavilorIntegrationStartDate_GalsaRo As String
    Private FQuavilorIntegrationDocumentDate_GalsaRo As String
    Private FQuavilorExportFilePath_GalsaRo As String
#End Region

#Region "Constructor"
    ''' <summary>
    ''' Protected, so code outside the class and its subclasses has to go through Instance.
    ''' </summary>
    Protected Sub New()
        MyBase.New()
    End Sub
#End Region

#Region "Properties"
    ''' <summary>
    ''' Every read and write method uses Instance.DatasetFile. Changing this value on the shared
    ''' instance therefore redirects all of them to another file.
    ''' </summary>
    Property DatasetFile() As String
        Get
            Return FDatasetFile
        End Get
        Set(ByVal Value As String)
            FDatasetFile = Value
        End Set
    End Property
    Property LastAcServerConnectionName() As String
        Get
            Return FLastAcServerConnectionName
        End Get
        Set(ByVal Value As String)
            FLastAcServerConnectionName = Value
        End Set
    End Property
    Property IsRememberLastLogin() As Boolean
        Get
            Return FIsRememberLastLogin
        End Get
        Set(ByVal Value As Boolean)
            FIsRememberLastLogin = Value
        End Set
    End Property
    Property LastUserName() As String
        Get
            Return FLastUserName
        End Get
        Set(ByVal Value As String)
            FLastUserName = Value
        End Set
    End Property
    Property LastPassword() As String
        Get
            Return FLastPassword
        End Get
        Set(ByVal Value As String)
            FLastPassword = Value
        End Set
    End Property
    Property LastDatabaseName() As String
        Get
            Return FLastDatabaseName
        End Get
        Set(ByVal Value As String)
            FLastDatabaseName = Value
        End Set
    End Property
    Property AcClientSocketID() As String
        Get
            Return FAcClientSocketID
        End Get
        Set(ByVal Value As String)
            FAcClientSocketID = Value
        End Set
    End Property
    Property POSDatabaseInstance() As String
        Get
            Return FPOSDatabaseInstance
        End Get
        Set(ByVal Value As String)
            FPOSDatabaseInstance = Value
        End Set
    End Property
    Property POSDatabaseName() As String
        Get
            Return FPOSDatabaseName
        End Get
        Set(ByVal Value As String)
            FPOSDatabaseName = Value
        End Set
    End Property
    Property POSDatabaseUserName() As String
        Get
            Return FPOSDatabaseUserName
        End Get
        Set(ByVal Value As String)
            FPOSDatabaseUserName = Value
        End Set
    End Property
    Property POSDatabasePassword() As String
        Get
            Return FPOSDatabasePassword
        End Get
        Set(ByVal Value As String)
            FPOSDatabasePassword = Value
        End Set
    End Property
    Property POSDatabaseIsIntegratedSecurity() As String
        Get
            Return FPOSDatabaseIsIntegratedSecurity
        End Get
        Set(ByVal Value As String)
            FPOSDatabaseIsIntegratedSecurity = Value
        End Set
    End Property
    Property POSDatabaseConnectionString() As String
        Get
            Return FPOSDatabaseConnectionString
        End Get
        Set(ByVal Value As String)
            FPOSDatabaseConnectionString = Value
        End Set
    End Property
    Property POSDatabaseDownloadAll() As String
        Get
            Return FPOSDatabaseDownloadAll
        End Get
        Set(ByVal Value As String)
            FPOSDatabaseDownloadAll = Value
        End Set
    End Property
    Property POSDatabaseAutoSync() As String
        Get
            Return FPOSDatabaseAutoSync
        End Get
        Set(ByVal Value As String)
            FPOSDatabaseAutoSync = Value
        End Set
    End Property
    ''' <summary>
    ''' Minutes between automatic syncs, as parsed from the file. RefreshProperty writes the backing
    ''' field directly and does not use this setter.
    ''' </summary>
    Property POSDatabaseAutoSyncInMinute() As Double
        Get
            Return FPOSDatabaseAutoSyncInMinute
        End Get
        Set(ByVal Value As Double)
            FPOSDatabaseAutoSyncInMinute = Value
        End Set
    End Property
    Property AcClientSocketDescription() As String
        Get
            Return FAcClientSocketDescription
        End Get
        Set(ByVal Value As String)
            FAcClientSocketDescription = Value
        End Set
    End Property
    Property TerminalID() As String
        Get
            Return FTerminalID
        End Get
        Set(ByVal Value As String)
            FTerminalID = Value
        End Set
    End Property
    Property EnableLogFile() As String
        Get
            Return FEnableLogFile
        End Get
        Set(ByVal Value As String)
            FEnableLogFile = Value
        End Set
    End Property


    Property AcServerConnectionName() As String
        Get
            Return FAcServerConnectionName
        End Get
        Set(ByVal Value As String)
            FAcServerConnectionName = Value
        End Set
    End Property

    Property AcServerIPHost() As String
        Get
            Return FAcServerIPHost
        End Get
        Set(ByVal Value As String)
            FAcServerIPHost = Value
        End Set
    End Property

    Property AcServerPort() As String
        Get
            Return FAcServerPort
        End Get
        Set(ByVal Value As String)
            FAcServerPort = Value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the Integer field as String. For example, a stored 5 comes back as "5". Setting text
    ''' that is not numeric makes the implicit conversion to Integer throw.
    ''' </summary>
    Property AcServerSequenceNo() As String
        Get
            Return FAcServerSequenceNo
        End Get
        Set(ByVal Value As String)
            FAcServerSequenceNo = Value
        End Set
    End Property

    Property AcServerProtocol() As String
        Get
            Return FAcServerProtocol
        End Get
        Set(ByVal Value As String)
            FAcServerProtocol = Value
        End Set
    End Property

    Property DatabaseInstance_SmartSQL() As String
        Get
            Return FDatabaseInstance_SmartSQL
        End Get
        Set(ByVal Value As String)
            FDatabaseInstance_SmartSQL = Value
        End Set
    End Property

    Property DatabaseName_SmartSQL() As String
        Get
            Return FDatabaseName_SmartSQL
        End Get
        Set(ByVal Value As String)
            FDatabaseName_SmartSQL = Value
        End Set
    End Property
    Property DatabaseUserName_SmartSQL() As String
        Get
            Return FDatabaseUserName_SmartSQL
        End Get
        Set(ByVal Value As String)
            FDatabaseUserName_SmartSQL = Value
        End Set
    End Property
    Property DatabasePassword_SmartSQL() As String
        Get
            Return FDatabasePassword_SmartSQL
        End Get
        Set(ByVal Value As String)
            FDatabasePassword_SmartSQL = Value
        End Set
    End Property
    Property DatabaseIsIntegratedSecurity_SmartSQL() As String
        Get
            Return FDatabaseIsIntegratedSecurity_SmartSQL
        End Get
        Set(ByVal Value As String)
            FDatabaseIsIntegratedSecurity_SmartSQL = Value
        End Set
    End Property
    Property DatabaseConnectionString_SmartSQL() As String
        Get
            Return FDatabaseConnectionString_SmartSQL
        End Get
        Set(ByVal Value As String)
            FDatabaseConnectionString_SmartSQL = Value
        End Set
    End Property
    Property IntegrateStockItem_SmartSQL() As String
        Get
            Return FIntegrateStockItem_SmartSQL
        End Get
        Set(ByVal Value As String)
            FIntegrateStockItem_SmartSQL = Value
        End Set
    End Property
    Property IntegrateStockAdj_SmartSQL() As String
        Get
            Return FIntegrateStockAdj_SmartSQL
        End Get
        Set(ByVal Value As String)
            FIntegrateStockAdj_SmartSQL = Value
        End Set
    End Property
    Property IntegrateSales_SmartSQL() As String
        Get
            Return FIntegrateSales_SmartSQL
        End Get
        Set(ByVal Value As String)
            FIntegrateSales_SmartSQL = Value
        End Set
    End Property
    Property EnableLogFile_SmartSQL() As String
        Get
            Return FEnableLogFile_SmartSQL
        End Get
        Set(ByVal Value As String)
            FEnableLogFile_SmartSQL = Value
        End Set
    End Property

    Property LogFIleDirectory_SmartSQL() As String
        Get
            Return FLogFIleDirectory_SmartSQL
        End Get
        Set(ByVal Value As String)
            FLogFIleDirectory_SmartSQL = Value
        End Set
    End Property
    Property ImportStockItemPath_SmartSQL() As String
        Get
            Return FImportStockItemPath_SmartSQL
        End Get
        Set(ByVal Value As String)
            FImportStockItemPath_SmartSQL = Value
        End Set
    End Property
    ''' <summary>
    ''' Typed Object, but the backing field is String, so an assigned value is converted to String
    ''' when it is stored.
    ''' </summary>
    Property FileNameStockItem_SmartSQL() As Object
        Get
            Return FFileNameStockItem_SmartSQL
        End Get
        Set(ByVal Value As Object)
            FFileNameStockItem_SmartSQL = Value
        End Set
    End Property
    Property WSNameStockItem_SmartSQL() As String
        Get
            Return FWSNameStockItem_SmartSQL
        End Get
        Set(ByVal Value As String)
            FWSNameStockItem_SmartSQL = Value
        End Set
    End Property
    Property MultipleFileStockItem_SmartSQL() As String
        Get
            Return FMultipleFileStockItem_SmartSQL
        End Get
        Set(ByVal Value As String)
            FMultipleFileStockItem_SmartSQL = Value
        End Set
    End Property
    Property StockItemFolder_SmartSQL() As String
        Get
            Return FStockItemFolder_SmartSQL
        End Get
        Set(ByVal Value As String)
            FStockItemFolder_SmartSQL = Value
        End Set
    End Property
    Property ImportStockAdjPath_SmartSQL() As String
        Get
            Return FImportStockAdjPath_SmartSQL
        End Get
        Set(ByVal Value As String)
            FImportStockAdjPath_SmartSQL = Value
        End Set
    End Property
    Property FileNameStockAdj_SmartSQL() As String
        Get
            Return FFileNameStockAdj_SmartSQL
        End Get
        Set(ByVal Value As String)
            FFileNameStockAdj_SmartSQL = Value
        End Set
    End Property
    Property WSNameStockAdj_SmartSQL() As String
        Get
            Return FWSNameStockAdj_SmartSQL
        End Get
        Set(ByVal Value As String)
            FWSNameStockAdj_SmartSQL = Value
        End Set
    End Property
    Property StockAdjFolder_SmartSQL() As String
        Get
            Return FStockAdjFolder_SmartSQL
        End Get
        Set(ByVal Value As String)
            FStockAdjFolder_SmartSQL = Value
        End Set
    End Property
    Property ExportSalesPath_SmartSQL() As String
        Get
            Return FExportSalesPath_SmartSQL
        End Get
        Set(ByVal Value As String)
            FExportSalesPath_SmartSQL = Value
        End Set
    End Property
    Property FileNameSales_SmartSQL() As String
        Get
            Return FFileNameSales_SmartSQL
        End Get
        Set(ByVal Value As String)
            FFileNameSales_SmartSQL = Value
        End Set
    End Property
    Property FileFormatSales_SmartSQL() As String
        Get
            Return FFileFormatSales_SmartSQL
        End Get
        Set(ByVal Value As String)
            FFileFormatSales_SmartSQL = Value
        End Set
    End Property

    Property WSNameMSales_SmartSQL() As String
        Get
            Return FWSNameMSales_SmartSQL
        End Get
        Set(ByVal Value As String)
            FWSNameMSales_SmartSQL = Value
        End Set
    End Property
    Property WSNameDSales_SmartSQL() As String
        Get
            Return FWSNameDSales_SmartSQL
        End Get
        Set(ByVal Value As String)
            FWSNameDSales_SmartSQL = Value
        End Set
    End Property
    Property MultipleFileSales_SmartSQL() As String
        Get
            Return FMultipleFileSales_SmartSQL
        End Get
        Set(ByVal Value As String)
            FMultipleFileSales_SmartSQL = Value
        End Set
    End Property
    Property SalesByCounter_SmartSQL() As String
        Get
            Return FSalesByCounter_SmartSQL
        End Get
        Set(ByVal Value As String)
            FSalesByCounter_SmartSQL = Value
        End Set
    End Property

    Property QuavilorAcCompanyID_GalsaRo() As String
        Get
            Return FQuavilorAcCompanyID_GalsaRo
        End Get
        Set(ByVal value As String)
            FQuavilorAcCompanyID_GalsaRo = value
        End Set
    End Property
    Property QuavilorCustomerCode_GalsaRo() As String
        Get
            Return FQuavilorCustomerCode_GalsaRo
        End Get
        Set(ByVal value As String)
            FQuavilorCustomerCode_GalsaRo = value
        End Set
    End Property
    Property QuavilorIntegrationStartDate_GalsaRo() As String
        Get
            Return FQuavilorIntegrationStartDate_GalsaRo
        End Get
        Set(ByVal value As String)
            FQuavilorIntegrationStartDate_GalsaRo = value
        End Set
    End Property
    Property QuavilorIntegrationDocumentDate_GalsaRo() As String
        Get
            Return FQuavilorIntegrationDocumentDate_GalsaRo
        End Get
        Set(ByVal value As String)
            FQuavilorIntegrationDocumentDate_GalsaRo = value
        End Set
    End Property
    Property QuavilorExportFilePath_GalsaRo() As String
        Get
            Return FQuavilorExportFilePath_GalsaRo
        End Get
        Set(ByVal value As String)
            FQuavilorExportFilePath_GalsaRo = value
        End Set
    End Property

#End Region

#Region "Shared Function"
    ''' <summary>
    ''' Lazy creation with no locking. The first caller creates the object, and later callers get
    ''' the same one.
    ''' </summary>
    Public Shared Function Instance() As SmartClientEmbeddedDB
        If FInstance Is Nothing Then
            FInstance = New SmartClientEmbeddedDB
        End If
        Return FInstance
    End Function

    ' Passwords and connection strings are stored encrypted for the Windows user (DPAPI). A value
    ' that does not decrypt was stored in plain text before, and is read as it is.
    Private Shared Function ProtectText(ByVal strText As String) As String
        ' Turns the text into UTF-8 bytes and encrypts them with the current Windows user's DPAPI
        ' key, using no extra entropy. The result is Base64, so it fits in an XML text node.
        Return Convert.ToBase64String(ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(strText), Nothing, DataProtectionScope.CurrentUser))
    End Function

    ''' <summary>
    ''' Any failure returns the input unchanged, whether the Base64 is bad or the data was protected
    ''' by another Windows user. In that second case the caller gets back the Base64 text itself,
    ''' not the original value.
    ''' </summary>
    Private Shared Function UnprotectText(ByVal strText As String) As String
        Try
            Return System.Text.Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(strText), Nothing, DataProtectionScope.CurrentUser))
        Catch ex As Exception
            Return strText
        End Try
    End Function
#End Region

#Region "Shared Procedure"
    ''' <summary>
    ''' Loads settings from the file in a fixed order: the AcApplication table, which is required,
    ''' then the optional AcServerConnection table, then the tables of the integrated product. The
    ''' AcApplication table must have a row 0, or the first read throws and none of the later
    ''' sections run. Fields assigned before an exception keep their new values, and the rest keep
    ''' whatever they held before.
    ''' </summary>
    Public Sub RefreshProperty()
        Dim lDS As DataSet = New DataSet
        Try
            ' The file is written without a schema, so ReadXml infers every column as text.
            ' Numbers saved earlier are parsed again below.
            lDS.ReadXml(Instance.DatasetFile)

            'Application properties
            With lDS.Tables("AcApplication")
                Me.LastAcServerConnectionName = .Rows(0)("LastAcServerConnectionName").ToString
                ' The comparison is case-sensitive, so y, N or an empty value all give False.
                Me.IsRememberLastLogin = .Rows(0)("RememberLastLogin").ToString.Equals("Y")
                Me.LastUserName = .Rows(0)("LastUserName").ToString
                Me.LastPassword = UnprotectText(.Rows(0)("LastPassword").ToString)
                Me.LastDatabaseName = .Rows(0)("LastDatabaseName").ToString
                ' Columns(name) returns Nothing for a missing column. Files that lack
                ' EnableLogFile are then treated as N.
                If .Columns("EnableLogFile") IsNot Nothing Then
                    Me.EnableLogFile = .Rows(0)("EnableLogFile").ToString
                Else
                    Me.EnableLogFile = "N"
                End If
                ' Each optional column is read only if it exists. When a column is missing, the
                ' matching property keeps its earlier value and is not cleared.
                If .Columns.Contains("AcClientSocketID") Then Me.AcClientSocketID = .Rows(0)("AcClientSocketID").ToString
                If .Columns.Contains("AcClientSocketDescription") Then Me.AcClientSocketDescription = .Rows(0)("AcClientSocketDescription").ToString
                If .Columns.Contains("TerminalID") Then Me.TerminalID = .Rows(0)("TerminalID").ToString
                If .Columns.Contains("POSDatabaseInstance") Then Me.POSDatabaseInstance = .Rows(0)("POSDatabaseInstance").ToString
                If .Columns.Contains("POSDatabaseName") Then Me.POSDatabaseName = .Rows(0)("POSDatabaseName").ToString
                If .Columns.Contains("POSDatabaseUserName") Then Me.POSDatabaseUserName = .Rows(0)("POSDatabaseUserName").ToString
                If .Columns.Contains("POSDatabasePassword") Then Me.POSDatabasePassword = UnprotectText(.Rows(0)("POSDatabasePassword").ToString)
                If .Columns.Contains("POSDatabaseIsIntegratedSecurity") Then Me.POSDatabaseIsIntegratedSecurity = .Rows(0)("POSDatabaseIsIntegratedSecurity").ToString
                If .Columns.Contains("POSDatabaseConnectionString") Then Me.POSDatabaseConnectionString = UnprotectText(.Rows(0)("POSDatabaseConnectionString").ToString)
                If .Columns.Contains("POSDatabaseDownloadAll") Then Me.POSDatabaseDownloadAll = .Rows(0)("POSDatabaseDownloadAll").ToString
                If .Columns.Contains("POSDatabaseAutoSync") Then Me.POSDatabaseAutoSync = .Rows(0)("POSDatabaseAutoSync").ToString
                ' Parses straight into the field with the invariant culture. NumberStyles.Float
                ' has no thousands separator, so "15" gives 15, while "1,5" fails and the field
                ' becomes 0.
                If .Columns.Contains("POSDatabaseAutoSyncInMinute") Then Double.TryParse(.Rows(0)("POSDatabaseAutoSyncInMinute").ToString, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, FPOSDatabaseAutoSyncInMinute)
            End With

            ' IndexOf returns -1 for a missing table, and this whole block is then skipped.
            If lDS.Tables.IndexOf("AcServerConnection") >= 0 Then
                With lDS.Tables("AcServerConnection")
                    Me.AcServerConnectionName = .Rows(0).Item("AcServerConnectionName").ToString
                    Me.AcServerIPHost = .Rows(0).Item("AcServerIPHost").ToString
                    Me.AcServerPort = .Rows(0).Item("AcServerPort").ToString
                    ' The inferred text column is converted to Int32, then back through the String
                    ' property to the Integer field. An empty cell makes Convert throw and ends
                    ' the refresh here.
                    Me.AcServerSequenceNo = Convert.ToInt32(.Rows(0).Item("AcServerSequenceNo"))
                    Me.AcServerProtocol = .Rows(0).Item("AcServerProtocol").ToString
                End With
            End If

            ' Reading My.Forms.int00000 creates that default form instance if it does not exist
            ' yet.
            If My.Forms.int00000.IntegrateProduct = "GalsaRo" Then
                If lDS.Tables.IndexOf("AcQuavilorIntegration_GalsaRo") >= 0 Then
                    With lDS.Tables("AcQuavilorIntegration_GalsaRo")
                        ' Upgrades files written before IntegrationDocumentDate existed. It seeds
                        ' the new column from IntegrationStartDate and saves the file at once, so
                        ' a start date of 2020-01-01 becomes the document date too, and the next
                        ' read finds the column.
                        If Not .Columns.Contains("IntegrationDocumentDate") Then
                            .Columns.Add("IntegrationDocumentDate")
                            .Rows(0).Item("IntegrationDocumentDate") = .Rows(0).Item("IntegrationStartDate").ToString
                            lDS.AcceptChanges()
                            lDS.WriteXml(Instance.DatasetFile)
                        End If
                        ' Assigns the backing fields directly, which has the same effect as the
                        ' plain property setters.
                        FQuavilorAcCompanyID_GalsaRo = .Rows(0).Item("AcCompanyID").ToString
                        FQuavilorCustomerCode_GalsaRo = .Rows(0).Item("QuavilorCustomerCode").ToString
                        FQuavilorIntegrationStartDate_GalsaRo = .Rows(0).Item("IntegrationStartDate").ToString
                        FQuavilorIntegrationDocumentDate_GalsaRo = .Rows(0).Item("IntegrationDocumentDate").ToString
                        FQuavilorExportFilePath_GalsaRo = .Rows(0).Item("ExportFilePath").ToString
                    End With
                End If
            End If


            ' This branch runs only for the SmartSQL product. Only here are the log folder built
            ' and the sales defaults applied.
            If My.Forms.int00000.IntegrateProduct = "SMARTSQL" Then
                If lDS.Tables.IndexOf("AcServerConnection_SmartSQL") >= 0 Then
                    With lDS.Tables("AcServerConnection_SmartSQL")
                        ' Passwords and connection strings are decrypted, and the connection
                        ' string read here is used below to set up the SmartSQL client.
                        FDatabaseInstance_SmartSQL = .Rows(0).Item("DatabaseInstance").ToString
                        FDatabaseName_SmartSQL = .Rows(0).Item("DatabaseName").ToString
                        FDatabaseUserName_SmartSQL = .Rows(0).Item("DatabaseUserName").ToString
                        FDatabasePassword_SmartSQL = UnprotectText(.Rows(0).Item("DatabasePassword").ToString)
                        FDatabaseIsIntegratedSecurity_SmartSQL = .Rows(0).Item("DatabaseIsIntegratedSecurity").ToString
                        FDatabaseConnectionString_SmartSQL = UnprotectText(.Rows(0).Item("DatabaseConnectionString").ToString)
                    End With
                End If
                If lDS.Tables.IndexOf("AcIntegrationType_SmartSQL") >= 0 Then
                    With lDS.Tables("AcIntegrationType_SmartSQL")
                        FIntegrateStockItem_SmartSQL = .Rows(0).Item("IntegrateStockItem").ToString
                        FIntegrateStockAdj_SmartSQL = .Rows(0).Item("IntegrateStockAdj").ToString
                        FIntegrateSales_SmartSQL = .Rows(0).Item("IntegrateSales").ToString
                        FEnableLogFile_SmartSQL = .Rows(0).Item("EnableLogFile").ToString
                    End With
                End If
                ' Ensures exactly one separator. C:\App gives C:\App\IntegrationLog_SmartSQL\, and
                ' a root such as C:\ gives C:\IntegrationLog_SmartSQL\.
                If Not My.Application.Info.DirectoryPath.ToString.EndsWith("\") Then
                    FLogFIleDirectory_SmartSQL = My.Application.Info.DirectoryPath & "\" & "IntegrationLog_SmartSQL\"
                Else
                    FLogFIleDirectory_SmartSQL = My.Application.Info.DirectoryPath & "IntegrationLog_SmartSQL\"
                End If

                Dim lDt As DataTable
                Dim lSB As System.Text.StringBuilder
                Dim lSmartSQLClientCommand As SmartSQLClientCommand
                Dim lRow As DataRow

                ' This must come after the connection table is read above. An empty connection
                ' string skips the call, so whatever client instance already exists is tested
                ' instead.
                If Instance.DatabaseConnectionString_SmartSQL <> "" Then
                    SmartSQLClient.ReInitInstance(Instance.DatabaseConnectionString_SmartSQL)
                End If

                ' If the test fails, only the two sales flags are set to defaults. The stock and
                ' sales path fields keep the values they had before.
                If SmartSQLClient.Instance.TestConnection() Then
                    lSB = New System.Text.StringBuilder
                    ' Each query takes only the first AcILinxIntegration row of one Type: Stock,
                    ' StockAdj or CashSales. Extra rows of the same Type are ignored.
                    lSB.AppendLine("Select Top 1 * from AcILinxIntegration where Type='Stock'")
                    lSmartSQLClientCommand = New SmartSQLClientCommand(lSB.ToString)
                    lDt = lSmartSQLClientCommand.ExecuteDataTable()
                    ' No Stock row clears all four stock item fields to empty text.
                    If lDt.Rows.Count > 0 Then
                        lRow = lDt.Rows(0)
                        Me.ImportStockItemPath_SmartSQL = lRow("DirPath").ToString
                        Me.FileNameStockItem_SmartSQL = lRow("ExcelFileName").ToString
                        Me.WSNameStockItem_SmartSQL = lRow("MasterWSName").ToString
                        Me.StockItemFolder_SmartSQL = lRow("ImportedFileFolder").ToString
                    Else
                        Me.ImportStockItemPath_SmartSQL = ""
                        Me.FileNameStockItem_SmartSQL = ""
                        Me.WSNameStockItem_SmartSQL = ""
                        Me.StockItemFolder_SmartSQL = ""
                    End If

                    ' Empties the builder before the next query. Otherwise the new statement would
                    ' be appended after the previous one.
                    lSB.Length = 0
                    lSB.AppendLine("Select Top 1 * from AcILinxIntegration where Type='StockAdj'")
                    ' The same command object is reused, and only its SQL text is swapped.
                    lSmartSQLClientCommand.SQL = lSB.ToString
                    lDt = lSmartSQLClientCommand.ExecuteDataTable()
                    If lDt.Rows.Count > 0 Then
                        lRow = lDt.Rows(0)
                        Me.ImportStockAdjPath_SmartSQL = lRow("DirPath").ToString
                        Me.FileNameStockAdj_SmartSQL = lRow("ExcelFileName").ToString
                        Me.WSNameStockAdj_SmartSQL = lRow("MasterWSName").ToString
                        Me.StockAdjFolder_SmartSQL = lRow("ImportedFileFolder").ToString
                    Else
                        Me.ImportStockAdjPath_SmartSQL = ""
                        Me.FileNameStockAdj_SmartSQL = ""
                        Me.WSNameStockAdj_SmartSQL = ""
                        Me.StockAdjFolder_SmartSQL = ""
                    End If

                    lSB.Length = 0
                    lSB.AppendLine("Select Top 1 * from AcILinxIntegration where Type='CashSales'")
                    lSmartSQLClientCommand.SQL = lSB.ToString
                    lDt = lSmartSQLClientCommand.ExecuteDataTable()
                    If lDt.Rows.Count > 0 Then
                        lRow = lDt.Rows(0)
                        Me.ExportSalesPath_SmartSQL = lRow("DirPath").ToString
                        Me.FileNameSales_SmartSQL = lRow("ExcelFileName").ToString
                        Me.FileFormatSales_SmartSQL = lRow("FileFormat").ToString
                        Me.WSNameMSales_SmartSQL = lRow("MasterWSName").ToString
                        Me.WSNameDSales_SmartSQL = lRow("DetailWSName").ToString
                        Me.MultipleFileSales_SmartSQL = lRow("IsMultipleFile").ToString
                        Me.SalesByCounter_SmartSQL = lRow("IsCSByCounter").ToString
                    Else
                        Me.ExportSalesPath_SmartSQL = ""
                        Me.FileNameSales_SmartSQL = ""
                        Me.FileFormatSales_SmartSQL = ""
                        Me.WSNameMSales_SmartSQL = ""
                        Me.WSNameDSales_SmartSQL = ""
                        ' These defaults, N for multiple files and Y for sales by counter, match
                        ' the ones used when the connection test fails, so both paths leave the
                        ' same sales flags.
                        Me.MultipleFileSales_SmartSQL = "N"
                        Me.SalesByCounter_SmartSQL = "Y"
                    End If

                Else
                    Me.MultipleFileSales_SmartSQL = "N"
                    Me.SalesByCounter_SmartSQL = "Y"
                End If
            End If
            ' Leaving from inside Try still runs Finally, so the DataSet is always disposed.
            Exit Sub
        Catch ex As Exception
            ' Errors are only shown in a message box and are not rethrown, so callers cannot tell
            ' that the refresh stopped part way.
            MessageBox.Show(ex.ToString, "RefreshProperty Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            lDS.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Saves the last login details. It always marks RememberLastLogin as Y and stores the password
    ''' encrypted with ProtectText. It changes the file only, not the in-memory properties.
    ''' </summary>
    Public Sub WritePropertyServerConnectionDetail(ByVal strLastConnectAcServerConnectionName As String, _
                                                    ByVal strLastDatabaseName As String, _
                                                    ByVal strUserName As String, _
                                                   ByVal strPassword As String, _
                                                   ByVal strEnableLogFile As String)
        Dim lDS As DataSet = New DataSet

        Try
            lDS.ReadXml(Instance.DatasetFile)

            With lDS.Tables("AcApplication")
                ' Row 0 of AcApplication must exist. Otherwise Rows(0) throws, the message box
                ' appears and the file is left unchanged.
                .Rows(0).Item("LastAcServerConnectionName") = strLastConnectAcServerConnectionName
                .Rows(0).Item("LastDatabaseName") = strLastDatabaseName
                .Rows(0).Item("RememberLastLogin") = "Y"
                .Rows(0).Item("LastUserName") = strUserName
                .Rows(0).Item("LastPassword") = ProtectText(strPassword)
                If .Columns("EnableLogFile") IsNot Nothing Then
                    .Rows(0).Item("EnableLogFile") = strEnableLogFile
                Else
                    ' Where the read path falls back to N for a missing EnableLogFile column, this
                    ' adds the column as String, so the value can be stored and read back later.
                    Dim lcol As DataColumn = New DataColumn("EnableLogFile", System.Type.GetType("System.String"))
                    lDS.Tables("AcApplication").Columns.Add(lcol)
                    .Rows(0).Item("EnableLogFile") = strEnableLogFile
                End If
            End With
            lDS.AcceptChanges()

            ' Writes back every table that was read, so sections this method did not touch are
            ' kept as they were in the file.
            lDS.WriteXml(Instance.DatasetFile)
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "WritePropertyServerConnectionDetail Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            lDS.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Saves the server address. This needs the AcServerConnection table to exist already: if it is
    ''' missing, the With target is Nothing, the first assignment throws and nothing is written.
    ''' </summary>
    Public Sub WritePropertyServerRegisterDetail(ByVal strAcServerConnectionName As String, _
                                                 ByVal strAcServerProtocol As String, _
                                                    ByVal strAcServerIPHost As String, _
                                                   ByVal strAcServerPort As String)
        Dim lDS As DataSet = New DataSet


        Try
            lDS.ReadXml(Instance.DatasetFile)

            With lDS.Tables("AcServerConnection")


                .Rows(0).Item("AcServerConnectionName") = strAcServerConnectionName
                .Rows(0).Item("AcServerIPHost") = strAcServerIPHost
                .Rows(0).Item("AcServerPort") = strAcServerPort
                ' The sequence number is reset to 0 on every registration. RefreshProperty reads
                ' it back as the text 0 and converts it to 0.
                .Rows(0).Item("AcServerSequenceNo") = 0
                .Rows(0).Item("AcServerProtocol") = strAcServerProtocol
            End With
            lDS.AcceptChanges()
            lDS.WriteXml(Instance.DatasetFile)
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "WritePropertyServerRegisterDetail Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            lDS.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The three AcApplication columns must already be present. Assigning a missing column throws,
    ''' so nothing is written, even though the read path tolerates their absence.
    ''' </summary>
    Public Sub WritePropertyClientSocketRegistrationDetail(ByVal strAcClientSocketID As String, _
                                ByVal strAcClientSocketDescription As String, _
                                ByVal strTerminalID As String)
        Dim lDS As DataSet = New DataSet

        Try
            lDS.ReadXml(Instance.DatasetFile)

            With lDS.Tables("AcApplication")
                .Rows(0).Item("AcClientSocketID") = strAcClientSocketID
                .Rows(0).Item("AcClientSocketDescription") = strAcClientSocketDescription
                .Rows(0).Item("TerminalID") = strTerminalID
            End With
            lDS.AcceptChanges()

            lDS.WriteXml(Instance.DatasetFile)
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "WritePropertySocketRegistrationInformation Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            lDS.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Both the password and the connection string are encrypted before saving, matching the
    ''' UnprotectText calls in RefreshProperty.
    ''' </summary>
    Public Sub WritePropertyPOSConnectionDetail(ByVal strDatabaseInstanceName As String, _
                                                ByVal strDatabaseName As String, _
                                                ByVal strUserName As String, _
                                                ByVal strPassword As String, _
                                                ByVal strIsIntegratedSecurity As String, _
                                                ByVal strConnectionString As String)
        Dim lDS As DataSet = New DataSet
        Try
            lDS.ReadXml(Instance.DatasetFile)

            With lDS.Tables("AcApplication")
                .Rows(0).Item("POSDatabaseInstance") = strDatabaseInstanceName
                .Rows(0).Item("POSDatabaseName") = strDatabaseName
                .Rows(0).Item("POSDatabaseUserName") = strUserName
                .Rows(0).Item("POSDatabasePassword") = ProtectText(strPassword)
                .Rows(0).Item("POSDatabaseIsIntegratedSecurity") = strIsIntegratedSecurity
                .Rows(0).Item("POSDatabaseConnectionString") = ProtectText(strConnectionString)
            End With
            lDS.AcceptChanges()
            lDS.WriteXml(Instance.DatasetFile)
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "WritePropertyPOSConnectionDetail Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            lDS.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The minutes value is written as a number, and RefreshProperty parses it back with the
    ''' invariant culture. A value that does not parse is read as 0.
    ''' </summary>
    Public Sub WritePropertyPOSSynchronizeDetail(ByVal strFreshDownloadAll As String, ByVal strAutoResync As String, ByVal fSyncInMinute As Double)
        Dim lDS As DataSet = New DataSet
        Try
            lDS.ReadXml(Instance.DatasetFile)

            With lDS.Tables("AcApplication")
                .Rows(0).Item("POSDatabaseDownloadAll") = strFreshDownloadAll
                .Rows(0).Item("POSDatabaseAutoSync") = strAutoResync
                .Rows(0).Item("POSDatabaseAutoSyncInMinute") = fSyncInMinute
            End With
            lDS.AcceptChanges()
            lDS.WriteXml(Instance.DatasetFile)
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "WritePropertyPOSSynchronizeDetail Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            lDS.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Creates the AcServerConnection_SmartSQL table with a single row the first time. Later calls
    ''' overwrite row 0, and AcApplicationID is always set to 1.
    ''' </summary>
    Public Sub WritePropertyServerConnection_SmartSQL(ByVal strDatabaseInstanceName As String, _
                                                   ByVal strDatabaseName As String, _
                                                   ByVal strUserName As String, _
                                                   ByVal strPassword As String, _
                                                   ByVal strIsIntegratedSecurity As String, _
                                                   ByVal strConnectionString As String)
        Dim lDS As DataSet = New DataSet
        Try
            lDS.ReadXml(Instance.DatasetFile)

            ' A missing table means first-time setup, so the table is built column by column
            ' before its only row is added.
            If lDS.Tables.IndexOf("AcServerConnection_SmartSQL") < 0 Then
                Dim lDT As DataTable
                Dim lDR As DataRow

                lDT = New DataTable("AcServerConnection_SmartSQL")

                Dim lcol As DataColumn = New DataColumn("AcApplicationID", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("DatabaseInstance", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("DatabaseName", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("DatabaseUserName", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("DatabasePassword", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("DatabaseIsIntegratedSecurity", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("DatabaseConnectionString", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                ' These integration columns are created in this table but left empty.
                ' RefreshProperty reads those settings from AcIntegrationType_SmartSQL instead.
                lcol = New DataColumn("IntegrateStockItem", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("IntegrateStockAdj", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("IntegrateSales", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("EnableLogFile", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lDR = lDT.NewRow
                lDR("AcApplicationID") = "1"
                lDR("DatabaseInstance") = strDatabaseInstanceName
                lDR("DatabaseName") = strDatabaseName
                lDR("DatabaseUserName") = strUserName
                lDR("DatabasePassword") = ProtectText(strPassword)
                lDR("DatabaseIsIntegratedSecurity") = strIsIntegratedSecurity
                lDR("DatabaseConnectionString") = ProtectText(strConnectionString)
                lDT.Rows.Add(lDR)
                lDT.AcceptChanges()

                ' The table is added to the DataSet only once it is complete, so the WriteXml
                ' below saves it together with the existing tables.
                lDS.Tables.Add(lDT)
                lDS.AcceptChanges()
            Else
                With lDS.Tables("AcServerConnection_SmartSQL")
                    .Rows(0).Item("AcApplicationID") = "1"
                    .Rows(0).Item("DatabaseInstance") = strDatabaseInstanceName
                    .Rows(0).Item("DatabaseName") = strDatabaseName
                    .Rows(0).Item("DatabaseUserName") = strUserName
                    .Rows(0).Item("DatabasePassword") = ProtectText(strPassword)
                    .Rows(0).Item("DatabaseIsIntegratedSecurity") = strIsIntegratedSecurity
                    .Rows(0).Item("DatabaseConnectionString") = ProtectText(strConnectionString)
                End With
                lDS.AcceptChanges()
            End If
            lDS.WriteXml(Instance.DatasetFile)
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "WritePropertyServerConnection_SmartSQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            lDS.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Stores the SmartSQL integration switches with the same create-or-update pattern. Only row 0
    ''' is ever written or read.
    ''' </summary>
    Public Sub WritePropertyIntegrationType_SmartSQL(ByVal strIntegrateStockItem As String, _
                                                     ByVal strIntegrateStockAdj As String, _
                                                     ByVal strIntegrateSales As String, _
                                                     ByVal strEnableLogFile As String)
        Dim lDS As DataSet = New DataSet
        Try
            lDS.ReadXml(Instance.DatasetFile)

            ' On first use it builds a four-column table with one row holding the given values.
            If lDS.Tables.IndexOf("AcIntegrationType_SmartSQL") < 0 Then
                Dim lDT As DataTable
                Dim lDR As DataRow

                lDT = New DataTable("AcIntegrationType_SmartSQL")

                Dim lcol As DataColumn = New DataColumn("IntegrateStockItem", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("IntegrateStockAdj", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("IntegrateSales", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("EnableLogFile", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lDR = lDT.NewRow
                lDR("IntegrateStockItem") = strIntegrateStockItem
                lDR("IntegrateStockAdj") = strIntegrateStockAdj
                lDR("IntegrateSales") = strIntegrateSales
                lDR("EnableLogFile") = strEnableLogFile

                lDT.Rows.Add(lDR)
                lDT.AcceptChanges()

                lDS.Tables.Add(lDT)
                lDS.AcceptChanges()
            Else
                With lDS.Tables("AcIntegrationType_SmartSQL")
                    .Rows(0).Item("IntegrateStockItem") = strIntegrateStockItem
                    .Rows(0).Item("IntegrateStockAdj") = strIntegrateStockAdj
                    .Rows(0).Item("IntegrateSales") = strIntegrateSales
                    .Rows(0).Item("EnableLogFile") = strEnableLogFile
                    ' The AcceptChanges call inside the With block only marks the edited row
                    ' unchanged. The file is still written after the If block.
                    lDS.AcceptChanges()
                End With
            End If
            lDS.WriteXml(Instance.DatasetFile)
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "WritePropertyIntegrationType_SmartSQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            lDS.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Stores the GalsaRo export settings and creates the table with its single row when it is
    ''' missing. RefreshProperty reads these fields back only when the integrated product is
    ''' GalsaRo.
    ''' </summary>
    Public Sub WritePropertyQuavilor_GalsaRo(ByVal strCompanyID As String, _
                                            ByVal strQuavilorCustomerCode As String, _
                                            ByVal strIntegrationStartDate As String, _
                                            ByVal strIntegrationDocumentDate As String, _
                                            ByVal strExportFilePath As String)
        Dim lDS As DataSet = New DataSet
        Try
            lDS.ReadXml(Instance.DatasetFile)

            If lDS.Tables.IndexOf("AcQuavilorIntegration_GalsaRo") < 0 Then
                Dim lDT As DataTable
                Dim lDR As DataRow

                lDT = New DataTable("AcQuavilorIntegration_GalsaRo")

                Dim lcol As DataColumn = New DataColumn("AcCompanyID", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("QuavilorCustomerCode", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("IntegrationStartDate", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("IntegrationDocumentDate", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lcol = New DataColumn("ExportFilePath", System.Type.GetType("System.String"))
                lDT.Columns.Add(lcol)

                lDR = lDT.NewRow
                lDR("AcCompanyID") = strCompanyID
                lDR("QuavilorCustomerCode") = strQuavilorCustomerCode
                lDR("IntegrationStartDate") = strIntegrationStartDate
                lDR("IntegrationDocumentDate") = strIntegrationDocumentDate
                lDR("ExportFilePath") = strExportFilePath

                lDT.Rows.Add(lDR)
                lDT.AcceptChanges()

                lDS.Tables.Add(lDT)
                lDS.AcceptChanges()
            Else
                With lDS.Tables("AcQuavilorIntegration_GalsaRo")
                    ' Adds a missing IntegrationDocumentDate column before assigning it, because
                    ' assigning a missing column throws. This is the same upgrade RefreshProperty
                    ' does for older files.
                    If Not .Columns.Contains("IntegrationDocumentDate") Then .Columns.Add("IntegrationDocumentDate")

                    .Rows(0).Item("AcCompanyID") = strCompanyID
                    .Rows(0).Item("QuavilorCustomerCode") = strQuavilorCustomerCode
                    .Rows(0).Item("IntegrationStartDate") = strIntegrationStartDate
                    .Rows(0).Item("IntegrationDocumentDate") = strIntegrationDocumentDate
                    .Rows(0).Item("ExportFilePath") = strExportFilePath
                    lDS.AcceptChanges()

                End With
            End If
            ' Rewrites the whole file, and failures go only to the message box below.
            lDS.WriteXml(Instance.DatasetFile)
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "WritePropertyQuavilor_GalsaRo Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            lDS.Dispose()
        End Try
    End Sub

#End Region


End Class
