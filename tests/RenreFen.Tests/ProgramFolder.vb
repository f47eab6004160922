' The files the program keeps beside itself, which under the test runner is the test folder.
Public Module ProgramFolder

    ' A freshly seeded data file at the program's own place, as on a first start.
    Public Sub FreshDataFile()
        File.Delete(Path.Combine(Application.StartupPath, "DataLocation.txt"))
        File.Copy(Path.Combine(Application.StartupPath, "renrefen.seed.mdb"), Path.Combine(Application.StartupPath, "renrefen.mdb"), True)
    End Sub

    ' Runs a step as on a machine whose culture is the one named.
    Public Sub InCulture(ByVal sName As String, ByVal action As Action)
        Dim old As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(sName)
        Try
            action()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = old
        End Try
    End Sub

End Module
