Partial Public Class SmartCoverInfo

    ''' <summary>
    ''' InitializeComponent must run first, because the Load handler writes into the controls it
    ''' creates.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shows what IsLicenseValid last copied into SmartLicenseInfo.
    ''' </summary>
    Private Sub SmartCoverInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The With expression is evaluated once, so every field below is read from the same
        ' Instance object. The values are copied only when the form loads, so later changes to
        ' Instance are not shown until the form is opened again.
        With SmartAccLibrary.SmartIMS.SmartLicenseInfo.Instance
            ' The two yes/no values set Checked on their check editors; every other value goes
            ' through EditValue unchanged.
            Me.txtProductIsActivate.Checked = .ProductIsActivate
            Me.txtProductRegisteredToCompanyName.EditValue = .ProductRegisteredToCompanyName
            Me.txtProductRegisteredToCompanyROC.EditValue = .ProductRegisteredToCompanyROC
            Me.txtProductSerialKey.EditValue = .ProductSerialKey
            Me.txtProductActivationDate.EditValue = .ProductActivationDate
            Me.txtProductLicenseType.EditValue = .ProductLicenseType

            Me.txtCoverValidSubscriber.Checked = .CoverIsSubscribe
            Me.txtCoverSerialKey.EditValue = .CoverSerialKey
            Me.txtCoverActivateDate.EditValue = .CoverActivationDate
            Me.txtCoverExpiryDate.EditValue = .CoverExpiryDate
            ' Days to expire is shown as stored and is not worked out from the expiry date here.
            Me.txtCoverDaysToExpire.EditValue = .CoverDaysToExpire
            Me.txtCoverYearVersion.EditValue = .CoverYearVersion

            Me.txtServiceProviderName.EditValue = .ServiceProviderName
            Me.txtServiceProviderContactPerson.EditValue = .ServiceProviderContactPerson
            Me.txtServiceProviderTelephone.EditValue = .ServiceProviderTelephone
            Me.txtServiceProviderFax.EditValue = .ServiceProviderFax
            Me.txtServiceProviderEmail.EditValue = .ServiceProviderEmail
            Me.txtServiceProviderWebSite.EditValue = .ServiceProviderWebSite
            Me.txtServiceProviderSmartAccWebSite.EditValue = .SmartAccWebSite
        End With
    End Sub
End Class
