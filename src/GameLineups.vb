' Keeps the lineup entries of one game in memory, loads them from the GameLineup table joined to
' players, lets callers copy, refill or delete whole innings, and writes changes back with Update.
' GetLineups must run first: it sets the game, creates the entry list and loads the roster that
' the inning indexer uses. Inning searches go through FindByInning and FindByBatOrder, which read
' mCurrentInning and mBatOrderToFind, so each search sets its field right before FindAll or
' RemoveAll. Deletes reach the database at once, while added or copied entries are stored only by
' a later Update.
Imports VistaDB
Imports VistaDB.Provider
Imports VistaDB.DDA
Public Class GameLineups

    ''' <summary>
    ''' Set only by the constructor that takes a connection; Update, RemoveInning and RemoveItem
    ''' open it when closed and close it again afterwards, while GetLineups opens it if needed and
    ''' leaves it open.
    ''' </summary>
    Private mConnection As VistaDBConnection = Nothing

    Private mItems As List(Of GameLineup)
    ''' <summary>
    ''' The inning that FindByInning matches. Callers set it before FindAll or RemoveAll, and every
    ''' caller but InningList restores the previous value afterwards.
    ''' </summary>
    Private mCurrentInning As Integer
    ''' <summary>
    ''' The bat order that FindByBatOrder matches, set by GetLineupReportData before each search.
    ''' </summary>
    Private mBatOrderToFind As Integer
    Private mPlayers As Players
    ''' <summary>
    ''' The game of the loaded lineup, set by GetLineups and used by RemoveInning and for new
    ''' placeholder entries.
    ''' </summary>
    Private mGameID As Integer

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal dbConn As VistaDBConnection)
        MyBase.New()
        mConnection = dbConn
    End Sub

    Public Property Players() As Players
        Get
            Return Me.mPlayers
        End Get
        Set(ByVal Value As Players)
            Me.mPlayers = Value
        End Set
    End Property


    ''' <summary>
    ''' Builds a flat array of 240 strings in 15 slots, one per bat order 1 to 15, with 16 strings
    ''' each for up to four players as name, position, inning and number. For example, bat order 3
    ''' starts at (3 - 1) * 16 = 32: its inning-1 starter fills 32 to 35, and later substitutes fill
    ''' 36, 40 and 44 onward. Entries with nothing to show stay as empty strings.
    ''' </summary>
    Public Function GetLineupReportData() As String()
        Dim reportArray(239) As String
        Dim arrayNumber, a, b As Integer
        Dim inningList As List(Of GameLineup)
        Dim prevPlayerID As Integer
        arrayNumber = 0
        For a = 0 To 239
            reportArray(a) = ""
        Next
        ' Covers bat orders 1 through 15; placeholder entries with bat order -1 never match.
        For a = 1 To 16 - 1
            mBatOrderToFind = a
            inningList = mItems.FindAll(AddressOf FindByBatOrder)
            If inningList IsNot Nothing AndAlso inningList.Count > 0 Then
                ' Sorting by inning puts the earliest inning for this bat order first, so
                ' substitutions are met in inning order.
                inningList.Sort(New GameLineupComparerBySubOrder)
                arrayNumber = (a - 1) * 16
                ' Entry 0 of a slot holds only a player who bats in inning 1. Otherwise it stays
                ' blank, and with a prevPlayerID of -1 the loop starts at the first player, who
                ' counts as a change.
                If inningList(0).Inning = 1 Then
                    reportArray(arrayNumber) = inningList(0).PlayerName
                    reportArray(arrayNumber + 1) = inningList(0).Position
                    reportArray(arrayNumber + 2) = CStr(inningList(0).Inning)
                    reportArray(arrayNumber + 3) = inningList(0).PlayerNumber
                    prevPlayerID = inningList(0).PlayerID
                Else
                    prevPlayerID = -1
                End If
                ' b counts the substitutes written so far; substitute b starts at offset b * 4
                ' within the slot.
                b = 0
                For c As Integer = If(prevPlayerID = -1, 0, 1) To inningList.Count - 1
                    ' Only a change of player starts a new entry, so a player listed in several
                    ' consecutive innings takes one entry, which shows the inning of that player's
                    ' first appearance.
                    If (inningList(c).PlayerID <> prevPlayerID) Then
                        prevPlayerID = inningList(c).PlayerID
                        b += 1
                        arrayNumber = ((a - 1) * 16) + (b * 4)
                        reportArray(arrayNumber) = inningList(c).PlayerName
                        reportArray(arrayNumber + 1) = inningList(c).Position
                        reportArray(arrayNumber + 2) = CStr(inningList(c).Inning)
                        reportArray(arrayNumber + 3) = inningList(c).PlayerNumber
                        ' Stops after the third substitute because offsets 4 to 15 are then full;
                        ' any later changes are not shown.
                        If b = 3 Then Exit For
                    End If
                Next
            End If
        Next
        Return reportArray
    End Function

    ''' <summary>
    ''' Replaces the whole in-memory list with the rows for GameID, each marked Exists, and then
    ''' reloads the player roster. mItems is first created here, so the list methods depend on this
    ''' call having run.
    ''' </summary>
    Public Sub GetLineups(ByVal GameID As Integer)
        mGameID = GameID
        If mConnection.State <> ConnectionState.Open Then mConnection.Open()
        ' The left join keeps lineup rows even when no matching players row exists.
        Dim dbComm As New VistaDBCommand("Select * From GameLineup left join players on gl_player_id = pl_id where gl_game_id=@gameID", mConnection)
        dbComm.Parameters.AddWithValue("@gameID", GameID)
        Dim reader As VistaDBDataReader = dbComm.ExecuteReader
        mItems = New List(Of GameLineup)
        Do While reader.Read
            Dim gl As New GameLineup
            With gl
                .BatOrder = CheckDBNullInt(reader("gl_bat_order"))
                .GameID = CheckDBNullInt(reader("gl_game_id"))
                .Inning = CheckDBNullInt(reader("gl_inning"))
                .PlayerID = CheckDBNullInt(reader("gl_player_id"))
                .Position = CheckDBNullString(reader("gl_position"))
                .PlayerNumber = CheckDBNullString(reader("pl_number"))
                .PlayerName = CheckDBNullString(reader("pl_firstname")) & " " & CheckDBNullString(reader("pl_lastname"))
                .Exists = True
                mItems.Add(gl)
            End With
        Loop
        reader.Close()
        ' InningList uses this roster to refresh names and to add entries for players who are
        ' missing from an inning.
        mPlayers = New Players(mConnection)
        mPlayers.GetObjects()
    End Sub

    Private Function AddNew() As GameLineup
        Dim gl As New GameLineup
        With gl
            .Exists = False
            .GameID = mGameID
            .BatOrder = -1
            .Position = ""
        End With
        mItems.Add(gl)
        Return gl

    End Function

    ''' <summary>
    ''' Writes every entry back: stored entries by an UPDATE keyed on game, player and inning, and
    ''' unsaved entries by an INSERT.
    ''' </summary>
    Public Sub Update()

        Dim wasClosed As Boolean
        Dim dbComm As New VistaDBCommand("", mConnection)
        If mConnection.State = ConnectionState.Closed Then
            mConnection.Open()
            wasClosed = True
        Else
            wasClosed = False
        End If
        For Each gl As GameLineup In mItems
            With gl
                If .Exists Then
                    dbComm.Parameters.Clear()
                    dbComm.CommandText = "UPDATE GameLineup SET gl_position=@position, gl_bat_order=@batOrder" _
                    & " WHERE gl_game_id=@gameID AND gl_player_id=@playerID AND gl_inning=@inning"
                    dbComm.Parameters.AddWithValue("@position", If(.Position, ""))
                    dbComm.Parameters.AddWithValue("@batOrder", .BatOrder)
                    dbComm.Parameters.AddWithValue("@gameID", .GameID)
                    dbComm.Parameters.AddWithValue("@playerID", .PlayerID)
                    dbComm.Parameters.AddWithValue("@inning", .Inning)
                    dbComm.ExecuteNonQuery()
                ElseIf gl.BatOrder > 0 OrElse gl.Position <> "" Then
                    dbComm.Parameters.Clear()
                    dbComm.CommandText = "INSERT INTO GameLineup (gl_game_id, gl_player_id, gl_inning, gl_position, gl_bat_order) VALUES (" _
                    & "@gameID, @playerID, @inning, @position, @batOrder)"
                    dbComm.Parameters.AddWithValue("@gameID", .GameID)
                    dbComm.Parameters.AddWithValue("@playerID", .PlayerID)
                    dbComm.Parameters.AddWithValue("@inning", .Inning)
                    dbComm.Parameters.AddWithValue("@position", If(.Position, ""))
                    dbComm.Parameters.AddWithValue("@batOrder", .BatOrder)
                    dbComm.ExecuteNonQuery()
                    ' Stored now, so a later Update sends an UPDATE instead of a second INSERT.
                    .Exists = True
                End If
            End With
        Next
        If wasClosed Then
            mConnection.Close()
        End If
    End Sub

    ''' <summary>
    ''' Predicate for List.FindAll and RemoveAll that reads mCurrentInning, so the field must be set
    ''' before the call.
    ''' </summary>
    Private Function FindByInning(ByVal gl As GameLineup) As Boolean
        If gl.Inning = mCurrentInning Then Return True
        Return False
    End Function

    ''' <summary>
    ''' Predicate that reads mBatOrderToFind, so the field must be set before FindAll.
    ''' </summary>
    Public Function FindByBatOrder(ByVal gl As GameLineup) As Boolean
        If gl.BatOrder = mBatOrderToFind Then Return True
        Return False
    End Function

    ''' <summary>
    ''' Fills inning inn from the nearest earlier filled inning only when inn has no entries at all,
    ''' and never for inning 1.
    ''' </summary>
    Public Sub CopyInningIfBlank(ByVal inn As Integer)
        Dim oldInnList As List(Of GameLineup)
        Dim saveInning As Integer = mCurrentInning
        mCurrentInning = inn
        oldInnList = mItems.FindAll(AddressOf FindByInning)
        If oldInnList.Count = 0 AndAlso inn > 1 Then
            CopyInningBase(inn)
        End If
        mCurrentInning = saveInning
    End Sub

    ''' <summary>
    ''' Discards inning inn by deleting each entry's row and removing it from the list, then refills
    ''' the inning from the nearest earlier filled inning.
    ''' </summary>
    Public Sub CopyInning(ByVal inn As Integer)

        Dim saveInning As Integer = mCurrentInning
        mCurrentInning = inn
        Dim oldInnList As List(Of GameLineup) = mItems.FindAll(AddressOf FindByInning)
        ' FindAll returned a separate list, so removing from mItems inside this loop does not
        ' disturb the iteration.
        For Each gl As GameLineup In oldInnList
            RemoveItem(gl)
        Next
        CopyInningBase(inn)
        mCurrentInning = saveInning
    End Sub

    ''' <summary>
    ''' Deletes every row of this inning for the loaded game, then drops the same entries from the
    ''' list.
    ''' </summary>
    Public Sub RemoveInning(ByVal inning As Integer)
        Dim wasClosed As Boolean
        Dim dbComm As New VistaDBCommand("", mConnection)
        If mConnection.State = ConnectionState.Closed Then
            mConnection.Open()
            wasClosed = True
        Else
            wasClosed = False
        End If
        dbComm.CommandText = "DELETE GameLineup WHERE gl_game_id=@gameID AND gl_inning=@inning"
        dbComm.Parameters.AddWithValue("@gameID", mGameID)
        dbComm.Parameters.AddWithValue("@inning", inning)
        dbComm.ExecuteNonQuery()
        Dim saveInning As Integer = mCurrentInning
        mCurrentInning = inning
        mItems.RemoveAll(AddressOf FindByInning)
        mCurrentInning = saveInning
        If wasClosed = True Then
            mConnection.Close()
        End If

    End Sub
    ''' <summary>
    ''' Deletes the row that has this entry's game, player and inning, then removes the entry from
    ''' the list.
    ''' </summary>
    Public Sub RemoveItem(ByVal gl As GameLineup)
        Dim wasClosed As Boolean
        Dim dbComm As New VistaDBCommand("", mConnection)
        If mConnection.State = ConnectionState.Closed Then
            mConnection.Open()
            wasClosed = True
        Else
            wasClosed = False
        End If
        With gl
            dbComm.CommandText = "DELETE GameLineup WHERE gl_game_id=@gameID AND gl_player_id=@playerID AND gl_inning=@inning"
            dbComm.Parameters.AddWithValue("@gameID", .GameID)
            dbComm.Parameters.AddWithValue("@playerID", .PlayerID)
            dbComm.Parameters.AddWithValue("@inning", .Inning)
            dbComm.ExecuteNonQuery()
        End With
        mItems.Remove(gl)
        If wasClosed Then
            mConnection.Close()
        End If
    End Sub

    ''' <summary>
    ''' Searches back from inn - 1 to inning 0 for the nearest inning with entries and copies it
    ''' into each inning after it up to inn. For example, inn = 5 with entries only in inning 2
    ''' copies inning 2 into innings 3, 4 and 5.
    ''' </summary>
    Private Sub CopyInningBase(ByVal inn As Integer)
        Dim oldInnList As List(Of GameLineup)
        Dim saveInning As Integer = Me.mCurrentInning
        For a As Integer = inn - 1 To 0 Step -1
            mCurrentInning = a
            oldInnList = mItems.FindAll(AddressOf FindByInning)
            If oldInnList.Count > 0 Then
                ' The search found the innings between a and inn empty, and both public callers
                ' leave inn empty beforehand, so the copies do not double up on existing entries.
                For b As Integer = a + 1 To inn
                    Me.CopyInning(oldInnList, b)
                Next
                Exit For
            End If
        Next
        mCurrentInning = saveInning
    End Sub
    ''' <summary>
    ''' In effect, this copies inning inn - 1 into inn only when inn - 1 has entries, and the copies
    ''' are added to whatever inn already holds.
    ''' </summary>
    Public Sub CopyInningForward(ByVal inn As Integer)
        Dim oldInnList As List(Of GameLineup)
        Dim saveInning As Integer = Me.mCurrentInning
        ' Searches from inn - 1 up through inning 9 and stops at the first inning with entries. If
        ' that inning is inn or after it, the inner loop copies nothing.
        For a As Integer = inn - 1 To 9
            mCurrentInning = a
            oldInnList = mItems.FindAll(AddressOf FindByInning)
            If oldInnList.Count > 0 Then
                For b As Integer = a + 1 To inn
                    Me.CopyInning(oldInnList, b)
                Next
                Exit For
            End If
        Next
        mCurrentInning = saveInning
    End Sub

    ''' <summary>
    ''' Adds an unsaved copy, set to inning newInn, of each entry in oldInnList that has a bat order
    ''' above zero or a position. Placeholders are left out, and nothing is written until Update.
    ''' </summary>
    Private Sub CopyInning(ByVal oldInnList As List(Of GameLineup), ByVal newInn As Integer)
        Dim newGl As GameLineup
        For Each oldGl As GameLineup In oldInnList

            If oldGl.BatOrder > 0 OrElse oldGl.Position <> "" Then
                newGl = New GameLineup
                newGl.CopyFrom(oldGl)
                newGl.Inning = newInn
                mItems.Add(newGl)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the entries for innNumber with names and numbers refreshed from the roster. It also
    ''' adds an unsaved placeholder, with bat order -1 and no position, for each roster player
    ''' missing from that inning, to both mItems and the result. mCurrentInning is left at
    ''' innNumber.
    ''' </summary>
    Default Public ReadOnly Property InningList(ByVal innNumber As Integer) As List(Of GameLineup)
        Get
            'return list of items for that inning
            Dim gl As GameLineup

            mCurrentInning = innNumber

            'find items for current inning
            Dim innList As List(Of GameLineup) = mItems.FindAll(AddressOf FindByInning)
            'add player names to these lineups
            Dim playerList As New ArrayList
            ' Without a roster, names are not refreshed and no placeholders are added.
            If mPlayers IsNot Nothing AndAlso mPlayers.Items IsNot Nothing Then
                playerList.AddRange(mPlayers.Items)
            End If
            For Each thisGL As GameLineup In innList
                For Each thisPlayer As Player In playerList
                    If thisPlayer.ID = thisGL.PlayerID Then
                        thisGL.PlayerName = thisPlayer.FirstName & " " & thisPlayer.LastName
                        thisGL.PlayerNumber = thisPlayer.Number
                        ' Removing each matched player leaves playerList holding only players with
                        ' no entry in this inning. Exit For follows at once, so the loop does not
                        ' go on over the changed list.
                        playerList.Remove(thisPlayer)
                        Exit For
                    End If
                Next
            Next
            'create new lineup with new players if they don't exist
            For Each thisPlayer As Player In playerList
                ' Because placeholders also join mItems, a later call for the same inning matches
                ' them by ID and creates no second placeholder.
                gl = New GameLineup
                With gl
                    .BatOrder = -1
                    .Exists = False
                    .GameID = mGameID
                    .Inning = innNumber
                    .PlayerID = thisPlayer.ID
                    .PlayerName = thisPlayer.FirstName & " " & thisPlayer.LastName
                    .PlayerNumber = thisPlayer.Number
                    .Position = ""
                End With
                mItems.Add(gl)
                innList.Add(gl)
            Next
            Return innList

        End Get
    End Property

End Class
