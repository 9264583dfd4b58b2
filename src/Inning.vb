''' <summary>
''' Stores pitching time as a single count of outs and derives every innings figure from it at three
''' outs per inning.
''' </summary>
Public Class Inning

    Private mOuts As Integer

    Public Sub New(ByVal outs As Integer)
        mOuts = outs
    End Sub

    Public Sub New(ByVal Innings As Integer, ByVal Outs As Integer)
        ' Converts whole innings plus leftover outs into outs, so 2 innings and 1 out gives 7.
        mOuts = (Innings * 3) + Outs
    End Sub

    Public Property Outs() As Integer
        Get
            Return mOuts
        End Get
        Set(ByVal Value As Integer)
            mOuts = Value
        End Set
    End Property

    Public ReadOnly Property InningsString() As String
        Get
            Dim i As Integer = mOuts \ 3
            Dim j As Integer = mOuts Mod 3
            ' Uses baseball notation, so 7 outs gives "2.1", where the digit after the dot counts
            ' outs rather than tenths.
            Return i & "." & j
        End Get
    End Property

    Public ReadOnly Property Innings() As Single
        Get
            Return mOuts / 3
        End Get
    End Property

    Public ReadOnly Property DisplayInning() As Integer
        Get
            Return Math.Floor(mOuts / 3)
        End Get
    End Property

    Public ReadOnly Property DisplayOuts() As Integer
        Get
            Return mOuts Mod 3
        End Get
    End Property

End Class
