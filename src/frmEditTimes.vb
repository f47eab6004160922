''' <summary>
''' Lists clock punches joined to employee names, filtered by a date range and by an employee picked
''' in the ucEmployees combo, and lets the user add, edit or delete punches. The PlaceHolder key of
''' the chosen punch is kept in lPlaceHolder. Grid clicks, the edit and delete buttons and
''' SelectPerson all read or set it. Load fills the employee combo before the punch list, because
''' FillEditTimes reads the combo's selected row. After each query, SelectPerson reselects the
''' remembered punch. One shared instance is reached through GlobalForm.
''' </summary>
Friend Class frmEditTimes
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Holds the PlaceHolder key of the selected punch, or 0 when none is chosen; add sets it to 0
	''' before opening the punch dialog.
	''' </summary>
	Public lPlaceHolder As Integer = 0

	Private Shared m_GlobalForm As frmEditTimes

	''' <summary>
	''' Creates the shared form on first use and again once it has been disposed, so the getter
	''' never hands back a disposed instance.
	''' </summary>
	Public Shared Property GlobalForm() As frmEditTimes
		Get
			If m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed Then
				m_GlobalForm = New frmEditTimes
			End If
			Return m_GlobalForm
		End Get
		Set(ByVal Value As frmEditTimes)
			m_GlobalForm = Value
		End Set
	End Property

	Private Sub cmdAddPunch_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAddPunch.Click
		lPlaceHolder = 0
		' ShowDialog blocks this handler until the punch dialog closes.
		frmEditPunch.GlobalForm.ShowDialog()
	End Sub

	Private Sub cmdDelete_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Click
		Dim DB As New csData
		' The key is read when the button is clicked, so the SQL targets whichever row was last
		' recorded by a click or by SelectPerson.
		Dim sSQL As String = "Delete FROM tblRenreFen WHERE tblRenreFen.PlaceHolder = " & lPlaceHolder

		If Windows.Forms.MessageBox.Show("Are you sure that you want to delete the selected record?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
			DB.UpdateData(sSQL)
			MsgBox("Transaction was succefully Deleted")
			' Reloading makes SelectPerson look for the deleted key; when it is not found, its
			' fallback takes the first row.
			FillEditTimes()
		End If
	End Sub

	Private Sub cmdEdit_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEdit.Click

		If lstEditTimes.Rows.Count <> 0 Then
			' Cell 0 is the hidden PlaceHolder column and cell 1 the hidden EmpID, following the
			' column order of the SELECT in FillEditTimes.
			lPlaceHolder = lstEditTimes.Selected.Rows(0).Cells(0).Text
			frmEditPunch.GlobalForm.sEmpEditPunch = lstEditTimes.Selected.Rows(0).Cells(1).Value
			frmEditPunch.GlobalForm.ShowDialog()
		Else
			lPlaceHolder = 0
		End If
	End Sub

	Private Sub cmdCancel_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		Me.Close()
	End Sub

	Private Sub frmEditTimes_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' The default range runs from seven days back through today, e.g. opening on 3/10 shows
		' 3/3 to 3/10.
		dtFrom.Value = DateAdd(DateInterval.Day, -7, Today)
		dtTo.Value = Today
		GetEmployees()
		FillEditTimes()
	End Sub

	Private Sub lstEditTimes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstEditTimes.Click
		If lstEditTimes.Rows.Count <> 0 Then
			' A single click only records the key; editing starts from the edit button or a double
			' click.
			lPlaceHolder = lstEditTimes.Selected.Rows(0).Cells(0).Text
		End If
	End Sub

	Private Sub lstEditTimes_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstEditTimes.DoubleClick
		If lstEditTimes.Rows.Count <> 0 Then
			' The dialog opens only when a key has already been recorded, either by a click or by
			' SelectPerson after the list was filled.
			If lPlaceHolder <> 0 Then
				lPlaceHolder = lstEditTimes.Selected.Rows(0).Cells(0).Value
				frmEditPunch.GlobalForm.sEmpEditPunch = lstEditTimes.Selected.Rows(0).Cells(1).Value
				frmEditPunch.GlobalForm.ShowDialog()
			End If
		Else
			lPlaceHolder = 0
		End If
	End Sub

	Public Sub FillEditTimes()
		Dim clTransaction As New csData
		Dim dTable As New DataTable("Employees")

		Dim strSQL As String = ""
		' US date text in any culture, as the # date literals below are read.
		Dim FromDate As String = dtFrom.DateTime.Date.ToString("M/d/yyyy h:mm:ss tt", CultureInfo.InvariantCulture)
		Dim ToDate As String = dtTo.DateTime.Date.ToString("M/d/yyyy h:mm:ss tt", CultureInfo.InvariantCulture)

		' Widens the range to whole days, so 3/10 becomes 3/10 11:59:59 PM.
		FromDate = FromDate.Replace("12:00:00 AM", "12:00:01 AM")
		ToDate = ToDate.Replace("12:00:00 AM", "11:59:59 PM")

		' If no employee is chosen, the first row ("All Employees") is selected so that
		' SelectedRow below has a row to read.
		If ucEmployees.Text = "" Then ucEmployees.Rows(0).Selected = True
		strSQL = strSQL & "SELECT tblRenreFen.PlaceHolder, "
		strSQL = strSQL & "tblEmpEmployees.EmpID, [tblEmpEmployees].[Lastname] +', '+ [tblEmpEmployees].[Firstname] AS Employee, "
		strSQL = strSQL & "Format(ClockIn, ""Short Date"") as TransDateIn, "
		strSQL = strSQL & "Format(ClockIn, ""Medium Time"") as [Clocked In], "
		strSQL = strSQL & "Format(ClockOut, ""Short Date"") as TransDateOut, "
		strSQL = strSQL & "Format(ClockOut, ""Medium Time"") as [Clocked Out] "
		strSQL = strSQL & "FROM tblEmpEmployees "
		strSQL = strSQL & "	INNER JOIN "
		strSQL = strSQL & "	tblRenreFen ON tblEmpEmployees.EmpID = tblRenreFen.EmpID "
		strSQL = strSQL & "WHERE tblRenreFen.ClockIn "
		' The # delimiters mark date literals, and Between includes both ends of the widened
		' range.
		strSQL = strSQL & "	Between #" & FromDate & "# And #" & ToDate & "#"
		strSQL = strSQL & "	and "
		' "0" is the ID of the "All Employees" row, which shows punches of every active employee
		' instead of a single EmpID.
		If ucEmployees.SelectedRow.Cells(1).Text <> "0" Then
			strSQL = strSQL & "	tblRenreFen.EmpID = " & ucEmployees.SelectedRow.Cells(1).Text
		Else
			strSQL = strSQL & "	tblEmpEmployees.Active = True "
		End If

		' Sorting by EmpID, then ClockIn, groups each employee's punches in time order.
		strSQL = strSQL & " ORDER BY tblRenreFen.EmpID, tblRenreFen.Clockin"

		dTable = clTransaction.FillDataTable(strSQL)
		lstEditTimes.DataSource = dTable.DefaultView
		' Rebinding the grid drops the selection, so it is restored from lPlaceHolder here.
		SelectPerson()
	End Sub

	Private Sub lstEditTimes_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles lstEditTimes.InitializeLayout
		e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
		e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
		' The column indexes follow the SELECT order: 0 PlaceHolder, 1 EmpID, 2 Employee, 3 to 6
		' the in and out dates and times.
		e.Layout.Bands(0).Columns(0).Hidden = True
		e.Layout.Bands(0).Columns(1).Hidden = True
		e.Layout.Bands(0).Columns(4).Format = "hh:mm tt"
		e.Layout.Bands(0).Columns(6).Format = "hh:mm tt"
		e.Layout.Bands(0).Columns(3).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
		e.Layout.Bands(0).Columns(4).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
		e.Layout.Bands(0).Columns(5).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
		e.Layout.Bands(0).Columns(6).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
		e.Layout.AutoFitColumns = True
	End Sub

	Private Sub SelectPerson()
		Dim lCounter As Integer = 0
		If lPlaceHolder = 0 Then
			If lstEditTimes.Rows.Count <> 0 Then
				Me.lstEditTimes.Rows(0).Selected = True
				lPlaceHolder = lstEditTimes.Selected.Rows(0).Cells(0).Text
			Else
				lPlaceHolder = 0
			End If
		Else
			' A linear scan compares each row's key text with lPlaceHolder and stops at the first
			' match.
			While lCounter <> lstEditTimes.Rows.Count
				If lstEditTimes.Rows(lCounter).Cells(0).Text = lPlaceHolder Then
					Me.lstEditTimes.Rows(lCounter).Selected = True
					Exit Sub
				End If
				lCounter = lCounter + 1
			End While
			' The punch is no longer listed (deleted or filtered out), so the first row is taken.
			lPlaceHolder = 0
			' With the key now 0, the recursive call takes the first branch, so it never recurses
			' more than once.
			SelectPerson()
			If ucEmployees.Text = "" Then ucEmployees.Rows(0).Selected = True
		End If
	End Sub

	Private Sub GetEmployees()
		Dim clGetEmployees As New csData
		Dim dTable As New DataTable("Employees")
		Dim dTEmp As New DataTable("AllEmployees")

		Dim EEPos As Integer
		EEPos = 0

		Dim drwEmp As DataRow

		Dim strSQL As String
		strSQL = "SELECT lastName + ', ' + FirstName As [Employee Name], EmpID "
		strSQL = strSQL & "FROM tblEmpEmployees "
		strSQL = strSQL & "Where Active = True "
		strSQL = strSQL & "ORDER BY LastName"
		dTable = clGetEmployees.FillDataTable(strSQL)
		dTEmp.Columns.Add("Employee Name")
		dTEmp.Columns.Add("Employee ID")
		' "All Employees" with ID "0" goes first, so it is row 0, which FillEditTimes selects by
		' default.
		dTEmp.Rows.Add(New Object() {"All Employees", "0"})
		Do Until EEPos = dTable.Rows.Count
			drwEmp = dTable.Rows(EEPos)
			' Values are stored as text, which is why FillEditTimes compares Cells(1).Text with
			' "0".
			dTEmp.Rows.Add(New Object() {drwEmp.Item(0).ToString, drwEmp.Item(1).ToString})
			EEPos = EEPos + 1
		Loop
		ucEmployees.DataSource = dTEmp.DefaultView

	End Sub

	Private Sub ucEmployees_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ucEmployees.InitializeLayout
		' Hiding the ID column leaves only names visible, while the ID is still read from
		' Cells(1).
		e.Layout.Bands(0).Columns(1).Hidden = True
		e.Layout.AutoFitColumns = True
	End Sub

	Private Sub cmdRefreshList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefreshList.Click
		' Reruns the query with the current dates and employee, keeping the selected punch if it
		' is still listed.
		FillEditTimes()
	End Sub
End Class
