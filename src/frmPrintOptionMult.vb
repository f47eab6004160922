' Builds a payroll report covering several employees for a date range picked on the form.
' ShowReport queries the time entries whose clock-out falls in the range and runs each one through
' csCalcTime to get hours and minutes. FillDays then totals minutes per employee, clock-in date
' and transaction type. FillEmployees gathers the distinct employees and, through UpdateTotalHours
' and the Return functions, writes each employee's regular, overtime and leave totals onto every
' row for that employee. The three form-level tables are shared by these steps, so FillDays must
' run before FillEmployees, and the finished dtReportData becomes the report's data source.
#Region " Imports "

Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports Infragistics.Win.UltraWinGrid

#End Region

Friend Class frmPrintOptionMult
    Inherits System.Windows.Forms.Form

#Region " Global Form "

    ''' <summary>
    ''' Shared instance handed out by GlobalForm; a new form is built whenever none exists or the
    ''' last one was disposed, for example after the user closed it.
    ''' </summary>
    Private Shared m_GlobalForm As frmPrintOptionMult
    Public Shared Property GlobalForm() As frmPrintOptionMult
        Get
            If m_GlobalForm Is Nothing OrElse _
                   m_GlobalForm.IsDisposed Then
                m_GlobalForm = New frmPrintOptionMult()
            End If

            Return m_GlobalForm
        End Get
        Set(ByVal Value As frmPrintOptionMult)
            m_GlobalForm = Value
        End Set
    End Property

#End Region

