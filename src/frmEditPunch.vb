' Provides a form for adding or editing one clock-in/clock-out punch for an employee in
' tblRenreFen. On load it fills the employee grid, blanks the four date/time pickers and, when
' frmEditTimes.GlobalForm.lPlaceHolder is non-zero, loads that existing punch. Save calls either
' AddEmpTime or UpdateEmpTime based on that same value. Each builds SQL text from the pickers,
' runs it through csData, refreshes frmEditTimes, resets lPlaceHolder to zero and closes.
' sEmpEditPunch must be set before the form loads to preselect and lock the employee.
Option Strict Off
Option Explicit On

Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing

Friend Class frmEditPunch
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' When non-empty at load, GetEmployees selects the grid row whose hidden EmpID cell equals
	''' this value and disables the grid.
	''' </summary>
	Public sEmpEditPunch As String = ""
    Public iEditType As Integer = 0

#Region "Global Form Handler"
    Private Shared m_GlobalForm As frmEditPunch

    ''' <summary>
    ''' The getter creates a new form whenever the stored one is Nothing or disposed. Setting it to
    ''' Nothing therefore forces a fresh instance on the next access.
    ''' </summary>
    Public Overloads Shared Property GlobalForm() As frmEditPunch
        Get
            If m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed Then
                m_GlobalForm = New frmEditPunch
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal Value As frmEditPunch)
            m_GlobalForm = Value
        End Set
    End Property
