' Stand-in for FlexCel Core (FlxConsts, TFormula, TRichString), plain value classes used by the XlsFile stand-in.
Namespace FlexCel.Core

    Public NotInheritable Class FlxConsts
        Private Sub New()
        End Sub

        ''' <summary>Column letters from a 1-based column number: 1 gives "A", 27 gives "AA".</summary>
        Public Shared Function EncodeColumn(ByVal C As Integer) As String
            Dim Result As String = String.Empty
            While C > 0
                Dim Digit As Integer = (C - 1) Mod 26
                Result = Chr(Asc("A"c) + Digit) & Result
                C = (C - 1) \ 26
            End While
            Return Result
        End Function
    End Class

    ''' <summary>A formula cell: its text and the result stored in the file.</summary>
    Public Class TFormula
        Public Sub New(ByVal aText As String, ByVal aResult As Object)
            Text = aText
            Result = aResult
        End Sub

        Public Property Text As String
        Public Property Result As Object

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>A cell's text as displayed.</summary>
    Public Class TRichString
        Public Sub New(ByVal aValue As String)
            Value = If(aValue, String.Empty)
        End Sub

        Public ReadOnly Property Value As String

        Public Overrides Function ToString() As String
            Return Value
        End Function
    End Class

End Namespace
