Imports RenreFen

' The trial notice (frmAcctNotify) that a start within the trial shows before the main window.
<Collection("Program folder")>
Public Class TrialNoticeTests

    ''' <summary>
    ''' This is the same license file the registration tests use, in the shared program folder.
    ''' </summary>
    Private ReadOnly sLicense As String = Path.Combine(Application.StartupPath, "jsinfo.dll")

    Private Function ShowNotice() As frmAcctNotify
        Dim notice As frmAcctNotify = frmAcctNotify.GlobalForm
        ' Showing the form once raises its Load event before its labels are read, and hiding it
        ' right after leaves no window on screen.
        notice.Show()
        notice.Hide()
        Return notice
    End Function

    <Fact>
    Public Sub ExpiredTrialSaysSoAndOffersNoContinue()
        Dim crypt As New ManageEncryption
        ' An expiry one day back is the nearest past date.
        File.WriteAllText(sLicense, crypt.EncryptData(Date.Today.AddDays(-1).ToString, "LICENSE_ENCRYPTION_KEY_PLACEHOLDER"))
        Using notice As frmAcctNotify = ShowNotice()
            Assert.Contains("Your demo has Expired", notice.lblMessage.Text)
            ' In an expired trial, the Cancel button is not labelled Continue.
            Assert.NotEqual("Continue", notice.cmdCancel.Text)
        End Using
        File.Delete(sLicense)
    End Sub

    <Fact>
    Public Sub TrialWithinThirtyDaysShowsDaysLeftAndContinue()
        File.Delete(sLicense)
        Dim reg As New csRegistration
        ' A fresh trial ends 30 days from today, so the notice names that date in the default
        ' culture's date text.
        reg.SetDemo()
        Using notice As frmAcctNotify = ShowNotice()
            Assert.Contains("expire in 30 Days on " & Date.Today.AddDays(30).ToString, notice.lblMessage.Text)
            Assert.Equal("Continue", notice.cmdCancel.Text)
        End Using
    End Sub

End Class
