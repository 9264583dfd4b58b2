Imports Xunit

Public Class GameLineupTests

    ' Adds players F P1, F P2 ... and one game; returns the players' ids in that order and the game id.
    Private Shared Function NewTeam(ByVal playerCount As Integer, ByRef gameID As Integer) As List(Of Integer)
        Dim db = NewTeamDatabase()
        For i As Integer = 1 To playerCount
            Dim p As New Player(db)
            p.NewPlayer()
            p.FirstName = "F"
            p.LastName = "P" & i
            p.Number = CStr(i)
            p.Update()
        Next
        Dim g As New Game(db)
        g.NewGame()
        g.GameDate = New Date(2024, 5, 1)
        g.Update()
        Dim games As New Games(db)
        games.GetObjects()
        ' The only game is Items(0), and its id goes out through gameID.
        gameID = games.Items(0).ID
        Dim players As New Players(db)
        players.GetObjects()
        Return (From p As Player In players.Items Select p.ID).ToList()
    End Function

    ''' <summary>
    ''' A new GameLineups on each call, so what it holds is read from the database, not from an
    ''' object a test has changed.
    ''' </summary>
    Private Shared Function Load(ByVal gameID As Integer) As GameLineups
        Dim gls As New GameLineups(DBConnection)
        gls.GetLineups(gameID)
        Return gls
    End Function

    Private Shared Function Entry(ByVal gls As GameLineups, ByVal inning As Integer, ByVal playerID As Integer) As GameLineup
        ' Single throws unless the inning list has exactly one entry for the player. The list
        ' gives every player one, a placeholder when no row is stored.
        Return gls.InningList(inning).Single(Function(gl) gl.PlayerID = playerID)
    End Function

    ''' <summary>Opens the window in a new main window, as the program does, and chooses the game.</summary>
    Private Shared Function OpenWindow(ByRef main As Form) As frmGameLineup
        ' main is handed back by reference so the test can close it, and closing an MDI parent
        ' also closes the lineup window inside it.
        main = New Form With {.IsMdiContainer = True}
        main.Show()
        Dim f As New frmGameLineup
        Call New ChildFormManager(main).ShowForm(f)
        ' Index 0 picks the only game, which fills the grids for it.
        CType(f.Controls.Find("cmbGames", True)(0), ComboBox).SelectedIndex = 0
        Return f
    End Function

    <Fact>
    Public Sub WindowStoresTheLineupDraggedForTheChosenGame()
        Dim gameID As Integer
        Dim ids = NewTeam(2, gameID)
        Dim main As Form = Nothing
        Dim f = OpenWindow(main)
        Dim lineup = CType(f.Controls.Find("LineupGridView", True)(0), DataGridView)
        Dim bench = CType(f.Controls.Find("BenchGridView", True)(0), DataGridView)
        ' Nine batting rows, and both players start on the bench.
        Assert.Equal(9, lineup.Rows.Count)
        Assert.Equal(2, bench.Rows.Count)
        ' Drops player ids(i), pressed in grid "from", on row "row" of target (or on a label) as a drag would.
        Dim drop = Sub(from As DataGridView, i As Integer, target As Control, row As Integer)
                       ' DataBoundItem is read late-bound to reach PlayerID, and the row is made
                       ' current as a pressed row would be before a drag.
                       Dim fromRow = from.Rows.Cast(Of DataGridViewRow).First(Function(r) r.DataBoundItem.PlayerID = ids(i))
                       from.CurrentCell = fromRow.Cells(0)
                       Dim gl = fromRow.DataBoundItem
                       ' The drop point is five pixels inside the target row of the lineup grid,
                       ' or the top left corner of any other target, in screen coordinates as
                       ' DragEventArgs carries them.
                       Dim p = target.PointToScreen(If(target Is lineup, lineup.GetRowDisplayRectangle(row, False).Location + New Size(5, 5), Point.Empty))
                       Dim e As New DragEventArgs(New DataObject(gl), 0, p.X, p.Y, DragDropEffects.Move, DragDropEffects.Move)
                       ' OnDragDrop is protected, so it is called through reflection; it raises
                       ' the target's DragDrop event with these arguments as a real drop would.
                       GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {e})
                   End Sub
        ' P1 goes to lineup row 1 and P2 onto the SS label; P1 then goes back to the bench and
        ' onto row 0. P1's last drop, row 0, must win as bat order 1, while P2 stays on the bench
        ' with its position set.
        drop(bench, 0, lineup, 1)
        drop(bench, 1, f.Controls.Find("lblSS", True)(0), 0)
        drop(lineup, 0, bench, 0)
        ' the last bench row
        drop(bench, 0, lineup, 0)
        Assert.Equal(1, bench.Rows.Count)
        ' The lineup is read back only after the main window, and the lineup window with it, has
        ' been closed.
        main.Close()

        Dim gls = Load(gameID)
        Assert.Equal(1, Entry(gls, 1, ids(0)).BatOrder)
        Assert.Equal("SS", Entry(gls, 1, ids(1)).Position)
    End Sub

    <Fact>
    Public Sub CopyPreviousInningLeavesTheFirstInningsStoredRows()
        Dim gameID As Integer
        Dim ids = NewTeam(1, gameID)
        Dim gls = Load(gameID)
        Entry(gls, 1, ids(0)).BatOrder = 1
        gls.Update()
        Dim main As Form = Nothing
        Dim f = OpenWindow(main)
        ' Inning 1 has no earlier inning; after this click its stored entry must still be there.
        CType(f.Controls.Find("KryptonButton1", True)(0), Button).PerformClick()
        Assert.True(Entry(Load(gameID), 1, ids(0)).Exists)
        main.Close()
    End Sub

    <Fact>
    Public Sub InningListAddsOnePlaceholderPerPlayerWithoutEntry()
        Dim gameID As Integer
        Dim ids = NewTeam(2, gameID)
        Dim gls = Load(gameID)
        Entry(gls, 1, ids(0)).BatOrder = 1
        gls.Update()

        gls = Load(gameID)
        ' One stored entry for P1 and one placeholder for P2, who has none.
        Assert.Equal(2, gls.InningList(1).Count)
        Dim placeholder = Entry(gls, 1, ids(1))
        Assert.False(placeholder.Exists)
        ' A placeholder is not stored and has bat order -1, but it still carries the player's
        ' name.
        Assert.Equal(-1, placeholder.BatOrder)
        Assert.Equal("F P2", placeholder.PlayerName)
        ' The count is checked again after the entries were read, so reading them adds no second
        ' placeholder.
        Assert.Equal(2, gls.InningList(1).Count)
    End Sub

    <Fact>
    Public Sub UpdateInsertsSetEntriesOnlyAndUpdatesStoredOnes()
        Dim gameID As Integer
        Dim ids = NewTeam(3, gameID)
        Dim gls = Load(gameID)
        Entry(gls, 1, ids(0)).BatOrder = 1
        Entry(gls, 1, ids(1)).Position = "C"
        ' Only entries with a bat order or a position set are inserted, and a second Update right
        ' after must not insert them again.
        gls.Update()
        gls.Update()

        gls = Load(gameID)
        Assert.Equal(2, gls.InningList(1).Where(Function(gl) gl.Exists).Count)
        ' Changing a stored entry updates its row in place: the count stays 2 and its bat order is
        ' kept.
        Entry(gls, 1, ids(0)).Position = "P"
        gls.Update()

        gls = Load(gameID)
        Assert.Equal(2, gls.InningList(1).Where(Function(gl) gl.Exists).Count)
        Assert.Equal("P", Entry(gls, 1, ids(0)).Position)
        Assert.Equal(1, Entry(gls, 1, ids(0)).BatOrder)
        Assert.False(Entry(gls, 1, ids(2)).Exists)
    End Sub

    <Fact>
    Public Sub RemoveInningDeletesOnlyThatInningsEntries()
        Dim gameID As Integer
        Dim ids = NewTeam(1, gameID)
        Dim gls = Load(gameID)
        Entry(gls, 2, ids(0)).BatOrder = 1
        Entry(gls, 1, ids(0)).BatOrder = 1
        gls.Update()

        gls = Load(gameID)
        Assert.Single(gls.InningList(1))
        Assert.Single(gls.InningList(2))
        ' RemoveInning reaches the database with no Update: both this object and a fresh load lose
        ' inning 1 and keep inning 2.
        gls.RemoveInning(1)
        For Each g As GameLineups In {gls, Load(gameID)}
            Assert.False(Entry(g, 1, ids(0)).Exists)
            Assert.True(Entry(g, 2, ids(0)).Exists)
        Next
    End Sub

    <Fact>
    Public Sub CopyInningReplacesTheInningWithTheNearestEarlierOne()
        Dim gameID As Integer
        Dim ids = NewTeam(2, gameID)
        Dim gls = Load(gameID)
        Entry(gls, 1, ids(0)).BatOrder = 1
        Entry(gls, 1, ids(0)).Position = "P"
        Entry(gls, 3, ids(1)).BatOrder = 1
        gls.Update()

        gls = Load(gameID)
        ' Inning 2 is empty, so inning 3 takes inning 1's entries. P2's own inning 3 entry is
        ' gone, and P1's entry, bat order 1 at P, comes back in both innings 2 and 3.
        gls.CopyInning(3)
        gls.Update()

        gls = Load(gameID)
        For Each inning In {2, 3}
            Assert.Equal(1, Entry(gls, inning, ids(0)).BatOrder)
            Assert.Equal("P", Entry(gls, inning, ids(0)).Position)
            Assert.False(Entry(gls, inning, ids(1)).Exists)
        Next

        ' forward from inning 4: inning 3 goes into 4 and stays once in 3
        gls.CopyInningForward(4)
        gls.Update()
        gls = Load(gameID)
        ' Exactly one stored entry is left in inning 3 after the forward copy.
        Assert.Single(gls.InningList(3), Function(gl) gl.Exists)
        Assert.Equal(1, Entry(gls, 4, ids(0)).BatOrder)
    End Sub

    <Fact>
    Public Sub LineupCardListsStarterAndAtMostThreeSubstitutes()
        Dim gameID As Integer
        Dim ids = NewTeam(6, gameID)
        Dim gls = Load(gameID)
        ' Slot 1: P1 in innings 1 and 2, then P2 to P5 one inning each. Slot 2: P6 from inning 2.
        Dim slot1 = {0, 0, 1, 2, 3, 4}
        ' slot1(inning − 1) picks the slot 1 batter, so P1 bats in innings 1 and 2 and P2 to P5
        ' take innings 3 to 6; P6 bats second from inning 2.
        For inning As Integer = 1 To 6
            Entry(gls, inning, ids(slot1(inning - 1))).BatOrder = 1
            If inning > 1 Then Entry(gls, inning, ids(5)).BatOrder = 2
        Next
        Entry(gls, 1, ids(0)).Position = "SS"
        gls.Update()

        Dim card = Load(gameID).GetLineupReportData()
        ' 240 strings are 15 slots of 16: a starter and three substitutes of four fields each,
        ' namely name, position, first inning and number.
        Assert.Equal(240, card.Length)
        ' Slot 1 holds P1 at SS from inning 1 with number 1, then P2, P3 and P4 from innings 3, 4
        ' and 5. P5, a fourth substitute from inning 6, is left off.
        Assert.Equal({"F P1", "SS", "1", "1", "F P2", "", "3", "2", "F P3", "", "4", "3", "F P4", "", "5", "4"}, card.Take(16).ToArray())
        ' Slot 2 has no starter, so its first four fields are empty, and P6 is its first
        ' substitute, from inning 2 with number 6.
        Assert.Equal({"", "", "", "", "F P6", "", "2", "6", "", ""}, card.Skip(16).Take(10).ToArray())
    End Sub
End Class
