<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdmin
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
        Me.npAdminPass = New PureComponents.NicePanel.NicePanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtUserName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdOK = New Infragistics.Win.Misc.UltraButton
        Me.npAdminPass.SuspendLayout()
        Me.SuspendLayout()
        '
        'npAdminPass
        '
        Me.npAdminPass.Controls.Add(Me.Label1)
        Me.npAdminPass.Controls.Add(Me.txtUserName)
        Me.npAdminPass.Controls.Add(Me.Label2)
        Me.npAdminPass.Controls.Add(Me.txtPassword)
        Me.npAdminPass.Controls.Add(Me.cmdCancel)
        Me.npAdminPass.Controls.Add(Me.cmdOK)
        Me.npAdminPass.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.Image = My.Resources.Resources.lock
        Me.npAdminPass.HeaderImage = HeaderImage1
        Me.npAdminPass.HeaderText = "Activate Administration"
        Me.npAdminPass.FooterText = ""
        Me.npAdminPass.Name = "npAdminPass"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(12, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Email Address / Username"
        '
        'txtUserName
        '
        Me.txtUserName.Font = New System.Drawing.Font("Arial", 13.5!)
        Me.txtUserName.Location = New System.Drawing.Point(12, 77)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(321, 28)
        Me.txtUserName.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(12, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Password"
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Arial", 13.5!)
        Me.txtPassword.Location = New System.Drawing.Point(12, 146)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = "#"c
        Me.txtPassword.Size = New System.Drawing.Size(321, 28)
        Me.txtPassword.TabIndex = 1
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Silver
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmdCancel.Location = New System.Drawing.Point(12, 193)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(115, 49)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Cancel"
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.Silver
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmdOK.Location = New System.Drawing.Point(218, 193)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(115, 49)
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "OK"
        '
        'frmAdmin
        '
        Me.ClientSize = New System.Drawing.Size(351, 273)
        Me.ControlBox = False
        Me.Controls.Add(Me.npAdminPass)
        Me.Name = "frmAdmin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activate Administration"
        Me.npAdminPass.ResumeLayout(False)
        Me.npAdminPass.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npAdminPass As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdOK As Infragistics.Win.Misc.UltraButton
End Class
