' Runs one aggregate SQL query over per-player stat lines, filtered and grouped by a
' StatViewFilter, and turns each result row into a StatView with derived batting, pitching and
' fielding rates. These rows are exposed as a list that controls can bind to. A caller constructs
' it with a connection, then calls GetStats. GetStats builds the WHERE and GROUP BY text, runs the
' query, hands the reader to FillStats to rebuild mItems and an optional total row, and may then
' sort. The IBindingList members read that same mItems. ApplySort re-sorts it and raises a Reset
' event, and most editing members do nothing or report the list as read-only.
Imports System.ComponentModel
Imports VistaDB.Provider

Public Class StatViewCollection
   Implements System.ComponentModel.IBindingList

#Region " members for System.ComponentModel.IBindingList "

   Public Event ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Implements System.ComponentModel.IBindingList.ListChanged

#End Region

#Region " System.ComponentModel.IBindingList "

#Region " properties "

   ''' <summary>
   ''' These fields hold the last sort requested through ApplySort. IsSorted, SortDirection and
   ''' SortProperty report them, and sorting done inside GetStats leaves them unchanged.
   ''' </summary>
   Private mListDirection As ListSortDirection
   Private mSortProperty As PropertyDescriptor

   Public ReadOnly Property IsSynchronized() As Boolean _
     Implements System.Collections.ICollection.IsSynchronized
      Get
         Return True
      End Get
   End Property

   Public Sub RemoveSort() Implements System.ComponentModel.IBindingList.RemoveSort

   End Sub

   Public ReadOnly Property SortDirection() As System.ComponentModel.ListSortDirection Implements System.ComponentModel.IBindingList.SortDirection
      Get
         Return mListDirection
      End Get
   End Property

   Public ReadOnly Property SortProperty() As System.ComponentModel.PropertyDescriptor Implements System.ComponentModel.IBindingList.SortProperty
      Get
         Return mSortProperty
      End Get
   End Property

   Private Function System_ComponentModel_IBindingList_Find(ByVal prop As System.ComponentModel.PropertyDescriptor, ByVal key As Object) As Integer Implements System.ComponentModel.IBindingList.Find

   End Function

   Private Function System_ComponentModel_IBindingList_AddNew() As Object Implements System.ComponentModel.IBindingList.AddNew
      Return Nothing
   End Function

   ''' <summary>
   ''' The list counts as sorted once ApplySort has stored a property. mSortProperty starts as
   ''' Nothing, so a new collection reports unsorted.
   ''' </summary>
   Public ReadOnly Property IsSorted() As Boolean Implements System.ComponentModel.IBindingList.IsSorted
      Get
         Return mSortProperty IsNot Nothing

      End Get
   End Property

   ''' <summary>
   ''' Reporting True lets a bound grid call ApplySort when the user asks to sort by a column.
   ''' </summary>
   Public ReadOnly Property SupportsSorting() As Boolean Implements System.ComponentModel.IBindingList.SupportsSorting
      Get
         Return True
      End Get
   End Property

   Public ReadOnly Property SupportsSearching() As Boolean Implements System.ComponentModel.IBindingList.SupportsSearching
      Get
         Return False
      End Get
   End Property

   ''' <summary>
   ''' Because this returns True, bound controls listen to ListChanged, and ApplySort is where that
   ''' event is raised.
   ''' </summary>
   Public ReadOnly Property SupportsChangeNotification() As Boolean Implements System.ComponentModel.IBindingList.SupportsChangeNotification
      Get
         Return True
      End Get
   End Property

   ''' <summary>
   ''' prop must not be Nothing, since its Name is handed to StatViewComparer as the key. The list
   ''' is sorted in place. A Reset with index -1 then tells listeners to reread every row rather
   ''' than one position. A total row already in mItems is sorted along with the others.
   ''' </summary>
   Public Sub ApplySort(ByVal prop As System.ComponentModel.PropertyDescriptor, ByVal direction As System.ComponentModel.ListSortDirection) Implements System.ComponentModel.IBindingList.ApplySort

      mSortProperty = prop
      mListDirection = direction
      mItems.Sort(New StatViewComparer(prop.Name, direction))
      RaiseEvent ListChanged(Me, New ListChangedEventArgs(ListChangedType.Reset, -1))

   End Sub

   ''' <summary>
   ''' AllowNew, AllowRemove and AllowEdit all report False, while IsReadOnly and IsFixedSize report
   ''' True, so bound controls do not offer to add, remove or edit rows.
   ''' </summary>
   Public ReadOnly Property AllowNew() As Boolean Implements System.ComponentModel.IBindingList.AllowNew
      Get
         Return False
      End Get
   End Property

   Public ReadOnly Property AllowRemove() As Boolean Implements System.ComponentModel.IBindingList.AllowRemove
      Get
         Return False
      End Get
   End Property

   Private Sub System_ComponentModel_IBindingList_RemoveIndex(ByVal prop As System.ComponentModel.PropertyDescriptor) Implements System.ComponentModel.IBindingList.RemoveIndex

   End Sub

   Public ReadOnly Property AllowEdit() As Boolean Implements System.ComponentModel.IBindingList.AllowEdit
      Get
         Return False
      End Get
   End Property

   Private Sub System_ComponentModel_IBindingList_AddIndex(ByVal prop As System.ComponentModel.PropertyDescriptor) Implements System.ComponentModel.IBindingList.AddIndex

   End Sub

