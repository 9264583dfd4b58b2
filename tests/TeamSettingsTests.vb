Imports Xunit

Public Class TeamSettingsTests

    <Fact>
    Public Sub TeamInfoAndOptionsAreSavedThroughTheirForms()
        NewTeamDatabase()
        Dim info As New frmTeamInfo
        info.Show()
        info.txtTeamName.Text = "Tigers"
        info.txtManagerName.Text = "Sam"
        ' Save stores the team name and manager in TeamInfo.
        info.btnSave.PerformClick()

        Dim options As New frmOptions
        options.Show()
        ' Index 3 is the All Players Bat choice, kept as BattingOptions.EveryoneBats.
        options.cmbBattingOrder.SelectedIndex = 3
        options.cmbERAInningsPerGame.Text = "7"
        ' OK stores the options and updates TeamVariables without reopening the database.
        options.btnOK.PerformClick()

        Assert.Equal(BattingOptions.EveryoneBats, TeamVariables("BattingOptions"))
        ' ERA now counts over 7 innings: 9 earned runs in 27 outs (9 innings) give 9 × 7 / 9 =
        ' 7.0. The innings per game stay 9.
        Assert.Equal(7.0!, PitchERA(9, 27))
        Dim stored As New TeamInfo(DBConnection)
        Assert.Equal("Tigers", stored.TeamName)
        Assert.Equal("Sam", stored.ManagerName)
        Assert.Equal(7, stored.ERAInnings)
        Assert.Equal(9, stored.Innings)

        options = New frmOptions
        options.Show()
        ' A new options form loads the stored batting choice.
        Assert.Equal("All Players Bat", options.cmbBattingOrder.Text)
        options.Close()
    End Sub

    <Fact>
    Public Sub LogCollectorWritesTheListedFilesAndTheDatabaseOnlyWhenAsked()
        NewTeamDatabase()
        Dim logFile As String = IO.Path.Combine(COMMON_APP_PATH, LOG_FILE_NAME)
        ' A log file with known text, so the report can be searched for it.
        IO.File.WriteAllText(logFile, "a logged line")
        Dim collector As New LogCollector
        collector.IncludeSystemInfo = True
        collector.FilesToProcess.Add(logFile)
        Dim output As String = IO.Path.Combine(COMMON_APP_PATH, "out.log")
        collector.CreateLog(output)
        Dim text As String = IO.File.ReadAllText(output)
        Assert.Contains("a logged line", text)
        Assert.Contains(APP_NAME, text)
        ' The whole database file as Base64 text. It must be absent until IncludeCurrentDB is set.
        Dim dbText As String = Convert.ToBase64String(IO.File.ReadAllBytes(IO.Path.Combine(COMMON_APP_PATH, SAMPLE_DB_FILE)))
        Assert.DoesNotContain(dbText, text)

        collector.IncludeCurrentDB = True
        ' Writing to the same output again, now with the database included.
        collector.CreateLog(output)
        Assert.Contains(dbText, IO.File.ReadAllText(output))
    End Sub
End Class
