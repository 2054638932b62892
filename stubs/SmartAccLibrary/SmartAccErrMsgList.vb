' Stand-in for SmartAccLibrary's SmartAccErrMsgList (and SmartAcc.ErrMsgList): a list of error messages.
Namespace SmartAccLibrary
    Public Class SmartAccErrMsgList
        Inherits List(Of String)

        ''' <summary>All messages, one a line.</summary>
        Public ReadOnly Property Text As String
            Get
                Return String.Join(Environment.NewLine, Me)
            End Get
        End Property
    End Class

    Namespace SmartAcc
        Public Class ErrMsgList
            Inherits SmartAccErrMsgList
        End Class
    End Namespace
End Namespace
