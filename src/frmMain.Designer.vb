<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMain
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
    Public WithEvents txtUsePin As System.Windows.Forms.TextBox
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UltraExplorerBarGroup1 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem1 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim UltraExplorerBarItem2 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem3 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem4 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem5 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem6 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem7 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem8 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarGroup2 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem9 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem10 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem11 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarGroup3 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem12 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem13 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem14 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtUsePin = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ueNavigation = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBar
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.npMain = New PureComponents.NicePanel.NicePanel
        Me.pnMainSSN = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtEmailAddress = New System.Windows.Forms.TextBox
        Me.cmdAdmin2 = New Infragistics.Win.Misc.UltraButton
        Me.cmdExit2 = New Infragistics.Win.Misc.UltraButton
        Me.cmdCheckHrs2 = New Infragistics.Win.Misc.UltraButton
        Me.lblDateTime2 = New System.Windows.Forms.Label
        Me.lblTime2 = New System.Windows.Forms.Label
        Me.pnMainList = New System.Windows.Forms.Panel
        Me.cmdExit = New Infragistics.Win.Misc.UltraButton
        Me.cmdCheckHrs = New Infragistics.Win.Misc.UltraButton
        Me.cmdClockOut = New Infragistics.Win.Misc.UltraButton
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.lstEmployees = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.cmdShowHide = New Infragistics.Win.Misc.UltraButton
        Me.cmdClockin = New Infragistics.Win.Misc.UltraButton
        Me.lblTime = New System.Windows.Forms.Label
        Me.lblDateTime = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RestoreRenreFenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitRenreFenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        CType(Me.ueNavigation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.npMain.SuspendLayout()
        Me.pnMainSSN.SuspendLayout()
        Me.pnMainList.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.lstEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtUsePin
        '
        Me.txtUsePin.AcceptsReturn = True
        Me.txtUsePin.BackColor = System.Drawing.SystemColors.Control
        Me.txtUsePin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUsePin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUsePin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsePin.ForeColor = System.Drawing.SystemColors.Control
        Me.txtUsePin.Location = New System.Drawing.Point(416, 8)
        Me.txtUsePin.MaxLength = 0
        Me.txtUsePin.Name = "txtUsePin"
        Me.txtUsePin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUsePin.Size = New System.Drawing.Size(33, 13)
        Me.txtUsePin.TabIndex = 8
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'ueNavigation
        '
        Me.ueNavigation.AcceptsFocus = Infragistics.Win.DefaultableBoolean.[True]
        Me.ueNavigation.Dock = System.Windows.Forms.DockStyle.Left
        UltraExplorerBarItem1.Key = "10"
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        UltraExplorerBarItem1.Settings.AppearancesSmall.Appearance = Appearance1
        UltraExplorerBarItem1.Text = "Add Employee"
        UltraExplorerBarItem2.Key = "11"
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        UltraExplorerBarItem2.Settings.AppearancesSmall.Appearance = Appearance2
        UltraExplorerBarItem2.Text = "De-Activate Employee"
        UltraExplorerBarItem3.Key = "17"
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        UltraExplorerBarItem3.Settings.AppearancesSmall.Appearance = Appearance3
        UltraExplorerBarItem3.Text = "Re-Activate Employees"
        UltraExplorerBarItem4.Key = "12"
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        UltraExplorerBarItem4.Settings.AppearancesSmall.Appearance = Appearance4
        UltraExplorerBarItem4.Text = "Edit Employee Info"
        UltraExplorerBarItem5.Key = "13"
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        UltraExplorerBarItem5.Settings.AppearancesSmall.Appearance = Appearance5
        UltraExplorerBarItem5.Text = "Edit Employee Time"
        UltraExplorerBarItem6.Key = "14"
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        UltraExplorerBarItem6.Settings.AppearancesSmall.Appearance = Appearance6
        UltraExplorerBarItem6.Text = "Current Logged In"
        UltraExplorerBarItem7.Key = "16"
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        UltraExplorerBarItem7.Settings.AppearancesSmall.Appearance = Appearance7
        UltraExplorerBarItem7.Text = "System Options"
        UltraExplorerBarItem8.Key = "18"
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        UltraExplorerBarItem8.Settings.AppearancesSmall.Appearance = Appearance8
        UltraExplorerBarItem8.Text = "Network Setup"
        UltraExplorerBarGroup1.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem1, UltraExplorerBarItem2, UltraExplorerBarItem3, UltraExplorerBarItem4, UltraExplorerBarItem5, UltraExplorerBarItem6, UltraExplorerBarItem7, UltraExplorerBarItem8})
        UltraExplorerBarGroup1.Key = "1"
        UltraExplorerBarGroup1.Text = "Manage"
        UltraExplorerBarItem9.Key = "20"
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        UltraExplorerBarItem9.Settings.AppearancesSmall.Appearance = Appearance9
        UltraExplorerBarItem9.Text = "Single Emp Summary"
        UltraExplorerBarItem10.Key = "21"
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        UltraExplorerBarItem10.Settings.AppearancesSmall.Appearance = Appearance10
        UltraExplorerBarItem10.Text = "Multiple Emp Summary"
        UltraExplorerBarItem11.Key = "22"
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        UltraExplorerBarItem11.Settings.AppearancesSmall.Appearance = Appearance11
        UltraExplorerBarItem11.Text = "Run Payroll Totals"
        UltraExplorerBarGroup2.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem9, UltraExplorerBarItem10, UltraExplorerBarItem11})
        UltraExplorerBarGroup2.Key = "2"
        UltraExplorerBarGroup2.Text = "Reports / Interfaces"
        UltraExplorerBarItem12.Key = "40"
        UltraExplorerBarItem12.Text = "Search Help"
        UltraExplorerBarItem13.Key = "41"
        UltraExplorerBarItem13.Text = "Upgrade RenreFen"
        UltraExplorerBarItem14.Key = "42"
        UltraExplorerBarItem14.Text = "About RenreFen"
        UltraExplorerBarGroup3.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem12, UltraExplorerBarItem13, UltraExplorerBarItem14})
        UltraExplorerBarGroup3.Key = "4"
        UltraExplorerBarGroup3.Text = "Help"
        UltraExplorerBarGroup3.Visible = False
        Me.ueNavigation.Groups.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup() {UltraExplorerBarGroup1, UltraExplorerBarGroup2, UltraExplorerBarGroup3})
        Me.ueNavigation.GroupSettings.Style = CType(2, Infragistics.Win.UltraWinExplorerBar.GroupStyle)
        Me.ueNavigation.Location = New System.Drawing.Point(0, 0)
        Me.ueNavigation.Name = "ueNavigation"
        Me.ueNavigation.Size = New System.Drawing.Size(161, 385)
        Me.ueNavigation.Style = CType(3, Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarStyle)
        Me.ueNavigation.TabIndex = 12
        Me.ueNavigation.ViewStyle = CType(4, Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarViewStyle)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.npMain)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(161, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(489, 385)
        Me.Panel1.TabIndex = 13
        '
        'npMain
        '
        Me.npMain.BackColor = System.Drawing.Color.Transparent
        Me.npMain.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = CType(0, PureComponents.NicePanel.ContainerImageSize)
        ContainerImage1.Transparency = 50
        Me.npMain.ContainerImage = ContainerImage1
        Me.npMain.ContextMenuButton = False
        Me.npMain.Controls.Add(Me.pnMainSSN)
        Me.npMain.Controls.Add(Me.pnMainList)
        Me.npMain.Controls.Add(Me.Panel3)
        Me.npMain.Controls.Add(Me.Panel2)
        Me.npMain.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = CType(0, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = Nothing
        Me.npMain.FooterImage = HeaderImage1
        Me.npMain.FooterText = "Waiting ........."
        Me.npMain.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage2.Image = My.Resources.Folder_users_2
        Me.npMain.HeaderImage = HeaderImage2
        Me.npMain.HeaderText = "RenreFen"
        Me.npMain.IsExpanded = True
        Me.npMain.Location = New System.Drawing.Point(0, 0)
        Me.npMain.Name = "npMain"
        Me.npMain.OriginalFooterVisible = True
        Me.npMain.OriginalHeight = 0
        Me.npMain.Resizable = False
        Me.npMain.Size = New System.Drawing.Size(489, 385)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(142, 179, 231)
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(1, 45, 150)
        ContainerStyle1.BorderStyle = CType(2, PureComponents.NicePanel.BorderStyle)
        ContainerStyle1.CaptionAlign = CType(0, PureComponents.NicePanel.CaptionAlign)
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(217, 232, 252)
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        ContainerStyle1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = CType(0, PureComponents.NicePanel.Shape)
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(169, 198, 237)
        PanelHeaderStyle1.Size = CType(16, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(102, 145, 215)
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(172, 191, 227)
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(9, 42, 127)
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(243, 122, 1)
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(255, 215, 159)
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(215, 230, 251)
        PanelHeaderStyle2.Size = CType(40, PureComponents.NicePanel.PanelHeaderSize)
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npMain.Style = PanelStyle1
        Me.npMain.TabIndex = 12
        '
        'pnMainSSN
        '
        Me.pnMainSSN.Controls.Add(Me.Label1)
        Me.pnMainSSN.Controls.Add(Me.txtEmailAddress)
        Me.pnMainSSN.Controls.Add(Me.cmdAdmin2)
        Me.pnMainSSN.Controls.Add(Me.cmdExit2)
        Me.pnMainSSN.Controls.Add(Me.cmdCheckHrs2)
        Me.pnMainSSN.Controls.Add(Me.lblDateTime2)
        Me.pnMainSSN.Controls.Add(Me.lblTime2)
        Me.pnMainSSN.Location = New System.Drawing.Point(0, 42)
        Me.pnMainSSN.Name = "pnMainSSN"
        Me.pnMainSSN.Size = New System.Drawing.Size(265, 146)
        Me.pnMainSSN.TabIndex = 3
        Me.pnMainSSN.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 246)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(474, 18)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Please enter your Email Address / Username and then press Enter"
        '
        'txtEmailAddress
        '
        Me.txtEmailAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmailAddress.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailAddress.Location = New System.Drawing.Point(6, 194)
        Me.txtEmailAddress.Name = "txtEmailAddress"
        Me.txtEmailAddress.PasswordChar = "*"c
        Me.txtEmailAddress.Size = New System.Drawing.Size(245, 44)
        Me.txtEmailAddress.TabIndex = 40
        Me.txtEmailAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdAdmin2
        '
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        Me.cmdAdmin2.Appearance = Appearance12
        Me.cmdAdmin2.BackColor = System.Drawing.Color.Silver
        Me.cmdAdmin2.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.cmdAdmin2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdmin2.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdAdmin2.Location = New System.Drawing.Point(6, 6)
        Me.cmdAdmin2.Name = "cmdAdmin2"
        Me.cmdAdmin2.Size = New System.Drawing.Size(183, 51)
        Me.cmdAdmin2.TabIndex = 39
        Me.cmdAdmin2.Text = "Activate Administration"
        '
        'cmdExit2
        '
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Left
        Me.cmdExit2.Appearance = Appearance13
        Me.cmdExit2.BackColor = System.Drawing.Color.Silver
        Me.cmdExit2.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.cmdExit2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit2.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdExit2.Location = New System.Drawing.Point(338, 6)
        Me.cmdExit2.Name = "cmdExit2"
        Me.cmdExit2.Size = New System.Drawing.Size(137, 51)
        Me.cmdExit2.TabIndex = 38
        Me.cmdExit2.Text = "Exit RenreFen"
        '
        'cmdCheckHrs2
        '
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        Appearance14.TextHAlign = Infragistics.Win.HAlign.Left
        Me.cmdCheckHrs2.Appearance = Appearance14
        Me.cmdCheckHrs2.BackColor = System.Drawing.Color.Silver
        Me.cmdCheckHrs2.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.cmdCheckHrs2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCheckHrs2.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdCheckHrs2.Location = New System.Drawing.Point(195, 6)
        Me.cmdCheckHrs2.Name = "cmdCheckHrs2"
        Me.cmdCheckHrs2.Size = New System.Drawing.Size(137, 51)
        Me.cmdCheckHrs2.TabIndex = 37
        Me.cmdCheckHrs2.Text = "Check     My Hours"
        '
        'lblDateTime2
        '
        Me.lblDateTime2.BackColor = System.Drawing.Color.Transparent
        Me.lblDateTime2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDateTime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime2.ForeColor = System.Drawing.Color.Red
        Me.lblDateTime2.Location = New System.Drawing.Point(6, 71)
        Me.lblDateTime2.Name = "lblDateTime2"
        Me.lblDateTime2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDateTime2.Size = New System.Drawing.Size(477, 48)
        Me.lblDateTime2.TabIndex = 31
        Me.lblDateTime2.Text = "Time"
        Me.lblDateTime2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTime2
        '
        Me.lblTime2.BackColor = System.Drawing.Color.Transparent
        Me.lblTime2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTime2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime2.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.lblTime2.Location = New System.Drawing.Point(13, 136)
        Me.lblTime2.Name = "lblTime2"
        Me.lblTime2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTime2.Size = New System.Drawing.Size(470, 33)
        Me.lblTime2.TabIndex = 29
        Me.lblTime2.Text = "Date"
        Me.lblTime2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnMainList
        '
        Me.pnMainList.Controls.Add(Me.cmdExit)
        Me.pnMainList.Controls.Add(Me.cmdCheckHrs)
        Me.pnMainList.Controls.Add(Me.cmdClockOut)
        Me.pnMainList.Controls.Add(Me.Panel5)
        Me.pnMainList.Controls.Add(Me.cmdClockin)
        Me.pnMainList.Controls.Add(Me.lblTime)
        Me.pnMainList.Controls.Add(Me.lblDateTime)
        Me.pnMainList.Location = New System.Drawing.Point(271, 185)
        Me.pnMainList.Name = "pnMainList"
        Me.pnMainList.Size = New System.Drawing.Size(215, 174)
        Me.pnMainList.TabIndex = 2
        Me.pnMainList.Visible = False
        '
        'cmdExit
        '
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        Appearance15.TextHAlign = Infragistics.Win.HAlign.Left
        Me.cmdExit.Appearance = Appearance15
        Me.cmdExit.BackColor = System.Drawing.Color.Silver
        Me.cmdExit.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdExit.Location = New System.Drawing.Point(346, 0)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(137, 51)
        Me.cmdExit.TabIndex = 38
        Me.cmdExit.Text = "Exit RenreFen"
        '
        'cmdCheckHrs
        '
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        Appearance16.TextHAlign = Infragistics.Win.HAlign.Left
        Me.cmdCheckHrs.Appearance = Appearance16
        Me.cmdCheckHrs.BackColor = System.Drawing.Color.Silver
        Me.cmdCheckHrs.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.cmdCheckHrs.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCheckHrs.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdCheckHrs.Location = New System.Drawing.Point(197, 0)
        Me.cmdCheckHrs.Name = "cmdCheckHrs"
        Me.cmdCheckHrs.Size = New System.Drawing.Size(137, 51)
        Me.cmdCheckHrs.TabIndex = 37
        Me.cmdCheckHrs.Text = "Check     My Hours"
        '
        'cmdClockOut
        '
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        Me.cmdClockOut.Appearance = Appearance17
        Me.cmdClockOut.BackColor = System.Drawing.Color.Silver
        Me.cmdClockOut.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.cmdClockOut.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClockOut.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdClockOut.Location = New System.Drawing.Point(346, 232)
        Me.cmdClockOut.Name = "cmdClockOut"
        Me.cmdClockOut.Size = New System.Drawing.Size(137, 79)
        Me.cmdClockOut.TabIndex = 36
        Me.cmdClockOut.Text = "Clock Out"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(191, 174)
        Me.Panel5.TabIndex = 35
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.lstEmployees)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 51)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(191, 123)
        Me.Panel7.TabIndex = 36
        '
        'lstEmployees
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Me.lstEmployees.DisplayLayout.Appearance = Appearance18
        UltraGridBand1.AddButtonCaption = "DummyBand 1"
        Me.lstEmployees.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.lstEmployees.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.lstEmployees.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.lstEmployees.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance19.BackColor = System.Drawing.Color.Transparent
        Me.lstEmployees.DisplayLayout.Override.CardAreaAppearance = Appearance19
        Me.lstEmployees.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.lstEmployees.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance20.BackColor = System.Drawing.Color.FromArgb(168, 167, 191)
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145)
        Appearance20.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 10.0!
        Appearance20.ForeColor = System.Drawing.Color.White
        Appearance20.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.lstEmployees.DisplayLayout.Override.HeaderAppearance = Appearance20
        Me.lstEmployees.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance21.BackColor = System.Drawing.Color.FromArgb(168, 167, 191)
        Appearance21.BackColor2 = System.Drawing.Color.FromArgb(112, 111, 145)
        Appearance21.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Me.lstEmployees.DisplayLayout.Override.RowSelectorAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.Color.FromArgb(251, 230, 148)
        Appearance22.BackColor2 = System.Drawing.Color.FromArgb(238, 149, 21)
        Appearance22.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Me.lstEmployees.DisplayLayout.Override.SelectedRowAppearance = Appearance22
        Me.lstEmployees.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lstEmployees.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lstEmployees.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.lstEmployees.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.lstEmployees.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.lstEmployees.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.lstEmployees.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.lstEmployees.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstEmployees.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstEmployees.Location = New System.Drawing.Point(0, 0)
        Me.lstEmployees.Name = "lstEmployees"
        Me.lstEmployees.Size = New System.Drawing.Size(191, 123)
        Me.lstEmployees.TabIndex = 35
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.cmdShowHide)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(191, 51)
        Me.Panel6.TabIndex = 35
        '
        'cmdShowHide
        '
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        Me.cmdShowHide.Appearance = Appearance23
        Me.cmdShowHide.BackColor = System.Drawing.Color.Silver
        Me.cmdShowHide.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.cmdShowHide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdShowHide.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdShowHide.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdShowHide.Location = New System.Drawing.Point(0, 0)
        Me.cmdShowHide.Name = "cmdShowHide"
        Me.cmdShowHide.Size = New System.Drawing.Size(191, 51)
        Me.cmdShowHide.TabIndex = 35
        Me.cmdShowHide.Text = "Activate Administration"
        '
        'cmdClockin
        '
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        Me.cmdClockin.Appearance = Appearance24
        Me.cmdClockin.BackColor = System.Drawing.Color.Silver
        Me.cmdClockin.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.cmdClockin.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClockin.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdClockin.Location = New System.Drawing.Point(197, 232)
        Me.cmdClockin.Name = "cmdClockin"
        Me.cmdClockin.Size = New System.Drawing.Size(137, 79)
        Me.cmdClockin.TabIndex = 34
        Me.cmdClockin.Text = "Clock In"
        '
        'lblTime
        '
        Me.lblTime.BackColor = System.Drawing.Color.Transparent
        Me.lblTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.Red
        Me.lblTime.Location = New System.Drawing.Point(197, 88)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTime.Size = New System.Drawing.Size(286, 48)
        Me.lblTime.TabIndex = 31
        Me.lblTime.Text = "Time"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDateTime
        '
        Me.lblDateTime.BackColor = System.Drawing.Color.Transparent
        Me.lblDateTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDateTime.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.lblDateTime.Location = New System.Drawing.Point(197, 136)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDateTime.Size = New System.Drawing.Size(286, 33)
        Me.lblDateTime.TabIndex = 29
        Me.lblDateTime.Text = "Date"
        Me.lblDateTime.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 358)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(489, 27)
        Me.Panel3.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(489, 42)
        Me.Panel2.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestoreRenreFenToolStripMenuItem, Me.ExitRenreFenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(200, 48)
        '
        'RestoreRenreFenToolStripMenuItem
        '
        Me.RestoreRenreFenToolStripMenuItem.Name = "RestoreRenreFenToolStripMenuItem"
        Me.RestoreRenreFenToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.RestoreRenreFenToolStripMenuItem.Text = "Restore RenreFen"
        '
        'ExitRenreFenToolStripMenuItem
        '
        Me.ExitRenreFenToolStripMenuItem.Name = "ExitRenreFenToolStripMenuItem"
        Me.ExitRenreFenToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ExitRenreFenToolStripMenuItem.Text = "Exit RenreFen"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Text = "RenreFen"
        Me.NotifyIcon1.Visible = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(650, 385)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ueNavigation)
        Me.Controls.Add(Me.txtUsePin)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(10, 36)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RenreFen.com Desktop Edition"
        CType(Me.ueNavigation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.npMain.ResumeLayout(False)
        Me.pnMainSSN.ResumeLayout(False)
        Me.pnMainSSN.PerformLayout()
        Me.pnMainList.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.lstEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents npMain As PureComponents.NicePanel.NicePanel
    Friend WithEvents pnMainList As System.Windows.Forms.Panel
    Public WithEvents lblTime As System.Windows.Forms.Label
    Public WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdClockin As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents cmdClockOut As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RestoreRenreFenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitRenreFenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents cmdShowHide As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ueNavigation As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBar
    Friend WithEvents cmdExit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdCheckHrs As Infragistics.Win.Misc.UltraButton
    Private WithEvents lstEmployees As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents pnMainSSN As System.Windows.Forms.Panel
    Friend WithEvents cmdAdmin2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdExit2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdCheckHrs2 As Infragistics.Win.Misc.UltraButton
    Public WithEvents lblDateTime2 As System.Windows.Forms.Label
    Public WithEvents lblTime2 As System.Windows.Forms.Label
    Friend WithEvents txtEmailAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
#End Region
End Class
