Imports System.ComponentModel

Public Class LicenseHelperTests
    <Fact>
    Public Sub GetLicenseGrantsNoLicence()
        Dim helper As New Licensing.LicenseHelper()
        Dim context As LicenseContext = LicenseManager.CurrentContext
        ' With exceptions off the helper returns Nothing, and with them on the same call throws
        ' LicenseException, so neither path grants a licence.
        Assert.Null(helper.GetLicense(context, GetType(App.Forms.ControlForm), Nothing, False))
        Assert.Throws(Of LicenseException)(Function() helper.GetLicense(context, GetType(App.Forms.ControlForm), Nothing, True))
    End Sub
End Class
