''' <summary>
''' Report data-source codes and output kinds, report or Excel; both enums start at zero.
''' </summary>
Public Enum ReportDataType
    DBQuery = 0
    AllStat = 1
    BattingStat = 2
    PitchingStat = 3
    FieldingStat = 4
    ScatterChart = 5
    GameLineup = 6
    OffensiveStat = 7
    DefensiveStat = 8
    SpecialTeamStat = 9
End Enum

Public Enum ReportType
    Report = 0
    Excel = 1
End Enum
