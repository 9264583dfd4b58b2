Imports VistaDB.Provider

''' <summary>
''' The choices of the stats windows: player, game, opponent, season (game type), location (field),
''' dates, grouping and sort. ShowFilter fills the lists from DBConn and creates StatViewFilter; a
''' changed choice or the Refresh button copies the choices into that same StatViewFilter and raises
''' FilterChanged. "All" in a list is -1, and an unticked date is no bound.
''' </summary>
Public Class Filter

    Public Enum SortType
        SortByHitting
        SortByPitching
        SortByFielding
    End Enum

    ''' <summary>
    ''' Raised only from Choice_Changed, after ReadChoices has refreshed StatViewFilter.
    ''' </summary>
    Public Event FilterChanged()

    Private mDBConn As VistaDBConnection
    ''' <summary>
    ''' Nothing until ShowFilter has filled the lists, so filling them raises no FilterChanged.
    ''' </summary>
    Private mStatViewFilter As StatViewFilter
    ''' <summary>
    ''' Only a flag for ShowFilter; changing it afterwards leaves Sort By as it is until ShowFilter
    ''' runs again.
    ''' </summary>
    Private mSortByType As SortType = SortType.SortByHitting
    ''' <summary>
    ''' The Show flags only hide or show panels; a hidden choice keeps its value and ReadChoices
    ''' still reads it, so a ticked date on a hidden panel still bounds the stats.
    ''' </summary>
    Private mShowDate As Boolean = True
    Private mShowGame As Boolean = True
    Private mShowGroupBy As Boolean = True
    Private mShowLocation As Boolean = True
    Private mShowOpponent As Boolean = True
    Private mShowPlayer As Boolean = True
    Private mShowRefreshButton As Boolean = True
    Private mShowSeason As Boolean = True
    Private mShowSortBy As Boolean = True

