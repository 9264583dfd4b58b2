''' <summary>
''' Holds one recorded hit as plain state: an X/Y position, whether it was a ground ball or a fly
''' ball, and the name of the player. Each property reads or writes its own field directly, with no
''' validation or range checks.
''' </summary>
Public Class HitPlacementItem

#Region " Private Members "

    Private mX As Integer
    Private mY As Integer
    Private mType As HitPlacementType
    Private mPlayerName As String

#End Region

#Region " Properties "

#Region " Public Properties "

    Public Property PlayerName() As String
        Get
            Return mPlayerName
        End Get
        Set(ByVal Value As String)
            mPlayerName = Value
        End Set
    End Property

    Public Property X() As Integer
        Get
            Return mX
        End Get
        Set(ByVal Value As Integer)
            mX = Value
        End Set
    End Property

    Public Property Y() As Integer
        Get
            Return mY
        End Get
        Set(ByVal Value As Integer)
            mY = Value
        End Set
    End Property

    Public Property Type() As HitPlacementType
        Get
            Return mType
        End Get
        Set(ByVal Value As HitPlacementType)
            mType = Value
        End Set
    End Property

#End Region

#End Region

#Region " Enumerations "

    ''' <summary>
    ''' Values start at 1, so an item whose Type was never set holds 0, which matches neither
    ''' member.
    ''' </summary>
    Public Enum HitPlacementType
        GroundBall = 1
        FlyBall = 2
    End Enum

#End Region

End Class
