' Gives the same single-row editing over the GameTypes table, keyed by gt_id. A row is looked up
' or created, changed through properties, then written back with Update or removed with Delete.
' The connection is opened only around a fill, and writes reuse the kept adapter through a command
' builder.
Imports VistaDB.Provider
Imports System.Data
Public Class GameType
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

  Public Sub New(ByVal GameTypeID As Integer, ByVal Conn As VistaDBConnection)
    mConnection = Conn
    mDataSet = New DataSet
    GetGameType(GameTypeID)
  End Sub

  ''' <summary>
  ''' No DataSet is created here; the row belongs to the caller's table.
  ''' </summary>
  Public Sub New(ByVal dRow As DataRow, ByVal conn As VistaDBConnection)
    mConnection = conn
    mDataRow = dRow
  End Sub

  Public Sub GetGameType(ByVal GameTypeID As Integer)
    If mConnection.State <> ConnectionState.Open Then mConnection.Open()
    mDataAdapter = New VistaDBDataAdapter("Select * from GameTypes where gt_id = " & GameTypeID, mConnection)
    mDataSet.Clear()
    mDataAdapter.Fill(mDataSet, "GameTypes")
    mDataRow = mDataSet.Tables(0).Rows(0)
    mConnection.Close()
  End Sub

  Public Sub NewGameType()
    If mConnection.State <> ConnectionState.Open Then mConnection.Open()
    mDataAdapter = New VistaDBDataAdapter("Select * from GameTypes where gt_id = " & -1, mConnection)
    mDataAdapter.Fill(mDataSet, "GameTypes")
    mDataRow = mDataSet.Tables(0).NewRow
    mConnection.Close()
  End Sub

  Public Overrides Sub Update()
    ' A DBNull gt_id means the row came from NewGameType and still has to be added, which makes
    ' the save an INSERT.
    If IsDBNull(mDataRow("gt_id")) Then
      mDataSet.Tables(0).Rows.Add(mDataRow)
    End If
    If mDataAdapter Is Nothing Then mDataAdapter = New VistaDBDataAdapter("Select * from GameTypes where gt_id = " & -1, mConnection)
    Dim dRows(0) As DataRow
    dRows(0) = mDataRow
    Dim mCmd As New VistaDBCommandBuilder(mDataAdapter)
    mDataAdapter.Update(dRows)
  End Sub

  Public Overrides Sub Delete()
    ' Delete only marks the row; the DELETE itself is sent by the adapter's Update below, using
    ' commands from the command builder.
    mDataRow.Delete()
    Dim dRows(0) As DataRow
    dRows(0) = mDataRow
    If mDataAdapter Is Nothing Then mDataAdapter = New VistaDBDataAdapter("Select * from GameTypes where gt_id = " & -1, mConnection)
    Dim mCmd As New VistaDBCommandBuilder(mDataAdapter)
    mDataAdapter.Update(dRows)
  End Sub

  Public Overrides ReadOnly Property ID() As Integer
    Get
      If IsDBNull(mDataRow("gt_id")) Then
        Return -1
      Else
        Return CInt(mDataRow("gt_id"))
      End If
    End Get
  End Property

  Public Property Type() As String
    Get
      Return CheckDBNullString(mDataRow("gt_Type"))
    End Get
    Set(ByVal Value As String)
      mDataRow("gt_Type") = Value
    End Set
  End Property

  Public Property Year() As Integer
    Get
      Return CheckDBNullInt(mDataRow("gt_Year"))
    End Get
    Set(ByVal Value As Integer)
      mDataRow("gt_Year") = Value
    End Set
  End Property

  ''' <summary>
  ''' Returns an empty string when the year reads as 0, otherwise its digits; for example 2005 gives
  ''' "2005".
  ''' </summary>
  Public ReadOnly Property YearString() As String
    Get
      If CheckDBNullInt(mDataRow("gt_Year")) = 0 Then
        Return ""
      End If

      Return CStr(CheckDBNullInt(mDataRow("gt_Year")))
    End Get
  End Property

End Class
