<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreateAccount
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCreateAccount))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtEmployeeLast = New System.Windows.Forms.TextBox
        Me.txtEmployeeFirst = New System.Windows.Forms.TextBox
        Me.lblEmployee_3 = New System.Windows.Forms.Label
        Me.lblEmployee_1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtPassconfirm = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtAdminPassword = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtEmailAddress = New System.Windows.Forms.TextBox
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.optPasswordNo = New System.Windows.Forms.RadioButton
        Me.optPasswordYes = New System.Windows.Forms.RadioButton
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.optUseUsername = New System.Windows.Forms.RadioButton
        Me.optUseList = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cboBeginAMPM = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboBeginMinute = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboBeginHour = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboBeginDay = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.optOTB = New System.Windows.Forms.RadioButton
        Me.optOTA = New System.Windows.Forms.RadioButton
        Me.optOTNone = New System.Windows.Forms.RadioButton
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cboRounding = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.optSupAccountCodesNo = New System.Windows.Forms.RadioButton
        Me.optSupAccountCodesYes = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.optUserModifyNo = New System.Windows.Forms.RadioButton
        Me.optUserModifyYes = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.optUserManualNo = New System.Windows.Forms.RadioButton
        Me.optUserManualYes = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdSaveExit = New Infragistics.Win.Misc.UltraButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.npSystemOptions = New PureComponents.NicePanel.NicePanel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.UltraTabPageControl3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.cboBeginAMPM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBeginMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBeginHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBeginDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.cboRounding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.npSystemOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox9)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(2, 22)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(616, 350)
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label13)
        Me.GroupBox9.Controls.Add(Me.txtEmployeeLast)
        Me.GroupBox9.Controls.Add(Me.txtEmployeeFirst)
        Me.GroupBox9.Controls.Add(Me.lblEmployee_3)
        Me.GroupBox9.Controls.Add(Me.lblEmployee_1)
        Me.GroupBox9.Controls.Add(Me.Label12)
        Me.GroupBox9.Controls.Add(Me.txtPassconfirm)
        Me.GroupBox9.Controls.Add(Me.Label11)
        Me.GroupBox9.Controls.Add(Me.txtAdminPassword)
        Me.GroupBox9.Controls.Add(Me.Label10)
        Me.GroupBox9.Controls.Add(Me.Label9)
        Me.GroupBox9.Controls.Add(Me.txtEmailAddress)
        Me.GroupBox9.Controls.Add(Me.txtCompanyName)
        Me.GroupBox9.Location = New System.Drawing.Point(10, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(596, 213)
        Me.GroupBox9.TabIndex = 49
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Basic Company Information"
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(377, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(218, 183)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = resources.GetString("Label13.Text")
        '
        'txtEmployeeLast
        '
        Me.txtEmployeeLast.AcceptsReturn = True
        Me.txtEmployeeLast.BackColor = System.Drawing.SystemColors.Window
        Me.txtEmployeeLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeeLast.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEmployeeLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeeLast.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmployeeLast.Location = New System.Drawing.Point(173, 82)
        Me.txtEmployeeLast.MaxLength = 0
        Me.txtEmployeeLast.Name = "txtEmployeeLast"
        Me.txtEmployeeLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmployeeLast.Size = New System.Drawing.Size(198, 22)
        Me.txtEmployeeLast.TabIndex = 2
        Me.txtEmployeeLast.Text = "Employee"
        '
        'txtEmployeeFirst
        '
        Me.txtEmployeeFirst.AcceptsReturn = True
        Me.txtEmployeeFirst.BackColor = System.Drawing.SystemColors.Window
        Me.txtEmployeeFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmployeeFirst.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEmployeeFirst.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeeFirst.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmployeeFirst.Location = New System.Drawing.Point(173, 54)
        Me.txtEmployeeFirst.MaxLength = 0
        Me.txtEmployeeFirst.Name = "txtEmployeeFirst"
        Me.txtEmployeeFirst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmployeeFirst.Size = New System.Drawing.Size(198, 22)
        Me.txtEmployeeFirst.TabIndex = 1
        Me.txtEmployeeFirst.Text = "Joe "
        '
        'lblEmployee_3
        '
        Me.lblEmployee_3.BackColor = System.Drawing.Color.Transparent
        Me.lblEmployee_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEmployee_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmployee_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEmployee_3.Location = New System.Drawing.Point(7, 85)
        Me.lblEmployee_3.Name = "lblEmployee_3"
        Me.lblEmployee_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEmployee_3.Size = New System.Drawing.Size(152, 17)
        Me.lblEmployee_3.TabIndex = 74
        Me.lblEmployee_3.Text = "Contact Last Name"
        '
        'lblEmployee_1
        '
        Me.lblEmployee_1.BackColor = System.Drawing.Color.Transparent
        Me.lblEmployee_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEmployee_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmployee_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEmployee_1.Location = New System.Drawing.Point(7, 57)
        Me.lblEmployee_1.Name = "lblEmployee_1"
        Me.lblEmployee_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEmployee_1.Size = New System.Drawing.Size(152, 17)
        Me.lblEmployee_1.TabIndex = 73
        Me.lblEmployee_1.Text = "Contact First Name"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(7, 173)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(116, 15)
        Me.Label12.TabIndex = 55
        Me.Label12.Text = "Confirm Password:"
        '
        'txtPassconfirm
        '
        Me.txtPassconfirm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPassconfirm.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassconfirm.Location = New System.Drawing.Point(172, 169)
        Me.txtPassconfirm.Name = "txtPassconfirm"
        Me.txtPassconfirm.Size = New System.Drawing.Size(198, 23)
        Me.txtPassconfirm.TabIndex = 5
        Me.txtPassconfirm.PasswordChar = "#"c
        Me.txtPassconfirm.Text = ""
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(7, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(107, 15)
        Me.Label11.TabIndex = 53
        Me.Label11.Text = "Admin Password:"
        '
        'txtAdminPassword
        '
        Me.txtAdminPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdminPassword.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdminPassword.Location = New System.Drawing.Point(172, 140)
        Me.txtAdminPassword.Name = "txtAdminPassword"
        Me.txtAdminPassword.Size = New System.Drawing.Size(198, 23)
        Me.txtAdminPassword.TabIndex = 4
        Me.txtAdminPassword.PasswordChar = "#"c
        Me.txtAdminPassword.Text = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(7, 114)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 15)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "Email Address / Username:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(7, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(99, 15)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "Company Name:"
        '
        'txtEmailAddress
        '
        Me.txtEmailAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmailAddress.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailAddress.Location = New System.Drawing.Point(172, 110)
        Me.txtEmailAddress.Name = "txtEmailAddress"
        Me.txtEmailAddress.Size = New System.Drawing.Size(198, 23)
        Me.txtEmailAddress.TabIndex = 3
        Me.txtEmailAddress.Text = "renrefen"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyName.Location = New System.Drawing.Point(173, 26)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(198, 23)
        Me.txtCompanyName.TabIndex = 0
        Me.txtCompanyName.Text = "RenreFen"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox8)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox10)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox5)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(616, 350)
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.optPasswordNo)
        Me.GroupBox8.Controls.Add(Me.optPasswordYes)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(9, 108)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(597, 62)
        Me.GroupBox8.TabIndex = 43
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Require Employees to enter there Password when clocking in and out? (Client Setting Only)"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(534, 28)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Select NO if you do not want your supervisors to be able to access and/or modify the project listing or accounting codes. "
        '
        'optPasswordNo
        '
        Me.optPasswordNo.AutoSize = True
        Me.optPasswordNo.Checked = True
        Me.optPasswordNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPasswordNo.Location = New System.Drawing.Point(546, 38)
        Me.optPasswordNo.Name = "optPasswordNo"
        Me.optPasswordNo.Size = New System.Drawing.Size(39, 18)
        Me.optPasswordNo.TabIndex = 14
        Me.optPasswordNo.TabStop = True
        Me.optPasswordNo.Text = "No"
        Me.optPasswordNo.UseVisualStyleBackColor = True
        '
        'optPasswordYes
        '
        Me.optPasswordYes.AutoSize = True
        Me.optPasswordYes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPasswordYes.Location = New System.Drawing.Point(546, 14)
        Me.optPasswordYes.Name = "optPasswordYes"
        Me.optPasswordYes.Size = New System.Drawing.Size(46, 18)
        Me.optPasswordYes.TabIndex = 13
        Me.optPasswordYes.Text = "Yes"
        Me.optPasswordYes.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label16)
        Me.GroupBox10.Controls.Add(Me.optUseUsername)
        Me.GroupBox10.Controls.Add(Me.optUseList)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(9, 3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(597, 99)
        Me.GroupBox10.TabIndex = 42
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Use Employee List or Username Entry? (Client Setting Only)"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(445, 80)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = resources.GetString("Label16.Text")
        '
        'optUseUsername
        '
        Me.optUseUsername.AutoSize = True
        Me.optUseUsername.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optUseUsername.Location = New System.Drawing.Point(457, 38)
        Me.optUseUsername.Name = "optUseUsername"
        Me.optUseUsername.Size = New System.Drawing.Size(106, 18)
        Me.optUseUsername.TabIndex = 14
        Me.optUseUsername.Text = "Use Username"
        Me.optUseUsername.UseVisualStyleBackColor = True
        '
        'optUseList
        '
        Me.optUseList.AutoSize = True
        Me.optUseList.Checked = True
        Me.optUseList.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optUseList.Location = New System.Drawing.Point(457, 14)
        Me.optUseList.Name = "optUseList"
        Me.optUseList.Size = New System.Drawing.Size(127, 18)
        Me.optUseList.TabIndex = 13
        Me.optUseList.TabStop = True
        Me.optUseList.Text = "Use Employee List"
        Me.optUseList.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cboBeginAMPM)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.cboBeginMinute)
        Me.GroupBox5.Controls.Add(Me.cboBeginHour)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.cboBeginDay)
        Me.GroupBox5.Controls.Add(Me.optOTB)
        Me.GroupBox5.Controls.Add(Me.optOTA)
        Me.GroupBox5.Controls.Add(Me.optOTNone)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(9, 176)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(597, 156)
        Me.GroupBox5.TabIndex = 37
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Employee Overtime Settings "
        '
        'cboBeginAMPM
        '
        Me.cboBeginAMPM.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboBeginAMPM.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance1.BackColor = System.Drawing.Color.White
        Me.cboBeginAMPM.DisplayLayout.Appearance = Appearance1
        UltraGridBand1.AddButtonCaption = "DummyBand 1"
        Me.cboBeginAMPM.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cboBeginAMPM.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboBeginAMPM.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboBeginAMPM.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.cboBeginAMPM.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Me.cboBeginAMPM.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboBeginAMPM.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance3.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboBeginAMPM.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.cboBeginAMPM.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance4.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboBeginAMPM.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboBeginAMPM.DisplayLayout.Override.SelectedRowAppearance = Appearance5
        Me.cboBeginAMPM.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboBeginAMPM.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboBeginAMPM.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboBeginAMPM.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboBeginAMPM.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboBeginAMPM.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboBeginAMPM.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboBeginAMPM.DisplayMember = ""
        Me.cboBeginAMPM.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboBeginAMPM.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBeginAMPM.Location = New System.Drawing.Point(310, 131)
        Me.cboBeginAMPM.Name = "cboBeginAMPM"
        Me.cboBeginAMPM.Size = New System.Drawing.Size(72, 19)
        Me.cboBeginAMPM.TabIndex = 6
        Me.cboBeginAMPM.ValueMember = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(212, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 22)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = ":"
        '
        'cboBeginMinute
        '
        Me.cboBeginMinute.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboBeginMinute.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance6.BackColor = System.Drawing.Color.White
        Me.cboBeginMinute.DisplayLayout.Appearance = Appearance6
        UltraGridBand2.AddButtonCaption = "DummyBand 1"
        Me.cboBeginMinute.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.cboBeginMinute.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboBeginMinute.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboBeginMinute.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Me.cboBeginMinute.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Me.cboBeginMinute.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboBeginMinute.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance8.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColor = System.Drawing.Color.White
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboBeginMinute.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.cboBeginMinute.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance9.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboBeginMinute.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboBeginMinute.DisplayLayout.Override.SelectedRowAppearance = Appearance10
        Me.cboBeginMinute.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboBeginMinute.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboBeginMinute.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboBeginMinute.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboBeginMinute.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboBeginMinute.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboBeginMinute.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboBeginMinute.DisplayMember = ""
        Me.cboBeginMinute.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboBeginMinute.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBeginMinute.Location = New System.Drawing.Point(232, 131)
        Me.cboBeginMinute.Name = "cboBeginMinute"
        Me.cboBeginMinute.Size = New System.Drawing.Size(72, 19)
        Me.cboBeginMinute.TabIndex = 5
        Me.cboBeginMinute.ValueMember = ""
        '
        'cboBeginHour
        '
        Me.cboBeginHour.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboBeginHour.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance11.BackColor = System.Drawing.Color.White
        Me.cboBeginHour.DisplayLayout.Appearance = Appearance11
        UltraGridBand3.AddButtonCaption = "DummyBand 1"
        Me.cboBeginHour.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.cboBeginHour.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboBeginHour.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboBeginHour.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.Color.Transparent
        Me.cboBeginHour.DisplayLayout.Override.CardAreaAppearance = Appearance12
        Me.cboBeginHour.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboBeginHour.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance13.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Arial"
        Appearance13.FontData.SizeInPoints = 10.0!
        Appearance13.ForeColor = System.Drawing.Color.White
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboBeginHour.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.cboBeginHour.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance14.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboBeginHour.DisplayLayout.Override.RowSelectorAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance15.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboBeginHour.DisplayLayout.Override.SelectedRowAppearance = Appearance15
        Me.cboBeginHour.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboBeginHour.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboBeginHour.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboBeginHour.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboBeginHour.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboBeginHour.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboBeginHour.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboBeginHour.DisplayMember = ""
        Me.cboBeginHour.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboBeginHour.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBeginHour.Location = New System.Drawing.Point(142, 131)
        Me.cboBeginHour.Name = "cboBeginHour"
        Me.cboBeginHour.Size = New System.Drawing.Size(67, 19)
        Me.cboBeginHour.TabIndex = 4
        Me.cboBeginHour.ValueMember = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 106)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Work Week Begins:"
        '
        'cboBeginDay
        '
        Me.cboBeginDay.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboBeginDay.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance16.BackColor = System.Drawing.Color.White
        Me.cboBeginDay.DisplayLayout.Appearance = Appearance16
        UltraGridBand4.AddButtonCaption = "DummyBand 1"
        Me.cboBeginDay.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.cboBeginDay.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboBeginDay.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboBeginDay.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Me.cboBeginDay.DisplayLayout.Override.CardAreaAppearance = Appearance17
        Me.cboBeginDay.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboBeginDay.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance18.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance18.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Arial"
        Appearance18.FontData.SizeInPoints = 10.0!
        Appearance18.ForeColor = System.Drawing.Color.White
        Appearance18.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboBeginDay.DisplayLayout.Override.HeaderAppearance = Appearance18
        Me.cboBeginDay.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance19.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance19.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboBeginDay.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboBeginDay.DisplayLayout.Override.SelectedRowAppearance = Appearance20
        Me.cboBeginDay.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboBeginDay.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboBeginDay.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboBeginDay.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboBeginDay.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboBeginDay.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboBeginDay.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboBeginDay.DisplayMember = ""
        Me.cboBeginDay.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboBeginDay.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBeginDay.Location = New System.Drawing.Point(9, 131)
        Me.cboBeginDay.Name = "cboBeginDay"
        Me.cboBeginDay.Size = New System.Drawing.Size(127, 19)
        Me.cboBeginDay.TabIndex = 3
        Me.cboBeginDay.ValueMember = ""
        '
        'optOTB
        '
        Me.optOTB.Checked = True
        Me.optOTB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optOTB.Location = New System.Drawing.Point(9, 67)
        Me.optOTB.Name = "optOTB"
        Me.optOTB.Size = New System.Drawing.Size(581, 36)
        Me.optOTB.TabIndex = 2
        Me.optOTB.TabStop = True
        Me.optOTB.Text = "OPTION B: Enable 1.5x pay over 8 hours daily, 2x pay over 12 hours daily. 1.5x pay over 40 hours weekly. 7th consecutive day overtime at 1.5x pay."
        Me.optOTB.UseVisualStyleBackColor = True
        '
        'optOTA
        '
        Me.optOTA.AutoSize = True
        Me.optOTA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optOTA.Location = New System.Drawing.Point(9, 43)
        Me.optOTA.Name = "optOTA"
        Me.optOTA.Size = New System.Drawing.Size(344, 18)
        Me.optOTA.TabIndex = 1
        Me.optOTA.Text = "OPTION A: Enable 1.5x Pay for time over 40 hours in a work week"
        Me.optOTA.UseVisualStyleBackColor = True
        '
        'optOTNone
        '
        Me.optOTNone.AutoSize = True
        Me.optOTNone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optOTNone.Location = New System.Drawing.Point(9, 19)
        Me.optOTNone.Name = "optOTNone"
        Me.optOTNone.Size = New System.Drawing.Size(180, 18)
        Me.optOTNone.TabIndex = 0
        Me.optOTNone.Text = "NONE: Do not calculate overtime"
        Me.optOTNone.UseVisualStyleBackColor = True
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox4)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox3)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl2.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(616, 350)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cboRounding)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(10, 225)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(596, 63)
        Me.GroupBox4.TabIndex = 31
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Round to nearest time interval? "
        '
        'cboRounding
        '
        Me.cboRounding.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboRounding.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance21.BackColor = System.Drawing.Color.White
        Me.cboRounding.DisplayLayout.Appearance = Appearance21
        UltraGridBand5.AddButtonCaption = "DummyBand 1"
        Me.cboRounding.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.cboRounding.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboRounding.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboRounding.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance22.BackColor = System.Drawing.Color.Transparent
        Me.cboRounding.DisplayLayout.Override.CardAreaAppearance = Appearance22
        Me.cboRounding.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboRounding.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance23.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance23.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance23.FontData.BoldAsString = "True"
        Appearance23.FontData.Name = "Arial"
        Appearance23.FontData.SizeInPoints = 10.0!
        Appearance23.ForeColor = System.Drawing.Color.White
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboRounding.DisplayLayout.Override.HeaderAppearance = Appearance23
        Me.cboRounding.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance24.BackColor = System.Drawing.Color.FromArgb(89, 135, 214)
        Appearance24.BackColor2 = System.Drawing.Color.FromArgb(7, 59, 150)
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboRounding.DisplayLayout.Override.RowSelectorAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance25.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboRounding.DisplayLayout.Override.SelectedRowAppearance = Appearance25
        Me.cboRounding.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboRounding.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboRounding.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboRounding.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboRounding.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboRounding.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboRounding.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboRounding.DisplayMember = ""
        Me.cboRounding.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboRounding.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRounding.Location = New System.Drawing.Point(463, 16)
        Me.cboRounding.Name = "cboRounding"
        Me.cboRounding.Size = New System.Drawing.Size(127, 19)
        Me.cboRounding.TabIndex = 0
        Me.cboRounding.ValueMember = ""
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(454, 42)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.optSupAccountCodesNo)
        Me.GroupBox3.Controls.Add(Me.optSupAccountCodesYes)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(10, 157)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(597, 62)
        Me.GroupBox3.TabIndex = 29
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Allow supervisors to modify accounting codes? "
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(534, 28)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Select NO if you do not want your supervisors to be able to access and/or modify the project listing or accounting codes. "
        '
        'optSupAccountCodesNo
        '
        Me.optSupAccountCodesNo.AutoSize = True
        Me.optSupAccountCodesNo.Checked = True
        Me.optSupAccountCodesNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSupAccountCodesNo.Location = New System.Drawing.Point(546, 38)
        Me.optSupAccountCodesNo.Name = "optSupAccountCodesNo"
        Me.optSupAccountCodesNo.Size = New System.Drawing.Size(39, 18)
        Me.optSupAccountCodesNo.TabIndex = 1
        Me.optSupAccountCodesNo.TabStop = True
        Me.optSupAccountCodesNo.Text = "No"
        Me.optSupAccountCodesNo.UseVisualStyleBackColor = True
        '
        'optSupAccountCodesYes
        '
        Me.optSupAccountCodesYes.AutoSize = True
        Me.optSupAccountCodesYes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSupAccountCodesYes.Location = New System.Drawing.Point(546, 14)
        Me.optSupAccountCodesYes.Name = "optSupAccountCodesYes"
        Me.optSupAccountCodesYes.Size = New System.Drawing.Size(46, 18)
        Me.optSupAccountCodesYes.TabIndex = 0
        Me.optSupAccountCodesYes.Text = "Yes"
        Me.optSupAccountCodesYes.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.optUserModifyNo)
        Me.GroupBox2.Controls.Add(Me.optUserModifyYes)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(10, 74)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(598, 77)
        Me.GroupBox2.TabIndex = 28
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Allow users to modify their own recorded time? "
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(534, 65)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'optUserModifyNo
        '
        Me.optUserModifyNo.AutoSize = True
        Me.optUserModifyNo.Checked = True
        Me.optUserModifyNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optUserModifyNo.Location = New System.Drawing.Point(546, 38)
        Me.optUserModifyNo.Name = "optUserModifyNo"
        Me.optUserModifyNo.Size = New System.Drawing.Size(39, 18)
        Me.optUserModifyNo.TabIndex = 1
        Me.optUserModifyNo.TabStop = True
        Me.optUserModifyNo.Text = "No"
        Me.optUserModifyNo.UseVisualStyleBackColor = True
        '
        'optUserModifyYes
        '
        Me.optUserModifyYes.AutoSize = True
        Me.optUserModifyYes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optUserModifyYes.Location = New System.Drawing.Point(546, 14)
        Me.optUserModifyYes.Name = "optUserModifyYes"
        Me.optUserModifyYes.Size = New System.Drawing.Size(46, 18)
        Me.optUserModifyYes.TabIndex = 0
        Me.optUserModifyYes.Text = "Yes"
        Me.optUserModifyYes.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.optUserManualNo)
        Me.GroupBox1.Controls.Add(Me.optUserManualYes)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(598, 65)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Allow users to input their time manually? "
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(534, 42)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'optUserManualNo
        '
        Me.optUserManualNo.AutoSize = True
        Me.optUserManualNo.Checked = True
        Me.optUserManualNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optUserManualNo.Location = New System.Drawing.Point(546, 40)
        Me.optUserManualNo.Name = "optUserManualNo"
        Me.optUserManualNo.Size = New System.Drawing.Size(39, 18)
        Me.optUserManualNo.TabIndex = 1
        Me.optUserManualNo.TabStop = True
        Me.optUserManualNo.Text = "No"
        Me.optUserManualNo.UseVisualStyleBackColor = True
        '
        'optUserManualYes
        '
        Me.optUserManualYes.AutoSize = True
        Me.optUserManualYes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optUserManualYes.Location = New System.Drawing.Point(546, 16)
        Me.optUserManualYes.Name = "optUserManualYes"
        Me.optUserManualYes.Size = New System.Drawing.Size(46, 18)
        Me.optUserManualYes.TabIndex = 0
        Me.optUserManualYes.Text = "Yes"
        Me.optUserManualYes.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.UltraTabControl1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 43)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(620, 374)
        Me.Panel3.TabIndex = 2
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Appearance26.BackColor = System.Drawing.Color.White
        Me.UltraTabControl1.SelectedTabAppearance = Appearance26
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(620, 374)
        Me.UltraTabControl1.Style = CType(4, Infragistics.Win.UltraWinTabControl.UltraTabControlStyle)
        Me.UltraTabControl1.TabIndex = 1
        Me.UltraTabControl1.TabLayoutStyle = CType(2, Infragistics.Win.UltraWinTabs.TabLayoutStyle)
        UltraTab1.TabPage = Me.UltraTabPageControl3
        UltraTab1.Text = "Company Information"
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "System Options and Settings"
        UltraTab3.TabPage = Me.UltraTabPageControl2
        UltraTab3.Text = "System Options and Settings Cont."
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(616, 350)
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(614, 378)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Controls.Add(Me.cmdSaveExit)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 417)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(620, 81)
        Me.Panel2.TabIndex = 1
        '
        'cmdCancel
        '
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        Me.cmdCancel.Appearance = Appearance27
        Me.cmdCancel.BackColor = System.Drawing.Color.Silver
        Me.cmdCancel.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdCancel.Location = New System.Drawing.Point(12, 6)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(159, 49)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "Cancel"
        '
        'cmdSaveExit
        '
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        Me.cmdSaveExit.Appearance = Appearance28
        Me.cmdSaveExit.BackColor = System.Drawing.Color.Silver
        Me.cmdSaveExit.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.cmdSaveExit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveExit.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdSaveExit.Location = New System.Drawing.Point(449, 6)
        Me.cmdSaveExit.Name = "cmdSaveExit"
        Me.cmdSaveExit.Size = New System.Drawing.Size(159, 49)
        Me.cmdSaveExit.TabIndex = 0
        Me.cmdSaveExit.Text = "Save and Exit"
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(620, 43)
        Me.Panel1.TabIndex = 0
        '
        'npSystemOptions
        '
        Me.npSystemOptions.BackColor = System.Drawing.Color.Transparent
        Me.npSystemOptions.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
        ContainerImage1.Transparency = 50
        Me.npSystemOptions.ContainerImage = ContainerImage1
        Me.npSystemOptions.ContextMenuButton = False
        Me.npSystemOptions.Controls.Add(Me.Panel3)
        Me.npSystemOptions.Controls.Add(Me.Panel2)
        Me.npSystemOptions.Controls.Add(Me.Panel1)
        Me.npSystemOptions.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.npSystemOptions.FooterImage = HeaderImage1
        Me.npSystemOptions.FooterText = ""
        Me.npSystemOptions.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = My.Resources.Resources.control_panel
        Me.npSystemOptions.HeaderImage = HeaderImage2
        Me.npSystemOptions.HeaderText = "RenreFen Desktop Edition Setup"
        Me.npSystemOptions.IsExpanded = True
        Me.npSystemOptions.Location = New System.Drawing.Point(0, 0)
        Me.npSystemOptions.Name = "npSystemOptions"
        Me.npSystemOptions.OriginalFooterVisible = True
        Me.npSystemOptions.OriginalHeight = 0
        Me.npSystemOptions.Resizable = False
        Me.npSystemOptions.Size = New System.Drawing.Size(620, 498)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(255, 255, 255)
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Squared
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npSystemOptions.Style = PanelStyle1
        Me.npSystemOptions.TabIndex = 17
        '
        'frmCreateAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 498)
        Me.ControlBox = False
        Me.Controls.Add(Me.npSystemOptions)
        Me.Name = "frmCreateAccount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RenreFen Desktop Edition Setup"
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.cboBeginAMPM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBeginMinute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBeginHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBeginDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.cboRounding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.npSystemOptions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdSaveExit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents npSystemOptions As PureComponents.NicePanel.NicePanel
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cboBeginAMPM As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboBeginMinute As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboBeginHour As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboBeginDay As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents optOTB As System.Windows.Forms.RadioButton
    Friend WithEvents optOTA As System.Windows.Forms.RadioButton
    Friend WithEvents optOTNone As System.Windows.Forms.RadioButton
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cboRounding As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents optSupAccountCodesNo As System.Windows.Forms.RadioButton
    Friend WithEvents optSupAccountCodesYes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents optUserModifyNo As System.Windows.Forms.RadioButton
    Friend WithEvents optUserModifyYes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents optUserManualNo As System.Windows.Forms.RadioButton
    Friend WithEvents optUserManualYes As System.Windows.Forms.RadioButton
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Public WithEvents txtEmployeeLast As System.Windows.Forms.TextBox
    Public WithEvents txtEmployeeFirst As System.Windows.Forms.TextBox
    Public WithEvents lblEmployee_3 As System.Windows.Forms.Label
    Public WithEvents lblEmployee_1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtPassconfirm As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtAdminPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtEmailAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents optPasswordNo As System.Windows.Forms.RadioButton
    Friend WithEvents optPasswordYes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents optUseUsername As System.Windows.Forms.RadioButton
    Friend WithEvents optUseList As System.Windows.Forms.RadioButton
End Class
