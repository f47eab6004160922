<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintOptionMult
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
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintOptionMult))
        Dim ContainerImage1 As PureComponents.NicePanel.ContainerImage = New PureComponents.NicePanel.ContainerImage()
        Dim HeaderImage1 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim HeaderImage2 As PureComponents.NicePanel.HeaderImage = New PureComponents.NicePanel.HeaderImage()
        Dim PanelStyle1 As PureComponents.NicePanel.PanelStyle = New PureComponents.NicePanel.PanelStyle()
        Dim ContainerStyle1 As PureComponents.NicePanel.ContainerStyle = New PureComponents.NicePanel.ContainerStyle()
        Dim PanelHeaderStyle1 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim PanelHeaderStyle2 As PureComponents.NicePanel.PanelHeaderStyle = New PureComponents.NicePanel.PanelHeaderStyle()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dtFrom = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblDates_1 = New System.Windows.Forms.Label()
        Me.lblDates_0 = New System.Windows.Forms.Label()
        Me.dtTo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.cmdRunReport = New Infragistics.Win.Misc.UltraButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.npEditTime = New PureComponents.NicePanel.NicePanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton()
        CType(Me.dtFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.npEditTime.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtFrom
        '
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Right
        Me.dtFrom.Appearance = Appearance1
        Me.dtFrom.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.dtFrom.FlatMode = True
        Me.dtFrom.Location = New System.Drawing.Point(75, 23)
        Me.dtFrom.MaskInput = "{LOC}mm/dd/yyyy"
        Me.dtFrom.Name = "dtFrom"
        Me.dtFrom.Size = New System.Drawing.Size(120, 19)
        Me.dtFrom.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        Me.dtFrom.TabIndex = 70
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(380, 44)
        Me.Panel1.TabIndex = 0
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
        'dtTo
        '
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Right
        Me.dtTo.Appearance = Appearance2
        Me.dtTo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.dtTo.FlatMode = True
        Me.dtTo.Location = New System.Drawing.Point(246, 23)
        Me.dtTo.MaskInput = "{LOC}mm/dd/yyyy"
        Me.dtTo.Name = "dtTo"
        Me.dtTo.Size = New System.Drawing.Size(121, 19)
        Me.dtTo.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        Me.dtTo.TabIndex = 71
        '
        'cmdRunReport
        '
        Me.cmdRunReport.Anchor = System.Windows.Forms.AnchorStyles.Right
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        Me.cmdRunReport.Appearance = Appearance3
        Me.cmdRunReport.BackColor = System.Drawing.Color.Silver
        Me.cmdRunReport.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.cmdRunReport.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRunReport.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdRunReport.Location = New System.Drawing.Point(12, 60)
        Me.cmdRunReport.Name = "cmdRunReport"
        Me.cmdRunReport.Size = New System.Drawing.Size(140, 49)
        Me.cmdRunReport.TabIndex = 73
        Me.cmdRunReport.Text = "Run Report"
        '
        'npEditTime
        '
        Me.npEditTime.BackColor = System.Drawing.Color.Transparent
        Me.npEditTime.CollapseButton = False
        ContainerImage1.Alignment = System.Drawing.ContentAlignment.BottomRight
        ContainerImage1.ClipArt = PureComponents.NicePanel.ImageClipArt.None
        ContainerImage1.Image = Nothing
        ContainerImage1.Size = PureComponents.NicePanel.ContainerImageSize.Small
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
        HeaderImage2.ClipArt = PureComponents.NicePanel.ImageClipArt.PrintBlack
        HeaderImage2.Image = My.Resources.Resources.Printer
        Me.npEditTime.HeaderImage = HeaderImage2
        Me.npEditTime.HeaderText = "All Employees Payroll Summary"
        Me.npEditTime.IsExpanded = True
        Me.npEditTime.Location = New System.Drawing.Point(0, 0)
        Me.npEditTime.Name = "npEditTime"
        Me.npEditTime.OriginalFooterVisible = True
        Me.npEditTime.OriginalHeight = 0
        Me.npEditTime.Resizable = False
        Me.npEditTime.Size = New System.Drawing.Size(380, 178)
        ContainerStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ContainerStyle1.BaseColor = System.Drawing.Color.Transparent
        ContainerStyle1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        ContainerStyle1.BorderStyle = PureComponents.NicePanel.BorderStyle.Solid
        ContainerStyle1.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left
        ContainerStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        ContainerStyle1.FillStyle = PureComponents.NicePanel.FillStyle.Gradient
        ContainerStyle1.FlashItemBackColor = System.Drawing.Color.Red
        ContainerStyle1.FocusItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ContainerStyle1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContainerStyle1.ForeColor = System.Drawing.Color.Black
        ContainerStyle1.Shape = PureComponents.NicePanel.Shape.Square
        PanelStyle1.ContainerStyle = ContainerStyle1
        PanelHeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle1.FillStyle = PureComponents.NicePanel.FillStyle.ForwardDiagonalGradient
        PanelHeaderStyle1.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle1.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle1.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        PanelHeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(237, Byte), Integer))
        PanelHeaderStyle1.Size = PureComponents.NicePanel.PanelHeaderSize.Small
        PanelStyle1.FooterStyle = PanelHeaderStyle1
        PanelHeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(215, Byte), Integer))
        PanelHeaderStyle2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(227, Byte), Integer))
        PanelHeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(9, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(127, Byte), Integer))
        PanelHeaderStyle2.FillStyle = PureComponents.NicePanel.FillStyle.Solid
        PanelHeaderStyle2.FlashBackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(1, Byte), Integer))
        PanelHeaderStyle2.FlashFadeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(159, Byte), Integer))
        PanelHeaderStyle2.FlashForeColor = System.Drawing.Color.White
        PanelHeaderStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        PanelHeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(251, Byte), Integer))
        PanelHeaderStyle2.Size = PureComponents.NicePanel.PanelHeaderSize.Large
        PanelStyle1.HeaderStyle = PanelHeaderStyle2
        Me.npEditTime.Style = PanelStyle1
        Me.npEditTime.TabIndex = 18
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
        Me.Panel2.Size = New System.Drawing.Size(380, 134)
        Me.Panel2.TabIndex = 1
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        Me.cmdCancel.Appearance = Appearance4
        Me.cmdCancel.BackColor = System.Drawing.Color.Silver
        Me.cmdCancel.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ImageSize = New System.Drawing.Size(32, 32)
        Me.cmdCancel.Location = New System.Drawing.Point(228, 60)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(140, 49)
        Me.cmdCancel.TabIndex = 72
        Me.cmdCancel.Text = "Finished"
        '
        'frmPrintOptionMult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(380, 178)
        Me.Controls.Add(Me.npEditTime)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrintOptionMult"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "All Employees Payroll Summary"
        CType(Me.dtFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.npEditTime.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtFrom As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents lblDates_1 As System.Windows.Forms.Label
    Public WithEvents lblDates_0 As System.Windows.Forms.Label
    Friend WithEvents dtTo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents cmdRunReport As Infragistics.Win.Misc.UltraButton
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents npEditTime As PureComponents.NicePanel.NicePanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
End Class
