' Lists, in a grid, the employees whose clock-in record has no clock-out time yet. A shared form
' instance is created lazily and reused until it is disposed. Loading the form runs the query
' through csData and binds the resulting table's default view to the grid. The grid's
' InitializeLayout handler then hides the ID column and formats the time columns.
Option Strict Off
Option Explicit On

Imports Infragistics.Win.UltraWinGrid

Friend Class frmCurrent
    Inherits System.Windows.Forms.Form
    Public Shared Property GlobalForm() As frmCurrent
        Get
            ' A disposed form is replaced, so callers never get back a form that was already
            ' closed.
            If (m_GlobalForm Is Nothing) OrElse m_GlobalForm.IsDisposed Then
                m_GlobalForm = New frmCurrent
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal Value As frmCurrent)
            m_GlobalForm = Value
        End Set
    End Property


    Private Shared m_GlobalForm As frmCurrent

    Private Sub cmdCancel_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        ' Clearing the shared instance before closing makes the next GlobalForm access build a new
        ' form.
        GlobalForm = Nothing
        Me.Close()
    End Sub

    Private Sub frmCurrent_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        FillCurrentLoggedIn()
    End Sub

    Private Sub FillCurrentLoggedIn()
        Dim csD As New csData
        Dim rsEmp As New DataTable("Employees")
        Dim strSQL As String

        ' The SELECT order fixes the grid's column indices: 0 EmpID, 1 Employee, 2 Trans Date, 3
        ' Clocked in Time.
        strSQL = "SELECT tblEmpEmployees.EmpID, tblEmpEmployees.Lastname + ', ' + tblEmpEmployees.Firstname as Employee " & _
                vbTab & vbTab & ",Format(tblRenreFen.Clockin, ""Short Date"") as [Trans Date]" & _
                vbTab & vbTab & ",Format(tblRenreFen.Clockin, ""Medium Time"") as [Clocked in Time]" & _
                vbTab & "FROM tblEmpEmployees " & _
                vbTab & vbTab & "INNER JOIN " & _
                vbTab & vbTab & "tblRenreFen ON tblEmpEmployees.EmpID = tblRenreFen.EmpID " & _
                vbTab & "Where tblRenreFen.ClockOut Is Null" & _
                vbTab & "ORDER BY tblEmpEmployees.Lastname"


        rsEmp = csD.FillDataTable(strSQL)

        lstCurrent.DataSource = rsEmp.DefaultView

    End Sub

    Private Sub lstCurrent_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles lstCurrent.InitializeLayout
        'Set up window options and format the data on the first Initialize Layout Event
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ' These indices follow the SELECT order, so reordering the query changes which column is
        ' hidden, formatted or right-aligned.
        e.Layout.Bands(0).Columns(0).Hidden = True

        e.Layout.Bands(0).Columns(3).Format = "hh:mm:ss tt"

        e.Layout.Bands(0).Columns(3).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        e.Layout.Bands(0).Columns(2).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        e.Layout.AutoFitColumns = True
    End Sub

End Class
