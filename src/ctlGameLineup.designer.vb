<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlGameLineup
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
        Me.components = New System.ComponentModel.Container()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonDataGridView2 = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView()
        Me.PlayerNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PositionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GameLineupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.KryptonDataGridView1 = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView()
        Me.BatOrder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlayerNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PositionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblInnX = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblInn9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblInn8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblInn7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblInn6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblInn5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblInn2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblInn3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblInn4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnlInn1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Field = New System.Windows.Forms.Panel()
        Me.lblDH = New System.Windows.Forms.Label()
        Me.lblLC = New System.Windows.Forms.Label()
        Me.lblRC = New System.Windows.Forms.Label()
        Me.lblSF = New System.Windows.Forms.Label()
        Me.lblCF = New System.Windows.Forms.Label()
        Me.lblRF = New System.Windows.Forms.Label()
        Me.lbl3B = New System.Windows.Forms.Label()
        Me.lblP = New System.Windows.Forms.Label()
        Me.lbl1B = New System.Windows.Forms.Label()
        Me.lblSS = New System.Windows.Forms.Label()
        Me.lbl2B = New System.Windows.Forms.Label()
        Me.lblLF = New System.Windows.Forms.Label()
        Me.lblC = New System.Windows.Forms.Label()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup2.Panel.SuspendLayout()
        Me.KryptonHeaderGroup2.SuspendLayout()
        CType(Me.KryptonDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GameLineupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup1.Panel.SuspendLayout()
        Me.KryptonHeaderGroup1.SuspendLayout()
        CType(Me.KryptonDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        Me.Field.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeaderGroup2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeaderGroup1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonGroup1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.Field)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(648, 475)
        Me.KryptonPanel1.TabIndex = 0
        '
        'KryptonHeaderGroup2
        '
        Me.KryptonHeaderGroup2.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupPanel
        Me.KryptonHeaderGroup2.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Form
        Me.KryptonHeaderGroup2.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(13, 321)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonDataGridView2)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(216, 151)
        Me.KryptonHeaderGroup2.TabIndex = 25
        Me.KryptonHeaderGroup2.Text = "Bench"
        Me.KryptonHeaderGroup2.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup2.ValuesPrimary.Heading = "Bench"
        Me.KryptonHeaderGroup2.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup2.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup2.ValuesSecondary.Heading = "Description"
        Me.KryptonHeaderGroup2.ValuesSecondary.Image = Nothing
        '
        'KryptonDataGridView2
        '
        Me.KryptonDataGridView2.AllowUserToAddRows = False
        Me.KryptonDataGridView2.AllowUserToDeleteRows = False
        Me.KryptonDataGridView2.AutoGenerateColumns = False
        Me.KryptonDataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KryptonDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PlayerNameDataGridViewTextBoxColumn1, Me.PositionDataGridViewTextBoxColumn1})
        Me.KryptonDataGridView2.DataSource = Me.GameLineupBindingSource
        Me.KryptonDataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonDataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonDataGridView2.Name = "KryptonDataGridView2"
        Me.KryptonDataGridView2.ReadOnly = True
        Me.KryptonDataGridView2.RowHeadersVisible = False
        Me.KryptonDataGridView2.Size = New System.Drawing.Size(214, 128)
        Me.KryptonDataGridView2.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundLowProfile
        Me.KryptonDataGridView2.TabIndex = 0
        '
        'PlayerNameDataGridViewTextBoxColumn1
        '
        Me.PlayerNameDataGridViewTextBoxColumn1.DataPropertyName = "PlayerName"
        Me.PlayerNameDataGridViewTextBoxColumn1.HeaderText = "Player"
        Me.PlayerNameDataGridViewTextBoxColumn1.Name = "PlayerNameDataGridViewTextBoxColumn1"
        Me.PlayerNameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PositionDataGridViewTextBoxColumn1
        '
        Me.PositionDataGridViewTextBoxColumn1.DataPropertyName = "Position"
        Me.PositionDataGridViewTextBoxColumn1.HeaderText = "Position"
        Me.PositionDataGridViewTextBoxColumn1.Name = "PositionDataGridViewTextBoxColumn1"
        Me.PositionDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'GameLineupBindingSource
        '
        Me.GameLineupBindingSource.DataSource = GetType(GameLineup)
        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupPanel
        Me.KryptonHeaderGroup1.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Form
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(12, 70)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.KryptonDataGridView1)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(217, 245)
        Me.KryptonHeaderGroup1.TabIndex = 24
        Me.KryptonHeaderGroup1.Text = "Lineup"
        Me.KryptonHeaderGroup1.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "Lineup"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup1.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup1.ValuesSecondary.Heading = "Description"
        Me.KryptonHeaderGroup1.ValuesSecondary.Image = Nothing
        '
        'KryptonDataGridView1
        '
        Me.KryptonDataGridView1.AllowUserToAddRows = False
        Me.KryptonDataGridView1.AllowUserToDeleteRows = False
        Me.KryptonDataGridView1.AutoGenerateColumns = False
        Me.KryptonDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KryptonDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BatOrder, Me.PlayerNameDataGridViewTextBoxColumn, Me.PositionDataGridViewTextBoxColumn})
        Me.KryptonDataGridView1.DataSource = Me.GameLineupBindingSource
        Me.KryptonDataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonDataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonDataGridView1.Name = "KryptonDataGridView1"
        Me.KryptonDataGridView1.ReadOnly = True
        Me.KryptonDataGridView1.RowHeadersVisible = False
        Me.KryptonDataGridView1.ShowEditingIcon = False
        Me.KryptonDataGridView1.ShowRowErrors = False
        Me.KryptonDataGridView1.Size = New System.Drawing.Size(215, 222)
        Me.KryptonDataGridView1.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundLowProfile
        Me.KryptonDataGridView1.TabIndex = 0
        '
        'BatOrder
        '
        Me.BatOrder.DataPropertyName = "BatOrder"
        Me.BatOrder.HeaderText = ""
        Me.BatOrder.Name = "BatOrder"
        Me.BatOrder.ReadOnly = True
        Me.BatOrder.Width = 30
        '
        'PlayerNameDataGridViewTextBoxColumn
        '
        Me.PlayerNameDataGridViewTextBoxColumn.DataPropertyName = "PlayerName"
        Me.PlayerNameDataGridViewTextBoxColumn.HeaderText = "Player"
        Me.PlayerNameDataGridViewTextBoxColumn.Name = "PlayerNameDataGridViewTextBoxColumn"
        Me.PlayerNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PositionDataGridViewTextBoxColumn
        '
        Me.PositionDataGridViewTextBoxColumn.DataPropertyName = "Position"
        Me.PositionDataGridViewTextBoxColumn.HeaderText = "Position"
        Me.PositionDataGridViewTextBoxColumn.Name = "PositionDataGridViewTextBoxColumn"
        Me.PositionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupPanel
        Me.KryptonGroup1.Location = New System.Drawing.Point(11, 27)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonPanel2)
        Me.KryptonGroup1.Size = New System.Drawing.Size(337, 37)
        Me.KryptonGroup1.TabIndex = 22
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.lblInnX)
        Me.KryptonPanel2.Controls.Add(Me.lblInn9)
        Me.KryptonPanel2.Controls.Add(Me.lblInn8)
        Me.KryptonPanel2.Controls.Add(Me.lblInn7)
        Me.KryptonPanel2.Controls.Add(Me.lblInn6)
        Me.KryptonPanel2.Controls.Add(Me.lblInn5)
        Me.KryptonPanel2.Controls.Add(Me.lblInn2)
        Me.KryptonPanel2.Controls.Add(Me.lblInn3)
        Me.KryptonPanel2.Controls.Add(Me.lblInn4)
        Me.KryptonPanel2.Controls.Add(Me.lnlInn1)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(335, 35)
        Me.KryptonPanel2.TabIndex = 0
        '
        'lblInnX
        '
        Me.lblInnX.AutoSize = False
        Me.lblInnX.Location = New System.Drawing.Point(300, 3)
        Me.lblInnX.Name = "lblInnX"
        Me.lblInnX.Size = New System.Drawing.Size(27, 29)
        Me.lblInnX.TabIndex = 9
        Me.lblInnX.Text = "X"
        Me.lblInnX.Values.ExtraText = ""
        Me.lblInnX.Values.Image = Nothing
        Me.lblInnX.Values.Text = "X"
        '
        'lblInn9
        '
        Me.lblInn9.AutoSize = False
        Me.lblInn9.Location = New System.Drawing.Point(267, 3)
        Me.lblInn9.Name = "lblInn9"
        Me.lblInn9.Size = New System.Drawing.Size(27, 29)
        Me.lblInn9.TabIndex = 8
        Me.lblInn9.Text = "9"
        Me.lblInn9.Values.ExtraText = ""
        Me.lblInn9.Values.Image = Nothing
        Me.lblInn9.Values.Text = "9"
        '
        'lblInn8
        '
        Me.lblInn8.AutoSize = False
        Me.lblInn8.Location = New System.Drawing.Point(234, 3)
        Me.lblInn8.Name = "lblInn8"
        Me.lblInn8.Size = New System.Drawing.Size(27, 29)
        Me.lblInn8.TabIndex = 7
        Me.lblInn8.Text = "8"
        Me.lblInn8.Values.ExtraText = ""
        Me.lblInn8.Values.Image = Nothing
        Me.lblInn8.Values.Text = "8"
        '
        'lblInn7
        '
        Me.lblInn7.AutoSize = False
        Me.lblInn7.Location = New System.Drawing.Point(201, 3)
        Me.lblInn7.Name = "lblInn7"
        Me.lblInn7.Size = New System.Drawing.Size(27, 29)
        Me.lblInn7.TabIndex = 6
        Me.lblInn7.Text = "7"
        Me.lblInn7.Values.ExtraText = ""
        Me.lblInn7.Values.Image = Nothing
        Me.lblInn7.Values.Text = "7"
        '
        'lblInn6
        '
        Me.lblInn6.AutoSize = False
        Me.lblInn6.Location = New System.Drawing.Point(168, 3)
        Me.lblInn6.Name = "lblInn6"
        Me.lblInn6.Size = New System.Drawing.Size(27, 29)
        Me.lblInn6.TabIndex = 5
        Me.lblInn6.Text = "6"
        Me.lblInn6.Values.ExtraText = ""
        Me.lblInn6.Values.Image = Nothing
        Me.lblInn6.Values.Text = "6"
        '
        'lblInn5
        '
        Me.lblInn5.AutoSize = False
        Me.lblInn5.Location = New System.Drawing.Point(135, 3)
        Me.lblInn5.Name = "lblInn5"
        Me.lblInn5.Size = New System.Drawing.Size(27, 29)
        Me.lblInn5.TabIndex = 4
        Me.lblInn5.Text = "5"
        Me.lblInn5.Values.ExtraText = ""
        Me.lblInn5.Values.Image = Nothing
        Me.lblInn5.Values.Text = "5"
        '
        'lblInn2
        '
        Me.lblInn2.AutoSize = False
        Me.lblInn2.Location = New System.Drawing.Point(36, 3)
        Me.lblInn2.Name = "lblInn2"
        Me.lblInn2.Size = New System.Drawing.Size(27, 29)
        Me.lblInn2.TabIndex = 3
        Me.lblInn2.Text = "2"
        Me.lblInn2.Values.ExtraText = ""
        Me.lblInn2.Values.Image = Nothing
        Me.lblInn2.Values.Text = "2"
        '
        'lblInn3
        '
        Me.lblInn3.AutoSize = False
        Me.lblInn3.Location = New System.Drawing.Point(69, 3)
        Me.lblInn3.Name = "lblInn3"
        Me.lblInn3.Size = New System.Drawing.Size(27, 29)
        Me.lblInn3.TabIndex = 2
        Me.lblInn3.Text = "3"
        Me.lblInn3.Values.ExtraText = ""
        Me.lblInn3.Values.Image = Nothing
        Me.lblInn3.Values.Text = "3"
        '
        'lblInn4
        '
        Me.lblInn4.AutoSize = False
        Me.lblInn4.Location = New System.Drawing.Point(102, 3)
        Me.lblInn4.Name = "lblInn4"
        Me.lblInn4.Size = New System.Drawing.Size(27, 29)
        Me.lblInn4.TabIndex = 1
        Me.lblInn4.Text = "4"
        Me.lblInn4.Values.ExtraText = ""
        Me.lblInn4.Values.Image = Nothing
        Me.lblInn4.Values.Text = "4"
        '
        'lnlInn1
        '
        Me.lnlInn1.AutoSize = False
        Me.lnlInn1.Location = New System.Drawing.Point(3, 3)
        Me.lnlInn1.Name = "lnlInn1"
        Me.lnlInn1.Size = New System.Drawing.Size(27, 29)
        Me.lnlInn1.TabIndex = 0
        Me.lnlInn1.Text = "1"
        Me.lnlInn1.Values.ExtraText = ""
        Me.lnlInn1.Values.Image = Nothing
        Me.lnlInn1.Values.Text = "1"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(4, 4)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(46, 17)
        Me.KryptonLabel1.TabIndex = 21
        Me.KryptonLabel1.Text = "Inning:"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Inning:"
        '
        'Field
        '
        Me.Field.BackColor = System.Drawing.Color.Transparent
        Me.Field.BackgroundImage = My.Resources.Resources.field_icon1000x1000Color
        Me.Field.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Field.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Field.Controls.Add(Me.lblDH)
        Me.Field.Controls.Add(Me.lblLC)
        Me.Field.Controls.Add(Me.lblRC)
        Me.Field.Controls.Add(Me.lblSF)
        Me.Field.Controls.Add(Me.lblCF)
        Me.Field.Controls.Add(Me.lblRF)
        Me.Field.Controls.Add(Me.lbl3B)
        Me.Field.Controls.Add(Me.lblP)
        Me.Field.Controls.Add(Me.lbl1B)
        Me.Field.Controls.Add(Me.lblSS)
        Me.Field.Controls.Add(Me.lbl2B)
        Me.Field.Controls.Add(Me.lblLF)
        Me.Field.Controls.Add(Me.lblC)
        Me.Field.Location = New System.Drawing.Point(235, 70)
        Me.Field.Name = "Field"
        Me.Field.Size = New System.Drawing.Size(403, 341)
        Me.Field.TabIndex = 12
        '
        'lblDH
        '
        Me.lblDH.AllowDrop = True
        Me.lblDH.BackColor = System.Drawing.Color.Transparent
        Me.lblDH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDH.Location = New System.Drawing.Point(19, 291)
        Me.lblDH.Name = "lblDH"
        Me.lblDH.Size = New System.Drawing.Size(95, 22)
        Me.lblDH.TabIndex = 13
        Me.lblDH.Tag = "DH"
        Me.lblDH.Text = "Designated Hitter"
        Me.lblDH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDH.Visible = False
        '
        'lblLC
        '
        Me.lblLC.AllowDrop = True
        Me.lblLC.BackColor = System.Drawing.Color.Transparent
        Me.lblLC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLC.Location = New System.Drawing.Point(92, 52)
        Me.lblLC.Name = "lblLC"
        Me.lblLC.Size = New System.Drawing.Size(95, 22)
        Me.lblLC.TabIndex = 12
        Me.lblLC.Tag = "LC"
        Me.lblLC.Text = "Left Center Field"
        Me.lblLC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLC.Visible = False
        '
        'lblRC
        '
        Me.lblRC.AllowDrop = True
        Me.lblRC.BackColor = System.Drawing.Color.Transparent
        Me.lblRC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRC.Location = New System.Drawing.Point(214, 52)
        Me.lblRC.Name = "lblRC"
        Me.lblRC.Size = New System.Drawing.Size(95, 22)
        Me.lblRC.TabIndex = 11
        Me.lblRC.Tag = "RC"
        Me.lblRC.Text = "Right Center Field"
        Me.lblRC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRC.Visible = False
        '
        'lblSF
        '
        Me.lblSF.AllowDrop = True
        Me.lblSF.BackColor = System.Drawing.Color.Transparent
        Me.lblSF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSF.Location = New System.Drawing.Point(156, 101)
        Me.lblSF.Name = "lblSF"
        Me.lblSF.Size = New System.Drawing.Size(95, 22)
        Me.lblSF.TabIndex = 10
        Me.lblSF.Tag = "SF"
        Me.lblSF.Text = "Short Field"
        Me.lblSF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSF.Visible = False
        '
        'lblCF
        '
        Me.lblCF.AllowDrop = True
        Me.lblCF.BackColor = System.Drawing.Color.Transparent
        Me.lblCF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCF.Location = New System.Drawing.Point(156, 41)
        Me.lblCF.Name = "lblCF"
        Me.lblCF.Size = New System.Drawing.Size(95, 22)
        Me.lblCF.TabIndex = 9
        Me.lblCF.Tag = "CF"
        Me.lblCF.Text = "Center Field"
        Me.lblCF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRF
        '
        Me.lblRF.AllowDrop = True
        Me.lblRF.BackColor = System.Drawing.Color.Transparent
        Me.lblRF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRF.Location = New System.Drawing.Point(278, 101)
        Me.lblRF.Name = "lblRF"
        Me.lblRF.Size = New System.Drawing.Size(95, 22)
        Me.lblRF.TabIndex = 8
        Me.lblRF.Tag = "RF"
        Me.lblRF.Text = "Right Field"
        Me.lblRF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3B
        '
        Me.lbl3B.AllowDrop = True
        Me.lbl3B.BackColor = System.Drawing.Color.Transparent
        Me.lbl3B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3B.Location = New System.Drawing.Point(36, 217)
        Me.lbl3B.Name = "lbl3B"
        Me.lbl3B.Size = New System.Drawing.Size(95, 22)
        Me.lbl3B.TabIndex = 7
        Me.lbl3B.Tag = "3B"
        Me.lbl3B.Text = "Third Base"
        Me.lbl3B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP
        '
        Me.lblP.AllowDrop = True
        Me.lblP.BackColor = System.Drawing.Color.Transparent
        Me.lblP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblP.Location = New System.Drawing.Point(156, 217)
        Me.lblP.Name = "lblP"
        Me.lblP.Size = New System.Drawing.Size(95, 22)
        Me.lblP.TabIndex = 6
        Me.lblP.Tag = "P"
        Me.lblP.Text = "Pitcher"
        Me.lblP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1B
        '
        Me.lbl1B.AllowDrop = True
        Me.lbl1B.BackColor = System.Drawing.Color.Transparent
        Me.lbl1B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1B.Location = New System.Drawing.Point(269, 217)
        Me.lbl1B.Name = "lbl1B"
        Me.lbl1B.Size = New System.Drawing.Size(95, 22)
        Me.lbl1B.TabIndex = 5
        Me.lbl1B.Tag = "1B"
        Me.lbl1B.Text = "First Base"
        Me.lbl1B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSS
        '
        Me.lblSS.AllowDrop = True
        Me.lblSS.BackColor = System.Drawing.Color.Transparent
        Me.lblSS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSS.Location = New System.Drawing.Point(92, 165)
        Me.lblSS.Name = "lblSS"
        Me.lblSS.Size = New System.Drawing.Size(95, 22)
        Me.lblSS.TabIndex = 4
        Me.lblSS.Tag = "SS"
        Me.lblSS.Text = "Short Stop"
        Me.lblSS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2B
        '
        Me.lbl2B.AllowDrop = True
        Me.lbl2B.BackColor = System.Drawing.Color.Transparent
        Me.lbl2B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2B.Location = New System.Drawing.Point(214, 165)
        Me.lbl2B.Name = "lbl2B"
        Me.lbl2B.Size = New System.Drawing.Size(95, 22)
        Me.lbl2B.TabIndex = 3
        Me.lbl2B.Tag = "2B"
        Me.lbl2B.Text = "Second Base"
        Me.lbl2B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLF
        '
        Me.lblLF.AllowDrop = True
        Me.lblLF.BackColor = System.Drawing.Color.Transparent
        Me.lblLF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLF.Location = New System.Drawing.Point(12, 101)
        Me.lblLF.Name = "lblLF"
        Me.lblLF.Size = New System.Drawing.Size(95, 22)
        Me.lblLF.TabIndex = 2
        Me.lblLF.Tag = "LF"
        Me.lblLF.Text = "Left Field"
        Me.lblLF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC
        '
        Me.lblC.AllowDrop = True
        Me.lblC.BackColor = System.Drawing.Color.Transparent
        Me.lblC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC.Location = New System.Drawing.Point(156, 282)
        Me.lblC.Name = "lblC"
        Me.lblC.Size = New System.Drawing.Size(95, 22)
        Me.lblC.TabIndex = 1
        Me.lblC.Tag = "C"
        Me.lblC.Text = "Catcher"
        Me.lblC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ctlGameLineup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "ctlGameLineup"
        Me.Size = New System.Drawing.Size(648, 475)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.ResumeLayout(False)
        CType(Me.KryptonDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GameLineupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        CType(Me.KryptonDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.Field.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Field As System.Windows.Forms.Panel
    Friend WithEvents lblDH As System.Windows.Forms.Label
    Friend WithEvents lblLC As System.Windows.Forms.Label
    Friend WithEvents lblRC As System.Windows.Forms.Label
    Friend WithEvents lblSF As System.Windows.Forms.Label
    Friend WithEvents lblCF As System.Windows.Forms.Label
    Friend WithEvents lblRF As System.Windows.Forms.Label
    Friend WithEvents lbl3B As System.Windows.Forms.Label
    Friend WithEvents lblP As System.Windows.Forms.Label
    Friend WithEvents lbl1B As System.Windows.Forms.Label
    Friend WithEvents lblSS As System.Windows.Forms.Label
    Friend WithEvents lbl2B As System.Windows.Forms.Label
    Friend WithEvents lblLF As System.Windows.Forms.Label
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblInnX As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblInn9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblInn8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblInn7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblInn6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblInn5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblInn2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblInn3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblInn4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnlInn1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonHeaderGroup1 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents KryptonHeaderGroup2 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents KryptonDataGridView2 As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents KryptonDataGridView1 As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents GameLineupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlayerNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PositionDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatOrder As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayerNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PositionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
