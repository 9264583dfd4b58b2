<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTeam = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLists = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGame = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuStats = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRegister = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTeamInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPlayers = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCoaches = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOpponents = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFields = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGames = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGameTypes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPractices = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGameStats = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGameLineup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTeamStats = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuQuickStats = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHitPlacement = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuTeam, Me.mnuLists, Me.mnuGame, Me.mnuStats})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRegister, Me.mnuExit})
        Me.mnuFile.Text = "&File"
        Me.mnuRegister.Text = "&Register..."
        Me.mnuExit.Text = "E&xit"
        Me.mnuTeam.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTeamInfo, Me.mnuOptions})
        Me.mnuTeam.Text = "&Team"
        Me.mnuTeamInfo.Text = "Team &Info"
        Me.mnuOptions.Text = "&Options..."
        Me.mnuLists.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPlayers, Me.mnuCoaches, Me.mnuOpponents, Me.mnuFields, Me.mnuGames, Me.mnuGameTypes, Me.mnuPractices})
        Me.mnuLists.Text = "&Lists"
        Me.mnuPlayers.Text = "&Players"
        Me.mnuPlayers.Tag = DataViews.PlayerDataView
        Me.mnuCoaches.Text = "&Coaches"
        Me.mnuCoaches.Tag = DataViews.CoachDataView
        Me.mnuOpponents.Text = "&Opponents"
        Me.mnuOpponents.Tag = DataViews.OpponentDataView
        Me.mnuFields.Text = "&Fields"
        Me.mnuFields.Tag = DataViews.FieldDataView
        Me.mnuGames.Text = "&Games"
        Me.mnuGames.Tag = DataViews.GameDataView
        Me.mnuGameTypes.Text = "Game &Types"
        Me.mnuGameTypes.Tag = DataViews.GameTypeDataView
        Me.mnuPractices.Text = "P&ractices"
        Me.mnuPractices.Tag = DataViews.PracticeDataView
        Me.mnuGame.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuGameStats, Me.mnuGameLineup})
        Me.mnuGame.Text = "&Games"
        Me.mnuGameStats.Text = "Game &Stats"
        Me.mnuGameLineup.Text = "Game &Lineup"
        Me.mnuStats.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTeamStats, Me.mnuQuickStats, Me.mnuHitPlacement})
        Me.mnuStats.Text = "&Stats"
        Me.mnuTeamStats.Text = "&Team Stats"
        Me.mnuQuickStats.Text = "&Quick Stats"
        Me.mnuHitPlacement.Text = "&Hit Placement"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "Baseball Stat Manager"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLists As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGame As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStats As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRegister As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeamInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPlayers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCoaches As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOpponents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFields As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGames As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGameTypes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPractices As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGameStats As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGameLineup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeamStats As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuQuickStats As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHitPlacement As System.Windows.Forms.ToolStripMenuItem
End Class
