''' <summary>
''' Runs a time-clock window in which employees are picked from a grid of tblEmpEmployees or found
''' by typing an email address, and each punch either inserts a tblRenreFen row without a ClockOut
''' value or stamps ClockOut on the row that is still open. On Shown, the company ID from
''' csRegistration either sends the user to frmCreateAccount or runs SetHeaderInfo, which calls
''' LoadStartInfo, which calls FillIt and then GetSettings; GetSettings sets UseList and UsePin,
''' which choose the visible panel and whether CheckEmpPassword asks for a PIN. The current employee
''' is kept in sEmpID: GetPerson writes it from the grid and shows the matching clock button, and
''' SelectPerson reselects that row after each action or refill. Administration is unlocked through
''' frmAdmin, whose credentials are read back from the public sUserName and sPassword fields, and
''' the navigation bar then opens the other dialogs. The shared GlobalForm property hands out one
''' live instance and recreates it after disposal.
''' </summary>
Friend Class frmMain
	Inherits System.Windows.Forms.Form
	
	Private iCount As Short = 0
	Private sName As String = ""
    ''' <summary>
    ''' True only after ActivateAdmin accepts supervisor credentials; CheckAdmin clears it when
    ''' administration is hidden, and the double-click edit path checks it.
    ''' </summary>
    Private AdminMode As Boolean = False
    Private bUsePin As Boolean = False
    Private bUseList As Boolean = False
    ''' <summary>
    ''' ID of the current grid selection, written by GetPerson and by the empty case in
    ''' SelectPerson, and used by SelectPerson to find the same row again after the grid is
    ''' refilled. It starts as Nothing, which VB's string comparison treats as equal to "", so the
    ''' first SelectPerson call takes its empty branch.
    ''' </summary>
    Private sEmpID As String
    ''' <summary>
    ''' Set from csRegistration.GetCompanyID in frmMain_Shown and refreshed in SetHeaderInfo; it is
    ''' passed to the csCompany lookups.
    ''' </summary>
    Private lCompID As Long

	
	''' <summary>
	''' Read by ActivateAdmin after the frmAdmin dialog closes, and cleared right after the check
	''' whether it passed or failed.
	''' </summary>
	Public sUserName As String = ""
	Public sPassword As String = ""
	''' <summary>
	''' CheckHours and menu key "30" clear this, show frmSSN, and open frmEmpCheck only when it
	''' comes back non-empty; it is cleared again afterwards.
	''' </summary>
	Public sSSN As String = ""
	''' <summary>
	''' Compared with EmpPassword in CheckEmpPassword after frmPin closes; single quotes in it are
	''' doubled before it is placed in the SQL text.
	''' </summary>
	Public sPin As String = ""
    ''' <summary>
    ''' Set True when Shown finds a company ID of 0 and hands off to account creation, and False
    ''' once a registered company is loaded.
    ''' </summary>
    Public isNew As Boolean
    ''' <summary>
    ''' Loaded from the PinCode setting in GetSettings; when True, each clock action first passes
    ''' the PIN check in CheckEmpPassword.
    ''' </summary>
    Public Property UsePin() As Boolean
        Get
            Return bUsePin
        End Get

        Set(ByVal Value As Boolean)
            bUsePin = Value
        End Set
    End Property

    ''' <summary>
    ''' Loaded from the ScreenOpt setting; False shows pnMainSSN and True shows pnMainList, both in
    ''' LoadStartInfo and when CheckAdmin hides administration.
    ''' </summary>
    Public Property UseList() As Boolean
        Get
            Return bUseList
        End Get

        Set(ByVal Value As Boolean)
            bUseList = Value
        End Set
    End Property

    Public Property CompanyID() As Long
        Get
            Return lCompID
        End Get
        Set(ByVal value As Long)
            lCompID = value
        End Set
    End Property

    Public Property EmployeeID() As String
        Get
            Return sEmpID
        End Get
        Set(ByVal value As String)
            sEmpID = value
        End Set
    End Property


	Private Shared m_GlobalForm As frmMain
	''' <summary>
	''' Creates an instance on first read or after the held one was disposed, so callers never get a
	''' disposed form; LoadStartInfo assigns Me here so the window on screen and this property are
	''' the same object.
	''' </summary>
	Public Shared Property GlobalForm() As frmMain
		Get
			If m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed Then
				m_GlobalForm = New frmMain
			End If
			Return m_GlobalForm
		End Get
		Set(ByVal Value As frmMain)
			m_GlobalForm = Value
		End Set
	End Property

    ''' <summary>
    ''' Clock-in for the grid selection: after the guards and the PIN check, a row is inserted with
    ''' ClockIn set to now and no ClockOut, and that missing ClockOut is what the clock-out queries
    ''' later look for.
    ''' </summary>
    Private Sub cmdClockin_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClockin.Click
        Dim c As New csData()
        Dim sSql As String = ""

        'Are they trying to Clock them in without selecting an employee first?
        If npMain.FooterText = "Waiting ........." Then
            MessageBox.Show("Please click on an employee first.")
            Exit Sub
        End If

        If IsDBNull(lstEmployees.Selected.Rows(0).Cells(0).Text) Then
            MessageBox.Show("You must first select an Employee to clock them in.")

        'Is the password is correct?
        ElseIf CheckEmpPassword(lstEmployees.Selected.Rows(0).Cells(0).Text) = True Then
            sSql = "INSERT INTO [tblRenreFen] "
            sSql &= "([EmpID], [Clockin] ,[TransTypeID]) "
            ' The time is written as a quoted Now.ToString, so its text follows the current
            ' culture's date and time format.
            sSql &= "VALUES (" & lstEmployees.Selected.Rows(0).Cells(0).Text & ", '" & Now.ToString & "',0 )"

            c.UpdateData(sSql) 'This runs tht query.
            MessageBox.Show("Employee " & lstEmployees.Selected.Rows(0).Cells(0).Text & " was Clock In at " & TimeOfDay & " on " & Today & ".")
        End If

        ' Both buttons are hidden here, and SelectPerson only reselects the remembered row without
        ' calling GetPerson, so neither button returns until the next grid click.
        cmdClockin.Visible = False
        cmdClockOut.Visible = False

        SelectPerson()
    End Sub

    ''' <summary>
    ''' Clock-out for the grid selection finds the employee's open punch, the row whose ClockOut is
    ''' still null, and stamps ClockOut on it through its PlaceHolder key.
    ''' </summary>
    Private Sub cmdClockOut_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClockOut.Click
        Dim c As New csData
        Dim dr As DataRow
        Dim sSql As String = ""

        If npMain.FooterText = "Waiting ........." Then
            MessageBox.Show("Please click on an employee first.")
            Exit Sub
        End If

        ' VB treats an empty cell text as equal to Nothing, so an empty ID cell shows this
        ' message.
        If lstEmployees.Selected.Rows(0).Cells(0).Text = Nothing Then
            MessageBox.Show("You must first select an Employee to clock them in.")

        'Is the password is correct?
        ElseIf CheckEmpPassword(lstEmployees.Selected.Rows(0).Cells(0).Text) = True Then
            'Now we need to find what the PlaceHolder number is for the last entry of punched in time
            Dim dt As New DataTable("Employee")

            sSql = "SELECT PlaceHolder " & _
            "FROM tblRenreFen " & _
            "WHERE (((EmpID)=" & lstEmployees.Selected.Rows(0).Cells(0).Text & _
            ") AND ((ClockOut) Is Null))"

            dt = c.FillDataTable(sSql)

            'Already clocked out (e.g. at another terminal)? Then there is no open punch to close.
            If dt.Rows.Count = 0 Then
                MessageBox.Show("Employee " & lstEmployees.Selected.Rows(0).Cells(0).Text & " is not Clocked In.")
            Else
                ' If several open punches exist, only the first returned row is closed; the query
                ' has no ORDER BY, so which row comes first is up to the database.
                dr = dt.Rows(0)

                sSql = "UPDATE tblRenreFen "
                sSql &= "SET  [ClockOut] = '" & Now.ToString & "' "
                ' Matching on PlaceHolder updates only the chosen open punch, never the employee's
                ' earlier closed rows.
                sSql &= " WHERE PlaceHolder = " & dr(0).ToString

                c.UpdateData(sSql) 'This runs tht query.

                MessageBox.Show("Employee " & lstEmployees.Selected.Rows(0).Cells(0).Text & " was Clock OUT at " & TimeOfDay & " on " & Today & ".")
            End If
        End If

        cmdClockin.Visible = False
        cmdClockOut.Visible = False

        SelectPerson()


    End Sub

    Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        NotifyIcon1.Icon = Me.Icon

    End Sub

    ''' <summary>
    ''' Returns True at once when UsePin is off. Otherwise it shows the PIN dialog modally and then
    ''' counts tblEmpEmployees rows that match both the ID and sPin; only a count of exactly "1"
    ''' passes, so a wrong PIN (count 0) or duplicate matching rows (count 2) give False and the
    ''' invalid-password message.
    ''' </summary>
    Private Shadows Function CheckEmpPassword(ByVal sCheckEmpID As String) As Boolean
        CheckEmpPassword = True

        If Me.UsePin = True Then
            'Here is where we open up the number entry
            Dim c As New csData
            Dim drDLookup As DataRow
            Dim sDLookup As String
            Dim dtDlookup As New DataTable("GetPin")


            frmPin.GlobalForm.ShowDialog()

            CheckEmpPassword = True
            sDLookup = "Select Count(EmpID) From tblEmpEmployees  WHERE EmpID = " & sCheckEmpID & " and EmpPassword = '" & Replace(sPin, "'", "''") & "'"
            dtDlookup = c.FillDataTable(sDLookup)
            ' A COUNT query without GROUP BY returns exactly one row, so Rows(0) exists even when
            ' nothing matches.
            drDLookup = dtDlookup.Rows(0)
            If drDLookup(0).ToString <> "1" Then
                CheckEmpPassword = False
                MessageBox.Show("The Password you entered was invalid.")
            End If
        End If
    End Function

    ''' <summary>
    ''' When GetCompanyName answers "NOT", deletes RenreFen.dll from the startup folder and returns
    ''' False. Otherwise it reloads CompanyID from the registration, sets the header, e.g. company
    ''' name plus " (Company ID:42)" for ID 42, and runs LoadStartInfo. Shown ignores the return
    ''' value.
    ''' </summary>
    Public Function SetHeaderInfo() As Boolean
        Dim g As New csRegistration
        Dim c As New csCompany
        ' The name is looked up with the CompanyID the caller already set, before it is refreshed
        ' from the registration below.
        Dim sCompany As String = c.GetCompanyName(Me.CompanyID)
        SetHeaderInfo = True
        If sCompany = "NOT" Then
            Kill(Application.StartupPath & "\RenreFen.dll")
            SetHeaderInfo = False
        Else
            CompanyID = g.GetCompanyID
            npMain.HeaderText = sCompany & " (Company ID:" & CompanyID.ToString & ")"
            LoadStartInfo()
        End If


    End Function

    ''' <summary>
    ''' Puts the form in its non-admin layout: navigation bar hidden, width 492, and admin groups 1
    ''' and 2 disabled. GetSettings must run before the panel choice below, because UseList is only
    ''' known after it reads the settings row.
    ''' </summary>
    Public Sub LoadStartInfo()
        ueNavigation.Visible = False
        Me.Width = 492

        GlobalForm = Me
        ueNavigation.Groups.Item(1).Enabled = False
        ueNavigation.Groups.Item(2).Enabled = False

        ' This long date pattern is replaced by the short date string on the first Timer1 tick.
        lblDateTime.Text = Format(Today, "dddd MMM, dd yyyy")
        lblTime.Text = TimeOfDay
        lblDateTime2.Text = Format(Today, "dddd MMM, dd yyyy")
        lblTime2.Text = TimeOfDay

        FillIt()
        GetSettings()

        pnMainSSN.Dock = DockStyle.Fill
        pnMainList.Dock = DockStyle.Fill
        If Me.UseList = False Then
            pnMainSSN.Visible = True
            pnMainList.Visible = False
        Else
            pnMainSSN.Visible = False
            pnMainList.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Binds the grid to active employees sorted by last name, with EmpID in column 0 and
    ''' "LastName, FirstName" in column 1; SelectPerson then restores the remembered row or picks
    ''' the first one.
    ''' </summary>
    Public Sub FillIt()
        Dim c As New csData
        Dim dt As New DataTable("EmpList")
        Dim sCommand As String = ""

        sCommand = "SELECT EmpID "
        sCommand &= ", lastName + ', ' + FirstName As Employee "
        sCommand &= "FROM tblEmpEmployees "
        sCommand &= "Where Active = True "
        sCommand &= "ORDER BY tblEmpEmployees.LastName "

        dt = c.FillDataTable(sCommand)

        ' A Nothing table leaves the previous binding in place, and SelectPerson still runs
        ' against the rows the grid already holds.
        If Not dt Is Nothing Then

            lstEmployees.DataSource = dt.DefaultView

        End If

        SelectPerson()

    End Sub

    ''' <summary>
    ''' Closes frmOptions and removes the tray icon so it does not linger in the notification area
    ''' after the process ends.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        frmOptions.Close()

        NotifyIcon1.Visible = False
        NotifyIcon1.Dispose()

    End Sub

    ''' <summary>
    ''' End stops the process at once, so closing this window ends the whole application.
    ''' </summary>
    Private Sub frmMain_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        End
    End Sub

    Private Sub lstEmployees_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstEmployees.Click
        GetPerson()
    End Sub

    ''' <summary>
    ''' Double-click edits the selected employee only in admin mode; it sets iWhatEmp to 2 like menu
    ''' key "12", while adding through key "10" uses 1.
    ''' </summary>
    Private Sub lstEmployees_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstEmployees.DoubleClick
        If AdminMode = True Then
            If npMain.FooterText = "Waiting ........." Then
                MessageBox.Show("Please click on an employee first.")
                Exit Sub
            End If
            frmEmployee.GlobalForm.sEmpID = lstEmployees.Selected.Rows(0).Cells(0).Text
            frmEmployee.GlobalForm.iWhatEmp = 2
            frmEmployee.GlobalForm.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the date and time labels of both panels current.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        lblDateTime.Text = Now.ToShortDateString
        lblTime.Text = TimeOfDay

        lblDateTime2.Text = Now.ToShortDateString
        lblTime2.Text = TimeOfDay
    End Sub
		
	''' <summary>
	''' Email-entry punch: Return looks the employee up by EmailAddr and toggles them, closing the
	''' open punch if there is one and inserting a clock-in otherwise. The box is cleared and
	''' refocused before the result is used, so it is empty and ready after both a hit and a miss.
	''' </summary>
	Private Sub txtEmailAddress_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtEmailAddress.KeyDown

        If eventArgs.KeyCode = System.Windows.Forms.Keys.Return Then
            Dim c As New csData
            Dim drTime As DataRow
            Dim sSql As String = ""
            Dim sEmpID As String = ""
            Dim sMsg As String = ""
            Dim dtEmpLookup As New DataTable("EmpID")
            Dim dtTime As New DataTable("Employee")

            sSql = "Select EmpID, FirstName, LastName From tblEmpEmployees Where EmailAddr = '" & Replace(txtEmailAddress.Text, "'", "''") & "'"
            dtEmpLookup = c.FillDataTable(sSql)

            txtEmailAddress.Text = ""
            txtEmailAddress.Focus()

            ' Only the first match is used if several employees share the address; sMsg becomes
            ' "FirstName LastName" for the confirmation messages.
            If dtEmpLookup.Rows.Count <> 0 Then
                drTime = dtEmpLookup.Rows(0)
                sEmpID = drTime(0).ToString
                sMsg = drTime(1).ToString & " " & drTime(2).ToString
            Else
                MessageBox.Show("The EmailAddress / Username you have typed in can not be found please try again.")
                txtEmailAddress.Text = ""
                txtEmailAddress.Focus()
                Exit Sub
            End If

            'Is the password is correct?
            If CheckEmpPassword(sEmpID) = True Then
                'Lets test to see if the employee has a clock in time

                sSql = "SELECT PlaceHolder FROM tblRenreFen WHERE EmpID = " & sEmpID & " AND ClockOut Is Null"
                dtTime = c.FillDataTable(sSql)
                ' A row with null ClockOut means the employee is clocked in, so this branch closes
                ' it; no such row means they are out, so the Else branch inserts a new clock-in.
                If dtTime.Rows.Count <> 0 Then
                    drTime = dtTime.Rows(0)
                    sSql = "UPDATE tblRenreFen "
                    sSql &= "SET  [ClockOut] = '" & Now.ToString & "' "
                    sSql &= " WHERE PlaceHolder = " & drTime(0).ToString

                    c.UpdateData(sSql) 'This runs tht query.

                    MessageBox.Show("Employee " & sMsg & " was Clock OUT at " & TimeOfDay & " on " & Today & ".")
                Else

                    sSql = "INSERT INTO [tblRenreFen] "
                    sSql &= "([EmpID], [Clockin] ,[TransTypeID]) "
                    sSql &= "VALUES (" & sEmpID & ", '" & Now.ToString & "',0 )"

                    c.UpdateData(sSql) 'This runs tht query.

                    MessageBox.Show("Employee " & sMsg & " was Clock In at " & TimeOfDay & " on " & Today & ".")

                End If

            End If

            txtEmailAddress.Text = ""
            txtEmailAddress.Focus()
        End If
    End Sub

    ''' <summary>
    ''' While the grid is visible, focus that enters txtUsePin is passed on to the grid.
    ''' </summary>
    Private Sub txtUsePin_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUsePin.Enter
        If lstEmployees.Visible = True Then
            lstEmployees.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Single-row selection and row-select on click keep Selected.Rows(0) as the one clicked row
    ''' that every handler reads; column 0 holds EmpID and is hidden but still read through
    ''' Cells(0).
    ''' </summary>
    Private Sub lstEmployees_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles lstEmployees.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect

        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.AutoFitColumns = True
    End Sub

    ''' <summary>
    ''' Dispatches on item keys: "00" activates admin, "10", "11", "12" and "17" add, deactivate,
    ''' edit and reactivate employees, "13" through "22" open time, option, network and print
    ''' dialogs, and "30" runs the hours check. Keys "01", "40", "41" and "42" do nothing. Each path
    ''' that does not exit early ends with SelectPerson.
    ''' </summary>
    Private Sub ueNavigation_ItemClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinExplorerBar.ItemEventArgs) Handles ueNavigation.ItemClick
        Dim Key As String = e.Item.Key
        If Key = "00" Then
            ActivateAdmin()

        ElseIf Key = "01" Then

        ElseIf Key = "10" Then
            frmEmployee.GlobalForm.iWhatEmp = 1
            frmEmployee.GlobalForm.ShowDialog()
            ' Refills the grid so the new employee appears; SelectPerson inside FillIt keeps the
            ' earlier selection.
            FillIt()

        ElseIf Key = "11" Then
            DeleteEmployee()

        ElseIf Key = "17" Then
            frmReActivateEmployee.GlobalForm.ShowDialog()

        ElseIf Key = "12" Then
            If npMain.FooterText = "Waiting ........." Then
                MessageBox.Show("Please click on an employee first.")
                Exit Sub
            End If
            frmEmployee.GlobalForm.sEmpID = lstEmployees.Selected.Rows(0).Cells(0).Text
            frmEmployee.GlobalForm.iWhatEmp = 2
            frmEmployee.GlobalForm.ShowDialog()
            FillIt()

        ElseIf Key = "13" Then
            frmEditTimes.GlobalForm.ShowDialog()

        ElseIf Key = "14" Then
            frmCurrent.GlobalForm.ShowDialog()

        ElseIf Key = "16" Then
            frmOptions.GlobalForm.ShowDialog()

        ElseIf Key = "18" Then
            frmNetSetup.GlobalForm.ShowDialog()
        ElseIf Key = "20" Then
            frmPrintOption.GlobalForm.ShowDialog()
        ElseIf Key = "21" Then
            frmPrintOptionMult.GlobalForm.ShowDialog()
        ElseIf Key = "22" Then
            frmPrintPayrollSum.GlobalForm.ShowDialog()
        ElseIf Key = "30" Then
            Me.sSSN = ""
            frmSSN.GlobalForm.ShowDialog()
            If Me.sSSN <> "" Then
                frmEmpCheck.GlobalForm.ShowDialog()
                Me.sSSN = ""
            End If
        ElseIf Key = "40" Then

        ElseIf Key = "41" Then

        ElseIf Key = "42" Then

        End If

        SelectPerson()
    End Sub

    ''' <summary>
    ''' Shows frmAdmin modally, then checks the returned credentials with csCompany. On success it
    ''' enables navigation groups 1 and 2, shows and refills the grid if it was hidden, and sets
    ''' AdminMode; on failure AdminMode keeps its value. The credentials are cleared in both cases.
    ''' </summary>
    Private Sub ActivateAdmin()
        Dim c As New csCompany

        'Are the login and password correct?
        frmAdmin.GlobalForm.ShowDialog()
        If c.ActivateAdministration(Me.CompanyID, Me.sUserName, Me.sPassword) = True Then
            ueNavigation.Groups.Item(1).Enabled = True
            ueNavigation.Groups.Item(2).Enabled = True
            If lstEmployees.Visible = False Then
                lstEmployees.Visible = True
                FillIt()
            End If
            AdminMode = True
        Else
            MessageBox.Show("The username and password you entered was not recognized as a Supervisor you must be a supervisor to activate the administration section.", "Activate Administration", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If
        sUserName = ""
        sPassword = ""
    End Sub

    ''' <summary>
    ''' Sets Active to False rather than removing the row, so FillIt, which lists only active
    ''' employees, drops them. It refuses when the grid holds one row so at least one active
    ''' employee stays, and No is the default answer.
    ''' </summary>
    Private Sub DeleteEmployee()
        Dim c As New csData
        Dim sCommand As String
        Dim sQuestion As String
        Dim Response As Boolean

        If lstEmployees.Rows.Count = 1 Then
            MessageBox.Show("You only have one active employee please add a new employee before deactivating this one.", "Delete Employee", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        sCommand = " UPDATE [tblEmpEmployees]"
        ' vbTab only separates the table name from SET and acts as whitespace in the SQL.
        sCommand &= vbTab & "SET [Active] = False"

        sCommand &= " WHERE EmpID = " & lstEmployees.Selected.Rows(0).Cells(0).Text

        sQuestion = "Are you sure that you want to De-Activate " & lstEmployees.Selected.Rows(0).Cells(1).Text & " from the system?"

        Response = MessageBox.Show(sQuestion, "", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes

        If Response = True Then
            c.UpdateData(sCommand) 'This runs tht query.
            sCommand = ""
            FillIt()
        End If

    End Sub

    ''' <summary>
    ''' With no remembered ID, selects row 0, records its ID and runs GetPerson to set the buttons.
    ''' Otherwise it scans for the row whose hidden EmpID equals sEmpID and selects it; if none
    ''' matches, e.g. after that employee was deactivated, no row is selected here and the old ID is
    ''' kept.
    ''' </summary>
    Private Sub SelectPerson()
        'Lets find which row to select.  If sEmpID is empty then use the first item.
        Dim x As Integer = 0

        If sEmpID = "" Then
            lstEmployees.Rows(0).Selected = True
            sEmpID = lstEmployees.Rows(0).Cells(0).Text
            GetPerson()
            Exit Sub
        End If


        Do Until x = lstEmployees.Rows.Count
            If lstEmployees.Rows(x).Cells(0).Text = sEmpID Then
                lstEmployees.Rows(x).Selected = True
                Exit Sub
            End If
            x = x + 1
        Loop

    End Sub

    ''' <summary>
    ''' Stores the selected row's EmpID in sEmpID and fetches that employee's open punches. Each
    ''' returned row has a null ClockOut, whose ToString is "", which VB treats as equal to Nothing,
    ''' so Clock Out is shown with "Last Action: IN at " and the clock-in time. With no rows the
    ''' footer reads NONE and Clock In is shown.
    ''' </summary>
    Private Sub GetPerson()
        Dim c As New csData
        Dim dtTime As New DataTable("Employee")

        Dim sCommand As String
        sEmpID = lstEmployees.Selected.Rows(0).Cells(0).Text

        sCommand = "SELECT ClockIn, ClockOut " & _
            "FROM tblRenreFen " & _
            "WHERE (((EmpID)=" & sEmpID & _
            ") AND ((ClockOut) Is Null))"

        dtTime = c.FillDataTable(sCommand)

        If lstEmployees.Selected.Rows(0).Cells(0).Text = Nothing Then
            MessageBox.Show("You must first select an Employee to clock them in.")
            Exit Sub
        End If

        If dtTime.Rows.Count <> 0 Then
            Dim drTime As DataRow
            drTime = dtTime.Rows(dtTime.Rows.Count - 1)
            If drTime(1).ToString = Nothing Then
                cmdClockin.Visible = False
                cmdClockOut.Visible = True
                npMain.FooterText = "Last Action: IN at " & Format(drTime(0).ToString, "Long Time")
            Else
                cmdClockin.Visible = True
                cmdClockOut.Visible = False
                npMain.FooterText = "Last Action: OUT at " & Format(drTime(1).ToString, "Long Time")
            End If

        Else
            npMain.FooterText = "NONE"
            cmdClockin.Visible = True
            cmdClockOut.Visible = False
        End If

    End Sub

    Private Sub frmMain_MinimumSizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MinimumSizeChanged
        modTools.AddIconToTray(Me)
    End Sub

    ''' <summary>
    ''' Show undoes the Hide that frmMain_Resize does on minimize, then the window returns to Normal
    ''' size.
    ''' </summary>
    Private Sub RestoreRenreFenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreRenreFenToolStripMenuItem.Click
        Me.Show()
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub ExitRenreFenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitRenreFenToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' A minimized window is hidden, leaving the tray menu to bring it back.
    ''' </summary>
    Private Sub frmMain_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize

        If Me.WindowState = FormWindowState.Minimized Then
            Me.Hide()
        End If

    End Sub

    Private Sub cmdShowHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShowHide.Click

        CheckAdmin()

    End Sub

    ''' <summary>
    ''' The tray icon is disposed here because End stops the process without running FormClosing,
    ''' where this is otherwise done.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        NotifyIcon1.Visible = False
        NotifyIcon1.Dispose()
        End
    End Sub

    Private Sub cmdExit2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit2.Click
        NotifyIcon1.Visible = False
        NotifyIcon1.Dispose()
        End
    End Sub

    Private Sub cmdCheckHrs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheckHrs.Click
        CheckHours()

    End Sub

    Private Sub cmdCheckHrs2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheckHrs2.Click
        CheckHours()
    End Sub

    ''' <summary>
    ''' sSSN is cleared first so a cancelled frmSSN leaves it empty and frmEmpCheck is skipped, and
    ''' cleared again afterwards so the next check starts empty.
    ''' </summary>
    Private Sub CheckHours()
        Me.sSSN = ""
        frmSSN.GlobalForm.ShowDialog()
        If Me.sSSN <> "" Then
            frmEmpCheck.GlobalForm.ShowDialog()
            Me.sSSN = ""
        End If
    End Sub

    ''' <summary>
    ''' Toggles administration. Hiding clears AdminMode, returns to width 492 and restores the panel
    ''' chosen by UseList. Showing runs ActivateAdmin and, only if that set AdminMode, forces the
    ''' list panel, shows the navigation bar and widens to 653.
    ''' </summary>
    Private Sub CheckAdmin()
        If ueNavigation.Visible = True Then
            AdminMode = False
            ueNavigation.Visible = False
            Me.Width = 492
            cmdShowHide.Text = "Activate Administration"
            If Me.UseList = False Then
                pnMainList.Visible = False
                pnMainSSN.Visible = True
            Else
                pnMainList.Visible = True
                pnMainSSN.Visible = False
            End If
        Else
            ActivateAdmin()
            If AdminMode = True Then
                If pnMainSSN.Visible = True Then
                    pnMainSSN.Visible = False
                    pnMainList.Visible = True
                End If
                ueNavigation.Visible = True
                Me.Width = 653
                cmdShowHide.Text = "De-Activate Administration"

            End If
        End If
    End Sub

    Private Sub cmdAdmin2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdmin2.Click
        CheckAdmin()
    End Sub

    ''' <summary>
    ''' Reads ScreenOpt and PinCode from the first tblEmpCompanies row; only the text "1" turns an
    ''' option on, so 0, null or any other value leaves it off.
    ''' </summary>
    Private Sub GetSettings()
        Dim c As New csData
        Dim drRec As DataRow
        Dim dtSettings As New DataTable("Settings")


        Dim sSql As String = "Select ScreenOpt, PinCode From tblEmpCompanies "
        dtSettings = c.FillDataTable(sSql)

        drRec = dtSettings.Rows(0)
        If drRec("ScreenOpt").ToString = "1" Then
            Me.UseList = True

        Else
            Me.UseList = False
        End If

        If drRec("PinCode").ToString = "1" Then
            Me.UsePin = True
        Else
            Me.UsePin = False
        End If
        dtSettings = Nothing
        drRec = Nothing

    End Sub

    ''' <summary>
    ''' Opens the preview window on the report's document before Run(True) is called, and the saved
    ''' cursor is restored in Finally whether the run succeeds or a ReportException is shown.
    ''' </summary>
    Private Sub ShowReport(ByVal rpt As DataDynamics.ActiveReports.ActiveReport)
        Dim oldCursor As Cursor = Me.Cursor
        Me.Cursor = Cursors.WaitCursor

        Try
            Dim frm As New frmPreviewReport(rpt.Document, Me)
            frm.Show()

            rpt.Run(True)

        Catch e As DataDynamics.ActiveReports.ReportException
            MessageBox.Show(e.ToString)
        Finally
            Me.Cursor = oldCursor
        End Try
    End Sub

    ''' <summary>
    ''' A company ID of 0 from csRegistration hides this form and opens frmCreateAccount. Otherwise
    ''' the ID is stored, the license is checked, frmAcctNotify appears for a demo, and
    ''' SetHeaderInfo loads the rest.
    ''' </summary>
    Private Sub frmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Dim g As New csRegistration
        Dim lngID As Long = g.GetCompanyID()

        If lngID = 0 Then
            ' isNew is set on the shared GlobalForm instance, not through Me; on this path
            ' LoadStartInfo, which registers Me as that instance, has not run.
            frmMain.GlobalForm.isNew = True
            Me.Hide()
            frmCreateAccount.Show()

        Else
            Me.CompanyID = g.GetCompanyID
            g.CheckLicense()

            If g.IsDemo = True Then
                frmAcctNotify.GlobalForm.ShowDialog()
            End If

            isNew = False
            SetHeaderInfo()

        End If
    End Sub

    Private Sub npMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles npMain.Click

    End Sub

End Class
