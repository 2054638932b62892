' Stand-in for the licence service's reader (SLR): it always refuses. No licence is found, activated or de-activated.

Namespace SmartIMSFileIntegration.SLR

    Public Class SmartLicenseReader

        Public Property ProductIsActivate As Boolean
        Public Property ProductRegisteredToCompanyName As String = ""
        Public Property ProductRegisteredToCompanyROC As String = ""
        Public Property ProductSerialKey As String = ""
        Public Property ProductActivationDate As Date
        Public Property ProductLicenseType As String = ""
        Public Property ProductLicenseUserCount As Integer
        Public Property ProductIsBlock As Boolean
        Public Property ProductBlockFromDate As Date
        Public Property ProductBlockMessage As String = ""
        Public Property ServiceProviderName As String = ""
        Public Property ServiceProviderContactPerson As String = ""
        Public Property ServiceProviderTelephone As String = ""
        Public Property ServiceProviderFax As String = ""
        Public Property ServiceProviderEmail As String = ""
        Public Property ServiceProviderWebSite As String = ""
        Public Property SmartAccWebSite As String = ""
        Public Property CoverIsSubscribe As Boolean
        Public Property CoverSerialKey As String = ""
        Public Property CoverProductSerialKey As String = ""
        Public Property CoverActivationDate As Date
        Public Property CoverExpiryDate As Date
        Public Property CoverDaysToExpire As Integer
        Public Property CoverYearVersion As String = ""

        ''' <summary>Asks the licence service for the named licence; the service knows none, so nothing is activated.</summary>
        Public Sub FindLicenseByName(ByVal licenseName As String)
            Console.WriteLine("Licence service: no licence named " & licenseName)
            ProductIsActivate = False
        End Sub

        Public Sub AgentRegisterLicense()
            Throw Refused("activation")
        End Sub

        Public Sub AgentDeactivateLicense()
            Throw Refused("de-activation")
        End Sub

        Private Shared Function Refused(ByVal request As String) As Exception
            Console.WriteLine("Licence service: " & request & " refused")
            Return New InvalidOperationException("The licence service refused the " & request & ".")
        End Function

    End Class

End Namespace
