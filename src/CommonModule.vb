Imports VistaDB.Provider

''' <summary>
''' State shared by every window: the open team database, the team settings that getTeamVariables
''' copies, and the application settings; plus the helpers that turn database nulls into defaults.
''' </summary>
Public Module CommonModule
    Public DBConnection As VistaDBConnection
    Public TeamVariables As New Hashtable
    Public mAppSettings As AppSettings = New AppSettings

    ''' <summary>
    ''' Opens the team database in COMMON_APP_PATH into DBConnection, creating it from the schema
    ''' when it does not exist, brings it up to date and loads the team settings. A database kept
    ''' for another sport raises WrongSportVersionException and is not opened.
    ''' </summary>
    Public Sub OpenTeamDatabase()
        Dim dbFile As String = COMMON_APP_PATH & "\" & SAMPLE_DB_FILE
        Dim isNew As Boolean = Not IO.File.Exists(dbFile)
        IO.Directory.CreateDirectory(COMMON_APP_PATH)
        Dim conn As New VistaDBConnection("Data Source=" & dbFile)
        conn.Open()
        If isNew Then
            Call New VistaDBCommand(My.Resources.schema, conn).ExecuteNonQuery()
        End If
        Dim sport As String = CStr(New VistaDBCommand("Select ti_value from TEAMINFO where ti_name='Sport'", conn).ExecuteScalar())
        conn.Close()
        If sport <> SPORT_SHORT Then
            Throw New WrongSportVersionException("This database is not a " & APP_NAME & " database.")
        End If
        UpdateDBVersion(conn)
        DBConnection = conn
        getTeamVariables()
    End Sub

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
