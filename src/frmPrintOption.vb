#Region "Import "
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Font
Imports System.Windows.Forms
#End Region

#Region "------ Class ----------------------------------- "
''' <summary>
''' <para>Summary of frmPrintOption.</para>
''' <para>Inherits from System.Windows.Forms.Form</para>
''' </summary>
''' <remarks>
''' </remarks>

#End Region

#Region "------ Class ----------------------------------- "
Friend Class frmPrintOption
    Inherits System.Windows.Forms.Form

    Private dtReportData As New DataTable("ReportDate")
    Private dtDays As New DataTable("Days")
    Private dtEmployees As New DataTable("Employees")

    Private Shared m_GlobalForm As frmPrintOption

    Public Shared Property GlobalForm() As frmPrintOption
        Get
            ' A disposed form cannot be shown again, so a new instance replaces it.
            If m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed Then
                m_GlobalForm = New frmPrintOption()
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal value As frmPrintOption)
            m_GlobalForm = value
        End Set
    End Property

#Region " Class Methods "

    Private Sub frmPrintOption_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim csD As New csData
        Dim dtEmployees As New DataTable("Employees")

        Dim strSql As String

        'this first TWO lines of SQL are stored in that order and displayed in the GRID as is.....The FIRST TWO columns are EmpName and ID respectively
        'if you ever need to change it - change it in THIS event and a couple of places in the Individual Payroll ReturnSelect function, look for 'Order By' and make sure you change the order there accordingly.....
        strSql = "SELECT lastName + ', ' + FirstName As [Employee Name], EmpID "
        strSql += vbTab & "FROM tblEmpEmployees "
        strSql += vbTab & "Where Active = True"
        strSql += vbTab & "ORDER BY tblEmpEmployees.LastName"

        dtEmployees = csD.FillDataTable(strSql)
        With ucEmployees
            .DataSource = dtEmployees.DefaultView
            ' With no active employee there is no row 0 to select.
            If .Rows.Count <> 0 Then .Rows(0).Selected = True
        End With

        ' The default range is the last seven days up to today.
        dtFrom.Value = DateAdd(DateInterval.Day, -7, Date.Today)
        dtTo.Value = Date.Today

    End Sub

    Private Sub ucEmployees_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ucEmployees.InitializeLayout
        ' Column 1 is EmpID, which stays hidden but is still read by ReturnSelect. Only the name
        ' column is shown.
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.AutoFitColumns = True
    End Sub

    Private Sub ShowReport(ByVal rpt As DataDynamics.ActiveReports.ActiveReport)
        Dim csD As New csData
        Dim MyCursor As Windows.Forms.Cursor = Me.Cursor
        Dim NewDataRow As DataRow = Nothing
        Dim csTime As New csCalcTime
        Dim i As Integer = 0

        dtReportData = csD.FillDataTable(ReturnSelect)

        For i = 0 To dtReportData.Rows.Count - 1
            NewDataRow = dtReportData.Rows(i)
            ' Only punches with both a clock-in and a clock-out are calculated. Open punches keep
            ' RHours and RMinutes at 0 and add nothing to the totals.
            If NewDataRow.Item(2).ToString <> vbNullString Then
                If NewDataRow.Item(4).ToString <> vbNullString Then

                    csTime.RoundID = NewDataRow.Item("PRounding")
                    csTime.DateIn = NewDataRow.Item(2)
                    csTime.DateOut = NewDataRow.Item(4)
                    csTime.CalcAll()

                    ' Indexes 2 to 5, 10 and 11 follow the column order in ReturnSelect (DateIn,
                    ' TimeIn, DateOut, TimeOut, RHours, RMinutes). Reordering that SELECT breaks
                    ' these writes.
                    NewDataRow.Item(3) = Format(csTime.DateIn.TimeOfDay.ToString, "Short Time")
                    NewDataRow.Item(2) = Format(csTime.DateIn.Date.ToString, "Short Date")
                    NewDataRow.Item(5) = Format(csTime.DateOut.TimeOfDay.ToString, "Short Time")
                    NewDataRow.Item(4) = Format(csTime.DateOut.Date.ToString, "Short Date")
                    ' New are: Hours and Minutes of Workday, 
                    ' Regular, 1.5 OT hours and 2.0OT hours, 
                    ' Times, uses Format in report based on UserOptions
                    NewDataRow.Item(10) = csTime.THours.ToString '                              Total Hours
                    NewDataRow.Item(11) = csTime.TMinutes.ToString '                            Total Minutes
                    NewDataRow.Item("Rounding") = csTime.ReturnRoundingDesc(NewDataRow.Item("PRounding"))
                    NewDataRow.Item("OTSettings") = csTime.ReturnOTDesc(NewDataRow.Item("OTOption"))
                End If
            End If
        Next i
        ' At this point we have the original data from the Table with the Rounding and Overtime calculations included.

        FillDays()
        ' Must run after FillDays, because UpdateTotalHours reads only dtDays and never the punch
        ' rows.
        FillEmployees()

        ' The wait cursor is set only for report binding and preview. The Finally block restores
        ' the cursor saved at entry.
        Me.Cursor = Cursors.WaitCursor
        csD = Nothing

        Try
            rpt.DataSource = dtReportData

            Dim frmReport As New frmPreviewReport(rpt.Document, Me)

            frmReport.Show()
            ' The preview form is created on rpt.Document before Run fills that document.
            rpt.Run(True)

        Catch ex As DataDynamics.ActiveReports.ReportException
            MessageBox.Show(ex.ToString)
        Finally
            Me.Cursor = MyCursor
        End Try
    End Sub

    Private Sub cmdRunReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRunReport.Click
        ShowReport(New rptPayrollSingleEmp)

    End Sub
    ''' <summary>
    ''' Cleanup and close
    ''' </summary>
    ''' <param name="eventSender"></param>
    ''' <param name="eventArgs"></param>
    ''' <remarks></remarks>
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        ' Clearing the shared instance makes the next GlobalForm access build a fresh form.
        GlobalForm = Nothing
        Me.Close()
    End Sub

    Private Function ReturnSelect() As String

        Dim strSql As String
        Dim dateFrom As String
        Dim dateTo As String

        ' US date text in any culture, as the # date literals below are read, with midnight
        ' written "12:00:00 AM".
        dateFrom = dtFrom.DateTime.Date.ToString("M/d/yyyy h:mm:ss tt", CultureInfo.InvariantCulture)
        dateTo = dtTo.DateTime.Date.ToString("M/d/yyyy h:mm:ss tt", CultureInfo.InvariantCulture)
        dateFrom = dateFrom.Replace("12:00:00 AM", "12:00:01 AM")
        ' Pushing the end to 11:59:59 PM makes Between include punches on the whole To day.
        dateTo = dateTo.Replace("12:00:00 AM", "11:59:59 PM")


        strSql = "SELECT tblEmpEmployees.EmpID "
        strSql += ", tblEmpEmployees.Lastname + ', ' + tblEmpEmployees.Firstname as Employee"
        strSql += ", tblRenreFen.Clockin as DateIn"
        strSql += ", "" "" as [TimeIn] "
        strSql += ", tblRenreFen.ClockOut as DateOut"
        strSql += ", "" "" as [TimeOut] "
        strSql += ", tblRenreFen.TransTypeID"
        strSql += ", tblRenreFen.AcctCodeID"
        strSql += ", tblEmpCompanies.PRounding"
        strSql += ", tblEmpCompanies.OTOption"
        strSql += ", 0 as RHours"
        strSql += ", 0 as RMinutes"
        strSql += ", "" "" as RegTime"
        strSql += ", "" "" as OneFiveOTTime"
        strSql += ", "" "" as TWOOTime"
        strSql += ", "" "" as PTOTime"
        strSql += ", "" "" as SickTime"
        strSql += ", "" "" as VacTime"
        strSql += ", "" "" as NonVacTime"
        strSql += ", ""No Rounding"" as Rounding"
        strSql += ", ""Over Time Not Calculated"" as OTSettings"
        strSql += ", #" & dateFrom & "# as FromDate"
        strSql += ", #" & dateTo & "# as ToDate "
        strSql += "FROM tblEmpCompanies "
        strSql += ", tblEmpEmployees "
        strSql += "INNER JOIN "
        strSql += "tblRenreFen ON tblEmpEmployees.EmpID = tblRenreFen.EmpID "

        ' Cells(1) must be the hidden EmpID column set up in Load. Val returns 0 for non-numeric
        ' text, which matches no employee and gives an empty report.
        strSql += "Where tblEmpCompanies.CompanyID = tblEmpEmployees.CompanyID and tblEmpEmployees.EmpID = " & CLng(Val(ucEmployees.SelectedRow.Cells(1).Text))
        ' The range filters on ClockOut, so a shift that starts before From but ends inside the
        ' range is included.
        strSql += " and tblRenreFen.ClockOut Between #" & dateFrom & "# and #" & dateTo & "#"


        'this part is the ORDERBY , leave out in insert and delete commands
        strSql += " Order By tblRenreFen.ClockIn, tblEmpEmployees.Lastname"

        Return strSql

    End Function


    Private Sub FillEmployees()
        Dim p As Integer, c As Integer
        Dim bFound As Boolean
        Dim drData As DataRow
        Dim drEmployees As DataRow

        dtEmployees = New DataTable("Days")
        'One column: Employee ID
        dtEmployees.Columns.Add("EmpID")

        ' Go thru the report data and add each EmpID not yet in the table
        For p = 0 To dtReportData.Rows.Count - 1
            drData = dtReportData.Rows(p)
            bfound = False
            ' This is a linear scan per row to keep one row per EmpID, so the cost grows with rows
            ' times distinct employees.
            For C = 0 To dtEmployees.Rows.Count - 1
                drEmployees = dtEmployees.Rows(C)

                If (drEmployees.Item("EmpID") = drData.Item("EmpID")) Then
                    bFound = True
                End If
            Next C
            If Not bFound Then
                dtEmployees.Rows.Add(drData.Item("EmpID"))
            End If
        Next p
        ' UpdateTotalHours for Each EmpID in dtEmployees
        For c = 0 To dtEmployees.Rows.Count - 1
            drEmployees = dtEmployees.Rows(c)
            UpdateTotalHours(drEmployees.Item("EmpID"))
        Next

    End Sub
    Private Sub FillDays()
        Dim p As Integer, c As Integer
        Dim bFound As Boolean
        Dim drData As DataRow
        Dim drDays As DataRow

        dtDays = New DataTable("Days")
        'Total number Columns 4:
        '    Start Date of Workday
        '    Sum of Total Minutes of Workday
        '    Employee ID 
        '    transaction type
        'Start with the columns as defined above 
        '   we will develop the data as we look thru the report data for each day and each transtype
        dtDays.Columns.Add("TransDate")
        ' These columns are added without a type, so they hold strings. Every comparison and sum
        ' on TotalMinutes depends on late-bound conversion back to a number.
        dtDays.Columns.Add("TotalMinutes")
        dtDays.Columns.Add("EmpID")
        dtDays.Columns.Add("TransTypeID")
        ' Go thru the report data to determine all days and transtypes
        'If found in NEW data tablement 
        'If not found Add new row to NEW datatable and 
        '   set column with that transtype for this row to Total Minutes for this day
        '       else Add SumMinutes Find the column with that transtype and Add to that column for that row
        For p = 0 To dtReportData.Rows.Count - 1
            drData = dtReportData.Rows(p)
            bFound = False
            ' First pass: create one row per distinct day, employee and transaction type, with
            ' minutes set to 0. The minutes are summed in the second pass.
            For C = 0 To dtDays.Rows.Count - 1
                drDays = dtDays.Rows(C)

                ' Day rows are matched on the DateIn text, which ShowReport has already cut down
                ' to the short date. Punches therefore group by calendar day of clock-in, not by
                ' the exact time.
                If (drDays.Item("TransDate").ToString = drData.Item("DateIn").ToString) Then
                    If (((drDays.Item("EmpID") = drData.Item("EmpID"))) And ((drDays.Item("TransTypeID") = drData.Item("TransTypeID")))) Then
                        bFound = True
                    End If
                End If
            Next C
            If Not bFound Then
                dtDays.Rows.Add(drData.Item("DateIn"), 0, drData.Item("EmpID"), drData.Item("TransTypeID"))
            End If
        Next p

        'Now that we - ALL - the days and transtypes to have a column - Add all the RHours and RMinutes for the specific row,date and transtype to the correct column
        For C = 0 To dtDays.Rows.Count - 1
            drDays = dtDays.Rows(C)

            For p = 0 To dtReportData.Rows.Count - 1
                drData = dtReportData.Rows(p)

                If ((drData.Item("DateIn").ToString = drDays.Item("TransDate").ToString) And (drData.Item("EmpID") = drDays.Item("EmpID"))) Then
                    If drData.Item("TransTypeID") = drDays.Item("TransTypeID") Then
                        ' Each punch adds RHours*60 + RMinutes to its day. Example: 7h30 plus 1h45
                        ' gives 450 + 105 = 555 minutes.
                        drDays.Item("TotalMinutes") = drDays.Item("TotalMinutes") + (drData.Item("RHours") * 60) + (drData.Item("RMinutes"))

                    End If
                End If
            Next p
        Next C

    End Sub

    Private Sub UpdateTotalHours(ByVal lEmpID As Long)
        Dim drReportData As DataRow = Nothing
        Dim i As Integer = 0
        Dim RegHours As Double = 0
        Dim OneFiveOTHours As Double = 0
        Dim TwoOTHours As Double = 0

        Dim SickHours As Double = 0
        Dim PTOHours As Double = 0
        Dim VacHours As Double = 0
        Dim NonVacHours As Double = 0

        'now that we have EmpID lets find and SUM the info for this EmpID
        'as we go thru the EmpID Data we will 
        '    a. Calculate the Regular Hours
        '    b. Calculate the OneFive OT Hours
        '    c. Calculate the Two OT Hours
        '   d. Calculate Sick Time Hours
        '   e. Calculate PTO Hours
        '   f. Calculate Vacation Hours
        '   g. Calculate NonVac Hours
        RegHours = ReturnRegHours(lEmpID)
        OneFiveOTHours = Return15Hours(lEmpID)
        TwoOTHours = Return20Hours(lEmpID)
        SickHours = ReturnSickHours(lEmpID)
        PTOHours = ReturnPTOHours(lEmpID)
        VacHours = ReturnVacHours(lEmpID)
        NonVacHours = ReturnNonVacHours(lEmpID)

        For i = 0 To dtReportData.Rows.Count - 1
            drReportData = dtReportData.Rows(i)
            If drReportData.Item("EmpID") = lEmpID Then
                ' The totals are in minutes, so dividing by 60 gives hours. Example: 510 minutes
                ' becomes "8.5 Hrs". Every row of the employee gets the same totals.
                drReportData.Item("RegTime") = Format(RegHours / 60, "###.##") & " Hrs"
                drReportData.Item("OneFiveOTTime") = Format(OneFiveOTHours / 60, "###.##") & " Hrs"
                drReportData.Item("TWOOTime") = Format(TWOOTHours / 60, "###.##") & " Hrs"
                drReportData.Item("SickTime") = Format(SickHours / 60, "###.##") & " Hrs"
                drReportData.Item("PTOTime") = Format(PTOHours / 60, "###.##") & " Hrs"
                drReportData.Item("VacTime") = Format(VacHours / 60, "###.##") & " Hrs"
                drReportData.Item("NonVacTime") = Format(NonVacHours / 60, "###.##") & " Hrs"

            End If
        Next

    End Sub

