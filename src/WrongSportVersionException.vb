''' <summary>
''' Exception that carries an optional message and adds no members of its own.
''' </summary>
Public Class WrongSportVersionException
    Inherits Exception

    Public Sub New(ByVal ErrMsg As String)
        MyBase.New(ErrMsg)
    End Sub

    Public Sub New()
    End Sub

End Class
