Imports System.Windows.Forms

Public Class csRegistration

    Private bIsNetWork As Boolean
    Private bIsDemo As Boolean
    Private bIsExpired As Boolean
    ''' <summary>
    ''' Days left until the demo expiry date, negative once that date has passed.
    ''' </summary>
    Private iExpDays As Long
    Private dExpireDate As Date

    Public ReadOnly Property IsDemo() As Boolean
        Get
            Return bIsDemo
        End Get
    End Property

    Public ReadOnly Property IsExpired() As Boolean
        Get
            Return bIsExpired
        End Get
    End Property

    Public ReadOnly Property ExpDays() As Long
        Get
            Return iExpDays
        End Get
    End Property

    Public ReadOnly Property ExpireDate() As Date
        Get
            Return dExpireDate
        End Get
    End Property

    ''' <summary>
    ''' Reads and decrypts the license file, which GetFileContents first creates as a 30-day demo if
    ''' it is missing. The activation marker means a full license, and a decryption error message
    ''' starting 'Bad Data.' marks an expired demo. Any other text is parsed as the demo expiry
    ''' date.
    ''' </summary>
    Public Sub CheckLicense()
        Dim crpyt As New ManageEncryption
        Dim sValue As String = ""
        sValue = GetFileContents(Application.StartupPath.ToString & "\jsinfo.dll")
        sValue = crpyt.DeCryptData(sValue, "LICENSE_ENCRYPTION_KEY_PLACEHOLDER")
        If sValue = "JANEROWLAND" Then
            bIsDemo = False
        ElseIf sValue.Substring(0, 9) = "Bad Data." Then
            bIsDemo = True
            bIsExpired = True
        Else
            bIsDemo = True
            ' Negating the DateDiff from expiry to today counts the remaining days. An expiry 10
            ' days ahead gives -10, then 10. An expiry of yesterday gives 1, then -1, so the demo
            ' is expired, while an expiry of today gives 0 and is not.
            iExpDays = DateDiff(DateInterval.Day, CDate(sValue), Date.Today) * -1
            If iExpDays <= -1 Then
                bIsExpired = True
            End If
            dExpireDate = CDate(sValue)
        End If
    End Sub


    ''' <summary>
    ''' The ID is stored multiplied by 25846583 and divided back here, so company 1000 is stored as
    ''' 25846583000. If the file was missing, it is written for company 1000, but this call still
    ''' returns 0 because nothing is read.
    ''' </summary>
    Public Function GetCompanyID() As Long
        Dim encrypt As New ManageEncryption
        Dim sCompID As String = ""
        If System.IO.File.Exists(Application.StartupPath.ToString & "\RenreFen.dll") = False Then
            SetCompany(1000)
        Else
            sCompId = GetFileContents(Application.StartupPath.ToString & "\RenreFen.dll")
        End If

        If sCompId = "" Then
            Return 0
        Else
            Return CLng(sCompId) / 25846583
        End If

    End Function

    Public Sub ActivateSys()
        Dim encrypt As New ManageEncryption
        Dim sCryptData As String = encrypt.EncryptData("JANEROWLAND", "LICENSE_ENCRYPTION_KEY_PLACEHOLDER")
        ' Deletes the old license file before the activation marker is written in its place.
        Kill(Application.StartupPath.ToString & "\jsinfo.dll")
        SaveTextToFile(sCryptData, Application.StartupPath.ToString & "\jsinfo.dll")
    End Sub

    Public Sub SetDemo()
        Dim encrypt As New ManageEncryption
        Dim sCryptData As String = encrypt.EncryptData(DateAdd(DateInterval.Day, 30, Date.Today).ToString, "LICENSE_ENCRYPTION_KEY_PLACEHOLDER")
        ' Writes only when no license file exists, so an existing demo date or activation is kept.
        If System.IO.File.Exists(Application.StartupPath.ToString & "\jsinfo.dll") = False Then
            SaveTextToFile(sCryptData, Application.StartupPath.ToString & "\jsinfo.dll")
        End If
    End Sub

    Public Function SetCompany(ByVal lCompID As Long) As Boolean
        Dim encrypt As New ManageEncryption
        SaveTextToFile(CStr(lCompID * 25846583), Application.StartupPath.ToString & "\RenreFen.dll")
    End Function

    ''' <summary>
    ''' Before reading any path, the company file and the license file are each created with
    ''' defaults if missing, so the first read on a new install sets up a demo.
    ''' </summary>
    Public Function GetFileContents(ByVal FullPath As String, Optional ByRef ErrInfo As String = "") As String
        Dim strContents As String
        Dim objReader As System.IO.StreamReader
        If System.IO.File.Exists(Application.StartupPath.ToString & "\RenreFen.dll") = False Then
            SetCompany(1000)
        End If
        If System.IO.File.Exists(Application.StartupPath.ToString & "\jsinfo.dll") = False Then
            SetDemo()
        End If
        objReader = New System.IO.StreamReader(FullPath)
        strContents = objReader.ReadToEnd()
        objReader.Close()
        Return strContents
    End Function

    Public Function SaveTextToFile(ByVal strData As String, ByVal FullPath As String, Optional ByVal ErrInfo As String = "") As Boolean
        Dim bAns As Boolean = False
        ' StreamWriter replaces any existing content, and True is returned whenever no exception
        ' is thrown.
        Dim objReader As New System.IO.StreamWriter(FullPath)
        objReader.Write(strData)
        objReader.Close()
        bAns = True
        Return bAns
    End Function

End Class
