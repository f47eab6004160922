<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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
        Me.npSystemOptions = New PureComponents.NicePanel.NicePanel
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.optOTNone = New System.Windows.Forms.RadioButton
        Me.optOTA = New System.Windows.Forms.RadioButton
        Me.optOTB = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboBeginDay = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboBeginHour = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboBeginMinute = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboBeginAMPM = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cboRounding = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.optUseList = New System.Windows.Forms.RadioButton
        Me.optUseUsername = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.optUserManualYes = New System.Windows.Forms.RadioButton
        Me.optUserManualNo = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.optUserModifyYes = New System.Windows.Forms.RadioButton
        Me.optUserModifyNo = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.optPasswordYes = New System.Windows.Forms.RadioButton
        Me.optPasswordNo = New System.Windows.Forms.RadioButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdSaveExit = New Infragistics.Win.Misc.UltraButton
        Me.npSystemOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'npSystemOptions
        '
        Me.npSystemOptions.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.Image = My.Resources.Resources.control_panel
        Me.npSystemOptions.HeaderImage = HeaderImage1
        Me.npSystemOptions.HeaderText = "System Options"
        Me.npSystemOptions.FooterText = ""
        Me.npSystemOptions.Name = "npSystemOptions"
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(8, 45)
        Me.GroupBox9.Size = New System.Drawing.Size(600, 50)
        Me.GroupBox9.Text = "Basic Company Information"
        Me.GroupBox9.Name = "GroupBox9"
        Me.npSystemOptions.Controls.Add(Me.GroupBox9)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 21)
        Me.Label9.AutoSize = True
        Me.Label9.Text = "Company Name:"
        Me.Label9.Name = "Label9"
        Me.GroupBox9.Controls.Add(Me.Label9)
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Location = New System.Drawing.Point(120, 18)
        Me.txtCompanyName.Size = New System.Drawing.Size(300, 20)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.GroupBox9.Controls.Add(Me.txtCompanyName)
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(8, 100)
        Me.GroupBox5.Size = New System.Drawing.Size(600, 128)
        Me.GroupBox5.Text = "Employee Overtime Settings "
        Me.GroupBox5.Name = "GroupBox5"
        Me.npSystemOptions.Controls.Add(Me.GroupBox5)
        '
        'optOTNone
        '
        Me.optOTNone.Location = New System.Drawing.Point(8, 18)
        Me.optOTNone.Size = New System.Drawing.Size(580, 20)
        Me.optOTNone.Text = "NONE: Do not calculate overtime"
        Me.optOTNone.Name = "optOTNone"
        Me.GroupBox5.Controls.Add(Me.optOTNone)
        '
        'optOTA
        '
        Me.optOTA.Location = New System.Drawing.Point(8, 38)
        Me.optOTA.Size = New System.Drawing.Size(580, 20)
        Me.optOTA.Text = "OPTION A: Enable 1.5x Pay for time over 40 hours in a work week"
        Me.optOTA.Name = "optOTA"
        Me.GroupBox5.Controls.Add(Me.optOTA)
        '
        'optOTB
        '
        Me.optOTB.Location = New System.Drawing.Point(8, 58)
        Me.optOTB.Size = New System.Drawing.Size(580, 32)
        Me.optOTB.Text = "OPTION B: Enable 1.5x pay over 8 hours daily, 2x pay over 12 hours daily. 1.5x pay over 40 hours weekly. 7th consecutive day overtime at 1.5x pay."
        Me.optOTB.Name = "optOTB"
        Me.GroupBox5.Controls.Add(Me.optOTB)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 100)
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Work Week Begins:"
        Me.Label1.Name = "Label1"
        Me.GroupBox5.Controls.Add(Me.Label1)
        '
        'cboBeginDay
        '
        Me.cboBeginDay.Location = New System.Drawing.Point(130, 97)
        Me.cboBeginDay.Size = New System.Drawing.Size(110, 21)
        Me.cboBeginDay.Name = "cboBeginDay"
        Me.GroupBox5.Controls.Add(Me.cboBeginDay)
        '
        'cboBeginHour
        '
        Me.cboBeginHour.Location = New System.Drawing.Point(250, 97)
        Me.cboBeginHour.Size = New System.Drawing.Size(50, 21)
        Me.cboBeginHour.Name = "cboBeginHour"
        Me.GroupBox5.Controls.Add(Me.cboBeginHour)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(302, 100)
        Me.Label4.AutoSize = True
        Me.Label4.Text = ":"
        Me.Label4.Name = "Label4"
        Me.GroupBox5.Controls.Add(Me.Label4)
        '
        'cboBeginMinute
        '
        Me.cboBeginMinute.Location = New System.Drawing.Point(312, 97)
        Me.cboBeginMinute.Size = New System.Drawing.Size(50, 21)
        Me.cboBeginMinute.Name = "cboBeginMinute"
        Me.GroupBox5.Controls.Add(Me.cboBeginMinute)
        '
        'cboBeginAMPM
        '
        Me.cboBeginAMPM.Location = New System.Drawing.Point(370, 97)
        Me.cboBeginAMPM.Size = New System.Drawing.Size(50, 21)
        Me.cboBeginAMPM.Name = "cboBeginAMPM"
        Me.GroupBox5.Controls.Add(Me.cboBeginAMPM)
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(8, 233)
        Me.GroupBox4.Size = New System.Drawing.Size(295, 50)
        Me.GroupBox4.Text = "Round to nearest time interval? "
        Me.GroupBox4.Name = "GroupBox4"
        Me.npSystemOptions.Controls.Add(Me.GroupBox4)
        '
        'cboRounding
        '
        Me.cboRounding.Location = New System.Drawing.Point(8, 19)
        Me.cboRounding.Size = New System.Drawing.Size(150, 21)
        Me.cboRounding.Name = "cboRounding"
        Me.GroupBox4.Controls.Add(Me.cboRounding)
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(313, 233)
        Me.GroupBox10.Size = New System.Drawing.Size(295, 50)
        Me.GroupBox10.Text = "Use Employee List or Username Entry?"
        Me.GroupBox10.Name = "GroupBox10"
        Me.npSystemOptions.Controls.Add(Me.GroupBox10)
        '
        'optUseList
        '
        Me.optUseList.Location = New System.Drawing.Point(8, 20)
        Me.optUseList.Size = New System.Drawing.Size(140, 20)
        Me.optUseList.Text = "Use Employee List"
        Me.optUseList.Name = "optUseList"
        Me.GroupBox10.Controls.Add(Me.optUseList)
        '
        'optUseUsername
        '
        Me.optUseUsername.Location = New System.Drawing.Point(150, 20)
        Me.optUseUsername.Size = New System.Drawing.Size(130, 20)
        Me.optUseUsername.Text = "Use Username"
        Me.optUseUsername.Name = "optUseUsername"
        Me.GroupBox10.Controls.Add(Me.optUseUsername)
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 288)
        Me.GroupBox1.Size = New System.Drawing.Size(295, 50)
        Me.GroupBox1.Text = "Allow users to input their time manually? "
        Me.GroupBox1.Name = "GroupBox1"
        Me.npSystemOptions.Controls.Add(Me.GroupBox1)
        '
        'optUserManualYes
        '
        Me.optUserManualYes.Location = New System.Drawing.Point(8, 20)
        Me.optUserManualYes.Size = New System.Drawing.Size(60, 20)
        Me.optUserManualYes.Text = "Yes"
        Me.optUserManualYes.Name = "optUserManualYes"
        Me.GroupBox1.Controls.Add(Me.optUserManualYes)
        '
        'optUserManualNo
        '
        Me.optUserManualNo.Location = New System.Drawing.Point(80, 20)
        Me.optUserManualNo.Size = New System.Drawing.Size(60, 20)
        Me.optUserManualNo.Text = "No"
        Me.optUserManualNo.Name = "optUserManualNo"
        Me.GroupBox1.Controls.Add(Me.optUserManualNo)
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(313, 288)
        Me.GroupBox2.Size = New System.Drawing.Size(295, 50)
        Me.GroupBox2.Text = "Allow users to modify their own recorded time? "
        Me.GroupBox2.Name = "GroupBox2"
        Me.npSystemOptions.Controls.Add(Me.GroupBox2)
        '
        'optUserModifyYes
        '
        Me.optUserModifyYes.Location = New System.Drawing.Point(8, 20)
        Me.optUserModifyYes.Size = New System.Drawing.Size(60, 20)
        Me.optUserModifyYes.Text = "Yes"
        Me.optUserModifyYes.Name = "optUserModifyYes"
        Me.GroupBox2.Controls.Add(Me.optUserModifyYes)
        '
        'optUserModifyNo
        '
        Me.optUserModifyNo.Location = New System.Drawing.Point(80, 20)
        Me.optUserModifyNo.Size = New System.Drawing.Size(60, 20)
        Me.optUserModifyNo.Text = "No"
        Me.optUserModifyNo.Name = "optUserModifyNo"
        Me.GroupBox2.Controls.Add(Me.optUserModifyNo)
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(8, 343)
        Me.GroupBox8.Size = New System.Drawing.Size(600, 50)
        Me.GroupBox8.Text = "Require Employees to enter their Password when clocking in and out?"
        Me.GroupBox8.Name = "GroupBox8"
        Me.npSystemOptions.Controls.Add(Me.GroupBox8)
        '
        'optPasswordYes
        '
        Me.optPasswordYes.Location = New System.Drawing.Point(8, 20)
        Me.optPasswordYes.Size = New System.Drawing.Size(60, 20)
        Me.optPasswordYes.Text = "Yes"
        Me.optPasswordYes.Name = "optPasswordYes"
        Me.GroupBox8.Controls.Add(Me.optPasswordYes)
        '
        'optPasswordNo
        '
        Me.optPasswordNo.Location = New System.Drawing.Point(80, 20)
        Me.optPasswordNo.Size = New System.Drawing.Size(60, 20)
        Me.optPasswordNo.Text = "No"
        Me.optPasswordNo.Name = "optPasswordNo"
        Me.GroupBox8.Controls.Add(Me.optPasswordNo)
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.Silver
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmdCancel.Location = New System.Drawing.Point(8, 400)
        Me.cmdCancel.Size = New System.Drawing.Size(137, 49)
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.Name = "cmdCancel"
        Me.npSystemOptions.Controls.Add(Me.cmdCancel)
        '
        'cmdSaveExit
        '
        Me.cmdSaveExit.BackColor = System.Drawing.Color.Silver
        Me.cmdSaveExit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cmdSaveExit.Location = New System.Drawing.Point(471, 400)
        Me.cmdSaveExit.Size = New System.Drawing.Size(137, 49)
        Me.cmdSaveExit.Text = "Save and Exit"
        Me.cmdSaveExit.Name = "cmdSaveExit"
        Me.npSystemOptions.Controls.Add(Me.cmdSaveExit)
        '
        'frmOptions
        '
        Me.ClientSize = New System.Drawing.Size(616, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.npSystemOptions)
        Me.Name = "frmOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Options"
        Me.npSystemOptions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npSystemOptions As PureComponents.NicePanel.NicePanel
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents optOTNone As System.Windows.Forms.RadioButton
    Friend WithEvents optOTA As System.Windows.Forms.RadioButton
    Friend WithEvents optOTB As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboBeginDay As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboBeginHour As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboBeginMinute As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboBeginAMPM As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cboRounding As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents optUseList As System.Windows.Forms.RadioButton
    Friend WithEvents optUseUsername As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optUserManualYes As System.Windows.Forms.RadioButton
    Friend WithEvents optUserManualNo As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents optUserModifyYes As System.Windows.Forms.RadioButton
    Friend WithEvents optUserModifyNo As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents optPasswordYes As System.Windows.Forms.RadioButton
    Friend WithEvents optPasswordNo As System.Windows.Forms.RadioButton
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdSaveExit As Infragistics.Win.Misc.UltraButton
End Class
