' A stand-in for the Jet OLE DB provider (OleDbConnection, OleDbCommand, OleDbDataAdapter), which
' Mono lacks. The file named by the connection string's Data Source is a SQLite database, reached
' through Mono.Data.Sqlite; the Access SQL sent to it is first put into SQLite's terms (AccessSql).
Imports System.Data.Common
Imports System.Globalization
Imports Mono.Data.Sqlite

Public Class OleDbConnection
    Friend ReadOnly Sqlite As SqliteConnection

    Public Sub New(ByVal connectionString As String)
        Dim jet As New DbConnectionStringBuilder With {.ConnectionString = connectionString}
        ' The program builds its paths with "\"; SQLite takes "/" everywhere. Like Jet, a missing file is an error.
        Dim target As New SqliteConnectionStringBuilder With {.DataSource = CStr(jet("Data Source")).Replace("\", "/"), .FailIfMissing = True}
        Sqlite = New SqliteConnection(target.ToString)
    End Sub

    Public Sub Open()
        Sqlite.Open()
    End Sub

    Public Sub Close()
        Sqlite.Close()
    End Sub
End Class

Public Class OleDbCommand
    Public Property CommandText As String
    Public Property Connection As OleDbConnection
    Public ReadOnly Property Parameters As New OleDbParameterCollection

    Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
        CommandText = cmdText
        Me.Connection = connection
    End Sub

    Public Function ExecuteNonQuery() As Integer
        Return ToSqlite().ExecuteNonQuery()
    End Function

    Friend Function ToSqlite() As SqliteCommand
        Dim cmd As New SqliteCommand(AccessSql.Translate(CommandText), Connection.Sqlite)
        ' Unnamed, so that SQLite binds them to the ? marks in order, as OLE DB does.
        For Each value As Object In Parameters.Values
            cmd.Parameters.Add(New SqliteParameter With {.Value = AccessSql.Value(value)})
        Next
        Return cmd
    End Function
End Class

Public Class OleDbParameterCollection
    Friend ReadOnly Values As New List(Of Object)

    ' OLE DB binds parameters by position: the name only labels the value.
    Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
        Values.Add(value)
    End Sub
End Class

Public Class OleDbDataAdapter
    Private ReadOnly command As OleDbCommand

    Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
        command = New OleDbCommand(selectCommandText, selectConnection)
    End Sub

    ' Opens the connection if it is closed and closes it again, as a data adapter does.
    Public Function Fill(ByVal dataTable As DataTable) As Integer
        Dim count As Integer = New SqliteDataAdapter(command.ToSqlite()).Fill(dataTable)
        ' A date the SQL itself holds (#1/31/2027# as FromDate) has no column type to make it a date
        ' for SQLite, so it comes as ISO text; Access gives it as a date.
        For Each text As DataColumn In dataTable.Columns.Cast(Of DataColumn).ToList
            Dim values = dataTable.Rows.Cast(Of DataRow).Select(Function(r) r(text)).Where(Function(v) Not IsDBNull(v))
            If text.DataType Is GetType(String) AndAlso values.Any AndAlso values.All(AddressOf AccessSql.IsIsoDate) Then
                Dim dates As DataColumn = dataTable.Columns.Add(Nothing, GetType(Date))
                For Each r As DataRow In dataTable.Rows
                    r(dates) = r(text)
                Next
                dates.SetOrdinal(text.Ordinal)
                dataTable.Columns.Remove(text)
                dates.ColumnName = text.ColumnName
                dataTable.AcceptChanges()
            End If
        Next
        Return count
    End Function
End Class

' Access's Format(value, style) in SQL, e.g. Format(ClockIn, "Short Date"). Mono.Data.Sqlite finds
' this class by its attribute and adds it to each connection it opens.
<SqliteFunction(Name:="Format", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend Class FormatFunction
    Inherits SqliteFunction

    Public Overrides Function Invoke(ByVal args() As Object) As Object
        If IsDBNull(args(0)) Then Return DBNull.Value
        Dim style As String = CStr(args(1))
        ' Access's Medium Time has hours and minutes only (03:21 PM); VB's Format adds the seconds.
        If String.Equals(style, "Medium Time", StringComparison.OrdinalIgnoreCase) Then style = "hh:mm tt"
        Return Strings.Format(Date.Parse(CStr(args(0)), CultureInfo.InvariantCulture), style)
    End Function
End Class
