Imports Xunit

''' <summary>
''' The list window (frmDataView) with its viewers, driven through its buttons as a user would,
''' on a new team database of an unlicensed copy.
''' </summary>
Public Class DataViewTests

    ''' <summary>
    ''' The window gets a ChildFormManager over a plain Form that is never shown. The window itself
    ''' is shown because PerformClick only raises Click on a button that can be selected, which
    ''' needs it visible.
    ''' </summary>
    Private Function OpenList(ByVal kind As DataViews) As frmDataView
        Dim f As New frmDataView(kind)
        f.ChildFormManager = New ChildFormManager(New Form)
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Searches all nested controls and takes the first match by name; an unknown name throws,
    ''' since the found array is empty. The result is an Object that callers cast or assign.
    ''' </summary>
    Private Function Find(ByVal f As Control, ByVal name As String) As Object
        Return f.Controls.Find(name, True)(0)
    End Function

    Private Sub Click(ByVal f As Form, ByVal button As String)
        CType(Find(f, button), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Finds the column by the property it is bound to, not by its position, and returns the text
    ''' the grid shows in that row. It returns Nothing when no column is bound to the name.
    ''' </summary>
    Private Function Cell(ByVal f As Form, ByVal row As Integer, ByVal propertyName As String) As Object
        Dim dg As DataGridView = Find(f, "DG")
        For Each col As DataGridViewColumn In dg.Columns
            If col.DataPropertyName = propertyName Then Return dg.Rows(row).Cells(col.Index).FormattedValue
        Next
        Return Nothing
    End Function

    Private Sub SelectRow(ByVal f As Form, ByVal row As Integer)
        Dim dg As DataGridView = Find(f, "DG")
        ' Setting the current cell also makes that row current, and Edit and Delete act on it.
        dg.CurrentCell = dg.Rows(row).Cells(0)
    End Sub

    ''' <summary>
    ''' Runs the action and clicks the button with the given text on each message box it shows, as
    ''' the user would; returns how many boxes were shown. Mono shows a message box as a form of
    ''' type MessageBoxForm.
    ''' </summary>
    Friend Shared Function AnswerMessageBoxes(ByVal answer As String, ByVal action As Action) As Integer
        ' Timer here is the Windows Forms timer: its Tick runs on the UI thread, and a modal
        ' message box keeps pumping messages there, so ticks still fire while action waits inside
        ' the box.
        Dim count As Integer = 0
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' At most one box is answered per tick. Leaving right after the
                               ' click also ends the loop over OpenForms, which the closing box
                               ' changes. A box with no button of that text stays open, and action
                               ' then does not return.
                               For Each box As Form In Application.OpenForms
                                   If box.GetType().Name = "MessageBoxForm" Then
                                       For Each b As Control In box.Controls
                                           If TypeOf b Is Button AndAlso b.Text = answer Then
                                               count += 1
                                               CType(b, Button).PerformClick()
                                               Exit Sub
                                           End If
                                       Next
                                   End If
                               Next
                           End Sub
        t.Start()
        ' count is captured by the Tick handler, so increments made while action runs are in the
        ' value returned.
        action()
        ' Disposing stops the timer, so no box shown after this call is answered by it.
        t.Dispose()
        Return count
    End Function

    <Fact>
    Public Sub ListWindowAddsEditsAndDeletesRecords()
        NewTeamDatabase()
        Dim f As frmDataView = OpenList(DataViews.CoachDataView)
        ' Two coaches are saved, and a third add is cancelled, so only two rows remain.
        For Each name As String In {"Ann", "Bob"}
            Click(f, "btnAdd")
            CType(Find(f, "txtFirstName"), TextBox).Text = name
            Click(f, "btnSave")
        Next
        Click(f, "btnAdd")
        CType(Find(f, "txtFirstName"), TextBox).Text = "Cancelled"
        Click(f, "btnCancel")
        Assert.Equal(2, CType(Find(f, "DG"), DataGridView).Rows.Count)

        SelectRow(f, 1)
        Click(f, "btnEdit")
        Assert.Equal("Bob", CType(Find(f, "txtFirstName"), TextBox).Text)
        CType(Find(f, "txtLastName"), TextBox).Text = "Smith"
        Click(f, "btnSave")
        Assert.Equal("Smith", Cell(f, 1, "LastName"))

        SelectRow(f, 0)
        ' Answering No to the single confirmation box keeps both rows; answering Yes deletes the
        ' selected first row, Ann.
        Assert.Equal(1, AnswerMessageBoxes("No", Sub() Click(f, "btnDelete")))
        Assert.Equal(2, CType(Find(f, "DG"), DataGridView).Rows.Count)
        Assert.Equal(1, AnswerMessageBoxes("Yes", Sub() Click(f, "btnDelete")))
        f.Close()

        ' A new window reads the stored coaches again, so the deletion and the edit must have
        ' reached the database.
        f = OpenList(DataViews.CoachDataView)
        Assert.Equal(1, CType(Find(f, "DG"), DataGridView).Rows.Count)
        Assert.Equal("Bob", Cell(f, 0, "FirstName"))
        Assert.Equal("Smith", Cell(f, 0, "LastName"))
        f.Close()
    End Sub

    <Fact>
    Public Sub UnlicensedCopyIsRefusedAFifthGame()
        NewTeamDatabase()
        Dim f As frmDataView = OpenList(DataViews.GameDataView)
        ' Four empty games are saved. The fifth Add shows one box, answered OK, and the window
        ' stays on the last saved game with its edit panel visible.
        For i As Integer = 1 To 4
            Click(f, "btnAdd")
            Click(f, "btnSave")
        Next
        Dim lastSaved As AppObject = f.DataViewControl.AppObject
        Assert.Equal(1, AnswerMessageBoxes("OK", Sub() Click(f, "btnAdd")))
        Assert.Same(lastSaved, f.DataViewControl.AppObject)
        Assert.True(CType(Find(f, "MainPanel"), Control).Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub PlayerThrowsAndBatsAreStoredAsTheirCodes()
        NewTeamDatabase()
        Dim f As frmDataView = OpenList(DataViews.PlayerDataView)
        Click(f, "btnAdd")
        ' The combo index is the stored code: index 1 is saved as Throws 1 and shown as "Left",
        ' and index 3 as Bats 3, "Switch".
        CType(Find(f, "cmbThrows"), ComboBox).SelectedIndex = 1
        CType(Find(f, "cmbBats"), ComboBox).SelectedIndex = 3
        Click(f, "btnSave")
        Assert.Equal("Left", Cell(f, 0, "ThrowsString"))
        Assert.Equal("Switch", Cell(f, 0, "BatsString"))

        Dim players As New Players(DBConnection)
        players.GetObjects()
        ' Read through a new Players list, so these are the stored codes, not the form's values.
        Assert.Equal(1, CType(players.Items(0), Player).Throws)
        Assert.Equal(3, CType(players.Items(0), Player).Bats)

        Click(f, "btnEdit")
        Assert.Equal("Left", CType(Find(f, "cmbThrows"), ComboBox).Text)
        Assert.Equal("Switch", CType(Find(f, "cmbBats"), ComboBox).Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub GameTakesItsOpponentFieldAndGameTypeFromTheStoredLists()
        NewTeamDatabase()
        Dim o As New Opponent(DBConnection)
        o.NewOpponent()
        o.TeamName = "Tigers"
        o.Update()
        Dim fl As New Field(DBConnection)
        fl.NewField()
        fl.Name = "North Park"
        fl.Update()

        ' No game type is stored yet: its list is empty and the game is saved without one.
        Dim f As frmDataView = OpenList(DataViews.GameDataView)
        Click(f, "btnAdd")
        ' cmbSeason lists the stored game types; the choice made in it is checked below as
        ' GameTypeID.
        Assert.Equal(0, CType(Find(f, "cmbSeason"), ComboBox).Items.Count)
        CType(Find(f, "cmbOpponent"), ComboBox).SelectedIndex = 0
        CType(Find(f, "cmbField"), ComboBox).SelectedIndex = 0
        Click(f, "btnSave")
        Assert.Equal("Tigers", Cell(f, 0, "OpponentName"))
        Assert.Equal("North Park", Cell(f, 0, "LocationName"))

        Dim gt As New GameType(DBConnection)
        gt.NewGameType()
        gt.Type = "League"
        gt.Update()
        ' Edit fills the lists again, so the game type stored after the window opened is now
        ' cmbSeason's only item.
        Click(f, "btnEdit")
        Assert.Equal("Tigers", CType(Find(f, "cmbOpponent"), ComboBox).Text)
        Assert.Equal("North Park", CType(Find(f, "cmbField"), ComboBox).Text)
        CType(Find(f, "cmbSeason"), ComboBox).SelectedIndex = 0
        Click(f, "btnSave")
        f.Close()

        ' Each is the first record of its table, so every id is 1.
        Dim g As New Game(1, DBConnection)
        Assert.Equal(1, g.OpponentID)
        Assert.Equal(1, g.FieldID)
        Assert.Equal(1, g.GameTypeID)
    End Sub

    <Fact>
    Public Sub PracticeTimeIsStoredAndShownAgain()
        NewTeamDatabase()
        Dim f As frmDataView = OpenList(DataViews.PracticeDataView)
        Click(f, "btnAdd")
        ' 18.5 hours after midnight today is 18:30.
        Dim sixThirty As Date = Date.Today.AddHours(18.5)
        CType(Find(f, "dtpTime"), DateTimePicker).Value = sixThirty
        Click(f, "btnSave")
        ' The grid shows the time in the current culture's short time format, the same format used
        ' for the expected text.
        Assert.Equal(sixThirty.ToShortTimeString, Cell(f, 0, "PracticeTimeVal"))

        Click(f, "btnEdit")
        ' Only the time of day is compared; the date part of the picker's value is not checked.
        Assert.Equal(sixThirty.TimeOfDay, CType(Find(f, "dtpTime"), DateTimePicker).Value.TimeOfDay)
        f.Close()
    End Sub
End Class
