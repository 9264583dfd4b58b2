Imports Xunit

''' <summary>
''' Game stats entry (frmGameStats) and the hit placement items it stores.
''' </summary>
Public Class GameStatsTests

    ''' <summary>
    ''' Adds a home game on the given day and returns its id. The Games row exists only after
    ''' Update, so the id is read back afterwards.
    ''' </summary>
    Private Shared Function AddGame(ByVal day As Date) As Integer
        Dim g As New Game(DBConnection)
        g.NewGame()
        g.GameDate = day
        g.HomeTeam = True
        g.Update()
        Return LastID("Select max(ga_id) from Games")
    End Function

    ''' <summary>
    ''' Adds a player with only a first and last name and returns the new id, read back from Players
    ''' after Update.
    ''' </summary>
    Private Shared Function AddPlayer(ByVal firstName As String, ByVal lastName As String) As Integer
        Dim p As New Player(DBConnection)
        p.NewPlayer()
        p.FirstName = firstName
        p.LastName = lastName
        p.Update()
        Return LastID("Select max(pl_id) from Players")
    End Function

    ''' <summary>
    ''' Returns the scalar result of the query, here the largest id of a table. That is the row just
    ''' added as long as ids grow with each insert. The shared connection is opened only for this
    ''' query and closed again.
    ''' </summary>
    Private Shared Function LastID(ByVal sql As String) As Integer
        DBConnection.Open()
        LastID = CInt(New VistaDB.Provider.VistaDBCommand(sql, DBConnection).ExecuteScalar())
        DBConnection.Close()
    End Function

    ''' <summary>
    ''' Searches the form's nested containers too. Indexing the result throws if no control has that
    ''' name, and the cast throws if the control is of another type.
    ''' </summary>
    Private Shared Function Ctl(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Calls a handler of the form that no public member reaches.</summary>
    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal ParamArray args() As Object)
        ' GetMethod looks at non-public instance methods by name. If none is found it returns
        ' Nothing and the call fails.
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, args)
    End Sub

    Private Shared Sub ClickChart(ByVal chart As HitPlacementControl, ByVal x As Integer, ByVal y As Integer)
        ' A single left click at (x, y) in the chart's own pixels, handed to the chart's
        ' mouse-click handler as a real click would be.
        Raise(chart, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    <Fact>
    Public Sub StatsEnteredForTwoPlayersShowAgainAfterSwitchingAndReopening()
        ' Each test starts on an empty database, so the one game and two players added here are
        ' all the form can list.
        NewTeamDatabase()
        Dim gameID As Integer = AddGame(#5/1/2024#)
        Dim ann As Integer = AddPlayer("Ann", "Adams")
        Dim bob As Integer = AddPlayer("Bob", "Baker")

        Dim f As New frmGameStats()
        f.Show()
        ' the first game and player (Ann) are shown on opening
        Ctl(Of TextBox)(f, "txtPA").Text = "4"
        Ctl(Of TextBox)(f, "txt2B").Text = "1"
        Ctl(Of CheckBox)(f, "chkPApp").Checked = True
        Ctl(Of TextBox)(f, "txtPIP").Text = "6"
        Ctl(Of ComboBox)(f, "cmbPIP").Text = "2"
        Ctl(Of ComboBox)(f, "cmbPDecision").Text = "W"
        Ctl(Of CheckBox)(f, "chkPCG").Checked = True
        Ctl(Of TextBox)(f, "txtFInn").Text = "7"
        Ctl(Of TextBox)(f, "txtFPO").Text = "3"
        ' Choosing the second player stores Ann's figures first. Bob's boxes then start empty,
        ' with 0 plate appearances and the innings-pitched box disabled because no pitching
        ' appearance is checked for him.
        Ctl(Of ComboBox)(f, "cmbPlayer").SelectedIndex = 1
        Assert.Equal("0", Ctl(Of TextBox)(f, "txtPA").Text)
        Assert.False(Ctl(Of TextBox)(f, "txtPIP").Enabled)
        Ctl(Of TextBox)(f, "txtPA").Text = "3"
        ' Closing the form stores the figures of the player still shown, here Bob's 3 plate
        ' appearances.
        f.Close()

        Dim s As New Stat(gameID, ann, DBConnection)
        Assert.Equal(4, s.PA)
        ' Innings pitched are kept as outs: 6 whole innings and 2 more outs give 6 × 3 + 2 = 20.
        Assert.Equal(20, s.PInningsPitched.Outs)
        ' The W decision counts as one win and no save.
        Assert.Equal(1, s.PWins)
        Assert.Equal(0, s.PSaves)
        Assert.Equal(1, s.PCG)
        Assert.Equal(1, s.PApp)
        ' The 7 fielding innings become 7 × 3 = 21 outs.
        Assert.Equal(21, s.FInningsPlayed.Outs)
        Assert.Equal(3, New Stat(gameID, bob, DBConnection).PA)

        f = New frmGameStats()
        f.Show()
        Assert.Equal("1", Ctl(Of TextBox)(f, "txt2B").Text)
        Assert.Equal("6", Ctl(Of TextBox)(f, "txtPIP").Text)
        Assert.Equal("2", Ctl(Of ComboBox)(f, "cmbPIP").Text)
        Assert.Equal("W", Ctl(Of ComboBox)(f, "cmbPDecision").Text)
        ' The box is enabled again because Ann's stored row has a pitching appearance.
        Assert.True(Ctl(Of TextBox)(f, "txtPIP").Enabled)
        Assert.Equal("3", Ctl(Of TextBox)(f, "txtFPO").Text)
        Ctl(Of ComboBox)(f, "cmbPlayer").SelectedIndex = 1
        Assert.Equal("3", Ctl(Of TextBox)(f, "txtPA").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub LineScoreTotalsAddUpAndAreStoredWhenAnotherGameIsChosen()
        NewTeamDatabase()
        Dim firstGame As Integer = AddGame(#5/1/2024#)
        AddGame(#5/8/2024#)
        AddPlayer("Ann", "Adams")

        Dim f As New frmGameStats()
        f.Show()
        Dim visitor1 As TextBox = Ctl(Of TextBox)(f, "txtVisitor1")
        Dim visitor5 As TextBox = Ctl(Of TextBox)(f, "txtVisitor5")
        Dim homeX As TextBox = Ctl(Of TextBox)(f, "txtHomeX")
        visitor1.Text = "2"
        ' Setting Text does not leave the box, so the leave handler is raised by hand. Each leave
        ' adds up the visitor innings, here 2 + 3 = 5.
        Raise(f, "VisitorInningLeave", visitor1, EventArgs.Empty)
        visitor5.Text = "3"
        Raise(f, "VisitorInningLeave", visitor5, EventArgs.Empty)
        ' An emptied home box is written back as "0" when it is left.
        homeX.Text = ""
        Raise(f, "HomeInningLeave", homeX, EventArgs.Empty)
        Assert.Equal("5", Ctl(Of Label)(f, "lblVisitorScore").Text)
        Assert.Equal("0", homeX.Text)

        ' Choosing another game stores the shown line score under the first game and loads the
        ' second, whose visitor total is 0.
        Ctl(Of ComboBox)(f, "cmbGame").SelectedIndex = 1
        Assert.Equal("0", Ctl(Of Label)(f, "lblVisitorScore").Text)
        Assert.Equal(3, New Game(firstGame, DBConnection).VisitorScore("5"))

        ' Going back reloads the stored innings and recomputes their total.
        Ctl(Of ComboBox)(f, "cmbGame").SelectedIndex = 0
        Assert.Equal("2", visitor1.Text)
        Assert.Equal("5", Ctl(Of Label)(f, "lblVisitorScore").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub HitsPlacedAndRemovedOnTheChartAreStoredWithTheStat()
        NewTeamDatabase()
        Dim gameID As Integer = AddGame(#5/1/2024#)
        Dim ann As Integer = AddPlayer("Ann", "Adams")

        Dim f As New frmGameStats()
        f.Show()
        ' A CheckBox has no PerformClick, so its click is raised through OnClick. The click shows
        ' the hit chart panel.
        Raise(Ctl(Of CheckBox)(f, "btnHitPlacement"), "OnClick", EventArgs.Empty)
        Assert.True(Ctl(Of Panel)(f, "pnlHitPlacement").Visible)
        Dim addHit As Button = Ctl(Of Button)(f, "btnAddHitPlacementItem")
        Dim chart As HitPlacementControl = Ctl(Of HitPlacementControl)(f, "HitPlacementControl1")
        ' Stored hit coordinates run from 0 to 1000 across the chart, so this factor turns them
        ' into the chart's pixels.
        Dim scale As Double = chart.Width / 1000

        ' Add Hit turns into Cancel while it waits for a click on the chart. That click places a
        ' hit and restores the caption. With no type chosen, this first hit is a ground ball.
        addHit.PerformClick()
        Assert.Equal("Cancel", addHit.Text)
        ClickChart(chart, CInt(500 * scale), CInt(500 * scale))
        Assert.Equal("Add Hit", addHit.Text)
        Ctl(Of RadioButton)(f, "rdFlyBall").Checked = True
        addHit.PerformClick()
        ClickChart(chart, CInt(200 * scale), CInt(100 * scale))
        ' The second click of the pair turns Cancel back into Add Hit without placing anything.
        addHit.PerformClick()
        addHit.PerformClick()
        ' cancelled: this click opens nothing and adds nothing
        ClickChart(chart, CInt(800 * scale), CInt(800 * scale))
        ' The chart holds only the two placed hits.
        Assert.Equal(2, chart.HitPlacementItems.Items.Count)
        f.Close()

        Dim stored As New HitPlacementItems(New Stat(gameID, ann, DBConnection).HitPlacementString)
        Assert.Equal(2, stored.Items.Count)
        ' Pixels are rounded and then scaled back to the 1000 scale, which can move a point by a
        ' few units, hence the range.
        Assert.InRange(stored.Items(0).X, 495, 505)
        Assert.Equal(HitPlacementItem.HitPlacementType.GroundBall, stored.Items(0).Type)
        Assert.InRange(stored.Items(1).Y, 95, 105)
        Assert.Equal(HitPlacementItem.HitPlacementType.FlyBall, stored.Items(1).Type)

        f = New frmGameStats()
        f.Show()
        chart = Ctl(Of HitPlacementControl)(f, "HitPlacementControl1")
        Assert.Equal(2, chart.HitPlacementItems.Items.Count)
        ' clicking the fly ball and choosing Remove Item takes it off the chart
        ClickChart(chart, CInt(200 * scale), CInt(100 * scale))
        ' The Remove Item menu entry is not public, so it is fetched by reflection and clicked.
        ' Closing the form then stores the one hit that is left.
        CType(chart.GetType().GetProperty("RemoveItemToolStripMenuItem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(chart), ToolStripMenuItem).PerformClick()
        f.Close()

        f = New frmGameStats()
        f.Show()
        chart = Ctl(Of HitPlacementControl)(f, "HitPlacementControl1")
        Assert.Equal(1, chart.HitPlacementItems.Items.Count)
        Assert.Equal(HitPlacementItem.HitPlacementType.GroundBall, chart.HitPlacementItems.Items(0).Type)
        f.Close()
    End Sub

    <Fact>
    Public Sub StoredHitsScaleToAChartOfAnySizeAndBackToTheStoredText()
        Dim items As New HitPlacementItems("500,200,1;100,900,2")
        ' On a 310-pixel chart, x 500 becomes 500 × 310 / 1000 = 155 and y 900 becomes 900 × 310 /
        ' 1000 = 279.
        items.SetValuesAbsoluteToActual(New Size(310, 310))
        Assert.Equal(155, items.Items(0).X)
        Assert.Equal(279, items.Items(1).Y)
        ' ToString still gives the stored values, so scaling for display does not change what is
        ' saved.
        Assert.Equal("500,200,1;100,900,2", items.ToString())
        ' a chart image scales the same items again, from the control's size
        items.SetValuesAbsoluteToActual(New Size(1000, 1000))
        ' The second scaling starts again from the stored 500, not from the 155 shown before, so
        ' 500 × 1000 / 1000 = 500.
        Assert.Equal(500, items.Items(0).X)
    End Sub

    <Fact>
    Public Sub HitsFromTheDatabaseFollowTheFilterAndCarryThePlayerName()
        NewTeamDatabase()
        Dim gameID As Integer = AddGame(#5/1/2024#)
        Dim ann As Integer = AddPlayer("Ann", "Adams")
        Dim bob As Integer = AddPlayer("Bob", "Baker")
        ' A Stat for a game and player with no row yet is created by Update. Both players get the
        ' same two hits, four stored items in all.
        For Each playerID As Integer In New Integer() {ann, bob}
            Dim s As New Stat(gameID, playerID, DBConnection)
            s.HitPlacementString = "500,200,2;100,900,1"
            s.Update()
        Next

        Dim svf As New StatViewFilter()
        svf.PlayerID = bob
        Dim items As New HitPlacementItems("")
        Dim loaded As Boolean = False
        AddHandler items.ItemsLoaded, Sub() loaded = True
        ' Loading raises ItemsLoaded and replaces the list. With Bob chosen only his two hits
        ' load, each named by first and last name.
        items.GetItemsFromDB(DBConnection, svf)
        Assert.True(loaded)
        Assert.Equal(2, items.Items.Count)
        Assert.Equal("Bob Baker", items.Items(0).PlayerName)

        ' A player id of -1 takes every player, so all four hits load.
        svf.PlayerID = -1
        items.GetItemsFromDB(DBConnection, svf)
        Assert.Equal(4, items.Items.Count)

        ' A begin date after the only game's day leaves no hits.
        svf.BeginDate = #5/2/2024#
        items.GetItemsFromDB(DBConnection, svf)
        Assert.Equal(0, items.Items.Count)
    End Sub
End Class