#Region " Load Form "

    ''' <summary>
    ''' Defaults the range to the seven days before today, with today as the end date.
    ''' </summary>
    Private Sub frmPrintOptionMult_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtFrom.Value = DateAdd(DateInterval.Day, -7, Date.Today)
        dtTo.Value = Date.Today()
    End Sub 'frmPrintOptionMult_Load

#End Region

#Region " Show Report "

    ''' <summary>
    ''' Runs the query and converts every entry that has both a clock-in and a clock-out. It then
    ''' adds per-day and per-employee totals and shows the given report over dtReportData in a
    ''' preview window. Columns are read by position below (2 DateIn, 3 TimeIn, 4 DateOut, 5
    ''' TimeOut, 10 RHours, 11 RMinutes), so the order of the SELECT list must be kept.
    ''' </summary>
    Private Sub ShowReport(ByVal rpt As DataDynamics.ActiveReports.ActiveReport)
        Dim data As New csData
        Dim sSQL As String
        Dim sFromDate As String
        Dim sToDate As String
        Dim objCT As New csCalcTime
        Dim drCurRow As DataRow = Nothing
        Dim iRow As Integer = 0
        Dim crOld As System.Windows.Forms.Cursor = Me.Cursor

        ' US date text in any culture, as the # date literals below are read.
        sFromDate = dtFrom.DateTime.Date.ToString("M/d/yyyy h:mm:ss tt", CultureInfo.InvariantCulture)
        sToDate = dtTo.DateTime.Date.ToString("M/d/yyyy h:mm:ss tt", CultureInfo.InvariantCulture)
        ' The Between filter below compares against these strings, so moving midnight to 12:00:01
        ' AM and 11:59:59 PM makes the range cover the whole last day.
        sFromDate = sFromDate.Replace("12:00:00 AM", "12:00:01 AM")
        sToDate = sToDate.Replace("12:00:00 AM", "11:59:59 PM")

        'Fill Record set
        iRow = 0
        sSQL = "SELECT tblEmpEmployees.EmpID "
        sSQL = sSQL & ", tblEmpEmployees.Lastname + ', ' + tblEmpEmployees.Firstname as Employee"
        sSQL = sSQL & ", tblRenreFen.Clockin as DateIn"
        ' Blank text columns are placeholders filled per row later; the zero RHours and RMinutes
        ' mean a row that is never calculated counts as no time.
        sSQL = sSQL & ", "" "" as [TimeIn] "
        sSQL = sSQL & ", tblRenreFen.ClockOut as DateOut"
        sSQL = sSQL & ", "" "" as [TimeOut] "
        sSQL = sSQL & ", tblRenreFen.TransTypeID"
        sSQL = sSQL & ", tblRenreFen.AcctCodeID"
        sSQL = sSQL & ", tblEmpCompanies.PRounding"
        sSQL = sSQL & ", tblEmpCompanies.OTOption"
        sSQL = sSQL & ", 0 as RHours"
        sSQL = sSQL & ", 0 as RMinutes"
        sSQL = sSQL & ", "" "" as RegTime"
        sSQL = sSQL & ", "" "" as OneFiveOTTime"
        sSQL = sSQL & ", "" "" as TWOOTime"
        sSQL = sSQL & ", "" "" as PTOTime"
        sSQL = sSQL & ", "" "" as SickTime"
        sSQL = sSQL & ", "" "" as VacTime"
        sSQL = sSQL & ", "" "" as NonVacTime"
        sSQL = sSQL & ", ""No Rounding"" as Rounding"
        sSQL = sSQL & ", ""Over Time Not Calculated"" as OTSettings"
        ' The range is repeated on every row so the report can print it.
        sSQL = sSQL & ", #" & sFromDate & "# as FromDate"
        sSQL = sSQL & ", #" & sToDate & "# as ToDate "
        ' PRounding and OTOption come from the employee's own company row.
        sSQL = sSQL & "FROM tblEmpCompanies "
        sSQL = sSQL & ", tblEmpEmployees "
        sSQL = sSQL & "INNER JOIN "
        sSQL = sSQL & "tblRenreFen ON tblEmpEmployees.EmpID = tblRenreFen.EmpID "
        ' Entries are chosen by clock-out, so a shift that starts before the From date still
        ' counts if it ends inside the range.
        sSQL = sSQL & "Where tblEmpCompanies.CompanyID = tblEmpEmployees.CompanyID and tblRenreFen.ClockOut Between #" & sFromDate & "# and #" & sToDate & "#"
        sSQL = sSQL & " Order By tblEmpEmployees.Lastname, tblRenreFen.ClockIn "

        dtReportData = data.FillDataTable(sSQL)


        For iRow = 0 To dtReportData.Rows.Count - 1
            drCurRow = dtReportData.Rows.Item(iRow)

            ' In VB string comparison an empty or DBNull value's text equals Nothing, so only rows
            ' with both clock-in and clock-out are calculated; the others keep their raw values
            ' and zero time.
            If Not (drCurRow(2).ToString = Nothing) Then
                If Not (drCurRow(4).ToString = Nothing) Then
                    objCT.RoundID = drCurRow.Item("PRounding")
                    objCT.DateIn = drCurRow.Item(2)
                    objCT.DateOut = drCurRow.Item(4)
                    ' The in and out times shown below are read back from objCT after CalcAll
                    ' rather than from the row.
                    objCT.CalcAll()

                    ' TimeIn and DateIn are split from the same value. DateIn is overwritten with
                    ' date-only text, which FillDays later uses as the key that groups a day's
                    ' entries.
                    drCurRow(3) = Format(objCT.DateIn.TimeOfDay.ToString, "Short Time")
                    drCurRow(2) = Format(objCT.DateIn.Date.ToString, "Short Date")

                    drCurRow(5) = Format(objCT.DateOut.TimeOfDay.ToString, "Short Time")
                    drCurRow(4) = Format(objCT.DateOut.Date.ToString, "Short Date")

                    ' Hours and minutes are kept separately; FillDays combines them as RHours * 60
                    ' + RMinutes, so 8 and 30 become 510 minutes.
                    drCurRow(10) = objCT.THours.ToString
                    drCurRow(11) = objCT.TMinutes.ToString


                    drCurRow.Item("Rounding") = objCT.ReturnRoundingDesc(drCurRow.Item("PRounding"))
                    drCurRow.Item("OTSettings") = objCT.ReturnOTDesc(drCurRow.Item("OTOption"))

                End If
            End If
        Next


        ' The cursor saved in crOld is put back in Finally, even when the report throws.
        Me.Cursor = Cursors.WaitCursor
        Try
            ' FillDays has to come first, because the per-day totals that UpdateTotalHours reads
            ' through FillEmployees live in dtDays.
            FillDays()
            FillEmployees()
            data = Nothing

            rpt.DataSource = dtReportData
            Dim frmReport As New frmPreviewReport(rpt.Document, Me)
            frmReport.Show()
            rpt.Run(True)
        Catch ex As DataDynamics.ActiveReports.ReportException
            ' Only ActiveReports report errors are caught here, and the full exception text is
            ' shown.
            MessageBox.Show(ex.ToString)
        Finally
            Me.Cursor = crOld
        End Try


    End Sub 'ShowReport

#End Region

#Region " Run Report "

    Private Sub cmdRunReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRunReport.Click
        ShowReport(New rptPayrollAllEmployees)
    End Sub 'cmdRunReport_Click

#End Region

#Region " Cancel "

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Clearing the shared reference makes the next GlobalForm access build a new form instead
        ' of returning this one.
        GlobalForm = Nothing

        Me.Close()
    End Sub 'cmdCancel_Click

#End Region

#Region " Data Tables "

    ''' <summary>
    ''' Working tables shared by ShowReport and the fill steps; each run replaces all three.
    ''' </summary>
    Dim dtDays As New DataTable("Days")
    Dim dtEmployees As New DataTable("Employees")
    Dim dtReportData As New DataTable("ReportDate")
