''' <summary>
''' Takes the text typed in txtSSN and, on OK, stores it in the main window's sSSN; Cancel leaves
''' that field unchanged. GlobalForm keeps one shared instance and rebuilds it when it is missing or
''' disposed.
''' </summary>
Public Class frmSSN

    Private Shared m_GlobalForm As frmSSN
    Public Shared Property GlobalForm() As frmSSN
        Get
            If m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed Then
                m_GlobalForm = New frmSSN
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal Value As frmSSN)
            m_GlobalForm = Value
        End Set
    End Property

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        'Whose hours frmEmpCheck shows.
        frmMain.GlobalForm.sSSN = txtSSN.Text
        GlobalForm = Nothing
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        GlobalForm = Nothing
        Me.Close()
    End Sub

End Class
