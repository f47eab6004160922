' Stand-in for Infragistics.Win.UltraWinEditors.UltraDateTimeEditor: a WinForms DateTimePicker whose
' Value may also be empty (set to "" or Nothing), until a user types or picks one. MaskInput
' "{LOC}mm/dd/yyyy" edits a date (typed, or picked from the calendar), "{LOC}hh:mm tt" a time (typed,
' or picked with the up/down keys and buttons). DateTime of an empty editor is 1/1/1753, the value
' the callers turn into Null. The members that only dress it are plain properties.
Namespace Infragistics.Win.UltraWinEditors

    Public Class UltraDateTimeEditor
        Inherits DateTimePicker
        Implements System.ComponentModel.ISupportInitialize

        Private m_Empty As Boolean = True
        Private m_Mask As String = "{LOC}mm/dd/yyyy"
        Private m_Setting As Boolean

        Public Sub New()
            Me.Format = DateTimePickerFormat.Custom
            ShowFormat()
        End Sub

        Public Property Appearance As Appearance
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property FlatMode As Boolean
        Public Property SpinButtonDisplayStyle As ButtonDisplayStyle
        Public Property DropDownButtonDisplayStyle As ButtonDisplayStyle

        Public Property MaskInput As String
            Get
                Return m_Mask
            End Get
            Set(ByVal value As String)
                m_Mask = value
                ' A time has no calendar to drop down, so it is picked with the up/down buttons.
                Me.ShowUpDown = Not value.Contains("yy")
                ShowFormat()
            End Set
        End Property

        ''' <summary>The date, or Nothing while the editor is empty.</summary>
        Public Shadows Property Value As Object
            Get
                If m_Empty Then Return Nothing
                Return Shown()
            End Get
            Set(ByVal value As Object)
                m_Setting = True
                If value Is Nothing OrElse IsDBNull(value) OrElse CStr(value) = "" Then
                    m_Empty = True
                Else
                    MyBase.Value = CDate(value)
                    m_Empty = False
                End If
                m_Setting = False
                ShowFormat()
            End Set
        End Property

        Public ReadOnly Property DateTime As Date
            Get
                If m_Empty Then Return New Date(1753, 1, 1)
                Return Shown()
            End Get
        End Property

        ' The value to the mask's precision: a date, or a time to the minute.
        Private Function Shown() As Date
            Dim d As Date = MyBase.Value
            If Not Me.ShowUpDown Then Return d.Date
            Return d.Date.AddHours(d.Hour).AddMinutes(d.Minute)
        End Function

        Private Sub ShowFormat()
            If m_Empty AndAlso Not Me.Focused Then
                Me.CustomFormat = " "
            Else
                Me.CustomFormat = m_Mask.Replace("{LOC}", "").Replace("mm/dd", "MM/dd")
            End If
        End Sub

        ' What a user types or picks fills the editor.
        Protected Overrides Sub OnValueChanged(ByVal e As EventArgs)
            If Not m_Setting AndAlso m_Empty Then
                m_Empty = False
                ShowFormat()
            End If
            MyBase.OnValueChanged(e)
        End Sub

        ' Mono's picker takes no typed hours or minutes, nor a date typed whole: the digits typed into a
        ' time fill it as h, hh, hmm or hhmm, and a or p sets the half of the day; a date is taken once it
        ' reads m/d/yyyy or mmddyyyy. Digits typed into a date also go to Mono's own handling first, which
        ' fills the part that is selected.
        Private m_Typed As String = ""

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Me.ShowUpDown AndAlso "0123456789aApP".Contains(e.KeyChar) Then
                Dim t As Date = MyBase.Value
                Dim h As Integer = t.Hour Mod 12, m As Integer = t.Minute, pm As Boolean = t.Hour >= 12
                If Char.IsDigit(e.KeyChar) Then
                    m_Typed = If(m_Typed.Length = 4, "", m_Typed) & e.KeyChar
                    h = CInt(m_Typed)
                    m = 0
                    If m_Typed.Length > 2 Then
                        m = h Mod 100
                        h = h \ 100
                    End If
                Else
                    pm = "pP".Contains(e.KeyChar)
                    m_Typed = ""
                End If
                If h <= 12 AndAlso m < 60 Then MyBase.Value = t.Date.AddHours(h Mod 12 + If(pm, 12, 0)).AddMinutes(m)
                e.Handled = True
            ElseIf Not Me.ShowUpDown AndAlso "0123456789/".Contains(e.KeyChar) Then
                MyBase.OnKeyPress(e)
                m_Typed = If(m_Typed.Length = 10, "", m_Typed) & e.KeyChar
                Dim d As Date
                If Date.TryParseExact(m_Typed, {"M/d/yyyy", "MMddyyyy"}, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) AndAlso d >= Me.MinDate Then
                    MyBase.Value = d
                    m_Typed = ""
                End If
                Return
            End If
            MyBase.OnKeyPress(e)
        End Sub

        ' While it has the focus an empty editor shows its fields, so that they can be typed into.
        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            m_Typed = ""
            MyBase.OnGotFocus(e)
            ShowFormat()
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            ShowFormat()
        End Sub

        Protected Overrides Sub OnCloseUp(ByVal e As EventArgs)
            If m_Empty Then
                m_Empty = False
                ShowFormat()
            End If
            MyBase.OnCloseUp(e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
