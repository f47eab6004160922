''' <summary>
''' Computes elapsed days, hours and minutes between a clock-in and a clock-out time, after shifting
''' both times by a per-minute rounding variance read from the database. The constructor loads the
''' rounding rows once per instance. The DateIn and DateOut setters snap each time to a whole
''' minute, and RoundID selects which rounding rows apply. CalcAll must run after those three are
''' set; it fills the values read back through TDays, THours, TMinutes and DaysHours.
''' </summary>
Public Class csCalcTime
  'calculates the time
  Private dtDateIn As DateTime
  Private dtDateOut As DateTime
  Private dtTimeIn As DateTime
  Private dtTimeOut As DateTime
  Private lMinutes As Long
  Private lHours As Long
  Private lDays As Long
  Private lRoundMinutes As Long
  Private lAutoLunch As Long
  Private sDaysHours As String
  Private iRoundID As Integer
  Private dtRounding As New DataTable("Rounding")

#Region "-- Public Properties --"
  ''' <summary>
  ''' Defaults to 0 when never set; RoundTime reads it during CalcAll, so it must be set before that
  ''' call.
  ''' </summary>
  Public WriteOnly Property RoundID() As Integer
    Set(ByVal Value As Integer)
      iRoundID = Value
    End Set
  End Property
  Public Property DateIn() As DateTime
    Get
      Return Me.dtDateIn
    End Get
    Set(ByVal Value As DateTime)
      Me.dtDateIn = Value
      ' Rounds to the nearest minute: 0 to 30 seconds drop back and 31 to 59 move forward, so
      ' 8:15:30 becomes 8:15:00 and 8:15:31 becomes 8:16:00.
      If Me.dtDateIn.Second < 31 Then

        Me.dtDateIn = DateAdd(DateInterval.Second, Me.dtDateIn.Second * -1, Me.dtDateIn)
      Else
        Me.dtDateIn = DateAdd(DateInterval.Second, 60 - Me.dtDateIn.Second, Me.dtDateIn)

      End If
    End Set
  End Property
  Public Property DateOut() As DateTime
    Get
      Return Me.dtDateOut
    End Get
    Set(ByVal Value As DateTime)
      Me.dtDateOut = Value

      If Me.dtDateOut.Second < 31 Then
        Me.dtDateOut = DateAdd(DateInterval.Second, Me.dtDateOut.Second * -1, Me.dtDateOut)

      Else
        Me.dtDateOut = DateAdd(DateInterval.Second, 60 - Me.dtDateOut.Second, Me.dtDateOut)
      End If
    End Set
  End Property
  Public ReadOnly Property TimeIn() As DateTime
    Get
      Return Me.dtTimeIn
    End Get
  End Property
  Public ReadOnly Property TimeOut() As DateTime
    Get
      Return Me.dtTimeOut
    End Get
  End Property
  Public ReadOnly Property TMinutes() As Long
    Get
      Return Me.lMinutes
    End Get
  End Property
  Public ReadOnly Property THours() As Long
    Get
      Return Me.lHours
    End Get
  End Property
  Public ReadOnly Property TDays() As Long
    Get
      Return Me.lDays
    End Get
  End Property
  Public ReadOnly Property DaysHours() As String
    Get
      Return Me.sDaysHours
    End Get
  End Property
#End Region

#Region "-- Private Functions --"
  ''' <summary>
  ''' Total whole minutes between the stored times; CalcAll later reduces this to the minutes left
  ''' after whole days and hours.
  ''' </summary>
  Private Sub CalcTMinutes()
    Me.lMinutes = DateDiff(DateInterval.Minute, Me.dtDateIn, Me.dtDateOut)
  End Sub
  Private Sub CalcTHours()
    Me.lHours = DateDiff(DateInterval.Hour, Me.dtDateIn, Me.dtDateOut)
  End Sub
  Private Sub CalcTDays()
    Me.lDays = DateDiff(DateInterval.Day, Me.dtDateIn, Me.dtDateOut)
  End Sub
  Private Sub CalcDaysHours()
    ' Produces text such as "0D 9H 45M"; it must run after CalcAll has reduced lHours and
    ' lMinutes, or it would show totals instead of remainders.
    Me.sDaysHours = Me.lDays.ToString & "D " & Me.lHours & "H " & Me.lMinutes & "M"
  End Sub

#End Region

#Region "-- Public Functions --"
  Public Sub CalcAll()
    'Roundup minutes if time is set
    Dim lTotalHours As Long
    Dim lTotalDayMinutes As Long = 0
    Dim lTotalHourMinutes As Long = 0
    lTotalHours = 0
    ' Rounding overwrites dtDateIn and dtDateOut, so the differences below use the rounded times
    ' and each further CalcAll shifts them again.
    RoundTime()
    CalcTMinutes()
    CalcTHours()
    CalcTDays()
    'Remove the whole days from the hours
    lTotalHours = Me.lDays * 24
    Me.lHours -= lTotalHours
    'Remove the whole days and hours from the minutes
    lTotalDayMinutes = Me.lDays * 1440
    lTotalHourMinutes = Me.lHours * 60
    Me.lMinutes -= lTotalDayMinutes + lTotalHourMinutes
    CalcDaysHours()
  End Sub
  ''' <summary>
  ''' Codes 0 to 6 match the IDs offered by csCompany.LoadRounding; any other value falls back to
  ''' "No Rounding".
  ''' </summary>
  Public Function ReturnRoundingDesc(ByVal iRounding As Integer) As String
    Select Case iRounding
      Case 0
        Return "No Rounding"
      Case 1
        Return "3 Minute Rounding"
      Case 2
        Return "5 Minute Rounding"
      Case 3
        Return "6 Minute Rounding"
      Case 4
        Return "10 Minute Rounding"
      Case 5
        Return "12 Minute Rounding"
      Case 6
        Return "15 Minute Rounding"
      Case Else
        Return "No Rounding"
    End Select
  End Function
  Public Function ReturnOTDesc(ByVal iOTSetting As Integer) As String
    Select Case iOTSetting
      Case 0
        Return "Overtime Not Calculated"
      Case 1
        Return "OT Caclulated at 1.5x for over 40 Hours a week"
      Case 2
        Return "OT Caclulated at 1.5x for over 8 Hours a a day and 2.0x over 12 hours a day"
      Case Else
        Return "Overtime Not Calculated'"
    End Select
  End Function
#End Region

#Region "-- Rounding --"
  Private Sub LoadRounding()
    'Loads the round times selected in the rounding table
    Dim conData As New csData
    Me.dtRounding = conData.FillDataTable("SELECT RoundingID, RecordedMinute, VarienceMinute FROM tblEmpMinuteRounding")
  End Sub
  Public Sub New()
    LoadRounding()
  End Sub
  ''' <summary>
  ''' Returns the VarienceMinute of a row whose RoundingID and RecordedMinute match; if several rows
  ''' match, the last one wins, and 0 leaves the time unchanged when none match.
  ''' </summary>
  Private Function GetRoundVariance(ByVal RoundID As Integer, ByVal Minute As Integer) As Integer
    'Returns the variance between clock time and recorded time to the minute
    Dim i As Integer = 0
    Dim dr As DataRow = Nothing
    Dim iVariance As Integer = 0

    For i = 0 To Me.dtRounding.Rows.Count - 1
      dr = Me.dtRounding.Rows(i)

      If dr(0).ToString = RoundID Then
        If dr(1).ToString = Minute Then
          iVariance = CInt(dr(2))
        End If
      End If
    Next


    Return iVariance
  End Function
  ''' <summary>
  ''' Each time moves by the variance stored for its own minute, so clock-in and clock-out may shift
  ''' by different amounts.
  ''' </summary>
  Private Sub RoundTime()
    'Goes to the database and pulls the round time information.
    'And translates the data into the proper amoun of times we need to add or subtract 
    'from our stop and go times
    Me.dtDateIn = DateAdd(DateInterval.Minute, GetRoundVariance(Me.iRoundID, Me.dtDateIn.Minute), Me.dtDateIn)
    Me.dtDateOut = DateAdd(DateInterval.Minute, GetRoundVariance(Me.iRoundID, Me.dtDateOut.Minute), Me.dtDateOut)

  End Sub
#End Region


End Class
