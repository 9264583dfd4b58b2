Partial Class frmTeamStats
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Filter1 = New StatManager.Filter
        Me.pnlCheckBoxPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.btnBatting = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnPitching = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnFielding = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonCheckSet1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.pnlGridHolderPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.pnlBattingGridPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.pnlPitchingGridPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.pnlFieldingGridPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.BattingGridView = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView
        Me.PitchingGridView = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView
        Me.FieldingGridView = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView
        Me.BattingNameCol = NewStatColumn("DisplayString", "")
        Me.GDataGridViewTextBoxColumn = NewStatColumn("G")
        Me.PADataGridViewTextBoxColumn = NewStatColumn("PA")
        Me.ABDataGridViewTextBoxColumn = NewStatColumn("AB")
        Me.BBDataGridViewTextBoxColumn = NewStatColumn("BB")
        Me.KDataGridViewTextBoxColumn = NewStatColumn("K")
        Me.HDataGridViewTextBoxColumn = NewStatColumn("H")
        Me.SinglesDataGridViewTextBoxColumn = NewStatColumn("Singles", "1B")
        Me.DoublesDataGridViewTextBoxColumn = NewStatColumn("Doubles", "2B")
        Me.TriplesDataGridViewTextBoxColumn = NewStatColumn("Triples", "3B")
        Me.HRDataGridViewTextBoxColumn = NewStatColumn("HR")
        Me.RDataGridViewTextBoxColumn = NewStatColumn("R")
        Me.RBIDataGridViewTextBoxColumn = NewStatColumn("RBI")
        Me.FCDataGridViewTextBoxColumn = NewStatColumn("FC")
        Me.ROEDataGridViewTextBoxColumn = NewStatColumn("ROE")
        Me.HBPDataGridViewTextBoxColumn = NewStatColumn("HBP")
        Me.SACDataGridViewTextBoxColumn = NewStatColumn("SAC")
        Me.GIDP = NewStatColumn("GIDP")
        Me.OBDataGridViewTextBoxColumn = NewStatColumn("OB")
        Me.TBDataGridViewTextBoxColumn = NewStatColumn("TB")
        Me.XBDataGridViewTextBoxColumn = NewStatColumn("XB")
        Me.SBDataGridViewTextBoxColumn = NewStatColumn("SB")
        Me.CSDataGridViewTextBoxColumn = NewStatColumn("CS")
        Me.LOBDataGridViewTextBoxColumn = NewStatColumn("LOB")
        Me.AVGDataGridViewTextBoxColumn = NewStatColumn("AVG", "AVG", "#.000")
        Me.SLGDataGridViewTextBoxColumn = NewStatColumn("SLG", "SLG", "#.000")
        Me.OBPDataGridViewTextBoxColumn = NewStatColumn("OBP", "OBP", "#.000")
        Me.SBPDataGridViewTextBoxColumn = NewStatColumn("SBP", "SBP", "#.000")
        Me.OPSDataGridViewTextBoxColumn = NewStatColumn("OPS", "OPS", "#.000")
        Me.PitchingNameCol = NewStatColumn("DisplayString", "")
        Me.PAppDataGridViewTextBoxColumn = NewStatColumn("PApp", "App")
        Me.PIPStringDataGridViewTextBoxColumn = NewStatColumn("PIPString", "IP")
        Me.PBFDataGridViewTextBoxColumn = NewStatColumn("PBF", "BF")
        Me.PRDataGridViewTextBoxColumn = NewStatColumn("PR", "R")
        Me.PERDataGridViewTextBoxColumn = NewStatColumn("PER", "ER")
        Me.PKDataGridViewTextBoxColumn = NewStatColumn("PK", "K")
        Me.PBBDataGridViewTextBoxColumn = NewStatColumn("PBB", "BB")
        Me.PSinglesDataGridViewTextBoxColumn = NewStatColumn("PSingles", "1B")
        Me.PDoublesDataGridViewTextBoxColumn = NewStatColumn("PDoubles", "2B")
        Me.PTriplesDataGridViewTextBoxColumn = NewStatColumn("PTriples", "3B")
        Me.PHRDataGridViewTextBoxColumn = NewStatColumn("PHR", "HR")
        Me.PFBDataGridViewTextBoxColumn = NewStatColumn("PFB", "FB")
        Me.PGBDataGridViewTextBoxColumn = NewStatColumn("PGB", "GB")
        Me.PHBPDataGridViewTextBoxColumn = NewStatColumn("PHBP", "HBP")
        Me.PBallsDataGridViewTextBoxColumn = NewStatColumn("PBalls", "Balls")
        Me.PStrikesDataGridViewTextBoxColumn = NewStatColumn("PStrikes", "Strikes")
        Me.PWPDataGridViewTextBoxColumn = NewStatColumn("PWP", "WP")
        Me.PWinsDataGridViewTextBoxColumn = NewStatColumn("PWins", "W")
        Me.PLossesDataGridViewTextBoxColumn = NewStatColumn("PLosses", "L")
        Me.PSavesDataGridViewTextBoxColumn = NewStatColumn("PSaves", "S")
        Me.PCGDataGridViewTextBoxColumn = NewStatColumn("PCG", "CG")
        Me.PERADataGridViewTextBoxColumn = NewStatColumn("PERA", "ERA", "0.00")
        Me.PBSDataGridViewTextBoxColumn = NewStatColumn("PBS", "BS")
        Me.HLDDataGridViewTextBoxColumn = NewStatColumn("PHold", "HLD")
        Me.PGFRatioDataGridViewTextBoxColumn = NewStatColumn("PGFRatio", "G/F", "0.00")
        Me.PWHIPDataGridViewTextBoxColumn = NewStatColumn("PWHIP", "WHIP", "0.00")
        Me.PBalkDataGridViewTextBoxColumn = NewStatColumn("PBalk", "BK")
        Me.FieldingNameCol = NewStatColumn("DisplayString", "")
        Me.G = NewStatColumn("G")
        Me.FInnStringDataGridViewTextBoxColumn = NewStatColumn("FInnString", "Inn")
        Me.FTCDataGridViewTextBoxColumn = NewStatColumn("FTC", "TC")
        Me.FPODataGridViewTextBoxColumn = NewStatColumn("FPO", "PO")
        Me.FADataGridViewTextBoxColumn = NewStatColumn("FA", "A")
        Me.FDPDataGridViewTextBoxColumn = NewStatColumn("FDP", "DP")
        Me.FEDataGridViewTextBoxColumn = NewStatColumn("FE", "E")
        Me.FPBDataGridViewTextBoxColumn = NewStatColumn("FPB", "PB")
        Me.FSBDataGridViewTextBoxColumn = NewStatColumn("FSB", "SB")
        Me.FCSDataGridViewTextBoxColumn = NewStatColumn("FCS", "CS")
        Me.FLDPDataGridViewTextBoxColumn = NewStatColumn("FLDP", "FLDP", "#.000")
        Me.FRangeDataGridViewTextBoxColumn = NewStatColumn("FRange", "Range", "0.00")
        Me.BattingNameCol.Width = 160
        Me.PitchingNameCol.Width = 160
        Me.FieldingNameCol.Width = 160
        Me.SuspendLayout()
        '
        'Filter1
        '
        Me.Filter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Filter1.Name = "Filter1"
        Me.Filter1.ShowDate = True
        Me.Filter1.ShowGame = True
        Me.Filter1.ShowGroupBy = True
        Me.Filter1.ShowLocation = True
        Me.Filter1.ShowOpponent = True
        Me.Filter1.ShowPlayer = True
        Me.Filter1.ShowRefreshButton = True
        Me.Filter1.ShowSeason = True
        Me.Filter1.ShowSortBy = True
        Me.Filter1.Size = New System.Drawing.Size(560, 165)
        Me.Filter1.SortyByType = StatManager.Filter.SortType.SortByHitting
        '
        'pnlCheckBoxPanel
        '
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnBatting)
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnPitching)
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnFielding)
        Me.pnlCheckBoxPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCheckBoxPanel.Name = "pnlCheckBoxPanel"
        Me.pnlCheckBoxPanel.Size = New System.Drawing.Size(560, 31)
        Me.btnBatting.Location = New System.Drawing.Point(3, 3)
        Me.btnBatting.Name = "btnBatting"
        Me.btnBatting.Size = New System.Drawing.Size(90, 25)
        Me.btnBatting.Values.Text = "Batting"
        Me.btnPitching.Location = New System.Drawing.Point(96, 3)
        Me.btnPitching.Name = "btnPitching"
        Me.btnPitching.Size = New System.Drawing.Size(90, 25)
        Me.btnPitching.Values.Text = "Pitching"
        Me.btnFielding.Location = New System.Drawing.Point(189, 3)
        Me.btnFielding.Name = "btnFielding"
        Me.btnFielding.Size = New System.Drawing.Size(90, 25)
        Me.btnFielding.Values.Text = "Fielding"
        '
        'KryptonCheckSet1
        '
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnBatting)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnPitching)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnFielding)
        Me.KryptonCheckSet1.CheckedButton = Me.btnBatting
        '
        'pnlGridHolderPanel
        '
        Me.pnlGridHolderPanel.Controls.Add(Me.pnlBattingGridPanel)
        Me.pnlGridHolderPanel.Controls.Add(Me.pnlPitchingGridPanel)
        Me.pnlGridHolderPanel.Controls.Add(Me.pnlFieldingGridPanel)
        Me.pnlGridHolderPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlGridHolderPanel.Name = "pnlGridHolderPanel"
        Me.pnlBattingGridPanel.Controls.Add(Me.BattingGridView)
        Me.pnlBattingGridPanel.Name = "pnlBattingGridPanel"
        Me.pnlPitchingGridPanel.Controls.Add(Me.PitchingGridView)
        Me.pnlPitchingGridPanel.Name = "pnlPitchingGridPanel"
        Me.pnlFieldingGridPanel.Controls.Add(Me.FieldingGridView)
        Me.pnlFieldingGridPanel.Name = "pnlFieldingGridPanel"
        '
        'BattingGridView
        '
        Me.BattingGridView.AutoGenerateColumns = False
        Me.BattingGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BattingNameCol, Me.GDataGridViewTextBoxColumn, _
            Me.PADataGridViewTextBoxColumn, Me.ABDataGridViewTextBoxColumn, Me.BBDataGridViewTextBoxColumn, Me.KDataGridViewTextBoxColumn, _
            Me.HDataGridViewTextBoxColumn, Me.SinglesDataGridViewTextBoxColumn, Me.DoublesDataGridViewTextBoxColumn, Me.TriplesDataGridViewTextBoxColumn, _
            Me.HRDataGridViewTextBoxColumn, Me.RDataGridViewTextBoxColumn, Me.RBIDataGridViewTextBoxColumn, Me.FCDataGridViewTextBoxColumn, _
            Me.ROEDataGridViewTextBoxColumn, Me.HBPDataGridViewTextBoxColumn, Me.SACDataGridViewTextBoxColumn, Me.GIDP, Me.OBDataGridViewTextBoxColumn, _
            Me.TBDataGridViewTextBoxColumn, Me.XBDataGridViewTextBoxColumn, Me.SBDataGridViewTextBoxColumn, Me.CSDataGridViewTextBoxColumn, _
            Me.LOBDataGridViewTextBoxColumn, Me.AVGDataGridViewTextBoxColumn, Me.SLGDataGridViewTextBoxColumn, Me.OBPDataGridViewTextBoxColumn, _
            Me.SBPDataGridViewTextBoxColumn, Me.OPSDataGridViewTextBoxColumn})
        Me.BattingGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BattingGridView.Name = "BattingGridView"
        Me.BattingGridView.ReadOnly = True
        Me.BattingGridView.RowHeadersVisible = False
        '
        'PitchingGridView
        '
        Me.PitchingGridView.AutoGenerateColumns = False
        Me.PitchingGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PitchingNameCol, Me.PAppDataGridViewTextBoxColumn, _
            Me.PIPStringDataGridViewTextBoxColumn, Me.PBFDataGridViewTextBoxColumn, Me.PRDataGridViewTextBoxColumn, Me.PERDataGridViewTextBoxColumn, _
            Me.PKDataGridViewTextBoxColumn, Me.PBBDataGridViewTextBoxColumn, Me.PSinglesDataGridViewTextBoxColumn, Me.PDoublesDataGridViewTextBoxColumn, _
            Me.PTriplesDataGridViewTextBoxColumn, Me.PHRDataGridViewTextBoxColumn, Me.PFBDataGridViewTextBoxColumn, Me.PGBDataGridViewTextBoxColumn, _
            Me.PHBPDataGridViewTextBoxColumn, Me.PBallsDataGridViewTextBoxColumn, Me.PStrikesDataGridViewTextBoxColumn, Me.PWPDataGridViewTextBoxColumn, _
            Me.PWinsDataGridViewTextBoxColumn, Me.PLossesDataGridViewTextBoxColumn, Me.PSavesDataGridViewTextBoxColumn, Me.PCGDataGridViewTextBoxColumn, _
            Me.PERADataGridViewTextBoxColumn, Me.PBSDataGridViewTextBoxColumn, Me.HLDDataGridViewTextBoxColumn, Me.PGFRatioDataGridViewTextBoxColumn, _
            Me.PWHIPDataGridViewTextBoxColumn, Me.PBalkDataGridViewTextBoxColumn})
        Me.PitchingGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PitchingGridView.Name = "PitchingGridView"
        Me.PitchingGridView.ReadOnly = True
        Me.PitchingGridView.RowHeadersVisible = False
        '
        'FieldingGridView
        '
        Me.FieldingGridView.AutoGenerateColumns = False
        Me.FieldingGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FieldingNameCol, Me.G, _
            Me.FInnStringDataGridViewTextBoxColumn, Me.FTCDataGridViewTextBoxColumn, Me.FPODataGridViewTextBoxColumn, Me.FADataGridViewTextBoxColumn, _
            Me.FDPDataGridViewTextBoxColumn, Me.FEDataGridViewTextBoxColumn, Me.FPBDataGridViewTextBoxColumn, Me.FSBDataGridViewTextBoxColumn, _
            Me.FCSDataGridViewTextBoxColumn, Me.FLDPDataGridViewTextBoxColumn, Me.FRangeDataGridViewTextBoxColumn})
        Me.FieldingGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FieldingGridView.Name = "FieldingGridView"
        Me.FieldingGridView.ReadOnly = True
        Me.FieldingGridView.RowHeadersVisible = False
        '
        'frmTeamStats
        '
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.pnlGridHolderPanel)
        Me.Controls.Add(Me.pnlCheckBoxPanel)
        Me.Controls.Add(Me.Filter1)
        Me.Icon = Global.StatManager.My.Resources.Resources.field
        Me.Name = "frmTeamStats"
        Me.Text = "Team Stats"
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' A read-only grid column showing the StatView property of that name, headed by the given
    ''' text or by the name.
    ''' </summary>
    Private Function NewStatColumn(ByVal propertyName As String, Optional ByVal headerText As String = Nothing, Optional ByVal format As String = "") As System.Windows.Forms.DataGridViewTextBoxColumn
        Dim col As New System.Windows.Forms.DataGridViewTextBoxColumn
        col.DataPropertyName = propertyName
        col.HeaderText = IIf(headerText Is Nothing, propertyName, headerText)
        col.DefaultCellStyle.Format = format
        col.ReadOnly = True
        col.Width = 45
        Return col
    End Function

    Friend WithEvents Filter1 As StatManager.Filter
    Friend WithEvents FCSDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FPBDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FSBDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents StatViewBindingSource As BindingSource
    Friend WithEvents KryptonCheckSet1 As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    Friend WithEvents pnlCheckBoxPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnBatting As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnFielding As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnPitching As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents pnlPitchingGridPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlFieldingGridPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlGridHolderPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlBattingGridPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents BattingGridView As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents ABDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents SortablePlayerNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents FInnStringDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PStrikesDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FInnOutsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents HRDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents PGBDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PlayerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TriplesDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents PIPDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PERDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents XBDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents RDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents TBDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents FADataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FCDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents KDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents HDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents PAppDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PBBDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RBIDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents PBFDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AVGDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OBPDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DoublesDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SACDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLGDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OBDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HBPDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FDPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PCGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PIPOutsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FPODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SinglesDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PSinglesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FInnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PitchingNameCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FieldingGridView As ComponentFactory.Krypton.Toolkit.KryptonDataGridView

End Class