#End Region

#Region " Employees "

    ''' <summary>
    ''' Collects each EmpID in dtReportData once, then writes that employee's totals onto all of the
    ''' employee's rows.
    ''' </summary>
    Private Sub FillEmployees()
        Dim drDay As DataRow
        Dim drEmployee As DataRow
        Dim iRow As Integer
        Dim iEmp As Integer
        Dim bHasData As Boolean


        ' A column added by name only is typed as text, so the EmpID comparisons below rely on
        ' late-bound equality.
        dtEmployees = New DataTable("Days")
        dtEmployees.Columns.Add("EmpID")

        For iRow = 0 To dtReportData.Rows.Count - 1
            drDay = dtReportData.Rows.Item(iRow)
            bHasData = False

            ' A linear search for an existing entry keeps each EmpID once, in first-seen order,
            ' which follows the query's last-name sort.
            For iEmp = 0 To dtEmployees.Rows.Count - 1
                drEmployee = dtEmployees.Rows.Item(iEmp)

                If drEmployee.Item("EmpID") = drDay.Item("EmpID") Then
                    bHasData = True

                End If
            Next

            If bHasData = False Then
                dtEmployees.Rows.Add(New Object() {drDay.Item("EmpID")})
            End If

        Next

        For iEmp = 0 To dtEmployees.Rows.Count - 1
            drEmployee = dtEmployees.Rows.Item(iEmp)

            UpdateTotalHours(drEmployee.Item("EmpID"))

        Next

    End Sub

#End Region

