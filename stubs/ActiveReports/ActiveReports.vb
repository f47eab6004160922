' A stand-in for DataDynamics.ActiveReports, the report library RenreFen's reports are built on, which
' no package registry serves. It is no renderer: it holds only what the report classes, the print
' forms and the preview window call. A report reads its sections and controls from a plain .rpx (XML)
' layout embedded in the program, and Run lays it out from its DataSource (a DataTable) as lines of
' text in its Document, on a grid of 10 characters and 5 lines to the inch; the Viewer lists them.
' A layout: <Report><PageHeader Name="PageHeader"><Label Text="Employee:" Left="0" Top="0"/>
' <TextBox DataField="Employee" Left="1" Top="0"/><Line Left="0" Top="0.2" Width="7.5"/></PageHeader>
' <GroupHeader Name="GroupHeader1" DataField="EmpID">...</GroupHeader><Detail Name="Detail">...</Report>
Imports System.Collections.ObjectModel
Imports System.Globalization
Imports System.Xml

Namespace Global.DataDynamics.ActiveReports

    Public Class ReportException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ActiveReport
        Public ReadOnly Sections As New SectionCollection
        ''' <summary>The report's data: a DataTable.</summary>
        Public DataSource As Object
        Public ReadOnly Document As New Global.DataDynamics.ActiveReports.Document.Document

        ''' <summary>Reads the sections and controls from the layout embedded in type's assembly.</summary>
        Public Sub LoadLayout(ByVal type As Type, ByVal resourceName As String)
            Dim xml As New XmlDocument
            Using stream As IO.Stream = type.Assembly.GetManifestResourceStream(resourceName)
                If stream Is Nothing Then Throw New ReportException("There is no layout " & resourceName & " in " & type.Assembly.GetName.Name & ".")
                xml.Load(stream)
            End Using
            Sections.Clear()
            For Each eSection As XmlElement In xml.DocumentElement.ChildNodes.OfType(Of XmlElement)()
                Dim oSection As Section = Build(Of Section)(eSection)
                For Each eControl As XmlElement In eSection.ChildNodes.OfType(Of XmlElement)()
                    oSection.Controls.Add(Build(Of ARControl)(eControl))
                Next
                Sections.Add(oSection)
            Next
        End Sub

        ' An element names a section or control type of this library; its attributes set its fields.
        Private Shared Function Build(Of T As Class)(ByVal e As XmlElement) As T
            Dim oType As Type = GetType(ActiveReport).Assembly.GetType("DataDynamics.ActiveReports." & e.Name)
            If oType Is Nothing OrElse Not GetType(T).IsAssignableFrom(oType) Then Throw New ReportException("The layout has an unknown " & GetType(T).Name & " " & e.Name & ".")
            Dim o As T = DirectCast(Activator.CreateInstance(oType), T)
            For Each a As XmlAttribute In e.Attributes
                Dim f As Reflection.FieldInfo = oType.GetField(a.Name)
                If f Is Nothing Then Throw New ReportException(e.Name & " has no " & a.Name & ".")
                f.SetValue(o, Convert.ChangeType(a.Value, f.FieldType, CultureInfo.InvariantCulture))
            Next
            Return o
        End Function

        ''' <summary>
        ''' Lays the report out into Document: report and page header once, the group header at each
        ''' new value of its DataField, the detail for each row, then the footers. Headers show the
        ''' first row of what they head, footers the last. The document is complete when Run returns.
        ''' </summary>
        Public Sub Run(ByVal syncDocument As Boolean)
            Dim table As DataTable = TryCast(DataSource, DataTable)
            If table Is Nothing Then Throw New ReportException("The report's DataSource is not a DataTable.")
            Dim rows As List(Of DataRow) = table.Rows.Cast(Of DataRow)().ToList()
            Dim group As GroupHeader = Sections.OfType(Of GroupHeader)().FirstOrDefault()
            Dim lines As List(Of String) = Document.Lines
            lines.Clear()
            Print(Of ReportHeader)(rows.FirstOrDefault())
            Print(Of PageHeader)(rows.FirstOrDefault())
            For i As Integer = 0 To rows.Count - 1
                If group IsNot Nothing AndAlso (i = 0 OrElse Not Equals(group.Value(rows(i)), group.Value(rows(i - 1)))) Then
                    If i > 0 Then Print(Of GroupFooter)(rows(i - 1))
                    group.Print(rows(i), lines)
                End If
                Print(Of Detail)(rows(i))
            Next
            If group IsNot Nothing AndAlso rows.Count > 0 Then Print(Of GroupFooter)(rows.Last())
            Print(Of PageFooter)(rows.LastOrDefault())
            Print(Of ReportFooter)(rows.LastOrDefault())
            Document.OnChanged()
        End Sub

        Private Sub Print(Of T As Section)(ByVal row As DataRow)
            For Each oSection As T In Sections.OfType(Of T)()
                oSection.Print(row, Document.Lines)
            Next
        End Sub
    End Class

    Public Class SectionCollection
        Inherits KeyedCollection(Of String, Section)
        Protected Overrides Function GetKeyForItem(ByVal item As Section) As String
            Return item.Name
        End Function
    End Class

    Public Class Section
        Public Name As String = ""
        Public ReadOnly Controls As New List(Of ARControl)

        ' Controls on one line (Top * 5) are joined left to right, each starting at column Left * 10
        ' or one space after the text before it.
        Friend Sub Print(ByVal row As DataRow, ByVal lines As List(Of String))
            Dim grid As New List(Of String)
            For Each c As ARControl In Controls.OrderBy(Function(x) x.Left)
                Dim iLine As Integer = CInt(c.Top * 5), iColumn As Integer = CInt(c.Left * 10)
                Do While grid.Count <= iLine
                    grid.Add("")
                Loop
                Dim sLine As String = grid(iLine)
                grid(iLine) = If(sLine = "" OrElse sLine.Length < iColumn, sLine.PadRight(iColumn), sLine & " ") & c.Show(row)
            Next
            lines.AddRange(grid.Select(Function(s) s.TrimEnd()))
        End Sub
    End Class

    Public Class ReportHeader
        Inherits Section
    End Class
    Public Class PageHeader
        Inherits Section
    End Class
    Public Class GroupHeader
        Inherits Section
        ''' <summary>The column whose change starts a new group; empty for one group.</summary>
        Public DataField As String = ""
        Friend Function Value(ByVal row As DataRow) As Object
            Return If(DataField = "", Nothing, row(DataField))
        End Function
    End Class
    Public Class Detail
        Inherits Section
    End Class
    Public Class GroupFooter
        Inherits Section
    End Class
    Public Class PageFooter
        Inherits Section
    End Class
    Public Class ReportFooter
        Inherits Section
    End Class

    Public MustInherit Class ARControl
        Public Name As String = ""
        ''' <summary>Place in its section, in inches.</summary>
        Public Left As Single
        Public Top As Single
        Friend MustOverride Function Show(ByVal row As DataRow) As String
    End Class

    Public Class Label
        Inherits ARControl
        Public Text As String = ""
        Friend Overrides Function Show(ByVal row As DataRow) As String
            Return Text
        End Function
    End Class

    Public Class TextBox
        Inherits ARControl
        Public DataField As String = ""
        ''' <summary>A .NET format for a value that takes one (a date, a number), e.g. M/d/yyyy.</summary>
        Public OutputFormat As String = ""
        ''' <summary>The value shown for the row last laid out.</summary>
        Public Text As String = ""
        Friend Overrides Function Show(ByVal row As DataRow) As String
            If row IsNot Nothing AndAlso Not row.Table.Columns.Contains(DataField) Then Throw New ReportException(Name & ": the data has no column " & DataField & ".")
            Dim value As Object = If(row Is Nothing, "", row(DataField))
            Text = If(OutputFormat <> "" AndAlso TypeOf value Is IFormattable, DirectCast(value, IFormattable).ToString(OutputFormat, Nothing), value.ToString())
            Return Text
        End Function
    End Class

    Public Class Line
        Inherits ARControl
        Public Width As Single
        Friend Overrides Function Show(ByVal row As DataRow) As String
            Return New String("-"c, CInt(Width * 10))
        End Function
    End Class

End Namespace

Namespace Global.DataDynamics.ActiveReports.DataSources
    ''' <summary>A data source a layout may name; RenreFen's layouts name none and set DataSource instead.</summary>
    Public Class SqlDBDataSource
    End Class
