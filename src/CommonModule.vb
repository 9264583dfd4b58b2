Imports VistaDB.Provider

''' <summary>
''' State shared by every window: the open team database, the team settings that getTeamVariables
''' copies, and the application settings; plus the helpers that turn database nulls into defaults.
''' </summary>
Public Module CommonModule
    Public DBConnection As VistaDBConnection
    Public TeamVariables As New Hashtable
    Public mAppSettings As AppSettings = New AppSettings

    Public Function CheckDBNullString(ByVal value As Object) As String
        If IsDBNull(value) OrElse value Is Nothing Then Return ""
        Return CStr(value)
    End Function

    Public Function CheckDBNullInt(ByVal value As Object) As Integer
        If IsDBNull(value) OrElse value Is Nothing Then Return 0
        Return CInt(value)
    End Function

    ''' <summary>
    ''' A null date reads as today, which the date pickers can show.
    ''' </summary>
    Public Function CheckDBNullDate(ByVal value As Object) As Date
        If IsDBNull(value) OrElse value Is Nothing Then Return Date.Today
        Return CDate(value)
    End Function

    Public Function CheckDBNullUInt(ByVal value As Object) As UInteger
        If IsDBNull(value) OrElse value Is Nothing Then Return 0
        Return CUInt(CheckNegativeValue(CInt(value)))
    End Function

    Public Function CheckNegativeValue(ByVal value As Integer) As UInteger
        If value < 0 Then Return 0
        Return CUInt(value)
    End Function
End Module
