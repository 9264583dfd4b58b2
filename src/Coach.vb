Imports VistaDB.Provider
Imports System.Data
''' <summary>
''' Wraps one row of the Coaches table; setters change only the in-memory row until Update saves it.
''' </summary>
Public Class Coach
  Inherits AppObject

  Private mConnection As VistaDBConnection = Nothing
  Private mDataSet As DataSet = Nothing
  Private mDataRow As DataRow = Nothing
  ''' <summary>
  ''' Nothing for a coach built from a list row until Update or Delete creates one.
  ''' </summary>
  Private mDataAdapter As VistaDBDataAdapter

  ''' <summary>
  ''' Leaves every field Nothing, so any property read or write throws until a row is given.
  ''' </summary>
  Public Sub New()

  End Sub

  ''' <summary>
  ''' Has no row yet: NewCoach must be called before any property is used.
  ''' </summary>
  Public Sub New(ByVal Connection As VistaDBConnection)
    mConnection = Connection
    mDataSet = New DataSet
    mDataRow = Nothing
  End Sub

  Public Sub New(ByVal CoachID As Integer, ByVal Conn As VistaDBConnection)
    mConnection = Conn
    mDataSet = New DataSet
    GetCoach(CoachID)
  End Sub

  ''' <summary>
  ''' Takes a row that already belongs to a filled table and makes no DataSet of its own.
  ''' </summary>
  Public Sub New(ByVal dRow As DataRow, ByVal conn As VistaDBConnection)
    mConnection = conn
    mDataRow = dRow
  End Sub

  Public Sub GetCoach(ByVal CoachID As Integer)
    If mConnection.State <> ConnectionState.Open Then mConnection.Open()
    mDataAdapter = New VistaDBDataAdapter("Select * from Coaches where co_id = " & CoachID, mConnection)
    ' Clearing first lets the same object be reloaded without a second row piling into Tables(0).
    mDataSet.Clear()
    mDataAdapter.Fill(mDataSet, "Coaches")
    ' Throws when no coach has this id.
    mDataRow = mDataSet.Tables(0).Rows(0)
    mConnection.Close()
  End Sub

  Public Sub NewCoach()
    If mConnection.State <> ConnectionState.Open Then mConnection.Open()
    ' No row has co_id -1, so the fill returns none but still gives the table its columns, which
    ' NewRow needs.
    mDataAdapter = New VistaDBDataAdapter("Select * from Coaches where co_id = " & -1, mConnection)
    mDataAdapter.Fill(mDataSet, "Coaches")
    ' The new row is not yet in the table and its co_id is null, so ID reads -1 until it is saved.
    mDataRow = mDataSet.Tables(0).NewRow
    mConnection.Close()
  End Sub

  Public Overrides Sub Update()
    ' A null id marks a row never saved: adding it here makes the adapter send an INSERT rather
    ' than an UPDATE.
    If IsDBNull(mDataRow("co_id")) Then
      mDataSet.Tables(0).Rows.Add(mDataRow)
    End If
    If mDataAdapter Is Nothing Then mDataAdapter = New VistaDBDataAdapter("Select * from Coaches where co_id = " & -1, mConnection)
    Dim dRows(0) As DataRow
    dRows(0) = mDataRow
    ' Creating the builder attaches it to the adapter, which then derives the INSERT, UPDATE and
    ' DELETE from the adapter's select; the variable itself is never read.
    Dim mCmd As New VistaDBCommandBuilder(mDataAdapter)
    ' Passing the one row sends only this record, not other changed rows of a shared list DataSet.
    mDataAdapter.Update(dRows)
  End Sub

  Public Overrides Sub Delete()
    ' A row added but never saved is removed outright by Delete, so the Update below then sends
    ' nothing.
    mDataRow.Delete()
    Dim dRows(0) As DataRow
    dRows(0) = mDataRow
    If mDataAdapter Is Nothing Then mDataAdapter = New VistaDBDataAdapter("Select * from Coaches where co_id = " & -1, mConnection)
    Dim mCmd As New VistaDBCommandBuilder(mDataAdapter)
    mDataAdapter.Update(dRows)
  End Sub

  Public Overrides ReadOnly Property ID() As Integer
    Get
      If IsDBNull(mDataRow("co_id")) Then
        Return -1
      Else
        Return CInt(mDataRow("co_id"))
      End If
    End Get
  End Property

  Public Property FirstName() As String
    Get
      Return CheckDBNullString(mDataRow("co_FirstName"))
    End Get
    Set(ByVal Value As String)
      mDataRow("co_FirstName") = Value
    End Set
  End Property

  Public Property LastName() As String
    Get
      Return CheckDBNullString(mDataRow("co_LastName"))
    End Get
    Set(ByVal Value As String)
      mDataRow("co_LastName") = Value
    End Set
  End Property

  Public Property Phone() As String
    Get
      Return CheckDBNullString(mDataRow("co_Phone"))
    End Get
    Set(ByVal Value As String)
      mDataRow("co_Phone") = Value
    End Set
  End Property

  Public Property Email() As String
    Get
      Return CheckDBNullString(mDataRow("co_Email"))
    End Get
    Set(ByVal Value As String)
      mDataRow("co_Email") = Value
    End Set
  End Property

  Public Property Notes() As String
    Get
      Return CheckDBNullString(mDataRow("co_Notes"))
    End Get
    Set(ByVal Value As String)
      mDataRow("co_Notes") = Value
    End Set
  End Property
End Class
