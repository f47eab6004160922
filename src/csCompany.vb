''' <summary>
''' Supplies fixed lookup tables for form lists and runs queries against the company and employee
''' tables through csData. The Load functions build small DataTables in code with no database
''' access. LoadCompanyInfo, ActivateAdministration and GetCompanyName read through
''' csData.FillDataTable, and UpdateCompany passes its SQL and values straight to csData.UpdateData.
''' DateDue and UserMessage are plain stored values.
''' </summary>
Public Class csCompany
  Private dDateDue As Date
  Private sUserMessage As String = ""
#Region "-- Public Properties --"
  Public Property DateDue() As Date
    Get
      Return Me.dDateDue
    End Get
    Set(ByVal Value As Date)
      Me.dDateDue = Value
    End Set
  End Property
  Public Property UserMessage() As String
    Get
      Return Me.sUserMessage
    End Get
    Set(ByVal Value As String)
      Me.sUserMessage = Value
    End Set
  End Property
#End Region

#Region "-- Company Public Functions --"
  Public Function LoadAMPM() As DataTable
    Dim dtAMPM As New DataTable("AMPM")
    dtAMPM.Columns.Add("AM/PM")
    dtAMPM.Rows.Add(New Object() {"AM"})
    dtAMPM.Rows.Add(New Object() {"PM"})
    Return dtAMPM
  End Function
  ''' <summary>
  ''' Row 0 is Sunday and row 6 is Saturday.
  ''' </summary>
  Public Function LoadDays() As DataTable
    Dim dtDays As New DataTable("Days")
    dtDays.Columns.Add("Day")
    dtDays.Rows.Add(New Object() {"Sunday"})
    dtDays.Rows.Add(New Object() {"Monday"})
    dtDays.Rows.Add(New Object() {"Tuesday"})
    dtDays.Rows.Add(New Object() {"Wednesday"})
    dtDays.Rows.Add(New Object() {"Thursday"})
    dtDays.Rows.Add(New Object() {"Friday"})
    dtDays.Rows.Add(New Object() {"Saturday"})
    Return dtDays
  End Function
  ''' <summary>
  ''' Produces 60 rows, "00" to "59"; values under 10 get a leading zero so every entry is two
  ''' characters.
  ''' </summary>
  Public Function LoadMinutes() As DataTable
    Dim dtMinutes As New DataTable("Minutes")
    Dim i As Integer = 0
    dtMinutes.Columns.Add("Minute")
    For i = 0 To 59
      If i <= 9 Then
        dtMinutes.Rows.Add(New Object() {"0" + i.ToString})
      Else
        dtMinutes.Rows.Add(New Object() {i.ToString})
      End If
    Next
    Return dtMinutes
  End Function
  ''' <summary>
  ''' Produces 13 rows, "00" through "12", padded the same way as LoadMinutes.
  ''' </summary>
  Public Function LoadHours() As DataTable
    Dim dtMinutes As New DataTable("Hours")
    Dim i As Integer = 0
    dtMinutes.Columns.Add("Hour")
    For i = 0 To 12
      If i <= 9 Then
        dtMinutes.Rows.Add(New Object() {"0" + i.ToString})
      Else
        dtMinutes.Rows.Add(New Object() {i.ToString})
      End If
    Next
    Return dtMinutes
  End Function
  ''' <summary>
  ''' The ID column holds, as strings, the same codes that csCalcTime.ReturnRoundingDesc decodes and
  ''' csCalcTime.RoundID uses.
  ''' </summary>
  Public Function LoadRounding() As DataTable
    Dim dtRounding As New DataTable("Rounding")
    dtRounding.Columns.Add("Rounding")
    dtRounding.Columns.Add("ID")
    dtRounding.Rows.Add(New Object() {"None", "0"})
    dtRounding.Rows.Add(New Object() {"3 Min", "1"})
    dtRounding.Rows.Add(New Object() {"5 Min", "2"})
    dtRounding.Rows.Add(New Object() {"6 Min", "3"})
    dtRounding.Rows.Add(New Object() {"10 Min", "4"})
    dtRounding.Rows.Add(New Object() {"12 Min", "5"})
    dtRounding.Rows.Add(New Object() {"15 Min", "6"})
    Return dtRounding
  End Function
  Public Function LoadCompanyInfo(ByVal lCompID As Long) As DataTable
    Dim conData As New csData
    Dim dtInfo As DataTable
    Dim sSQL As String = ""
    dtInfo = New DataTable("CompanyInfo")
    sSQL = "SELECT [CompanyID] "
    sSQL += "      ,[PrimaryEmpID]"
    sSQL += "      ,[CompanyName]"
    sSQL += "      ,[ContactFirst]"
    sSQL += "      ,[ContactLast]"
    sSQL += "      ,[ContactTitle]"
    sSQL += "      ,[Slogan]"
    sSQL += "      ,[Street]"
    sSQL += "      ,[Street2]"
    sSQL += "      ,[Suite]"
    sSQL += "      ,[City]"
    sSQL += "      ,[State]"
    sSQL += "      ,[PostalCode]"
    sSQL += "      ,[Country]"
    sSQL += "      ,[TimeZone]"
    sSQL += "      ,[OfficePhone]"
    sSQL += "      ,[FaxPhone]"
    sSQL += "      ,[FedTaxID]"
    sSQL += "      ,[OTOption]"
    sSQL += "      ,[AutoLunch]"
    sSQL += "      ,[PRounding]"
    sSQL += "      ,[DisFormat]"
    sSQL += "      ,[MatchIP]"
    sSQL += "      ,[IsCust]"
    sSQL += "      ,[UserManual]"
    sSQL += "      ,[UserModify]"
    sSQL += "      ,[SupAccountCodes]"
    sSQL += "      ,[WkBeginDay]"
    sSQL += "      ,[WkBeginTime]"
    sSQL += "      ,[ClockOutEmail]"
    sSQL += "      ,[DemStart]"
    sSQL += "      ,[DemEnd]"
    sSQL += "      ,[ScreenOpt]"
    sSQL += "      ,[PinCode]"
    sSQL += "  FROM [tblEmpCompanies]"

    ' The returned table is whatever csData.FillDataTable yields for this query, with one column
    ' per field listed above.
    dtInfo = conData.FillDataTable(sSQL)
    Return dtInfo
  End Function
  ''' <summary>
  ''' sData and the ParamArray values go unchanged to csData.UpdateData, and its Boolean result is
  ''' returned as is.
  ''' </summary>
  Public Function UpdateCompany(ByVal sData As String, ByVal ParamArray aValues() As Object) As Boolean
    Dim conData As New csData
    Return conData.UpdateData(sData, aValues)
  End Function
  Public Function ActivateAdministration(ByVal lCompID As Long, ByVal sUserName As String, ByVal sPassword As String) As Boolean
    Dim conData As New csData
    Dim dtChk As New DataTable("Administration")
    Dim drChk As DataRow = Nothing
    ' Counts supervisor employees whose email and password both match. Each single quote in the
    ' inputs is doubled so it stays inside its SQL string literal, and the tabs only separate
    ' keywords.
    dtChk = conData.FillDataTable("SELECT Count(EmpID) " & vbTab & "FROM tblEmpEmployees " & vbTab & "Where" & vbTab & "[IsSup] = True " & vbTab & vbTab & vbTab & _
                                  "and [EmailAddr] = '" & sUserName.Replace("'", "''") & "' " & vbTab & vbTab & vbTab & _
                                  "and [EmpPassword] =  '" & sPassword.Replace("'", "''") & "'")
    If dtChk Is Nothing Then Return False
    ' Row 0 is read directly because a COUNT query returns a single row; any count other than "0"
    ' means at least one match and grants access.
    drChk = dtChk.Rows(0)
    If drChk(0).ToString <> "0" Then
      Return True
    Else
      Return False
    End If

  End Function
  Public Function GetCompanyName(ByVal lCompID As Long) As String
    Dim conData As New csData
    Dim dtCN As New DataTable("Administration")
    Dim drCN As DataRow = Nothing
    dtCN = conData.FillDataTable("Select CompanyName From tblEmpCompanies ")
    ' Any failure reading the first row, including an empty or Nothing table, is caught and
    ' reported as "NOT" instead of an exception.
    Try
      drCN = dtCN.Rows(0)
      Return drCN(0).ToString
    Catch
      Err.Clear()
      Return "NOT"
    End Try

  End Function
  ''' <summary>
  ''' Returns 0 for every input.
  ''' </summary>
  Public Function GetStatus(ByVal lCompID As Long) As Integer
    Return 0
  End Function
#End Region

End Class
