<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditTimes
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim PureComponents_NicePanel_ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim PureComponents_NicePanel_ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PureComponents_NicePanel_HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PureComponents_NicePanel_HeaderImage3 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PureComponents_NicePanel_PanelHeaderStyle4 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PureComponents_NicePanel_PanelHeaderStyle5 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PureComponents_NicePanel_PanelStyle2 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditTimes))
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.npEditPunches = New PureComponents.NicePanel.NicePanel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lstEditTimes = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdEdit = New Infragistics.Win.Misc.UltraButton
        Me.cmdDelete = New Infragistics.Win.Misc.UltraButton
        Me.cmdAddPunch = New Infragistics.Win.Misc.UltraButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ucEmployees = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdRefreshList = New Infragistics.Win.Misc.UltraButton
        Me.lblDates_1 = New System.Windows.Forms.Label
        Me.lblDates_0 = New System.Windows.Forms.Label
        Me.dtFrom = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.dtTo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.npEditPunches.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.lstEditTimes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ucEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'npEditPunches
        '
        Me.npEditPunches.BackColor = System.Drawing.Color.Transparent
        Me.npEditPunches.CollapseButton = False
        PureComponents_NicePanel_ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        PureComponents_NicePanel_ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        PureComponents_NicePanel_ContainerImage2.Image = Nothing
        PureComponents_NicePanel_ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Default
        PureComponents_NicePanel_ContainerImage2.Transparency = 50
        Me.npEditPunches.ContainerImage = PureComponents_NicePanel_ContainerImage2
        Me.npEditPunches.ContextMenuButton = False
        Me.npEditPunches.Controls.Add(Me.Panel3)
        Me.npEditPunches.Controls.Add(Me.Panel2)
        Me.npEditPunches.Controls.Add(Me.Panel1)
        Me.npEditPunches.Dock = System.Windows.Forms.DockStyle.Fill
        PureComponents_NicePanel_HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        PureComponents_NicePanel_HeaderImage2.Image = Nothing
        Me.npEditPunches.FooterImage = PureComponents_NicePanel_HeaderImage2
        Me.npEditPunches.FooterText = ""
        Me.npEditPunches.ForeColor = System.Drawing.Color.Black
        PureComponents_NicePanel_HeaderImage3.ClipArt = PureComponents.NicePanel.ImageClipArt.Timer
        PureComponents_NicePanel_HeaderImage3.Image = Nothing
        Me.npEditPunches.HeaderImage = PureComponents_NicePanel_HeaderImage3
        Me.npEditPunches.HeaderText = "Edit Employee Punches"
        Me.npEditPunches.IsExpanded = True
        Me.npEditPunches.Location = New System.Drawing.Point(0, 0)
        Me.npEditPunches.Name = "npEditPunches"
        Me.npEditPunches.OriginalFooterVisible = True
        Me.npEditPunches.OriginalHeight = 0
        Me.npEditPunches.Resizable = False
        Me.npEditPunches.Size = New System.Drawing.Size(608, 469)
        PureComponents_NicePanel_ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        PureComponents_NicePanel_ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        PureComponents_NicePanel_ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        PureComponents_NicePanel_ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Plain
        PureComponents_NicePanel_ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        PureComponents_NicePanel_ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        PureComponents_NicePanel_ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalForward
        PureComponents_NicePanel_ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        PureComponents_NicePanel_ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        PureComponents_NicePanel_ContainerStyle2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PureComponents_NicePanel_ContainerStyle2.ForeColor = System.Drawing.Color.Black
        PureComponents_NicePanel_ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Square
        PureComponents_NicePanel_PanelStyle2.ContainerStyle = PureComponents_NicePanel_ContainerStyle2
        PureComponents_NicePanel_PanelHeaderStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PureComponents_NicePanel_PanelHeaderStyle4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PureComponents_NicePanel_PanelHeaderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PureComponents_NicePanel_PanelHeaderStyle4.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        PureComponents_NicePanel_PanelHeaderStyle4.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PureComponents_NicePanel_PanelHeaderStyle4.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PureComponents_NicePanel_PanelHeaderStyle4.FlashForeColor = System.Drawing.Color.White
        PureComponents_NicePanel_PanelHeaderStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PureComponents_NicePanel_PanelHeaderStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PureComponents_NicePanel_PanelHeaderStyle4.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PureComponents_NicePanel_PanelStyle2.FooterStyle = PureComponents_NicePanel_PanelHeaderStyle4
        PureComponents_NicePanel_PanelHeaderStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PureComponents_NicePanel_PanelHeaderStyle5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PureComponents_NicePanel_PanelHeaderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PureComponents_NicePanel_PanelHeaderStyle5.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PureComponents_NicePanel_PanelHeaderStyle5.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PureComponents_NicePanel_PanelHeaderStyle5.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PureComponents_NicePanel_PanelHeaderStyle5.FlashForeColor = System.Drawing.Color.White
        PureComponents_NicePanel_PanelHeaderStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PureComponents_NicePanel_PanelHeaderStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PureComponents_NicePanel_PanelHeaderStyle5.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PureComponents_NicePanel_PanelStyle2.HeaderStyle = PureComponents_NicePanel_PanelHeaderStyle5
        Me.npEditPunches.Style = PureComponents_NicePanel_PanelStyle2
        Me.npEditPunches.TabIndex = 10
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lstEditTimes)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 102)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(608, 291)
        Me.Panel3.TabIndex = 2
        '
        'lstEditTimes
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.lstEditTimes.DisplayLayout.Appearance = Appearance1
        UltraGridBand1.AddButtonCaption = "DummyBand 1"
        Me.lstEditTimes.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.lstEditTimes.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.lstEditTimes.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.lstEditTimes.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.lstEditTimes.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Me.lstEditTimes.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.lstEditTimes.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.lstEditTimes.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.lstEditTimes.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lstEditTimes.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lstEditTimes.DisplayLayout.Override.SelectedRowAppearance = Appearance5
        Me.lstEditTimes.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lstEditTimes.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lstEditTimes.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.lstEditTimes.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.lstEditTimes.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.lstEditTimes.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.lstEditTimes.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.lstEditTimes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstEditTimes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstEditTimes.Location = New System.Drawing.Point(0, 0)
        Me.lstEditTimes.Name = "lstEditTimes"
        Me.lstEditTimes.Size = New System.Drawing.Size(608, 291)
        Me.lstEditTimes.TabIndex = 37
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmdEdit)
        Me.Panel2.Controls.Add(Me.cmdDelete)
        Me.Panel2.Controls.Add(Me.cmdAddPunch)
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 393)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(608, 76)
        Me.Panel2.TabIndex = 1
        '
        'cmdEdit
        '
        Me.cmdEdit.Anchor = System.Windows.Forms.AnchorStyles.Right
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        Me.cmdEdit.Appearance = Appearance6
        Me.cmdEdit.BackColor = System.Drawing.Color.Silver
        Me.cmdEdit.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.cmdEdit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEdit.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdEdit.Location = New System.Drawing.Point(149, 6)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(140, 49)
        Me.cmdEdit.TabIndex = 60
        Me.cmdEdit.Text = "Edit Punch"
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = System.Windows.Forms.AnchorStyles.Right
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        Me.cmdDelete.Appearance = Appearance7
        Me.cmdDelete.BackColor = System.Drawing.Color.Silver
        Me.cmdDelete.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.cmdDelete.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdDelete.Location = New System.Drawing.Point(295, 6)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(140, 49)
        Me.cmdDelete.TabIndex = 59
        Me.cmdDelete.Text = "Delete Punch"
        '
        'cmdAddPunch
        '
        Me.cmdAddPunch.Anchor = System.Windows.Forms.AnchorStyles.Right
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        Me.cmdAddPunch.Appearance = Appearance8
        Me.cmdAddPunch.BackColor = System.Drawing.Color.Silver
        Me.cmdAddPunch.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.cmdAddPunch.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddPunch.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdAddPunch.Location = New System.Drawing.Point(3, 6)
        Me.cmdAddPunch.Name = "cmdAddPunch"
        Me.cmdAddPunch.Size = New System.Drawing.Size(140, 49)
        Me.cmdAddPunch.TabIndex = 58
        Me.cmdAddPunch.Text = "Add Punch"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        Me.cmdCancel.Appearance = Appearance9
        Me.cmdCancel.BackColor = System.Drawing.Color.Silver
        Me.cmdCancel.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdCancel.Location = New System.Drawing.Point(465, 6)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(140, 49)
        Me.cmdCancel.TabIndex = 57
        Me.cmdCancel.Text = "Finished"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.dtTo)
        Me.Panel1.Controls.Add(Me.dtFrom)
        Me.Panel1.Controls.Add(Me.ucEmployees)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cmdRefreshList)
        Me.Panel1.Controls.Add(Me.lblDates_1)
        Me.Panel1.Controls.Add(Me.lblDates_0)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(608, 102)
        Me.Panel1.TabIndex = 0
        '
        'ucEmployees
        '
        Me.ucEmployees.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ucEmployees.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance10.BackColor = System.Drawing.Color.White
        Me.ucEmployees.DisplayLayout.Appearance = Appearance10
        UltraGridBand2.AddButtonCaption = "DummyBand 1"
        Me.ucEmployees.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ucEmployees.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.ucEmployees.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ucEmployees.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance11.BackColor = System.Drawing.Color.Transparent
        Me.ucEmployees.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Me.ucEmployees.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ucEmployees.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.Name = "Arial"
        Appearance12.FontData.SizeInPoints = 10.0!
        Appearance12.ForeColor = System.Drawing.Color.White
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ucEmployees.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.ucEmployees.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ucEmployees.DisplayLayout.Override.RowSelectorAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ucEmployees.DisplayLayout.Override.SelectedRowAppearance = Appearance14
        Me.ucEmployees.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ucEmployees.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ucEmployees.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ucEmployees.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ucEmployees.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ucEmployees.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ucEmployees.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ucEmployees.DisplayMember = ""
        Me.ucEmployees.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.ucEmployees.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ucEmployees.Location = New System.Drawing.Point(195, 74)
        Me.ucEmployees.Name = "ucEmployees"
        Me.ucEmployees.Size = New System.Drawing.Size(239, 19)
        Me.ucEmployees.TabIndex = 60
        Me.ucEmployees.ValueMember = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(196, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 14)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "Limit List to Employee?"
        '
        'cmdRefreshList
        '
        Me.cmdRefreshList.Anchor = System.Windows.Forms.AnchorStyles.Right
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        Me.cmdRefreshList.Appearance = Appearance17
        Me.cmdRefreshList.BackColor = System.Drawing.Color.Silver
        Me.cmdRefreshList.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.cmdRefreshList.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRefreshList.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdRefreshList.Location = New System.Drawing.Point(440, 48)
        Me.cmdRefreshList.Name = "cmdRefreshList"
        Me.cmdRefreshList.Size = New System.Drawing.Size(159, 45)
        Me.cmdRefreshList.TabIndex = 58
        Me.cmdRefreshList.Text = "Refresh List"
        '
        'lblDates_1
        '
        Me.lblDates_1.BackColor = System.Drawing.Color.Transparent
        Me.lblDates_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDates_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDates_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDates_1.Location = New System.Drawing.Point(7, 74)
        Me.lblDates_1.Name = "lblDates_1"
        Me.lblDates_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDates_1.Size = New System.Drawing.Size(33, 19)
        Me.lblDates_1.TabIndex = 19
        Me.lblDates_1.Text = "And"
        '
        'lblDates_0
        '
        Me.lblDates_0.BackColor = System.Drawing.Color.Transparent
        Me.lblDates_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDates_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDates_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDates_0.Location = New System.Drawing.Point(7, 49)
        Me.lblDates_0.Name = "lblDates_0"
        Me.lblDates_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDates_0.Size = New System.Drawing.Size(57, 19)
        Me.lblDates_0.TabIndex = 18
        Me.lblDates_0.Text = "Between"
        '
        'dtFrom
        '
        Appearance18.TextHAlign = Infragistics.Win.HAlign.Right
        Me.dtFrom.Appearance = Appearance18
        Me.dtFrom.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.dtFrom.FlatMode = True
        Me.dtFrom.Location = New System.Drawing.Point(70, 49)
        Me.dtFrom.MaskInput = "{LOC}mm/dd/yyyy"
        Me.dtFrom.Name = "dtFrom"
        Me.dtFrom.Size = New System.Drawing.Size(120, 19)
        Me.dtFrom.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        Me.dtFrom.TabIndex = 64
        '
        'dtTo
        '
        Appearance19.TextHAlign = Infragistics.Win.HAlign.Right
        Me.dtTo.Appearance = Appearance19
        Me.dtTo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.dtTo.FlatMode = True
        Me.dtTo.Location = New System.Drawing.Point(69, 74)
        Me.dtTo.MaskInput = "{LOC}mm/dd/yyyy"
        Me.dtTo.Name = "dtTo"
        Me.dtTo.Size = New System.Drawing.Size(121, 19)
        Me.dtTo.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        Me.dtTo.TabIndex = 65
        '
        'frmEditTimes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(608, 469)
        Me.Controls.Add(Me.npEditPunches)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "frmEditTimes"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Employee Punches"
        Me.npEditPunches.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.lstEditTimes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ucEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents npEditPunches As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents lblDates_1 As System.Windows.Forms.Label
    Public WithEvents lblDates_0 As System.Windows.Forms.Label
    Friend WithEvents lstEditTimes As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdRefreshList As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdEdit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdDelete As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdAddPunch As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ucEmployees As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtTo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents dtFrom As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
#End Region
End Class
