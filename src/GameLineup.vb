''' <summary>
''' Holds one lineup entry, a player's position and batting slot for one inning of one game, as
''' plain properties, along with a flag that tells whether the entry is already stored. CopyFrom
''' duplicates an entry so it can be used for another inning and clears that flag, and
''' GameLineupComparerBySubOrder orders entries by inning alone.
''' </summary>
Public Class GameLineup

#Region " PROPERTIES "
    Private mGameID As Integer
    Private mPlayerID As Integer
    Private mInning As Integer
    Private mPosition As String
    Private mBatOrder As Integer
    Private mPlayerName As String
    Private mDataRow As DataRow
    ''' <summary>
    ''' True for entries read from the database. GameLineups.Update sends an UPDATE for these
    ''' entries and considers an INSERT for the others.
    ''' </summary>
    Private mExists As Boolean
    Private mPlayerNumber As String

    Public Property Exists() As Boolean
        Get
            Return Me.mExists
        End Get
        Set(ByVal Value As Boolean)
            Me.mExists = Value
        End Set
    End Property

    Public Property PlayerName() As String
        Get
            Return Me.mPlayerName
        End Get
        Set(ByVal Value As String)
            Me.mPlayerName = Value
        End Set
    End Property

    Public Property PlayerNumber() As String
        Get
            Return Me.mPlayerNumber
        End Get
        Set(ByVal Value As String)
            Me.mPlayerNumber = Value
        End Set
    End Property

    Public Property GameID() As Integer
        Get
            Return Me.mGameID
        End Get
        Set(ByVal Value As Integer)
            Me.mGameID = Value
        End Set
    End Property

    Public Property PlayerID() As Integer
        Get
            Return Me.mPlayerID
        End Get
        Set(ByVal Value As Integer)
            Me.mPlayerID = Value
        End Set
    End Property

    Public Property Inning() As Integer
        Get
            Return Me.mInning
        End Get
        Set(ByVal Value As Integer)
            Me.mInning = Value
        End Set
    End Property

    Public Property Position() As String
        Get
            Return Me.mPosition
        End Get
        Set(ByVal Value As String)
            Me.mPosition = Value
        End Set
    End Property

    Public Property BatOrder() As Integer
        Get
            Return Me.mBatOrder
        End Get
        Set(ByVal Value As Integer)
            Me.mBatOrder = Value
        End Set
    End Property

#End Region

#Region " METHODS "
    ''' <summary>
    ''' Copies every field except Exists, which is forced to False so the copy counts as unsaved.
    ''' Callers then change Inning so that the copy becomes a new row.
    ''' </summary>
    Public Overloads Sub CopyFrom(ByVal gl As GameLineup)
        With gl
            Me.BatOrder = .BatOrder
            Me.Exists = False
            Me.GameID = .GameID
            Me.Inning = .Inning
            Me.PlayerID = .PlayerID
            Me.PlayerName = .PlayerName
            Me.Position = .Position
            Me.PlayerNumber = .PlayerNumber
        End With
    End Sub

#End Region


End Class

Public Class GameLineupComparerBySubOrder
    Implements IComparer(Of GameLineup)
    ''' <summary>
    ''' Orders entries by Inning ascending only. Entries in the same inning compare equal, so this
    ''' comparer does not fix their relative order after a sort.
    ''' </summary>
    Function Compare(ByVal x As GameLineup, ByVal y As GameLineup) As Integer Implements System.Collections.Generic.IComparer(Of GameLineup).Compare
        If x.Inning < y.Inning Then
            Compare = -1
        ElseIf x.Inning > y.Inning Then
            Compare = 1
        Else
            Compare = 0
        End If
    End Function
End Class
