' Wraps one row of the Fields table as an editable object. The row comes from an ID lookup, from
' NewField as a blank row, or straight from a caller. Lookups fill a private DataSet through an
' adapter that is kept. Update and Delete reuse that adapter with a command builder to write only
' this row. The connection is opened just for each fill and closed after it, and property setters
' change only the in-memory row until Update runs.
Imports VistaDB.Provider
Imports System.Data
Public Class Field
  Inherits AppObject

  Private mConnection As VistaDBConnection = Nothing
  Private mDataSet As DataSet = Nothing
  Private mDataRow As DataRow = Nothing
  Private mDataAdapter As VistaDBDataAdapter

  Public Sub New()

  End Sub

  ''' <summary>
  ''' No row yet: call GetField or NewField before touching any property.
  ''' </summary>
  Public Sub New(ByVal Connection As VistaDBConnection)
    mConnection = Connection
    mDataSet = New DataSet
    mDataRow = Nothing
  End Sub

  Public Sub New(ByVal FieldID As Integer, ByVal Conn As VistaDBConnection)
    mConnection = Conn
    mDataSet = New DataSet
    GetField(FieldID)
  End Sub

  Public Sub GetField(ByVal FieldID As Integer)
    If mConnection.State <> ConnectionState.Open Then mConnection.Open()
    mDataAdapter = New VistaDBDataAdapter("Select * from Fields where fl_id = " & FieldID, mConnection)
    ' Clearing first lets a repeat lookup replace the old row, so Rows(0) is the one just read; an
    ' ID with no match leaves the table empty and Rows(0) throws.
    mDataSet.Clear()
    mDataAdapter.Fill(mDataSet, "Fields")
    mDataRow = mDataSet.Tables(0).Rows(0)
    mConnection.Close()
  End Sub

  Public Sub NewField()
    If mConnection.State <> ConnectionState.Open Then mConnection.Open()
    ' ID -1 is queried to bring the table's columns into the DataSet so NewRow can copy them.
    mDataAdapter = New VistaDBDataAdapter("Select * from Fields where fl_id = " & -1, mConnection)
    mDataAdapter.Fill(mDataSet, "Fields")
    ' The new row is detached, with fl_id DBNull, until Update adds it.
    mDataRow = mDataSet.Tables(0).NewRow
    mConnection.Close()
  End Sub

  Public Overrides Sub Update()
    ' A DBNull ID marks a NewField row; adding it sets its state to Added, so the adapter sends an
    ' INSERT instead of an UPDATE.
    If IsDBNull(mDataRow("fl_id")) Then
      mDataSet.Tables(0).Rows.Add(mDataRow)
    End If
    If mDataAdapter Is Nothing Then mDataAdapter = New VistaDBDataAdapter("Select * from Fields where fl_id = " & -1, mConnection)
    Dim dRows(0) As DataRow
    dRows(0) = mDataRow
    ' Creating the builder attaches it to the adapter, which then derives the INSERT, UPDATE and
    ' DELETE commands from its SELECT; the variable is not read again.
    Dim mCmd As New VistaDBCommandBuilder(mDataAdapter)
    mDataAdapter.Update(dRows)
  End Sub

  Public Overrides Sub Delete()
    ' Marking the row Deleted makes the next adapter Update send a DELETE; a row passed into the
    ' DataRow constructor gets its adapter here, as in Update.
    mDataRow.Delete()
    Dim dRows(0) As DataRow
    dRows(0) = mDataRow
    If mDataAdapter Is Nothing Then mDataAdapter = New VistaDBDataAdapter("Select * from Fields where fl_id = " & -1, mConnection)
    Dim mCmd As New VistaDBCommandBuilder(mDataAdapter)
    mDataAdapter.Update(dRows)
  End Sub

  ''' <summary>
  ''' -1 means the row has not been saved yet.
  ''' </summary>
  Public Overrides ReadOnly Property ID() As Integer
    Get
      If IsDBNull(mDataRow("fl_id")) Then
        Return -1
      Else
        Return CInt(mDataRow("fl_id"))
      End If
    End Get
  End Property

  Public Property Name() As String
    Get
      Return CheckDBNullString(mDataRow("fl_Name"))
    End Get
    Set(ByVal Value As String)
      mDataRow("fl_Name") = Value
    End Set
  End Property

  Public Property Address() As String
    Get
      Return CheckDBNullString(mDataRow("fl_Address"))
    End Get
    Set(ByVal Value As String)
      mDataRow("fl_Address") = Value
    End Set
  End Property

  Public Property City() As String
    Get
      Return CheckDBNullString(mDataRow("fl_City"))
    End Get
    Set(ByVal Value As String)
      mDataRow("fl_City") = Value
    End Set
  End Property

  Public Property State() As String
    Get
      Return CheckDBNullString(mDataRow("fl_State"))
    End Get
    Set(ByVal Value As String)
      mDataRow("fl_State") = Value
    End Set
  End Property

  Public Property ZipCode() As String
    Get
      Return CheckDBNullString(mDataRow("fl_ZipCode"))
    End Get
    Set(ByVal Value As String)
      mDataRow("fl_ZipCode") = Value
    End Set
  End Property

  Public Property Contact() As String
    Get
      Return CheckDBNullString(mDataRow("fl_Contact"))
    End Get
    Set(ByVal Value As String)
      mDataRow("fl_Contact") = Value
    End Set
  End Property

  Public Property ContactPhone() As String
    Get
      Return CheckDBNullString(mDataRow("fl_ContactPhone"))
    End Get
    Set(ByVal Value As String)
      mDataRow("fl_ContactPhone") = Value
    End Set
  End Property

  Public Property Directions() As String
    Get
      Return CheckDBNullString(mDataRow("fl_Directions"))
    End Get
    Set(ByVal Value As String)
      mDataRow("fl_Directions") = Value
    End Set
  End Property

  Public Property Notes() As String
    Get
      Return CheckDBNullString(mDataRow("fl_Notes"))
    End Get
    Set(ByVal Value As String)
      mDataRow("fl_Notes") = Value
    End Set
  End Property

  Public Sub New(ByVal dRow As DataRow, ByVal conn As VistaDBConnection)
    mConnection = conn
    mDataRow = dRow
  End Sub
End Class
