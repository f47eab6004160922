Imports RenreFen

' The jobs that rest on renrefen.mdb, through csData and the classes and SQL text that use it.
<Collection("Program folder")>
Public Class DatabaseTests
    Implements IDisposable

    ''' <summary>
    ''' Its timer answers every message box a job raises, and Dispose fails the test if any message
    ''' was noted, so none of these jobs may show one.
    ''' </summary>
    Private ReadOnly dialogs As New Dialogs
    ''' <summary>
    ''' Opened only after the constructor has copied the seed file over renrefen.mdb.
    ''' </summary>
    Private ReadOnly data As csData

    ' Each test starts from a freshly seeded data file, with the account set up as frmCreateAccount does it.
    Public Sub New()
        FreshDataFile()
        data = New csData
        Assert.True(data.UpdateData("UPDATE tblEmpEmployees SET  Firstname = ""Ann"" , Lastname = ""Boss"" , EmailAddr = ""ann@shop.com"" , EmpPassword = ""pw"" WHERE (((tblEmpEmployees.EmpID)=971)) "))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer is stopped before the check, so no message can be noted after it.
        dialogs.Dispose()
        Assert.Empty(dialogs.Messages)
    End Sub

    ' frmMain's clock-in and clock-out, with frmCurrent's list of who is in between them.
    Private Sub Punch(ByVal lEmpID As Long, ByVal dIn As Date, ByVal dOut As Date)
        ' The clock-in goes in as Date.ToString text in the current culture and must be read back
        ' by the database as the same moment.
        data.UpdateData("INSERT INTO [tblRenreFen] ([EmpID], [Clockin] ,[TransTypeID]) VALUES (" & lEmpID & ", '" & dIn.ToString & "',0 )")
        ' Rows(0) throws when the employee has no open punch; each call closes its own punch, so
        ' the next call finds only the new one.
        Dim dr As DataRow = data.FillDataTable("SELECT PlaceHolder FROM tblRenreFen WHERE (((EmpID)=" & lEmpID & ") AND ((ClockOut) Is Null))").Rows(0)
        data.UpdateData("UPDATE tblRenreFen SET  [ClockOut] = '" & dOut.ToString & "'  WHERE PlaceHolder = " & dr(0).ToString)
    End Sub

    <Fact>
    Public Sub ClockInThenOutIsReadBackAsDates()
        Dim dIn As New Date(2026, 12, 15, 8, 2, 10), dOut As New Date(2026, 12, 15, 17, 58, 40)
        data.UpdateData("INSERT INTO [tblRenreFen] ([EmpID], [Clockin] ,[TransTypeID]) VALUES (971, '" & dIn.ToString & "',0 )")
        Dim dtIn As DataTable = data.FillDataTable("SELECT tblEmpEmployees.EmpID, tblEmpEmployees.Lastname + ', ' + tblEmpEmployees.Firstname as Employee " &
            vbTab & ",Format(tblRenreFen.Clockin, ""Short Date"") as [Trans Date]" & vbTab & "FROM tblEmpEmployees " & vbTab & "INNER JOIN " &
            vbTab & "tblRenreFen ON tblEmpEmployees.EmpID = tblRenreFen.EmpID " & vbTab & "Where tblRenreFen.ClockOut Is Null" & vbTab & "ORDER BY tblEmpEmployees.Lastname")
        ' The employee ID comes back as a Long, the name joined as "Last, First", and the date cut
        ' to the day, with no time part.
        Assert.Equal({971L, "Boss, Ann", "12/15/2026"}, dtIn.Rows(0).ItemArray)

        Dim dr As DataRow = data.FillDataTable("SELECT PlaceHolder FROM tblRenreFen WHERE (((EmpID)=971) AND ((ClockOut) Is Null))").Rows(0)
        data.UpdateData("UPDATE tblRenreFen SET  [ClockOut] = '" & dOut.ToString & "'  WHERE PlaceHolder = " & dr(0).ToString)
        ' Both values, written as text, come back as Date values equal to the originals, seconds
        ' included.
        Assert.Equal(New Object() {dIn, dOut}, data.FillDataTable("SELECT ClockIn, ClockOut FROM tblRenreFen").Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub CalcTimeRoundsThroughTheTableAndSplitsDaysHoursMinutes()
        Dim calc As New csCalcTime
        ' Rounds to the nearest 5 minutes: 22:07:10 becomes 22:05:00 and 01:12:40 becomes
        ' 01:15:00. From 22:05 on the 14th to 22:05 on the 15th is 1 day, then 3 hours 10 minutes
        ' more to 01:15 on the 16th, giving "1D 3H 10M".
        calc.RoundID = 2 ' 5 minutes
        calc.DateIn = New Date(2026, 12, 14, 22, 7, 10)
        calc.DateOut = New Date(2026, 12, 16, 1, 12, 40)
        calc.CalcAll()
        Assert.Equal(New Date(2026, 12, 14, 22, 5, 0), calc.DateIn)
        Assert.Equal(New Date(2026, 12, 16, 1, 15, 0), calc.DateOut)
        Assert.Equal("1D 3H 10M", calc.DaysHours)
    End Sub

    <Fact>
    Public Sub DeActivatedEmployeesAreListedUntilReActivated()
        ' The two new rows are expected to take EmpID 972 and 973, the numbers after the seed's
        ' 971, which the updates below name. Bo reports to 971, and Di is a supervisor with no
        ' SupervisorID.
        data.UpdateData("INSERT INTO tblEmpEmployees (CompanyID, SupervisorID, IsSup, Firstname, Lastname, Active) VALUES (1, 971, 0, 'Bo', 'Cole', True)")
        data.UpdateData("INSERT INTO tblEmpEmployees (CompanyID, IsSup, Firstname, Lastname, Active) VALUES (1, 1, 'Di', 'Ames', True)")
        data.UpdateData(" UPDATE [tblEmpEmployees]" & vbTab & "SET [Active] = False WHERE EmpID = 972")
        data.UpdateData(" UPDATE [tblEmpEmployees]" & vbTab & "SET [Active] = False WHERE EmpID = 973")
        Dim emp As New csEmployee
        Dim dt As DataTable = emp.LoadDeActivatedEmployee(1)
        ' The fifth column holds the supervisor as "Last, First", or DBNull when there is no
        ' SupervisorID. The last column gives the role from IsSup.
        Assert.Equal({972L, "Bo", "Cole", DBNull.Value, "Boss, Ann", "Employee"}, dt.Rows(0).ItemArray)
        Assert.Equal({973L, "Di", "Ames", DBNull.Value, DBNull.Value, "Supervisor"}, dt.Rows(1).ItemArray)
        Assert.Equal(2, dt.Rows.Count)

        emp.ReActivateEmployee(972)
        ' Re-activating 972 takes it off the list, leaving only 973.
        Assert.Equal({973L}, emp.LoadDeActivatedEmployee(1).Rows.Cast(Of DataRow)().Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub AdministrationOpensOnlyForASupervisorsEmailAndPassword()
        ' Bo has a matching password but IsSup 0, so the last assert shows that a password alone
        ' does not open administration.
        data.UpdateData("INSERT INTO tblEmpEmployees (CompanyID, IsSup, EmailAddr, EmpPassword, Active) VALUES (1, 0, 'bo@shop.com', 'pw', True)")
        Dim company As New csCompany
        Assert.True(company.ActivateAdministration(1, "ann@shop.com", "pw"))
        Assert.False(company.ActivateAdministration(1, "ann@shop.com", "PW2"))
        Assert.False(company.ActivateAdministration(1, "bo@shop.com", "pw"))
    End Sub

    ' frmEditTimes' list of punches between two days, here across a month and a year end. The
    ' punches before the range would fall inside it if the dates compared as US text.
    <Fact>
    Public Sub BetweenAcrossAMonthEndFindsThePunchesOfThoseDays()
        ' The 2/2 punch lies past the upper bound and must also be left out.
        For Each d As Date In {#10/15/2026 9:00:00 AM#, #12/31/2026 9:00:00 AM#, #1/31/2027 11:00:00 PM#, #2/1/2027 9:00:00 AM#, #2/2/2027 9:00:00 AM#}
            Punch(971, d, d.AddHours(2))
        Next
        ' The bounds are one second after midnight on Jan 31 and 23:59:59 on Feb 1. They are built
        ' by replacing text in ToString, so they depend on the culture writing midnight as
        ' "12:00:00 AM". Between includes both ends, so 11 PM on Jan 31 and 9 AM on Feb 1 fall
        ' inside.
        Dim sFrom As String = New Date(2027, 1, 31).ToString.Replace("12:00:00 AM", "12:00:01 AM")
        Dim sTo As String = New Date(2027, 2, 1).ToString.Replace("12:00:00 AM", "11:59:59 PM")
        Dim dt As DataTable = data.FillDataTable("SELECT tblRenreFen.PlaceHolder, " &
            "Format(ClockIn, ""Short Date"") as TransDateIn, Format(ClockIn, ""Medium Time"") as [Clocked In] FROM tblEmpEmployees " &
            "	INNER JOIN 	tblRenreFen ON tblEmpEmployees.EmpID = tblRenreFen.EmpID WHERE tblRenreFen.ClockIn " &
            "	Between #" & sFrom & "# And #" & sTo & "#	and 	tblEmpEmployees.Active = True  ORDER BY tblRenreFen.EmpID, tblRenreFen.Clockin")
        ' "Medium Time" gives a two-digit hour with no seconds, such as "09:00 AM".
        Assert.Equal({"1/31/2027 11:00 PM", "2/1/2027 09:00 AM"}, dt.Rows.Cast(Of DataRow)().Select(Function(r) r(1) & " " & r(2)))
    End Sub

End Class
