' The files the program keeps beside itself, which under the test runner is the test folder.
Public Module ProgramFolder

    ' A freshly seeded data file at the program's own place, as on a first start.
    Public Sub FreshDataFile()
        File.Delete(Path.Combine(Application.StartupPath, "DataLocation.txt"))
        File.Copy(Path.Combine(Application.StartupPath, "renrefen.seed.mdb"), Path.Combine(Application.StartupPath, "renrefen.mdb"), True)
    End Sub

End Module