#End Region

#End Region

#Region " members for IList "

   Private Sub System_Collections_IList_Remove(ByVal value As Object) Implements System.Collections.IList.Remove

   End Sub

   ''' <summary>
   ''' Reads and writes go straight to mItems. The setter casts to StatView, so any other type fails
   ''' with InvalidCastException, and an index outside 0 to Count-1 throws from the List.
   ''' </summary>
   Public Property Item(ByVal index As Integer) As Object Implements System.Collections.IList.Item
      Get
         Return mItems.Item(index)
      End Get
      Set(ByVal Value As Object)
         mItems.Item(index) = CType(Value, StatView)
      End Set
   End Property

   ''' <summary>
   ''' IndexOf and Contains both cast the argument to StatView first, so passing another type throws
   ''' rather than returning -1 or False.
   ''' </summary>
   Public Function IndexOf(ByVal value As Object) As Integer Implements System.Collections.IList.IndexOf
      Return (mItems.IndexOf(CType(value, StatView)))

   End Function

   Public Function Contains(ByVal value As Object) As Boolean Implements System.Collections.IList.Contains
      Return (mItems.Contains(CType(value, StatView)))

   End Function

   Private Sub System_Collections_IList_Insert(ByVal index As Integer, ByVal value As Object) Implements System.Collections.IList.Insert
      Return 'Not implemented

   End Sub

   Private Function System_Collections_IList_Add(ByVal value As Object) As Integer Implements System.Collections.IList.Add
      Return Nothing
   End Function

   Public ReadOnly Property IsFixedSize() As Boolean Implements System.Collections.IList.IsFixedSize
      Get
         Return True
      End Get
   End Property

   Public Sub RemoveAt(ByVal index As Integer) Implements System.Collections.IList.RemoveAt
      mItems.RemoveAt(index)

   End Sub

   Public Sub Clear() Implements System.Collections.IList.Clear
      mItems.Clear()

   End Sub

   Public ReadOnly Property IsReadOnly() As Boolean Implements System.Collections.IList.IsReadOnly
      Get
         Return True
      End Get
   End Property

#End Region

#Region " members for ICollection "

   ''' <summary>
   ''' Count, the indexer and GetEnumerator all read mItems, which is Nothing until GetStats has run
   ''' FillStats, so calling them on a fresh collection throws NullReferenceException.
   ''' </summary>
   Public ReadOnly Property Count() As Integer Implements System.Collections.ICollection.Count
      Get
         Return (mItems.Count)
      End Get
   End Property

   Public ReadOnly Property SyncRoot() As System.Object Implements System.Collections.ICollection.SyncRoot
      Get
         Return Nothing
      End Get
   End Property

   Public Sub CopyTo(ByVal array As System.Array, ByVal index As Integer) Implements System.Collections.ICollection.CopyTo

   End Sub

#End Region

#Region " members for IEnumerable "

   ''' <summary>
   ''' The enumerator belongs to the List, so adding, removing or sorting mItems while it is in use
   ''' makes its next MoveNext throw.
   ''' </summary>
   Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return mItems.GetEnumerator()
   End Function

