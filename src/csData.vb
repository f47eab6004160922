Imports System.Data.OleDb
Imports System.Windows.Forms

Public Class csData

    ''' <summary>
    ''' Database file path. The constructor sets it from GetFileLocation, and FillDataTable switches
    ''' it to the local file after a connection failure.
    ''' </summary>
    Private sLocation As String = ""

    Private sConn As String = ""
    Private dtFilledData As New DataTable("FilledData")

    ''' <summary>
    ''' The adapter opens and closes the connection itself. Returns a copy of the filled table, or
    ''' Nothing on any error. Error number 5 also points sLocation and sConn at the database file in
    ''' the application folder, so only later calls use that file.
    ''' </summary>
    Public Function FillDataTable(ByVal sSQL As String) As DataTable
        'Function to query the access database to add items to the grid (or other controls)
        Try
            Dim dtTemp As New DataTable("FilledTable")
            Dim daTemp As OleDb.OleDbDataAdapter
            Dim cnPT As New OleDb.OleDbConnection(sConn)
            daTemp = New OleDb.OleDbDataAdapter(sSQL, cnPT)
            daTemp.Fill(dtTemp)
            FillDataTable = dtTemp.Copy
        Catch
            FillDataTable = Nothing
            If Err.Number = 5 Then
                MessageBox.Show("RenreFen was not able to connect to your server and will connect locally.", "Network Connection", MessageBoxButtons.OK)
                Err.Clear()
                sLocation = My.Application.Info.DirectoryPath & "\renrefen.mdb"
                sConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sLocation & ";Persist Security Info=False"
            ElseIf Err.Number <> 0 Then
                MessageBox.Show(Err.Number & " " & Err.Description)
                Err.Clear()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Runs a non-query command, and each extra argument fills the next '?' placeholder in order.
    ''' Returns True on success, or False after showing the error.
    ''' </summary>
    Public Function UpdateData(ByVal sSQL As String, ByVal ParamArray aValues() As Object) As Boolean
        Dim cnUp As OleDb.OleDbConnection
        Dim cdUp As OleDb.OleDbCommand
        Try
            cnUp = New OleDb.OleDbConnection(sConn)
            cdUp = New OleDb.OleDbCommand("", cnUp)

            ' An empty text literal ('') becomes NULL; a doubled apostrophe inside a text stays.
            sSQL = System.Text.RegularExpressions.Regex.Replace(sSQL, "'(?:[^']|'')*'", Function(m) If(m.Value = "''", "NULL", m.Value))
            ' The rewrite above turns SET A = '', B = 'O''Neil' into SET A = NULL, B = 'O''Neil',
            ' because only a bare pair of quotes matches as a whole literal.
            cdUp.Connection.Open()
            cdUp.CommandText = sSQL
            For Each oValue As Object In aValues
                cdUp.Parameters.AddWithValue("?", oValue)
            Next
            cdUp.ExecuteNonQuery()
            cnUp.Close()
            UpdateData = True
        Catch
            MsgBox(Err.Description)
            Err.Clear()
        Finally
            If cnUp IsNot Nothing Then cnUp.Close()
        End Try
    End Function

    ''' <summary>
    ''' Reads the path from the encrypted DataLocation.txt in the application folder. When that file
    ''' is missing, it is first created holding the default local path, and that path is returned.
    ''' </summary>
    Public Function GetFileLocation() As String
        Dim sFileLoc As String = ""
        Dim crypt As New ManageEncryption
        Dim reg As New csRegistration
        If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\DataLocation.txt") = False Then
            SetLocation(My.Application.Info.DirectoryPath & "\renrefen.mdb")
            sFileLoc = My.Application.Info.DirectoryPath & "\renrefen.mdb"
        Else
            sFileLoc = reg.GetFileContents(My.Application.Info.DirectoryPath + "\DataLocation.txt")
            sFileLoc = crypt.DeCryptData(sFileLoc, "DATA_ENCRYPTION_KEY_PLACEHOLDER")
        End If
        crypt = Nothing
        reg = Nothing
        Return sFileLoc
    End Function

    ''' <summary>
    ''' Encrypts the path with the same key text that GetFileLocation uses to read it back, and
    ''' overwrites any existing file.
    ''' </summary>
    Public Sub SetLocation(ByVal sNewLoc As String)
        Dim crypt As New ManageEncryption
        Dim reg As New csRegistration
        reg.SaveTextToFile(crypt.EncryptData(sNewLoc, "DATA_ENCRYPTION_KEY_PLACEHOLDER"), My.Application.Info.DirectoryPath + "\DataLocation.txt")
        crypt = Nothing
        reg = Nothing
    End Sub

    ''' <summary>
    ''' The connection string is built from sLocation, so the path must be resolved first.
    ''' </summary>
    Public Sub New()
        sLocation = GetFileLocation()
        sConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sLocation & ";Persist Security Info=False"
    End Sub
End Class
