<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReActivateEmployee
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
        Me.npReActivate = New PureComponents.NicePanel.NicePanel
        Me.lstEmployees = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdReActivate = New Infragistics.Win.Misc.UltraButton
        Me.npReActivate.SuspendLayout()
        CType(Me.lstEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'npReActivate
        '
        Me.npReActivate.Controls.Add(Me.lstEmployees)
        Me.npReActivate.Controls.Add(Me.Panel2)
        Me.npReActivate.Controls.Add(Me.Panel1)
        Me.npReActivate.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.Image = My.Resources.Resources.Folder_users_2
        Me.npReActivate.HeaderImage = HeaderImage1
        Me.npReActivate.HeaderText = "Re-Activate Employees"
        Me.npReActivate.FooterText = "Select an employee and click Re-Activate."
        Me.npReActivate.Name = "npReActivate"
        '
        'lstEmployees
        '
        Me.lstEmployees.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstEmployees.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.lstEmployees.Name = "lstEmployees"
        Me.lstEmployees.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(520, 41)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Controls.Add(Me.cmdReActivate)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(520, 81)
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Silver
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmdCancel.Location = New System.Drawing.Point(12, 6)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(137, 49)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "Finished"
        '
        'cmdReActivate
        '
        Me.cmdReActivate.BackColor = System.Drawing.Color.Silver
        Me.cmdReActivate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmdReActivate.Location = New System.Drawing.Point(371, 6)
        Me.cmdReActivate.Name = "cmdReActivate"
        Me.cmdReActivate.Size = New System.Drawing.Size(137, 49)
        Me.cmdReActivate.TabIndex = 1
        Me.cmdReActivate.Text = "Re-Activate"
        '
        'frmReActivateEmployee
        '
        Me.ClientSize = New System.Drawing.Size(520, 360)
        Me.ControlBox = False
        Me.Controls.Add(Me.npReActivate)
        Me.Name = "frmReActivateEmployee"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Re-Activate Employees"
        Me.npReActivate.ResumeLayout(False)
        CType(Me.lstEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npReActivate As PureComponents.NicePanel.NicePanel
    Friend WithEvents lstEmployees As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdReActivate As Infragistics.Win.Misc.UltraButton
End Class
