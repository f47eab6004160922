<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPin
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
        Me.npPin = New PureComponents.NicePanel.NicePanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPin = New System.Windows.Forms.TextBox
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdOK = New Infragistics.Win.Misc.UltraButton
        Me.npPin.SuspendLayout()
        Me.SuspendLayout()
        '
        'npPin
        '
        Me.npPin.Controls.Add(Me.Label1)
        Me.npPin.Controls.Add(Me.txtPin)
        Me.npPin.Controls.Add(Me.cmdCancel)
        Me.npPin.Controls.Add(Me.cmdOK)
        Me.npPin.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.Image = My.Resources.Resources.lock
        Me.npPin.HeaderImage = HeaderImage1
        Me.npPin.HeaderText = "Employee PIN"
        Me.npPin.FooterText = ""
        Me.npPin.Name = "npPin"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.5!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(12, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Please enter your PIN"
        '
        'txtPin
        '
        Me.txtPin.Font = New System.Drawing.Font("Arial", 13.5!)
        Me.txtPin.Location = New System.Drawing.Point(12, 77)
        Me.txtPin.Name = "txtPin"
        Me.txtPin.PasswordChar = "#"c
        Me.txtPin.Size = New System.Drawing.Size(321, 28)
        Me.txtPin.TabIndex = 0
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Silver
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmdCancel.Location = New System.Drawing.Point(12, 124)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(115, 49)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "Cancel"
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.Silver
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmdOK.Location = New System.Drawing.Point(218, 124)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(115, 49)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "OK"
        '
        'frmPin
        '
        Me.ClientSize = New System.Drawing.Size(351, 200)
        Me.ControlBox = False
        Me.Controls.Add(Me.npPin)
        Me.Name = "frmPin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Employee PIN"
        Me.npPin.ResumeLayout(False)
        Me.npPin.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npPin As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtPin As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdOK As Infragistics.Win.Misc.UltraButton
End Class
