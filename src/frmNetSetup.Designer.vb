<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNetSetup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Me.npNetSetup = New PureComponents.NicePanel.NicePanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtLocation = New System.Windows.Forms.TextBox
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdBrowse = New Infragistics.Win.Misc.UltraButton
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog
        Me.npNetSetup.SuspendLayout()
        Me.SuspendLayout()
        '
        'npNetSetup
        '
        Me.npNetSetup.Controls.Add(Me.Label1)
        Me.npNetSetup.Controls.Add(Me.txtLocation)
        Me.npNetSetup.Controls.Add(Me.cmdCancel)
        Me.npNetSetup.Controls.Add(Me.cmdBrowse)
        Me.npNetSetup.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.Image = My.Resources.Resources.network_neighborhood
        Me.npNetSetup.HeaderImage = HeaderImage1
        Me.npNetSetup.HeaderText = "Network Setup"
        Me.npNetSetup.FooterText = ""
        Me.npNetSetup.Name = "npNetSetup"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(12, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "RenreFen data file (renrefen.mdb)"
        '
        'txtLocation
        '
        Me.txtLocation.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.txtLocation.Location = New System.Drawing.Point(12, 77)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.ReadOnly = True
        Me.txtLocation.Size = New System.Drawing.Size(456, 23)
        Me.txtLocation.TabIndex = 0
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Silver
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmdCancel.Location = New System.Drawing.Point(12, 118)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(137, 49)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "Finished"
        '
        'cmdBrowse
        '
        Me.cmdBrowse.BackColor = System.Drawing.Color.Silver
        Me.cmdBrowse.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmdBrowse.Location = New System.Drawing.Point(331, 118)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.Size = New System.Drawing.Size(137, 49)
        Me.cmdBrowse.TabIndex = 1
        Me.cmdBrowse.Text = "Change..."
        '
        'dlgOpen
        '
        Me.dlgOpen.FileName = "renrefen.mdb"
        Me.dlgOpen.Filter = "RenreFen data file (renrefen.mdb)|renrefen.mdb"
        Me.dlgOpen.Title = "Select the RenreFen data file"
        '
        'frmNetSetup
        '
        Me.ClientSize = New System.Drawing.Size(480, 200)
        Me.ControlBox = False
        Me.Controls.Add(Me.npNetSetup)
        Me.Name = "frmNetSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Network Setup"
        Me.npNetSetup.ResumeLayout(False)
        Me.npNetSetup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npNetSetup As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdBrowse As Infragistics.Win.Misc.UltraButton
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
End Class