#End Region

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ' Assign the global form to null and close
        GlobalForm = Nothing
        Me.Close()
    End Sub

    Private Sub cmdSaveExit_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSaveExit.Click
        ' A zero lPlaceHolder means a new punch; any other value is the PlaceHolder key of the row
        ' being edited.
        If frmEditTimes.GlobalForm.lPlaceHolder = 0 Then
            AddEmpTime()
        Else
            UpdateEmpTime()
        End If
    End Sub

    ''' <summary>
    ''' Both fields are cleared here so their values do not carry into a later use of this instance.
    ''' </summary>
    Private Sub frmEditPunch_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        iEditType = 0
        sEmpEditPunch = ""
    End Sub

    Private Sub frmEditPunch_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'Set the to date to today's date
        Me.dtFrom.Value = Today

        'Get the employees
        Call GetEmployees()

        'Blank Everything
        Me.dtFrom.Value = ""
        Me.dtIn.Value = ""
        Me.dtTo.Value = ""
        Me.dtOut.Value = ""

        'If this is an edit then get the time punch information
        If frmEditTimes.GlobalForm.lPlaceHolder <> 0 Then
            Call GetEmpPunchInfo()
        End If

    End Sub

    Private Sub AddEmpTime()

        Dim sSQL As String
        Dim cData As New csData
        Dim sDateIn As String = ""
        Dim sTimeIn As String = ""
        Dim sDateOut As String = ""
        Dim sTimeOut As String = ""

        'Strip the date and then the time making sure days have  leading zero
        sDateIn = dtFrom.DateTime.Date.ToString.Substring(0, 10)
        sTimeIn = dtIn.DateTime.TimeOfDay.ToString
        sDateOut = dtTo.DateTime.Date.ToString.Substring(0, 10)
        sTimeOut = dtOut.DateTime.TimeOfDay.ToString

        sSQL = "Insert Into tblRenreFen (EmpID, Clockin, "
        sSQL = sSQL & "ClockOut, TransTypeID) Values ('"
        ' Cells(1) is the EmpID column hidden in InitializeLayout; single quotes are doubled so a
        ' quote inside the ID stays inside the literal.
        sSQL = sSQL & Replace(ucEmployees.SelectedRow.Cells(1).Text, "'", "''") & "', "
        sSQL = sSQL & "'" & sDateIn & " " & sTimeIn & "', "
        sSQL = sSQL & "'" & sDateOut & " " & sTimeOut & "', "
        sSQL = sSQL & " 1)"

        ' A quoted single space becomes NULL.
        sSQL = Replace(sSQL, "' '", "NULL")
        ' This must run before the " 1 " removal, because the truncated 1/1/1753 pattern itself
        ' contains " 1 ". A picker reading 1/1/1753 at midnight is therefore stored as Null.
        sSQL = Replace(sSQL, "'1/1/1753 1 00:00:00'", "Null")
        sSQL = Replace(sSQL, " 1 ", " ")

        ' The SQL is built before this check but runs only when an IN date is set. A successful
        ' save resets lPlaceHolder to zero, so the next open of this form adds a new punch.
        If CStr(dtFrom.Value) <> vbNullString Then


            'Execute the sql
            Call cData.UpdateData(sSQL)

            frmEditTimes.GlobalForm.FillEditTimes()
            frmEditTimes.GlobalForm.lPlaceHolder = 0

            'Assign the global form to null and close
            GlobalForm = Nothing
            Me.Close()
        Else
            MessageBox.Show("You must at least select an IN DATE to save this record.", _
             "Save Punch", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        
    End Sub

    Private Sub UpdateEmpTime()

        Dim sSQL As String
        Dim cData As New csData
        Dim sDateIn As String = ""
        Dim sTimeIn As String = ""
        Dim sDateOut As String = ""
        Dim sTimeOut As String = ""

        'Strip the date and then the time making sure days have  leading zero
        sDateIn = dtFrom.DateTime.Date.ToString.Substring(0, 10)
        sTimeIn = dtIn.DateTime.TimeOfDay.ToString
        sDateOut = dtTo.DateTime.Date.ToString.Substring(0, 10)
        sTimeOut = dtOut.DateTime.TimeOfDay.ToString

        sSQL = "Update tblRenreFen Set "
        ' Dates are wrapped in # here rather than quotes, which is why the 1753 pattern below is
        ' matched with # delimiters.
        sSQL = sSQL & "Clockin = #" & sDateIn & " " & sTimeIn & "# "
        sSQL = sSQL & ", ClockOut = #" & sDateOut & " " & sTimeOut & "#"
        sSQL = sSQL & " Where PlaceHolder = " & frmEditTimes.GlobalForm.lPlaceHolder
        sSQL = Replace(sSQL, "' '", "NULL")
        sSQL = Replace(sSQL, "#1/1/1753 1 00:00:00#", "Null")
        sSQL = Replace(sSQL, " 1 ", " ")
        sSQL = Replace(sSQL, " 2 ", " ")

        If CStr(dtFrom.Value) <> vbNullString Then


            'Execute the sql
            Call cData.UpdateData(sSQL)

            frmEditTimes.GlobalForm.FillEditTimes()
            frmEditTimes.GlobalForm.lPlaceHolder = 0

            'Assign the global form to null and close
            GlobalForm = Nothing
            Me.Close()
        Else
            MessageBox.Show("You must at least select an IN DATE to save this record.", _
             "Save Punch", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Loads the punch keyed by lPlaceHolder, taking the first row returned. Column 1 is Clockin
    ''' and column 2 is ClockOut, matching the SELECT order.
    ''' </summary>
    Public Sub GetEmpPunchInfo()
        Dim cData As New csData
        Dim trow As DataRow
        Dim sSQL As String
        Dim tblEmpTimes As New DataTable("Employees")

        'Pull back the dataset
        sSQL = "SELECT tblRenreFen.PlaceHolder, tblRenreFen.Clockin, "
        sSQL = sSQL & "tblRenreFen.ClockOut FROM tblEmpEmployees "
        sSQL = sSQL & "INNER JOIN tblRenreFen ON tblEmpEmployees.EmpID = tblRenreFen.EmpID "
        sSQL = sSQL & "Where(PlaceHolder = " & frmEditTimes.GlobalForm.lPlaceHolder & ")"

        'Fill the data table
        tblEmpTimes = cData.FillDataTable(sSQL)
        trow = tblEmpTimes.Rows(0)


        ' Clockin fills both the IN date and IN time pickers. An empty ClockOut leaves both OUT
        ' pickers blank.
        Me.dtFrom.Value = CDate(trow(1))
        Me.dtIn.Value = trow(1).ToString
        If trow(2).ToString <> "" Then
            Me.dtTo.Value = CDate(trow(2))
        Else
            Me.dtTo.Value = ""
        End If
        If trow(2).ToString <> "" Then
            Me.dtOut.Value = trow(2).ToString
        Else
            Me.dtOut.Value = ""
        End If

        

    End Sub

    ''' <summary>
    ''' Loads active employees sorted by last name, shown as "Last, First". EmpID is the second
    ''' column (index 1), which the save code and the preselect loop both read.
    ''' </summary>
    Private Sub GetEmployees()
        Dim cData As New csData
        Dim sSQL As String

        Dim tblEmployees As New DataTable("Employees")

        'Get the employees
        sSQL = "SELECT lastName + ', ' + FirstName As [Employee Name] , EmpID "
        sSQL = sSQL & "FROM tblEmpEmployees "
        sSQL = sSQL & "Where Active = True "
        sSQL = sSQL & "ORDER BY tblEmpEmployees.LastName"
        tblEmployees = cData.FillDataTable(sSQL)


        Me.ucEmployees.DataSource = tblEmployees.DefaultView

        If sEmpEditPunch <> "" Then
            For i As Integer = 0 To Me.ucEmployees.Rows.Count - 1
                If Me.ucEmployees.Rows(i).Cells(1).Text = sEmpEditPunch Then
                    Me.ucEmployees.Rows(i).Selected = True
                    Exit For
                End If
            Next i
            Me.ucEmployees.Enabled = False
        Else
            ' Without a preset employee, the first row is selected so SelectedRow is set when
            ' saving.
            Me.ucEmployees.Rows(0).Selected = True
        End If


    End Sub

    Private Sub ucEmployees_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ucEmployees.InitializeLayout

        'Hide column with EmpID
        e.Layout.Bands(0).Columns.Item(1).Hidden = True

        'Auto size
        e.Layout.AutoFitColumns = True


    End Sub
End Class
