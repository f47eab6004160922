''' <summary>
''' Reads and updates employee records through csData. One method lists inactive employees with
''' their supervisor's name and a classification, and the other sets an employee's Active flag back
''' to True.
''' </summary>
Public Class csEmployee

    Private lEmpID As Long
    Public Property ppEmpID() As Long
        Get
            Return lEmpID
        End Get
        Set(ByVal Value As Long)
            lEmpID = Value
        End Set
    End Property


    ''' <summary>
    ''' A self-join on SupervisorID gives the supervisor as 'Lastname, FirstName', which is Null
    ''' when no supervisor row matches. The tabs only separate SQL tokens. Returns Nothing if the
    ''' query fails.
    ''' </summary>
    Public Function LoadDeActivatedEmployee(ByVal lCompID As Long) As DataTable
        Dim data As New csData
        Dim sqlstring As String = ""
        Dim dt As New DataTable("DeActivated")

        sqlstring &= "SELECT tblEmpEmployees.EmpID"
        sqlstring &= vbTab & vbTab & vbTab & ", tblEmpEmployees.Firstname"
        sqlstring &= vbTab & vbTab & vbTab & ", tblEmpEmployees.Lastname"
        sqlstring &= vbTab & vbTab & vbTab & ", tblEmpEmployees.EmployeeNumber"
        sqlstring &= vbTab & vbTab & vbTab & ", tblEmpEmployees_1.Lastname + ', ' + tblEmpEmployees_1.FirstName as Supervisor"
        sqlstring &= vbTab & vbTab & vbTab & ", iif(tblEmpEmployees.IsSup = True , 'Supervisor', 'Employee') as Classification "
        sqlstring &= vbTab & "FROM tblEmpEmployees LEFT JOIN tblEmpEmployees AS tblEmpEmployees_1 ON tblEmpEmployees.SupervisorID = tblEmpEmployees_1.EmpID "
        sqlstring &= vbTab & "Where" & vbTab & "tblEmpEmployees.Active = False "

        dt = data.FillDataTable(sqlstring)
        Return dt
    End Function


    ''' <summary>
    ''' The ID is written into the SQL as a number literal, and True is returned whatever UpdateData
    ''' reports.
    ''' </summary>
    Public Function ReActivateEmployee(ByVal lEmpID As Long) As Boolean
        Dim data As New csData
        data.UpdateData("UPDATE [tblEmpEmployees] " & vbTab & _
          "   SET [Active] = True " & vbTab & _
          " WHERE EmpID = " & lEmpID.ToString)
        Return True
    End Function
End Class
