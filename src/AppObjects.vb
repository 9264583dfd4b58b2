Imports VistaDB.Provider

''' <summary>
''' Base of the lists of one kind of record. Items is a list typed by the kind, so grids and combo
''' boxes bind to the kind's properties even when it is empty.
''' </summary>
Public MustInherit Class AppObjects
    ''' <summary>
    ''' Protected so the derived lists keep the connection their factories were given; GetObjects
    ''' opens it only when it is not already open.
    ''' </summary>
    Protected mConnection As VistaDBConnection
    ''' <summary>
    ''' Nothing until the first GetObjects; each call then swaps in a fresh list rather than
    ''' clearing this one, so a grid bound to the old list keeps showing the old items.
    ''' </summary>
    Private mItems As IList
    Private mSelect As String
    Private mDeleteWarningString As String
    ''' <summary>
    ''' Makes the empty list typed by the kind, for example a List(Of Coach), so binding sees the
    ''' kind's properties.
    ''' </summary>
    Private mNewList As Func(Of IList)
    ''' <summary>
    ''' Wraps a row already fetched by the list query; the object keeps that row, which stays in the
    ''' DataSet that GetObjects filled.
    ''' </summary>
    Private mFromRow As Func(Of DataRow, AppObject)
    ''' <summary>
    ''' Builds a record that runs its own query for one id; only DeleteObject uses it.
    ''' </summary>
    Private mFromID As Func(Of Integer, AppObject)

    Protected Sub New(ByVal Connection As VistaDBConnection, ByVal SelectSql As String, ByVal DeleteWarning As String, ByVal NewList As Func(Of IList), ByVal FromRow As Func(Of DataRow, AppObject), ByVal FromID As Func(Of Integer, AppObject))
        mConnection = Connection
        mSelect = SelectSql
        mDeleteWarningString = DeleteWarning
        mNewList = NewList
        mFromRow = FromRow
        mFromID = FromID
    End Sub

    Public ReadOnly Property Items() As IList
        Get
            Return mItems
        End Get
    End Property

    ''' <summary>
    ''' Shown before a delete; an empty string deletes without asking.
    ''' </summary>
    Public ReadOnly Property DeleteWarningString() As String
        Get
            Return mDeleteWarningString
        End Get
    End Property

    ''' <summary>
    ''' Replaces Items with one object for each row of the kind's query.
    ''' </summary>
    Public Sub GetObjects()
        Dim ds As New DataSet
        ' After the fill the connection is closed whatever state it was in before, so a caller
        ' cannot rely on it staying open.
        If mConnection.State <> ConnectionState.Open Then mConnection.Open()
        Dim da As New VistaDBDataAdapter(mSelect, mConnection)
        da.Fill(ds, "List")
        mConnection.Close()
        ' The new list is made only after the fill returns, so a failing query leaves Items as it
        ' was.
        mItems = mNewList()
        For Each dRow As DataRow In ds.Tables(0).Rows
            mItems.Add(mFromRow(dRow))
        Next
    End Sub

    ''' <summary>
    ''' Loads the record by its id, so that its own adapter sends the DELETE.
    ''' </summary>
    Public Sub DeleteObject(ByVal id As Integer)
        ' Costs one SELECT before the DELETE; with Coach, an id that matches no row throws at
        ' Rows(0) before anything is deleted.
        mFromID(id).Delete()
    End Sub
End Class

Public Class Players
    Inherits AppObjects

    Public Sub New(ByVal Connection As VistaDBConnection)
        ' Each lambda captures Connection, so every record built for this list shares the list's
        ' connection.
        MyBase.New(Connection, "Select * from Players order by pl_LastName, pl_FirstName", "Are you sure you want to delete this player?",
                   Function() New List(Of Player), Function(r) New Player(r, Connection), Function(id) New Player(id, Connection))
    End Sub
End Class

Public Class Coaches
    Inherits AppObjects

    Public Sub New(ByVal Connection As VistaDBConnection)
        MyBase.New(Connection, "Select * from Coaches order by co_LastName, co_FirstName", "Are you sure you want to delete this coach?",
                   Function() New List(Of Coach), Function(r) New Coach(r, Connection), Function(id) New Coach(id, Connection))
    End Sub
End Class

Public Class Opponents
    Inherits AppObjects

    Public Sub New(ByVal Connection As VistaDBConnection)
        MyBase.New(Connection, "Select * from Opponents order by op_TeamName", "Are you sure you want to delete this opponent?",
                   Function() New List(Of Opponent), Function(r) New Opponent(r, Connection), Function(id) New Opponent(id, Connection))
    End Sub
End Class

Public Class Fields
    Inherits AppObjects

    Public Sub New(ByVal Connection As VistaDBConnection)
        MyBase.New(Connection, "Select * from Fields order by fl_Name", "Are you sure you want to delete this field?",
                   Function() New List(Of Field), Function(r) New Field(r, Connection), Function(id) New Field(id, Connection))
    End Sub
End Class

Public Class Games
    Inherits AppObjects

    Public Sub New(ByVal Connection As VistaDBConnection)
        ' The left joins add op_TeamName and fl_Name for Game.OpponentName and LocationName, and
        ' keep games that have no opponent or field, whose names then read as empty.
        MyBase.New(Connection, "Select Games.*, op_TeamName, fl_Name from Games left join Opponents on op_id = ga_opponent_id left join Fields on fl_id = ga_field_id order by ga_date", "Are you sure you want to delete this game?",
                   Function() New List(Of Game), Function(r) New Game(r, Connection), Function(id) New Game(id, Connection))
    End Sub
End Class

Public Class GameTypes
    Inherits AppObjects

    Public Sub New(ByVal Connection As VistaDBConnection)
        MyBase.New(Connection, "Select * from GameTypes order by gt_Year, gt_Type", "Are you sure you want to delete this game type?",
                   Function() New List(Of GameType), Function(r) New GameType(r, Connection), Function(id) New GameType(id, Connection))
    End Sub
End Class

Public Class Practices
    Inherits AppObjects

    Public Sub New(ByVal Connection As VistaDBConnection)
        MyBase.New(Connection, "Select * from Practices order by pr_Date", "Are you sure you want to delete this practice?",
                   Function() New List(Of Practice), Function(r) New Practice(r, Connection), Function(id) New Practice(id, Connection))
    End Sub
End Class
