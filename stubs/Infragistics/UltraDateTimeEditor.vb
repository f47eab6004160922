' Stand-in for Infragistics.Win.UltraWinEditors.UltraDateTimeEditor: a WinForms DateTimePicker whose
' Value may also be empty (set to "" or Nothing). MaskInput "{LOC}mm/dd/yyyy" edits a date,
' "{LOC}hh:mm tt" a time with up/down buttons. DateTime of an empty editor is 1/1/1753, the value the
' callers turn into Null.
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
                Return MyBase.Value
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
                Return MyBase.Value
            End Get
        End Property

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

        ' While it has the focus an empty editor shows its fields, so that they can be typed into.
        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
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
