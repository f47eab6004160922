' Lists one employee's clock-in and clock-out records over a chosen date range, with a total time
' for each record. Loading the form sets the range to the past seven days, and the refresh button
' rebuilds the list with the current range. Both run FillTimes, which filters
' tblEmpEmployees.EmailAddr against frmMain.GlobalForm.sSSN, splits each date-time into date and
' time text, adds a total, and binds the result to the grid. The shared GlobalForm property hands
' out one instance and builds a new one once the old is disposed.
Option Strict Off
Option Explicit On

Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Friend Class frmEmpCheck

  Private Shared m_GlobalForm As frmEmpCheck

#Region "GlobalMethods"
  Public Shared Property GlobalForm() As frmEmpCheck
    Get
      ' A closed form is disposed, so this check gives callers a fresh form rather than a dead
      ' one.
      If (m_GlobalForm Is Nothing) OrElse (m_GlobalForm.IsDisposed) Then
        m_GlobalForm = New frmEmpCheck()
      End If
      Return m_GlobalForm
    End Get
    Set(ByVal value As frmEmpCheck)
      m_GlobalForm = value
    End Set
  End Property
#End Region

  Private Sub cmdCancel_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
    ' Clearing the shared reference before closing makes the next GlobalForm read build a new
    ' form.
    GlobalForm = Nothing
    Me.Close()
  End Sub

  Private Sub cmdRefreshList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRefreshList.Click
    FillTimes()
  End Sub

  Private Sub frmEmpCheck_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    ' For example, if today is the 10th, the range opens at the 3rd.
    dtFrom.Value = DateAdd(Microsoft.VisualBasic.DateInterval.Day, -7, System.DateTime.Today)
    dtTo.Value = System.DateTime.Today

    FillTimes()
  End Sub

	Public Sub FillTimes()
    Dim data As New csData
    Dim tmpRow As DataRow
    Dim lstEditTimesDT As New DataTable("Employees")
    Dim idx As Integer = 0
    Dim tmpSQL As String = ""
    Dim objCalcTime As New csCalcTime
    Dim date1, date2 As String

    ' US date text in any culture, as the # date literals below are read.
    date1 = dtFrom.DateTime.Date.ToString("M/d/yyyy h:mm:ss tt", CultureInfo.InvariantCulture)
    date2 = dtTo.DateTime.Date.ToString("M/d/yyyy h:mm:ss tt", CultureInfo.InvariantCulture)

    ' Dates render with a midnight time, so this widens the range to cover whole days: 12:00:01 AM
    ' on the start date up to 11:59:59 PM on the end date.
    date1 = date1.Replace("12:00:00 AM", "12:00:01 AM")
    date2 = date2.Replace("12:00:00 AM", "11:59:59 PM")

    ' Column order matters: the loop and the grid layout use positions, 0 PlaceHolder through 7
    ' Time Out.
    tmpSQL += "SELECT" & vbTab & "tblRenreFen.PlaceHolder, "
    tmpSQL += vbTab & vbTab & vbTab & "tblRenreFen.EmpID,"
    tmpSQL += vbTab & vbTab & vbTab & "tblEmpEmployees.Lastname, "
    tmpSQL += vbTab & vbTab & vbTab & "tblEmpEmployees.Firstname, "
    tmpSQL += vbTab & vbTab & vbTab & "tblRenreFen.Clockin as [Date In], "
    ' Time In and Time Out start as a one-space placeholder and are filled in the loop.
    tmpSQL += "          "" "" as [Time In],"
    tmpSQL += vbTab & vbTab & vbTab & "tblRenreFen.ClockOut as [Date Out],"
    tmpSQL += "          "" "" as [Time Out] "
    tmpSQL += " FROM" & vbTab & vbTab & "tblRenreFen "
    tmpSQL += vbTab & vbTab & vbTab & "INNER JOIN tblEmpEmployees "
    tmpSQL += vbTab & vbTab & vbTab & "ON tblRenreFen.EmpID = tblEmpEmployees.EmpID "

    ' Doubling apostrophes keeps a value that contains one inside the SQL string literal.
    tmpSQL += "WHERE" & vbTab & vbTab & "tblEmpEmployees.EmailAddr = '" & Replace(frmMain.GlobalForm.sSSN, "'", "''") & "' "
    tmpSQL += vbTab & vbTab & vbTab & "and ClockIn Between #" & date1 & "# and #" & date2 & "# "
    tmpSQL += "ORDER BY" & vbTab & "LastName, tblRenreFen.Clockin DESC"


    lstEditTimesDT = data.FillDataTable(tmpSQL)

    ' Total Time becomes column 8, after the eight selected columns.
    lstEditTimesDT.Columns.Add("Total Time")

    ' An empty result skips the loop, and the grid shows an empty table.
    Do While Not idx = lstEditTimesDT.Rows.Count

      tmpRow = lstEditTimesDT.Rows(idx)

      ' A record missing its clock-in or clock-out keeps its raw values and gets no total.
      If tmpRow.Item(4).ToString <> vbNullString Then
        If tmpRow.Item(6).ToString <> vbNullString Then

          ' The raw date-time values must reach objCalcTime before columns 4 and 6 are overwritten
          ' with date-only text below.
          objCalcTime.DateIn = tmpRow.Item(4)
          objCalcTime.DateOut = tmpRow.Item(6)

          ' The time must be read from column 4 before the next line replaces it with date-only
          ' text.
          tmpRow.Item(5) = Format(Convert.ToDateTime(tmpRow.Item(4)).TimeOfDay.ToString, "Long Time")
          tmpRow.Item(4) = Format(Convert.ToDateTime(tmpRow.Item(4)).Date.ToString, "Short Date")

          tmpRow.Item(7) = Format(Convert.ToDateTime(tmpRow.Item(6)).TimeOfDay.ToString, "Long Time")
          tmpRow.Item(6) = Format(Convert.ToDateTime(tmpRow.Item(6)).Date.ToString, "Short Date")

          ' CalcAll works from the DateIn and DateOut set above, and DaysHours holds its result
          ' for this row.
          objCalcTime.CalcAll()
          tmpRow.Item(8) = objCalcTime.DaysHours
        End If
      End If

      idx += 1
    Loop

    Me.lstEditTimes.DataSource = lstEditTimesDT.DefaultView

  End Sub

  Private Sub lstEditTimes_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles lstEditTimes.InitializeLayout
    e.Layout.Override.SelectTypeRow = SelectType.Single
    e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
    ' These columns hide PlaceHolder and EmpID, which are kept in the data but not shown.
    e.Layout.Bands.Item(0).Columns.Item(0).Hidden = True
    e.Layout.Bands.Item(0).Columns.Item(1).Hidden = True
    ' Date In and Date Out are date columns: the short date text written to them comes back as a
    ' date at midnight, so they are shown as dates alone.
    e.Layout.Bands(0).Columns(4).Format = "d"
    e.Layout.Bands(0).Columns(6).Format = "d"

    e.Layout.Bands(0).Columns(4).CellAppearance.TextHAlign = HAlign.Right
    e.Layout.Bands(0).Columns(5).CellAppearance.TextHAlign = HAlign.Right
    e.Layout.Bands(0).Columns(6).CellAppearance.TextHAlign = HAlign.Right
    e.Layout.Bands(0).Columns(7).CellAppearance.TextHAlign = HAlign.Right
    e.Layout.Bands(0).Columns(8).CellAppearance.TextHAlign = HAlign.Right

    ' This stretches the columns to fill the grid width.
    e.Layout.AutoFitColumns = True

  End Sub

    End Class
