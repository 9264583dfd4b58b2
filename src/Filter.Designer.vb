<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Filter
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.pnlPlayer = New System.Windows.Forms.Panel
        Me.lblPlayer = New System.Windows.Forms.Label
        Me.cmbPlayer = New System.Windows.Forms.ComboBox
        Me.pnlGame = New System.Windows.Forms.Panel
        Me.lblGame = New System.Windows.Forms.Label
        Me.cmbGame = New System.Windows.Forms.ComboBox
        Me.pnlOpponent = New System.Windows.Forms.Panel
        Me.lblOpponent = New System.Windows.Forms.Label
        Me.cmbOpponent = New System.Windows.Forms.ComboBox
        Me.pnlSeason = New System.Windows.Forms.Panel
        Me.lblSeason = New System.Windows.Forms.Label
        Me.cmbSeason = New System.Windows.Forms.ComboBox
        Me.pnlLocation = New System.Windows.Forms.Panel
        Me.lblLocation = New System.Windows.Forms.Label
        Me.cmbLocation = New System.Windows.Forms.ComboBox
        Me.pnlGroupBy = New System.Windows.Forms.Panel
        Me.lblGroupBy = New System.Windows.Forms.Label
        Me.cmbGroupBy = New System.Windows.Forms.ComboBox
        Me.pnlSortBy = New System.Windows.Forms.Panel
        Me.lblSortBy = New System.Windows.Forms.Label
        Me.cmbSortBy = New System.Windows.Forms.ComboBox
        Me.chkDescending = New System.Windows.Forms.CheckBox
        Me.pnlBeginDate = New System.Windows.Forms.Panel
        Me.chkBeginDate = New System.Windows.Forms.CheckBox
        Me.dtpBeginDate = New System.Windows.Forms.DateTimePicker
        Me.pnlEndDate = New System.Windows.Forms.Panel
        Me.chkEndDate = New System.Windows.Forms.CheckBox
        Me.dtpEndDate = New System.Windows.Forms.DateTimePicker
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlPlayer)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlGame)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlOpponent)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlSeason)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlLocation)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlGroupBy)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlBeginDate)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlEndDate)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlSortBy)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnRefresh)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'pnlPlayer
        '
        Me.pnlPlayer.Controls.Add(Me.lblPlayer)
        Me.pnlPlayer.Controls.Add(Me.cmbPlayer)
        Me.pnlPlayer.Name = "pnlPlayer"
        Me.pnlPlayer.Size = New System.Drawing.Size(260, 24)
        Me.lblPlayer.Location = New System.Drawing.Point(0, 4)
        Me.lblPlayer.Size = New System.Drawing.Size(75, 16)
        Me.lblPlayer.Text = "Player:"
        Me.cmbPlayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPlayer.Location = New System.Drawing.Point(78, 0)
        Me.cmbPlayer.Name = "cmbPlayer"
        Me.cmbPlayer.Size = New System.Drawing.Size(180, 21)
        '
        'pnlGame
        '
        Me.pnlGame.Controls.Add(Me.lblGame)
        Me.pnlGame.Controls.Add(Me.cmbGame)
        Me.pnlGame.Name = "pnlGame"
        Me.pnlGame.Size = New System.Drawing.Size(260, 24)
        Me.lblGame.Location = New System.Drawing.Point(0, 4)
        Me.lblGame.Size = New System.Drawing.Size(75, 16)
        Me.lblGame.Text = "Game:"
        Me.cmbGame.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGame.Location = New System.Drawing.Point(78, 0)
        Me.cmbGame.Name = "cmbGame"
        Me.cmbGame.Size = New System.Drawing.Size(180, 21)
        '
        'pnlOpponent
        '
        Me.pnlOpponent.Controls.Add(Me.lblOpponent)
        Me.pnlOpponent.Controls.Add(Me.cmbOpponent)
        Me.pnlOpponent.Name = "pnlOpponent"
        Me.pnlOpponent.Size = New System.Drawing.Size(260, 24)
        Me.lblOpponent.Location = New System.Drawing.Point(0, 4)
        Me.lblOpponent.Size = New System.Drawing.Size(75, 16)
        Me.lblOpponent.Text = "Opponent:"
        Me.cmbOpponent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOpponent.Location = New System.Drawing.Point(78, 0)
        Me.cmbOpponent.Name = "cmbOpponent"
        Me.cmbOpponent.Size = New System.Drawing.Size(180, 21)
        '
        'pnlSeason
        '
        Me.pnlSeason.Controls.Add(Me.lblSeason)
        Me.pnlSeason.Controls.Add(Me.cmbSeason)
        Me.pnlSeason.Name = "pnlSeason"
        Me.pnlSeason.Size = New System.Drawing.Size(260, 24)
        Me.lblSeason.Location = New System.Drawing.Point(0, 4)
        Me.lblSeason.Size = New System.Drawing.Size(75, 16)
        Me.lblSeason.Text = "Season:"
        Me.cmbSeason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSeason.Location = New System.Drawing.Point(78, 0)
        Me.cmbSeason.Name = "cmbSeason"
        Me.cmbSeason.Size = New System.Drawing.Size(180, 21)
        '
        'pnlLocation
        '
        Me.pnlLocation.Controls.Add(Me.lblLocation)
        Me.pnlLocation.Controls.Add(Me.cmbLocation)
        Me.pnlLocation.Name = "pnlLocation"
        Me.pnlLocation.Size = New System.Drawing.Size(260, 24)
        Me.lblLocation.Location = New System.Drawing.Point(0, 4)
        Me.lblLocation.Size = New System.Drawing.Size(75, 16)
        Me.lblLocation.Text = "Location:"
        Me.cmbLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLocation.Location = New System.Drawing.Point(78, 0)
        Me.cmbLocation.Name = "cmbLocation"
        Me.cmbLocation.Size = New System.Drawing.Size(180, 21)
        '
        'pnlGroupBy
        '
        Me.pnlGroupBy.Controls.Add(Me.lblGroupBy)
        Me.pnlGroupBy.Controls.Add(Me.cmbGroupBy)
        Me.pnlGroupBy.Name = "pnlGroupBy"
        Me.pnlGroupBy.Size = New System.Drawing.Size(260, 24)
        Me.lblGroupBy.Location = New System.Drawing.Point(0, 4)
        Me.lblGroupBy.Size = New System.Drawing.Size(75, 16)
        Me.lblGroupBy.Text = "Group By:"
        Me.cmbGroupBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGroupBy.Location = New System.Drawing.Point(78, 0)
        Me.cmbGroupBy.Name = "cmbGroupBy"
        Me.cmbGroupBy.Size = New System.Drawing.Size(180, 21)
        '
        'pnlBeginDate
        '
        Me.pnlBeginDate.Controls.Add(Me.chkBeginDate)
        Me.pnlBeginDate.Controls.Add(Me.dtpBeginDate)
        Me.pnlBeginDate.Name = "pnlBeginDate"
        Me.pnlBeginDate.Size = New System.Drawing.Size(260, 24)
        Me.chkBeginDate.Location = New System.Drawing.Point(0, 2)
        Me.chkBeginDate.Name = "chkBeginDate"
        Me.chkBeginDate.Size = New System.Drawing.Size(75, 20)
        Me.chkBeginDate.Text = "From:"
        Me.dtpBeginDate.Enabled = False
        Me.dtpBeginDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpBeginDate.Location = New System.Drawing.Point(78, 0)
        Me.dtpBeginDate.Name = "dtpBeginDate"
        Me.dtpBeginDate.Size = New System.Drawing.Size(180, 20)
        '
        'pnlEndDate
        '
        Me.pnlEndDate.Controls.Add(Me.chkEndDate)
        Me.pnlEndDate.Controls.Add(Me.dtpEndDate)
        Me.pnlEndDate.Name = "pnlEndDate"
        Me.pnlEndDate.Size = New System.Drawing.Size(260, 24)
        Me.chkEndDate.Location = New System.Drawing.Point(0, 2)
        Me.chkEndDate.Name = "chkEndDate"
        Me.chkEndDate.Size = New System.Drawing.Size(75, 20)
        Me.chkEndDate.Text = "To:"
        Me.dtpEndDate.Enabled = False
        Me.dtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpEndDate.Location = New System.Drawing.Point(78, 0)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.Size = New System.Drawing.Size(180, 20)
        '
        'pnlSortBy
        '
        Me.pnlSortBy.Controls.Add(Me.lblSortBy)
        Me.pnlSortBy.Controls.Add(Me.cmbSortBy)
        Me.pnlSortBy.Controls.Add(Me.chkDescending)
        Me.pnlSortBy.Name = "pnlSortBy"
        Me.pnlSortBy.Size = New System.Drawing.Size(260, 24)
        Me.lblSortBy.Location = New System.Drawing.Point(0, 4)
        Me.lblSortBy.Size = New System.Drawing.Size(75, 16)
        Me.lblSortBy.Text = "Sort By:"
        Me.cmbSortBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSortBy.Location = New System.Drawing.Point(78, 0)
        Me.cmbSortBy.Name = "cmbSortBy"
        Me.cmbSortBy.Size = New System.Drawing.Size(85, 21)
        Me.chkDescending.Location = New System.Drawing.Point(166, 2)
        Me.chkDescending.Name = "chkDescending"
        Me.chkDescending.Size = New System.Drawing.Size(94, 20)
        Me.chkDescending.Text = "Descending"
        '
        'btnRefresh
        '
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 24)
        Me.btnRefresh.Text = "Refresh"
        '
        'Filter
        '
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "Filter"
        Me.Size = New System.Drawing.Size(540, 160)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pnlPlayer As System.Windows.Forms.Panel
    Friend WithEvents lblPlayer As System.Windows.Forms.Label
    Friend WithEvents cmbPlayer As System.Windows.Forms.ComboBox
    Friend WithEvents pnlGame As System.Windows.Forms.Panel
    Friend WithEvents lblGame As System.Windows.Forms.Label
    Friend WithEvents cmbGame As System.Windows.Forms.ComboBox
    Friend WithEvents pnlOpponent As System.Windows.Forms.Panel
    Friend WithEvents lblOpponent As System.Windows.Forms.Label
    Friend WithEvents cmbOpponent As System.Windows.Forms.ComboBox
    Friend WithEvents pnlSeason As System.Windows.Forms.Panel
    Friend WithEvents lblSeason As System.Windows.Forms.Label
    Friend WithEvents cmbSeason As System.Windows.Forms.ComboBox
    Friend WithEvents pnlLocation As System.Windows.Forms.Panel
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents cmbLocation As System.Windows.Forms.ComboBox
    Friend WithEvents pnlGroupBy As System.Windows.Forms.Panel
    Friend WithEvents lblGroupBy As System.Windows.Forms.Label
    Friend WithEvents cmbGroupBy As System.Windows.Forms.ComboBox
    Friend WithEvents pnlSortBy As System.Windows.Forms.Panel
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents cmbSortBy As System.Windows.Forms.ComboBox
    Friend WithEvents chkDescending As System.Windows.Forms.CheckBox
    Friend WithEvents pnlBeginDate As System.Windows.Forms.Panel
    Friend WithEvents chkBeginDate As System.Windows.Forms.CheckBox
    Friend WithEvents dtpBeginDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents pnlEndDate As System.Windows.Forms.Panel
    Friend WithEvents chkEndDate As System.Windows.Forms.CheckBox
    Friend WithEvents dtpEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnRefresh As System.Windows.Forms.Button

End Class