#Region " Hours Functions "

    Private Function ReturnRegHours(ByVal lEmpID As Long) As Double
        Dim RetReg As Double = 0
        Dim drDayData As DataRow = Nothing
        Dim i As Integer = 0

        For i = 0 To dtDays.Rows.Count - 1
            drDayData = dtDays.Rows(i)
            If drDayData.Item("TransTypeID") = 0 Then
                If drDayData.Item("EmpID") = lEmpID Then
                    ' Regular time is capped at 480 minutes per day, with the rest going to the
                    ' overtime functions. Example: 600 minutes gives 480 here and 120 at 1.5.
                    If drDayData.Item("TotalMinutes") <= 480 Then
                        RetReg += drDayData.Item("TotalMinutes")
                    Else
                        RetReg += 480
                    End If
                End If
            End If
        Next

        ' Only the regular total is rounded to two decimals here. The other totals are returned
        ' unrounded.
        Return CDbl(Format(RetReg, "0.##"))
        '       Make Regular Hours Total and Return 
    End Function
    Private Function Return15Hours(ByVal lEmpID As Long) As Double
        Dim RetOFHours As Double = 0
        Dim drDayData As DataRow = Nothing
        Dim i As Integer = 0

        For i = 0 To dtDays.Rows.Count - 1
            drDayData = dtDays.Rows(i)
            If drDayData.Item("TransTypeID") = 0 Then
                If drDayData.Item("EmpID") = lEmpID Then
                    ' Overtime at 1.5 covers only minutes 481 to 720 of a day and is capped at 240
                    ' minutes. Example: 800 minutes gives 240 here, 480 regular and 80 double.
                    If drDayData.Item("TotalMinutes") >= 481 Then
                        If drDayData.Item("TotalMinutes") >= 721 Then
                            'more than maxovertime
                            RetOFHours += 240
                        Else
                            RetOFHours += drDayData.Item("TotalMinutes") - 480
                        End If
                    End If
                End If
            End If
        Next

        Return RetOFHours
        '       Make OneFive Overtime Hours Total and Return 
    End Function
    Private Function Return20Hours(ByVal lEmpID As Long) As Double
        Dim RetTOHours As Double = 0
        Dim drDayData As DataRow = Nothing
        Dim i As Integer = 0

        'Make Two Overtime Hours Total and Return 
        For i = 0 To dtDays.Rows.Count - 1
            drDayData = dtDays.Rows(i)
            If drDayData.Item("TransTypeID") = 0 Then
                If drDayData.Item("EmpID") = lEmpID Then
                    ' Double overtime is every minute past 720 in one day. Example: 800 minutes
                    ' gives 80.
                    If drDayData.Item("TotalMinutes") >= 721 Then
                        RetTOHours += drDayData.Item("TotalMinutes") - 720
                    End If
                End If
            End If
        Next

        Return RetTOHours

    End Function
    Private Function ReturnSickHours(ByVal lEmpID As Long) As Double
        Dim drDayData As DataRow = Nothing
        Dim RetSickHours As Double = 0
        Dim i As Integer = 0

        For i = 0 To dtDays.Rows.Count - 1
            drDayData = dtDays.Rows(i)
            If drDayData.Item("TransTypeID") = 1 Then
                If drDayData.Item("EmpID") = lEmpID Then
                    ' Sick time is capped at 480 minutes per day, the same as regular time.
                    If drDayData.Item("TotalMinutes") <= 480 Then
                        RetSickHours += drDayData.Item("TotalMinutes")
                    Else
                        RetSickHours += 480
                    End If
                End If
            End If
        Next

        Return RetSickHours
        '       Make Sick Time Hours Total and Return 
    End Function
    Private Function ReturnPTOHours(ByVal lEmpID As Long) As Double
        Dim drDayData As DataRow = Nothing
        Dim RetPtoHours As Double = 0
        Dim i As Integer = 0

        For i = 0 To dtDays.Rows.Count - 1
            drDayData = dtDays.Rows(i)
            If drDayData.Item("TransTypeID") = 2 Then
                If drDayData.Item("EmpID") = lEmpID Then
                    ' PTO is capped at 480 minutes per day.
                    If drDayData.Item("TotalMinutes") <= 480 Then
                        RetPtoHours += drDayData.Item("TotalMinutes")
                    Else
                        RetPtoHours += 480
                    End If
                End If
            End If
        Next

        Return RetPtoHours
        '       Make PTO Hours Total and Return 
    End Function
    Private Function ReturnVacHours(ByVal lEmpID As Long) As Double
        Dim drDayData As DataRow = Nothing
        Dim RetVacHours As Double = 0
        Dim i As Integer = 0

        For i = 0 To dtDays.Rows.Count - 1
            drDayData = dtDays.Rows(i)
            If drDayData.Item("TransTypeID") = 3 Then
                If drDayData.Item("EmpID") = lEmpID Then
                    ' Vacation minutes are summed with no daily cap.
                    RetVacHours += drDayData.Item("TotalMinutes")
                End If
            End If
        Next

        Return RetVacHours
        '       Make Vac Hours Total and Return 
    End Function
    Private Function ReturnNonVacHours(ByVal lEmpID As Long) As Double
        Dim RetNonVacHours As Double = 0
        Dim drDayData As DataRow = Nothing
        Dim i As Integer = 0

        For i = 0 To dtDays.Rows.Count - 1
            drDayData = dtDays.Rows(i)
            If drDayData.Item("TransTypeID") = 4 Then
                If drDayData.Item("EmpID") = lEmpID Then
                    ' Non-vacation minutes are summed with no daily cap.
                    RetNonVacHours += drDayData.Item("TotalMinutes")
                End If
            End If
        Next

        Return RetNonVacHours
        '       Make NonVac Hours Total and Return 
    End Function
#End Region

#End Region

End Class
#End Region
