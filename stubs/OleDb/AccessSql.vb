' Part of the stand-in for the Jet OLE DB provider: puts the Access SQL the program sends into
' SQLite's terms, reading it token by token so that text inside literals is never touched.
'   'text' and "text"  -> 'text' (both are text to Access), US date text becoming a date
'   #date#             -> the date
'   +                  -> || (Access joins text with +, and Null + text is Null as with ||)
'   [name]             -> as it is
' A date is ISO text, 'yyyy-MM-dd HH:mm:ss': in DATETIME columns it sorts and compares as a date
' and Mono.Data.Sqlite reads it back as a DateTime. True/False, iif, Is Null, Between, Count and
' Access's joins with parentheses SQLite runs as they are; Format is FormatFunction.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions

Friend Module AccessSql
    Private ReadOnly US As CultureInfo = CultureInfo.GetCultureInfo("en-US")
    ' Date text as Now.ToString and the date editors write it: 12/15/2026 3:21:44 PM, 12/15/2026, 8:00 AM.
    Private ReadOnly UsDate As New Regex("^(\d{1,2}/\d{1,2}/\d{4})? *(\d{1,2}:\d\d(:\d\d)? *([AP]M)?)?$", RegexOptions.IgnoreCase)

    Public Function Translate(ByVal sql As String) As String
        Dim out As New StringBuilder
        Dim i As Integer = 0
        Do While i < sql.Length
            Dim c As Char = sql(i)
            Dim close As Integer = -1
            Select Case c
                Case "'"c, """"c : close = ClosingQuote(sql, i)
                Case "#"c : close = sql.IndexOf("#"c, i + 1)
                Case "["c : close = sql.IndexOf("]"c, i + 1)
            End Select
            If close < 0 Then ' not a literal (or one left open, which SQLite then reports)
                out.Append(If(c = "+"c, "||", CStr(c)))
                i += 1
            Else
                Dim body As String = sql.Substring(i + 1, close - i - 1)
                Select Case c
                    Case "#"c : out.Append(Quote(Iso(Date.Parse(body, US, DateTimeStyles.NoCurrentDateDefault))))
                    Case "["c : out.Append(sql, i, close - i + 1)
                    Case Else : out.Append(Quote(Value(body.Replace(c & c, c))))
                End Select
                i = close + 1
            End If
        Loop
        Return out.ToString
    End Function

    ' A value for SQLite: dates and US date text become ISO text, anything else stays as it is.
    Public Function Value(ByVal v As Object) As Object
        Dim d As Date
        If TypeOf v Is String AndAlso UsDate.IsMatch(v) AndAlso Date.TryParse(v, US, DateTimeStyles.NoCurrentDateDefault, d) Then v = d
        If TypeOf v Is Date Then Return Iso(v)
        Return v
    End Function

    Private ReadOnly IsoDate As New Regex("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$")

    Public Function IsIsoDate(ByVal v As Object) As Boolean
        Return TypeOf v Is String AndAlso IsoDate.IsMatch(v)
    End Function

    Private Function Iso(ByVal d As Date) As String
        ' Access keeps a time of day alone on its day zero, 12/30/1899.
        If d.Date = Date.MinValue Then d = New Date(1899, 12, 30).Add(d.TimeOfDay)
        Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    Private Function Quote(ByVal text As String) As String
        Return "'" & text.Replace("'", "''") & "'"
    End Function

    ' The quote that ends the literal opening at index open; a doubled quote is one quote inside it.
    Private Function ClosingQuote(ByVal sql As String, ByVal open As Integer) As Integer
        Dim i As Integer = sql.IndexOf(sql(open), open + 1)
        Do While i >= 0 AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = sql(open)
            i = sql.IndexOf(sql(open), i + 2)
        Loop
        Return i
    End Function
End Module
