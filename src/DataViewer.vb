' Declares the shared contract for grid-based data views that share an AppObject and a VistaDB
' connection, plus identifiers for each view kind.
Imports VistaDB.Provider
Imports ComponentFactory.Krypton.Toolkit

Public Interface DataViewer

    Property AppObject() As AppObject
    Property DBConn() As VistaDBConnection
    ReadOnly Property DataGrid() As KryptonDataGridView

    Sub ShowViewer()
    Sub UpdateViewer()
    Sub DeleteViewer()
    Sub FocusOnFirstItem()

End Interface

''' <summary>
''' Values start at 1, so a zero DataViews value matches no named view.
''' </summary>
Public Enum DataViews
    CoachDataView = 1
    FieldDataView = 2
    GameDataView = 3
    GameTypeDataView = 4
    OpponentDataView = 5
    PlayerDataView = 6
    PracticeDataView = 7
    DrillDataView = 8
End Enum
