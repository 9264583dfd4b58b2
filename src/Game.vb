Imports VistaDB.Provider
Imports System.Data
''' <summary>
''' Wraps one row of the Games table, with its line score; setters change only the in-memory row until
''' Update saves it. Rows from the Games list also carry the opponent and field names.
''' </summary>
Public Class Game
  Inherits AppObject

  Private mConnection As VistaDBConnection = Nothing
  Private mDataSet As DataSet = Nothing
  Private mDataRow As DataRow = Nothing
  ''' <summary>
  ''' Set by GetGame and NewGame; a game built from a list row gets one only when Update or Delete
  ''' runs.
  ''' </summary>
  Private mDataAdapter As VistaDBDataAdapter

  ''' <summary>
  ''' Leaves the row Nothing, so every property throws until a row is given.
  ''' </summary>
  Public Sub New()

  End Sub

  ''' <summary>
  ''' NewGame must follow before any property is used.
  ''' </summary>
  Public Sub New(ByVal Connection As VistaDBConnection)
    mConnection = Connection
    mDataSet = New DataSet
    mDataRow = Nothing
  End Sub

  Public Sub New(ByVal GameID As Integer, ByVal Conn As VistaDBConnection)
    mConnection = Conn
    mDataSet = New DataSet
    GetGame(GameID)
  End Sub

  ''' <summary>
  ''' Rows of the Games list carry the joined op_TeamName and fl_Name columns; this constructor
  ''' keeps the row in that list's table.
  ''' </summary>
  Public Sub New(ByVal dRow As DataRow, ByVal conn As VistaDBConnection)
    mConnection = conn
    mDataRow = dRow
  End Sub

  Public Sub GetGame(ByVal GameID As Integer)
    If mConnection.State <> ConnectionState.Open Then mConnection.Open()
    mDataAdapter = New VistaDBDataAdapter("Select * from Games where ga_id = " & GameID, mConnection)
    ' Clearing first keeps Rows(0) the row just fetched when the same object is reloaded.
    mDataSet.Clear()
    mDataAdapter.Fill(mDataSet, "Games")
    ' Throws when no game has this id.
    mDataRow = mDataSet.Tables(0).Rows(0)
    mConnection.Close()
  End Sub

  Public Sub NewGame()
    If mConnection.State <> ConnectionState.Open Then mConnection.Open()
    ' The -1 query returns no rows but gives the table the Games columns, which NewRow needs.
    mDataAdapter = New VistaDBDataAdapter("Select * from Games where ga_id = " & -1, mConnection)
    mDataAdapter.Fill(mDataSet, "Games")
    mDataRow = mDataSet.Tables(0).NewRow
    mConnection.Close()
  End Sub

  Public Overrides Sub Update()
    ' A never-saved row has a null ga_id; adding it to the table makes the adapter INSERT it.
    If IsDBNull(mDataRow("ga_id")) Then
      mDataSet.Tables(0).Rows.Add(mDataRow)
    End If
    If mDataAdapter Is Nothing Then mDataAdapter = New VistaDBDataAdapter("Select * from Games where ga_id = " & -1, mConnection)
    Dim dRows(0) As DataRow
    dRows(0) = mDataRow
    ' Creating the builder hooks it to the adapter so the SQL commands are derived from the
    ' select; Update needs it even though the variable is never read.
    Dim mCmd As New VistaDBCommandBuilder(mDataAdapter)
    mDataAdapter.Update(dRows)
  End Sub

  Public Overrides Sub Delete()
    ' Only this row is marked; the Update call below sends its DELETE alone.
    mDataRow.Delete()
    Dim dRows(0) As DataRow
    dRows(0) = mDataRow
    If mDataAdapter Is Nothing Then mDataAdapter = New VistaDBDataAdapter("Select * from Games where ga_id = " & -1, mConnection)
    Dim mCmd As New VistaDBCommandBuilder(mDataAdapter)
    mDataAdapter.Update(dRows)
  End Sub

  Public Overrides ReadOnly Property ID() As Integer
    Get
      If IsDBNull(mDataRow("ga_id")) Then
        Return -1
      Else
        Return CInt(mDataRow("ga_id"))
      End If
    End Get
  End Property

  Public Property GameDate() As Date
    Get
      ' A game with no date shows today's date, though the row stays null until a date is set.
      Return CheckDBNullDate(mDataRow("ga_date"))
    End Get
    Set(ByVal Value As Date)
      mDataRow("ga_date") = Value
    End Set
  End Property

  Public Property Time() As String
    Get
      Return CheckDBNullString(mDataRow("ga_time"))
    End Get
    Set(ByVal Value As String)
      mDataRow("ga_time") = Value
    End Set
  End Property

  Public Property OpponentID() As Integer
    Get
      ' A null opponent reads as 0.
      Return CheckDBNullInt(mDataRow("ga_opponent_id"))
    End Get
    Set(ByVal Value As Integer)
      mDataRow("ga_opponent_id") = Value
    End Set
  End Property

  ''' <summary>
  ''' Only rows of the Games list hold the joined names; a game loaded by id reads them as empty.
  ''' </summary>
  Public ReadOnly Property OpponentName() As String
    Get
      ' Checking the column first keeps a game loaded by id from failing on a column its table
      ' lacks.
      If Not mDataRow.Table.Columns.Contains("op_TeamName") Then Return ""
      Return CheckDBNullString(mDataRow("op_TeamName"))
    End Get
  End Property

  Public Property FieldID() As Integer
    Get
      Return CheckDBNullInt(mDataRow("ga_field_id"))
    End Get
    Set(ByVal Value As Integer)
      mDataRow("ga_field_id") = Value
    End Set
  End Property

  Public ReadOnly Property LocationName() As String
    Get
      If Not mDataRow.Table.Columns.Contains("fl_Name") Then Return ""
      Return CheckDBNullString(mDataRow("fl_Name"))
    End Get
  End Property

  Public Property GameTypeID() As Integer
    Get
      Return CheckDBNullInt(mDataRow("ga_gametype_id"))
    End Get
    Set(ByVal Value As Integer)
      mDataRow("ga_gametype_id") = Value
    End Set
  End Property

  Public Property HomeTeam() As Boolean
    Get
      ' A null flag reads as False, so such a game is listed with " @ ".
      Return Not IsDBNull(mDataRow("ga_hometeam")) AndAlso CBool(mDataRow("ga_hometeam"))
    End Get
    Set(ByVal Value As Boolean)
      mDataRow("ga_hometeam") = Value
    End Set
  End Property

  Public Property Notes() As String
    Get
      Return CheckDBNullString(mDataRow("ga_notes"))
    End Get
    Set(ByVal Value As String)
      mDataRow("ga_notes") = Value
    End Set
  End Property

  Public Property BattingOptions() As Integer
    Get
      Return CheckDBNullInt(mDataRow("ga_BattingOptions"))
    End Get
    Set(ByVal Value As Integer)
      mDataRow("ga_BattingOptions") = Value
    End Set
  End Property

  Public Property FieldingOptions() As Integer
    Get
      Return CheckDBNullInt(mDataRow("ga_FieldingOptions"))
    End Get
    Set(ByVal Value As Integer)
      mDataRow("ga_FieldingOptions") = Value
    End Set
  End Property

  ''' <summary>
  ''' Runs of one inning of the line score: Inning is "1" to "9", or "X" for extra innings.
  ''' </summary>
  Public Property VisitorScore(ByVal Inning As String) As Integer
    Get
      ' The column name is built from Inning: "3" reads ga_Visitor3 and "X" reads ga_VisitorX; a
      ' null inning reads 0.
      Return CheckDBNullInt(mDataRow("ga_Visitor" & Inning))
    End Get
    Set(ByVal Value As Integer)
      mDataRow("ga_Visitor" & Inning) = Value
    End Set
  End Property

  Public Property HomeScore(ByVal Inning As String) As Integer
    Get
      ' Same scheme on the ga_Home columns; a value outside "1" to "9" and "X" names no column,
      ' and the row indexer throws.
      Return CheckDBNullInt(mDataRow("ga_Home" & Inning))
    End Get
    Set(ByVal Value As Integer)
      mDataRow("ga_Home" & Inning) = Value
    End Set
  End Property
End Class