#Region " Fill DataSet "

    ''' <summary>
    ''' Rebuilds dtDays with one row per clock-in date, employee and transaction type, then sums the
    ''' matching entries' minutes into it. The first pass finds the distinct keys and the second
    ''' pass totals them.
    ''' </summary>
    Private Sub FillDays()
        Dim drDay As DataRow

        Dim drTemp As DataRow
        Dim bHasData As Boolean

        dtDays = New DataTable("Days")

        dtDays.Columns.Add("TransDate")
        dtDays.Columns.Add("TotalMinutes")
        dtDays.Columns.Add("EmpID")
        dtDays.Columns.Add("TransTypeID")

        'Setup List Of Days
        For iRow As Integer = 0 To dtReportData.Rows.Count - 1
            drDay = dtReportData.Rows.Item(iRow)
            bHasData = False

            For iTemp As Integer = 0 To dtDays.Rows.Count - 1
                drTemp = dtDays.Rows.Item(iTemp)

                ' The date match is on text, which after ShowReport is the short-date string;
                ' entries whose times were not calculated still hold their full date-time and
                ' group on that instead.
                If drTemp.Item("TransDate").ToString = drDay.Item("DateIn").ToString Then
                    If (drTemp.Item("EmpID") = drDay.Item("EmpID")) And (drTemp.Item("TransTypeID") = drDay.Item("TransTypeID")) Then
                        bHasData = True
                    End If
                End If
            Next

            If bHasData = False Then
                ' TotalMinutes starts at 0 and is filled in by the second pass.
                dtDays.Rows.Add(New Object() {drDay.Item("DateIn"), 0, drDay.Item("EmpID"), drDay.Item("TransTypeID")})
            End If

        Next

        'Total Time for Day
        For iTemp As Integer = 0 To dtDays.Rows.Count - 1
            drTemp = dtDays.Rows.Item(iTemp)

            For iRow As Integer = 0 To dtReportData.Rows.Count - 1
                drDay = dtReportData.Rows.Item(iRow)

                If (drDay.Item("DateIn").ToString = drTemp.Item("TransDate").ToString) And (drDay.Item("EmpID") = drTemp.Item("EmpID")) Then
                    If drDay.Item("TransTypeID") = drTemp.Item("TransTypeID") Then
                        ' The untyped column holds the running sum as text. For example, two type
                        ' 0 entries on the same day of 300 and 240 minutes give a TotalMinutes of
                        ' 540.
                        drTemp.Item("TotalMinutes") = drTemp.Item("TotalMinutes") + (drDay.Item("RHours") * 60) + drDay.Item("RMinutes")
                    End If
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Works out all seven minute totals for one employee from dtDays, then stamps the same hour
    ''' strings onto every report row with that EmpID.
    ''' </summary>
    Private Sub UpdateTotalHours(ByVal lEmpID As Long)
        Dim drTemp As DataRow = Nothing
        Dim iRow As Integer = 0
        Dim dRegMinutes As Double = 0
        Dim d15Minutes As Double = 0
        Dim d20Minutes As Double = 0
        Dim dSickMinutes As Double = 0
        Dim dPTOMinutes As Double = 0
        Dim dVacMinutes As Double = 0
        Dim dNonMinutes As Double = 0

        dRegMinutes = ReturnRegHours(lEmpID)
        d15Minutes = Return15Hours(lEmpID)
        d20Minutes = Return20Hours(lEmpID)

        dSickMinutes = ReturnSickHours(lEmpID)
        dPTOMinutes = ReturnPTOHours(lEmpID)
        dVacMinutes = ReturnVacHours(lEmpID)
        dNonMinutes = ReturnNonVacHours(lEmpID)

        For iRow = 0 To dtReportData.Rows.Count - 1
            drTemp = dtReportData.Rows.Item(iRow)
            If drTemp.Item("EmpID") = lEmpID Then
                ' Minutes become hours with at most two decimals: 540 gives "9 Hrs" and 550 gives
                ' "9.17 Hrs". A zero total formats as empty text, leaving just " Hrs".
                drTemp.Item("RegTime") = Format(dRegMinutes / 60, "###.##") & " Hrs"
                drTemp.Item("OneFiveOTTime") = Format(d15Minutes / 60, "###.##") & " Hrs"
                drTemp.Item("TWOOTime") = Format(d20Minutes / 60, "###.##") & " Hrs"

                drTemp.Item("SickTime") = Format(dSickMinutes / 60, "###.##") & " Hrs"
                drTemp.Item("PTOTime") = Format(dPTOMinutes / 60, "###.##") & " Hrs"
                drTemp.Item("VacTime") = Format(dVacMinutes / 60, "###.##") & " Hrs"
                drTemp.Item("NonVacTime") = Format(dNonMinutes / 60, "###.##") & " Hrs"

            End If
        Next

    End Sub


#Region " Reg Hours "

    ''' <summary>
    ''' Sums the employee's type 0 day totals, counting at most 480 minutes per day; a day of 540
    ''' adds 480.
    ''' </summary>
    Private Function ReturnRegHours(ByVal lEmpID As Long) As Double
        Dim iTemp As Integer = 0
        Dim drTemp As DataRow = Nothing
        Dim dTotalMinutes As Double = 0

        For iTemp = 0 To dtDays.Rows.Count - 1
            drTemp = dtDays.Rows.Item(iTemp)

            If drTemp.Item("TransTypeID") = 0 Then
                If drTemp.Item("EmpID") = lEmpID Then

                    If drTemp.Item("TotalMinutes") <= 480 Then
                        dTotalMinutes = dTotalMinutes + drTemp.Item("TotalMinutes")
                    Else
                        dTotalMinutes = dTotalMinutes + 480
                    End If

                End If
            End If
        Next

        Return dTotalMinutes
    End Function

#End Region

#Region " 1.5 Time "

    ''' <summary>
    ''' Counts the part of a type 0 day between 480 and 720 minutes: a day of 540 adds 60, and any
    ''' day of 721 or more adds the full 240. A day of exactly 480 adds nothing here.
    ''' </summary>
    Private Function Return15Hours(ByVal lEmpID As Long) As Double
        Dim iTemp As Integer = 0
        Dim drTemp As DataRow = Nothing
        Dim dTotalMinutes As Double = 0

        For iTemp = 0 To dtDays.Rows.Count - 1
            drTemp = dtDays.Rows.Item(iTemp)

            If drTemp.Item("TransTypeID") = 0 Then
                If drTemp.Item("EmpID") = lEmpID Then

                    If drTemp.Item("TotalMinutes") >= 481 Then
                        If drTemp.Item("TotalMinutes") >= 721 Then
                            dTotalMinutes = dTotalMinutes + 240
                        Else
                            dTotalMinutes = dTotalMinutes + (drTemp.Item("TotalMinutes") - 480)
                        End If
                    End If

                End If
            End If
        Next

        Return dTotalMinutes

    End Function

#End Region

#Region " 2.0 Hours "

    ''' <summary>
    ''' Counts the minutes above 720 on type 0 days, so 800 adds 80. Together with the two functions
    ''' above, a day of 800 splits into 480 regular, 240 at 1.5 and 80 at 2.0.
    ''' </summary>
    Private Function Return20Hours(ByVal lEmpID As Long) As Double
        Dim iTemp As Integer = 0
        Dim drTemp As DataRow = Nothing
        Dim dTotalMinutes As Double = 0

        For iTemp = 0 To dtDays.Rows.Count - 1
            drTemp = dtDays.Rows.Item(iTemp)

            If drTemp.Item("TransTypeID") = 0 Then
                If drTemp.Item("EmpID") = lEmpID Then

                    If drTemp.Item("TotalMinutes") >= 721 Then
                        dTotalMinutes = dTotalMinutes + (drTemp.Item("TotalMinutes") - 720)
                    End If

                End If
            End If
        Next

        Return dTotalMinutes

    End Function

#End Region

#Region " Sick Time "

    ''' <summary>
    ''' Sums type 1 days for the employee, capped at 480 minutes per day like regular time.
    ''' </summary>
    Private Function ReturnSickHours(ByVal lEmpID As Long) As Double
        Dim drTemp As DataRow
        Dim dTotalMinutes As Double = 0
        Dim iTemp As Integer = 0

        For iTemp = 0 To dtDays.Rows.Count - 1
            drTemp = dtDays.Rows.Item(iTemp)

            If drTemp.Item("TransTypeID") = 1 Then
                If drTemp.Item("EmpID") = lEmpID Then

                    If drTemp.Item("TotalMinutes") <= 480 Then
                        dTotalMinutes = dTotalMinutes + drTemp.Item("TotalMinutes")
                    Else
                        dTotalMinutes = dTotalMinutes + 480
                    End If
                End If
            End If
        Next

        Return dTotalMinutes
    End Function

