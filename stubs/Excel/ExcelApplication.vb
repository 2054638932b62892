' Stand-in for the Excel host program (Microsoft.Office.Interop.Excel.ApplicationClass): no Excel here, only its version.

Namespace Microsoft.Office.Interop.Excel

    Public Interface Application
        ReadOnly Property Version As String
        Sub Quit()
    End Interface

    Public Class ApplicationClass
        Implements Application

        Public ReadOnly Property Version As String Implements Application.Version
            Get
                Return "12.0"
            End Get
        End Property

        Public Sub Quit() Implements Application.Quit
        End Sub

    End Class

End Namespace
