' Stand-in for the maker library's SmartLicenseInfo: the licence details that the program copies in for display.

Namespace SmartAccLibrary.SmartIMS

    Public Class SmartLicenseInfo

        Private Shared FInstance As SmartLicenseInfo

        Public Shared Function Instance() As SmartLicenseInfo
            If FInstance Is Nothing Then FInstance = New SmartLicenseInfo
            Return FInstance
        End Function

        Public Property ProductIsActivate As Boolean
        Public Property ProductRegisteredToCompanyName As String
        Public Property ProductRegisteredToCompanyROC As String
        Public Property ProductSerialKey As String
        Public Property ProductActivationDate As Date
        Public Property ProductLicenseType As String
        Public Property ProductLicenseUserCount As Integer
        Public Property ProductIsBlock As Boolean
        Public Property ProductBlockFromDate As Date
        Public Property ProductBlockMessage As String
        Public Property ProductExpiryDate As Date
        Public Property ProductIsExpired As Boolean
        Public Property ServiceProviderName As String
        Public Property ServiceProviderContactPerson As String
        Public Property ServiceProviderTelephone As String
        Public Property ServiceProviderFax As String
        Public Property ServiceProviderEmail As String
        Public Property ServiceProviderWebSite As String
        Public Property SmartAccWebSite As String
        Public Property CoverIsSubscribe As Boolean
        Public Property CoverSerialKey As String
        Public Property CoverProductSerialKey As String
        Public Property CoverActivationDate As Date
        Public Property CoverExpiryDate As Date
        Public Property CoverDaysToExpire As Integer
        Public Property CoverYearVersion As String

    End Class

End Namespace
