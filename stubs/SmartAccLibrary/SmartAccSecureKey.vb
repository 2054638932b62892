' Stand-in for SmartAccLibrary's SmartAccSecureKey: the stand-in's own TripleDES key and IV, shared by client and stand-in server.
Namespace SmartAccLibrary
    Public NotInheritable Class SmartAccSecureKey
        Private Sub New()
        End Sub

        Public Shared Function SmartTripleDesKey() As Byte()
            Return New Byte() {&H3A, &H91, &H5C, &HE2, &H07, &H6B, &HD4, &H18, &HA5, &H2F, &H70, &HC9,
                               &H4E, &HB3, &H16, &H8D, &HF1, &H62, &H0B, &H9E, &H37, &HC8, &H55, &HAA}
        End Function

        Public Shared Function SmartTripleDesIV() As Byte()
            Return New Byte() {&H1F, &H84, &H6E, &HD0, &H29, &HB7, &H43, &HFC}
        End Function
    End Class
End Namespace