End Namespace

Namespace Global.DataDynamics.ActiveReports.Document
    ''' <summary>A laid-out report: its lines of text.</summary>
    Public Class Document
        Public ReadOnly Lines As New List(Of String)
        ''' <summary>Raised when Run has filled the document.</summary>
        Public Event Changed As EventHandler
        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Overrides Function ToString() As String
            Return String.Join(Environment.NewLine, Lines)
        End Function
    End Class
End Namespace

Namespace Global.DataDynamics.ActiveReports.Viewer
    ''' <summary>Shows a Document's lines, again each time Run fills it.</summary>
    Public Class Viewer
        Inherits System.Windows.Forms.TextBox
        Private WithEvents m_Document As Global.DataDynamics.ActiveReports.Document.Document

        Public Sub New()
            Multiline = True
            Me.ReadOnly = True
            WordWrap = False
            ScrollBars = System.Windows.Forms.ScrollBars.Both
            BackColor = System.Drawing.Color.White
            Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 9)
        End Sub

        Public Property Document() As Global.DataDynamics.ActiveReports.Document.Document
            Get
                Return m_Document
            End Get
            Set(ByVal value As Global.DataDynamics.ActiveReports.Document.Document)
                m_Document = value
                m_Document_Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub m_Document_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles m_Document.Changed
            Text = If(m_Document Is Nothing, "", m_Document.ToString())
        End Sub
    End Class
End Namespace
