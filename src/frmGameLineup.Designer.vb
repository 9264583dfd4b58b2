<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGameLineup
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGameLineup))
        Me.lblC = New System.Windows.Forms.Label()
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
        Me.cmbGames = New System.Windows.Forms.ComboBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.cbInnX = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.cbInn9 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.cbInn8 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.cbInn7 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.cbInn6 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.cbInn2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.cbInn4 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.cbInn5 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.cbInn3 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.cbInn1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.LineupGridView = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView()
        Me.BatOrder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GameLineupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.BenchGridView = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.ExistsDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PlayerNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GameIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlayerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InningDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PositionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BatOrderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KryptonCheckSet1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.Field.SuspendLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup1.Panel.SuspendLayout()
        Me.KryptonHeaderGroup1.SuspendLayout()
        CType(Me.LineupGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GameLineupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup2.Panel.SuspendLayout()
        Me.KryptonHeaderGroup2.SuspendLayout()
        CType(Me.BenchGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblC
        '
        Me.lblC.AllowDrop = True
        Me.lblC.BackColor = System.Drawing.Color.Transparent
        Me.lblC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblC.Location = New System.Drawing.Point(156, 339)
        Me.lblC.Name = "lblC"
        Me.lblC.Size = New System.Drawing.Size(95, 22)
        Me.lblC.TabIndex = 1
        Me.lblC.Tag = "C"
        Me.lblC.Text = "Catcher"
        Me.lblC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Field
        '
        Me.Field.BackColor = System.Drawing.Color.Transparent
        Me.Field.BackgroundImage = My.Resources.Resources.field_icon403x403Color___Copy
        Me.Field.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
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
        Me.Field.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Field.Location = New System.Drawing.Point(0, 0)
        Me.Field.Name = "Field"
        Me.Field.Size = New System.Drawing.Size(402, 372)
        Me.Field.TabIndex = 3
        '
        'lblDH
        '
        Me.lblDH.AllowDrop = True
        Me.lblDH.BackColor = System.Drawing.Color.Transparent
        Me.lblDH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDH.Location = New System.Drawing.Point(4, 339)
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
        Me.lblLC.Location = New System.Drawing.Point(92, 97)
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
        Me.lblRC.Location = New System.Drawing.Point(214, 97)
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
        Me.lblSF.Location = New System.Drawing.Point(156, 146)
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
        Me.lblCF.Location = New System.Drawing.Point(156, 86)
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
        Me.lblRF.Location = New System.Drawing.Point(278, 146)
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
        Me.lbl3B.Location = New System.Drawing.Point(37, 259)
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
        Me.lblP.Location = New System.Drawing.Point(156, 259)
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
        Me.lbl1B.Location = New System.Drawing.Point(269, 259)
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
        Me.lblSS.Location = New System.Drawing.Point(92, 198)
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
        Me.lbl2B.Location = New System.Drawing.Point(214, 198)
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
        Me.lblLF.Location = New System.Drawing.Point(37, 146)
        Me.lblLF.Name = "lblLF"
        Me.lblLF.Size = New System.Drawing.Size(95, 22)
        Me.lblLF.TabIndex = 2
        Me.lblLF.Tag = "LF"
        Me.lblLF.Text = "Left Field"
        Me.lblLF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbGames
        '
        Me.cmbGames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGames.FormattingEnabled = True
        Me.cmbGames.Location = New System.Drawing.Point(61, 12)
        Me.cmbGames.Name = "cmbGames"
        Me.cmbGames.Size = New System.Drawing.Size(337, 21)
        Me.cmbGames.TabIndex = 5
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(12, 12)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(43, 17)
        Me.KryptonLabel1.TabIndex = 12
        Me.KryptonLabel1.Text = "Game:"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Game:"
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.KryptonGroup1.Location = New System.Drawing.Point(61, 44)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonPanel2)
        Me.KryptonGroup1.Size = New System.Drawing.Size(337, 37)
        Me.KryptonGroup1.TabIndex = 23
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.cbInnX)
        Me.KryptonPanel2.Controls.Add(Me.cbInn9)
        Me.KryptonPanel2.Controls.Add(Me.cbInn8)
        Me.KryptonPanel2.Controls.Add(Me.cbInn7)
        Me.KryptonPanel2.Controls.Add(Me.cbInn6)
        Me.KryptonPanel2.Controls.Add(Me.cbInn2)
        Me.KryptonPanel2.Controls.Add(Me.cbInn4)
        Me.KryptonPanel2.Controls.Add(Me.cbInn5)
        Me.KryptonPanel2.Controls.Add(Me.cbInn3)
        Me.KryptonPanel2.Controls.Add(Me.cbInn1)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(335, 35)
        Me.KryptonPanel2.TabIndex = 0
        '
        'cbInnX
        '
        Me.cbInnX.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.cbInnX.Location = New System.Drawing.Point(300, 3)
        Me.cbInnX.Name = "cbInnX"
        Me.cbInnX.Size = New System.Drawing.Size(27, 29)
        Me.cbInnX.StateCheckedNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInnX.StateCheckedNormal.Border.Width = 1
        Me.cbInnX.StateCheckedTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInnX.StateCheckedTracking.Border.Width = 1
        Me.cbInnX.TabIndex = 34
        Me.cbInnX.Text = "X"
        Me.cbInnX.Values.ExtraText = ""
        Me.cbInnX.Values.Image = Nothing
        Me.cbInnX.Values.Text = "X"
        '
        'cbInn9
        '
        Me.cbInn9.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.cbInn9.Location = New System.Drawing.Point(267, 3)
        Me.cbInn9.Name = "cbInn9"
        Me.cbInn9.Size = New System.Drawing.Size(27, 29)
        Me.cbInn9.StateCheckedNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn9.StateCheckedNormal.Border.Width = 1
        Me.cbInn9.StateCheckedTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn9.StateCheckedTracking.Border.Width = 1
        Me.cbInn9.TabIndex = 33
        Me.cbInn9.Text = "9"
        Me.cbInn9.Values.ExtraText = ""
        Me.cbInn9.Values.Image = Nothing
        Me.cbInn9.Values.Text = "9"
        '
        'cbInn8
        '
        Me.cbInn8.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.cbInn8.Location = New System.Drawing.Point(234, 3)
        Me.cbInn8.Name = "cbInn8"
        Me.cbInn8.Size = New System.Drawing.Size(27, 29)
        Me.cbInn8.StateCheckedNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn8.StateCheckedNormal.Border.Width = 1
        Me.cbInn8.StateCheckedTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn8.StateCheckedTracking.Border.Width = 1
        Me.cbInn8.TabIndex = 32
        Me.cbInn8.Text = "8"
        Me.cbInn8.Values.ExtraText = ""
        Me.cbInn8.Values.Image = Nothing
        Me.cbInn8.Values.Text = "8"
        '
        'cbInn7
        '
        Me.cbInn7.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.cbInn7.Location = New System.Drawing.Point(201, 3)
        Me.cbInn7.Name = "cbInn7"
        Me.cbInn7.Size = New System.Drawing.Size(27, 29)
        Me.cbInn7.StateCheckedNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn7.StateCheckedNormal.Border.Width = 1
        Me.cbInn7.StateCheckedTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn7.StateCheckedTracking.Border.Width = 1
        Me.cbInn7.TabIndex = 31
        Me.cbInn7.Text = "7"
        Me.cbInn7.Values.ExtraText = ""
        Me.cbInn7.Values.Image = Nothing
        Me.cbInn7.Values.Text = "7"
        '
        'cbInn6
        '
        Me.cbInn6.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.cbInn6.Location = New System.Drawing.Point(168, 3)
        Me.cbInn6.Name = "cbInn6"
        Me.cbInn6.Size = New System.Drawing.Size(27, 29)
        Me.cbInn6.StateCheckedNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn6.StateCheckedNormal.Border.Width = 1
        Me.cbInn6.StateCheckedTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn6.StateCheckedTracking.Border.Width = 1
        Me.cbInn6.TabIndex = 30
        Me.cbInn6.Text = "6"
        Me.cbInn6.Values.ExtraText = ""
        Me.cbInn6.Values.Image = Nothing
        Me.cbInn6.Values.Text = "6"
        '
        'cbInn2
        '
        Me.cbInn2.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.cbInn2.Location = New System.Drawing.Point(36, 3)
        Me.cbInn2.Name = "cbInn2"
        Me.cbInn2.Size = New System.Drawing.Size(27, 29)
        Me.cbInn2.StateCheckedNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn2.StateCheckedNormal.Border.Width = 1
        Me.cbInn2.StateCheckedTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn2.StateCheckedTracking.Border.Width = 1
        Me.cbInn2.TabIndex = 29
        Me.cbInn2.Text = "2"
        Me.cbInn2.Values.ExtraText = ""
        Me.cbInn2.Values.Image = Nothing
        Me.cbInn2.Values.Text = "2"
        '
        'cbInn4
        '
        Me.cbInn4.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.cbInn4.Location = New System.Drawing.Point(102, 3)
        Me.cbInn4.Name = "cbInn4"
        Me.cbInn4.Size = New System.Drawing.Size(27, 29)
        Me.cbInn4.StateCheckedNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn4.StateCheckedNormal.Border.Width = 1
        Me.cbInn4.StateCheckedTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn4.StateCheckedTracking.Border.Width = 1
        Me.cbInn4.TabIndex = 28
        Me.cbInn4.Text = "4"
        Me.cbInn4.Values.ExtraText = ""
        Me.cbInn4.Values.Image = Nothing
        Me.cbInn4.Values.Text = "4"
        '
        'cbInn5
        '
        Me.cbInn5.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.cbInn5.Location = New System.Drawing.Point(135, 3)
        Me.cbInn5.Name = "cbInn5"
        Me.cbInn5.Size = New System.Drawing.Size(27, 29)
        Me.cbInn5.StateCheckedNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn5.StateCheckedNormal.Border.Width = 1
        Me.cbInn5.StateCheckedTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn5.StateCheckedTracking.Border.Width = 1
        Me.cbInn5.TabIndex = 27
        Me.cbInn5.Text = "5"
        Me.cbInn5.Values.ExtraText = ""
        Me.cbInn5.Values.Image = Nothing
        Me.cbInn5.Values.Text = "5"
        '
        'cbInn3
        '
        Me.cbInn3.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.cbInn3.Location = New System.Drawing.Point(69, 3)
        Me.cbInn3.Name = "cbInn3"
        Me.cbInn3.Size = New System.Drawing.Size(27, 29)
        Me.cbInn3.StateCheckedNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn3.StateCheckedNormal.Border.Width = 1
        Me.cbInn3.StateCheckedTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn3.StateCheckedTracking.Border.Width = 1
        Me.cbInn3.TabIndex = 26
        Me.cbInn3.Text = "3"
        Me.cbInn3.Values.ExtraText = ""
        Me.cbInn3.Values.Image = Nothing
        Me.cbInn3.Values.Text = "3"
        '
        'cbInn1
        '
        Me.cbInn1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.LowProfile
        Me.cbInn1.Checked = True
        Me.cbInn1.Location = New System.Drawing.Point(3, 3)
        Me.cbInn1.Name = "cbInn1"
        Me.cbInn1.Size = New System.Drawing.Size(27, 29)
        Me.cbInn1.StateCheckedNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn1.StateCheckedNormal.Border.Width = 1
        Me.cbInn1.StateCheckedTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.cbInn1.StateCheckedTracking.Border.Width = 1
        Me.cbInn1.TabIndex = 25
        Me.cbInn1.Text = "1"
        Me.cbInn1.Values.ExtraText = ""
        Me.cbInn1.Values.Image = Nothing
        Me.cbInn1.Values.Text = "1"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.SplitContainer2)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 92)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(640, 372)
        Me.KryptonPanel1.TabIndex = 24
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Field)
        Me.SplitContainer2.Size = New System.Drawing.Size(640, 372)
        Me.SplitContainer2.SplitterDistance = 234
        Me.SplitContainer2.TabIndex = 30
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.KryptonHeaderGroup1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.KryptonHeaderGroup2)
        Me.SplitContainer1.Size = New System.Drawing.Size(234, 372)
        Me.SplitContainer1.SplitterDistance = 186
        Me.SplitContainer1.TabIndex = 29
        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonHeaderGroup1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.KryptonHeaderGroup1.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.DockInactive
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.LineupGridView)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(234, 186)
        Me.KryptonHeaderGroup1.TabIndex = 26
        Me.KryptonHeaderGroup1.Text = "Lineup"
        Me.KryptonHeaderGroup1.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "Lineup"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup1.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup1.ValuesSecondary.Heading = "Description"
        Me.KryptonHeaderGroup1.ValuesSecondary.Image = Nothing
        '
        'LineupGridView
        '
        Me.LineupGridView.AllowDrop = True
        Me.LineupGridView.AllowUserToAddRows = False
        Me.LineupGridView.AllowUserToDeleteRows = False
        Me.LineupGridView.AllowUserToResizeRows = False
        Me.LineupGridView.AutoGenerateColumns = False
        Me.LineupGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LineupGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BatOrder, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.LineupGridView.DataSource = Me.GameLineupBindingSource
        Me.LineupGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LineupGridView.Location = New System.Drawing.Point(0, 0)
        Me.LineupGridView.Name = "LineupGridView"
        Me.LineupGridView.ReadOnly = True
        Me.LineupGridView.RowHeadersVisible = False
        Me.LineupGridView.ShowEditingIcon = False
        Me.LineupGridView.ShowRowErrors = False
        Me.LineupGridView.Size = New System.Drawing.Size(232, 163)
        Me.LineupGridView.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderSecondary
        Me.LineupGridView.TabIndex = 0
        '
        'BatOrder
        '
        Me.BatOrder.DataPropertyName = "BatOrder"
        Me.BatOrder.HeaderText = ""
        Me.BatOrder.Name = "BatOrder"
        Me.BatOrder.ReadOnly = True
        Me.BatOrder.Width = 30
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PlayerName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Player"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Position"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Position"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'GameLineupBindingSource
        '
        Me.GameLineupBindingSource.DataSource = GetType(StatManager.GameLineup)
        '
        'KryptonHeaderGroup2
        '
        Me.KryptonHeaderGroup2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonHeaderGroup2.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.KryptonHeaderGroup2.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.DockInactive
        Me.KryptonHeaderGroup2.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.BenchGridView)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(234, 182)
        Me.KryptonHeaderGroup2.TabIndex = 27
        Me.KryptonHeaderGroup2.Text = "Bench"
        Me.KryptonHeaderGroup2.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup2.ValuesPrimary.Heading = "Bench"
        Me.KryptonHeaderGroup2.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup2.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup2.ValuesSecondary.Heading = "Description"
        Me.KryptonHeaderGroup2.ValuesSecondary.Image = Nothing
        '
        'BenchGridView
        '
        Me.BenchGridView.AllowDrop = True
        Me.BenchGridView.AllowUserToAddRows = False
        Me.BenchGridView.AllowUserToDeleteRows = False
        Me.BenchGridView.AllowUserToResizeRows = False
        Me.BenchGridView.AutoGenerateColumns = False
        Me.BenchGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BenchGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.BenchGridView.DataSource = Me.GameLineupBindingSource
        Me.BenchGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BenchGridView.Location = New System.Drawing.Point(0, 0)
        Me.BenchGridView.Name = "BenchGridView"
        Me.BenchGridView.ReadOnly = True
        Me.BenchGridView.RowHeadersVisible = False
        Me.BenchGridView.Size = New System.Drawing.Size(232, 159)
        Me.BenchGridView.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderSecondary
        Me.BenchGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "PlayerName"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Player"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Position"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Position"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(12, 51)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(46, 17)
        Me.KryptonLabel2.TabIndex = 24
        Me.KryptonLabel2.Text = "Inning:"
        Me.KryptonLabel2.Values.ExtraText = ""
        Me.KryptonLabel2.Values.Image = Nothing
        Me.KryptonLabel2.Values.Text = "Inning:"
        '
        'KryptonPanel3
        '
        Me.KryptonPanel3.Controls.Add(Me.KryptonButton1)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel3.Controls.Add(Me.cmbGames)
        Me.KryptonPanel3.Controls.Add(Me.KryptonGroup1)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.Size = New System.Drawing.Size(640, 92)
        Me.KryptonPanel3.TabIndex = 25
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(403, 48)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(125, 25)
        Me.KryptonButton1.TabIndex = 25
        Me.KryptonButton1.Text = "Copy Previous Inning"
        Me.KryptonButton1.Values.ExtraText = ""
        Me.KryptonButton1.Values.Image = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton1.Values.Text = "Copy Previous Inning"
        '
        'ExistsDataGridViewCheckBoxColumn
        '
        Me.ExistsDataGridViewCheckBoxColumn.DataPropertyName = "Exists"
        Me.ExistsDataGridViewCheckBoxColumn.HeaderText = "Exists"
        Me.ExistsDataGridViewCheckBoxColumn.Name = "ExistsDataGridViewCheckBoxColumn"
        '
        'PlayerNameDataGridViewTextBoxColumn
        '
        Me.PlayerNameDataGridViewTextBoxColumn.DataPropertyName = "PlayerName"
        Me.PlayerNameDataGridViewTextBoxColumn.HeaderText = "PlayerName"
        Me.PlayerNameDataGridViewTextBoxColumn.Name = "PlayerNameDataGridViewTextBoxColumn"
        '
        'GameIDDataGridViewTextBoxColumn
        '
        Me.GameIDDataGridViewTextBoxColumn.DataPropertyName = "GameID"
        Me.GameIDDataGridViewTextBoxColumn.HeaderText = "GameID"
        Me.GameIDDataGridViewTextBoxColumn.Name = "GameIDDataGridViewTextBoxColumn"
        '
        'PlayerIDDataGridViewTextBoxColumn
        '
        Me.PlayerIDDataGridViewTextBoxColumn.DataPropertyName = "PlayerID"
        Me.PlayerIDDataGridViewTextBoxColumn.HeaderText = "PlayerID"
        Me.PlayerIDDataGridViewTextBoxColumn.Name = "PlayerIDDataGridViewTextBoxColumn"
        '
        'InningDataGridViewTextBoxColumn
        '
        Me.InningDataGridViewTextBoxColumn.DataPropertyName = "Inning"
        Me.InningDataGridViewTextBoxColumn.HeaderText = "Inning"
        Me.InningDataGridViewTextBoxColumn.Name = "InningDataGridViewTextBoxColumn"
        '
        'PositionDataGridViewTextBoxColumn
        '
        Me.PositionDataGridViewTextBoxColumn.DataPropertyName = "Position"
        Me.PositionDataGridViewTextBoxColumn.HeaderText = "Position"
        Me.PositionDataGridViewTextBoxColumn.Name = "PositionDataGridViewTextBoxColumn"
        '
        'BatOrderDataGridViewTextBoxColumn
        '
        Me.BatOrderDataGridViewTextBoxColumn.DataPropertyName = "BatOrder"
        Me.BatOrderDataGridViewTextBoxColumn.HeaderText = "BatOrder"
        Me.BatOrderDataGridViewTextBoxColumn.Name = "BatOrderDataGridViewTextBoxColumn"
        '
        'KryptonCheckSet1
        '
        Me.KryptonCheckSet1.CheckButtons.Add(Me.cbInn1)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.cbInn3)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.cbInn5)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.cbInn4)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.cbInn2)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.cbInn6)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.cbInn7)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.cbInn8)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.cbInn9)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.cbInnX)
        Me.KryptonCheckSet1.CheckedButton = Me.cbInn1
        '
        'frmGameLineup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 464)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.KryptonPanel3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(500, 500)
        Me.Name = "frmGameLineup"
        Me.Text = "Game Lineup"
        Me.Field.ResumeLayout(False)
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        CType(Me.LineupGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GameLineupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.ResumeLayout(False)
        CType(Me.BenchGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents Field As System.Windows.Forms.Panel
    Friend WithEvents lblCF As System.Windows.Forms.Label
    Friend WithEvents lblRF As System.Windows.Forms.Label
    Friend WithEvents lbl3B As System.Windows.Forms.Label
    Friend WithEvents lblP As System.Windows.Forms.Label
    Friend WithEvents lbl1B As System.Windows.Forms.Label
    Friend WithEvents lblSS As System.Windows.Forms.Label
    Friend WithEvents lbl2B As System.Windows.Forms.Label
    Friend WithEvents lblLF As System.Windows.Forms.Label
    Friend WithEvents lblLC As System.Windows.Forms.Label
    Friend WithEvents lblRC As System.Windows.Forms.Label
    Friend WithEvents lblSF As System.Windows.Forms.Label
    Friend WithEvents cmbGames As System.Windows.Forms.ComboBox
    Friend WithEvents GameLineupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblDH As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonHeaderGroup1 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents LineupGridView As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents BatOrder As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KryptonPanel3 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonHeaderGroup2 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents BenchGridView As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExistsDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PlayerNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GameIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayerIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InningDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PositionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatOrderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cbInn1 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents cbInn6 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents cbInn2 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents cbInn4 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents cbInn5 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents cbInn3 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents cbInn9 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents cbInn8 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents cbInn7 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents cbInnX As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckSet1 As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
