' Edits one Game record through date pickers, combo boxes, a check box and a notes box, as one
' implementation of DataViewer. The caller assigns the Game through AppObject. ShowViewer then
' fills the opponent, season and field lists from CommonModule.DBConnection and copies the Game's
' values into the controls. UpdateViewer copies the control values back onto the same Game and
' calls its Update, while DeleteViewer calls its Delete. ShowViewer and UpdateViewer do nothing
' until a Game has been assigned.
Imports VistaDB.Provider

Public Class GameDataView
    Implements DataViewer

    Private mGame As Game
    Private mConn As VistaDBConnection

    ''' <summary>
    ''' Combo values are read from SelectedValue, which holds the ID column set as ValueMember in
    ''' ShowViewer, so ShowViewer must have bound the lists before this runs.
    ''' </summary>
    Public Sub UpdateViewer() Implements DataViewer.UpdateViewer
        If mGame IsNot Nothing Then
            With mGame
                .GameDate = dtpDate.Value
                .Time = dtpTime.Value
                .OpponentID = CInt(cmbOpponent.SelectedValue)
                .FieldID = CInt(cmbField.SelectedValue)
                .HomeTeam = chkHomeTeam.Checked
                .GameTypeID = CInt(cmbSeason.SelectedValue)
                .Notes = txtNotes.Text
                .Update()
            End With
        End If
    End Sub

    Public Sub DeleteViewer() Implements DataViewer.DeleteViewer
        mGame.Delete()
    End Sub

    Public Sub ShowViewer() Implements DataViewer.ShowViewer
        If mGame IsNot Nothing Then
            Dim allFields As Fields
            Dim allOpponents As New Opponents(CommonModule.DBConnection)

            allOpponents.GetObjects()
            ' DisplayMember and ValueMember are set before DataSource so the list shows names
            ' while SelectedValue carries the record IDs.
            cmbOpponent.DisplayMember = "TeamName"
            cmbOpponent.ValueMember = "ID"
            cmbOpponent.DataSource = allOpponents.Items

            Dim allSeasons As New GameTypes(CommonModule.DBConnection)
            allSeasons.GetObjects()
            cmbSeason.DisplayMember = "Type"
            cmbSeason.ValueMember = "ID"
            cmbSeason.DataSource = allSeasons.Items

            allFields = New Fields(CommonModule.DBConnection)
            allFields.GetObjects()

            cmbField.DisplayMember = "Name"
            cmbField.ValueMember = "ID"
            cmbField.DataSource = allFields.Items

            With mGame
                dtpDate.Value = .GameDate
                ' A blank stored time falls back to GameDate, so the time picker still gets a
                ' valid value; otherwise the stored text is converted to a date-time on
                ' assignment.
                If .Time.Trim = "" Then
                    dtpTime.Value = .GameDate
                Else
                    dtpTime.Value = .Time
                End If
                cmbOpponent.SelectedValue = .OpponentID
                cmbField.SelectedValue = .FieldID
                chkHomeTeam.Checked = .HomeTeam
                cmbSeason.SelectedValue = .GameTypeID
                txtNotes.Text = .Notes
            End With

        End If
    End Sub

    Public Property AppObject() As AppObject Implements DataViewer.AppObject
        Get
            Return mGame
        End Get
        Set(ByVal value As AppObject)
            ' Any AppObject that is not a Game fails this cast with an InvalidCastException.
            mGame = CType(value, Game)
        End Set
    End Property

    Public Property DBConn() As VistaDBConnection Implements DataViewer.DBConn
        Get
            Return mConn
        End Get
        Set(ByVal Value As VistaDBConnection)
            mConn = Value
        End Set
    End Property

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub GameDataView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Public ReadOnly Property DataGrid() As ComponentFactory.Krypton.Toolkit.KryptonDataGridView Implements DataViewer.DataGrid
        Get
            Return DG
        End Get
    End Property

    Private Sub KryptonPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KryptonPanel1.Paint

    End Sub
    Public Sub FocusOnFirstItem() Implements DataViewer.FocusOnFirstItem
        dtpDate.Focus()
    End Sub

    Private Sub txtNotes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNotes.TextChanged

    End Sub
End Class
