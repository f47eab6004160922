Imports RenreFen

' The trial and the company file of csRegistration, written beside the program (the test folder).
<Collection("Program folder")>
Public Class RegistrationTests

    ''' <summary>
    ''' Both paths sit in the program's startup folder, which these tests share; the "Program
    ''' folder" collection keeps xUnit from running them in parallel with the other classes that
    ''' touch the same files.
    ''' </summary>
    Private ReadOnly sLicense As String = Path.Combine(Application.StartupPath, "jsinfo.dll")
    Private ReadOnly sCompany As String = Path.Combine(Application.StartupPath, "RenreFen.dll")

    <Fact>
    Public Sub SetDemoGivesThirtyDayTrial()
        ' Deleting a file that does not exist does not throw, so the trial is set up with no
        ' license file in place.
        File.Delete(sLicense)
        Dim reg As New csRegistration
        reg.SetDemo()
        ' CheckLicense runs before any property is read; a new trial ends today plus 30, so
        ' ExpDays is 30.
        reg.CheckLicense()
        Assert.True(reg.IsDemo)
        Assert.False(reg.IsExpired)
        Assert.Equal(30L, reg.ExpDays)
        Assert.Equal(Date.Today.AddDays(30), reg.ExpireDate)
    End Sub

    <Fact>
    Public Sub PastExpiryDateIsExpired()
        Dim crypt As New ManageEncryption
        ' The license file holds a date encrypted as text, and a date two days back puts the trial
        ' past its end.
        File.WriteAllText(sLicense, crypt.EncryptData(Date.Today.AddDays(-2).ToString, "LICENSE_ENCRYPTION_KEY_PLACEHOLDER"))
        Dim reg As New csRegistration
        reg.CheckLicense()
        ' A lapsed trial still counts as a demo, only now an expired one.
        Assert.True(reg.IsDemo)
        Assert.True(reg.IsExpired)
        File.Delete(sLicense)
    End Sub

    <Fact>
    Public Sub FirstCompanyIdIsZeroThenSetCompanyGivesItBack()
        File.Delete(sCompany)
        Dim reg As New csRegistration
        ' With no company file, the first ID is 0 and the file is created.
        Assert.Equal(0L, reg.GetCompanyID())
        Assert.True(File.Exists(sCompany))
        reg.SetCompany(1000)
        Assert.Equal(1000L, reg.GetCompanyID())
    End Sub

End Class
