<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintPayrollSum
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintPayrollSum))
        Dim ContainerStyle2 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle
        Dim HeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim HeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle
        Dim Style1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle
        Dim ContainerImage2 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage
        Dim FooterImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdRunReport = New Infragistics.Win.Misc.UltraButton
        Me.npEditTime = New PureComponents.NicePanel.NicePanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.dtTo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.dtFrom = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.lblDates_1 = New System.Windows.Forms.Label
        Me.lblDates_0 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.npEditTime.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dtTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdRunReport
        '
        Me.cmdRunReport.Anchor = System.Windows.Forms.AnchorStyles.Right
        Appearance1.Image = CType(resources.GetObject("Appearance1.Image"), Object)
        Me.cmdRunReport.Appearance = Appearance1
        Me.cmdRunReport.BackColor = System.Drawing.Color.Silver
        Me.cmdRunReport.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.cmdRunReport.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRunReport.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdRunReport.Location = New System.Drawing.Point(14, 66)
        Me.cmdRunReport.Name = "cmdRunReport"
        Me.cmdRunReport.Size = New System.Drawing.Size(140, 49)
        Me.cmdRunReport.TabIndex = 73
        Me.cmdRunReport.Text = "Run Report"
        '
        'npEditTime
        '
        Me.npEditTime.BackColor = System.Drawing.Color.Transparent
        Me.npEditTime.CollapseButton = False
        ContainerImage2.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage2.Image = Nothing
        ContainerImage2.Size = PureComponents.NicePanel.ContainerImageSize.Normal
        ContainerImage2.Transparency = 50
        Me.npEditTime.ContainerImage = ContainerImage2
        Me.npEditTime.ContextMenuButton = False
        Me.npEditTime.Controls.Add(Me.Panel2)
        Me.npEditTime.Controls.Add(Me.Panel1)
        Me.npEditTime.Dock = System.Windows.Forms.DockStyle.Fill
        FooterImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        FooterImage2.Image = Nothing
        Me.npEditTime.FooterImage = FooterImage2
        Me.npEditTime.FooterText = ""
        Me.npEditTime.ForeColor = System.Drawing.Color.Black
        HeaderImage1.ClipArt = CType(31, PureComponents.NicePanel.ImageClipArt)
        HeaderImage1.Image = My.Resources.Resources.Printer
        Me.npEditTime.HeaderImage = HeaderImage1
        Me.npEditTime.HeaderText = "Payroll Summary"
        Me.npEditTime.IsExpanded = True
        Me.npEditTime.Location = New System.Drawing.Point(0, 0)
        Me.npEditTime.Name = "npEditTime"
        Me.npEditTime.OriginalFooterVisible = True
        Me.npEditTime.OriginalHeight = 0
        Me.npEditTime.Resizable = False
        Me.npEditTime.Size = New System.Drawing.Size(382, 191)
        ContainerStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ContainerStyle2.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle2.BorderStyle = PureComponents.NicePanel.BorderStyle.Double
        ContainerStyle2.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle2.FillStyle = PureComponents.NicePanel.FillStyle.RadialFill
        ContainerStyle2.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle2.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle2.ForeColor = System.Drawing.Color.Black
        ContainerStyle2.Shape = PureComponents.NicePanel.Shape.Square
        Style1.ContainerStyle = ContainerStyle2
        HeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        HeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        HeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        HeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFill
        HeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        HeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        HeaderStyle2.FlashForeColor = System.Drawing.Color.White
        HeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        HeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        HeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        Style1.FooterStyle = HeaderStyle2
        HeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        HeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        HeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        HeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFill
        HeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        HeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        HeaderStyle1.FlashForeColor = System.Drawing.Color.White
        HeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        HeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        HeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        Style1.HeaderStyle = HeaderStyle1
        Me.npEditTime.Style = Style1
        Me.npEditTime.TabIndex = 19
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmdRunReport)
        Me.Panel2.Controls.Add(Me.cmdCancel)
        Me.Panel2.Controls.Add(Me.dtTo)
        Me.Panel2.Controls.Add(Me.dtFrom)
        Me.Panel2.Controls.Add(Me.lblDates_1)
        Me.Panel2.Controls.Add(Me.lblDates_0)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(382, 147)
        Me.Panel2.TabIndex = 1
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        Me.cmdCancel.Appearance = Appearance2
        Me.cmdCancel.BackColor = System.Drawing.Color.Silver
        Me.cmdCancel.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdCancel.Location = New System.Drawing.Point(230, 66)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(140, 49)
        Me.cmdCancel.TabIndex = 72
        Me.cmdCancel.Text = "Finished"
        '
        'dtTo
        '
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Right
        Me.dtTo.Appearance = Appearance3
        Me.dtTo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.dtTo.FlatMode = True
        Me.dtTo.Location = New System.Drawing.Point(246, 23)
        Me.dtTo.MaskInput = "{LOC}mm/dd/yyyy"
        Me.dtTo.Name = "dtTo"
        Me.dtTo.Size = New System.Drawing.Size(121, 19)
        Me.dtTo.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.dtTo.TabIndex = 71
        '
        'dtFrom
        '
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Right
        Me.dtFrom.Appearance = Appearance4
        Me.dtFrom.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.dtFrom.FlatMode = True
        Me.dtFrom.Location = New System.Drawing.Point(75, 23)
        Me.dtFrom.MaskInput = "{LOC}mm/dd/yyyy"
        Me.dtFrom.Name = "dtFrom"
        Me.dtFrom.Size = New System.Drawing.Size(120, 19)
        Me.dtFrom.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.dtFrom.TabIndex = 70
        '
        'lblDates_1
        '
        Me.lblDates_1.BackColor = System.Drawing.Color.Transparent
        Me.lblDates_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDates_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDates_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDates_1.Location = New System.Drawing.Point(201, 23)
        Me.lblDates_1.Name = "lblDates_1"
        Me.lblDates_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDates_1.Size = New System.Drawing.Size(39, 19)
        Me.lblDates_1.TabIndex = 67
        Me.lblDates_1.Text = "And"
        Me.lblDates_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDates_0
        '
        Me.lblDates_0.BackColor = System.Drawing.Color.Transparent
        Me.lblDates_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDates_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDates_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDates_0.Location = New System.Drawing.Point(12, 23)
        Me.lblDates_0.Name = "lblDates_0"
        Me.lblDates_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDates_0.Size = New System.Drawing.Size(57, 19)
        Me.lblDates_0.TabIndex = 66
        Me.lblDates_0.Text = "Between"
        Me.lblDates_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(382, 44)
        Me.Panel1.TabIndex = 0
        '
        'frmPrintPayrollSum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(382, 191)
        Me.Controls.Add(Me.npEditTime)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrintPayrollSum"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Payroll Summary Criteria"
        Me.npEditTime.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.dtTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdRunReport As Infragistics.Win.Misc.UltraButton
    Friend WithEvents npEditTime As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents dtTo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents dtFrom As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Public WithEvents lblDates_1 As System.Windows.Forms.Label
    Public WithEvents lblDates_0 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
