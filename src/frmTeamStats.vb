' Shows batting, pitching and fielding statistics for a team in three grids that share one data
' source, driven by a filter control. On load, the form hands the filter its database connection,
' shows the batting panel and runs the first query. Each later FilterChanged event repeats that
' query through RefreshData, which builds a new StatViewCollection and binds it to all three
' grids. The toggle buttons only switch which panel is visible, so changing tabs never queries
' again. Through IChildForm the form exposes itself to a ChildFormManager and takes itself off
' that manager's list when it closes.
Imports VistaDB
Imports VistaDB.Engine
Imports VistaDB.Provider

Partial Public Class frmTeamStats
    Inherits System.Windows.Forms.Form
    Implements IChildForm

    ''' <summary>
    ''' Column objects for the three grids. BattingNameCol and FieldingNameCol are among them, and
    ''' RefreshData gives those columns a new header and binding each time it runs.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PBSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PBalkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HLDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PGFRatioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PWHIPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FieldingNameCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FPB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FSB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FCS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FRangeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BattingNameCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ABDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SinglesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DoublesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TriplesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RBIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HBPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SACDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GIDP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AVGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OBPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SBPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OPSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Rebuilt on every refresh and bound to all three grids at once, so the grids always show the
    ''' same query result.
    ''' </summary>
    Private mStats As StatViewCollection
    ''' <summary>
    ''' Set from outside through the ChildFormManager property and read only when the form closes.
    ''' </summary>
    Private mChildFormManager As ChildFormManager

    ''' <summary>
    ''' Takes the form off the manager's list as it closes. This needs ChildFormManager to have been
    ''' assigned before the close.
    ''' </summary>
    Private Sub frmTeamStats_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.mChildFormManager.RemoveFormFromList(Me)
    End Sub

    ''' <summary>
    ''' The steps run in order. The filter gets DBConnection before it is shown. ShowNulls is set
    ''' before RefreshData, so the first GetStats call already sees it. The batting panel is the one
    ''' visible at startup.
    ''' </summary>
    Private Sub frmTeamStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Filter1.DBConn = DBConnection

        Filter1.ShowFilter()
        ShowDataGridPanel(btnBatting)
        Filter1.StatViewFilter.ShowNulls = True

        RefreshData()
    End Sub

    ''' <summary>
    ''' Runs one query for all three views. It creates a fresh StatViewCollection on DBConnection,
    ''' turns on the total row before GetStats runs, and fetches with the filter's current settings.
    ''' </summary>
    Private Sub RefreshData()
        mStats = Nothing

        mStats = New StatViewCollection(DBConnection)
        mStats.ShowTotalRow = True
        mStats.GetStats(Filter1.StatViewFilter)

        ' The group-by text becomes the header of the first column in every grid. For example,
        ' whatever the filter reports for its grouping is the caption above the names in the
        ' batting, pitching and fielding grids alike.
        Dim grpByStr As String = Filter1.StatViewFilter.GetStatViewFilterGroupByString()

        BattingNameCol.HeaderText = grpByStr
        ' Each name column reads the DisplayString property of the items in the collection. The
        ' binding is set again here along with the header, each time the data is refreshed.
        BattingNameCol.DataPropertyName = "DisplayString"
        PitchingNameCol.HeaderText = grpByStr
        PitchingNameCol.DataPropertyName = "DisplayString"
        FieldingNameCol.HeaderText = grpByStr
        FieldingNameCol.DataPropertyName = "DisplayString"

        ' Assigning the same collection to all three grids swaps in the new result everywhere,
        ' which replaces the collection that was bound before.
        BattingGridView.DataSource = mStats
        PitchingGridView.DataSource = mStats
        FieldingGridView.DataSource = mStats
    End Sub


    ''' <summary>
    ''' Any filter change throws away the current collection and queries again with the new filter
    ''' settings.
    ''' </summary>
    Private Sub Filter1_FilterChanged() Handles Filter1.FilterChanged
        RefreshData()
    End Sub

    Private Sub Filter1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Filter1.Load

    End Sub

    Private Sub BattingGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub BattingGridView_ColumnHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)

    End Sub

    Private Sub BattingGridView_ColumnSortModeChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewColumnEventArgs)

    End Sub

    Private Sub BattingGridView_SortCompare(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs)

    End Sub

    Private Sub btnBatting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBatting.Click
        ShowDataGridPanel(btnBatting)
    End Sub

    ''' <summary>
    ''' Gives exactly one panel Dock Fill, makes it visible and brings it to the front, then hides
    ''' the other two. For example, passing btnFielding shows the fielding panel and hides the
    ''' pitching and batting panels. A button that matches none of the three branches leaves all
    ''' panels as they were. The check state of the Krypton buttons is not set here.
    ''' </summary>
    Private Sub ShowDataGridPanel(ByVal btn As ComponentFactory.Krypton.Toolkit.KryptonCheckButton)

        If btn Is btnBatting Then
            pnlBattingGridPanel.Dock = DockStyle.Fill
            pnlBattingGridPanel.Visible = True
            pnlBattingGridPanel.BringToFront()

            pnlPitchingGridPanel.Visible = False
            pnlFieldingGridPanel.Visible = False
        ElseIf btn Is btnFielding Then
            pnlFieldingGridPanel.Dock = DockStyle.Fill
            pnlFieldingGridPanel.Visible = True
            pnlFieldingGridPanel.BringToFront()

            pnlPitchingGridPanel.Visible = False
            pnlBattingGridPanel.Visible = False
        ElseIf btn Is btnPitching Then
            pnlPitchingGridPanel.Dock = DockStyle.Fill
            pnlPitchingGridPanel.Visible = True
            pnlPitchingGridPanel.BringToFront()

            pnlBattingGridPanel.Visible = False
            pnlFieldingGridPanel.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Switches to the pitching grid. The data was already loaded by RefreshData, so nothing is
    ''' queried.
    ''' </summary>
    Private Sub btnPitching_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPitching.Click
        ShowDataGridPanel(btnPitching)
    End Sub

    ''' <summary>
    ''' Switches to the fielding grid, which is bound to the same collection as the other two grids.
    ''' </summary>
    Private Sub btnFielding_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFielding.Click
        ShowDataGridPanel(btnFielding)
    End Sub

#Region "IChildForm Implementation"
    ''' <summary>
    ''' A constant False returned to IChildForm. Nothing in this form reads the value.
    ''' </summary>
    Public ReadOnly Property AllowMultiple() As Boolean Implements IChildForm.AllowMultiple
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Holds the manager that the closing handler later uses to take this form off its list.
    ''' </summary>
    Public Property ChildFormManager() As ChildFormManager Implements IChildForm.ChildFormManager
        Get
            Return Me.mChildFormManager
        End Get
        Set(ByVal value As ChildFormManager)
            Me.mChildFormManager = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the window caption, so the name reported through IChildForm follows any change to
    ''' Text.
    ''' </summary>
    Public ReadOnly Property DisplayName() As String Implements IChildForm.DisplayName
        Get
            Return Me.Text
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing, so this form supplies no tool strip through IChildForm.
    ''' </summary>
    Public ReadOnly Property ToolStrip() As System.Windows.Forms.ToolStrip Implements IChildForm.ToolStrip
        Get
            Return Nothing
        End Get
    End Property
#End Region

End Class
