' Stand-in for the RemObjects SDK / Data Abstract designer components that int00000 places on its form and no code calls.
Imports System.ComponentModel

Namespace RemObjects.SDK

    Public Enum ParameterDirection
        [In]
        Out
        InOut
        Result
    End Enum

    Public Class RemoteParameter
        Public Property Name As String
        Public Property DataType As String
        Public Property Direction As ParameterDirection
    End Class

    Public Class RemoteParameterCollection
        Inherits List(Of RemoteParameter)

        Public Overloads Sub Add(ByVal name As String, ByVal dataType As String, ByVal direction As ParameterDirection)
            Add(New RemoteParameter With {.Name = name, .DataType = dataType, .Direction = direction})
        End Sub
    End Class

    Public Class BinSerializer
        Public Property TypeFactory As Object
    End Class

    Public Class BinMessage
        Inherits Component
        Public Property ContentType As String
        Public Property InterfaceName As String
        Public Property MaxDecompressedMessageSize As Long
        Public Property MaxMessageSize As Integer
        Public Property MessageName As String
        Public Property SerializerInstance As BinSerializer
    End Class

    ''' <summary>
    ''' Only holds its settings and never sends a request to TargetUrl, unlike the RemObjects SDK
    ''' channel, which carries the service's messages to that address over HTTP.
    ''' </summary>
    Public Class IpHttpClientChannel
        Inherits Component
        Public Property Password As String
        Public Property TargetUrl As String
        Public Property UseConnectionPooling As Boolean
        Public Property UserName As String
    End Class

    Public Class RemoteService
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Channel As IpHttpClientChannel
        Public Property Message As BinMessage
        Public Property ServiceName As String
    End Class

End Namespace

Namespace RemObjects.DataAbstract

    Public Class RemoteCall
        Public Property MethodName As String
        Public ReadOnly Property Parameters As New RemObjects.SDK.RemoteParameterCollection
        Public Property OutgoingTableNamesParameter As String
        Public Property IncomingDataParameter As String
        Public Property OutgoingDeltaParameter As String
        Public Property IncomingDeltaParameter As String
        Public Property IncomingSchemaParameter As String
    End Class

    Public Class Bin2DataStreamer
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property SendReducedDelta As Boolean
    End Class

    Public Class RemoteDataAdapter
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property DataRequestCall As New RemoteCall
        Public ReadOnly Property DataUpdateCall As New RemoteCall
        Public ReadOnly Property SchemaCall As New RemoteCall
        Public Property DataStreamer As Bin2DataStreamer
        Public Property DynamicSelect As Boolean
        Public Property RemoteService As RemObjects.SDK.RemoteService
        Public Property ScriptProvider As Object

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