#End Region

   ''' <summary>
   ''' FillStats replaces mItems with a new List on each call and rebuilds mTotalStat there too.
   ''' mTotalStat is appended to mItems only when ShowTotalRow is True.
   ''' </summary>
   Private mItems As List(Of StatView)
   Private mTotalStat As StatView
   Private mDBConnection As VistaDBConnection
   Private mShowTotalRow As Boolean = False

   ''' <summary>
   ''' Indicates whether to include a totals row in the list
   ''' </summary>
   Public Property ShowTotalRow() As Boolean
      Get
         ' The flag is read only inside FillStats, so a change shows up after the next GetStats
         ' call, not in the current list.
         Return mShowTotalRow
      End Get
      Set(ByVal value As Boolean)
         mShowTotalRow = value
      End Set
   End Property

   ''' <summary>
   ''' The internal list
   ''' </summary>
   Public ReadOnly Property StatItems() As List(Of StatView)
      Get
         ' This is the same List object the binding members use, not a copy. A later GetStats
         ' swaps in a new List, so a reference kept from here stops tracking the collection.
         Return mItems

      End Get
   End Property

   Public Property DBConnection() As VistaDBConnection
      Get
         Return mDBConnection
      End Get
      Set(ByVal value As VistaDBConnection)
         mDBConnection = value
      End Set
   End Property

   ''' <summary>
   ''' Only stores the connection. GetStats opens it if it is closed, and mItems stays Nothing until
   ''' GetStats runs.
   ''' </summary>
   Public Sub New(ByVal dbConn As VistaDBConnection)
      mDBConnection = dbConn
   End Sub

   ''' <summary>
   ''' Builds one aggregate query from the filter, runs it, fills mItems through FillStats and
   ''' optionally sorts the result. Any earlier contents of mItems are discarded.
   ''' </summary>
   Public Sub GetStats(ByVal svf As StatViewFilter)


      Dim sqlString As String
      Dim cmdStats As VistaDBCommand
      Dim DR As VistaDBDataReader

      Dim beginDate As DateTime
      Dim endDate As DateTime
      Dim whereString As String
      Dim groupBy As String = Nothing
      Dim selectGroupBy As String = Nothing
      Dim sqlFrom As String

      ' A date whose year is before 1900 counts as no lower bound, so an unset date such as
      ' DateTime.MinValue becomes 1900-01-01. It reaches the query through the @beginDate
      ' parameter.
      If svf.BeginDate.Year < 1900 Then
         beginDate = New DateTime(1900, 1, 1)
      Else
         beginDate = svf.BeginDate
      End If

      ' The same rule applies to the upper bound, which becomes 2100-01-01.
      If svf.EndDate.Year < 1900 Then
         endDate = New DateTime(2100, 1, 1)
      Else
         endDate = svf.EndDate
      End If

      ' An ID of -1 or lower leaves that filter out, and each active filter adds a clause starting
      ' with " AND ". Because the date clause is always appended, the string always holds at least
      ' one AND.
      whereString = CStr(IIf(svf.GameID > -1, " AND st_game_id=" & svf.GameID, ""))
      whereString &= IIf(svf.LocationID > -1, " AND fl_id=" & svf.LocationID, "")
      whereString &= IIf(svf.OpponentID > -1, " AND ga_opponent_id=" & svf.OpponentID, "")
      whereString &= IIf(svf.PlayerID > -1, " AND st_player_id=" & svf.PlayerID, "")
      whereString &= IIf(svf.SeasonID > -1, " AND ga_gametype_id=" & svf.SeasonID, "")
      whereString &= " AND ga_date BETWEEN @beginDate AND @endDate"

      ' Only the first AND becomes WHERE. Example: GameID 5 with every other ID -1 gives " AND
      ' st_game_id=5 AND ga_date BETWEEN @beginDate AND @endDate". That becomes " WHERE
      ' st_game_id=5 AND ga_date BETWEEN ...", with the later ANDs left in place.
      whereString = Replace(whereString, "AND", "WHERE", , 1)

      ' The LEFT JOINs start from Players, so joined game, opponent, field and game-type columns
      ' can come back as NULL. FillStats reads text columns through CheckDBNullString and counts
      ' through CheckDBNullUInt.
      sqlFrom = "Players left JOIN Stats ON Players.pl_ID=Stats.st_player_id left JOIN Games ON Games.ga_id=Stats.st_Game_id " & _
         "LEFT JOIN  Opponents ON Opponents.op_id=Games.ga_Opponent_id " & _
         "LEFT JOIN Fields ON Fields.fl_id=Games.ga_Field_id " & _
         "LEFT JOIN GameTypes ON GameTypes.gt_id=Games.ga_GameType_id"

      ' Each case adds the grouping columns to both GROUP BY and the select list, since a grouped
      ' SQL query may select only grouped or aggregated columns. FillStats reads the aliases
      ' Opponent, Season, FirstName, LastName and Location by name, so they must match its Select
      ' Case. With None, the query returns one row summing every matching stat line.
      Select Case svf.GroupBy
         Case StatViewFilter.StatViewFilterGroupBy.ByGame
            groupBy = " GROUP BY st_game_id, ga_Date, ga_hometeam, op_TeamName"
            selectGroupBy = ", st_Game_id, ga_Date, ga_hometeam, op_TeamName as Opponent"

         Case StatViewFilter.StatViewFilterGroupBy.ByOpponent
            groupBy = " GROUP BY op_id, op_TeamName"
            selectGroupBy = ", op_TeamName as Opponent, op_id"

         Case StatViewFilter.StatViewFilterGroupBy.BySeason
            groupBy = " GROUP BY gt_Type, gt_ID"
            selectGroupBy = ", gt_Type as Season, gt_ID"

         Case StatViewFilter.StatViewFilterGroupBy.ByPlayer
            groupBy = " GROUP BY st_player_id, pl_FirstName, pl_LastName"
            selectGroupBy = ", st_player_id, pl_FirstName as FirstName, pl_LastName as LastName"

         Case StatViewFilter.StatViewFilterGroupBy.ByLocation
            groupBy = " GROUP BY fl_name, ga_Field_id"
            selectGroupBy = ", fl_name as Location, ga_Field_id"

         Case StatViewFilter.StatViewFilterGroupBy.None
            selectGroupBy = ""
            groupBy = ""
      End Select

      ' FillStats reads every sum_ alias here by name, so adding a stat means adding it in both
      ' places. selectGroupBy starts with a comma so it can follow the last sum directly, or is
      ' empty with None.
      sqlString = "Select sum(st_PA) as sum_PA, sum(st_BB) as sum_BB, sum(st_K) as sum_K, sum(st_1B) as sum_1B, " & _
         "sum(st_2b) as sum_2b, sum(st_3b) as sum_3B, sum(st_hr) as sum_HR, sum(st_r) as sum_R, sum(st_rbi) as sum_RBI, " & _
         "sum(st_hbp) as sum_HBP, sum(st_roe) as sum_ROE, sum(st_fc) as sum_FC, sum(st_sac) as sum_SAC, sum(st_sb) as sum_SB, " & _
         "sum(st_cs) as sum_CS, sum(st_lob) as sum_LOB, " & _
         "sum(st_PApp) as sum_PApp, sum(st_PIP) as sum_PIP, sum(st_PBF) as sum_PBF, sum(st_PR) as sum_PR, sum(st_PER) as sum_PER, " & _
         "sum(st_PK) as sum_PK, sum(st_PBB) as sum_PBB, sum(st_P1B) as sum_P1B, sum(st_P2B) as sum_P2B, sum(st_P3B) as sum_P3B, " & _
         "sum(st_PHR) as sum_PHR, sum(st_PFB) as sum_PFB, sum(st_PGB) as sum_PGB, sum(st_PHBP) as sum_PHBP, sum(st_PBalls) as sum_PBalls, " & _
         "sum(st_PStrikes) as sum_PStrikes, sum(st_PWP) as sum_PWP, sum(st_PWins) as sum_PWins, " & _
         "sum(st_PLosses) as sum_PLosses, sum(st_PSaves) as sum_PSaves, sum(st_PCG) as sum_PCG, " & _
         "sum(st_FInn) as sum_FInn, sum(st_FPO) as sum_FPO, sum(st_FA) as sum_FA, sum(st_FDP) as sum_FDP, sum(st_FE) as sum_FE, " & _
         "sum(st_FPB) as sum_FPB, sum(st_FSB) as sum_FSB, sum(st_FCS) as sum_FCS, " & _
         "sum(st_PBS) as sum_PBS, sum(st_PHold) as sum_PHold, sum(st_PBalk) as sum_PBalk, sum(st_GIDP) as sum_GIDP, " & _
         "sum(st_G) as sum_G " & selectGroupBy & " FROM " & sqlFrom & whereString & groupBy

      ' The dates travel as parameters named beginDate and endDate to match @beginDate and
      ' @endDate in the WHERE text. The filter IDs are already part of the SQL string.
      cmdStats = New VistaDBCommand(sqlString, mDBConnection)
      cmdStats.Parameters.Add("beginDate", beginDate)
      cmdStats.Parameters.Add("endDate", endDate)

      ' The connection is opened only when its state is Closed and is left open afterwards.
      ' FillStats closes the reader but not the connection.
      If mDBConnection.State = ConnectionState.Closed Then
         mDBConnection.Open()
      End If

      DR = cmdStats.ExecuteReader
      FillStats(DR, svf.GroupBy)

      'Sort the view when the stats are being gotten.
      If svf.SortString <> "" Then
         ' Unlike ApplySort, this passes the group-by mode to the comparer and raises no
         ' ListChanged event. An empty SortString leaves rows in the order the reader returned
         ' them.
         mItems.Sort(New StatViewComparer(svf.SortString, If(svf.SortAscending, ListSortDirection.Ascending, ListSortDirection.Descending), svf.GroupBy))
      End If
   End Sub

   ''' <summary>
   ''' Builds a fresh list from every reader row, deriving rate stats per row and summing counts
   ''' into mTotalStat, then closes the reader. It expects the column aliases that GetStats produced
   ''' for the same group-by mode.
   ''' </summary>
   Private Sub FillStats(ByVal DR As VistaDBDataReader, ByVal svfGroup As StatViewFilter.StatViewFilterGroupBy)
      mItems = New List(Of StatView)
      mTotalStat = New StatView
      Dim SV As StatView

      While DR.Read
         SV = New StatView
         With SV
            ' Only the label fields for the chosen grouping are filled. With None no case matches,
            ' and DisplayString keeps its StatView default.
            Select Case svfGroup
               Case StatViewFilter.StatViewFilterGroupBy.ByGame
                  ' The label is the date, then "vs. " when ga_hometeam is True or "@ " otherwise,
                  ' then the opponent name.
                  .Game = CStr(DR.Item("ga_Date") & " " & IIf(DR.Item("ga_hometeam") = True, "vs. ", "@ ") & DR.Item("Opponent"))
                  .Opponent = CheckDBNullString(DR.Item("Opponent"))
                  .GameDate = CDate(DR.Item("ga_Date"))
                  .DisplayString = .Game

               Case StatViewFilter.StatViewFilterGroupBy.ByOpponent
                  .Opponent = CheckDBNullString(DR.Item("Opponent"))
                  .DisplayString = .Opponent

               Case StatViewFilter.StatViewFilterGroupBy.ByPlayer
                  .FirstName = CStr(DR.Item("FirstName"))
                  .LastName = CStr(DR.Item("LastName"))
                  .DisplayString = .FirstName & " " & .LastName

               Case StatViewFilter.StatViewFilterGroupBy.BySeason
                  .Season = CheckDBNullString(DR.Item("Season"))
                  .DisplayString = .Season

               Case StatViewFilter.StatViewFilterGroupBy.ByLocation
                  .Location = CheckDBNullString(DR.Item("Location"))
                  .DisplayString = .Location
            End Select

            .PA = CheckDBNullUInt(DR.Item("sum_PA"))
            .BB = CheckDBNullUInt(DR.Item("sum_BB"))
            .K = CheckDBNullUInt(DR.Item("sum_K"))
            .Singles = CheckDBNullUInt(DR.Item("sum_1B"))
            .Doubles = CheckDBNullUInt(DR.Item("sum_2B"))
            .Triples = CheckDBNullUInt(DR.Item("sum_3B"))
            .HR = CheckDBNullUInt(DR.Item("sum_HR"))
            .R = CheckDBNullUInt(DR.Item("sum_R"))
            .RBI = CheckDBNullUInt(DR.Item("sum_RBI"))
            .HBP = CheckDBNullUInt(DR.Item("sum_HBP"))
            .ROE = CheckDBNullUInt(DR.Item("sum_ROE"))
            .FC = CheckDBNullUInt(DR.Item("sum_FC"))
            .SB = CheckDBNullUInt(DR.Item("sum_SB"))
            .CS = CheckDBNullUInt(DR.Item("sum_CS"))
            .LOB = CheckDBNullUInt(DR.Item("sum_LOB"))
            .SAC = CheckDBNullUInt(DR.Item("sum_SAC"))
            .GIDP = CheckDBNullUInt(DR.Item("sum_GIDP"))

            ' The four counts are converted to Integer so the subtraction is signed before
            ' CheckNegativeValue receives it. Example: PA 5, SAC 1, BB 1 and HBP 0 give AB 3.
            .AB = CheckNegativeValue(CInt(.PA) - CInt(.SAC) - CInt(.BB) - CInt(.HBP))

            .H = .Singles + .Doubles + .Triples + .HR
            .OB = .H + .BB + .HBP
            ' Each BatAVG call passes the base count first and the counted events second. For
            ' example, OBP passes AB+BB+HBP, then OB.
            .AVG = BatAVG(.AB, .H)
            .OBP = BatAVG(.AB + .BB + .HBP, .OB)
            .SBP = BatAVG(.CS + .SB, .SB)
            ' Total bases weight each hit by its bases: 2 singles, 1 double and 1 home run give 2
            ' + 2 + 4 = 8.
            .TB = CUInt(.HR * 4 + .Triples * 3 + .Doubles * 2 + .Singles)
            .XB = .Doubles + .Triples + .HR
            .SLG = BatAVG(.AB, .TB)
            ' OPS adds the two rates computed just above, so it must stay after both.
            .OPS = .SLG + .OBP


            .PApp = CheckDBNullUInt(DR.Item("sum_PApp"))
            .PIP = CheckDBNullUInt(DR.Item("sum_PIP"))
            .PBF = CheckDBNullUInt(DR.Item("sum_PBF"))
            .PR = CheckDBNullUInt(DR.Item("sum_PR"))
            .PER = CheckDBNullUInt(DR.Item("sum_PER"))
            .PK = CheckDBNullUInt(DR.Item("sum_PK"))
            .PBB = CheckDBNullUInt(DR.Item("sum_PBB"))
            .PSingles = CheckDBNullUInt(DR.Item("sum_P1B"))
            .PDoubles = CheckDBNullUInt(DR.Item("sum_P2B"))
            .PTriples = CheckDBNullUInt(DR.Item("sum_P3B"))
            .PHR = CheckDBNullUInt(DR.Item("sum_PHR"))
            .PFB = CheckDBNullUInt(DR.Item("sum_PFB"))
            .PGB = CheckDBNullUInt(DR.Item("sum_PGB"))
            .PHBP = CheckDBNullUInt(DR.Item("sum_PHBP"))
            .PBalls = CheckDBNullUInt(DR.Item("sum_PBalls"))
            .PStrikes = CheckDBNullUInt(DR.Item("sum_PStrikes"))
            .PWP = CheckDBNullUInt(DR.Item("sum_PWP"))
            .PWins = CheckDBNullUInt(DR.Item("sum_PWins"))
            .PLosses = CheckDBNullUInt(DR.Item("sum_PLosses"))
            .PSaves = CheckDBNullUInt(DR.Item("sum_PSaves"))
            .PCG = CheckDBNullUInt(DR.Item("sum_PCG"))
            ' PERA depends on PER and PIP, which are read above, so this line must stay after
            ' them.
            .PERA = PitchERA(.PER, .PIP)
            .PBS = CheckDBNullUInt(DR.Item("sum_PBS"))
            .PHold = CheckDBNullUInt(DR.Item("sum_PHold"))
            .PBalk = CheckDBNullUInt(DR.Item("sum_PBalk"))

            .PGFRatio = BatAVG(.PFB, .PGB)
            ' PIP is divided by 3 and rounded by CUInt before use, so PIP 10 gives 3. The counted
            ' events are hits of every kind plus PBB.
            .PWHIP = BatAVG(CUInt(.PIP / 3), .PSingles + .PDoubles + .PTriples + .PHR + .PBB)

            .FInn = CheckDBNullUInt(DR.Item("sum_Finn"))
            .FPO = CheckDBNullUInt(DR.Item("sum_FPO"))
            .FA = CheckDBNullUInt(DR.Item("sum_FA"))
            .FDP = CheckDBNullUInt(DR.Item("sum_FDP"))
            .FE = CheckDBNullUInt(DR.Item("sum_FE"))
            .FSB = CheckDBNullUInt(DR.Item("sum_FSB"))
            .FCS = CheckDBNullUInt(DR.Item("sum_FCS"))
            .FPB = CheckDBNullUInt(DR.Item("sum_FPB"))
            ' Total chances are assists plus putouts plus errors. Fielding percentage passes that
            ' total first and putouts plus assists second.
            .FTC = .FA + .FPO + .FE
            .FLDP = BatAVG(.FTC, .FPO + .FA)
            ' FInn is likewise divided by 3 and rounded, and putouts plus assists are scaled by
            ' InningsPerGame before BatAVG.
            .FRange = BatAVG(CUInt(.FInn / 3), CUInt((.FPO + .FA) * InningsPerGame))

            .G = CheckDBNullUInt(DR.Item("sum_G"))

            mItems.Add(SV)

            'Running total for total stat
            With mTotalStat
               ' Only raw counts are summed here, with FTC included. Derived values such as AVG,
               ' H, AB and TB keep their defaults until they are recomputed after the loop.
               .G += SV.G
               .PA += SV.PA
               .BB += SV.BB
               .K += SV.K
               .Singles += SV.Singles
               .Doubles += SV.Doubles
               .Triples += SV.Triples
               .HR += SV.HR
               .R += SV.R
               .RBI += SV.RBI
               .HBP += SV.HBP
               .ROE += SV.ROE
               .FC += SV.FC
               .SB += SV.SB
               .CS += SV.CS
               .LOB += SV.LOB
               .SAC += SV.SAC
               .GIDP += SV.GIDP
               .PApp += SV.PApp
               .PIP += SV.PIP
               .PBF += SV.PBF
               .PR += SV.PR
               .PER += SV.PER
               .PK += SV.PK
               .PBB += SV.PBB
               .PSingles += SV.PSingles
               .PDoubles += SV.PDoubles
               .PTriples += SV.PTriples
               .PHR += SV.PHR
               .PFB += SV.PFB
               .PGB += SV.PGB
               .PHBP += SV.PHBP
               .PBalls += SV.PBalls
               .PStrikes += SV.PStrikes
               .PWP += SV.PWP
               .PWins += SV.PWins
               .PLosses += SV.PLosses
               .PSaves += SV.PSaves
               .PCG += SV.PCG
               .PBS += SV.PBS
               .PHold += SV.PHold
               .PBalk += SV.PBalk
               .FInn += SV.FInn
               .FTC += SV.FTC
               .FPO += SV.FPO
               .FA += SV.FA
               .FDP += SV.FDP
               .FE += SV.FE
               .FSB += SV.FSB
               .FCS += SV.FCS
               .FPB += SV.FPB
            End With

         End With

      End While

      'We need to recalc rate stats from totals
      With mTotalStat
         ' Rates are recomputed from the summed counts rather than averaged across rows, so each
         ' row weighs by its volume. Example: 1 H in 1 AB plus 0 H in 3 AB gives a total of 1 H in
         ' 4 AB, not the mean of the two rates.
         .AB = CheckNegativeValue(CInt(.PA) - CInt(.SAC) - CInt(.BB) - CInt(.HBP))

         .H = .Singles + .Doubles + .Triples + .HR
         .OB = .H + .BB + .HBP
         .TB = CUInt(.HR * 4 + .Triples * 3 + .Doubles * 2 + .Singles)
         .AVG = BatAVG(.AB, .H)
         .OBP = BatAVG(.AB + .BB + .HBP, .OB)
         .SLG = BatAVG(.AB, .TB)
         .OPS = .SLG + .OBP
         .SBP = BatAVG(.CS + .SB, .SB)
         .XB = .Doubles + .Triples + .HR

         .PERA = PitchERA(.PER, .PIP)
         .PGFRatio = BatAVG(.PFB, .PGB)
         .PWHIP = BatAVG(CUInt(.PIP / 3), .PSingles + .PDoubles + .PTriples + .PHR + .PBB)

         .FLDP = BatAVG(.FTC, .FPO + .FA)
         .FRange = BatAVG(CUInt(.FInn / 3), CUInt((.FPO + .FA) * InningsPerGame))

      End With


      ' The total row is appended last with DisplayString TOTAL and SortOrder 20. When the reader
      ' returned no rows, it is still added, holding zeros.
      If mShowTotalRow Then
         mTotalStat.DisplayString = "TOTAL"
         mTotalStat.SortOrder = 20
         mItems.Add(mTotalStat)
      End If

      ' The reader is closed only after every row has been read and the total computed. An
      ' exception earlier in this method skips this line.
      DR.Close()

   End Sub

End Class
