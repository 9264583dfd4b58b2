Imports VistaDB.Provider
Imports System.Data
''' <summary>
''' Wraps one row of the Practices table; setters change only the in-memory row until Update saves
''' it. The time of day is kept as text.
''' </summary>
Public Class Practice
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

  Public Sub New(ByVal PracticeID As Integer, ByVal Conn As VistaDBConnection)
    mConnection = Conn
    mDataSet = New DataSet
    GetPractice(PracticeID)
  End Sub

  Public Sub New(ByVal dRow As DataRow, ByVal conn As VistaDBConnection)
    mConnection = conn
    mDataRow = dRow
  End Sub

  Public Sub GetPractice(ByVal PracticeID As Integer)
    If mConnection.State <> ConnectionState.Open Then mConnection.Open()
    mDataAdapter = New VistaDBDataAdapter("Select * from Practices where pr_id = " & PracticeID, mConnection)
    mDataSet.Clear()
    mDataAdapter.Fill(mDataSet, "Practices")
    mDataRow = mDataSet.Tables(0).Rows(0)
    mConnection.Close()
  End Sub

  Public Sub NewPractice()
    If mConnection.State <> ConnectionState.Open Then mConnection.Open()
    mDataAdapter = New VistaDBDataAdapter("Select * from Practices where pr_id = " & -1, mConnection)
    mDataAdapter.Fill(mDataSet, "Practices")
    mDataRow = mDataSet.Tables(0).NewRow
    mConnection.Close()
  End Sub

  Public Overrides Sub Update()
    If IsDBNull(mDataRow("pr_id")) Then
      mDataSet.Tables(0).Rows.Add(mDataRow)
    End If
    If mDataAdapter Is Nothing Then mDataAdapter = New VistaDBDataAdapter("Select * from Practices where pr_id = " & -1, mConnection)
    Dim dRows(0) As DataRow
    dRows(0) = mDataRow
    Dim mCmd As New VistaDBCommandBuilder(mDataAdapter)
    mDataAdapter.Update(dRows)
  End Sub

  Public Overrides Sub Delete()
    mDataRow.Delete()
    Dim dRows(0) As DataRow
    dRows(0) = mDataRow
    If mDataAdapter Is Nothing Then mDataAdapter = New VistaDBDataAdapter("Select * from Practices where pr_id = " & -1, mConnection)
    Dim mCmd As New VistaDBCommandBuilder(mDataAdapter)
    mDataAdapter.Update(dRows)
  End Sub

  Public Overrides ReadOnly Property ID() As Integer
    Get
      If IsDBNull(mDataRow("pr_id")) Then
        Return -1
      Else
        Return CInt(mDataRow("pr_id"))
      End If
    End Get
  End Property

  Public Property PracticeDate() As Date
    Get
      Return CheckDBNullDate(mDataRow("pr_Date"))
    End Get
    Set(ByVal Value As Date)
      mDataRow("pr_Date") = Value
    End Set
  End Property

  Public Property PracticeTime() As String
    Get
      Return CheckDBNullString(mDataRow("pr_Time"))
    End Get
    Set(ByVal Value As String)
      mDataRow("pr_Time") = Value
    End Set
  End Property

  Public Property FieldID() As Integer
    Get
      Return CheckDBNullInt(mDataRow("pr_field_id"))
    End Get
    Set(ByVal Value As Integer)
      mDataRow("pr_field_id") = Value
    End Set
  End Property

  Public Property Notes() As String
    Get
      Return CheckDBNullString(mDataRow("pr_Notes"))
    End Get
    Set(ByVal Value As String)
      mDataRow("pr_Notes") = Value
    End Set
  End Property

  ''' <summary>
  ''' The time as the list shows it: hours and minutes, or empty when none is stored.
  ''' </summary>
  Public ReadOnly Property PracticeTimeVal() As String
    Get
      If PracticeTime.Trim = "" Then Return ""
      Return CDate(PracticeTime).ToShortTimeString
    End Get
  End Property
End Class
