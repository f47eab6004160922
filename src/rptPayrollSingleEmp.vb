' Builds a report that loads its layout, sections, controls and a SQL data source from an embedded
' layout resource. The constructor calls InitializeReport, which loads the layout, exposes the
' layout's data source through the public ds field, and binds each section and control to a field.
' Sections are looked up by name and controls by their index in each section's Controls
' collection, so the saved control order is part of the contract. The summary fields and their
' captions sit in PageHeader and print at the top of every page, the column captions sit in
' GroupHeader1, and the six row fields sit in Detail.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports.DataSources

''' <summary>
''' The class has no logic of its own beyond the designer binding; what it prints comes from the
''' loaded layout and the ActiveReport base class.
''' </summary>
Public Class rptPayrollSingleEmp
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Base construction must come first so that the Sections collection and the DataSource
    ''' property exist when InitializeReport loads the layout into them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeReport()
    End Sub
#Region "ActiveReports Designer generated code"
    ''' <summary>
    ''' Only these five sections are bound, so no report header or report footer can be reached from
    ''' code. WithEvents lets methods in this class handle their events through Handles clauses.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Private WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader = Nothing
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing
    ''' <summary>
    ''' Public, so code outside the report can reach the SQL data source that the layout defines. It
    ''' is assigned only in InitializeReport and stays Nothing if the layout defines no data source,
    ''' because CType of Nothing yields Nothing.
    ''' </summary>
    Public ds As DataDynamics.ActiveReports.DataSources.SqlDBDataSource = Nothing
    ''' <summary>
    ''' Summary text boxes bound to PageHeader positions 0 to 11; because they live in the page
    ''' header, they repeat on every printed page.
    ''' </summary>
    Private txtEmployee As DataDynamics.ActiveReports.TextBox = Nothing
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
    Private Line As DataDynamics.ActiveReports.Line = Nothing
    Private Label As DataDynamics.ActiveReports.Label = Nothing
    Private Label1 As DataDynamics.ActiveReports.Label = Nothing
    Private Label2 As DataDynamics.ActiveReports.Label = Nothing
    Private Label3 As DataDynamics.ActiveReports.Label = Nothing
    Private Label4 As DataDynamics.ActiveReports.Label = Nothing
    Private Label5 As DataDynamics.ActiveReports.Label = Nothing
    Private Line1 As DataDynamics.ActiveReports.Line = Nothing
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
        ' This must run first, because the DataSource, Sections and Controls used below are filled
        ' only by this load. The namespace-qualified resource name is looked up in the assembly of
        ' Me.GetType, so renaming the layout file or the namespace breaks the match.
        Me.LoadLayout(Me.GetType, "RenreFen.rptPayrollSingleEmp.rpx")
        ' The cast requires the layout's data source to be a SqlDBDataSource. Any other source
        ' type raises InvalidCastException here, while a layout with no source leaves ds as
        ' Nothing.
        Me.ds = CType(Me.DataSource, DataDynamics.ActiveReports.DataSources.SqlDBDataSource)
        Me.PageHeader = CType(Me.Sections("PageHeader"), DataDynamics.ActiveReports.PageHeader)
        Me.GroupHeader1 = CType(Me.Sections("GroupHeader1"), DataDynamics.ActiveReports.GroupHeader)
        Me.Detail = CType(Me.Sections("Detail"), DataDynamics.ActiveReports.Detail)
        Me.GroupFooter1 = CType(Me.Sections("GroupFooter1"), DataDynamics.ActiveReports.GroupFooter)
        Me.PageFooter = CType(Me.Sections("PageFooter"), DataDynamics.ActiveReports.PageFooter)
        ' PageHeader holds 27 controls in their saved order: twelve text boxes at 0 to 11,
        ' fourteen labels at 12 to 25, and Line at 26. Moving or inserting a control in the
        ' designer shifts these indices. The field then binds the wrong control, or
        ' InvalidCastException is thrown when a Label lands where a TextBox is cast.
        Me.txtEmployee = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.txtOneFiveOTTime = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.txtTWOOTime = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.txtPTOTime = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.txtSickTime = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.txtVacTime = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.txtNonVacTime = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.TextBox)
        Me.txtRounding = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.txtOTSettings = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.TextBox)
        Me.txtFromDate = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.TextBox)
        Me.txtToDate = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.TextBox)
        Me.txtRegTime = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.TextBox)
        ' Label6 to Label19 are fourteen labels, so index = label number + 6; Label6 sits at 12
        ' and Label19 at 25, just before Line.
        Me.Label6 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.Label)
        Me.Label7 = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.Label)
        Me.Label8 = CType(Me.PageHeader.Controls(14), DataDynamics.ActiveReports.Label)
        Me.Label9 = CType(Me.PageHeader.Controls(15), DataDynamics.ActiveReports.Label)
        Me.Label10 = CType(Me.PageHeader.Controls(16), DataDynamics.ActiveReports.Label)
        Me.Label11 = CType(Me.PageHeader.Controls(17), DataDynamics.ActiveReports.Label)
        Me.Label12 = CType(Me.PageHeader.Controls(18), DataDynamics.ActiveReports.Label)
        Me.Label13 = CType(Me.PageHeader.Controls(19), DataDynamics.ActiveReports.Label)
        Me.Label14 = CType(Me.PageHeader.Controls(20), DataDynamics.ActiveReports.Label)
        Me.Label15 = CType(Me.PageHeader.Controls(21), DataDynamics.ActiveReports.Label)
        Me.Label16 = CType(Me.PageHeader.Controls(22), DataDynamics.ActiveReports.Label)
        Me.Label17 = CType(Me.PageHeader.Controls(23), DataDynamics.ActiveReports.Label)
        Me.Label18 = CType(Me.PageHeader.Controls(24), DataDynamics.ActiveReports.Label)
        Me.Label19 = CType(Me.PageHeader.Controls(25), DataDynamics.ActiveReports.Label)
        Me.Line = CType(Me.PageHeader.Controls(26), DataDynamics.ActiveReports.Line)
        ' GroupHeader1 indices restart at 0: six labels at 0 to 5 and Line1 at 6. They print at
        ' the start of each group rather than on each page.
        Me.Label = CType(Me.GroupHeader1.Controls(0), DataDynamics.ActiveReports.Label)
        Me.Label1 = CType(Me.GroupHeader1.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label2 = CType(Me.GroupHeader1.Controls(2), DataDynamics.ActiveReports.Label)
        Me.Label3 = CType(Me.GroupHeader1.Controls(3), DataDynamics.ActiveReports.Label)
        Me.Label4 = CType(Me.GroupHeader1.Controls(4), DataDynamics.ActiveReports.Label)
        Me.Label5 = CType(Me.GroupHeader1.Controls(5), DataDynamics.ActiveReports.Label)
        Me.Line1 = CType(Me.GroupHeader1.Controls(6), DataDynamics.ActiveReports.Line)
        ' Detail fields take positions 0 to 5 and print once for each record read from the data
        ' source.
        Me.txtDateIn = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.txtTimeIn = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.txtDateOut = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.txtTimeOut = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.txtRHours = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.txtRMinutes = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
    End Sub

#End Region

End Class
