''' <summary>
''' Shows the data file location that csData reports and lets the user pick another file through the
''' open-file dialog. The chosen file goes to csData.SetLocation, and the box then shows the
''' location csData gives back. GlobalForm keeps one shared instance and rebuilds it when it is
''' missing or disposed.
''' </summary>
Public Class frmNetSetup

    Private Shared m_GlobalForm As frmNetSetup
    Public Shared Property GlobalForm() As frmNetSetup
        Get
            If m_GlobalForm Is Nothing OrElse m_GlobalForm.IsDisposed Then
                m_GlobalForm = New frmNetSetup
            End If
            Return m_GlobalForm
        End Get
        Set(ByVal Value As frmNetSetup)
            m_GlobalForm = Value
        End Set
    End Property

    Private Sub frmNetSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim c As New csData
        txtLocation.Text = c.GetFileLocation()
    End Sub

    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        Dim c As New csData
        ' If the dialog is cancelled, the location and the box stay as they were.
        If dlgOpen.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            'Every csData made from now on opens this file.
            c.SetLocation(dlgOpen.FileName)
            ' The box is filled from csData rather than from the dialog's file name, so it shows
            ' what csData now holds.
            txtLocation.Text = c.GetFileLocation()
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        GlobalForm = Nothing
        Me.Close()
    End Sub

End Class
