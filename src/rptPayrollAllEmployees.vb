''' <summary>
''' Builds a report whose layout, sections and controls all come from an embedded layout resource
''' rather than from code. The constructor runs InitializeReport, which loads that layout and then
''' copies each section and control into the matching field so that code in the class can reach them
''' by name. Sections are found by their layout names, while controls are found by their position in
''' each section's Controls collection, so the field bindings depend on the control order saved in
''' the layout. The summary fields and all column captions sit in GroupHeader1, and the six per-row
''' fields sit in Detail.
''' </summary>
Public Class rptPayrollAllEmployees
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Calls the base constructor first so the report's section and control collections exist
    ''' before InitializeReport fills them from the layout; every field below stays Nothing until
    ''' that call returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub
#Region "ActiveReports Designer generated code"
    ''' <summary>
    ''' Declared WithEvents so a method in this class can handle a section's events, such as Format,
    ''' through a Handles clause; all seven sections are assigned by name in InitializeReport.
    ''' </summary>
    Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader = Nothing
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader = Nothing
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter = Nothing
    ''' <summary>
    ''' These text boxes are bound to GroupHeader1 controls 0 through 12, so they print once at the
    ''' start of each group rather than once per row.
    ''' </summary>
    Private txtEmployee As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDisplay As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtOneFiveOTTime As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTWOOTime As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtPTOTime As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtSickTime As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVacTime As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtNonVacTime As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtRounding As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtOTSettings As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtFromDate As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtToDate As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtRegTime As DataDynamics.ActiveReports.TextBox = Nothing
    ''' <summary>
    ''' The labels and the two lines fill GroupHeader1 positions 13 through 35, directly after the
    ''' thirteen text boxes.
    ''' </summary>
    Private Label6 As DataDynamics.ActiveReports.Label = Nothing
    Private Label7 As DataDynamics.ActiveReports.Label = Nothing
    Private Label8 As DataDynamics.ActiveReports.Label = Nothing
    Private Label9 As DataDynamics.ActiveReports.Label = Nothing
    Private Label10 As DataDynamics.ActiveReports.Label = Nothing
    Private Label11 As DataDynamics.ActiveReports.Label = Nothing
    Private Label12 As DataDynamics.ActiveReports.Label = Nothing
    Private Label13 As DataDynamics.ActiveReports.Label = Nothing
    Private Label14 As DataDynamics.ActiveReports.Label = Nothing
    Private Label15 As DataDynamics.ActiveReports.Label = Nothing
    Private Label16 As DataDynamics.ActiveReports.Label = Nothing
    Private Label17 As DataDynamics.ActiveReports.Label = Nothing
    Private Label18 As DataDynamics.ActiveReports.Label = Nothing
    Private Label19 As DataDynamics.ActiveReports.Label = Nothing
    Private Label20 As DataDynamics.ActiveReports.Label = Nothing
    Private Line As DataDynamics.ActiveReports.Line = Nothing
    Private Label As DataDynamics.ActiveReports.Label = Nothing
    Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private Label2 As DataDynamics.ActiveReports.Label = Nothing
    Private Label3 As DataDynamics.ActiveReports.Label = Nothing
    Private Label4 As DataDynamics.ActiveReports.Label = Nothing
    Private Label5 As DataDynamics.ActiveReports.Label = Nothing
    Private Line1 As DataDynamics.ActiveReports.Line = Nothing
    ''' <summary>
    ''' Per-row fields bound to Detail controls 0 through 5; the Detail section prints once for each
    ''' record in the data source.
    ''' </summary>
    Private txtDateIn As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTimeIn As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtDateOut As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTimeOut As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtRHours As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtRMinutes As DataDynamics.ActiveReports.TextBox = Nothing
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Public Sub InitializeReport()
        ' Reads the layout from the resource named by this namespace-qualified string in the
        ' assembly of Me.GetType. It must run before every lookup below, because the Sections and
        ' Controls collections are filled only by this load. Renaming the root namespace or the
        ' layout file changes the resource name, which then no longer matches this string.
        Me.LoadLayout(Me.GetType, "RenreFen.rptPayrollAllEmployees.rpx")
        ' Each section is fetched by the name stored in the layout and then cast to its section
        ' type; CType raises InvalidCastException if the named section has a different type, for
        ' example if GroupHeader1 were stored as a footer.
        Me.ReportHeader = CType(Me.Sections("ReportHeader"), DataDynamics.ActiveReports.ReportHeader)
        Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        Me.GroupHeader1 = CType(Me.Sections("GroupHeader1"), DataDynamics.ActiveReports.GroupHeader)
        Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
        Me.GroupFooter1 = CType(Me.Sections("GroupFooter1"), DataDynamics.ActiveReports.GroupFooter)
        Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        Me.ReportFooter = CType(Me.Sections("ReportFooter"), DataDynamics.ActiveReports.ReportFooter)
        ' Controls are bound by index, not by name, and GroupHeader1 holds 36 controls (0 to 35)
        ' in their saved order. If a control were inserted at index 0 in the designer, txtEmployee
        ' would receive the new control and every later field would shift by one. Any index that
        ' then points at a Label where a TextBox is expected throws InvalidCastException.
        Me.txtEmployee = CType(Me.GroupHeader1.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.txtDisplay = CType(Me.GroupHeader1.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.txtOneFiveOTTime = CType(Me.GroupHeader1.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.txtTWOOTime = CType(Me.GroupHeader1.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.txtPTOTime = CType(Me.GroupHeader1.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.txtSickTime = CType(Me.GroupHeader1.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.txtVacTime = CType(Me.GroupHeader1.Controls(6), DataDynamics.ActiveReports.TextBox)
        Me.txtNonVacTime = CType(Me.GroupHeader1.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.txtRounding = CType(Me.GroupHeader1.Controls(8), DataDynamics.ActiveReports.TextBox)
        Me.txtOTSettings = CType(Me.GroupHeader1.Controls(9), DataDynamics.ActiveReports.TextBox)
        Me.txtFromDate = CType(Me.GroupHeader1.Controls(10), DataDynamics.ActiveReports.TextBox)
        Me.txtToDate = CType(Me.GroupHeader1.Controls(11), DataDynamics.ActiveReports.TextBox)
        Me.txtRegTime = CType(Me.GroupHeader1.Controls(12), DataDynamics.ActiveReports.TextBox)
        ' Fifteen labels, Label6 through Label20, occupy indices 13 to 27, so index = label number
        ' + 7; Label20 lands at 27, just before Line.
        Me.Label6 = CType(Me.GroupHeader1.Controls(13), DataDynamics.ActiveReports.Label)
        Me.Label7 = CType(Me.GroupHeader1.Controls(14), DataDynamics.ActiveReports.Label)
        Me.Label8 = CType(Me.GroupHeader1.Controls(15), DataDynamics.ActiveReports.Label)
        Me.Label9 = CType(Me.GroupHeader1.Controls(16), DataDynamics.ActiveReports.Label)
        Me.Label10 = CType(Me.GroupHeader1.Controls(17), DataDynamics.ActiveReports.Label)
        Me.Label11 = CType(Me.GroupHeader1.Controls(18), DataDynamics.ActiveReports.Label)
        Me.Label12 = CType(Me.GroupHeader1.Controls(19), DataDynamics.ActiveReports.Label)
        Me.Label13 = CType(Me.GroupHeader1.Controls(20), DataDynamics.ActiveReports.Label)
        Me.Label14 = CType(Me.GroupHeader1.Controls(21), DataDynamics.ActiveReports.Label)
        Me.Label15 = CType(Me.GroupHeader1.Controls(22), DataDynamics.ActiveReports.Label)
        Me.Label16 = CType(Me.GroupHeader1.Controls(23), DataDynamics.ActiveReports.Label)
        Me.Label17 = CType(Me.GroupHeader1.Controls(24), DataDynamics.ActiveReports.Label)
        Me.Label18 = CType(Me.GroupHeader1.Controls(25), DataDynamics.ActiveReports.Label)
        Me.Label19 = CType(Me.GroupHeader1.Controls(26), DataDynamics.ActiveReports.Label)
        Me.Label20 = CType(Me.GroupHeader1.Controls(27), DataDynamics.ActiveReports.Label)
        ' In collection order, Line sits at 28, the six labels Label through Label5 at 29 to 34,
        ' and Line1 last at 35; the cast types must follow that order exactly.
        Me.Line = CType(Me.GroupHeader1.Controls(28), DataDynamics.ActiveReports.Line)
        Me.Label = CType(Me.GroupHeader1.Controls(29), DataDynamics.ActiveReports.Label)
        Me.Label1 = CType(Me.GroupHeader1.Controls(30), DataDynamics.ActiveReports.Label)
        Me.Label2 = CType(Me.GroupHeader1.Controls(31), DataDynamics.ActiveReports.Label)
        Me.Label3 = CType(Me.GroupHeader1.Controls(32), DataDynamics.ActiveReports.Label)
        Me.Label4 = CType(Me.GroupHeader1.Controls(33), DataDynamics.ActiveReports.Label)
        Me.Label5 = CType(Me.GroupHeader1.Controls(34), DataDynamics.ActiveReports.Label)
        Me.Line1 = CType(Me.GroupHeader1.Controls(35), DataDynamics.ActiveReports.Line)
        ' Indices restart at 0 because each section owns its own Controls collection. The six row
        ' fields take positions 0 to 5 in this order: date in, time in, date out, time out, then
        ' txtRHours and txtRMinutes.
        Me.txtDateIn = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.txtTimeIn = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.txtDateOut = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.txtTimeOut = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.txtRHours = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.txtRMinutes = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
    End Sub

#End Region

End Class
