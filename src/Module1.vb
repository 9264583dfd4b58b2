' Holds app-wide constants and enums, copies team settings into the shared
' CommonModule.TeamVariables table, and computes statistics from that table. getTeamVariables must
' run before PitchERA or InningsPerGame read from the table. UpdateDBVersion applies at most one
' upgrade script per call, chosen by the stored DBVersion value.
Imports System.Runtime.Serialization.Formatters.Binary
Imports VistaDB.Provider
Imports System.Data.OleDb

Public Module Module1
#Region "CONSTANTS"
    ''' <summary>
    ''' The data folder sits under the machine-wide application data folder, so all users share it.
    ''' </summary>
    Public COMMON_APP_PATH As String = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\BaseballStatManager"
    Public Const DB_PASS As String = "DB_PASSWORD_PLACEHOLDER"
    Public Const LOG_FILE_NAME As String = "BSMApp.log"
    Public Const APP_NAME As String = "Baseball Stat Manager"
    Public Const WEBSITE_ADDRESS As String = "http://www.sportsapp.example"
    Public Const SPORT_SHORT As String = "BS"
    Public Const MANAGER_NAME As String = "Manager"
    Public Const REG_T1 As String = "REG_T1_PLACEHOLDER"
    Public Const REG_T2 As Int32 = 45043
    Public Const SAMPLE_DB_FILE As String = "sample.vdb3"
    Public LOGO_SMALL As Bitmap = My.Resources.logo_small
    Public ICON_IMG As Bitmap = My.Resources.field_icon
    Public ICON_ICON As System.Drawing.Icon = My.Resources.field
#End Region
#Region "ENUMs"

    ''' <summary>
    ''' Team info stores these options as integers, which getTeamVariables casts back to the enums.
    ''' </summary>
    Enum BattingOptions
        DefaultOption
        NineBattersWithPitcher
        DH
        EH
        EveryoneBats
    End Enum
    Enum FieldingOptions
        DefaultOption
        Regular
        ShortField
        LeftCenterAndRightCenter
    End Enum
#End Region

    Public Sub getTeamVariables()
        Dim ti As TeamInfo = New TeamInfo(CommonModule.DBConnection)
        CommonModule.TeamVariables("Innings") = ti.Innings
        CommonModule.TeamVariables("TeamName") = ti.TeamName
        CommonModule.TeamVariables(MANAGER_NAME) = ti.ManagerName
        CommonModule.TeamVariables("ERAInnings") = ti.ERAInnings
        CommonModule.TeamVariables("BattingOptions") = CType(ti.BatOptions, BattingOptions)
        CommonModule.TeamVariables("FieldingOptions") = CType(ti.FieldOptions, FieldingOptions)
    End Sub
    ''' <summary>
    ''' Returns 0 for zero at-bats instead of dividing. Otherwise the division yields a Double, e.g.
    ''' 3 hits in 10 at-bats gives 0.3.
    ''' </summary>
    Public Function BatAVG(ByVal AtBats As UInteger, ByVal Hits As UInteger) As Single
        If AtBats = 0 Then : Return 0 : End If

        Return CSng(Hits / AtBats)
    End Function
    Public Function PitchERA(ByVal Runs As UInteger, ByVal Innings As UInteger) As Single
        If Innings = 0 Then : Return 0 : End If

        ' Innings is divided by 3 before use. For example, 3 runs, an ERAInnings of 9 and Innings
        ' of 27 give 3 * 9 / 9 = 3.0.
        Return CType(Runs * CommonModule.TeamVariables("ERAInnings") / (Innings / 3), Single)
    End Function
    Public Function InningsPerGame() As Integer
        Return CInt(CommonModule.TeamVariables.Item("Innings"))
    End Function
    ''' <summary>
    ''' Opens the connection only if it is closed and closes it only in that case, so a caller's
    ''' open connection stays open. An unrecognized version runs nothing.
    ''' </summary>
    Public Sub UpdateDBVersion(dbc As VistaDBConnection)
        Dim dbVersion As String
        Dim cmd As VistaDBCommand
        Dim mustClose As Boolean = False
        If (Not dbc.State = ConnectionState.Open) Then
            mustClose = True
            dbc.Open()
        End If

        cmd = New VistaDBCommand("Select ti_value from TEAMINFO where ti_name='DBVersion'", dbc)
        dbVersion = CStr(cmd.ExecuteScalar())
        If (dbVersion.Trim() = "1.1") Then
            Dim qUpdate1_1 As New VistaDBCommand(My.Resources.update_db_1_1, dbc)
            qUpdate1_1.ExecuteScalar()
        ElseIf (dbVersion.Trim() = "1.2") Then
            Dim qUpdate1_2 As New VistaDBCommand(My.Resources.update_db_1_2, dbc)
            qUpdate1_2.ExecuteScalar()
        ElseIf (dbVersion.Trim() = "1.3") Then
            Dim qUpdate1_3 As New VistaDBCommand(My.Resources.update_db_1_3, dbc)
            qUpdate1_3.ExecuteScalar()
        ElseIf (dbVersion.Trim() = "2.0") Then
            Dim qUpdate2_0 As New VistaDBCommand(My.Resources.update_db_2_0, dbc)
            qUpdate2_0.ExecuteScalar()
        End If
        If (mustClose) Then
            dbc.Close()
        End If
    End Sub
End Module
