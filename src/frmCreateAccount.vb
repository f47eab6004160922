Imports System.IO
Imports System.Net

Public Class frmCreateAccount


#Region "Initialize form and get references"

    ''' <summary>
    ''' Holds the single shared instance of this form, or Nothing once a successful save clears it.
    ''' </summary>
    Private Shared m_GlobalForm As frmCreateAccount

    ''' <summary>
    ''' Creates a new form whenever the cached one is missing or disposed, so callers always get a
    ''' usable instance. Setting it to Nothing makes the next Get build a fresh one.
    ''' </summary>
    Public Shared Property GlobalForm() As frmCreateAccount
        Get
            If m_GlobalForm Is Nothing OrElse (m_GlobalForm.IsDisposed = True) Then
                m_GlobalForm = New frmCreateAccount
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal singleformvar As frmCreateAccount)
            m_GlobalForm = singleformvar

        End Set
    End Property

#End Region
    ''' <summary>
    ''' Doubles each double quote so the value can sit inside a double-quoted SQL literal. For
    ''' example, He said "hi" becomes He said ""hi"". Single quotes pass through unchanged.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, """", """""")
    End Function

    ''' <summary>
    ''' Saves the setup in three steps. It updates the employee row with the entered name, email and
    ''' password, then updates the company row with the name and options. Last, it reads CompanyID
    ''' back and hands it to frmMain, which later callers rely on.
    ''' </summary>
    Private Sub InsertNewCompany()
        Dim d As New csData
        Dim strSQL As String = ""
        Dim drNew As DataRow = Nothing
        Dim dtNew As New DataTable("NewComp")

        'Go ahead and update employee record
        strSQL = "UPDATE tblEmpEmployees SET "
        strSQL += " Firstname = """ & SqlText(Me.txtEmployeeFirst.Text) & """ "
        strSQL += ", Lastname = """ & SqlText(Me.txtEmployeeLast.Text) & """ "
        strSQL += ", EmailAddr = """ & SqlText(Me.txtEmailAddress.Text) & """ "
        strSQL += ", EmpPassword = """ & SqlText(Me.txtAdminPassword.Text) & """ "

        ' Only the employee row with this fixed EmpID is changed; no employee row is inserted.
        strSQL += "WHERE (((tblEmpEmployees.EmpID)=971)) "
        d.UpdateData(strSQL)

        'Update the record in my tblEmpCompanies table
        strSQL = "UPDATE tblEmpCompanies SET  "
        strSQL += "CompanyName = """ & SqlText(txtCompanyName.Text) & """ "

        'OVERTIME OPTIONS
        If optOTNone.Checked = True Then strSQL += ", OTOption = 0"
        ' Each option group appends its column only for its checked button. The Load handler
        ' checks one button per group, so normally one value per column is written.
        If optOTA.Checked = True Then strSQL += ", OTOption = 1"
        If optOTB.Checked = True Then strSQL += ", OTOption = 2"

        ' The second cell of the selected rounding row goes in unquoted as a numeric value. A
        ' selected row must exist, which the Load handler ensures by selecting row 0.
        strSQL += ", PRounding = " & Me.cboRounding.SelectedRow.Cells(1).Text

        If optUserManualYes.Checked = True Then strSQL += ", UserManual = 1"
        If optUserManualNo.Checked = True Then strSQL += ", UserManual = 0"
        If optUserModifyYes.Checked = True Then strSQL += ", UserModify = 1"
        If optUserModifyNo.Checked = True Then strSQL += ", UserModify = 0"

        'WORK WEEK BEGINS
        strSQL += ", WkBeginDay = '" & Replace(Me.cboBeginDay.Text, "'", "''") & "'"
        ' Builds a date literal from the first cell of the selected hour, minute and AM/PM rows.
        ' For example, 8, 00 and AM give #8:00 AM#.
        strSQL += ", WkBeginTime = #" & Me.cboBeginHour.SelectedRow.Cells(0).Text _
                                      & ":" & Me.cboBeginMinute.SelectedRow.Cells(0).Text _
                                      & " " & Me.cboBeginAMPM.SelectedRow.Cells(0).Text & "# "

        'SCREEN OPT
        If optUseList.Checked = True Then
            strSQL += ", ScreenOpt = 1"
        End If

        If optUseUsername.Checked = True Then
            strSQL += ", ScreenOpt = 0"
        End If

        'PIN CODE
        If optPasswordYes.Checked = True Then
            strSQL += ", PinCode = 1"
        End If

        If optPasswordNo.Checked = True Then
            strSQL += ", PinCode = 0"
        End If

        ' The demo period runs from today to 30 days later. Both dates are written as #...#
        ' literals in the current culture's text form.
        strSQL += ", DemStart = #" & Date.Today.ToString & "# "
        strSQL += ", DemEnd = #" & DateAdd(DateInterval.Day, 30, Date.Today) & "# "

        d.UpdateData(strSQL)
        'SET GLOBAL COMPANY ID VARIABLE!
        strSQL = "Select CompanyID From tblEmpCompanies"
        ' The first returned row is taken as the company. An empty result makes Rows.Item(0)
        ' throw.
        dtNew = d.FillDataTable(strSQL)


        'New record was retrieved
        drNew = dtNew.Rows.Item(0)


        frmMain.GlobalForm.isNew = False
        ' CompanyID is stored as the text form of the first column.
        frmMain.GlobalForm.CompanyID = drNew(0).ToString

    End Sub


    ''' <summary>
    ''' Checks the fields in order and stops at the first failure, showing a message and focusing
    ''' that control. Only when all checks pass does it save, register, report and switch to the
    ''' main form.
    ''' </summary>
    Private Sub cmdSaveExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveExit.Click
        Dim r As New csRegistration()
        Dim Response As String
        Dim URIdata As String = ""

        If Me.txtAdminPassword.Text = "" Then
            MessageBox.Show("Please select a Password.")
            Me.txtAdminPassword.Select()
        ElseIf Me.txtPassconfirm.Text <> Me.txtAdminPassword.Text Then
            MessageBox.Show("The Confirm Password does not match the Admin Password.")
            Me.txtPassconfirm.Select()
        ElseIf Me.txtCompanyName.Text = "" Then
            MessageBox.Show("Please enter your company name.")
            Me.txtCompanyName.Select()
        ElseIf Me.txtEmailAddress.Text = "" Then
            MessageBox.Show("Please enter your Email Address / UserName.")
            Me.txtEmailAddress.Select()
        ElseIf Me.txtEmployeeFirst.Text = "" Then
            MessageBox.Show("Please enter your first name.")
            Me.txtEmployeeFirst.Select()
        ElseIf Me.txtEmployeeLast.Text = "" Then
            MessageBox.Show("Please enter your Last Name.")
            Me.txtEmployeeLast.Select()
        Else

            ' Must run before SetCompany, because it is what fills frmMain's CompanyID.
            Call InsertNewCompany()
            r.SetCompany(frmMain.GlobalForm.CompanyID)
            r.SetDemo()

            'TRACKING CODE - DEALERSHIP UPLOAD
            URIdata = "http://www.renrefen.example/dealershipdirector/empdemo.asp?"
            ' Each value is percent-encoded, so spaces or ampersands in the entries cannot break
            ' the query string.
            URIdata &= "dmFirstName=" & Uri.EscapeDataString(Me.txtEmployeeFirst.Text)
            URIdata &= "&dmLastName=" & Uri.EscapeDataString(Me.txtEmployeeLast.Text)
            URIdata &= "&dmCompanyName=" & Uri.EscapeDataString(Me.txtCompanyName.Text)
            URIdata &= "&dmUserName=" & Uri.EscapeDataString(Me.txtEmailAddress.Text)

            ' Response becomes DONE or NOINTERNET but is not checked afterwards, so a failed
            ' upload does not stop the switch to the main form.
            Response = UCase(GetSource(URIdata))

            ' Clearing both cached forms makes their GlobalForm getters create new instances on
            ' next use.
            GlobalForm = Nothing
            frmActivate.GlobalForm = Nothing
            frmActivate.Close()

            frmMain.GlobalForm.Show()
            frmMain.GlobalForm.SetHeaderInfo()

            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        End
    End Sub

    ''' <summary>
    ''' Binds each combo to its list and selects row 0, so the SelectedRow reads in InsertNewCompany
    ''' always find a row. It also sets a default button in each option group.
    ''' </summary>
    Private Sub frmCreateAccount_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim objCompany As New csCompany()

        Me.cboBeginAMPM.DataSource = objCompany.LoadAMPM()
        Me.cboBeginAMPM.Rows(0).Selected = True

        Me.cboBeginDay.DataSource = objCompany.LoadDays()
        Me.cboBeginDay.Rows(0).Selected = True

        Me.cboRounding.DataSource = objCompany.LoadRounding
        Me.cboRounding.Rows(0).Selected = True

        Me.cboBeginMinute.DataSource = objCompany.LoadMinutes
        Me.cboBeginMinute.Rows(0).Selected = True

        Me.cboBeginHour.DataSource = objCompany.LoadHours
        Me.cboBeginHour.Rows(0).Selected = True

        'OPTION BUTTONS
        Me.optOTNone.Checked = True
        Me.optUserManualNo.Checked = True
        Me.optUserModifyNo.Checked = True
        Me.optSupAccountCodesNo.Checked = True
        Me.optPasswordNo.Checked = True
        Me.optUseList.Checked = True

    End Sub

#Region "Online Updating"

    ''' <summary>
    ''' Requests the URL with the user's default credentials, reads the whole body and writes it to
    ''' the console. It returns DONE on success or NOINTERNET on any exception, so no exception
    ''' reaches the caller. The body itself is not returned.
    ''' </summary>
    Public Function GetSource(ByVal sURL As String) As String
        Dim objStream As Stream
        Dim objReader As StreamReader
        Dim sInput As String
        Dim strResponse As String
        Dim objRequest As WebRequest
        Dim objResponse As HttpWebResponse

        Try
            objRequest = WebRequest.Create(sURL)
            ' Assign the user's default credentials to the request
            objRequest.Credentials = CredentialCache.DefaultCredentials
            objResponse = objRequest.GetResponse

            objStream = objResponse.GetResponseStream
            objReader = New StreamReader(objStream)
            sInput = objReader.ReadToEnd
            Console.WriteLine(sInput)
            strResponse = "DONE"

            ' These closes run only on the success path; an exception after the response opens
            ' skips them.
            objReader.Close()
            objStream.Close()
            objResponse.Close()

        Catch
            strResponse = "NOINTERNET"
        End Try

        Return strResponse
    End Function

#End Region

End Class
