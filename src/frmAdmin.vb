''' <summary>
''' Asks for a user name and password; OK copies both into the main window's sUserName and
''' sPassword, and Cancel leaves them untouched. GlobalForm hands out one shared instance and builds
''' a new one when there is none or the last was disposed.
''' </summary>
Public Class frmAdmin

    Private Shared m_GlobalForm As frmAdmin
    Public Shared Property GlobalForm() As frmAdmin
        Get
            If m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed Then
                m_GlobalForm = New frmAdmin
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal Value As frmAdmin)
            m_GlobalForm = Value
        End Set
    End Property

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        'The main window checks these against a supervisor (ActivateAdmin).
        frmMain.GlobalForm.sUserName = txtUserName.Text
        frmMain.GlobalForm.sPassword = txtPassword.Text
        ' Clearing the shared instance before closing makes the next GlobalForm read build a
        ' fresh, empty dialog.
        GlobalForm = Nothing
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        GlobalForm = Nothing
        Me.Close()
    End Sub

End Class
