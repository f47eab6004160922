''' <summary>
''' A Windows form that adds or edits one employee row in tblEmpEmployees, with the choice made by
''' iWhatEmp, which the caller sets on the form from GlobalForm before showing it. On load it fills
''' the supervisor grid-combo and, in edit mode, LoadEmpInfo copies the row named by sEmpID into the
''' controls. Save checks the pay rate and then calls AddEmpInfo or UpdateEmpInfo. Each builds SQL
''' with text values quoted by doubling apostrophes, and passes the birth and hire dates as two
''' positional "?" values through csData.UpdateData. After a successful save the shared instance is
''' cleared and the form closes, and closing resets the mode and id.
''' </summary>
Friend Class frmEmployee
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' 1 means add and 2 means edit. Any other value shows a message on load and makes Save do
    ''' nothing.
    ''' </summary>
    Public iWhatEmp As Short
    ''' <summary>
    ''' Appended unquoted to the WHERE clauses in LoadEmpInfo and UpdateEmpInfo, so it must be text
    ''' the database accepts as an EmpID literal.
    ''' </summary>
    Public sEmpID As String
#Region "Upgrade Support "
    Private Shared m_GlobalForm As frmEmployee
    ''' <summary>
    ''' The getter builds a new form when none exists or the last one was disposed, so setting this
    ''' to Nothing makes the next read return a fresh form with default mode and id.
    ''' </summary>
    Public Shared Property GlobalForm() As frmEmployee
        Get
            If m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed Then
                m_GlobalForm = New frmEmployee()
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal value As frmEmployee)
            m_GlobalForm = value
        End Set
    End Property
#End Region

    Private Sub cmdCancel_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        GlobalForm = Nothing
        Close()
    End Sub
    Private Sub cmdSaveExit_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSaveExit.Click
        Dim dRate As Decimal
        ' An empty rate passes, and RegRateSqlValue turns it into 0.00. TryParse uses the current
        ' culture, so with a "." culture "12.50" passes and "abc" stops the save here.
        If txtOtherRegRate.Text <> "" AndAlso Not Decimal.TryParse(txtOtherRegRate.Text, dRate) Then
            MsgBox("You must enter the pay rate as a number IE 12.50.", MsgBoxStyle.Information)
            txtOtherRegRate.Focus()
            Exit Sub
        End If
        ' With any mode other than 1 or 2 nothing is saved and the form stays open.
        Select Case iWhatEmp
            Case 1
                AddEmpInfo()
            Case 2
                UpdateEmpInfo()
        End Select

    End Sub
    Private Sub frmEmployee_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Resets the caller-set mode and id whenever the form closes, whether it closes by Save,
        ' Cancel or the window box.
        iWhatEmp = 0
        sEmpID = ""
    End Sub
    Private Sub frmEmployee_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim lData As New csData
        Dim lSupervisors As New DataTable("Supervisors")

        dtBirthDate.Value = Date.Now.ToShortDateString
        dtHireDate.Value = Date.Now.ToShortDateString

        ' Only rows flagged IsSup are listed, ordered by last name. Column 0 is the display text
        ' and column 1 is the EmpID, which the save methods read back from the selected row.
        lSupervisors = lData.FillDataTable("Select Lastname + ', ' + Firstname as Supervisor, EmpID FROM tblEmpEmployees Where IsSup = True Order By LastName")
        cboSupervisor.DataSource = lSupervisors
        ' Preselects the first supervisor so a save always has a selected row. With no supervisor
        ' rows, Rows(0) has nothing to select and raises an error.
        cboSupervisor.Rows(0).Selected = True

        Select Case iWhatEmp
            Case 1 'Add Employee
                cmdCancel.Text = "Cancel Add"
            Case 2 'Edit Employee
                LoadEmpInfo()
            Case Else
                MsgBox("What the fuck happened")
        End Select
    End Sub

    ''' <summary>
    ''' Fills the controls from the single row for sEmpID. Columns that are null convert to ""
    ''' through ToString and are skipped, so those controls keep their defaults, such as today's
    ''' date in the pickers.
    ''' </summary>
    Private Sub LoadEmpInfo()
        Dim lData As New csData
        Dim lrow As DataRow
        Dim lData1 As New DataTable("EmployeeInfo")
        Dim lSQL As String
        Dim i As Int64

        lSQL = "SELECT EmpID"
        lSQL = lSQL & ", firstname"
        lSQL = lSQL & ", Middlename"
        lSQL = lSQL & ", lastname"
        lSQL = lSQL & ", Addr1"
        lSQL = lSQL & ", Addr2"
        lSQL = lSQL & ", City"
        lSQL = lSQL & ", State"
        lSQL = lSQL & ", PostalCode"
        lSQL = lSQL & ", PhoneNumber"
        lSQL = lSQL & ", SSN"
        lSQL = lSQL & ", BirthDate"
        lSQL = lSQL & ", HireDate"
        lSQL = lSQL & ", EmpPassword"
        lSQL = lSQL & ", regrate "
        lSQL = lSQL & ", JobTitle"
        lSQL = lSQL & ", EmailAddr"
        lSQL = lSQL & ", EmployeeNumber"
        lSQL = lSQL & ", IsSup"
        lSQL = lSQL & ", SupervisorID"
        lSQL = lSQL & ", ZoneID"
        lSQL = lSQL & ", IsPrimaryContact "
        lSQL = lSQL & "FROM tblEmpEmployees "
        lSQL = lSQL & "WHERE EmpID = " & sEmpID

        lData1 = lData.FillDataTable(lSQL)

        ' The first row is taken without a check, so an sEmpID with no matching row raises an
        ' error here.
        lrow = lData1.Rows(0)

        ' Column 0 is EmpID by its place in the SELECT list.
        txtEmpID.Text = lrow(0).ToString
        If Not lrow("firstname").ToString = vbNullString Then txtEmployeeFirst.Text = lrow("firstname").ToString
        If Not lrow("MiddleName").ToString = vbNullString Then txtEmployeeMiddle.Text = lrow("MiddleName").ToString
        If Not lrow("LastName").ToString = vbNullString Then txtEmployeeLast.Text = lrow("LastName").ToString
        If Not lrow("Addr1").ToString = vbNullString Then txtEmployeeAddr1.Text = lrow("Addr1").ToString
        If Not lrow("Addr2").ToString = vbNullString Then txtEmployeeAddr2.Text = lrow("Addr2").ToString
        If Not lrow("City").ToString = vbNullString Then txtEmployeeCity.Text = lrow("City").ToString
        If Not lrow("State").ToString = vbNullString Then txtEmployeeState.Text = lrow("State").ToString
        If Not lrow("PostalCode").ToString = vbNullString Then txtEmployeePostal.Text = lrow("PostalCode").ToString
        If Not lrow("EmployeeNumber").ToString = vbNullString Then txtEmployeeNumber.Text = lrow("EmployeeNumber").ToString
        If Not lrow("JobTitle").ToString = vbNullString Then txtJobTitle.Text = lrow("JobTitle").ToString
        If Not lrow("EmailAddr").ToString = vbNullString Then txtEmailAddr.Text = lrow("EmailAddr").ToString
        If Not lrow("BirthDate").ToString = vbNullString Then dtBirthDate.Value = CDate(lrow("BirthDate"))
        If Not lrow("HireDate").ToString = vbNullString Then dtHireDate.Value = CDate(lrow("HireDate"))
        ' Checked with IsDBNull instead of an empty string, so a stored empty password is still
        ' copied.
        If Not IsDBNull(lrow("EmpPassword")) Then txtEmpPassword.Text = lrow("EmpPassword").ToString

        If Not lrow("RegRate").ToString = vbNullString Then txtOtherRegRate.Text = lrow("RegRate").ToString

        If Not lrow("PhoneNumber").ToString = vbNullString Then txtEmployeeHome.Text = lrow("PhoneNumber").ToString

        ' Finds the supervisor by comparing the hidden EmpID cell as text. If none matches, the
        ' first row chosen in Load stays selected.
        If Not lrow("SupervisorID").ToString = vbNullString Then
            For i = 0 To cboSupervisor.Rows.Count - 1
                If cboSupervisor.Rows(i).Cells(1).Text = lrow("SupervisorID").ToString Then
                    cboSupervisor.Rows(i).Selected = True
                    Exit For
                End If
            Next
        End If

        ' CBool needs both flags to be non-null. chkIsSuper is set before bIsAdmin, so the check
        ' handler runs while bIsAdmin is still False.
        If CBool(lrow("ISSup")) Then chkIsSuper.Checked = True
        ' A primary contact sets bIsAdmin, which from then on stops chkIsSuper being unchecked.
        If CBool(lrow("IsPrimaryContact")) Then bIsAdmin = True

    End Sub
    ''' <summary>
    ''' Validates the id, first name and last name in that order and focuses the first empty one.
    ''' Nothing is written unless all three have text.
    ''' </summary>
    Private Sub UpdateEmpInfo()
        Dim lData As New csData
        Dim Sql As String = ""

        If txtEmpID.Text = "" Then
            MsgBox("You must enter an employee id IE JS for Joe Smith.", MsgBoxStyle.Information)
            txtEmpID.Focus()
        ElseIf txtEmployeeFirst.Text = "" Then
            MsgBox("You must enter the first and last name of the employee", MsgBoxStyle.Information)
            txtEmployeeFirst.Focus()
        ElseIf txtEmployeeLast.Text = "" Then
            MsgBox("You must enter the first and last name of the employee", MsgBoxStyle.Information)
            txtEmployeeLast.Focus()
        Else
            Sql = "Update [tblEmpEmployees] Set "
            Sql &= "[EmployeeNumber] = '" & txtEmployeeNumber.Text.Replace("'", "''") & "'"
            ' Takes the supervisor's EmpID from the hidden column of the selected row and inserts
            ' it as an unquoted number.
            Sql &= ", [SupervisorID] = " & cboSupervisor.SelectedRow.Cells(1).Text
            ' IIf yields 1 or 0 for the checkbox.
            Sql += ", [IsSup] = " & IIf(chkIsSuper.Checked, 1, 0)
            Sql &= ", [Firstname] = '" & txtEmployeeFirst.Text.Replace("'", "''") & "'"
            Sql &= ", [Middlename] = '" & txtEmployeeMiddle.Text.Replace("'", "''") & "'"
            Sql &= ", [Lastname] = '" & txtEmployeeLast.Text.Replace("'", "''") & "'"
            Sql &= ", [Addr1] = '" & txtEmployeeAddr1.Text.Replace("'", "''") & "'"
            Sql &= ", [Addr2] = '" & txtEmployeeAddr2.Text.Replace("'", "''") & "'"
            Sql &= ", [City] = '" & txtEmployeeCity.Text.Replace("'", "''") & "'"
            Sql &= ", [State] = '" & txtEmployeeState.Text.Replace("'", "''") & "'"
            Sql &= ", [PostalCode] = '" & txtEmployeePostal.Text.Replace("'", "''") & "'"
            Sql &= ", [PhoneNumber] = '" & txtEmployeeHome.Text.Replace("'", "''") & "'"
            Sql &= ", [EmailAddr] = '" & txtEmailAddr.Text.Replace("'", "''") & "'"
            Sql &= ", [JobTitle] = '" & txtJobTitle.Text.Replace("'", "''") & "'"
            ' The two "?" are filled by position from UpdateData's extra arguments, birth date
            ' first and hire date second, so the argument order must match.
            Sql += ", [BirthDate] = ?"
            Sql += ", [HireDate] = ?"
            Sql += ", [RegRate] = " & RegRateSqlValue()
            Sql &= ", [EmpPassword] = '" & txtEmpPassword.Text.Replace("'", "''") & "' "
            ' The row is chosen by sEmpID, not txtEmpID, and EmpID is not in the SET list, so
            ' editing the id box changes nothing in the database.
            Sql &= "WHERE EmpID = " & sEmpID

            ' The dates go as values, not as text in the culture's order; an empty one is Null.
            lData.UpdateData(Sql, If(dtBirthDate.Value, DBNull.Value), If(dtHireDate.Value, DBNull.Value))
            ' Resets the mode and clears the shared instance before closing, so the next
            ' GlobalForm read builds a new form.
            iWhatEmp = 0
            MessageBox.Show("Employee Information has been Updated.", "Update Employee Info")
            GlobalForm = Nothing
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the update, this does not check EmpID or insert it.
    ''' </summary>
    Private Sub AddEmpInfo()
        Dim lData As New csData
        Dim sql As String = ""

        If txtEmployeeFirst.Text = "" Then
            MsgBox("You must enter the first and last name of the employee", MsgBoxStyle.Information)
            txtEmployeeFirst.Focus()
        ElseIf txtEmployeeLast.Text = "" Then
            MsgBox("You must enter the first and last name of the employee", MsgBoxStyle.Information)
            txtEmployeeLast.Focus()
        Else
            sql = "INSERT INTO tblEmpEmployees "
            sql &= "   ([CompanyID]"
            sql &= "   ,[EmployeeNumber]"
            sql &= "   ,[SupervisorID]"
            sql &= "   ,[IsSup]"
            sql &= "   ,[IsPrimaryContact]"
            sql &= "   ,[Firstname]"
            sql &= "   ,[Middlename]"
            sql &= "   ,[Lastname]"
            sql &= "   ,[Addr1]"
            sql &= "   ,[Addr2]"
            sql &= "   ,[City]"
            sql &= "   ,[State]"
            sql &= "   ,[PostalCode]"
            sql &= "   ,[PhoneNumber]"
            sql &= "   ,[EmailAddr]"
            sql &= "   ,[JobTitle]"
            sql &= "   ,[BirthDate]"
            sql &= "   ,[HireDate]"
            sql &= "   ,[RegRate]"
            sql &= "   ,[Active]"
            sql &= "   ,[EmpPassword]) "
            sql &= "VALUES"
            sql &= "   ("
            ' CompanyID comes from the main form's shared instance.
            sql &= frmMain.GlobalForm.CompanyID.ToString
            sql &= ", '" & txtEmployeeNumber.Text.Replace("'", "''") & "'"
            sql &= ", " & cboSupervisor.SelectedRow.Cells(1).Text
            sql += ", " & IIf(chkIsSuper.Checked, 1, 0)
            ' A new employee is never a primary contact, and the Active column below is always
            ' True.
            sql &= ", False"
            sql &= ", '" & txtEmployeeFirst.Text.Replace("'", "''") & "'"
            sql &= ", '" & txtEmployeeMiddle.Text.Replace("'", "''") & "'"
            sql &= ", '" & txtEmployeeLast.Text.Replace("'", "''") & "'"
            sql &= ", '" & txtEmployeeAddr1.Text.Replace("'", "''") & "'"
            sql &= ", '" & txtEmployeeAddr2.Text.Replace("'", "''") & "'"
            sql &= ", '" & txtEmployeeCity.Text.Replace("'", "''") & "'"
            sql &= ", '" & txtEmployeeState.Text.Replace("'", "''") & "'"
            sql &= ", '" & txtEmployeePostal.Text.Replace("'", "''") & "'"
            sql &= ", '" & txtEmployeeHome.Text.Replace("'", "''") & "'"
            sql &= ", '" & txtEmailAddr.Text.Replace("'", "''") & "'"
            sql &= ", '" & txtJobTitle.Text.Replace("'", "''") & "'"
            ' The birth and hire "?" placeholders, in that column order, matching the two
            ' arguments passed to UpdateData.
            sql += ", ?"
            sql += ", ?"
            sql += ", " & RegRateSqlValue()
            sql &= ", True"
            sql &= ", '" & txtEmpPassword.Text.Replace("'", "''") & "')"

            lData.UpdateData(sql, If(dtBirthDate.Value, DBNull.Value), If(dtHireDate.Value, DBNull.Value))
            iWhatEmp = 0
            MessageBox.Show("Employee Information has been Added.", "Add Employee")
            GlobalForm = Nothing
            Close()
        End If
    End Sub
    ''' <summary>
    ''' Empty text gives "0.00". Otherwise the text is parsed in the current culture and written in
    ''' the invariant culture, so the SQL always uses "." as the separator. For example, "12,50" in
    ''' a comma culture becomes 12.50. Save has already checked with TryParse, so Parse does not
    ''' fail on that path.
    ''' </summary>
    Private Function RegRateSqlValue() As String
        If txtOtherRegRate.Text = "" Then Return "0.00"
        Return Decimal.Parse(txtOtherRegRate.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Applies the same layout as the supervisor grid: it hides the second column and fits the
    ''' columns to the width.
    ''' </summary>
    Private Sub cboTimeZones_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.AutoFitColumns = True
    End Sub

    Private Sub cboSupervisor_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboSupervisor.InitializeLayout
        ' Hides the EmpID column so only the name shows, while Cells(1) still holds the id used in
        ' the SQL.
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.AutoFitColumns = True
    End Sub

    ''' <summary>
    ''' Set only by LoadEmpInfo, and only for a primary contact.
    ''' </summary>
    Dim bIsAdmin As Boolean = False
    Private Sub chkIsSuper_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkIsSuper.CheckStateChanged
        ' Re-checking the box raises this event again, but Checked is then True, so the handler
        ' does not loop.
        If bIsAdmin AndAlso Not chkIsSuper.Checked Then
            MessageBox.Show("You can't disable the account admin as a supervisor.")
            chkIsSuper.Checked = True
        End If
    End Sub
End Class
