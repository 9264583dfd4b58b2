' Wraps one row of the Opponents table, keyed by op_id, with one property per column. GetOpponent
' and NewOpponent fill a private DataSet and keep the adapter. Update and Delete then attach a
' command builder to that adapter and send just this row, so a lookup or new row must come before
' them unless the row was passed to the DataRow constructor. Property reads and writes touch only
' the in-memory row.
Imports VistaDB.Provider
Imports System.Data
Public Class Opponent
  Inherits AppObject

  Private mConnection As VistaDBConnection = Nothing
  Private mDataSet As DataSet = Nothing
  Private mDataRow As DataRow = Nothing
  Private mDataAdapter As VistaDBDataAdapter

  Public Sub New()

  End Sub

  Public Sub New(ByVal Connection As VistaDBConnection)
    mConnection = Connection
    mDataSet = New DataSet
    mDataRow = Nothing
  End Sub

  Public Sub New(ByVal OpponentID As Integer, ByVal Conn As VistaDBConnection)
    mConnection = Conn
    mDataSet = New DataSet
    ' Loads at once; an ID with no matching row makes the lookup throw inside the constructor.
    GetOpponent(OpponentID)
  End Sub

  Public Sub New(ByVal dRow As DataRow, ByVal conn As VistaDBConnection)
    mConnection = conn
    mDataRow = dRow
  End Sub

  Public Sub GetOpponent(ByVal OpponentID As Integer)
    If mConnection.State <> ConnectionState.Open Then mConnection.Open()
    mDataAdapter = New VistaDBDataAdapter("Select * from Opponents where op_id = " & OpponentID, mConnection)
    ' Clearing keeps Rows(0) pointing at the freshly read opponent on a repeat lookup.
    mDataSet.Clear()
    mDataAdapter.Fill(mDataSet, "Opponents")
    mDataRow = mDataSet.Tables(0).Rows(0)
    mConnection.Close()
  End Sub

  Public Sub NewOpponent()
    If mConnection.State <> ConnectionState.Open Then mConnection.Open()
    mDataAdapter = New VistaDBDataAdapter("Select * from Opponents where op_id = " & -1, mConnection)
    mDataAdapter.Fill(mDataSet, "Opponents")
    ' The new row stays outside the table, with op_id DBNull, until Update adds it.
    mDataRow = mDataSet.Tables(0).NewRow
    mConnection.Close()
  End Sub

  Public Overrides Sub Update()
    If IsDBNull(mDataRow("op_id")) Then
      mDataSet.Tables(0).Rows.Add(mDataRow)
    End If
    ' A row from the DataRow constructor has no adapter yet, so one is built on the -1 query just
    ' to supply the SELECT that the command builder needs.
    If mDataAdapter Is Nothing Then mDataAdapter = New VistaDBDataAdapter("Select * from Opponents where op_id = " & -1, mConnection)
    Dim dRows(0) As DataRow
    dRows(0) = mDataRow
    Dim mCmd As New VistaDBCommandBuilder(mDataAdapter)
    mDataAdapter.Update(dRows)
  End Sub

  Public Overrides Sub Delete()
    ' A row from the DataRow constructor gets its adapter here, as in Update.
    mDataRow.Delete()
    Dim dRows(0) As DataRow
    dRows(0) = mDataRow
    If mDataAdapter Is Nothing Then mDataAdapter = New VistaDBDataAdapter("Select * from Opponents where op_id = " & -1, mConnection)
    Dim mCmd As New VistaDBCommandBuilder(mDataAdapter)
    mDataAdapter.Update(dRows)
  End Sub

  Public Overrides ReadOnly Property ID() As Integer
    Get
      ' -1 stands for an opponent not yet saved.
      If IsDBNull(mDataRow("op_id")) Then
        Return -1
      Else
        Return CInt(mDataRow("op_id"))
      End If
    End Get
  End Property

  Public Property TeamName() As String
    Get
      Return CheckDBNullString(mDataRow("op_TeamName"))
    End Get
    Set(ByVal Value As String)
      mDataRow("op_TeamName") = Value
    End Set
  End Property

  Public Property Manager() As String
    Get
      Return CheckDBNullString(mDataRow("op_Manager"))
    End Get
    Set(ByVal Value As String)
      mDataRow("op_Manager") = Value
    End Set
  End Property

  Public Property ManagerPhone() As String
    Get
      Return CheckDBNullString(mDataRow("op_ManagerPhone"))
    End Get
    Set(ByVal Value As String)
      mDataRow("op_ManagerPhone") = Value
    End Set
  End Property

  Public Property Other() As String
    Get
      Return CheckDBNullString(mDataRow("op_Other"))
    End Get
    Set(ByVal Value As String)
      mDataRow("op_Other") = Value
    End Set
  End Property

  Public Property OtherPhone() As String
    Get
      Return CheckDBNullString(mDataRow("op_OtherPhone"))
    End Get
    Set(ByVal Value As String)
      mDataRow("op_OtherPhone") = Value
    End Set
  End Property

  Public Property Notes() As String
    Get
      Return CheckDBNullString(mDataRow("op_Notes"))
    End Get
    Set(ByVal Value As String)
      ' Like every setter here, this changes only the row held in memory.
      mDataRow("op_Notes") = Value
    End Set
  End Property

End Class
