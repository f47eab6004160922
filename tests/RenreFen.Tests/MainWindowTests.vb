Imports System.Reflection
Imports Infragistics.Win.UltraWinGrid
Imports RenreFen

' The main window's jobs, started as the program starts on a fresh data file: account set-up first.
' frmMain is never closed here (its FormClosed ends the process); each test starts a new one.
<Collection("Program folder")>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' Unlike the other test classes, Dispose does not require Messages to be empty, because these
    ''' tests read the messages back.
    ''' </summary>
    Private ReadOnly dialogs As New Dialogs
    Private ReadOnly data As csData
    Private ReadOnly main As frmMain
    ''' <summary>
    ''' Collects what the set-up window showed; only the first test checks it.
    ''' </summary>
    Private ReadOnly setupSeen As New List(Of String)
    ''' <summary>
    ''' Captured when the test is created, so Dispose can restore it after a test switches the
    ''' thread to de-DE.
    ''' </summary>
    Private ReadOnly culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    ' Account set-up as a user does it: the password fields start empty and masked, a save without a
    ' password or with a confirmation that differs is refused, then "password" is typed in both.
    Public Sub New()
        FreshDataFile()
        ' Removed before each start, so every test's start sees the same files.
        File.Delete(Path.Combine(Application.StartupPath, "RenreFen.dll"))
        data = New csData
        ' Start calls this after Show. It pumps messages until the set-up window appears, then
        ' drives it directly from the test thread.
        main = Start(Sub()
                         WaitFor(Function() Application.OpenForms.OfType(Of frmCreateAccount).Any)
                         Dim setup As frmCreateAccount = Application.OpenForms.OfType(Of frmCreateAccount).First
                         ' The text and mask character of both boxes are joined; empty text masked
                         ' with '#' gives "##".
                         setupSeen.Add(setup.txtAdminPassword.Text & setup.txtAdminPassword.PasswordChar & setup.txtPassconfirm.Text & setup.txtPassconfirm.PasswordChar)
                         ' With no password this save is refused; the message box is answered
                         ' during the click and noted in Messages.
                         setup.cmdSaveExit.PerformClick()
                         setup.txtAdminPassword.Text = "password"
                         ' A password with an empty confirmation is refused with the mismatch
                         ' message.
                         setup.cmdSaveExit.PerformClick()
                         ' The set-up's messages are copied before the successful save, so the
                         ' first test sees exactly the two refusals.
                         setupSeen.AddRange(dialogs.Messages)
                         setup.txtPassconfirm.Text = "password"
                         ' Matching passwords save and close the set-up. The first test shows
                         ' employee 971's EmailAddr is then "renrefen", the username every later
                         ' test logs in with.
                         setup.cmdSaveExit.PerformClick()
                     End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dialogs.Dispose()
        main.Hide()
        Threading.Thread.CurrentThread.CurrentCulture = culture
    End Sub

    ' Shows a new main window as My.Application does and waits until its header names the company.
    Private Function Start(ByVal answerFirstWindow As Action) As frmMain
        ' Both are cleared so that reading GlobalForm next yields a new window rather than a
        ' previous test's, and a later start shows a fresh notice.
        frmMain.GlobalForm = Nothing
        frmAcctNotify.GlobalForm = Nothing
        Dim f As frmMain = frmMain.GlobalForm
        f.Show()
        answerFirstWindow()
        ' The header ends with the company ID only once the start has finished loading; the
        ' 30-second limit of WaitFor applies.
        WaitFor(Function() f.Visible AndAlso f.npMain.HeaderText.EndsWith("(Company ID:1)"))
        Return f
    End Function

    Private Shared Sub WaitFor(ByVal done As Func(Of Boolean))
        ' DoEvents keeps the UI thread pumping, so the Dialogs timer and the forms run while the
        ' test waits. The Assert ends a wait that never succeeds.
        Dim dEnd As Date = Now.AddSeconds(30)
        Do Until done()
            Assert.True(Now < dEnd, "timed out")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private ReadOnly Property List As UltraGrid
        Get
            ' Find searches nested controls; indexing at (0) throws if the list is not there.
            Return DirectCast(main.Controls.Find("lstEmployees", True)(0), UltraGrid)
        End Get
    End Property

    Private Function Names() As List(Of String)
        ' Cell 1 holds the display name, "Last, First " as the main list formats it.
        Return List.Rows.Select(Function(r) r.Cells(1).Text).ToList
    End Function

    ' A user's click on the employee's row of the main list.
    Private Sub ClickEmployee(ByVal sName As String)
        List.Rows.First(Function(r) r.Cells(1).Text = sName).Selected = True
        ' OnClick is protected, so it is reached by reflection; the window's click handler then
        ' reads the row selected just before.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(List, {EventArgs.Empty})
    End Sub

    Private Sub ClickItem(ByVal sText As String)
        Dim all As New List(Of Control)
        ' Add is declared first so the lambda can call itself and walk the whole control tree
        ' under ueNavigation.
        Dim add As Action(Of Control) = Nothing
        add = Sub(c)
                  all.Add(c)
                  For Each x As Control In c.Controls : add(x) : Next
              End Sub
        add(main.ueNavigation)
        ' The first button whose text matches exactly is clicked; First throws if there is none.
        DirectCast(all.First(Function(c) TypeOf c Is Button AndAlso c.Text = sText), Button).PerformClick()
    End Sub

    Private Sub ActivateAdmin(ByVal sUser As String, ByVal sPassword As String)
        ' The answer is registered before the click, because frmAdmin opens modally inside that
        ' click and is met by a timer tick.
        dialogs.Answer(Of frmAdmin)(Sub(f)
                                        f.txtUserName.Text = sUser
                                        f.txtPassword.Text = sPassword
                                        f.cmdOK.PerformClick()
                                    End Sub)
        ' The same button also turns administration off, as the options test does later.
        main.cmdShowHide.PerformClick()
    End Sub

    ' A user's username typed into the main window's box, then Enter.
    Private Sub EnterUsername(ByVal sText As String)
        main.txtEmailAddress.Text = sText
        ' Raises KeyDown with Return as Enter would, which starts clock-in or clock-out by
        ' username.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.txtEmailAddress, {New KeyEventArgs(Keys.Return)})
    End Sub

    Private Sub AnswerPin(ByVal sPin As String)
        ' Answers are stored by type name, so each call replaces the previous PIN for the next
        ' frmPin.
        dialogs.Answer(Of frmPin)(Sub(f)
                                      f.txtPin.Text = sPin
                                      f.cmdOK.PerformClick()
                                  End Sub)
    End Sub

    Private Function Scalar(ByVal sSQL As String) As String
        ' Returns the first column of the first row as text, so Count(*) compares as "0", "1" and
        ' so on.
        Return data.FillDataTable(sSQL).Rows(0)(0).ToString
    End Function

    <Fact>
    Public Sub FirstStartSetsUpTheAccountLaterStartsShowTheTrialNotice()
        ' Order: both boxes empty and masked, then the refusal for no password, then the refusal
        ' for a mismatch.
        Assert.Equal({"##", "Please select a Password.", "The Confirm Password does not match the Admin Password."}, setupSeen)
        Assert.Equal("RenreFen (Company ID:1)", main.npMain.HeaderText)
        Assert.Equal("renrefen", Scalar("SELECT EmailAddr FROM tblEmpEmployees WHERE EmpID = 971"))
        Assert.Equal({"Employee, Joe "}, Names())
        main.Hide()

        Dim sNotice As String = ""
        ' A start on the data file already set up shows frmAcctNotify instead of the set-up
        ' window; its Cancel button reads "Continue".
        dialogs.Answer(Of frmAcctNotify)(Sub(f)
                                             sNotice = f.cmdCancel.Text
                                             f.cmdCancel.PerformClick()
                                         End Sub)
        ' The lambda only waits until the notice has been answered.
        Dim later As frmMain = Start(Sub() WaitFor(Function() sNotice <> ""))
        Assert.Equal("Continue", sNotice)
        later.Hide()
    End Sub

    <Fact>
    Public Sub ClocksInAndOutFromTheListWithThePin()
        ' With UsePin on, clocking in from the list asks for the employee's password in frmPin.
        main.UsePin = True
        AnswerPin("wrong")
        ClickEmployee("Employee, Joe ")
        main.cmdClockin.PerformClick()
        Assert.Equal("The Password you entered was invalid.", dialogs.Messages.Last)
        ' A wrong PIN writes no punch.
        Assert.Equal("0", Scalar("SELECT Count(*) FROM tblRenreFen"))

        AnswerPin("password")
        ClickEmployee("Employee, Joe ")
        main.cmdClockin.PerformClick()
        Assert.StartsWith("Employee 971 was Clock In at", dialogs.Messages.Last)
        Assert.Equal("1", Scalar("SELECT Count(*) FROM tblRenreFen WHERE EmpID = 971 AND ClockOut Is Null"))

        ClickEmployee("Employee, Joe ")
        ' Once the employee is clocked in, clicking the row offers Clock Out.
        Assert.True(main.cmdClockOut.Visible)
        main.cmdClockOut.PerformClick()
        Assert.StartsWith("Employee 971 was Clock OUT at", dialogs.Messages.Last)
        Assert.Equal("1", Scalar("SELECT Count(*) FROM tblRenreFen WHERE EmpID = 971 AND ClockOut Is Not Null"))

        ' Clocked in, then clocked out at another terminal while this one still offers Clock Out.
        ClickEmployee("Employee, Joe ")
        main.cmdClockin.PerformClick()
        ClickEmployee("Employee, Joe ")
        ' Closes the open punch behind the window's back, while it still offers Clock Out.
        data.UpdateData("UPDATE tblRenreFen SET ClockOut = '" & Now.ToString & "' WHERE ClockOut Is Null")
        main.cmdClockOut.PerformClick()
        Assert.Equal("Employee 971 is not Clocked In.", dialogs.Messages.Last)
        ' The count stays 2: the window reports that the employee is not clocked in and writes
        ' nothing.
        Assert.Equal("2", Scalar("SELECT Count(*) FROM tblRenreFen WHERE EmpID = 971 AND ClockOut Is Not Null"))
    End Sub

    <Fact>
    Public Sub ClocksInAndOutByEmailAddress()
        ' Without a PIN, each Enter on a known username toggles the state: the first clocks in,
        ' the second clocks out.
        EnterUsername("nobody")
        Assert.StartsWith("The EmailAddress / Username you have typed in can not be found", dialogs.Messages.Last)
        EnterUsername("renrefen")
        Assert.StartsWith("Employee Joe  Employee was Clock In at", dialogs.Messages.Last)
        EnterUsername("renrefen")
        Assert.StartsWith("Employee Joe  Employee was Clock OUT at", dialogs.Messages.Last)
        Assert.Equal("1", Scalar("SELECT Count(*) FROM tblRenreFen WHERE EmpID = 971 AND ClockOut Is Not Null"))
    End Sub

    <Fact>
    Public Sub ClockingByUsernameChecksThatEmployeesOwnPin()
        ' Alice has her own PIN in EmpPassword, distinct from Joe's "password".
        data.UpdateData("INSERT INTO tblEmpEmployees (EmpID, CompanyID, Firstname, Lastname, EmailAddr, EmpPassword, Active) VALUES (975, 1, 'Alice', 'Young', 'alice', '4321', True)")
        main.UsePin = True
        AnswerPin("password") ' Joe's, the row the hidden list holds
        EnterUsername("alice")
        ' Joe's PIN is refused for alice, so the PIN checked is that of the employee whose
        ' username was typed.
        Assert.Equal("The Password you entered was invalid.", dialogs.Messages.Last)
        Assert.Equal("0", Scalar("SELECT Count(*) FROM tblRenreFen"))

        AnswerPin("4321")
        EnterUsername("alice")
        Assert.StartsWith("Employee Alice Young was Clock In at", dialogs.Messages.Last)
        Assert.Equal("1", Scalar("SELECT Count(*) FROM tblRenreFen WHERE EmpID = 975"))
    End Sub

    <Fact>
    Public Sub ActivateAdminNeedsASupervisorsEmailAndPassword()
        ActivateAdmin("renrefen", "wrong")
        ' On refusal the navigation pane stays hidden.
        Assert.StartsWith("The username and password you entered was not recognized as a Supervisor", dialogs.Messages.Last)
        Assert.False(main.ueNavigation.Visible)

        ActivateAdmin("renrefen", "password")
        Assert.True(main.ueNavigation.Visible)
        ' On success the same button's caption turns to de-activation.
        Assert.Equal("De-Activate Administration", main.cmdShowHide.Text)
    End Sub

    ' On a machine that writes dates day first; a pay rate that is no number is asked for again.
    <Fact>
    Public Sub AddsThenEditsAnEmployee()
        ' Under de-DE, birth date March 4 must be stored and read back as March 4, not April 3.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        ActivateAdmin("renrefen", "password")
        dialogs.Answer(Of frmEmployee)(Sub(f)
                                           f.txtEmployeeFirst.Text = "Ann"
                                           f.txtEmployeeLast.Text = "Baker"
                                           f.txtEmailAddr.Text = "ann"
                                           f.txtEmployeeAddr1.Text = "1 King's Road"
                                           f.dtBirthDate.Value = #3/4/1990#
                                           f.txtOtherRegRate.Text = "twelve"
                                           f.BeginInvoke(Sub()
                                                             f.cmdSaveExit.PerformClick()
                                                             ' The first save with "twelve" is refused with the
                                                             ' pay-rate message; the second, with "12", is saved.
                                                             f.txtOtherRegRate.Text = "12"
                                                             f.cmdSaveExit.PerformClick()
                                                         End Sub) ' its message box needs the next tick
                                       End Sub)
        ClickItem("Add Employee")
        ' Only the last two messages are compared: the refusal, then the confirmation.
        Assert.Equal({"You must enter the pay rate as a number IE 12.50.", "Employee Information has been Added."}, dialogs.Messages.Skip(dialogs.Messages.Count - 2))
        Assert.Contains("Baker, Ann", Names())
        Dim dr As DataRow = data.FillDataTable("SELECT Addr1, BirthDate, HireDate, RegRate FROM tblEmpEmployees WHERE Lastname = 'Baker'").Rows(0)
        ' The apostrophe in the address survives the save, HireDate is set to today, and RegRate
        ' reads back as Decimal 12.
        Assert.Equal({"1 King's Road", #3/4/1990#, Today, 12D}, dr.ItemArray)

        Dim sFirst As String = ""
        dialogs.Answer(Of frmEmployee)(Sub(f)
                                           ' Recording the first name shows that the edit window
                                           ' loaded the row clicked in the main list.
                                           sFirst = f.txtEmployeeFirst.Text
                                           f.txtEmployeeLast.Text = "Barker"
                                           f.BeginInvoke(New Action(AddressOf f.cmdSaveExit.PerformClick)) ' its message box needs the next tick
                                       End Sub)
        ClickEmployee("Baker, Ann")
        ClickItem("Edit Employee Info")
        Assert.Equal("Ann", sFirst)
        Assert.Equal("Employee Information has been Updated.", dialogs.Messages.Last)
        ' The list is refreshed after the edit, and "Barker" comes before "Employee".
        Assert.Equal({"Barker, Ann", "Employee, Joe "}, Names())
        ' The edit leaves the username and the birth date as they were, even under de-DE.
        Assert.Equal("ann", Scalar("SELECT EmailAddr FROM tblEmpEmployees WHERE Lastname = 'Barker'"))
        Assert.Equal(#3/4/1990#, data.FillDataTable("SELECT BirthDate FROM tblEmpEmployees WHERE Lastname = 'Barker'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DeActivatedEmployeeIsReActivatedIntoTheList()
        data.UpdateData("INSERT INTO tblEmpEmployees (CompanyID, SupervisorID, IsSup, Firstname, Lastname, Active) VALUES (1, 971, 0, 'Bo', 'Cole', True)")
        ' Reloads the main list so the row just inserted appears in it.
        main.FillIt()
        ActivateAdmin("renrefen", "password")
        ' Answers Yes to the confirmation that de-activation asks for.
        dialogs.MessageAnswer = DialogResult.Yes
        ClickEmployee("Cole, Bo")
        ClickItem("De-Activate Employee")
        Assert.DoesNotContain("Cole, Bo", Names())

        Dim sListed As String = "", iLeft As Integer = -1
        dialogs.Answer(Of frmReActivateEmployee)(Sub(f)
                                                     ' Only Bo is de-activated, and cell 1 of this list
                                                     ' holds the first name alone.
                                                     sListed = String.Join(";", f.lstEmployees.Rows.Select(Function(r) r.Cells(1).Text))
                                                     f.lstEmployees.Rows(0).Selected = True
                                                     f.cmdReActivate.PerformClick()
                                                     ' The re-activated row leaves the list, so the count
                                                     ' is 0.
                                                     iLeft = f.lstEmployees.Rows.Count
                                                     f.cmdCancel.PerformClick()
                                                 End Sub)
        ClickItem("Re-Activate Employees")
        Assert.Equal("Bo", sListed)
        Assert.Equal(0, iLeft)
        Assert.Contains("Cole, Bo", Names())
    End Sub

    <Fact>
    Public Sub SavedOptionsAreReadBack()
        ActivateAdmin("renrefen", "password")
        dialogs.Answer(Of frmOptions)(Sub(f)
                                          f.txtCompanyName.Text = "Acme"
                                          f.optOTB.Checked = True
                                          ' Row indexes are chosen by position: rounding row 2
                                          ' reads back as "5 Min", day row 1 as "Monday", and hour
                                          ' 8, minute 30, row 1 of AM/PM as "08:30 PM".
                                          f.cboRounding.Rows(2).Selected = True
                                          f.optUserManualYes.Checked = True
                                          f.cboBeginDay.Rows(1).Selected = True
                                          f.cboBeginHour.Rows(8).Selected = True
                                          f.cboBeginMinute.Rows(30).Selected = True
                                          f.cboBeginAMPM.Rows(1).Selected = True
                                          f.optUseUsername.Checked = True
                                          f.optPasswordYes.Checked = True
                                          f.cmdSaveExit.PerformClick()
                                      End Sub)
        ClickItem("System Options")

        Dim aRead As Object() = Nothing
        dialogs.Answer(Of frmOptions)(Sub(f)
                                          ' optUserModifyNo is read though never set, so True here
                                          ' is its saved or default state.
                                          aRead = {f.txtCompanyName.Text, f.optOTB.Checked, f.cboRounding.Text, f.optUserManualYes.Checked, f.optUserModifyNo.Checked,
                                                   f.cboBeginDay.Text, f.cboBeginHour.Text & ":" & f.cboBeginMinute.Text & " " & f.cboBeginAMPM.Text,
                                                   f.optUseUsername.Checked, f.optPasswordYes.Checked}
                                          f.cmdCancel.PerformClick()
                                      End Sub)
        ClickItem("System Options")
        Assert.Equal(New Object() {"Acme", True, "5 Min", True, True, "Monday", "08:30 PM", True, True}, aRead)

        ' Without a restart, de-activating shows the username screen and the next clock-in asks for the PIN.
        main.cmdShowHide.PerformClick()
        Assert.True(main.pnMainSSN.Visible)
        ' "wrong" is not the PIN of "renrefen", whose password is "password".
        AnswerPin("wrong")
        EnterUsername("renrefen")
        Assert.Equal("The Password you entered was invalid.", dialogs.Messages.Last)
        Assert.Equal("0", Scalar("SELECT Count(*) FROM tblRenreFen"))
    End Sub

    <Fact>
    Public Sub NetworkSetupPointsTheProgramAtAnotherDataFile()
        Dim sOther As String = Path.Combine(Application.StartupPath, "other", "renrefen.mdb")
        Directory.CreateDirectory(Path.GetDirectoryName(sOther))
        ' A second, unset copy of the seed file goes into a subfolder.
        File.Copy(Path.Combine(Application.StartupPath, "renrefen.seed.mdb"), sOther, True)
        ActivateAdmin("renrefen", "password")
        dialogs.Answer("DialogForm", Sub(f)
                                         ' The file dialog's name box is the combo box that allows
                                         ' typing; its Open button confirms the path.
                                         f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = sOther
                                         f.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                                     End Sub)
        Dim sShown As String = ""
        ' Browse runs only after this answer has returned, so the file dialog it opens is met by a
        ' later tick.
        dialogs.Answer(Of frmNetSetup)(Sub(f) f.BeginInvoke(Sub()
                                                                 f.cmdBrowse.PerformClick()
                                                                 sShown = f.txtLocation.Text
                                                                 f.cmdCancel.PerformClick()
                                                             End Sub))
        ClickItem("Network Setup")
        Assert.Equal(sOther, sShown)
        ' Even though Cancel was clicked, a new csCompany now reads the other copy, whose company
        ' name is empty. Once DataLocation.txt is deleted, it reads the program's own file again.
        Assert.Equal("", New csCompany().GetCompanyName(1))
        File.Delete(Path.Combine(Application.StartupPath, "DataLocation.txt"))
        Assert.Equal("RenreFen", New csCompany().GetCompanyName(1))
    End Sub

    <Fact>
    Public Sub ChecksTheHoursOfTheEmailAddressGiven()
        ' A closed punch today from 8:00 to 10:30, which is 2 hours 30 minutes.
        data.UpdateData("INSERT INTO [tblRenreFen] ([EmpID], [Clockin], [ClockOut], [TransTypeID]) VALUES (971, '" & Today.AddHours(8).ToString & "', '" & Today.AddHours(10.5).ToString & "', 0)")
        ' frmSSN asks for the username whose hours are checked.
        dialogs.Answer(Of frmSSN)(Sub(f)
                                      f.txtSSN.Text = "renrefen"
                                      f.cmdOK.PerformClick()
                                  End Sub)
        Dim sTotal As String = "", sShown As String = ""
        dialogs.Answer(Of frmEmpCheck)(Sub(f)
                                           ' Cell 8 holds each punch's total; cells 4 to 7 hold
                                           ' the in and out dates and times.
                                           sTotal = String.Join(";", f.lstEditTimes.Rows.Select(Function(r) r.Cells(8).Text))
                                           sShown = String.Join(" ", f.lstEditTimes.Rows(0).Cells.Skip(4).Take(4).Select(Function(c) c.Text))
                                           f.cmdCancel.PerformClick()
                                       End Sub)
        main.cmdCheckHrs.PerformClick()
        Assert.Equal("0D 2H 30M", sTotal)
        Assert.Equal(Today.ToString("d") & " 8:00:00 AM " & Today.ToString("d") & " 10:30:00 AM", sShown)
        ' After the check, the username it asked for is not kept on the main window.
        Assert.Equal("", main.sSSN)
    End Sub

End Class
