Imports Infragistics.Win.UltraWinEditors
Imports RenreFen

' The three payroll print jobs, from the punches in the data file to the report in the preview.
' Ann Boss works 10 hours on 12/8 and 13 on 12/9, which is 16 regular, 6 at 1.5x and 1 at 2x hours,
' and 5 hours on 12/12, after the range 12/7 to 12/11; Bo Cole works 8 hours on 12/10, and has a
' punch out on 12/10 whose clock-in is missing. A second company's row is in the data file too.
<Collection("Program folder")>
Public Class ReportTests
    Implements IDisposable

    ''' <summary>
    ''' Answers the program's modal forms; Dispose fails the test if it is left holding any
    ''' messages.
    ''' </summary>
    Private ReadOnly dialogs As New Dialogs

    Public Sub New()
        FreshDataFile()
        Dim data As New csData
        ' This update needs employee 971 to be in the fresh data file already; 972 is added to the
        ' same company 1.
        data.UpdateData("UPDATE tblEmpEmployees SET Firstname = 'Ann', Lastname = 'Boss' WHERE EmpID = 971")
        data.UpdateData("INSERT INTO tblEmpEmployees (EmpID, CompanyID, Firstname, Lastname, Active) VALUES (972, 1, 'Bo', 'Cole', True)")
        ' Every company row present so far gets OT option 2, the daily 8 and 12 hour rule the
        ' summary names; the second company is inserted later, so it keeps option 0.
        data.UpdateData("UPDATE tblEmpCompanies SET OTOption = 2")
        For Each p In {(971, #12/8/2026 8:00:00 AM#, 10), (971, #12/9/2026 7:00:00 AM#, 13), (971, #12/12/2026 8:00:00 AM#, 5), (972, #12/10/2026 9:00:00 AM#, 8)}
            ' Times go into the SQL as text in the current culture's format, and each punch out is
            ' the clock-in plus its hours, so 8:00 plus 10 gives 6:00 PM.
            data.UpdateData("INSERT INTO tblRenreFen (EmpID, ClockIn, ClockOut, TransTypeID) VALUES (" & p.Item1 & ", '" & p.Item2.ToString & "', '" & p.Item2.AddHours(p.Item3).ToString & "', 0)")
        Next
        ' This punch out has a Null clock-in, and none of the reports below count it or list it.
        data.UpdateData("INSERT INTO tblRenreFen (EmpID, ClockIn, ClockOut, TransTypeID) VALUES (972, Null, '12/10/2026 6:00:00 PM', 0)")
        data.UpdateData("INSERT INTO tblEmpCompanies (CompanyID, CompanyName, OTOption, PRounding) VALUES (2, 'Other', 0, 0)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dialogs.Dispose()
        Assert.Empty(dialogs.Messages)
    End Sub

    ' Sets the range on the form's editors, clicks Run Report and gives back what the preview shows.
    Private Function RunReport(ByVal dtFrom As UltraDateTimeEditor, ByVal dtTo As UltraDateTimeEditor, ByVal cmdRun As Button) As List(Of String)
        dtFrom.Value = #12/7/2026#
        dtTo.Value = #12/11/2026#
        cmdRun.PerformClick()
        ' Single throws unless exactly one preview is open, so each run closes its preview before
        ' it returns.
        Dim preview As frmPreviewReport = Application.OpenForms.OfType(Of frmPreviewReport)().Single()
        Dim lines As List(Of String) = preview.arvPreview.Document.Lines.ToList()
        ' Checks that the viewer's Text and its document lines agree, so asserting on the lines is
        ' enough.
        Assert.Equal(String.Join(Environment.NewLine, lines), preview.arvPreview.Text)
        preview.Close()
        Return lines
    End Function

    <Fact>
    Public Sub SingleEmployeeSummaryTotalsTheChosenEmployeesDaysInTheRange()
        Dim lines As List(Of String) = Nothing, linesDayFirst As List(Of String) = Nothing
        ' The handler is registered before ShowDialog, which blocks; it works the form while the
        ' form is shown, and lines is read only after the dialog has closed.
        dialogs.Answer(Of frmPrintOption)(Sub(f)
                                               f.ucEmployees.Rows.First(Function(r) r.Cells(0).Text = "Boss, Ann").Selected = True
                                               lines = RunReport(f.dtFrom, f.dtTo, f.cmdRunReport)
                                               ' The second run under en-GB checks that the totals
                                               ' do not depend on day-first date handling.
                                               InCulture("en-GB", Sub() linesDayFirst = RunReport(f.dtFrom, f.dtTo, f.cmdRunReport))
                                               ' Cancel comes last, so the modal dialog closes and
                                               ' ShowDialog can return to the assertions.
                                               f.cmdCancel.PerformClick()
                                           End Sub)
        frmPrintOption.GlobalForm.ShowDialog()
        Assert.Equal("Employee:     Boss, Ann", lines(1))
        ' The expected dates are month first, so they follow the culture the first run uses.
        Assert.Equal("Pay Period:   12/7/2026             To: 12/11/2026", lines(2))
        Assert.Equal("Overtime:     OT Caclulated at 1.5x for over 8 Hours a a day and 2.0x over 12 hours a day", lines(4))
        ' The 10 hour day gives 8 regular and 2 at 1.5x; the 13 hour day gives 8 regular, 4 at
        ' 1.5x for hours 8 to 12 and 1 at 2x, so the totals are 16, 6 and 1.
        Assert.Equal("Regular:      16 Hrs      1.5x OT:  6 Hrs         2.0x OT:  1 Hrs", lines(7))
        Assert.Equal(lines(7), linesDayFirst(7))
        ' The day after the range is left out, so the last two detail lines are the two days
        ' inside the range.
        Assert.Equal({"12/8/2026      8:00 AM        12/8/2026      6:00 PM        10      0",
                      "12/9/2026      7:00 AM        12/9/2026      8:00 PM        13      0"}, lines.Skip(lines.Count - 2))
    End Sub

    <Fact>
    Public Sub MultipleEmployeeSummaryHasAGroupForEachEmployee()
        Dim lines As List(Of String) = Nothing
        dialogs.Answer(Of frmPrintOptionMult)(Sub(f)
                                                   lines = RunReport(f.dtFrom, f.dtTo, f.cmdRunReport)
                                                   f.cmdCancel.PerformClick()
                                               End Sub)
        frmPrintOptionMult.GlobalForm.ShowDialog()
        Assert.Equal({"Employee:     Boss, Ann                          Employee ID: 971", "Employee:     Cole, Bo                           Employee ID: 972"}, lines.Where(Function(s) s.StartsWith("Employee:")))
        ' Employee 972 works exactly 8 hours, so both of that line's overtime figures are blank.
        Assert.Equal({"Regular:      16 Hrs      1.5x OT:  6 Hrs         2.0x OT:  1 Hrs", "Regular:      8 Hrs       1.5x OT:   Hrs          2.0x OT:   Hrs"}, lines.Where(Function(s) s.StartsWith("Regular:")))
        ' There are three detail lines: two days for 971 and one for 972, with the out-of-range
        ' day and the punch without a clock-in not listed.
        Assert.Equal(3, lines.Where(Function(s) s.StartsWith("12/")).Count)
    End Sub

    <Fact>
    Public Sub PayrollTotalsHaveALineForEachEmployee()
        Dim lines As List(Of String) = Nothing
        dialogs.Answer(Of frmPrintPayrollSum)(Sub(f)
                                                   InCulture("en-GB", Sub() lines = RunReport(f.dtFrom, f.dtTo, f.cmdRunReport))
                                                   f.cmdCancel.PerformClick()
                                               End Sub)
        frmPrintPayrollSum.GlobalForm.ShowDialog()
        ' Under en-GB, 971's line shows 16, 6 and 1, while 972's shows 8 and then 0.00 Hrs in
        ' every later column.
        Assert.Equal({"Boss, Ann         16       6        1        0.00 Hrs 0.00 Hrs 0.00 Hrs 0.00 Hrs",
                      "Cole, Bo          8        0.00 Hrs 0.00 Hrs 0.00 Hrs 0.00 Hrs 0.00 Hrs 0.00 Hrs"}, lines.Where(Function(s) s.EndsWith("Hrs")))
    End Sub

End Class
