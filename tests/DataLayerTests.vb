Imports Xunit
Imports VistaDB.Provider

Public Class DataLayerTests

    ''' <summary>
    ''' Saves a player with this first name and the last name "Test", then reloads the whole list
    ''' and picks the id by first name. Each call in a test therefore needs a first name that no
    ''' stored player has; otherwise First returns whichever match the list holds first.
    ''' </summary>
    Public Shared Function AddPlayer(ByVal conn As VistaDBConnection, ByVal first As String) As Integer
        Dim p As New Player(conn)
        p.NewPlayer()
        p.FirstName = first
        p.LastName = "Test"
        p.Update()
        Dim list As New Players(conn)
        list.GetObjects()
        Return (From pl As Player In list.Items Where pl.FirstName = first Select pl.ID).First()
    End Function

    ''' <summary>
    ''' Every call stores another opponent named Owls, but the game always takes the first opponent
    ''' in the list. The game's id is then found by its date, so a test must give each game its own
    ''' date.
    ''' </summary>
    Public Shared Function AddGame(ByVal conn As VistaDBConnection, ByVal day As Date) As Integer
        Dim op As New Opponent(conn)
        op.NewOpponent()
        op.TeamName = "Owls"
        op.Update()
        Dim g As New Game(conn)
        g.NewGame()
        Dim ops As New Opponents(conn)
        ops.GetObjects()
        g.OpponentID = ops.Items(0).ID
        g.GameDate = day
        g.HomeTeam = True
        g.Update()
        Dim list As New Games(conn)
        list.GetObjects()
        Return (From gm As Game In list.Items Where gm.GameDate = day Select gm.ID).First()
    End Function

    ''' <summary>
    ''' Builds the stat from a Stat constructed on the game and player pair. pitchedOuts counts outs
    ''' and goes through Inning, so 20 outs reads back as "6.2": six full innings of three outs,
    ''' plus two.
    ''' </summary>
    Public Shared Sub AddStat(ByVal conn As VistaDBConnection, ByVal gameID As Integer, ByVal playerID As Integer, ByVal pa As Integer, ByVal singles As Integer, ByVal bb As Integer, ByVal pitchedOuts As Integer, ByVal earnedRuns As Integer)
        Dim st As New Stat(gameID, playerID, conn)
        st.PA = pa
        st.Singles = singles
        st.BB = bb
        st.PInningsPitched = New Inning(pitchedOuts)
        st.PER = earnedRuns
        st.Update()
    End Sub

    <Fact>
    Public Sub PlayerIsAddedReadChangedAndDeleted()
        Dim conn As VistaDBConnection = NewTeamDatabase()
        Dim id As Integer = AddPlayer(conn, "Ann")
        Dim p As New Player(id, conn)
        ' Throws is stored as a code: 2 is read back as "Right" here, and the list window tests
        ' show 1 as "Left".
        p.Throws = 2
        p.BirthDate = #5/6/2001#
        p.Update()

        ' A new Player on the same id rereads the row, so the asserts check what Update stored,
        ' not values still held in memory.
        p = New Player(id, conn)
        Assert.Equal("Ann Test", p.Name)
        Assert.Equal("Right", p.ThrowsString)
        Assert.Equal(#5/6/2001#, p.BirthDate)

        Dim list As New Players(conn)
        ' Deletion goes by id alone; the reload that follows is what shows the row is gone.
        list.DeleteObject(id)
        list.GetObjects()
        Assert.Empty(list.Items)
    End Sub

    <Fact>
    Public Sub StatIsAddedReadChangedAndDeleted()
        Dim conn As VistaDBConnection = NewTeamDatabase()
        Dim gameID As Integer = AddGame(conn, #4/1/2026#)
        Dim playerID As Integer = AddPlayer(conn, "Bo")
        ' 4 plate appearances, 2 singles, 1 walk, 20 pitched outs and 3 earned runs.
        AddStat(conn, gameID, playerID, 4, 2, 1, 20, 3)

        Dim st As New Stat(gameID, playerID, conn)
        Assert.Equal(4, st.PA)
        Assert.Equal("6.2", st.PIP)
        ' G reads 1 with one stored stat row for the pair.
        Assert.Equal(1, st.G)
        st.PA = 5
        st.Update()

        st = New Stat(gameID, playerID, conn)
        Assert.Equal(5, st.PA)
        ' the same object reads another game's stat, then this one again
        Dim other As Integer = AddGame(conn, #4/8/2026#)
        AddStat(conn, other, playerID, 3, 0, 0, 0, 0)
        ' GetStat loads another pair into the same object; the first game is loaded back before
        ' Delete, so the row removed is the one checked below.
        st.GetStat(other, playerID)
        Assert.Equal(3, st.PA)
        st.GetStat(gameID, playerID)
        st.Delete()
        ' A Stat for a pair with no stored row reads PA as 0, which is how the deletion is seen.
        Assert.Equal(0, New Stat(gameID, playerID, conn).PA)
    End Sub

    <Fact>
    Public Sub RecordsWrappedFromListRowsAreDeleted()
        Dim conn As VistaDBConnection = NewTeamDatabase()
        ' Arguments are evaluated left to right, so the game is added before the player, and the
        ' stat ties them together.
        AddStat(conn, AddGame(conn, #4/1/2026#), AddPlayer(conn, "Ed"), 4, 1, 0, 0, 0)
        ' Builds a stat from a Stat constructed on the game and player pair. pitchedOuts counts
        ' outs and goes through Inning, so 20 outs reads back as "6.2": six full innings of three
        ' outs, plus two.
        Dim fl As New Field(conn)
        fl.NewField()
        fl.Update()
        Dim gt As New GameType(conn)
        gt.NewGameType()
        gt.Update()
        ' Each list holds exactly one record here, so Items(0) is that record. Deleting the player
        ' and the game must leave the stat row in Stats, since it is read back from there below.
        For Each list As AppObjects In New AppObjects() {New Fields(conn), New GameTypes(conn), New Players(conn), New Games(conn)}
            list.GetObjects()
            CType(list.Items(0), AppObject).Delete()
            list.GetObjects()
            Assert.Empty(list.Items)
        Next
        Dim ds As New DataSet
        conn.Open()
        Call New VistaDBDataAdapter("Select * from Stats", conn).Fill(ds, "Stats")
        conn.Close()
        ' The stat is wrapped from a raw Stats row filled by the adapter rather than loaded by its
        ' keys, and Delete must work from that row's values.
        Call New Stat(ds.Tables(0).Rows(0), conn).Delete()
        ' count(*) comes back from SQLite as a 64-bit integer, so the expected value is written as
        ' a Long; a boxed Integer 0 would not equal it.
        Assert.Equal(0L, Scalar(conn, "Select count(*) from Stats"))
    End Sub

    <Fact>
    Public Sub GetStatsSumsByPlayerAndByGameWithATotalRow()
        Dim conn As VistaDBConnection = NewTeamDatabase()
        Dim g1 As Integer = AddGame(conn, #4/1/2026#)
        Dim g2 As Integer = AddGame(conn, #4/8/2026#)
        Dim p1 As Integer = AddPlayer(conn, "Cy")
        Dim p2 As Integer = AddPlayer(conn, "Di")
        ' Cy has 8 PA, 3 singles and no walks, so AB is 8 and AVG is 3/8 = 0.375. His 27 outs make
        ' 9 innings with 3 earned runs, an ERA of 3.0. Di has 8 PA with 2 walks and 1 single.
        AddStat(conn, g1, p1, 4, 2, 0, 27, 3)
        AddStat(conn, g2, p1, 4, 1, 0, 0, 0)
        AddStat(conn, g1, p2, 5, 1, 1, 0, 0)
        AddStat(conn, g2, p2, 3, 0, 1, 9, 1)

        Dim svf As New StatViewFilter
        svf.GroupBy = StatViewFilter.StatViewFilterGroupBy.ByPlayer
        Dim stats As New StatViewCollection(conn)
        stats.ShowTotalRow = True
        stats.GetStats(svf)
        Dim cy As StatView = stats.StatItems.Find(Function(s) s.FirstName = "Cy")
        Assert.Equal(3, stats.StatItems.Count)
        Assert.Equal(8UI, cy.AB)
        Assert.Equal(0.375!, cy.AVG)
        Assert.Equal(3.0!, cy.PERA)
        ' The total row comes last, after the two players. With only singles and walks, AB is 16 −
        ' 2 = 14 with 4 hits, so AVG is 4/14 and OBP is (4 + 2)/16. Pitching sums to 36 outs (12
        ' innings) and 4 earned runs, giving 4 × 9 / 12 = 3.0.
        Dim total As StatView = stats.StatItems(2)
        Assert.Equal("TOTAL", total.DisplayString)
        Assert.Equal(16UI, total.PA)
        Assert.Equal(4 / 14, total.AVG, 5)
        Assert.Equal(6 / 16, total.OBP, 5)
        Assert.Equal(3.0!, total.PERA)

        svf.GroupBy = StatViewFilter.StatViewFilterGroupBy.ByGame
        stats.GetStats(svf)
        Assert.Equal(3, stats.StatItems.Count)
        ' Grouped by game, the first game sums 4 + 5 = 9 PA, and the total row is again last with
        ' all 16.
        Assert.Equal(9UI, stats.StatItems.Find(Function(s) s.GameDate = #4/1/2026#).PA)
        Assert.Equal(16UI, stats.StatItems(2).PA)
    End Sub

    <Fact>
    Public Sub ReportsAreReadFromTheResourceAndFoundByType()
        ' The indexer takes a report type and a data type and returns every matching report as a
        ' list; here each lookup must find exactly one.
        Dim reports As Reports = Reports.GetReports()
        Assert.Equal(7, reports.Items.Count)
        Dim pitching As List(Of Report) = reports(ReportType.Report, ReportDataType.PitchingStat)
        Assert.Equal("Pitching Stats", Assert.Single(pitching).ReportName)
        Assert.Single(reports(ReportType.Excel, ReportDataType.AllStat))
    End Sub

    ''' <summary>
    ''' Opens and closes the connection around one command and returns its first value. The
    ''' downgrade script below also runs through it, and its result is ignored there.
    ''' </summary>
    Private Shared Function Scalar(ByVal conn As VistaDBConnection, ByVal sql As String) As Object
        conn.Open()
        Dim value As Object = New VistaDBCommand(sql, conn).ExecuteScalar()
        conn.Close()
        Return value
    End Function

    <Fact>
    Public Sub UpdateDBVersionBringsA13DatabaseToTheCurrentVersion()
        Dim conn As VistaDBConnection = NewTeamDatabase()
        Dim current As String = CStr(Scalar(conn, "Select ti_value from TEAMINFO where ti_name='DBVersion'"))
        ' Turns the fresh database back into a version 1.3 one. The coach and practice tables, the
        ' batting and fielding option settings and columns, and the per-inning score columns are
        ' dropped, and DBVersion is set to 1.3.
        Dim older As String = "DROP TABLE Coaches; DROP TABLE Practices; DELETE FROM TEAMINFO WHERE ti_name IN ('BatOptions', 'FieldOptions'); " &
            "UPDATE TEAMINFO SET ti_value = '1.3' WHERE ti_name = 'DBVersion'; ALTER TABLE Games DROP COLUMN ga_BattingOptions; ALTER TABLE Games DROP COLUMN ga_FieldingOptions;"
        ' Each character names one inning's column pair, so ten Visitor and ten Home columns are
        ' dropped.
        For Each inning As String In "123456789X"
            older &= " ALTER TABLE Games DROP COLUMN ga_Visitor" & inning & "; ALTER TABLE Games DROP COLUMN ga_Home" & inning & ";"
        Next
        Scalar(conn, older)

        UpdateDBVersion(conn)
        Assert.Equal(current, Scalar(conn, "Select ti_value from TEAMINFO where ti_name='DBVersion'"))
        ' Team settings are reread after the upgrade, and BattingOptions must have been added with
        ' NineBattersWithPitcher.
        getTeamVariables()
        Assert.Equal(BattingOptions.NineBattersWithPitcher, TeamVariables("BattingOptions"))
        Dim g As New Game(AddGame(conn, #5/1/2026#), conn)
        ' Writing the "X" home score and saving a coach only succeed if the upgrade restored the
        ' dropped column and table.
        g.HomeScore("X") = 2
        g.Update()
        Dim c As New Coach(conn)
        c.NewCoach()
        c.Update()
    End Sub

    <Fact>
    Public Sub UpdateDBVersionLeavesACurrentDatabaseUnchanged()
        Dim conn As VistaDBConnection = NewTeamDatabase()
        ' All TEAMINFO name=value pairs joined into one string serve as a fingerprint of the
        ' settings before and after.
        Dim before As Object = Scalar(conn, "Select group_concat(ti_name || '=' || ti_value) from TEAMINFO")
        UpdateDBVersion(conn)
        Assert.Equal(before, Scalar(conn, "Select group_concat(ti_name || '=' || ti_value) from TEAMINFO"))
        ' Scalar closed the connection before the call, and UpdateDBVersion must leave it closed
        ' again.
        Assert.Equal(ConnectionState.Closed, conn.State)
    End Sub
End Class
