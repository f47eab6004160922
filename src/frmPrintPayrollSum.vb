' Builds a payroll totals report for the date range chosen on the form. ShowReport pulls every
' punch whose clock-out falls in the range and fills in per-punch hours through csCalcTime. It
' then passes an employee summary table to an ActiveReports report shown in a preview form. Data
' moves through three form-level tables in a fixed order: dtReportData holds one row per punch,
' FillDays collapses it into minutes per employee, day and transaction type in dtDays, and
' FillEmployees builds one dtEmployees row per employee whose hour columns UpdateTotalHours fills
' from dtDays. One shared instance of the form is reached through GlobalForm.
Imports Infragistics.Win.UltraWinGrid
Friend Class frmPrintPayrollSum
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' One row per employee, calendar day and transaction type, rebuilt by FillDays on each run and
    ''' read by every Return...Hours function.
    ''' </summary>
    Dim dtDays As New DataTable("Days")
    ''' <summary>
    ''' One summary row per employee, rebuilt by FillEmployees; it becomes the report's DataSource.
    ''' </summary>
    Dim dtEmployees As New DataTable("Employees")
    ''' <summary>
    ''' One row per punch from the query in ShowReport; ShowReport reads and writes several of its
    ''' columns by position.
    ''' </summary>
    Dim dtReportData As New DataTable("ReportDate")

    Private Shared m_GlobalForm As frmPrintPayrollSum
    ''' <summary>
    ''' Creates the form on first access and again after the previous instance was disposed, so
    ''' callers always get a usable window; setting it to Nothing forces a fresh form on the next
    ''' access.
    ''' </summary>
    Public Shared Property GlobalForm() As frmPrintPayrollSum
        Get
            'If this is the first time accessing the property, create new window.
            If m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed Then
                m_GlobalForm = New frmPrintPayrollSum
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal Value As frmPrintPayrollSum)
            m_GlobalForm = Value
        End Set
    End Property

    Private Sub frmPrintPayrollSum_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default range runs from seven days ago through today; opened on a Wednesday, From is
        ' the previous Wednesday.
        dtFrom.Value = DateAdd(DateInterval.Day, -7, Date.Today)
        dtTo.Value = Date.Today
    End Sub
    ''' <summary>
    ''' Runs the whole pipeline in this order: query, per-punch calculation, FillDays,
    ''' FillEmployees, then preview. FillEmployees must follow FillDays because its totals are read
    ''' from dtDays.
    ''' </summary>
    Private Sub ShowReport(ByVal rpt As DataDynamics.ActiveReports.ActiveReport)
        Dim cData As New csData()
        Dim originalCursor As Cursor = Me.Cursor
        Dim drCurRow As DataRow = Nothing
        Dim ct As Integer = 0
        Dim objCalcTime As New csCalcTime()
        Dim strSQL As String
        Dim FromDate As String
        Dim ToDate As String
        ' Get all employees/punches between dtFrom and dtTo
        ' Both boundaries are US date text in any culture, as the # date literals below are read,
        ' with midnight written "12:00:00 AM"; the To date then covers its whole day.
        FromDate = dtFrom.DateTime.Date.ToString("M/d/yyyy h:mm:ss tt", CultureInfo.InvariantCulture)
        ToDate = dtTo.DateTime.Date.ToString("M/d/yyyy h:mm:ss tt", CultureInfo.InvariantCulture)
        ' Because the From time moves forward by one second, a clock-out at exactly the midnight
        ' that starts the From day is not selected.
        FromDate = FromDate.Replace("12:00:00 AM", "12:00:01 AM")
        ToDate = ToDate.Replace("12:00:00 AM", "11:59:59 PM")
        ' The placeholder columns (a quoted space, zero, or default text) reserve slots that the
        ' loop below fills. Their order fixes indexes 2, 3, 4, 5, 10 and 11 as DateIn, TimeIn,
        ' DateOut, TimeOut, RHours and RMinutes.
        strSQL = "SELECT tblEmpEmployees.EmpID "
        strSQL &= ", tblEmpEmployees.Lastname + ', ' + tblEmpEmployees.Firstname as Employee"
        strSQL &= ", tblRenreFen.Clockin as DateIn"
        strSQL &= ", "" "" as [TimeIn] "
        strSQL &= ", tblRenreFen.ClockOut as DateOut"
        strSQL &= ", "" "" as [TimeOut] "
        strSQL &= ", tblRenreFen.TransTypeID"
        strSQL &= ", tblRenreFen.AcctCodeID"
        strSQL &= ", tblEmpCompanies.PRounding"
        strSQL &= ", tblEmpCompanies.OTOption"
        strSQL &= ", 0 as RHours"
        strSQL &= ", 0 as RMinutes"
        strSQL &= ", "" "" as RegTime"
        strSQL &= ", "" "" as OneFiveOTTime"
        strSQL &= ", "" "" as TWOOTime"
        strSQL &= ", "" "" as PTOTime"
        strSQL &= ", "" "" as SickTime"
        strSQL &= ", "" "" as VacTime"
        strSQL &= ", "" "" as NonVacTime"
        strSQL &= ", ""No Rounding"" as Rounding"
        strSQL &= ", ""Over Time Not Calculated"" as OTSettings"
        strSQL &= ", #" & FromDate & "# as FromDate"
        strSQL &= ", #" & ToDate & "# as ToDate "
        strSQL &= "FROM tblEmpCompanies "
        strSQL &= ", tblEmpEmployees "
        strSQL &= "INNER JOIN "
        strSQL &= "tblRenreFen ON tblEmpEmployees.EmpID = tblRenreFen.EmpID "
        ' Punches are selected by clock-out time, so a shift that starts before the From date but
        ' ends inside the range is counted. The comma join with the CompanyID condition attaches
        ' each employee's company rounding and overtime options.
        strSQL &= "Where tblEmpCompanies.CompanyID = tblEmpEmployees.CompanyID and tblRenreFen.ClockOut Between #" & FromDate & "# and #" & ToDate & "#"
        ' FillEmployees keeps first-appearance order, so sorting by last name here lists employees
        ' alphabetically in the report.
        strSQL &= " Order By tblEmpEmployees.Lastname, tblRenreFen.ClockIn "

        dtReportData = cData.FillDataTable(strSQL)

        For ct = 0 To dtReportData.Rows.Count - 1
            drCurRow = dtReportData.Rows(ct)
            ' A null DateIn or DateOut renders as an empty string, which VB compares equal to
            ' Nothing. Such punches therefore keep RHours and RMinutes at 0 and their default
            ' Rounding and OTSettings texts.
            If Not drCurRow.Item(2).ToString = Nothing Then
                If Not drCurRow.Item(4).ToString = Nothing Then
                    ' PRounding is the company's rounding option; csCalcTime works out hours and
                    ' minutes from the in and out times together with it.
                    objCalcTime.RoundID = drCurRow("PRounding")
                    objCalcTime.DateIn = drCurRow.Item(2)
                    objCalcTime.DateOut = drCurRow.Item(4)
                    objCalcTime.CalcAll()
                    drCurRow.Item(3) = Format(objCalcTime.DateIn.TimeOfDay.ToString, "Short Time")
                    ' DateIn is overwritten with date-only text after its time was copied to
                    ' TimeIn. This lets FillDays group all punches of a calendar day by comparing
                    ' that text.
                    drCurRow.Item(2) = Format(objCalcTime.DateIn.Date.ToString, "Short Date")
                    drCurRow.Item(5) = Format(objCalcTime.DateOut.TimeOfDay.ToString, "Short Time")
                    drCurRow.Item(4) = Format(objCalcTime.DateOut.Date.ToString, "Short Date")
                    ' RHours and RMinutes feed FillDays, which adds RHours * 60 + RMinutes for
                    ' each punch.
                    drCurRow.Item(10) = objCalcTime.THours().ToString
                    drCurRow.Item(11) = objCalcTime.TMinutes().ToString
                    drCurRow.Item("Rounding") = objCalcTime.ReturnRoundingDesc(drCurRow("PRounding"))
                    drCurRow.Item("OTSettings") = objCalcTime.ReturnOTDesc(drCurRow("OTOption"))
                End If
            End If
        Next
        Me.Cursor = Cursors.WaitCursor
        Try
            FillDays()
            FillEmployees()
            Me.Cursor = Cursors.WaitCursor
            cData = Nothing
            ' One row per employee drives the report; the per-punch and per-day tables only feed
            ' its totals.
            rpt.DataSource = dtEmployees
            Dim frmReport As New frmPreviewReport(rpt.Document, Me)
            frmReport.Show()
            ' The preview form receives the report's Document before Run fills it. Only
            ' ReportException is caught, and Finally restores the cursor in every case.
            rpt.Run(True)
        Catch ex As DataDynamics.ActiveReports.ReportException
            MessageBox.Show(ex.ToString)
        Finally
            Me.Cursor = originalCursor
        End Try
    End Sub

    Private Sub cmdRunReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRunReport.Click
        ShowReport(New rptPayrollTotals)
    End Sub


    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        ' Clearing the shared reference makes the next GlobalForm access build a new form instead
        ' of returning this closing one.
        GlobalForm = Nothing
        Me.Close()
    End Sub
    Private Sub FillEmployees()
        Dim drRowEmps As DataRow
        Dim drRowReportData As DataRow
        Dim blnHit As Boolean
        Dim intEmps As Integer
        Dim intReportData As Integer

        ' Create Table
        dtEmployees = New DataTable("Days")
        dtEmployees.Columns.Add("EmpID")
        dtEmployees.Columns.Add("Employee")
        dtEmployees.Columns.Add("RegTime")
        dtEmployees.Columns.Add("OneFiveOTTime")
        dtEmployees.Columns.Add("TWOOTime")
        dtEmployees.Columns.Add("SickTime")
        dtEmployees.Columns.Add("PTOTime")
        dtEmployees.Columns.Add("VacTime")
        dtEmployees.Columns.Add("NonVacTime")
        dtEmployees.Columns.Add("Rounding")
        dtEmployees.Columns.Add("OTSettings")
        dtEmployees.Columns.Add("FromDate")
        dtEmployees.Columns.Add("ToDate")
        dtEmployees.Columns.Add("DateRun")

        ' Collects distinct EmpIDs in first-appearance order. The inner scan does not stop at a
        ' match, but blnHit stays True once it is set. Rounding, OTSettings and the date range are
        ' copied from the employee's first punch row.
        For intReportData = 0 To dtReportData.Rows.Count - 1
            drRowReportData = dtReportData.Rows(intReportData)
            blnHit = False
            For intEmps = 0 To dtEmployees.Rows.Count - 1
                drRowEmps = dtEmployees.Rows(intEmps)
                If drRowEmps("EmpID") = drRowReportData("EmpID") Then
                    blnHit = True
                End If
            Next
            If blnHit = False Then
                dtEmployees.Rows.Add(New Object() {drRowReportData("EmpID"), _
                                                drRowReportData("Employee"), _
                                                "", _
                                                "", _
                                                "", _
                                                "", _
                                                "", _
                                                "", _
                                                "", _
                                                drRowReportData("Rounding"), _
                                                drRowReportData("OTSettings"), _
                                                drRowReportData("FromDate"), _
                                                drRowReportData("ToDate"), _
                                                Date.Today.ToString()})
            End If
        Next

        ' Totals are filled only after all employee rows exist, and this step needs dtDays to be
        ' built by FillDays first.
        For intEmps = 0 To dtEmployees.Rows.Count - 1
            drRowEmps = dtEmployees.Rows(intEmps)
            UpdateTotalHours(drRowEmps("EmpID"), drRowEmps)
        Next
    End Sub
    Private Sub FillDays()
        Dim drRowDays As DataRow
        Dim drRowReportData As DataRow
        Dim intDays As Integer
        Dim intReportData As Integer
        Dim blnHit As Boolean
        ' Create Table
        dtDays = New DataTable("Days")
        dtDays.Columns.Add("TransDate")
        dtDays.Columns.Add("TotalMinutes")
        dtDays.Columns.Add("EmpID")
        dtDays.Columns.Add("TransTypeID")

        ' Create Entry for each Empolyee in Days table
        For intReportData = 0 To dtReportData.Rows.Count - 1
            drRowReportData = dtReportData.Rows(intReportData)
            blnHit = False
            For intDays = 0 To dtDays.Rows.Count - 1
                drRowDays = dtDays.Rows(intDays)
                If drRowDays("TransDate").ToString = drRowReportData("DateIn").ToString Then
                    If drRowDays("EmpID") = drRowReportData("EmpID") And drRowDays("TransTypeID") = drRowReportData("TransTypeID") Then
                        blnHit = True
                    End If
                End If
            Next
            If blnHit = False Then
                dtDays.Rows.Add(New Object() {drRowReportData("DateIn"), 0, drRowReportData("EmpID"), drRowReportData("TransTypeID")})
            End If
        Next

        ' Add in total times from all punches
        For intDays = 0 To dtDays.Rows.Count - 1
            drRowDays = dtDays.Rows(intDays)
            For intReportData = 0 To dtReportData.Rows.Count - 1
                drRowReportData = dtReportData.Rows(intReportData)
                If drRowReportData("DateIn").ToString = drRowDays("TransDate").ToString And drRowReportData("EmpID") = drRowDays("EmpID") Then
                    If drRowReportData("TransTypeID") = drRowDays("TransTypeID") Then
                        drRowDays("TotalMinutes") = drRowDays("TotalMinutes") + (drRowReportData("RHours") * 60) + drRowReportData("RMinutes")
                    End If
                End If
            Next
        Next

    End Sub
    ''' <summary>
    ''' Gets each category in minutes from dtDays and writes it as hours with up to two decimals;
    ''' 510 regular minutes become 8.5. A zero total is written as "0.00 Hrs" instead.
    ''' </summary>
    Private Sub UpdateTotalHours(ByVal lEmpID As Long, ByVal dRow As DataRow)
        Dim dReg As Double = 0
        Dim d15OT As Double = 0
        Dim d20OT As Double = 0
        Dim dPTO As Double = 0
        Dim dSick As Double = 0
        Dim dVac As Double = 0
        Dim dNon As Double = 0
        dReg = ReturnRegHours(lEmpID)
        d15OT = Return15Hours(lEmpID)
        d20OT = Return20Hours(lEmpID)
        dSick = ReturnSickHours(lEmpID)
        dPTO = ReturnPTOHours(lEmpID)
        dVac = ReturnVacHours(lEmpID)
        dNon = ReturnNonVacHours(lEmpID)
        dRow("RegTime") = IIf(dReg = 0, "0.00 Hrs", Format(dReg / 60, "###.##"))
        dRow("OneFiveOTTime") = IIf(d15OT = 0, "0.00 Hrs", Format(d15OT / 60, "###.##"))
        dRow("TWOOTime") = IIf(d20OT = 0, "0.00 Hrs", Format(d20OT / 60, "###.##"))
        dRow("SickTime") = IIf(dSick = 0, "0.00 Hrs", Format(dSick / 60, "###.##"))
        dRow("PTOTime") = IIf(dPTO = 0, "0.00 Hrs", Format(dPTO / 60, "###.##"))
        dRow("VacTime") = IIf(dVac = 0, "0.00 Hrs", Format(dVac / 60, "###.##"))
        dRow("NonVacTime") = IIf(dNon = 0, "0.00 Hrs", Format(dNon / 60, "###.##"))
    End Sub
    ''' <summary>
    ''' Each type 0 day counts at most 480 minutes (8 hours) as regular time, and the overtime
    ''' functions take the excess. Days of 600 and 420 minutes give 480 + 420 = 900.
    ''' </summary>
    Private Function ReturnRegHours(ByVal lEmpID As Long) As Double
        Dim dHours As Double = 0
        Dim drRow As DataRow = Nothing
        Dim iCt As Integer = 0
        For iCt = 0 To dtDays.Rows.Count - 1
            drRow = dtDays.Rows(iCt)
            If drRow.Item("TransTypeID") = 0 Then
                If drRow.Item("EmpID") = lEmpID Then
                    If drRow.Item("TotalMinutes") <= 480 Then
                        dHours = dHours + drRow.Item("TotalMinutes")
                    Else
                        dHours = dHours + 480
                    End If
                End If
            End If
        Next
        Return dHours
    End Function
    ''' <summary>
    ''' Time-and-a-half is the part of a type 0 day between 480 and 720 minutes, capped at 240. A
    ''' 600-minute day adds 120 and an 800-minute day adds 240.
    ''' </summary>
    Private Function Return15Hours(ByVal lEmpID As Long) As Double
        Dim dHours As Double = 0
        Dim drRow As DataRow = Nothing
        Dim iCt As Integer = 0
        For iCt = 0 To dtDays.Rows.Count - 1
            drRow = dtDays.Rows(iCt)
            If drRow.Item("TransTypeID") = 0 Then
                If drRow.Item("EmpID") = lEmpID Then
                    If drRow.Item("TotalMinutes") >= 481 Then
                        If drRow.Item("TotalMinutes") >= 721 Then
                            dHours = dHours + 240
                        Else
                            dHours = dHours + (drRow.Item("TotalMinutes") - 480)
                        End If
                    End If
                End If
            End If
        Next
        Return dHours
    End Function
    ''' <summary>
    ''' Double time is everything past 720 minutes of a type 0 day. The 800-minute day adds 80, so
    ''' the three functions together account for 480 + 240 + 80 = 800.
    ''' </summary>
    Private Function Return20Hours(ByVal lEmpID As Long) As Double
        Dim dHours As Double = 0
        Dim drRow As DataRow = Nothing
        Dim iCt As Integer = 0
        For iCt = 0 To dtDays.Rows.Count - 1
            drRow = dtDays.Rows(iCt)
            If drRow.Item("TransTypeID") = 0 Then
                If drRow.Item("EmpID") = lEmpID Then
                    If drRow.Item("TotalMinutes") >= 721 Then
                        dHours = dHours + (drRow.Item("TotalMinutes") - 720)
                    End If
                End If
            End If
        Next
        Return dHours
    End Function
    ''' <summary>
    ''' Type 1 days are capped at 480 minutes each, like regular time, and no function counts
    ''' minutes above the cap.
    ''' </summary>
    Private Function ReturnSickHours(ByVal lEmpID As Long) As Double
        Dim drRow As DataRow = Nothing
        Dim dHours As Double = 0
        Dim iCt As Integer = 0
        For iCt = 0 To dtDays.Rows.Count - 1
            drRow = dtDays.Rows(iCt)
            If drRow.Item("TransTypeID") = 1 Then
                If drRow.Item("EmpID") = lEmpID Then
                    If drRow.Item("TotalMinutes") <= 480 Then
                        dHours = dHours + drRow.Item("TotalMinutes")
                    Else
                        dHours = dHours + 480
                    End If
                End If
            End If
        Next
        Return dHours
    End Function
    ''' <summary>
    ''' Type 2 days use the same 480-minute daily cap, and minutes above it are not counted
    ''' anywhere.
    ''' </summary>
    Private Function ReturnPTOHours(ByVal lEmpID As Long) As Double
        Dim dHours As Double = 0
        Dim drRow As DataRow = Nothing
        Dim iCt As Integer = 0
        For iCt = 0 To dtDays.Rows.Count - 1
            drRow = dtDays.Rows(iCt)
            If drRow.Item("TransTypeID") = 2 Then
                If drRow.Item("EmpID") = lEmpID Then
                    If drRow.Item("TotalMinutes") <= 480 Then
                        dHours = dHours + drRow.Item("TotalMinutes")
                    Else
                        dHours = dHours + 480
                    End If
                End If
            End If
        Next
        Return dHours
    End Function
    ''' <summary>
    ''' Type 3 days are summed in full with no daily cap.
    ''' </summary>
    Private Function ReturnVacHours(ByVal lEmpID As Long) As Double
        Dim drRow As DataRow = Nothing
        Dim dHours As Double = 0
        Dim iCt As Integer = 0
        For iCt = 0 To dtDays.Rows.Count - 1
            drRow = dtDays.Rows(iCt)
            If drRow.Item("TransTypeID") = 3 Then
                If drRow.Item("EmpID") = lEmpID Then
                    dHours = dHours + drRow.Item("TotalMinutes")
                End If
            End If
        Next
        Return dHours
    End Function
    ''' <summary>
    ''' Type 4 days are likewise summed in full with no daily cap.
    ''' </summary>
    Private Function ReturnNonVacHours(ByVal lEmpID As Long) As Double
        Dim dHours As Double = 0
        Dim drRow As DataRow = Nothing
        Dim iCt As Integer = 0
        For iCt = 0 To dtDays.Rows.Count - 1
            drRow = dtDays.Rows(iCt)
            If drRow.Item("TransTypeID") = 4 Then
                If drRow.Item("EmpID") = lEmpID Then
                    dHours = dHours + drRow.Item("TotalMinutes")
                End If
            End If
        Next
        Return dHours
    End Function

End Class
