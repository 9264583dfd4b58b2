''' <summary>
''' Base of the classes that wrap one database row: ID is -1 until the row is saved.
''' </summary>
Public MustInherit Class AppObject
    Public MustOverride ReadOnly Property ID() As Integer
    Public MustOverride Sub Update()
    Public MustOverride Sub Delete()
End Class
