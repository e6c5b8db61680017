' Shared by the tests: each test that touches data starts from a new database that the
' Access stand-in creates from garraria.sql in a temporary folder.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestSupport

    ''' <summary>Points |DataDirectory| at a new, empty folder and returns it.</summary>
    Public Function FreshDatabase() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "solderio-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Return dir
    End Function

End Module
