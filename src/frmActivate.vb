''' <summary>
''' Hides the main form when loaded, then opens the frmCreateAccount or frmCreateActivate dialog
''' modally from its two buttons; cancelling ends the whole program.
''' </summary>
Public Class frmActivate

    Private Shared m_GlobalForm As frmActivate
    Public Shared Property GlobalForm() As frmActivate
        Get
            ' A new form is built on first access or after the old one was closed and disposed, so
            ' callers always receive a usable instance.
            If ((m_GlobalForm Is Nothing) OrElse m_GlobalForm.IsDisposed()) Then
                m_GlobalForm = New frmActivate()
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal value As frmActivate)
            m_GlobalForm = value
        End Set
    End Property


    ''' <summary>
    ''' End stops the process at once, without returning to the main form.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        End
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.renrefen.com")
    End Sub

    Private Sub frmActivate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs before this form first appears.
        frmMain.GlobalForm.Hide()
    End Sub

    Private Sub cmdCreateAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreateAccount.Click
        ' ShowDialog blocks until that dialog closes.
        frmCreateAccount.GlobalForm.ShowDialog()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        frmCreateActivate.GlobalForm.ShowDialog()
    End Sub

End Class
