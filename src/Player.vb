''' <summary>
''' Wraps one row of the Players table and writes changes back through VistaDB's ADO.NET classes.
''' Every property works on the same cached DataRow, with string, date and integer columns read
''' through the CheckDBNull helpers. A caller first gets a row by loading one with GetPlayer,
''' creating a blank one with NewPlayer, or passing an existing row to a constructor. The caller
''' then sets properties and calls Update or Delete to write that single row.
''' </summary>
Public Class Player
    Inherits AppObject

    ''' <summary>
    ''' GetPlayer and NewPlayer open this if needed and close it afterwards, while Update and Delete
    ''' do not open it themselves.
    ''' </summary>
    Private mConnection As VistaDB.Provider.VistaDBConnection = Nothing
    ''' <summary>
    ''' Holds the "Players" table that was filled, and the row constructor leaves it Nothing.
    ''' </summary>
    Private mDataSet As DataSet = Nothing
    ''' <summary>
    ''' Stays Nothing until GetPlayer, NewPlayer or the row constructor sets it, so any property
    ''' used before then throws a NullReferenceException.
    ''' </summary>
    Private mDataRow As DataRow = Nothing

    ''' <summary>
    ''' The command builder in Update and Delete derives its INSERT, UPDATE and DELETE commands from
    ''' this adapter's SELECT text.
    ''' </summary>
    Private mDataAdapter As VistaDB.Provider.VistaDBDataAdapter

#Region " Properties "

#Region " Public Properties "

    Public Overrides ReadOnly Property ID() As Integer
        Get
            ' Reports -1 while the row has no key yet, as with a row made by NewPlayer.
            If IsDBNull(mDataRow("pl_id")) Then
                Return -1
            Else
                Return CInt(mDataRow("pl_id"))
            End If
        End Get
    End Property

    Public Property FirstName() As String
        Get
            Return CheckDBNullString(mDataRow("pl_FirstName"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pl_FirstName") = Value
        End Set
    End Property

    Public Property LastName() As String
        Get
            Return CheckDBNullString(mDataRow("pl_LastName"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pl_LastName") = Value
        End Set
    End Property

    Public ReadOnly Property Name() As String
        Get
            ' The space is always added, so a missing last name leaves a trailing space.
            Return CheckDBNullString(mDataRow("pl_FirstName")) & " " & _
                    CheckDBNullString(mDataRow("pl_LastName"))
        End Get
    End Property

    Public Property Address() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Address"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pl_Address") = Value
        End Set
    End Property

    Public Property City() As String
        Get
            Return CheckDBNullString(mDataRow("pl_City"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pl_City") = Value
        End Set
    End Property

    Public Property State() As String
        Get
            Return CheckDBNullString(mDataRow("pl_State"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pl_State") = Value
        End Set
    End Property

    Public Property Zipcode() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Zipcode"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pl_Zipcode") = Value
        End Set
    End Property

    Public Property Email() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Email"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pl_Email") = Value
        End Set
    End Property

    Public Property Notes() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Notes"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pl_Notes") = Value
        End Set
    End Property

    Public Property BirthDate() As Date
        Get
            Return CheckDBNullDate(mDataRow("pl_BirthDate"))
        End Get
        Set(ByVal Value As Date)
            mDataRow("pl_BirthDate") = Value
        End Set
    End Property

    Public Property Number() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Number"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pl_Number") = Value
        End Set
    End Property

    Public Property Throws() As Integer
        Get
            Return CheckDBNullInt(mDataRow("pl_Throws"))
        End Get
        Set(ByVal Value As Integer)
            mDataRow("pl_Throws") = Value
        End Set
    End Property

    ''' <summary>
    ''' Text value of Throws
    ''' </summary>
    Public ReadOnly Property ThrowsString() As String
        Get
            ' Code 1 gives "Left" and 2 gives "Right", while 0 and any unlisted code give an empty
            ' string.
            Select Case CheckDBNullInt(mDataRow("pl_Throws"))
                Case 0
                    Return ""
                Case 1
                    Return "Left"
                Case 2
                    Return "Right"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    Public Property Bats() As Integer
        Get
            Return CheckDBNullInt(mDataRow("pl_Bats"))
        End Get
        Set(ByVal Value As Integer)
            mDataRow("pl_Bats") = Value
        End Set
    End Property

    ''' <summary>
    ''' Text value of Bats
    ''' </summary>
    Public ReadOnly Property BatsString() As String
        Get
            ' Uses the same codes as ThrowsString and adds 3 for "Switch", so code 4 or more gives
            ' an empty string.
            Select Case CheckDBNullInt(mDataRow("pl_Bats"))
                Case 0
                    Return ""
                Case 1
                    Return "Left"
                Case 2
                    Return "Right"
                Case 3
                    Return "Switch"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    Public Property Contact1() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Contact1"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pl_Contact1") = Value
        End Set
    End Property

    Public Property Phone1() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Phone1"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pl_Phone1") = Value
        End Set
    End Property

    Public Property Contact2() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Contact2"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pl_Contact2") = Value
        End Set
    End Property

    Public Property Phone2() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Phone2"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pl_Phone2") = Value
        End Set
    End Property

    Public Property Contact3() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Contact3"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pl_Contact3") = Value
        End Set
    End Property

    Public Property Phone3() As String
        Get
            Return CheckDBNullString(mDataRow("pl_Phone3"))
        End Get
        Set(ByVal Value As String)
            mDataRow("pl_Phone3") = Value
        End Set
    End Property

