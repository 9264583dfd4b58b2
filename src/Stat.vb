''' <summary>
''' Holds one row of the Stats table, one player's counters for one game, and exposes each column as
''' a typed property. A constructor stores the shared connection and, except for the row-taking one,
''' creates a private DataSet. GetStat or NewStat then fills that DataSet and points mDataRow at a
''' row, opening the connection only if it is closed and closing it afterward. Properties read and
''' write mDataRow directly, so nothing reaches the database until Update or Delete. Those two send
''' just that row through an adapter whose commands a VistaDBCommandBuilder derives from its select
''' query. The two Inning-typed properties cache an Inning object and store only its Outs count in
''' the row.
''' </summary>
Public Class Stat
    Inherits AppObject

    ''' <summary>
    ''' Cache behind PInningsPitched and PIP, built from st_PIP on first read; loading another row
    ''' through GetStat does not reset it.
    ''' </summary>
    Private mInningsPitched As Inning
    ''' <summary>
    ''' Same caching for FInningsPlayed, backed by st_FInn.
    ''' </summary>
    Private mInningsFielded As Inning
    ''' <summary>
    ''' Supplied by the caller and shared with it; each load opens it only when it is not already
    ''' open.
    ''' </summary>
    Private mConnection As VistaDB.Provider.VistaDBConnection = Nothing
    Private mDataSet As System.Data.DataSet = Nothing
    ''' <summary>
    ''' The single row every property reads and writes; after NewStat or a missed game/player lookup
    ''' it stays detached from the table until Update adds it.
    ''' </summary>
    Private mDataRow As System.Data.DataRow = Nothing
    ''' <summary>
    ''' Kept from the last load so Update and Delete reuse its select query when building commands;
    ''' Nothing until a load or a save creates one.
    ''' </summary>
    Private mDataAdapter As VistaDB.Provider.VistaDBDataAdapter

#Region " Constructors "

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Leaves mDataRow Nothing, so NewStat or a GetStat overload must run before any property is
    ''' used.
    ''' </summary>
    Public Sub New(ByVal Connection As VistaDB.Provider.VistaDBConnection)
        mConnection = Connection
        mDataSet = New System.Data.DataSet
        mDataRow = Nothing
    End Sub

    ''' <summary>
    ''' Loads the row with this st_id straight away.
    ''' </summary>
    Public Sub New(ByVal StatID As Integer, ByVal Conn As VistaDB.Provider.VistaDBConnection)
        mConnection = Conn
        mDataSet = New System.Data.DataSet
        GetStat(StatID)
    End Sub

    ''' <summary>
    ''' Loads the row for this game and player, or prepares a new one keyed to them.
    ''' </summary>
    Public Sub New(ByVal GameID As Integer, ByVal PlayerID As Integer, ByVal Conn As VistaDB.Provider.VistaDBConnection)
        mConnection = Conn
        mDataSet = New System.Data.DataSet
        GetStat(GameID, PlayerID)
    End Sub

    ''' <summary>
    ''' Wraps a row the caller already holds and creates no DataSet; Update adds the row to mDataSet
    ''' only when st_id is DBNull, so rows passed here are expected to carry an st_id.
    ''' </summary>
    Public Sub New(ByVal dRow As System.Data.DataRow, ByVal conn As VistaDB.Provider.VistaDBConnection)
        mConnection = conn
        mDataRow = dRow
    End Sub

#End Region

#Region " Data Access "

    ''' <summary>
    ''' Loads the row whose st_id matches; when none matches, Rows(0) throws, so the caller must
    ''' pass an existing id.
    ''' </summary>
    Public Sub GetStat(ByVal StatID As Integer)
        If mConnection.State <> ConnectionState.Open Then mConnection.Open()
        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Stats where st_id = " & StatID, mConnection)
        ' Clearing first leaves Tables(0) with only this query's rows, so Rows(0) is the row just
        ' read and not one left from an earlier load.
        mDataSet.Clear()
        mDataAdapter.Fill(mDataSet, "Stats")
        mDataRow = mDataSet.Tables(0).Rows(0)
        ' Closes the connection even when it was already open before the call; the other loaders
        ' do the same.
        mConnection.Close()
    End Sub

    ''' <summary>
    ''' Finds the player's row for the game. With none, it builds a detached row from the table's
    ''' schema, fills in both keys and leaves st_id DBNull so Update inserts it. Example: game 12
    ''' and player 7 with no match give a row holding st_game_id 12 and st_player_id 7 that exists
    ''' only in memory until Update.
    ''' </summary>
    Public Sub GetStat(ByVal GameID As Integer, ByVal PlayerID As Integer)
        If mConnection.State <> ConnectionState.Open Then mConnection.Open()
        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Stats where st_game_id = " & GameID & " and st_player_id = " & PlayerID, mConnection)
        mDataSet.Clear()
        mDataAdapter.Fill(mDataSet, "Stats")
        ' When several rows match, the first one returned is used.
        If mDataSet.Tables(0).Rows.Count = 0 Then
            mDataRow = mDataSet.Tables(0).NewRow
            mDataRow("st_game_id") = GameID
            mDataRow("st_player_id") = PlayerID
        Else
            mDataRow = mDataSet.Tables(0).Rows(0)
        End If
        mConnection.Close()
    End Sub

    ''' <summary>
    ''' Prepares an empty row. Fill with this query creates the Stats table with its columns, so
    ''' NewRow gets every column. The game and player keys start as DBNull, so GameID and PlayerID
    ''' read -1 until they are set.
    ''' </summary>
    Public Sub NewStat()
        If mConnection.State <> ConnectionState.Open Then mConnection.Open()
        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Stats where st_id = " & -1, mConnection)
        mDataAdapter.Fill(mDataSet, "Stats")
        mDataRow = mDataSet.Tables(0).NewRow
        mConnection.Close()
    End Sub

    ''' <summary>
    ''' Derives st_G: 1 when any of st_PA, st_FInn or st_PApp is above zero, else 0. Example: st_PA
    ''' 0, st_FInn 3 outs and st_PApp 0 give st_G 1; all three at 0 give 0.
    ''' </summary>
    Private Sub SetGameStat()
        If CheckDBNullInt(mDataRow("st_PA")) > 0 OrElse CheckDBNullInt(mDataRow("st_FInn")) > 0 OrElse CheckDBNullInt(mDataRow("st_PApp")) > 0 Then
            mDataRow("st_G") = 1
        Else
            mDataRow("st_G") = 0
        End If
    End Sub

    ''' <summary>
    ''' Saves only mDataRow. It first recomputes st_G, so a value set through G is overwritten, then
    ''' hands a one-row array to the adapter, which inserts an added row and updates a modified one.
    ''' </summary>
    Public Overrides Sub Update()
        SetGameStat()
        ' A DBNull st_id marks a row not yet stored. Adding it to the table puts it in the Added
        ' state, which makes the adapter insert it instead of updating it.
        If IsDBNull(mDataRow("st_id")) Then mDataSet.Tables(0).Rows.Add(mDataRow)
        Dim dRows(0) As DataRow
        ' Rows wrapped by the DataRow constructor have no adapter yet; the command builder needs
        ' only a select query on Stats to derive the other commands.
        If mDataAdapter Is Nothing Then mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Stats where st_id = " & -1, mConnection)

        dRows(0) = mDataRow
        Dim cb As New VistaDB.Provider.VistaDBCommandBuilder
        ' OverwriteChanges makes the generated UPDATE and DELETE match on the key alone, so this
        ' save replaces whatever another writer stored after the row was read.
        cb.ConflictOption = ConflictOption.OverwriteChanges
        cb.DataAdapter = mDataAdapter
        mDataAdapter.UpdateCommand = cb.GetUpdateCommand
        mDataAdapter.InsertCommand = cb.GetInsertCommand
        mDataAdapter.DeleteCommand = cb.GetDeleteCommand
        ' The one-element array limits the write to this row even when the table holds others.
        mDataAdapter.Update(dRows)
    End Sub

    ''' <summary>
    ''' Marks the row Deleted, then writes just that row so the adapter issues the DELETE.
    ''' </summary>
    Public Overrides Sub Delete()
        mDataRow.Delete()
        Dim dRows(0) As DataRow
        dRows(0) = mDataRow
        If mDataAdapter Is Nothing Then mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Stats where st_id = " & -1, mConnection)
        ' Creating the builder on the adapter registers it to supply the DELETE command during
        ' Update; without this line the adapter has no delete command to run.
        Dim cb As New VistaDB.Provider.VistaDBCommandBuilder(mDataAdapter)
        mDataAdapter.Update(dRows)
    End Sub

#End Region

#Region " Public Properties "

    ''' <summary>
    ''' CInt on DBNull throws, so reading ID while st_id is still DBNull fails.
    ''' </summary>
    Public Overrides ReadOnly Property ID() As Integer
        Get
            Return CInt(mDataRow("st_id"))
        End Get
    End Property
    ''' <summary>
    ''' Each counter getter passes its column through CheckDBNullInt, and each setter writes
    ''' straight into mDataRow, so changes stay in memory until Update.
    ''' </summary>
    Public Property PA() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PA"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PA") = value
        End Set
    End Property
    Public Property BB() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_BB"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_BB") = value
        End Set
    End Property
    Public Property K() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_K"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_K") = value
        End Set
    End Property
    Public Property Singles() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_1B"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_1B") = value
        End Set
    End Property
    Public Property Doubles() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_2B"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_2B") = value
        End Set
    End Property
    Public Property Triples() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_3B"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_3B") = value
        End Set
    End Property
    Public Property HR() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_HR"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_HR") = value
        End Set
    End Property
    Public Property R() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_R"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_R") = value
        End Set
    End Property
    Public Property RBI() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_RBI"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_RBI") = value
        End Set
    End Property
    Public Property HBP() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_HBP"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_HBP") = value
        End Set
    End Property
    Public Property ROE() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_ROE"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_ROE") = value
        End Set
    End Property
    Public Property FC() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_FC"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_FC") = value
        End Set
    End Property
    Public Property SAC() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_SAC"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_SAC") = value
        End Set
    End Property
    Public Property SB() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_SB"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_SB") = value
        End Set
    End Property
    Public Property LOB() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_LOB"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_LOB") = value
        End Set
    End Property
    Public Property CS() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_CS"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_CS") = value
        End Set
    End Property
    Public Property GIDP() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_GIDP"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_GIDP") = value
        End Set
    End Property
    ''' <summary>
    ''' Stored as text in st_HitPlacement and written exactly as given, with no parsing here.
    ''' </summary>
    Public Property HitPlacementString() As String
        Get
            Return CheckDBNullString(mDataRow("st_HitPlacement"))
        End Get
        Set(ByVal value As String)
            mDataRow("st_HitPlacement") = value
        End Set
    End Property
    Public Property PApp() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PApp"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PApp") = value
        End Set
    End Property
    ''' <summary>
    ''' Innings pitched are kept as an outs count in st_PIP. The getter builds the Inning once and
    ''' reuses it, and only the setter writes back to the row.
    ''' </summary>
    Public Property PInningsPitched() As Inning
        Get
            If mInningsPitched Is Nothing Then
                mInningsPitched = New Inning(CheckDBNullInt(mDataRow("st_PIP")))
            End If
            Return mInningsPitched
        End Get
        Set(ByVal value As Inning)
            mInningsPitched = value
            ' Writes Outs and not the object, so the row keeps a plain number; changes made to a
            ' returned Inning reach st_PIP only when it is assigned back here.
            mDataRow("st_PIP") = mInningsPitched.Outs
        End Set
    End Property
    ''' <summary>
    ''' Shares the mInningsPitched cache with PInningsPitched, so both report the same innings; the
    ''' text comes from Inning.InningsString.
    ''' </summary>
    Public ReadOnly Property PIP() As String
        Get
            If mInningsPitched Is Nothing Then
                mInningsPitched = New Inning(CheckDBNullInt(mDataRow("st_PIP")))
            End If
            Return mInningsPitched.InningsString
        End Get
    End Property
    Public Property PBF() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PBF"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PBF") = value
        End Set
    End Property
    Public Property PR() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PR"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PR") = value
        End Set
    End Property
    Public Property PER() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PER"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PER") = value
        End Set
    End Property
    Public Property PK() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PK"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PK") = value
        End Set
    End Property
    Public Property PBB() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PBB"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PBB") = value
        End Set
    End Property
    Public Property P1B() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_P1B"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_P1B") = value
        End Set
    End Property
    ''' <summary>
    ''' Property and column names differ here (PBK and st_PBalk), as they do for PBlownSaves and
    ''' PHolds; the column name is what the database uses.
    ''' </summary>
    Public Property PBK() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PBalk"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PBalk") = value
        End Set
    End Property
    Public Property P2B() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_P2B"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_P2B") = value
        End Set
    End Property
    Public Property P3B() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_P3B"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_P3B") = value
        End Set
    End Property
    Public Property PHR() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PHR"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PHR") = value
        End Set
    End Property
    Public Property PFB() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PFB"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PFB") = value
        End Set
    End Property
    Public Property PGB() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PGB"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PGB") = value
        End Set
    End Property
    Public Property PHBP() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PHBP"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PHBP") = value
        End Set
    End Property
    Public Property PBalls() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PBalls"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PBalls") = value
        End Set
    End Property
    Public Property PStrikes() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PStrikes"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PStrikes") = value
        End Set
    End Property
    Public Property PWP() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PWP"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PWP") = value
        End Set
    End Property
    Public Property PWins() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PWins"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PWins") = value
        End Set
    End Property
    Public Property PBlownSaves() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PBS"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PBS") = value
        End Set
    End Property
    Public Property PHolds() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PHold"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PHold") = value
        End Set
    End Property
    Public Property PLosses() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PLosses"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PLosses") = value
        End Set
    End Property
    Public Property PSaves() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PSaves"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PSaves") = value
        End Set
    End Property
    Public Property PCG() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_PCG"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_PCG") = value
        End Set
    End Property
    ''' <summary>
    ''' Follows the PInningsPitched pattern with outs stored in st_FInn; that outs count is one of
    ''' the values SetGameStat tests.
    ''' </summary>
    Public Property FInningsPlayed() As Inning
        Get
            If mInningsFielded Is Nothing Then
                mInningsFielded = New Inning(CheckDBNullInt(mDataRow("st_FInn")))
            End If
            Return mInningsFielded
        End Get
        Set(ByVal value As Inning)
            mInningsFielded = value
            mDataRow("st_FInn") = mInningsFielded.Outs
        End Set
    End Property
    Public Property FPO() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_FPO"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_FPO") = value
        End Set
    End Property
    Public Property FA() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_FA"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_FA") = value
        End Set
    End Property
    Public Property FDP() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_FDP"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_FDP") = value
        End Set
    End Property
    Public Property FPB() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_FPB"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_FPB") = value
        End Set
    End Property
    Public Property FSB() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_FSB"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_FSB") = value
        End Set
    End Property
    Public Property FCS() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_FCS"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_FCS") = value
        End Set
    End Property
    Public Property FE() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_FE"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_FE") = value
        End Set
    End Property
    Public Property GameID() As Integer
        Get
            ' Returns -1 while the key is unset.
            If IsDBNull(mDataRow("st_game_id")) Then
                Return -1
            Else
                Return CInt(mDataRow("st_game_id"))
            End If
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_game_id") = value
        End Set
    End Property
    ''' <summary>
    ''' SetGameStat recomputes st_G on every Update, so a value set here lasts only until the next
    ''' save.
    ''' </summary>
    Public Property G() As Integer
        Get
            Return CheckDBNullInt(mDataRow("st_G"))
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_G") = value
        End Set
    End Property
    ''' <summary>
    ''' Returns -1 while the key is DBNull, like GameID.
    ''' </summary>
    Public Property PlayerID() As Integer
        Get
            If IsDBNull(mDataRow("st_player_id")) Then
                Return -1
            Else
                Return CInt(mDataRow("st_player_id"))
            End If
        End Get
        Set(ByVal value As Integer)
            mDataRow("st_player_id") = value
        End Set
    End Property

#End Region

End Class
