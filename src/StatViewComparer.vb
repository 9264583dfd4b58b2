' Orders StatView rows for a sort by a chosen statistic name and direction. Rows are ordered first
' by their SortOrder, then by the named statistic, or by a grouping field when the name is blank.
' Compare asks Precedes in both directions and turns the two answers into -1, 1 or 0, so the whole
' ordering rests on Precedes. Precedes matches the trimmed statistic name in one of two parallel
' Select Case blocks, one ascending and one descending. It hands the names "DisplayString", "-1"
' and "" to CompareDisplayField, which orders by the field held in mDisplayField. The three fields
' are assigned only in the constructors, so one instance keeps a single ordering for its whole
' life.
Imports System.ComponentModel

''' <summary>
''' Implementing the generic IComparer lets an instance be passed to List(Of StatView).Sort or to
''' any other API that takes an IComparer(Of StatView).
''' </summary>
Public Class StatViewComparer
    Implements IComparer(Of StatView)

    ''' <summary>
    ''' Name of the statistic to sort by. Precedes trims it and matches it exactly against its Case
    ''' labels, and "", "DisplayString" and "-1" mean sort by the grouping field instead. Passing
    ''' Nothing makes the Trim call throw a NullReferenceException the first time two rows share a
    ''' SortOrder.
    ''' </summary>
    Private mSortStat As String
    ''' <summary>
    ''' Direction used for the statistic and display-field comparisons only. Rows whose SortOrder
    ''' differs are put in ascending SortOrder whichever value this holds.
    ''' </summary>
    Private mDirection As ListSortDirection
    ''' <summary>
    ''' Picks the field CompareDisplayField orders by. It starts at None, so the two shorter
    ''' constructors order rows by DisplayString whenever the sort name sends them there.
    ''' </summary>
    Private mDisplayField As StatViewFilter.StatViewFilterGroupBy = StatViewFilter.StatViewFilterGroupBy.None

    ''' <summary>
    ''' Blank statistic with ascending direction, so every tie on SortOrder is settled by
    ''' DisplayString, because mDisplayField stays None.
    ''' </summary>
    Public Sub New()
        mSortStat = ""
        mDirection = ListSortDirection.Ascending
    End Sub

    ''' <summary>
    ''' Leaves mDisplayField at None, so a blank, "-1" or "DisplayString" sort name falls back to
    ''' ordering by DisplayString.
    ''' </summary>
    Public Sub New(ByVal SortStat As String, ByVal direction As ListSortDirection)
        mSortStat = SortStat
        mDirection = direction
    End Sub

    ''' <summary>
    ''' Only this overload sets the grouping field. It is needed when a blank, "-1" or
    ''' "DisplayString" sort name should order rows by something other than DisplayString, for
    ''' example ByGame to order by date.
    ''' </summary>
    Public Sub New(ByVal SortStat As String, ByVal direction As ListSortDirection, ByVal displayField As StatViewFilter.StatViewFilterGroupBy)
        mSortStat = SortStat
        mDirection = direction
        mDisplayField = displayField
    End Sub

    ''' <summary>
    ''' Tells whether x comes before y by the field they are grouped by rather than by a
    ''' statistic. Compare only calls this once both rows have the same SortOrder.
    ''' </summary>
    Private Function CompareDisplayField(ByVal x As StatView, ByVal y As StatView) As Boolean

        ' Returns True only when x comes strictly before y. Every path that reaches no Return
        ' falls out of the function and yields the Boolean default, False. Equal keys therefore
        ' give False in both directions, and Compare reports 0 for them.
        If mDirection = ListSortDirection.Ascending Then

            Select Case mDisplayField
                Case StatViewFilter.StatViewFilterGroupBy.ByGame
                    'if the DateTime of game 1 is less than the DateTime of game 2, game 1 comes before game 2
                    If x.GameDate = y.GameDate Then
                        ' Same date, so the opponent breaks the tie. If the opponents also match,
                        ' nothing returns and the two rows compare as equal.
                        If x.Opponent < y.Opponent Then
                            Return True
                        End If
                    Else
                        If x.GameDate < y.GameDate Then
                            Return True
                        End If
                    End If
                ' Each remaining case orders by a single StatView property with VB's < operator,
                ' and equal values fall through to False.
                Case StatViewFilter.StatViewFilterGroupBy.ByLocation
                    If x.Location < y.Location Then
                        Return True
                    End If

                Case StatViewFilter.StatViewFilterGroupBy.ByOpponent
                    If x.Opponent < y.Opponent Then
                        Return True
                    End If

                Case StatViewFilter.StatViewFilterGroupBy.ByPlayer
                    If x.SortablePlayerName < y.SortablePlayerName Then
                        Return True
                    End If

                Case StatViewFilter.StatViewFilterGroupBy.BySeason
                    If x.Season < y.Season Then
                        Return True
                    End If

                ' None orders by DisplayString. This is the fallback that the two shorter
                ' constructors rely on.
                Case StatViewFilter.StatViewFilterGroupBy.None
                    If x.DisplayString < y.DisplayString Then
                        Return True
                    End If

                ' A grouping value with no case here leaves every pair unordered, so tied rows
                ' compare as 0 instead of throwing.
                Case Else

            End Select

        Else 'this is descending sort

            ' The descending block mirrors the ascending one by swapping the operands (y < x)
            ' rather than changing the operator, so each field gives the exact reverse of its
            ' ascending order.
            Select Case mDisplayField
                Case StatViewFilter.StatViewFilterGroupBy.ByGame
                    'if the DateTime of game 1 is greater than the DateTime of game 2, game 1 comes before game 2
                    If y.GameDate = x.GameDate Then
                        ' On the same date the opponent that sorts later comes first. Otherwise
                        ' the later date leads, as the next branch shows.
                        If y.Opponent < x.Opponent Then
                            Return True
                        End If
                    Else
                        If y.GameDate < x.GameDate Then
                            Return True
                        End If
                    End If
                Case StatViewFilter.StatViewFilterGroupBy.ByLocation
                    If y.Location < x.Location Then
                        Return True
                    End If

                Case StatViewFilter.StatViewFilterGroupBy.ByOpponent
                    If y.Opponent < x.Opponent Then
                        Return True
                    End If

                Case StatViewFilter.StatViewFilterGroupBy.ByPlayer
                    If y.SortablePlayerName < x.SortablePlayerName Then
                        Return True
                    End If

                Case StatViewFilter.StatViewFilterGroupBy.BySeason
                    If y.Season < x.Season Then
                        Return True
                    End If

                Case StatViewFilter.StatViewFilterGroupBy.None
                    If y.DisplayString < x.DisplayString Then
                        Return True
                    End If

                ' As in the ascending block, an unlisted grouping value returns False for every
                ' pair.
                Case Else

            End Select

        End If

    End Function

    ''' <summary>
    ''' Example, sorting by "HR" descending with equal SortOrder: if x.HR = 5 and y.HR = 3,
    ''' Precedes(x, y) is True, so the result is -1 and x goes first. If x.HR = y.HR, both calls
    ''' give False and the result is 0. An unknown sort name throws from the first Precedes call.
    ''' </summary>
    Public Function Compare(ByVal x As StatView, ByVal y As StatView) As Integer Implements System.Collections.Generic.IComparer(Of StatView).Compare
        ' Precedes only tells whether x comes before y, so the sort also needs to know whether y
        ' comes before x.
        If Precedes(x, y) Then Return -1
        ' Reached only when x does not precede y. A True here puts y first.
        If Precedes(y, x) Then Return 1
        ' Neither row precedes the other: either they share a SortOrder and have equal keys, or
        ' the display field matched no case. No further key breaks the tie, so the relative order
        ' of such rows is left to the sorting routine.
        Return 0
    End Function

    ''' <summary>
    ''' Tells whether x must come strictly before y. SortOrder is compared first, in ascending order
    ''' in both branches. Only rows with the same SortOrder reach the statistic named by mSortStat,
    ''' which is compared ascending or descending according to mDirection.
    ''' </summary>
    Private Function Precedes(ByVal x As StatView, ByVal y As StatView) As Boolean

        ' Example, ascending by "AVG": rows with SortOrder 2 and 2 are ordered by their AVG
        ' values. Rows with SortOrder 1 and 2 never look at AVG, and the row with 1 leads.
        If mDirection = ListSortDirection.Ascending Then
            'we compare the SortOrders just in case the sorting field in not unique to the view
            'this is necessary if we sort by batting average, for example
            If x.SortOrder = y.SortOrder Then
                ' Trim lets names with leading or trailing spaces match a case. The match is
                ' otherwise exact, so a misspelled or unlisted name reaches Case Else and throws.
                Select Case mSortStat.Trim
                    ' These three names sort by the grouping field in mDisplayField rather than by
                    ' a statistic. CompareDisplayField applies mDirection itself, so the same call
                    ' serves both branches.
                    Case "DisplayString"
                        Return CompareDisplayField(x, y)
                    Case "-1"
                        Return CompareDisplayField(x, y)
                    ' A blank or all-space name reaches this case after Trim, which is what the
                    ' parameterless constructor produces.
                    Case ""
                        Return CompareDisplayField(x, y)
                    ' Player and PlayerName are aliases. Both order by SortablePlayerName rather
                    ' than by any other name property.
                    Case "Player"
                        If x.SortablePlayerName < y.SortablePlayerName Then
                            Return True
                        End If
                    Case "PlayerName"
                        If x.SortablePlayerName < y.SortablePlayerName Then
                            Return True
                        End If
                    ' Game orders by GameDate and looks at Opponent only when the dates are equal,
                    ' the same rule as the ByGame display field.
                    Case "Game"
                        ' Equal dates fall to the opponent. Otherwise the earlier date leads,
                        ' whatever the opponents are.
                        If x.GameDate = y.GameDate Then
                            If x.Opponent < y.Opponent Then
                                Return True
                            End If
                        Else
                            If x.GameDate < y.GameDate Then
                                Return True
                            End If
                        End If
                    Case "Season"
                        If x.Season < y.Season Then
                            Return True
                        End If
                    Case "Location"
                        If x.Location < y.Location Then
                            Return True
                        End If
                    Case "Opponent"
                        If x.Opponent < y.Opponent Then
                            Return True
                        End If

                    ' From here on, each case name matches a StatView property of the same name
                    ' and orders by it with <. Equal values return False, so Compare gives 0 for
                    ' them.
                    Case "G"
                        If x.G < y.G Then
                            Return True
                        End If
                    Case "PA"
                        If x.PA < y.PA Then
                            Return True
                        End If
                    Case "BB"
                        If x.BB < y.BB Then
                            Return True
                        End If
                    Case "K"
                        If x.K < y.K Then
                            Return True
                        End If
                    Case "Singles"
                        If x.Singles < y.Singles Then
                            Return True
                        End If
                    Case "Doubles"
                        If x.Doubles < y.Doubles Then
                            Return True
                        End If
                    Case "Triples"
                        If x.Triples < y.Triples Then
                            Return True
                        End If
                    Case "HR"
                        If x.HR < y.HR Then
                            Return True
                        End If
                    Case "R"
                        If x.R < y.R Then
                            Return True
                        End If
                    Case "RBI"
                        If x.RBI < y.RBI Then
                            Return True
                        End If
                    Case "HBP"
                        If x.HBP < y.HBP Then
                            Return True
                        End If
                    Case "ROE"
                        If x.ROE < y.ROE Then
                            Return True
                        End If
                    Case "FC"
                        If x.FC < y.FC Then
                            Return True
                        End If
                    Case "SB"
                        If x.SB < y.SB Then
                            Return True
                        End If
                    Case "CS"
                        If x.CS < y.CS Then
                            Return True
                        End If
                    Case "LOB"
                        If x.LOB < y.LOB Then
                            Return True
                        End If
                    Case "SAC"
                        If x.SAC < y.SAC Then
                            Return True
                        End If

                    Case "AB"
                        If x.AB < y.AB Then
                            Return True
                        End If
                    Case "H"
                        If x.H < y.H Then
                            Return True
                        End If
                    Case "OB"
                        If x.OB < y.OB Then
                            Return True
                        End If
                    Case "AVG"
                        If x.AVG < y.AVG Then
                            Return True
                        End If
                    Case "OBP"
                        If x.OBP < y.OBP Then
                            Return True
                        End If
                    Case "SLG"
                        If x.SLG < y.SLG Then
                            Return True
                        End If
                    Case "SBP"
                        If x.SBP < y.SBP Then
                            Return True
                        End If
                    Case "TB"
                        If x.TB < y.TB Then
                            Return True
                        End If
                    Case "XB"
                        If x.XB < y.XB Then
                            Return True
                        End If
                    Case "OPS"
                        If x.OPS < y.OPS Then
                            Return True
                        End If
                    Case "GIDP"
                        If x.GIDP < y.GIDP Then
                            Return True
                        End If

                    Case "PApp"
                        If x.PApp < y.PApp Then
                            Return True
                        End If

                    ' Both sort names compare the PIP property, so either name gives the same
                    ' order.
                    Case "PIPString", "PIP"
                        If x.PIP < y.PIP Then
                            Return True
                        End If
                    Case "PBF"
                        If x.PBF < y.PBF Then
                            Return True
                        End If
                    Case "PR"
                        If x.PR < y.PR Then
                            Return True
                        End If
                    Case "PER"
                        If x.PER < y.PER Then
                            Return True
                        End If
                    Case "PK"
                        If x.PK < y.PK Then
                            Return True
                        End If
                    Case "PBB"
                        If x.PBB < y.PBB Then
                            Return True
                        End If
                    Case "PSingles"
                        If x.PSingles < y.PSingles Then
                            Return True
                        End If
                    Case "PDoubles"
                        If x.PDoubles < y.PDoubles Then
                            Return True
                        End If
                    Case "PTriples"
                        If x.PTriples < y.PTriples Then
                            Return True
                        End If
                    Case "PHR"
                        If x.PHR < y.PHR Then
                            Return True
                        End If
                    Case "PFB"
                        If x.PFB < y.PFB Then
                            Return True
                        End If
                    Case "PGB"
                        If x.PGB < y.PGB Then
                            Return True
                        End If
                    Case "PHBP"
                        If x.PHBP < y.PHBP Then
                            Return True
                        End If
                    Case "PBalls"
                        If x.PBalls < y.PBalls Then
                            Return True
                        End If
                    Case "PStrikes"
                        If x.PStrikes < y.PStrikes Then
                            Return True
                        End If
                    Case "PWP"
                        If x.PWP < y.PWP Then
                            Return True
                        End If

                    Case "PWins"
                        If x.PWins < y.PWins Then
                            Return True
                        End If
                    Case "PLosses"
                        If x.PLosses < y.PLosses Then
                            Return True
                        End If
                    Case "PSaves"
                        If x.PSaves < y.PSaves Then
                            Return True
                        End If
                    Case "PCG"
                        If x.PCG < y.PCG Then
                            Return True
                        End If
                    Case "PERA"
                        If x.PERA < y.PERA Then
                            Return True
                        End If
                    Case "PBS"
                        If x.PBS < y.PBS Then
                            Return True
                        End If
                    Case "PGFRatio"
                        If x.PGFRatio < y.PGFRatio Then
                            Return True
                        End If

                    Case "PHold"
                        If x.PHold < y.PHold Then
                            Return True
                        End If
                    Case "PWHIP"
                        If x.PWHIP < y.PWHIP Then
                            Return True
                        End If
                    Case "PBalk"
                        If x.PBalk < y.PBalk Then
                            Return True
                        End If

                    ' Both sort names compare the FInn property, so either name gives the same
                    ' order.
                    Case "FInnString", "FInn"
                        If x.FInn < y.FInn Then
                            Return True
                        End If
                    Case "FTC"
                        If x.FTC < y.FTC Then
                            Return True
                        End If
                    Case "FPO"
                        If x.FPO < y.FPO Then
                            Return True
                        End If
                    Case "FA"
                        If x.FA < y.FA Then
                            Return True
                        End If
                    Case "FDP"
                        If x.FDP < y.FDP Then
                            Return True
                        End If
                    Case "FE"
                        If x.FE < y.FE Then
                            Return True
                        End If

                    Case "FSB"
                        If x.FSB < y.FSB Then
                            Return True
                        End If
                    Case "FCS"
                        If x.FCS < y.FCS Then
                            Return True
                        End If
                    Case "FPB"
                        If x.FPB < y.FPB Then
                            Return True
                        End If
                    Case "FLDP"
                        If x.FLDP < y.FLDP Then
                            Return True
                        End If
                    Case "FRange"
                        If x.FRange < y.FRange Then
                            Return True
                        End If

                    ' Any other name stops the sort with an ApplicationException. A new sortable
                    ' statistic needs a case here and a matching case in the descending block, or
                    ' it sorts in one direction only.
                    Case Else
                        Throw New ApplicationException("No sort")
                End Select
            Else
                ' Different SortOrder, so the lower value goes first. Example: SortOrder 1 against
                ' 2 gives True, so the row with 1 leads no matter what its statistic holds.
                If x.SortOrder < y.SortOrder Then
                    Return True
                End If

            End If
        Else 'This is the descending sort
            ' The descending block repeats the ascending one with > in place of <, so the larger
            ' value comes first. Any name added to one block needs a matching case in the other.
            If x.SortOrder = y.SortOrder Then
                Select Case mSortStat.Trim
                    Case "DisplayString"
                        Return CompareDisplayField(x, y)
                    Case "-1"
                        Return CompareDisplayField(x, y)
                    Case ""
                        Return CompareDisplayField(x, y)

                    ' The same aliases as in the ascending block. Names that sort later under >
                    ' come first.
                    Case "Player"
                        If x.SortablePlayerName > y.SortablePlayerName Then
                            Return True
                        End If
                    Case "PlayerName"
                        If x.SortablePlayerName > y.SortablePlayerName Then
                            Return True
                        End If
                    ' Latest game first. On the same date the opponent that sorts later leads.
                    Case "Game"
                        If x.GameDate = y.GameDate Then
                            If x.Opponent > y.Opponent Then
                                Return True
                            End If
                        Else
                            If x.GameDate > y.GameDate Then
                                Return True
                            End If
                        End If
                    Case "Season"
                        If x.Season > y.Season Then
                            Return True
                        End If
                    Case "Location"
                        If x.Location > y.Location Then
                            Return True
                        End If
                    Case "Opponent"
                        If x.Opponent > y.Opponent Then
                            Return True
                        End If

                    ' As above, each case orders by the StatView property of the same name, here
                    ' with >. Ties still give False.
                    Case "G"
                        If x.G > y.G Then
                            Return True
                        End If
                    Case "PA"
                        If x.PA > y.PA Then
                            Return True
                        End If
                    Case "BB"
                        If x.BB > y.BB Then
                            Return True
                        End If
                    Case "K"
                        If x.K > y.K Then
                            Return True
                        End If
                    Case "Singles"
                        If x.Singles > y.Singles Then
                            Return True
                        End If
                    Case "Doubles"
                        If x.Doubles > y.Doubles Then
                            Return True
                        End If
                    Case "Triples"
                        If x.Triples > y.Triples Then
                            Return True
                        End If
                    Case "HR"
                        If x.HR > y.HR Then
                            Return True
                        End If
                    Case "R"
                        If x.R > y.R Then
                            Return True
                        End If
                    Case "RBI"
                        If x.RBI > y.RBI Then
                            Return True
                        End If
                    Case "HBP"
                        If x.HBP > y.HBP Then
                            Return True
                        End If
                    Case "ROE"
                        If x.ROE > y.ROE Then
                            Return True
                        End If
                    Case "FC"
                        If x.FC > y.FC Then
                            Return True
                        End If
                    Case "SB"
                        If x.SB > y.SB Then
                            Return True
                        End If
                    Case "CS"
                        If x.CS > y.CS Then
                            Return True
                        End If
                    Case "LOB"
                        If x.LOB > y.LOB Then
                            Return True
                        End If
                    Case "SAC"
                        If x.SAC > y.SAC Then
                            Return True
                        End If

                    Case "AB"
                        If x.AB > y.AB Then
                            Return True
                        End If
                    Case "H"
                        If x.H > y.H Then
                            Return True
                        End If
                    Case "OB"
                        If x.OB > y.OB Then
                            Return True
                        End If
                    Case "AVG"
                        If x.AVG > y.AVG Then
                            Return True
                        End If
                    Case "OBP"
                        If x.OBP > y.OBP Then
                            Return True
                        End If
                    Case "SLG"
                        If x.SLG > y.SLG Then
                            Return True
                        End If
                    Case "SBP"
                        If x.SBP > y.SBP Then
                            Return True
                        End If
                    Case "TB"
                        If x.TB > y.TB Then
                            Return True
                        End If
                    Case "XB"
                        If x.XB > y.XB Then
                            Return True
                        End If
                    Case "OPS"
                        If x.OPS > y.OPS Then
                            Return True
                        End If
                    Case "GIDP"
                        If x.GIDP > y.GIDP Then
                            Return True
                        End If

                    Case "PApp"
                        If x.PApp > y.PApp Then
                            Return True
                        End If

                    ' PIPString and PIP are separate cases here but compare the same property,
                    ' matching the combined case in the ascending block.
                    Case "PIPString"
                        If x.PIP > y.PIP Then
                            Return True
                        End If
                    Case "PIP"
                        If x.PIP > y.PIP Then
                            Return True
                        End If
                    Case "PBF"
                        If x.PBF > y.PBF Then
                            Return True
                        End If
                    Case "PR"
                        If x.PR > y.PR Then
                            Return True
                        End If
                    Case "PER"
                        If x.PER > y.PER Then
                            Return True
                        End If
                    Case "PK"
                        If x.PK > y.PK Then
                            Return True
                        End If
                    Case "PBB"
                        If x.PBB > y.PBB Then
                            Return True
                        End If
                    Case "PSingles"
                        If x.PSingles > y.PSingles Then
                            Return True
                        End If
                    Case "PDoubles"
                        If x.PDoubles > y.PDoubles Then
                            Return True
                        End If
                    Case "PTriples"
                        If x.PTriples > y.PTriples Then
                            Return True
                        End If
                    Case "PHR"
                        If x.PHR > y.PHR Then
                            Return True
                        End If
                    Case "PFB"
                        If x.PFB > y.PFB Then
                            Return True
                        End If
                    Case "PGB"
                        If x.PGB > y.PGB Then
                            Return True
                        End If
                    Case "PHBP"
                        If x.PHBP > y.PHBP Then
                            Return True
                        End If
                    Case "PBalls"
                        If x.PBalls > y.PBalls Then
                            Return True
                        End If
                    Case "PStrikes"
                        If x.PStrikes > y.PStrikes Then
                            Return True
                        End If
                    Case "PWP"
                        If x.PWP > y.PWP Then
                            Return True
                        End If

                    Case "PWins"
                        If x.PWins > y.PWins Then
                            Return True
                        End If
                    Case "PLosses"
                        If x.PLosses > y.PLosses Then
                            Return True
                        End If
                    Case "PSaves"
                        If x.PSaves > y.PSaves Then
                            Return True
                        End If
                    Case "PCG"
                        If x.PCG > y.PCG Then
                            Return True
                        End If
                    Case "PERA"
                        If x.PERA > y.PERA Then
                            Return True
                        End If
                    Case "PBS"
                        If x.PBS > y.PBS Then
                            Return True
                        End If
                    Case "PGFRatio"
                        If x.PGFRatio > y.PGFRatio Then
                            Return True
                        End If

                    Case "PHold"
                        If x.PHold > y.PHold Then
                            Return True
                        End If
                    Case "PWHIP"
                        If x.PWHIP > y.PWHIP Then
                            Return True
                        End If
                    Case "PBalk"
                        If x.PBalk > y.PBalk Then
                            Return True
                        End If

                    ' FInnString and FInn are separate cases here but compare the same property,
                    ' matching the combined case in the ascending block.
                    Case "FInnString"
                        If x.FInn > y.FInn Then
                            Return True
                        End If
                    Case "FInn"
                        If x.FInn > y.FInn Then
                            Return True
                        End If
                    Case "FTC"
                        If x.FTC > y.FTC Then
                            Return True
                        End If
                    Case "FPO"
                        If x.FPO > y.FPO Then
                            Return True
                        End If
                    Case "FA"
                        If x.FA > y.FA Then
                            Return True
                        End If
                    Case "FDP"
                        If x.FDP > y.FDP Then
                            Return True
                        End If
                    Case "FE"
                        If x.FE > y.FE Then
                            Return True
                        End If

                    Case "FSB"
                        If x.FSB > y.FSB Then
                            Return True
                        End If
                    Case "FCS"
                        If x.FCS > y.FCS Then
                            Return True
                        End If
                    Case "FPB"
                        If x.FPB > y.FPB Then
                            Return True
                        End If
                    Case "FLDP"
                        If x.FLDP > y.FLDP Then
                            Return True
                        End If
                    Case "FRange"
                        If x.FRange > y.FRange Then
                            Return True
                        End If

                    ' The exception for an unknown name fires only when two rows share a
                    ' SortOrder. A list whose rows all have distinct SortOrder values therefore
                    ' sorts without error even with an unmatched name.
                    Case Else
                        Throw New ApplicationException("No sort")
                End Select
            Else
                ' This stays <, not >, so SortOrder remains ascending under a descending sort and
                ' only the order within one SortOrder group reverses. Example: SortOrder 1 and 2
                ' put the row with 1 first in both directions.
                If x.SortOrder < y.SortOrder Then
                    Return True
                End If

            End If
        End If

    End Function


End Class
