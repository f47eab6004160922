''' <summary>
''' Shows a trial-status notice when loaded and lets the user activate the full version by entering
''' a purchase email. The Load handler reads license state from csRegistration and picks either an
''' expired message or a countdown message. When the trial is still running it relabels the cancel
''' button "Continue", and cmdCancel_Click reads that caption to choose between closing the form and
''' ending the whole application. cmdOK_Click looks the email up through a stored procedure on the
''' license server and activates when the result says so. GlobalForm keeps one shared instance and
''' builds a new one once the old one is disposed.
''' </summary>
Public Class frmAcctNotify

#Region "Constructors"

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

#Region "Shared Methods"

    'Global Form Begin
    Private Shared m_GlobalForm As frmAcctNotify
    Public Shared Property GlobalForm() As frmAcctNotify
        Get
            ' A form that was shown and then closed is disposed, so a fresh instance is built
            ' instead of handing back one that can no longer be shown.
            If m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed Then
                m_GlobalForm = New frmAcctNotify()
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal newFrm As frmAcctNotify)
            m_GlobalForm = newFrm
        End Set
    End Property
    'Global Form End

#End Region

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.vendor.example/pricing.aspx")
    End Sub

    Private Sub frmAcctNotify_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim cfCompany As New csCompany
        Dim cfReg As New csRegistration

        cfReg.CheckLicense()

        If cfReg.IsExpired Then
            lblMessage.Text = "Thank you for using the RenreFen 30-Day trial. Your demo has Expired. To purchase RenreFen now simply click on the link below. If you have already purchased RenreFen and would like to activate your full version simply enter the email address you used when purchasing below and click Activate"

        Else
            lblMessage.Text = "Thank you for using the RenreFen 30-Day trial. Your demo is set to expire in {Days} Days on {ExpDate}. To purchase RenreFen now simply click on the link below. If you have already purchased RenreFen and would like to activate your full version simply enter the email address you used when purchasing below and click Activate."
            ' The placeholders are filled in with Replace; for example, ExpDays of 12 turns
            ' "expire in {Days} Days" into "expire in 12 Days".
            lblMessage.Text = Replace(lblMessage.Text, "{Days}", cfReg.ExpDays.ToString)
            lblMessage.Text = Replace(lblMessage.Text, "{ExpDate}", cfReg.ExpireDate.ToString)
            ' This caption is the only thing cmdCancel_Click checks. In the expired case the
            ' designer caption stays, so cancelling ends the program.
            cmdCancel.Text = "Continue"
        End If

    End Sub


    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' End stops the application at once, without going through the normal form-closing path.
        If (cmdCancel.Text = "Continue") = True Then
            Me.Close()
        Else
            End
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim strAccessPath As String = My.Application.Info.DirectoryPath + "\renrefen.mdb"

        Dim strInternetPath As String = My.Settings.LicenseServerConnectionString
        Dim PassTable As New DataTable("FilledTable")
        Dim strSQL As String = ""
        Dim CustomerEmail As DataRow = Nothing
        Dim cfReg As New csRegistration

        Try
            strSQL = "EXEC sp_Emp_Company_Get_Status @Email"
            Dim sqlConn As New SqlClient.SqlConnection(strInternetPath)
            Dim adapter As New SqlClient.SqlDataAdapter(strSQL, sqlConn)
            ' The entered email is passed as a parameter instead of being joined into the SQL
            ' text.
            adapter.SelectCommand.Parameters.AddWithValue("@Email", txtUserName.Text)
            adapter.Fill(PassTable)

            If PassTable.Rows.Count <> 0 Then
                CustomerEmail = PassTable.Rows(0)
                ' Only the first returned row is checked. Its third column (index 2) must convert
                ' to True through CBool; otherwise the user gets the same not-found message as for
                ' an empty result.
                If CBool(CustomerEmail.Item(2)) = True Then
                    ' After the message is dismissed, End exits the application.
                    cfReg.ActivateSys()
                    MessageBox.Show("Your system activativation is complete RenreFen will now close to allow the changes to take affect.")
                    End
                Else
                    MessageBox.Show("The information you have enter wasn't found in our active customer database.")
                End If
            Else
                MessageBox.Show("The information you have enter wasn't found in our active customer database.")
            End If
        Catch
            ' Any exception lands here, and the VB Err object carries its number. Error 5 shows a
            ' connection notice, any other nonzero number shows its number and description, and
            ' both branches clear Err.
            If Err.Number = 5 Then
                MessageBox.Show("RenreFen was not able to connect to your server and will connect locally.", "Network Connection", MessageBoxButtons.OK)
                Err.Clear()
                strAccessPath = My.Application.Info.DirectoryPath + "\renrefen.mdb"

            ElseIf Err.Number <> 0 Then

                MessageBox.Show(Err.Number & " " & Err.Description)
                Err.Clear()
            End If

        End Try

    End Sub

End Class
