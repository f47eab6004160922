Imports System.Reflection
Imports RenreFen

' Current Logged In and Edit Employee Time, opened as frmMain opens them, on the seeded data file
' with Ann Boss (971), Bo Cole (972) and Di Ames (973).
<Collection("Program folder")>
Public Class PunchListTests
    Implements IDisposable

    Private ReadOnly dialogs As New Dialogs
    ''' <summary>
    ''' Created while the test object is built, before the constructor copies the seed file.
    ''' </summary>
    Private ReadOnly data As New csData

    Public Sub New()
        FreshDataFile()
        ' Fixed IDs 972 and 973 let the punches and lists below name the employees directly.
        data.UpdateData("UPDATE tblEmpEmployees SET Firstname = 'Ann', Lastname = 'Boss' WHERE EmpID = 971")
        data.UpdateData("INSERT INTO tblEmpEmployees (EmpID, CompanyID, Firstname, Lastname, Active) VALUES (972, 1, 'Bo', 'Cole', True)")
        data.UpdateData("INSERT INTO tblEmpEmployees (EmpID, CompanyID, Firstname, Lastname, Active) VALUES (973, 1, 'Di', 'Ames', True)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dialogs.Dispose()
        ' A test that expects messages clears them at its end, so this check passes.
        Assert.Empty(dialogs.Messages)
    End Sub

    Private Sub Punch(ByVal lEmpID As Long, ByVal dIn As Date, Optional ByVal dOut As Date = Nothing)
        ' Date's default value stands for "no clock-out" and is written as Null. Other dates go in
        ' as ToString text in the current culture.
        data.UpdateData("INSERT INTO tblRenreFen (EmpID, ClockIn, ClockOut, TransTypeID) VALUES (" & lEmpID & ", '" & dIn.ToString & "', " & If(dOut = Nothing, "Null", "'" & dOut.ToString & "'") & ", 0)")
    End Sub

    <Fact>
    Public Sub CurrentLoggedInListsTheEmployeesWithAnOpenPunch()
        Punch(971, #12/14/2026 8:00:00 AM#)
        Punch(972, #12/14/2026 8:00:00 AM#, #12/14/2026 4:00:00 PM#)
        Punch(973, #12/14/2026 9:15:00 AM#)
        Dim shown As List(Of String) = Nothing
        dialogs.Answer(Of frmCurrent)(Sub(f)
                                          shown = f.lstCurrent.Rows.Select(Function(r) r.Cells(1).Text & " " & r.Cells(2).Text).ToList()
                                          f.cmdCancel.PerformClick()
                                      End Sub)
        ' ShowDialog blocks; the timer answers frmCurrent while it is modal.
        frmCurrent.GlobalForm.ShowDialog()
        ' Only open punches are listed, sorted by last name, with cell 2 showing the clock-in day
        ' alone; Cole's closed punch is left out.
        Assert.Equal({"Ames, Di 12/14/2026", "Boss, Ann 12/14/2026"}, shown)
    End Sub

    <Fact>
    Public Sub EditEmployeeTimeListsTheChosenEmployeesPunchesInTheRangeAndDeletesOne()
        ' Ann has punches on the 8th, 10th and 12th, and Bo on the 9th, so a range of 7–11
        ' December for Ann must list only the 8th and the 10th.
        Punch(971, #12/8/2026 8:00:00 AM#, #12/8/2026 4:00:00 PM#)
        Punch(971, #12/10/2026 8:00:00 AM#, #12/10/2026 4:00:00 PM#)
        Punch(971, #12/12/2026 8:00:00 AM#, #12/12/2026 4:00:00 PM#)
        Punch(972, #12/9/2026 8:00:00 AM#, #12/9/2026 4:00:00 PM#)
        Dim listed As Func(Of frmEditTimes, String()) = Function(f) f.lstEditTimes.Rows.Select(Function(r) r.Cells(2).Text & " " & r.Cells(3).Text).ToArray()
        Dim before As String() = Nothing, after As String() = Nothing, iDayFirst As Integer = 0, sEdited As String = ""
        ' Answers Yes to the question that asks to confirm the delete.
        dialogs.MessageAnswer = DialogResult.Yes
        dialogs.Answer(Of frmEditPunch)(Sub(f)
                                            ' Records which punch the edit window loaded, then
                                            ' cancels without saving.
                                            sEdited = f.dtFrom.DateTime.ToShortDateString
                                            f.cmdCancel.PerformClick()
                                        End Sub)
        dialogs.Answer(Of frmEditTimes)(Sub(f)
                                            f.dtFrom.Value = #12/7/2026#
                                            f.dtTo.Value = #12/10/2026#
                                            f.ucEmployees.Rows.First(Function(r) r.Cells(0).Text = "Boss, Ann").Selected = True
                                            ' Under en-GB's day-first dates, the 7–10 December
                                            ' range still finds the 8th and the 10th.
                                            InCulture("en-GB", Sub()
                                                                   f.cmdRefreshList.PerformClick()
                                                                   iDayFirst = f.lstEditTimes.Rows.Count
                                                               End Sub)
                                            f.dtTo.Value = #12/11/2026#
                                            f.cmdRefreshList.PerformClick()
                                            before = listed(f)
                                            ' The user clicks the second punch, then Delete Punch; its message boxes are
                                            ' answered once this answer has returned.
                                            f.lstEditTimes.Rows(1).Selected = True
                                            ' Selects the 10th and raises Click, as a user's click
                                            ' on that row would.
                                            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.lstEditTimes, {EventArgs.Empty})
                                            f.BeginInvoke(Sub()
                                                              f.cmdDelete.PerformClick()
                                                              after = listed(f)
                                                              ' Edit opens frmEditPunch on the remaining punch,
                                                              ' the 8th, which its answer records.
                                                              f.cmdEdit.PerformClick()
                                                              f.cmdCancel.PerformClick()
                                                          End Sub)
                                        End Sub)
        frmEditTimes.GlobalForm.ShowDialog()
        Assert.Equal(2, iDayFirst)
        Assert.Equal({"Boss, Ann 12/8/2026", "Boss, Ann 12/10/2026"}, before)
        Assert.Equal({"Boss, Ann 12/8/2026"}, after)
        Assert.Equal("12/8/2026", sEdited)
        Assert.Equal({"Are you sure that you want to delete the selected record?", "Transaction was succefully Deleted"}, dialogs.Messages)
        ' Four punches minus the one deleted.
        Assert.Equal(3, data.FillDataTable("SELECT PlaceHolder FROM tblRenreFen").Rows.Count)
        ' Cleared so that Dispose's check for no messages passes.
        dialogs.Messages.Clear()
    End Sub

    <Fact>
    Public Sub EditPunchShowsTheChosenPunchAndSavesAnOpenOneWithoutClockOut()
        Punch(972, #3/2/2026 9:00:00 AM#)
        Dim sLoaded As String = ""
        dialogs.Answer(Of frmEditPunch)(Sub(f)
                                            ' An open punch shows an empty dtOut.Value, which
                                            ' leaves the trailing space in the expected text.
                                            sLoaded = f.ucEmployees.SelectedRow.Cells(0).Text & " " & f.dtFrom.DateTime.ToShortDateString & " " & f.dtIn.DateTime.ToShortTimeString & " " & f.dtOut.Value
                                            ' Only the clock-in time changes, moving earlier on
                                            ' the same day; the save must keep ClockOut as Null.
                                            f.dtIn.Value = #3/2/2026 1:15:00 AM#
                                            f.cmdSaveExit.PerformClick()
                                        End Sub)
        ' The whole answer is deferred so that frmEditPunch, opened modally by Edit, is met by a
        ' later tick.
        dialogs.Answer(Of frmEditTimes)(Sub(f) f.BeginInvoke(Sub()
                                                                  f.dtFrom.Value = #3/1/2026#
                                                                  f.ucEmployees.Rows.First(Function(r) r.Cells(0).Text = "Cole, Bo").Selected = True
                                                                  f.cmdRefreshList.PerformClick()
                                                                  f.lstEditTimes.Rows(0).Selected = True
                                                                  f.cmdEdit.PerformClick()
                                                                  f.cmdCancel.PerformClick()
                                                              End Sub))
        frmEditTimes.GlobalForm.ShowDialog()
        Assert.Equal("Cole, Bo 3/2/2026 9:00 AM ", sLoaded)
        Dim dr As DataRow = data.FillDataTable("SELECT ClockIn, ClockOut FROM tblRenreFen").Rows(0)
        Assert.Equal({#3/2/2026 1:15:00 AM#, DBNull.Value}, {dr(0), dr(1)})
    End Sub

    <Fact>
    Public Sub AddPunchStoresTheDatesAndTimesEntered()
        dialogs.Answer(Of frmEditPunch)(Sub(f)
                                            ' In this window's employee list, cell 1 holds the
                                            ' EmpID as text; the frmEditTimes list is searched by
                                            ' name in cell 0.
                                            f.ucEmployees.Rows.First(Function(r) r.Cells(1).Text = "972").Selected = True
                                            f.dtFrom.Value = #3/5/2026#
                                            f.dtIn.Value = #3/5/2026 8:00:00 AM#
                                            f.dtTo.Value = #3/5/2026#
                                            f.dtOut.Value = #3/5/2026 4:30:00 PM#
                                            f.cmdSaveExit.PerformClick()
                                        End Sub)
        dialogs.Answer(Of frmEditTimes)(Sub(f) f.BeginInvoke(Sub()
                                                                  f.cmdAddPunch.PerformClick()
                                                                  f.cmdCancel.PerformClick()
                                                              End Sub))
        frmEditTimes.GlobalForm.ShowDialog()
        Dim dr As DataRow = data.FillDataTable("SELECT ClockIn, ClockOut FROM tblRenreFen WHERE EmpID = 972").Rows(0)
        ' Both dates and times are stored exactly as entered.
        Assert.Equal({#3/5/2026 8:00:00 AM#, #3/5/2026 4:30:00 PM#}, {dr(0), dr(1)})
    End Sub

End Class
