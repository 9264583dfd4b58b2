Imports Xunit

''' <summary>
''' Team stats, quick stats and the hit placement view with their Filter, the sorting of the stats
''' and the chart image. Bob Baker and Ann Adams play two games, the later game and Bob stored
''' first, so the database's order is not the sorted one. Ann: 2 hits in 7 at-bats and 3 earned
''' runs in 5 innings; Bob: 4 hits in 8 at-bats and 4 scoreless innings.
''' </summary>
Public Class StatsWindowsTests

    ''' <summary>
    ''' Ids of the two players and two games, set by AddTwoPlayersInTwoGames for the tests that call
    ''' it.
    ''' </summary>
    Private mAnn, mBob, mGame1, mGame2 As Integer

    Private Sub AddTwoPlayersInTwoGames()
        NewTeamDatabase()
        mBob = AddPlayer("Bob", "Baker")
        mAnn = AddPlayer("Ann", "Adams")
        mGame2 = AddGame(#5/8/2024 2:15:00 PM#, "Hawks")
        mGame1 = AddGame(#5/1/2024 6:30:00 PM#, "Owls")
        ' Arguments after the ids: plate appearances, singles, outs pitched, earned runs and the
        ' stored hit text. Plate appearances also serve as at-bats in these figures.
        AddStat(mGame1, mAnn, 4, 2, 9, 2, "500,200,2")
        AddStat(mGame1, mBob, 4, 1, 0, 0, "100,600,1")
        AddStat(mGame2, mAnn, 3, 0, 6, 1, "800,300,2")
        AddStat(mGame2, mBob, 4, 3, 12, 0, "300,300,1")
    End Sub

    Private Shared Function AddPlayer(ByVal firstName As String, ByVal lastName As String) As Integer
        Dim p As New Player(DBConnection)
        p.NewPlayer()
        p.FirstName = firstName
        p.LastName = lastName
        p.Update()
        Return LastID("Select max(pl_id) from Players")
    End Function

    ''' <summary>
    ''' Each game gets an opponent of its own, found by the largest op_id just after it is stored.
    ''' </summary>
    Private Shared Function AddGame(ByVal day As Date, ByVal opponent As String) As Integer
        Dim op As New Opponent(DBConnection)
        op.NewOpponent()
        op.TeamName = opponent
        op.Update()
        Dim g As New Game(DBConnection)
        g.NewGame()
        g.GameDate = day
        g.OpponentID = LastID("Select max(op_id) from Opponents")
        g.HomeTeam = True
        g.Update()
        Return LastID("Select max(ga_id) from Games")
    End Function

    Private Shared Sub AddStat(ByVal gameID As Integer, ByVal playerID As Integer, ByVal pa As Integer, ByVal singles As Integer, ByVal outs As Integer, ByVal er As Integer, ByVal hits As String)
        Dim st As New Stat(gameID, playerID, DBConnection)
        st.PA = pa
        st.Singles = singles
        ' A pitching appearance is counted only when the player got outs, so Bob has none in the
        ' first game.
        st.PApp = IIf(outs > 0, 1, 0)
        ' Outs are thirds of an inning, so 12 outs are 4 innings.
        st.PInningsPitched = New Inning(outs)
        st.PER = er
        st.HitPlacementString = hits
        st.Update()
    End Sub

    Private Shared Function LastID(ByVal sql As String) As Integer
        DBConnection.Open()
        LastID = CInt(New VistaDB.Provider.VistaDBCommand(sql, DBConnection).ExecuteScalar())
        DBConnection.Close()
    End Function

    ''' <summary>Opens the window in a main window as the program does.</summary>
    Private Shared Function Open(ByVal f As Form) As Form
        ' The window becomes an MDI child of a new main window through ChildFormManager.
        Dim main As New Form With {.IsMdiContainer = True}
        main.Show()
        Call New ChildFormManager(main).ShowForm(f)
        Return f
    End Function

    Private Shared Function Ctl(Of T As Control)(ByVal f As Control, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub Choose(ByVal f As Control, ByVal combo As String, ByVal value As Integer)
        ' The value is set as text. Group-by choices, an enum, pass through the same Integer
        ' parameter and conversion.
        Ctl(Of ComboBox)(f, combo).SelectedValue = CStr(value)
    End Sub

    ''' <summary>The shown text of the grid's cell for a StatView property in the row of that name.</summary>
    Private Shared Function Cell(ByVal f As Form, ByVal grid As String, ByVal rowName As String, ByVal prop As String) As String
        ' VB compares a Nothing string equal to "", so a rowName of "" also finds a row whose
        ' first cell is empty, as the ungrouped or unseasoned row is.
        For Each r As DataGridViewRow In Ctl(Of DataGridView)(f, grid).Rows
            If CStr(r.Cells(0).Value) = rowName Then
                ' Returns the cell's formatted text, so formatting such as ".400" is included.
                ' First throws if no column is bound to prop.
                Return (From c As DataGridViewCell In r.Cells Where c.OwningColumn.DataPropertyName = prop Select CStr(c.FormattedValue)).First()
            End If
        Next
        ' Nothing when no row has that name.
        Return Nothing
    End Function

    <Fact>
    Public Sub TeamStatsSumEachGroupWithATotalRowAndFollowTheFilter()
        AddTwoPlayersInTwoGames()
        Dim f As Form = Open(New frmTeamStats())
        Dim batting As DataGridView = Ctl(Of DataGridView)(f, "BattingGridView")
        ' With no grouping there is one row with an empty name, plus the TOTAL row. The 15 at-bats
        ' hold 6 singles, and 6 / 15 = .400.
        Assert.Equal(2, batting.Rows.Count)
        Assert.Equal("15", Cell(f, "BattingGridView", "", "AB"))
        Assert.Equal(".400", Cell(f, "BattingGridView", "TOTAL", "AVG"))

        Choose(f, "cmbGroupBy", StatViewFilter.StatViewFilterGroupBy.ByPlayer)
        Assert.Equal("Player", batting.Columns(0).HeaderText)
        ' By player, Ann has 2 / 7 = .286 and Bob 4 / 8 = .500, and TOTAL comes after the players.
        Assert.Equal(".286", Cell(f, "BattingGridView", "Ann Adams", "AVG"))
        Assert.Equal(".500", Cell(f, "BattingGridView", "Bob Baker", "AVG"))
        Assert.Equal("TOTAL", batting.Rows(2).Cells(0).Value)
        ' ERA counts over 9 innings. Ann's 3 earned runs in 15 outs (5 innings) give 3 × 9 / 5 =
        ' 5.40. The total's 27 outs are 9.0 innings, and 3 × 9 / 9 = 3.00.
        Assert.Equal("5.40", Cell(f, "PitchingGridView", "Ann Adams", "PERA"))
        Assert.Equal("9.0", Cell(f, "PitchingGridView", "TOTAL", "PIPString"))
        Assert.Equal("3.00", Cell(f, "PitchingGridView", "TOTAL", "PERA"))
        ' a click on the AVG header sorts the rows through the list, which keeps the sort
        batting.Sort(batting.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = "AVG"), ComponentModel.ListSortDirection.Descending)
        ' The grid's data source is the StatViewCollection itself, which records the sort, so
        ' Bob's .500 comes first.
        Dim sorted As StatViewCollection = CType(batting.DataSource, StatViewCollection)
        Assert.True(sorted.IsSorted)
        Assert.Equal(ComponentModel.ListSortDirection.Descending, sorted.SortDirection)
        Assert.Equal("Bob Baker", batting.Rows(0).Cells(0).Value)

        ' the later game in a season, the earlier one in none
        Dim season As New GameType(DBConnection)
        season.NewGameType()
        season.Type = "League"
        season.Update()
        Dim game As New Game(mGame2, DBConnection)
        ' The later game is put in the League season, found by the largest gt_id.
        game.GameTypeID = LastID("Select max(gt_id) from GameTypes")
        game.Update()
        Choose(f, "cmbGroupBy", StatViewFilter.StatViewFilterGroupBy.BySeason)
        ' The unseasoned game has 8 at-bats with 3 singles, 3 / 8 = .375. The League game has 7
        ' with 3, 3 / 7 = .429. The total stays .400.
        Assert.Equal("8", Cell(f, "BattingGridView", "", "AB"))
        Assert.Equal(".375", Cell(f, "BattingGridView", "", "AVG"))
        Assert.Equal(".429", Cell(f, "BattingGridView", "League", "AVG"))
        Assert.Equal(".400", Cell(f, "BattingGridView", "TOTAL", "AVG"))

        Choose(f, "cmbGroupBy", StatViewFilter.StatViewFilterGroupBy.ByGame)
        ' Two game rows plus TOTAL.
        Assert.Equal(3, batting.Rows.Count)
        Choose(f, "cmbPlayer", mAnn)
        ' Only Ann's 4 + 3 = 7 at-bats remain.
        Assert.Equal("7", Cell(f, "BattingGridView", "TOTAL", "AB"))
        ' the game on the last day counts, though it was played in the evening
        Ctl(Of CheckBox)(f, "chkEndDate").Checked = True
        ' Only the first game and the total remain, with Ann's 4 at-bats. The end date covers its
        ' whole day, so the 6:30 PM game still counts.
        Ctl(Of DateTimePicker)(f, "dtpEndDate").Value = #5/1/2024#
        Assert.Equal(2, batting.Rows.Count)
        Assert.Equal("4", Cell(f, "BattingGridView", "TOTAL", "AB"))

        ' a click on a page button, as the check set's buttons take it
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(Ctl(Of Control)(f, "btnPitching"), New Object() {EventArgs.Empty})
        ' Only the pitching panel is shown after the click.
        Assert.True(Ctl(Of Control)(f, "pnlPitchingGridPanel").Visible)
        Assert.False(Ctl(Of Control)(f, "pnlBattingGridPanel").Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub QuickStatsLabelsShowTheChosenPlayersFigures()
        AddTwoPlayersInTwoGames()
        Dim f As Form = Open(New frmQuickStats())
        ' With no player chosen, the labels show the whole team's 15 at-bats.
        Assert.Equal("15", Ctl(Of Label)(f, "AB").Text)

        Choose(f, "cmbPlayer", mAnn)
        ' Ann played both games. Her 15 outs show as 5.0 innings and her ERA as 5.40.
        Assert.Equal("2", Ctl(Of Label)(f, "G").Text)
        Assert.Equal("7", Ctl(Of Label)(f, "AB").Text)
        Assert.Equal("2", Ctl(Of Label)(f, "Singles").Text)
        Assert.Equal(".286", Ctl(Of Label)(f, "AVG").Text)
        Assert.Equal("5.0", Ctl(Of Label)(f, "PIP").Text)
        Assert.Equal("5.40", Ctl(Of Label)(f, "PERA").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub HitPlacementViewShowsTheHitsOfTheChosenPlayerAndGame()
        AddTwoPlayersInTwoGames()
        Dim f As Form = Open(New frmHitPlacementView())
        Dim chart As HitPlacementControl = Ctl(Of HitPlacementControl)(f, "HitPlacementControl1")
        ' All four stored hits are shown before any choice.
        Assert.Equal(4, chart.HitPlacementItems.Items.Count)

        Choose(f, "cmbPlayer", mBob)
        ' Bob's two hits, one per game. His only hit in the first game is stored with type 1,
        ' which loads as a ground ball.
        Assert.Equal(2, chart.HitPlacementItems.Items.Count)
        Assert.All(chart.HitPlacementItems.Items, Sub(hpi) Assert.Equal("Bob Baker", hpi.PlayerName))
        Choose(f, "cmbGame", mGame1)
        Assert.Equal(HitPlacementItem.HitPlacementType.GroundBall, chart.HitPlacementItems.Items.Single().Type)
        f.Close()
    End Sub

    <Fact>
    Public Sub ChartImageHasTheStoredHitsDrawnFromHomePlate()
        ' A chart that is not on a form still draws a 1000 by 1000 image, the size of the stored
        ' scale, so points are drawn at their stored values.
        Dim chart As New HitPlacementControl()
        chart.HitPlacementItems = New HitPlacementItems("500,200,2;100,900,1")
        Dim b As Bitmap = CType(chart.GetImage(), Bitmap)
        Assert.Equal(New Size(1000, 1000), b.Size)
        ' half way along each line: blue for the fly ball, red for the ground ball
        Assert.Equal(Color.Blue.ToArgb(), b.GetPixel(504, 531).ToArgb())
        Assert.Equal(Color.Red.ToArgb(), b.GetPixel(304, 881).ToArgb())
    End Sub

    <Fact>
    Public Sub FilterChoicesReachTheStatViewFilter()
        NewTeamDatabase()
        Dim field As New Field(DBConnection)
        field.NewField()
        field.Name = "North Park"
        field.Update()
        Dim season As New GameType(DBConnection)
        season.NewGameType()
        season.Type = "League"
        season.Year = 2024
        season.Update()
        Dim gameID As Integer = AddGame(#5/1/2024#, "Owls")
        Dim playerID As Integer = AddPlayer("Ann", "Adams")

        Dim flt As New Filter()
        ' The connection must be set before ShowFilter, which fills the lists from it.
        flt.DBConn = DBConnection
        flt.ShowFilter()
        Dim changes As Integer = 0
        ' Counts FilterChanged events. The first choice must raise exactly one.
        AddHandler flt.FilterChanged, Sub() changes += 1
        Dim svf As StatViewFilter = flt.StatViewFilter
        ' Before any choice the filter takes every player, uses no grouping and has no end date
        ' (Date.MinValue).
        Assert.Equal(-1, svf.PlayerID)
        Assert.Equal(StatViewFilter.StatViewFilterGroupBy.None, svf.GroupBy)
        Assert.Equal(Date.MinValue, svf.EndDate)

        Choose(flt, "cmbPlayer", playerID)
        Assert.Equal(1, changes)
        Choose(flt, "cmbGame", gameID)
        Choose(flt, "cmbOpponent", LastID("Select max(op_id) from Opponents"))
        Choose(flt, "cmbSeason", LastID("Select max(gt_id) from GameTypes"))
        Choose(flt, "cmbLocation", LastID("Select max(fl_id) from Fields"))
        Choose(flt, "cmbGroupBy", StatViewFilter.StatViewFilterGroupBy.BySeason)
        Ctl(Of CheckBox)(flt, "chkBeginDate").Checked = True
        ' Times are dropped. The afternoon begin time becomes midnight of that day, and the 9:00
        ' AM end becomes the last tick of its day.
        Ctl(Of DateTimePicker)(flt, "dtpBeginDate").Value = #5/2/2024 3:00:00 PM#
        Ctl(Of CheckBox)(flt, "chkEndDate").Checked = True
        Ctl(Of DateTimePicker)(flt, "dtpEndDate").Value = #5/3/2024 9:00:00 AM#
        ' The filter updates the one StatViewFilter it handed out instead of making a new one.
        Assert.Same(svf, flt.StatViewFilter)
        Assert.Equal(New Integer() {playerID, gameID, LastID("Select max(op_id) from Opponents"), LastID("Select max(gt_id) from GameTypes"), LastID("Select max(fl_id) from Fields")}, _
                     New Integer() {svf.PlayerID, svf.GameID, svf.OpponentID, svf.SeasonID, svf.LocationID})
        Assert.Equal(StatViewFilter.StatViewFilterGroupBy.BySeason, svf.GroupBy)
        Assert.Equal(#5/2/2024#, svf.BeginDate)
        Assert.Equal(#5/4/2024#.AddTicks(-1), svf.EndDate)

        ' Choosing -1 takes every player again.
        Choose(flt, "cmbPlayer", -1)
        Assert.Equal(-1, svf.PlayerID)
        Dim before As Integer = changes
        ' Refresh raises FilterChanged once more even though no choice changed.
        Ctl(Of Button)(flt, "btnRefresh").PerformClick()
        Assert.Equal(before + 1, changes)
    End Sub

    <Fact>
    Public Sub StatsSortByAStatEitherWayWithTheTotalKeptLast()
        AddTwoPlayersInTwoGames()
        Dim svf As New StatViewFilter()
        svf.GroupBy = StatViewFilter.StatViewFilterGroupBy.ByPlayer
        ' Ann bats worse and pitched more innings
        For Each sortBy As String In New String() {"AVG", "PIP"}
            svf.SortString = sortBy
            For Each ascending As Boolean In New Boolean() {True, False}
                svf.SortAscending = ascending
                Dim stats As New StatViewCollection(DBConnection)
                stats.ShowTotalRow = True
                stats.GetStats(svf)
                Dim order As String() = (From sv As StatView In stats.StatItems Select sv.DisplayString).ToArray()
                Assert.Equal(If(ascending = (sortBy = "AVG"), New String() {"Ann Adams", "Bob Baker", "TOTAL"}, New String() {"Bob Baker", "Ann Adams", "TOTAL"}), order)
            Next
        Next
    End Sub

    <Fact>
    Public Sub StatsSortByTheGroupingFieldWhenNoStatIsChosen()
        AddTwoPlayersInTwoGames()
        Dim svf As New StatViewFilter()
        svf.GroupBy = StatViewFilter.StatViewFilterGroupBy.ByGame
        ' "Game" names the grouping field's column itself
        For Each sortBy As String In New String() {"-1", "Game"}
            svf.SortString = sortBy
            For Each ascending As Boolean In New Boolean() {True, False}
                svf.SortAscending = ascending
                Dim stats As New StatViewCollection(DBConnection)
                stats.ShowTotalRow = True
                stats.GetStats(svf)
                ' The later game was stored first, so an ascending result must reorder the
                ' database's rows. Times are dropped so only days are compared.
                Dim order As Date() = (From sv As StatView In stats.StatItems Take 2 Select sv.GameDate.Date).ToArray()
                Assert.Equal(If(ascending, New Date() {#5/1/2024#, #5/8/2024#}, New Date() {#5/8/2024#, #5/1/2024#}), order)
                ' TOTAL comes third, after the two games, in both directions.
                Assert.Equal("TOTAL", stats.StatItems(2).DisplayString)
            Next
        Next
    End Sub
End Class
