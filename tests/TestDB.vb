Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test a new team database, created from the schema by the program's own start code
''' in a folder of its own, as an unlicensed copy.
''' </summary>
Public Module TestDB
    Public Function NewTeamDatabase() As VistaDB.Provider.VistaDBConnection
        COMMON_APP_PATH = IO.Path.Combine(IO.Path.GetTempPath(), "bsm-test-" & Guid.NewGuid().ToString("N"))
        mAppSettings = New AppSettings
        OpenTeamDatabase()
        Return DBConnection
    End Function
End Module
