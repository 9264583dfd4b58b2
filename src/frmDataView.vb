' Shows one kind of stored record as a list in a grid and swaps in an editor control to add or
' change a record, with the kind chosen by a DataViews value. The constructor or the DataView
' property stores that value, and Load runs Setup. Setup builds the matching DataViewer and
' AppObjects collection, loads the collection, moves the viewer's grid into MainPanel and binds it
' to the collection's Items. The buttons switch between MainPanel and EditPanel, and Save writes
' through the viewer and reloads the list. Closing relies on ChildFormManager having been
' assigned, because FormClosing calls it without a check.
Imports ComponentFactory.Krypton.Toolkit

Public Class frmDataView
    Implements IChildForm

    ''' <summary>
    ''' Stores the record kind before InitializeComponent; nothing uses it until Setup runs on Load.
    ''' </summary>
    Public Sub New(ByVal DV As DataViews)
        mDataView = DV
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Leaves mDataView at the enum's default, so the DataView property should be set before the
    ''' form loads, since Setup reads it then.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private mDataView As DataViews
    ''' <summary>
    ''' Setup replaces this on Load with a new viewer for the current kind, so a value assigned
    ''' earlier is discarded.
    ''' </summary>
    Public Property DataViewControl() As DataViewer
        Get
            Return mDataViewControl
        End Get
        Set(ByVal value As DataViewer)
            mDataViewControl = value
        End Set
    End Property
    Private mDataViewControl As DataViewer

    Public Property DataView() As DataViews
        Get
            Return mDataView
        End Get
        Set(ByVal value As DataViews)
            mDataView = value
        End Set
    End Property

    ''' <summary>
    ''' Collection for the current kind; its Items list is the grid's data source and is reloaded
    ''' after each delete and save.
    ''' </summary>
    Private mAppObjects As AppObjects
    Private mChildFormManager As ChildFormManager

    Private Sub frmDataView_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Unregisters this form so the manager no longer lists it once it closes.
        mChildFormManager.RemoveFormFromList(Me)
    End Sub

    Private Sub frmDataView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Setup()
    End Sub

    ''' <summary>
    ''' Each case pairs a viewer with its matching collection type and window title; the rest of the
    ''' form treats them only through the DataViewer and AppObjects types.
    ''' </summary>
    Private Sub Setup()
        Select Case mDataView
            Case DataViews.CoachDataView
                mDataViewControl = New CoachDataView
                mAppObjects = New Coaches(DBConnection)
                Me.Text = "Coach List"
            Case DataViews.FieldDataView
                mDataViewControl = New FieldDataView
                mAppObjects = New Fields(DBConnection)
                Me.Text = "Field List"
            Case DataViews.GameDataView
                mDataViewControl = New GameDataView
                mAppObjects = New Games(DBConnection)
                Me.Text = "Game List"
            Case DataViews.GameTypeDataView
                mDataViewControl = New GameTypeDataView
                mAppObjects = New GameTypes(DBConnection)
                Me.Text = "Game Type List"
            Case DataViews.OpponentDataView
                mDataViewControl = New OpponentDataView
                mAppObjects = New Opponents(DBConnection)
                Me.Text = "Opponent List"
            Case DataViews.PlayerDataView
                mDataViewControl = New PlayerDataView
                mAppObjects = New Players(DBConnection)
                Me.Text = "Player List"
            Case DataViews.PracticeDataView
                mDataViewControl = New PracticeDataView
                mAppObjects = New Practices(DBConnection)
                Me.Text = "Practice List"
        End Select
        'we need to hook up the data viewers database connection before we load it with data
        mDataViewControl.DBConn = DBConnection

        ' The viewer sits in EditPanel while its grid is moved into MainPanel below, so list and
        ' editor are swapped just by toggling panel visibility.
        EditPanel.Controls.Add(mDataViewControl)

        ' Loads records before the grid is bound, so Items holds data when it becomes the data
        ' source.
        mAppObjects.GetObjects()
        MainPanel.Dock = DockStyle.Fill
        EditPanel.Dock = DockStyle.Fill
        ' Adding the viewer's own grid to MainPanel moves it out of the viewer, because a WinForms
        ' control has only one parent.
        DG = mDataViewControl.DataGrid
        MainPanel.Controls.Add(DG)
        DG.Dock = DockStyle.Fill
        DG.BringToFront()

        DG.DataSource = mAppObjects.Items
    End Sub

    ''' <summary>
    ''' Declared WithEvents so the double-click handler follows whichever grid Setup assigns.
    ''' </summary>
    Private WithEvents DG As KryptonDataGridView
    Private Sub DG_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        ' A row index of -1 is the column header row, so header double-clicks are ignored.
        If e.RowIndex >= 0 Then
            'if the user is not on the header row then edit the selected object
            mDataViewControl.AppObject = DG.CurrentRow.DataBoundItem

            ' AppObject must be assigned before ShowViewer so the viewer shows the chosen record.
            Me.mDataViewControl.ShowViewer()
            Me.mDataViewControl.FocusOnFirstItem()
            With mDataViewControl
                ' Hides the list and shows the editor, the same swap used by Add and Edit.
                MainPanel.Visible = False
                EditPanel.Visible = True
                CType(mDataViewControl, UserControl).Visible = True
            End With
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' CurrentRow is Nothing when the grid has no rows, which ends the delete with no action.
        If Not DG.CurrentRow Is Nothing AndAlso DG.CurrentRow.Index >= 0 Then
            ' An empty warning string skips the confirmation and deletes at once.
            If Not mAppObjects.DeleteWarningString = "" Then
                Dim YesNoResponse As MsgBoxResult = MsgBox(mAppObjects.DeleteWarningString, MsgBoxStyle.Information Or MsgBoxStyle.YesNo)
                If YesNoResponse = MsgBoxResult.No Then
                    Return
                End If
            End If
            Dim AO As AppObject

            AO = DG.CurrentRow.DataBoundItem

            ' Unbinds the grid before the delete and reload, then binds it to the freshly loaded
            ' Items list.
            DG.DataSource = Nothing
            mAppObjects.DeleteObject(AO.ID)
            mAppObjects.GetObjects()
            DG.DataSource = mAppObjects.Items
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim AO As AppObject
        Select Case mDataView
            Case DataViews.CoachDataView
                AO = New Coach(DBConnection)
                CType(AO, Coach).NewCoach()
            Case DataViews.FieldDataView
                AO = New Field(DBConnection)
                CType(AO, Field).NewField()
            Case DataViews.GameDataView
                ' Trial limit: with LicenseNumber 0 and four or more games already loaded, the add
                ' is refused; for example, 3 games allow a fifth... no, 3 games allow a fourth,
                ' and 4 games show the message and exit.
                If Not mAppObjects Is Nothing AndAlso Not mAppObjects.Items Is Nothing AndAlso mAppObjects.Items.Count >= 4 AndAlso mAppSettings.LicenseNumber = 0 Then
                    MsgBox("This copy of Stat Manager is unregistered!  You can only have 4 games during the free trial.  Please go to File>Register for registration information.", MsgBoxStyle.Information)
                    Exit Sub
                End If
                AO = New Game(DBConnection)
                CType(AO, Game).NewGame()
            Case DataViews.GameTypeDataView
                AO = New GameType(DBConnection)
                CType(AO, GameType).NewGameType()
            Case DataViews.OpponentDataView
                AO = New Opponent(DBConnection)
                CType(AO, Opponent).NewOpponent()
            Case DataViews.PlayerDataView
                AO = New Player(DBConnection)
                CType(AO, Player).NewPlayer()
            Case DataViews.PracticeDataView
                AO = New Practice(DBConnection)
                CType(AO, Practice).NewPractice()
        End Select

        ' The new object is only handed to the viewer; it reaches the grid after Save writes it
        ' and reloads the collection.
        mDataViewControl.AppObject = AO
        Me.mDataViewControl.ShowViewer()
        Me.mDataViewControl.FocusOnFirstItem()
        With Me.mDataViewControl
            MainPanel.Visible = False
            EditPanel.Visible = True
            CType(mDataViewControl, UserControl).Visible = True
        End With
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If Not DG.CurrentRow Is Nothing AndAlso DG.CurrentRow.Index >= 0 Then
            'if the user is not on the header row then edit the selected object
            mDataViewControl.AppObject = DG.CurrentRow.DataBoundItem

            Me.mDataViewControl.ShowViewer()
            Me.mDataViewControl.FocusOnFirstItem()
            With Me.mDataViewControl
                MainPanel.Visible = False
                EditPanel.Visible = True
                CType(mDataViewControl, UserControl).Visible = True
            End With
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Writes the viewer's record, then reloads and rebinds so the grid shows the change or the
        ' new row.
        Me.mDataViewControl.UpdateViewer()
        mAppObjects.GetObjects()
        DG.DataSource = mAppObjects.Items
        EditPanel.Visible = False
        MainPanel.Visible = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Just hides the editor; no reload is done, so the grid keeps its current data source.
        EditPanel.Visible = False
        MainPanel.Visible = True
    End Sub
    Private Sub ReportMenuStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Returning False tells the child form manager that only one instance of this form is wanted.
    ''' </summary>
    Public ReadOnly Property AllowMultiple() As Boolean Implements StatManager.IChildForm.AllowMultiple
        Get
            Return False
        End Get
    End Property

    Public Property ChildFormManager() As StatManager.ChildFormManager Implements StatManager.IChildForm.ChildFormManager
        Get
            Return mChildFormManager
        End Get
        Set(ByVal value As StatManager.ChildFormManager)
            mChildFormManager = value
        End Set
    End Property

    Public ReadOnly Property DisplayName() As String Implements StatManager.IChildForm.DisplayName
        Get
            Return Me.Text
        End Get
    End Property

    Public ReadOnly Property MutipleFormNameExists(ByVal formName As String) As Boolean Implements IChildForm.MutipleFormNameExists
        Get
            ' Compares the given name with mDataView through VB's implicit conversion between
            ' String and the enum.
            If formName = mDataView Then
                Return True
            End If
            Return False
        End Get
    End Property

    Public ReadOnly Property MultipleFormName() As String Implements StatManager.IChildForm.MultipleFormName
        Get
            ' The enum value is converted implicitly to String to serve as this form's name for
            ' the manager.
            Return mDataView
        End Get
    End Property

    Public ReadOnly Property ToolStrip() As System.Windows.Forms.ToolStrip Implements StatManager.IChildForm.ToolStrip
        Get
            ' Returns Nothing, so this form supplies no tool strip of its own.
            Return Nothing
        End Get
    End Property
End Class