#End Region

#End Region

#Region " Methods "

#Region " Public Methods "

    Public Sub New()
        ' Leaves the connection Nothing, so GetPlayer and NewPlayer throw on this instance.
        mConnection = Nothing
        mDataSet = Nothing
        mDataRow = Nothing
    End Sub

    Public Sub New(ByVal Connection As VistaDB.Provider.VistaDBConnection)
        ' Only prepares an empty DataSet, so NewPlayer or GetPlayer must run before any property
        ' is used.
        mConnection = Connection
        mDataSet = New DataSet
        mDataRow = Nothing
    End Sub

    Public Sub New(ByVal PlayerID As Integer, ByVal Conn As VistaDB.Provider.VistaDBConnection)
        mConnection = Conn
        mDataSet = New DataSet
        ' Loads the row at once, so the object is usable as soon as it is built.
        Me.GetPlayer(PlayerID)
    End Sub

    ''' <summary>
    ''' This sets no DataSet or adapter. Update and Delete create an adapter when none exists.
    ''' </summary>
    Public Sub New(ByVal dRow As DataRow, ByVal conn As VistaDB.Provider.VistaDBConnection)
        mConnection = conn
        mDataRow = dRow
    End Sub

    ''' <summary>
    ''' Return a player from the db
    ''' </summary>
    ''' <param name="PlayerID"></param>
    ''' <remarks></remarks>
    Public Sub GetPlayer(ByVal PlayerID As Integer)

        ' The connection is opened only when needed but is closed at the end regardless, so a
        ' connection the caller had open comes back closed.
        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If

        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Players where pl_id = " & PlayerID, mConnection)
        ' Empties rows from an earlier load so that Tables(0).Rows(0) is this player.
        mDataSet.Clear()
        mDataAdapter.Fill(mDataSet, "Players")

        ' When no player has this id, Rows(0) throws, and the Close below is skipped.
        mDataRow = mDataSet.Tables(0).Rows(0)

        mConnection.Close()

    End Sub

    Public Sub NewPlayer()
        If mConnection.State <> ConnectionState.Open Then
            mConnection.Open()
        End If

        ' The id -1 filter is used to get the Players columns into the table, and NewRow then
        ' builds a row from that schema.
        mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Players where pl_id = " & -1, mConnection)
        mDataAdapter.Fill(mDataSet, "Players")

        ' The new row stays detached from the table until Update adds it.
        mDataRow = mDataSet.Tables(0).NewRow
        mConnection.Close()
    End Sub


    Public Overrides Sub Update()
        Dim cb As VistaDB.Provider.VistaDBCommandBuilder
        Dim aList(0) As DataRow

        ' A row with no key is treated as new: adding it to the table marks it Added so the
        ' adapter issues an INSERT, which needs mDataSet from NewPlayer. Loaded rows are already
        ' in their table, so their Modified state yields an UPDATE.
        If IsDBNull(mDataRow.Item("pl_id")) Then
            mDataSet.Tables(0).Rows.Add(mDataRow)
        End If

        If mDataAdapter Is Nothing Then
            ' A row passed to the row constructor arrives without an adapter, so one is made here
            ' only to give the builder the table and columns.
            mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Players where pl_id = " & -1, mConnection)
        End If

        aList(0) = mDataRow

        ' Creating the builder registers it with the adapter so Update can generate the write
        ' commands, and cb is not used afterwards.
        cb = New VistaDB.Provider.VistaDBCommandBuilder(mDataAdapter)
        ' Passing a one-element array limits the write to this player, even if the table holds
        ' other rows.
        mDataAdapter.Update(aList)

    End Sub

    Public Overrides Sub Delete()

        Dim cb As VistaDB.Provider.VistaDBCommandBuilder

        ' Marks the row Deleted so that the adapter's Update issues a DELETE for it.
        mDataRow.Delete()
        Dim aList(0) As DataRow
        aList(0) = mDataRow
        ' Mirrors Update for rows that came from the row constructor.
        If mDataAdapter Is Nothing Then
            mDataAdapter = New VistaDB.Provider.VistaDBDataAdapter("Select * from Players where pl_id = " & -1, mConnection)
        End If
        cb = New VistaDB.Provider.VistaDBCommandBuilder(mDataAdapter)
        mDataAdapter.Update(aList)

    End Sub

#End Region

#End Region

End Class
