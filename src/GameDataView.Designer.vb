<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GameDataView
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
        Me.components = New System.ComponentModel.Container
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.cmbOpponent = New System.Windows.Forms.ComboBox
        Me.cmbField = New System.Windows.Forms.ComboBox
        Me.cmbSeason = New System.Windows.Forms.ComboBox
        Me.chkHomeTeam = New System.Windows.Forms.CheckBox
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.pnlDetailsPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.dtpTime = New System.Windows.Forms.DateTimePicker
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.DG = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView
        Me.GameDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OpponentNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LocationNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.pnlDetailsPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDetailsPanel.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(85, 156)
        Me.txtNotes.MaxLength = 1024
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(351, 89)
        Me.txtNotes.TabIndex = 6
        '
        'dtpDate
        '
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDate.Location = New System.Drawing.Point(84, 3)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(141, 20)
        Me.dtpDate.TabIndex = 0
        '
        'cmbOpponent
        '
        Me.cmbOpponent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOpponent.FormattingEnabled = True
        Me.cmbOpponent.Location = New System.Drawing.Point(84, 55)
        Me.cmbOpponent.Name = "cmbOpponent"
        Me.cmbOpponent.Size = New System.Drawing.Size(141, 21)
        Me.cmbOpponent.TabIndex = 2
        '
        'cmbField
        '
        Me.cmbField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbField.FormattingEnabled = True
        Me.cmbField.Location = New System.Drawing.Point(84, 82)
        Me.cmbField.Name = "cmbField"
        Me.cmbField.Size = New System.Drawing.Size(141, 21)
        Me.cmbField.TabIndex = 3
        '
        'cmbSeason
        '
        Me.cmbSeason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSeason.FormattingEnabled = True
        Me.cmbSeason.Location = New System.Drawing.Point(85, 129)
        Me.cmbSeason.Name = "cmbSeason"
        Me.cmbSeason.Size = New System.Drawing.Size(140, 21)
        Me.cmbSeason.TabIndex = 5
        '
        'chkHomeTeam
        '
        Me.chkHomeTeam.AutoSize = True
        Me.chkHomeTeam.Location = New System.Drawing.Point(85, 109)
        Me.chkHomeTeam.Name = "chkHomeTeam"
        Me.chkHomeTeam.Size = New System.Drawing.Size(15, 14)
        Me.chkHomeTeam.TabIndex = 4
        Me.chkHomeTeam.UseVisualStyleBackColor = True
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.pnlDetailsPanel)
        Me.KryptonPanel1.Controls.Add(Me.KryptonPanel2)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(604, 427)
        Me.KryptonPanel1.TabIndex = 19
        '
        'pnlDetailsPanel
        '
        Me.pnlDetailsPanel.Controls.Add(Me.KryptonLabel1)
        Me.pnlDetailsPanel.Controls.Add(Me.KryptonLabel2)
        Me.pnlDetailsPanel.Controls.Add(Me.dtpDate)
        Me.pnlDetailsPanel.Controls.Add(Me.dtpTime)
        Me.pnlDetailsPanel.Controls.Add(Me.KryptonLabel3)
        Me.pnlDetailsPanel.Controls.Add(Me.KryptonLabel7)
        Me.pnlDetailsPanel.Controls.Add(Me.cmbOpponent)
        Me.pnlDetailsPanel.Controls.Add(Me.txtNotes)
        Me.pnlDetailsPanel.Controls.Add(Me.KryptonLabel4)
        Me.pnlDetailsPanel.Controls.Add(Me.cmbSeason)
        Me.pnlDetailsPanel.Controls.Add(Me.cmbField)
        Me.pnlDetailsPanel.Controls.Add(Me.chkHomeTeam)
        Me.pnlDetailsPanel.Controls.Add(Me.KryptonLabel5)
        Me.pnlDetailsPanel.Controls.Add(Me.KryptonLabel6)
        Me.pnlDetailsPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetailsPanel.Location = New System.Drawing.Point(0, 0)
        Me.pnlDetailsPanel.Name = "pnlDetailsPanel"
        Me.pnlDetailsPanel.Size = New System.Drawing.Size(604, 427)
        Me.pnlDetailsPanel.TabIndex = 22
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(38, 17)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Text = "Date:"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Date:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(3, 153)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(43, 17)
        Me.KryptonLabel2.TabIndex = 1
        Me.KryptonLabel2.Text = "Notes:"
        Me.KryptonLabel2.Values.ExtraText = ""
        Me.KryptonLabel2.Values.Image = Nothing
        Me.KryptonLabel2.Values.Text = "Notes:"
        '
        'dtpTime
        '
        Me.dtpTime.CustomFormat = "hh:mm tt"
        Me.dtpTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTime.Location = New System.Drawing.Point(84, 29)
        Me.dtpTime.Name = "dtpTime"
        Me.dtpTime.ShowUpDown = True
        Me.dtpTime.Size = New System.Drawing.Size(141, 20)
        Me.dtpTime.TabIndex = 1
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(3, 128)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(71, 17)
        Me.KryptonLabel3.TabIndex = 2
        Me.KryptonLabel3.Text = "Game Type:"
        Me.KryptonLabel3.Values.ExtraText = ""
        Me.KryptonLabel3.Values.Image = Nothing
        Me.KryptonLabel3.Values.Text = "Game Type:"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(3, 28)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(39, 17)
        Me.KryptonLabel7.TabIndex = 6
        Me.KryptonLabel7.Text = "Time:"
        Me.KryptonLabel7.Values.ExtraText = ""
        Me.KryptonLabel7.Values.Image = Nothing
        Me.KryptonLabel7.Values.Text = "Time:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(3, 103)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(76, 17)
        Me.KryptonLabel4.TabIndex = 3
        Me.KryptonLabel4.Text = "Home Team?"
        Me.KryptonLabel4.Values.ExtraText = ""
        Me.KryptonLabel4.Values.Image = Nothing
        Me.KryptonLabel4.Values.Text = "Home Team?"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(3, 78)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(37, 17)
        Me.KryptonLabel5.TabIndex = 4
        Me.KryptonLabel5.Text = "Field:"
        Me.KryptonLabel5.Values.ExtraText = ""
        Me.KryptonLabel5.Values.Image = Nothing
        Me.KryptonLabel5.Values.Text = "Field:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(3, 53)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(63, 17)
        Me.KryptonLabel6.TabIndex = 5
        Me.KryptonLabel6.Text = "Opponent:"
        Me.KryptonLabel6.Values.ExtraText = ""
        Me.KryptonLabel6.Values.Image = Nothing
        Me.KryptonLabel6.Values.Text = "Opponent:"
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.DG)
        Me.KryptonPanel2.Location = New System.Drawing.Point(385, 63)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(96, 69)
        Me.KryptonPanel2.TabIndex = 18
        Me.KryptonPanel2.Visible = False
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.AllowUserToResizeRows = False
        Me.DG.AutoGenerateColumns = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GameDateDataGridViewTextBoxColumn, Me.OpponentNameDataGridViewTextBoxColumn, Me.LocationNameDataGridViewTextBoxColumn})
        Me.DG.DataSource = Me.GameBindingSource
        Me.DG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DG.Location = New System.Drawing.Point(0, 0)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.Size = New System.Drawing.Size(96, 69)
        Me.DG.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.DG.TabIndex = 15
        '
        'GameDateDataGridViewTextBoxColumn
        '
        Me.GameDateDataGridViewTextBoxColumn.DataPropertyName = "GameDate"
        Me.GameDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.GameDateDataGridViewTextBoxColumn.Name = "GameDateDataGridViewTextBoxColumn"
        Me.GameDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OpponentNameDataGridViewTextBoxColumn
        '
        Me.OpponentNameDataGridViewTextBoxColumn.DataPropertyName = "OpponentName"
        Me.OpponentNameDataGridViewTextBoxColumn.HeaderText = "Opponent"
        Me.OpponentNameDataGridViewTextBoxColumn.Name = "OpponentNameDataGridViewTextBoxColumn"
        Me.OpponentNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LocationNameDataGridViewTextBoxColumn
        '
        Me.LocationNameDataGridViewTextBoxColumn.DataPropertyName = "LocationName"
        Me.LocationNameDataGridViewTextBoxColumn.HeaderText = "Location"
        Me.LocationNameDataGridViewTextBoxColumn.Name = "LocationNameDataGridViewTextBoxColumn"
        Me.LocationNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GameBindingSource
        '
        Me.GameBindingSource.DataSource = GetType(StatManager.Game)
        '
        'GameDataView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "GameDataView"
        Me.Size = New System.Drawing.Size(604, 427)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.pnlDetailsPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDetailsPanel.ResumeLayout(False)
        Me.pnlDetailsPanel.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbOpponent As System.Windows.Forms.ComboBox
    Friend WithEvents cmbField As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSeason As System.Windows.Forms.ComboBox
    Friend WithEvents chkHomeTeam As System.Windows.Forms.CheckBox
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents DG As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents pnlDetailsPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents GameDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpponentNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocationNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GameBindingSource As System.Windows.Forms.BindingSource

End Class
