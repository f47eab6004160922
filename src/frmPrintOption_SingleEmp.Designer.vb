<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintOption
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents txtEmpID As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintOption))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtEmpID = New System.Windows.Forms.TextBox
        Me.npEditTime = New PureComponents.NicePanel.NicePanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdRunReport = New Infragistics.Win.Misc.UltraButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.dtTo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.dtFrom = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.ucEmployees = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblDates_1 = New System.Windows.Forms.Label
        Me.lblDates_0 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.npEditTime.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dtTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ucEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtEmpID
        '
        Me.txtEmpID.AcceptsReturn = True
        Me.txtEmpID.BackColor = System.Drawing.SystemColors.Control
        Me.txtEmpID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmpID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEmpID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpID.ForeColor = System.Drawing.SystemColors.Control
        Me.txtEmpID.Location = New System.Drawing.Point(8, 312)
        Me.txtEmpID.MaxLength = 0
        Me.txtEmpID.Name = "txtEmpID"
        Me.txtEmpID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmpID.Size = New System.Drawing.Size(105, 13)
        Me.txtEmpID.TabIndex = 15
        Me.txtEmpID.Text = "Text1"
        '
        'npEditTime
        '
        Me.npEditTime.BackColor = System.Drawing.Color.Transparent
        Me.npEditTime.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage1.Transparency = 50
        Me.npEditTime.ContainerImage = ContainerImage1
        Me.npEditTime.ContextMenuButton = False
        Me.npEditTime.Controls.Add(Me.Panel2)
        Me.npEditTime.Controls.Add(Me.Panel1)
        Me.npEditTime.Dock = System.Windows.Forms.DockStyle.Fill
        HeaderImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        HeaderImage1.Image = Nothing
        Me.npEditTime.FooterImage = HeaderImage1
        Me.npEditTime.FooterText = ""
        Me.npEditTime.ForeColor = System.Drawing.Color.Black
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.Printer_yellow
        HeaderImage2.Image = Global.RenreFen.My.Resources.Resources.Printer
        Me.npEditTime.HeaderImage = HeaderImage2
        Me.npEditTime.HeaderText = "Single Employee Payroll Summary"
        Me.npEditTime.IsExpanded = True
        Me.npEditTime.Location = New System.Drawing.Point(0, 0)
        Me.npEditTime.Name = "npEditTime"
        Me.npEditTime.OriginalFooterVisible = True
        Me.npEditTime.OriginalHeight = 0
        Me.npEditTime.Resizable = False
        Me.npEditTime.Size = New System.Drawing.Size(421, 217)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Raised
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle1.FillStyle = CType(4, PureComponents.NicePanel.FillStyle)
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = CType(2, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Normal
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = CType(1, PureComponents.NicePanel.FillStyle)
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Tall
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npEditTime.Style = PanelStyle1
        Me.npEditTime.TabIndex = 16
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmdRunReport)
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Controls.Add(Me.dtTo)
        Me.Panel2.Controls.Add(Me.dtFrom)
        Me.Panel2.Controls.Add(Me.ucEmployees)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.lblDates_1)
        Me.Panel2.Controls.Add(Me.lblDates_0)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(421, 173)
        Me.Panel2.TabIndex = 1
        '
        'cmdRunReport
        '
        Me.cmdRunReport.Anchor = System.Windows.Forms.AnchorStyles.Right
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.cmdRunReport.Appearance = Appearance1
        Me.cmdRunReport.BackColor = System.Drawing.Color.Silver
        Me.cmdRunReport.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.cmdRunReport.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRunReport.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdRunReport.Location = New System.Drawing.Point(15, 102)
        Me.cmdRunReport.Name = "cmdRunReport"
        Me.cmdRunReport.Size = New System.Drawing.Size(140, 49)
        Me.cmdRunReport.TabIndex = 73
        Me.cmdRunReport.Text = "Run Report"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.cmdCancel.Appearance = Appearance2
        Me.cmdCancel.BackColor = System.Drawing.Color.Silver
        Me.cmdCancel.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdCancel.Location = New System.Drawing.Point(269, 102)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(140, 49)
        Me.cmdCancel.TabIndex = 72
        Me.cmdCancel.Text = "Finished"
        '
        'dtTo
        '
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Center
        Me.dtTo.Appearance = Appearance3
        Me.dtTo.DisplayStyle = CType(3, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.dtTo.FlatMode = True
        Me.dtTo.Location = New System.Drawing.Point(116, 66)
        Me.dtTo.MaskInput = "{LOC}mm/dd/yyyy"
        Me.dtTo.Name = "dtTo"
        Me.dtTo.Size = New System.Drawing.Size(121, 19)
        Me.dtTo.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.dtTo.TabIndex = 71
        '
        'dtFrom
        '
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Center
        Me.dtFrom.Appearance = Appearance5
        Me.dtFrom.DisplayStyle = CType(3, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.dtFrom.FlatMode = True
        Me.dtFrom.Location = New System.Drawing.Point(116, 40)
        Me.dtFrom.MaskInput = "{LOC}mm/dd/yyyy"
        Me.dtFrom.Name = "dtFrom"
        Me.dtFrom.Size = New System.Drawing.Size(120, 19)
        Me.dtFrom.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.dtFrom.TabIndex = 70
        '
        'ucEmployees
        '
        Me.ucEmployees.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ucEmployees.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Appearance4.BackColor = System.Drawing.Color.White
        Me.ucEmployees.DisplayLayout.Appearance = Appearance4
        UltraGridBand1.AddButtonCaption = "DummyBand 1"
        Me.ucEmployees.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ucEmployees.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ucEmployees.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.ucEmployees.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Me.ucEmployees.DisplayLayout.Override.CardAreaAppearance = Appearance6
        Me.ucEmployees.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ucEmployees.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColor = System.Drawing.Color.White
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ucEmployees.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.ucEmployees.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ucEmployees.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ucEmployees.DisplayLayout.Override.SelectedRowAppearance = Appearance7
        Me.ucEmployees.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ucEmployees.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ucEmployees.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ucEmployees.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ucEmployees.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ucEmployees.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ucEmployees.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ucEmployees.DisplayMember = ""
        Me.ucEmployees.DisplayStyle = CType(3, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.ucEmployees.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ucEmployees.Location = New System.Drawing.Point(116, 15)
        Me.ucEmployees.Name = "ucEmployees"
        Me.ucEmployees.Size = New System.Drawing.Size(293, 19)
        Me.ucEmployees.TabIndex = 69
        Me.ucEmployees.ValueMember = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 14)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "Select Employee"
        '
        'lblDates_1
        '
        Me.lblDates_1.BackColor = System.Drawing.Color.Transparent
        Me.lblDates_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDates_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDates_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDates_1.Location = New System.Drawing.Point(12, 66)
        Me.lblDates_1.Name = "lblDates_1"
        Me.lblDates_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDates_1.Size = New System.Drawing.Size(33, 19)
        Me.lblDates_1.TabIndex = 67
        Me.lblDates_1.Text = "And"
        '
        'lblDates_0
        '
        Me.lblDates_0.BackColor = System.Drawing.Color.Transparent
        Me.lblDates_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDates_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDates_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDates_0.Location = New System.Drawing.Point(12, 40)
        Me.lblDates_0.Name = "lblDates_0"
        Me.lblDates_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDates_0.Size = New System.Drawing.Size(57, 19)
        Me.lblDates_0.TabIndex = 66
        Me.lblDates_0.Text = "Between"
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(421, 44)
        Me.Panel1.TabIndex = 0
        '
        'frmPrintOption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(421, 217)
        Me.Controls.Add(Me.npEditTime)
        Me.Controls.Add(Me.txtEmpID)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrintOption"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Single Employee Summary Criteria"
        Me.npEditTime.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dtTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ucEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents npEditTime As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dtTo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents dtFrom As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents ucEmployees As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblDates_1 As System.Windows.Forms.Label
    Public WithEvents lblDates_0 As System.Windows.Forms.Label
    Friend WithEvents cmdRunReport As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
End Class
