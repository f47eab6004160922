''' <summary>
''' Keeps one shared instance of the form: the GlobalForm getter builds a new form when none is
''' stored or the stored one is disposed, and Cancel clears that reference before closing the form.
''' </summary>
Public Class frmCreateActivate
    Public Shared Property GlobalForm() As frmCreateActivate
        Get
            ' A disposed form cannot be shown again, so a fresh one replaces it rather than being
            ' returned.
            If (m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed) Then
                m_GlobalForm = New frmCreateActivate
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal Value As frmCreateActivate)
            m_GlobalForm = Value
        End Set
    End Property
    Private Shared m_GlobalForm As frmCreateActivate

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ''
        ' reset the global referene to the form
        ''
        GlobalForm = Nothing

        ' The reference is cleared first, so the next GlobalForm read builds a new form.
        Me.Close()

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

    End Sub

End Class