#End Region

#Region " PTO Time "

    ''' <summary>
    ''' Sums type 2 days with the same 480-minute daily cap.
    ''' </summary>
    Private Function ReturnPTOHours(ByVal lEmpID As Long) As Double
        Dim iTemp As Integer = 0
        Dim drTemp As DataRow = Nothing
        Dim dTotalMinutes As Double = 0

        For iTemp = 0 To dtDays.Rows.Count - 1
            drTemp = dtDays.Rows.Item(iTemp)

            If drTemp.Item("TransTypeID") = 2 Then
                If drTemp.Item("EmpID") = lEmpID Then

                    If drTemp.Item("TotalMinutes") <= 480 Then
                        dTotalMinutes = dTotalMinutes + drTemp.Item("TotalMinutes")
                    Else
                        dTotalMinutes = dTotalMinutes + 480
                    End If
                End If
            End If
        Next

        Return dTotalMinutes
    End Function

#End Region

#Region " Vac Time "

    ''' <summary>
    ''' Sums type 3 days with no daily cap.
    ''' </summary>
    Private Function ReturnVacHours(ByVal lEmpID As Long) As Double
        Dim drTemp As DataRow
        Dim dTotalMinutes As Double = 0
        Dim iTemp As Integer = 0

        For iTemp = 0 To dtDays.Rows.Count - 1
            drTemp = dtDays.Rows.Item(iTemp)

            If drTemp.Item("TransTypeID") = 3 Then
                If drTemp.Item("EmpID") = lEmpID Then

                    dTotalMinutes = dTotalMinutes + drTemp.Item("TotalMinutes")
                End If
            End If
        Next

        Return dTotalMinutes
    End Function

#End Region

#Region " Non Vac Time "

    ''' <summary>
    ''' Sums type 4 days with no daily cap.
    ''' </summary>
    Private Function ReturnNonVacHours(ByVal lEmpID As Long) As Double
        Dim iTemp As Integer = 0
        Dim drTemp As DataRow = Nothing
        Dim dTotalMinutes As Double = 0

        For iTemp = 0 To dtDays.Rows.Count - 1
            drTemp = dtDays.Rows.Item(iTemp)

            If drTemp.Item("TransTypeID") = 4 Then
                If drTemp.Item("EmpID") = lEmpID Then
                    dTotalMinutes = dTotalMinutes + drTemp.Item("TotalMinutes")
                End If
            End If
        Next

        Return dTotalMinutes
    End Function

#End Region

#End Region


End Class
