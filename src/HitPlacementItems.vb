''' <summary>
''' The hits of one stat, or of every stat that matches a filter, as HitPlacementItem points. The
''' stored text (Stat.HitPlacementString) holds the points on an absolute 1000x1000 chart, one hit
''' per "X,Y,Type" entry and the entries joined by ";", for example "507,300,1;620,180,2". The items
''' keep the scale last set by SetValuesAbsoluteToActual, so a hit shows at the same spot on a chart
''' of any size and ToString turns the points back into the absolute form.
''' </summary>
Public Class HitPlacementItems

#Region " Private Members "

    Private Const ABSOLUTE_SIZE As Integer = 1000

    Private mItems As New List(Of HitPlacementItem)
    ''' <summary>
    ''' The chart size the X and Y values of the items are on. Items parsed from text start on the
    ''' absolute chart.
    ''' </summary>
    Private mSize As New Size(ABSOLUTE_SIZE, ABSOLUTE_SIZE)

#End Region

    ''' <summary>
    ''' Raised by GetItemsFromDB once the items are loaded.
    ''' </summary>
    Public Event ItemsLoaded()

    ''' <summary>
    ''' Parses the stored text; an empty string gives no items.
    ''' </summary>
    Public Sub New(ByVal text As String)
        AddItems(text, "")
    End Sub

#Region " Public Properties "

    Public ReadOnly Property Items() As List(Of HitPlacementItem)
        Get
            Return mItems
        End Get
    End Property

#End Region

#Region " Public Methods "

    Public Sub ClearItems()
        mItems.Clear()
    End Sub

    ''' <summary>
    ''' Scales the points from the chart size they are on to a chart of the given size, for
    ''' example a hit stored at (500, 250) becomes (155, 78) on a 310x310 control.
    ''' </summary>
    Public Sub SetValuesAbsoluteToActual(ByVal size As Size)
        For Each hpi As HitPlacementItem In mItems
            hpi.X = CInt(hpi.X * size.Width / mSize.Width)
            hpi.Y = CInt(hpi.Y * size.Height / mSize.Height)
        Next
        mSize = size
    End Sub

    ''' <summary>
    ''' Replaces the items with the hits of every stat that matches the filter, each named after
    ''' its player, on the absolute chart. As in StatViewCollection.GetStats an id of -1 means no
    ''' filter on that field and a date before 1900 means no bound.
    ''' </summary>
    Public Sub GetItemsFromDB(ByVal conn As VistaDB.Provider.VistaDBConnection, ByVal svf As StatViewFilter)
        Dim beginDate As DateTime = svf.BeginDate
        Dim endDate As DateTime = svf.EndDate
        If beginDate.Year < 1900 Then beginDate = New DateTime(1900, 1, 1)
        If endDate.Year < 1900 Then endDate = New DateTime(2100, 1, 1)

        Dim sqlString As String = "Select st_HitPlacement, pl_FirstName, pl_LastName FROM Stats " & _
            "INNER JOIN Players ON Players.pl_ID=Stats.st_player_id LEFT JOIN Games ON Games.ga_id=Stats.st_Game_id " & _
            "WHERE ga_date BETWEEN @beginDate AND @endDate"
        sqlString &= IIf(svf.GameID > -1, " AND st_game_id=@gameID", "")
        sqlString &= IIf(svf.LocationID > -1, " AND ga_field_id=@locationID", "")
        sqlString &= IIf(svf.OpponentID > -1, " AND ga_opponent_id=@opponentID", "")
        sqlString &= IIf(svf.PlayerID > -1, " AND st_player_id=@playerID", "")
        sqlString &= IIf(svf.SeasonID > -1, " AND ga_gametype_id=@seasonID", "")

        Dim cmd As New VistaDB.Provider.VistaDBCommand(sqlString, conn)
        cmd.Parameters.Add("beginDate", beginDate)
        cmd.Parameters.Add("endDate", endDate)
        cmd.Parameters.Add("gameID", svf.GameID)
        cmd.Parameters.Add("locationID", svf.LocationID)
        cmd.Parameters.Add("opponentID", svf.OpponentID)
        cmd.Parameters.Add("playerID", svf.PlayerID)
        cmd.Parameters.Add("seasonID", svf.SeasonID)

        mItems.Clear()
        mSize = New Size(ABSOLUTE_SIZE, ABSOLUTE_SIZE)
        If conn.State <> ConnectionState.Open Then conn.Open()
        Dim DR As VistaDB.Provider.VistaDBDataReader = cmd.ExecuteReader
        While DR.Read
            AddItems(CheckDBNullString(DR.Item("st_HitPlacement")), _
                CheckDBNullString(DR.Item("pl_FirstName")) & " " & CheckDBNullString(DR.Item("pl_LastName")))
        End While
        DR.Close()
        conn.Close()

        RaiseEvent ItemsLoaded()
    End Sub

    ''' <summary>
    ''' The stored text of the items, on the absolute chart whatever size they are scaled to.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim entries As New List(Of String)
        For Each hpi As HitPlacementItem In mItems
            entries.Add(CInt(hpi.X * ABSOLUTE_SIZE / mSize.Width) & "," & _
                CInt(hpi.Y * ABSOLUTE_SIZE / mSize.Height) & "," & CInt(hpi.Type))
        Next
        Return String.Join(";", entries.ToArray())
    End Function

#End Region

#Region " Private Methods "

    Private Sub AddItems(ByVal text As String, ByVal playerName As String)
        For Each entry As String In text.Split(";"c)
            If entry <> "" Then
                Dim values() As String = entry.Split(","c)
                Dim hpi As New HitPlacementItem()
                hpi.X = CInt(values(0))
                hpi.Y = CInt(values(1))
                hpi.Type = CType(CInt(values(2)), HitPlacementItem.HitPlacementType)
                hpi.PlayerName = playerName
                mItems.Add(hpi)
            End If
        Next
    End Sub

#End Region

End Class
