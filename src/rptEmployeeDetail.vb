''' <summary>
''' Builds a report whose layout is loaded by name from a layout resource tied to this type. The
''' constructor calls InitializeReport, which loads that layout and then binds the fields to its
''' data source, sections and controls so the rest of the code can reach them.
''' </summary>
Public Class rptEmployeeDetail
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        MyBase.New()
        ' Until InitializeReport runs, every field below is Nothing.
        InitializeReport()
    End Sub

    Public ds As DataDynamics.ActiveReports.DataSources.SqlDBDataSource = Nothing
    Dim WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    Dim WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Dim WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Dim Label As DataDynamics.ActiveReports.Label = Nothing
    Dim Label1 As DataDynamics.ActiveReports.Label = Nothing
    Dim Label2 As DataDynamics.ActiveReports.Label = Nothing
    Dim Label3 As DataDynamics.ActiveReports.Label = Nothing
    Dim Label4 As DataDynamics.ActiveReports.Label = Nothing
    Dim PayPeriod As DataDynamics.ActiveReports.TextBox = Nothing
    Dim IntervalDays As DataDynamics.ActiveReports.TextBox = Nothing
    Dim IntervalHours As DataDynamics.ActiveReports.TextBox = Nothing
    Dim MinuteRounding As DataDynamics.ActiveReports.TextBox = Nothing
    Dim txtFirstname As DataDynamics.ActiveReports.TextBox = Nothing

    Public Sub InitializeReport()
        Me.LoadLayout(Me.GetType, "RenreFen.rptEmployeeDetail.rpx")

        ' This must follow LoadLayout, because the loaded layout supplies the data source and the
        ' named sections.
        ds = Me.DataSource
        PageHeader = Me.Sections("PageHeader")
        Detail = Me.Sections("Detail")
        PageFooter = Me.Sections("PageFooter")


        ' Header controls are picked by index, so their order in the layout must match these
        ' assignments; reordering the layout would bind the wrong control or fail the conversion.
        Label = PageHeader.Controls(0)
        Label1 = PageHeader.Controls(1)
        Label2 = PageHeader.Controls(2)
        Label3 = PageHeader.Controls(3)
        Label4 = PageHeader.Controls(4)
        PayPeriod = PageHeader.Controls(5)
        IntervalDays = PageHeader.Controls(6)
        IntervalHours = PageHeader.Controls(7)
        MinuteRounding = PageHeader.Controls(8)

        ' The first control in the detail section becomes txtFirstname.
        txtFirstname = Detail.Controls(0)

    End Sub

End Class
