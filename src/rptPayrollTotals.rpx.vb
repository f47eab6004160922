''' <summary>
''' Builds a report whose layout is stored in an embedded .rpx resource rather than in code, then
''' wires typed fields to the objects that layout creates. The constructor runs InitializeReport,
''' which loads the layout and then fills the fields. It first takes the data source, then the page
''' header, detail and page footer sections by name, then each control by its position within its
''' section. The header holds labels, a line and text boxes, and the detail section holds eight text
''' boxes and a line.
''' </summary>
Public Class rptPayrollTotals
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Calling InitializeReport here means every field is set as soon as the report is constructed.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub

    ''' <summary>
    ''' The three sections are declared WithEvents so that handlers in this class can attach to
    ''' their events through Handles clauses.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    ''' <summary>
    ''' This is public so callers can reach the data source defined in the layout file.
    ''' </summary>
    Public ds As DataDynamics.ActiveReports.DataSources.SqlDBDataSource = Nothing
    Private Label6 As DataDynamics.ActiveReports.Label = Nothing
    Private Label7 As DataDynamics.ActiveReports.Label = Nothing
    Private Label8 As DataDynamics.ActiveReports.Label = Nothing
    Private Label9 As DataDynamics.ActiveReports.Label = Nothing
    Private Label10 As DataDynamics.ActiveReports.Label = Nothing
    Private Label11 As DataDynamics.ActiveReports.Label = Nothing
    Private Label12 As DataDynamics.ActiveReports.Label = Nothing
    Private Line As DataDynamics.ActiveReports.Line = Nothing
    Private Label16 As DataDynamics.ActiveReports.Label = Nothing
    Private txtFromDate As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label17 As DataDynamics.ActiveReports.Label = Nothing
    Private txtToDate As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtRounding As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label18 As DataDynamics.ActiveReports.Label = Nothing
    Private Label19 As DataDynamics.ActiveReports.Label = Nothing
    Private txtOTSettings As DataDynamics.ActiveReports.TextBox = Nothing
    Private Label As DataDynamics.ActiveReports.Label = Nothing
    Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private txtDateRun As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtEmployee As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtRegTime As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtOneFiveOTTime As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtTWOOTime As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtPTOTime As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtSickTime As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtVacTime As DataDynamics.ActiveReports.TextBox = Nothing
    Private txtNonVacTime As DataDynamics.ActiveReports.TextBox = Nothing
    Private Line1 As DataDynamics.ActiveReports.Line = Nothing

    Public Sub InitializeReport()
        ' This must run before the lookups below, because Sections and Controls are only filled
        ' once the layout is loaded. The resource name must match the embedded resource's full
        ' manifest name.
        Me.LoadLayout(Me.GetType, "RenreFen.rptPayrollTotals.rpx")

        ' The implicit conversion throws if the layout defines a data source of a different type.
        Me.ds = Me.DataSource
        Me.PageHeader = Me.Sections("PageHeader")
        Me.Detail = Me.Sections("Detail")
        Me.PageFooter = Me.Sections("PageFooter")

        ' Controls are taken by index, so the order in the .rpx decides which field gets which
        ' control. If a control is moved or inserted, a label could end up in a TextBox field and
        ' the assignment would throw.
        Me.Label6 = Me.PageHeader.Controls(0)
        Me.Label7 = Me.PageHeader.Controls(1)
        Me.Label8 = Me.PageHeader.Controls(2)
        Me.Label9 = Me.PageHeader.Controls(3)
        Me.Label10 = Me.PageHeader.Controls(4)
        Me.Label11 = Me.PageHeader.Controls(5)
        Me.Label12 = Me.PageHeader.Controls(6)
        Me.Line = Me.PageHeader.Controls(7)
        Me.Label16 = Me.PageHeader.Controls(8)
        Me.txtFromDate = Me.PageHeader.Controls(9)
        Me.Label17 = Me.PageHeader.Controls(10)
        Me.txtToDate = Me.PageHeader.Controls(11)
        Me.txtRounding = Me.PageHeader.Controls(12)
        Me.Label18 = Me.PageHeader.Controls(13)
        Me.Label19 = Me.PageHeader.Controls(14)
        Me.txtOTSettings = Me.PageHeader.Controls(15)
        Me.Label = Me.PageHeader.Controls(16)
        Me.Label1 = Me.PageHeader.Controls(17)
        Me.txtDateRun = Me.PageHeader.Controls(18)

        ' The detail indices follow the same positional rule, with the row's separator line at
        ' index 8.
        Me.txtEmployee = Me.Detail.Controls(0)
        Me.txtRegTime = Me.Detail.Controls(1)
        Me.txtOneFiveOTTime = Me.Detail.Controls(2)
        Me.txtTWOOTime = Me.Detail.Controls(3)
        Me.txtPTOTime = Me.Detail.Controls(4)
        Me.txtSickTime = Me.Detail.Controls(5)
        Me.txtVacTime = Me.Detail.Controls(6)
        Me.txtNonVacTime = Me.Detail.Controls(7)
        Me.Line1 = Me.Detail.Controls(8)

    End Sub

End Class
