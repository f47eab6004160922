''' <summary>
''' Lists the company's deactivated employees and lets the user bring one back. Load fills the grid
''' through csEmployee. Re-activate sends the selected row's hidden first cell as the employee's ID,
''' then refreshes the main window's list and this one. GlobalForm keeps one shared instance and
''' rebuilds it when it is missing or disposed.
''' </summary>
Public Class frmReActivateEmployee

    Private Shared m_GlobalForm As frmReActivateEmployee
    Public Shared Property GlobalForm() As frmReActivateEmployee
        Get
            If m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed Then
                m_GlobalForm = New frmReActivateEmployee
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal Value As frmReActivateEmployee)
            m_GlobalForm = Value
        End Set
    End Property

    Private Sub frmReActivateEmployee_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillList()
    End Sub

    ''' <summary>
    ''' Rebinds the grid from a new query each time; it runs at load and after each reactivation.
    ''' </summary>
    Private Sub FillList()
        Dim c As New csEmployee
        lstEmployees.DataSource = c.LoadDeActivatedEmployee(frmMain.GlobalForm.CompanyID)
    End Sub

    Private Sub cmdReActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReActivate.Click
        Dim c As New csEmployee
        ' With no row selected, nothing is sent. Single-row selection, set in InitializeLayout,
        ' makes Rows(0) the one chosen row.
        If lstEmployees.Selected.Rows.Count = 0 Then
            MessageBox.Show("Please click on an employee first.")
            Exit Sub
        End If
        c.ReActivateEmployee(CLng(lstEmployees.Selected.Rows(0).Cells(0).Text))
        'The main list shows the employee again.
        frmMain.GlobalForm.FillIt()
        FillList()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        GlobalForm = Nothing
        Me.Close()
    End Sub

    Private Sub lstEmployees_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles lstEmployees.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        ' Column 0 holds the ID that Re-activate reads; it is hidden but must stay first.
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.AutoFitColumns = True
    End Sub

End Class
