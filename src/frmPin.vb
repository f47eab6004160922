''' <summary>
''' Asks for a PIN. OK puts the typed text in the main window's sPin, and Cancel sets sPin to an
''' empty string, which clears any PIN left from before. GlobalForm keeps one shared instance and
''' rebuilds it when it is missing or disposed.
''' </summary>
Public Class frmPin

    Private Shared m_GlobalForm As frmPin
    Public Shared Property GlobalForm() As frmPin
        Get
            If m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed Then
                m_GlobalForm = New frmPin
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal Value As frmPin)
            m_GlobalForm = Value
        End Set
    End Property

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        'The main window checks it against the employee's password (CheckEmpPassword).
        frmMain.GlobalForm.sPin = txtPin.Text
        GlobalForm = Nothing
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        frmMain.GlobalForm.sPin = ""
        GlobalForm = Nothing
        Me.Close()
    End Sub

End Class
