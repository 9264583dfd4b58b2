''' <summary>
''' The choices of the Filter control that StatViewCollection turns into a query: an id of -1 means
''' no filter on that field, and a date before 1900 means no bound.
''' </summary>
Public Class StatViewFilter

    Public Enum StatViewFilterGroupBy
        None = 0
        ByGame = 1
        ByOpponent = 2
        BySeason = 3
        ByPlayer = 4
        ByLocation = 5
    End Enum

    Public GroupBy As StatViewFilterGroupBy = StatViewFilterGroupBy.None
    Public BeginDate As Date
    Public EndDate As Date
    Public GameID As Integer = -1
    Public LocationID As Integer = -1
    Public OpponentID As Integer = -1
    Public PlayerID As Integer = -1
    Public SeasonID As Integer = -1
    Public SortString As String = ""
    Public SortAscending As Boolean = True
    Public ShowNulls As Boolean = False

    ''' <summary>
    ''' The name of the grouping, as the first column's header shows it.
    ''' </summary>
    Public Function GetStatViewFilterGroupByString() As String
        Select Case GroupBy
            Case StatViewFilterGroupBy.ByGame
                Return "Game"
            Case StatViewFilterGroupBy.ByOpponent
                Return "Opponent"
            Case StatViewFilterGroupBy.BySeason
                Return "Season"
            Case StatViewFilterGroupBy.ByPlayer
                Return "Player"
            Case StatViewFilterGroupBy.ByLocation
                Return "Location"
            Case Else
                Return ""
        End Select
    End Function
End Class
