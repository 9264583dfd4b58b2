Imports Xunit

Public Class StartTests
    <Fact>
    Public Sub StartCreatesTheDatabaseAndFillsTeamVariables()
        NewTeamDatabase()
        Assert.True(IO.File.Exists(IO.Path.Combine(COMMON_APP_PATH, SAMPLE_DB_FILE)))
        Assert.Equal(9, InningsPerGame())
    End Sub
End Class