#Region " Properties "

    Public Property DBConn() As VistaDBConnection
        Get
            Return mDBConn
        End Get
        Set(ByVal value As VistaDBConnection)
            mDBConn = value
        End Set
    End Property

    ''' <summary>
    ''' ShowFilter replaces this with a new object, so one set from outside is overwritten, and one
    ''' held from before ShowFilter stops receiving changes.
    ''' </summary>
    Public Property StatViewFilter() As StatViewFilter
        Get
            Return mStatViewFilter
        End Get
        Set(ByVal value As StatViewFilter)
            mStatViewFilter = value
        End Set
    End Property

    ''' <summary>
    ''' Which stat names Sort By lists; read by ShowFilter.
    ''' </summary>
    Public Property SortyByType() As SortType
        Get
            Return mSortByType
        End Get
        Set(ByVal value As SortType)
            mSortByType = value
        End Set
    End Property

    Public Property ShowDate() As Boolean
        Get
            Return mShowDate
        End Get
        Set(ByVal value As Boolean)
            mShowDate = value
            pnlBeginDate.Visible = value
            pnlEndDate.Visible = value
        End Set
    End Property

    Public Property ShowGame() As Boolean
        Get
            Return mShowGame
        End Get
        Set(ByVal value As Boolean)
            mShowGame = value
            pnlGame.Visible = value
        End Set
    End Property

    Public Property ShowGroupBy() As Boolean
        Get
            Return mShowGroupBy
        End Get
        Set(ByVal value As Boolean)
            mShowGroupBy = value
            pnlGroupBy.Visible = value
        End Set
    End Property

    Public Property ShowLocation() As Boolean
        Get
            Return mShowLocation
        End Get
        Set(ByVal value As Boolean)
            mShowLocation = value
            pnlLocation.Visible = value
        End Set
    End Property

    Public Property ShowOpponent() As Boolean
        Get
            Return mShowOpponent
        End Get
        Set(ByVal value As Boolean)
            mShowOpponent = value
            pnlOpponent.Visible = value
        End Set
    End Property

    Public Property ShowPlayer() As Boolean
        Get
            Return mShowPlayer
        End Get
        Set(ByVal value As Boolean)
            mShowPlayer = value
            pnlPlayer.Visible = value
        End Set
    End Property

    Public Property ShowRefreshButton() As Boolean
        Get
            Return mShowRefreshButton
        End Get
        Set(ByVal value As Boolean)
            mShowRefreshButton = value
            btnRefresh.Visible = value
        End Set
    End Property

    Public Property ShowSeason() As Boolean
        Get
            Return mShowSeason
        End Get
        Set(ByVal value As Boolean)
            mShowSeason = value
            pnlSeason.Visible = value
        End Set
    End Property

    Public Property ShowSortBy() As Boolean
        Get
            Return mShowSortBy
        End Get
        Set(ByVal value As Boolean)
            mShowSortBy = value
            pnlSortBy.Visible = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Fills every list, with "All" first, and creates StatViewFilter from the first entries. DBConn
    ''' must be set before.
    ''' </summary>
    Public Sub ShowFilter()
        ' Nothing during the fill, so the SelectedIndexChanged that each DataSource assignment
        ' raises returns early in Choice_Changed.
        mStatViewFilter = Nothing

        ' o is typed Object, so Name and the other members are resolved late, at run time, on the
        ' list's own kind.
        FillList(cmbPlayer, New Players(mDBConn), Function(o) o.Name)
        ' Each entry reads as the short date, then " vs. " for a home game or " @ " for an away
        ' one, then the opponent name, which only the Games list query supplies.
        FillList(cmbGame, New Games(mDBConn), Function(o) o.GameDate.ToShortDateString & IIf(o.HomeTeam, " vs. ", " @ ") & o.OpponentName)
        FillList(cmbOpponent, New Opponents(mDBConn), Function(o) o.TeamName)
        ' Trim drops the space when YearString is empty, so a type "Fall" with no year shows as
        ' "Fall", not " Fall".
        FillList(cmbSeason, New GameTypes(mDBConn), Function(o) Trim(o.YearString & " " & o.Type))
        FillList(cmbLocation, New Fields(mDBConn), Function(o) o.Name)

        Dim groups As New List(Of ListItem)
        ' One entry per GroupBy value, its value being the enum number as text; a throwaway
        ' StatViewFilter supplies the label.
        For Each grp As StatViewFilter.StatViewFilterGroupBy In [Enum].GetValues(GetType(StatViewFilter.StatViewFilterGroupBy))
            Dim svf As New StatViewFilter
            svf.GroupBy = grp
            ' IIf evaluates both arguments, so the label method runs even for None, whose label is
            ' then replaced.
            groups.Add(New ListItem(CStr(CInt(grp)), IIf(grp = StatViewFilter.StatViewFilterGroupBy.None, "None", svf.GetStatViewFilterGroupByString())))
        Next
        SetList(cmbGroupBy, groups)

        ' The names StatViewComparer sorts on in both directions; "-1" sorts by the grouping field.
        Dim statNames As String
        Select Case mSortByType
            Case SortType.SortByPitching
                statNames = "PApp PIPString PBF PR PER PK PBB PSingles PDoubles PTriples PHR PFB PGB PHBP PBalls PStrikes PWP PWins PLosses PSaves PCG PERA PBS PHold PGFRatio PWHIP PBalk"
            Case SortType.SortByFielding
                statNames = "G FInnString FTC FPO FA FDP FE FSB FCS FPB FLDP FRange"
            Case Else
                statNames = "G PA AB BB K H Singles Doubles Triples HR R RBI HBP ROE FC SB CS LOB SAC GIDP OB TB XB AVG OBP SLG SBP OPS"
        End Select
        Dim sorts As New List(Of ListItem)
        sorts.Add(New ListItem("-1", "Grouping"))
        For Each statName As String In statNames.Split(" "c)
            ' The value keeps the full property name for sorting, while the label drops "String",
            ' so "PIPString" shows as "PIP".
            sorts.Add(New ListItem(statName, statName.Replace("String", "")))
        Next
        SetList(cmbSortBy, sorts)

        ' Made only after every list is bound; ReadChoices then takes the first entries: All in
        ' each record list, the first grouping and Grouping for the sort.
        mStatViewFilter = New StatViewFilter
        ReadChoices()
    End Sub

    Private Sub FillList(ByVal cmb As ComboBox, ByVal objects As AppObjects, ByVal display As Func(Of Object, String))
        objects.GetObjects()
        Dim items As New List(Of ListItem)
        ' -1 is the "All" value that the stats queries read as no filter on this field.
        items.Add(New ListItem("-1", "All"))
        For Each obj As AppObject In objects.Items
            ' The value is the record's ID as text; ReadChoices turns it back with CInt.
            items.Add(New ListItem(CStr(obj.ID), display(obj)))
        Next
        SetList(cmb, items)
    End Sub

    Private Sub SetList(ByVal cmb As ComboBox, ByVal items As List(Of ListItem))
        ' The members are set before DataSource so the box binds to ListItem's Display and Value
        ' as soon as the list arrives.
        cmb.DisplayMember = "Display"
        cmb.ValueMember = "Value"
        cmb.DataSource = items
    End Sub

    ''' <summary>
    ''' The end date counts up to the end of its day, because games are stored with a time of day.
    ''' </summary>
    Private Sub ReadChoices()
        With mStatViewFilter
            ' SelectedValue is the text of a ListItem value, so "-1" becomes -1.
            .PlayerID = CInt(cmbPlayer.SelectedValue)
            .GameID = CInt(cmbGame.SelectedValue)
            .OpponentID = CInt(cmbOpponent.SelectedValue)
            .SeasonID = CInt(cmbSeason.SelectedValue)
            .LocationID = CInt(cmbLocation.SelectedValue)
            ' The number is stored back into the GroupBy enum it came from in ShowFilter.
            .GroupBy = CInt(cmbGroupBy.SelectedValue)
            .SortString = CStr(cmbSortBy.SelectedValue)
            .SortAscending = Not chkDescending.Checked
            ' Date.MinValue has year 1, which GetItemsFromDB treats as before 1900 and so as no
            ' bound.
            .BeginDate = IIf(chkBeginDate.Checked, dtpBeginDate.Value.Date, Date.MinValue)
            ' A picked day D becomes D plus one day minus one tick, 23:59:59.9999999 on D, so
            ' games late on that day still count.
            .EndDate = IIf(chkEndDate.Checked, dtpEndDate.Value.Date.AddDays(1).AddTicks(-1), Date.MinValue)
        End With
    End Sub

    Private Sub Choice_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles cmbPlayer.SelectedIndexChanged, cmbGame.SelectedIndexChanged, _
            cmbOpponent.SelectedIndexChanged, cmbSeason.SelectedIndexChanged, cmbLocation.SelectedIndexChanged, cmbGroupBy.SelectedIndexChanged, _
            cmbSortBy.SelectedIndexChanged, chkDescending.CheckedChanged, chkBeginDate.CheckedChanged, chkEndDate.CheckedChanged, _
            dtpBeginDate.ValueChanged, dtpEndDate.ValueChanged, btnRefresh.Click
        ' Runs even before ShowFilter, so the pickers always follow their check boxes.
        dtpBeginDate.Enabled = chkBeginDate.Checked
        dtpEndDate.Enabled = chkEndDate.Checked
        If mStatViewFilter Is Nothing Then Return

        ' The same StatViewFilter object is updated in place, so a handler of FilterChanged reads
        ' the new choices from it.
        ReadChoices()
        RaiseEvent FilterChanged()
    End Sub

End Class
