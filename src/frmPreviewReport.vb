''' <summary>
''' The preview window of the payroll reports: its viewer shows the report's document, which fills
''' when the report is run after the window opens.
''' </summary>
Friend Class frmPreviewReport
    Inherits System.Windows.Forms.Form

    Public Sub New(ByVal doc As DataDynamics.ActiveReports.Document.Document, ByVal owner As Form)
        MyBase.New()
        InitializeComponent()
        Me.Owner = owner
        arvPreview.Document = doc
    End Sub

End Class
