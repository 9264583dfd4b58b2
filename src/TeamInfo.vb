Imports VistaDB.Provider
Imports System.Data
''' <summary>
''' The team's settings, one TEAMINFO row (ti_name, ti_value) each. Setters change only the rows in
''' memory until Update saves them.
''' </summary>
Public Class TeamInfo

  Private mConnection As VistaDBConnection = Nothing
  Private mDataSet As DataSet = Nothing
  Private mDataAdapter As VistaDBDataAdapter

  Public Sub New(ByVal Connection As VistaDBConnection)
    mConnection = Connection
    mDataSet = New DataSet
    If mConnection.State <> ConnectionState.Open Then mConnection.Open()
    mDataAdapter = New VistaDBDataAdapter("Select * from TEAMINFO", mConnection)
    mDataAdapter.Fill(mDataSet, "TEAMINFO")
    mConnection.Close()
  End Sub

  Private Property Value(ByVal Name As String) As String
    Get
      Return CheckDBNullString(mDataSet.Tables(0).Select("ti_name = '" & Name & "'")(0)("ti_value"))
    End Get
    Set(ByVal Value As String)
      mDataSet.Tables(0).Select("ti_name = '" & Name & "'")(0)("ti_value") = Value
    End Set
  End Property

  Public Sub Update()
    Dim mCmd As New VistaDBCommandBuilder(mDataAdapter)
    mDataAdapter.Update(mDataSet.Tables(0).Select())
  End Sub

  Public Property TeamName() As String
    Get
      Return Value("TeamName")
    End Get
    Set(ByVal Value As String)
      Me.Value("TeamName") = Value
    End Set
  End Property

  Public Property ManagerName() As String
    Get
      Return Value("ManagerName")
    End Get
    Set(ByVal Value As String)
      Me.Value("ManagerName") = Value
    End Set
  End Property

  Public Property Innings() As Integer
    Get
      Return CInt(Value("Innings"))
    End Get
    Set(ByVal Value As Integer)
      Me.Value("Innings") = CStr(Value)
    End Set
  End Property

  Public Property ERAInnings() As Integer
    Get
      Return CInt(Value("ERAInnings"))
    End Get
    Set(ByVal Value As Integer)
      Me.Value("ERAInnings") = CStr(Value)
    End Set
  End Property

  Public Property BatOptions() As Integer
    Get
      Return CInt(Value("BatOptions"))
    End Get
    Set(ByVal Value As Integer)
      Me.Value("BatOptions") = CStr(Value)
    End Set
  End Property

  Public Property FieldOptions() As Integer
    Get
      Return CInt(Value("FieldOptions"))
    End Get
    Set(ByVal Value As Integer)
      Me.Value("FieldOptions") = CStr(Value)
    End Set
  End Property
End Class
