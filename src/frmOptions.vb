''' <summary>
''' Edits the company's settings. Load reads the company row through csCompany, fills the five
''' combos from csCompany's lists and sets each control from its column. Save &amp; Exit writes
''' every setting back in one UPDATE and also passes the list and PIN choices to the main window.
''' SelectRow connects the two halves by choosing a combo row from the text in one of its cells:
''' cell 0 holds the shown value for the day, hour, minute and AM/PM combos, and cell 1 holds the
''' rounding number. GlobalForm keeps one shared instance and rebuilds it when it is missing or
''' disposed.
''' </summary>
Public Class frmOptions

    Private Shared m_GlobalForm As frmOptions
    Public Shared Property GlobalForm() As frmOptions
        Get
            If m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed Then
                m_GlobalForm = New frmOptions
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal Value As frmOptions)
            m_GlobalForm = Value
        End Set
    End Property

    Private Sub frmOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objCompany As New csCompany()
        ' Only the first row of the company's data is used, and an empty result throws here.
        Dim drInfo As DataRow = objCompany.LoadCompanyInfo(frmMain.GlobalForm.CompanyID).Rows(0)
        ' The week's start is stored as a date-time; only its hour, minute and AM/PM parts are
        ' used below.
        Dim dBegin As Date = CDate(drInfo("WkBeginTime"))

        Me.cboBeginAMPM.DataSource = objCompany.LoadAMPM()
        Me.cboBeginDay.DataSource = objCompany.LoadDays()
        Me.cboRounding.DataSource = objCompany.LoadRounding
        Me.cboBeginMinute.DataSource = objCompany.LoadMinutes
        Me.cboBeginHour.DataSource = objCompany.LoadHours

        'The settings as account set-up (frmCreateAccount) writes them.
        txtCompanyName.Text = drInfo("CompanyName").ToString
        ' OTOption values 0, 1 and 2 each check one of the three overtime buttons; any other value
        ' leaves all three unchecked.
        optOTNone.Checked = (drInfo("OTOption").ToString = "0")
        optOTA.Checked = (drInfo("OTOption").ToString = "1")
        optOTB.Checked = (drInfo("OTOption").ToString = "2")
        SelectRow(cboRounding, 1, drInfo("PRounding").ToString)
        optUserManualYes.Checked = CBool(drInfo("UserManual"))
        optUserManualNo.Checked = Not optUserManualYes.Checked
        optUserModifyYes.Checked = CBool(drInfo("UserModify"))
        optUserModifyNo.Checked = Not optUserModifyYes.Checked
        SelectRow(cboBeginDay, 0, drInfo("WkBeginDay").ToString)
        ' For a start of 14:05 under an en-US culture, these give "02", "05" and "PM", so the
        ' combo rows must hold texts in this form to match.
        SelectRow(cboBeginHour, 0, Format(dBegin, "hh"))
        SelectRow(cboBeginMinute, 0, Format(dBegin, "mm"))
        SelectRow(cboBeginAMPM, 0, Format(dBegin, "tt"))
        optUseList.Checked = (drInfo("ScreenOpt").ToString = "1")
        optUseUsername.Checked = Not optUseList.Checked
        optPasswordYes.Checked = (drInfo("PinCode").ToString = "1")
        optPasswordNo.Checked = Not optPasswordYes.Checked
    End Sub

    Private Sub SelectRow(ByVal cbo As Infragistics.Win.UltraWinGrid.UltraCombo, ByVal iCell As Integer, ByVal sValue As String)
        Dim i As Integer
        ' The first row is selected up front, so when no row matches, the combo still ends up on
        ' its first row.
        cbo.Rows(0).Selected = True
        For i = 0 To cbo.Rows.Count - 1
            ' The comparison is on the displayed text and is exact; the first matching row wins.
            If cbo.Rows(i).Cells(iCell).Text = sValue Then
                cbo.Rows(i).Selected = True
                Exit For
            End If
        Next
    End Sub

    Private Sub cmdSaveExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveExit.Click
        Dim objCompany As New csCompany()

        ' An empty company name stops the save and puts the cursor back in the name box.
        If Me.txtCompanyName.Text = "" Then
            MessageBox.Show("Please enter your company name.")
            Me.txtCompanyName.Select()
            Exit Sub
        End If

        ' Overtime is saved as 2, 1 or 0 (B is checked before A), and the day is saved as the
        ' combo's shown text. The start time is rebuilt from the three combos: "02", "05" and "PM"
        ' give CDate("02:05 PM"), a time of 14:05.
        objCompany.UpdateCompany("UPDATE tblEmpCompanies SET CompanyName = ?, OTOption = ?, PRounding = ?" & _
            ", UserManual = ?, UserModify = ?, WkBeginDay = ?, WkBeginTime = ?, ScreenOpt = ?, PinCode = ?", _
            txtCompanyName.Text, IIf(optOTB.Checked, 2, IIf(optOTA.Checked, 1, 0)), _
            CInt(cboRounding.SelectedRow.Cells(1).Text), _
            IIf(optUserManualYes.Checked, 1, 0), IIf(optUserModifyYes.Checked, 1, 0), _
            cboBeginDay.Text, _
            CDate(cboBeginHour.SelectedRow.Cells(0).Text & ":" & cboBeginMinute.SelectedRow.Cells(0).Text _
                  & " " & cboBeginAMPM.SelectedRow.Cells(0).Text), _
            IIf(optUseList.Checked, 1, 0), IIf(optPasswordYes.Checked, 1, 0))
        ' The main window gets the new list and PIN choices here as well as through the database.
        frmMain.GlobalForm.UseList = optUseList.Checked
        frmMain.GlobalForm.UsePin = optPasswordYes.Checked

        GlobalForm = Nothing
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        GlobalForm = Nothing
        Me.Close()
    End Sub

End Class
