Partial Class frmQuickStats
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlgrpBatting = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.GIDP = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.G = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OPS = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LOB = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.BB = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AB = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PA = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SBP = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OBP = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SLG = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.AVG = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.XB = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.TB = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.OB = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SAC = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CS = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SB = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FC = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ROE = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.HR = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.R = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.RBI = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.HBP = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Triples = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Doubles = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Singles = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.H = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.K = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel49 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.FRange = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FCS = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FLDP = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FSB = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FPB = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FE = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FDP = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FA = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FPO = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FTC = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.FInn = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel75 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel83 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel84 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel85 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel86 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel87 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel88 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel89 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel90 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel91 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlgrpPitching = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.PWHIP = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PBK = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PHold = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PGFRatio = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PBS = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PApp = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PIP = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PERA = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PCG = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PSaves = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PLosses = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PWins = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PWP = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PStrikes = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PBalls = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PHBP = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PGB = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.P2B = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.P3B = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PHR = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PFB = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.P1B = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PBB = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PK = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PER = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PR = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.PBF = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel60 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel61 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel62 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel63 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel64 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel65 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel66 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel67 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel68 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel69 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel70 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel71 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel72 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel73 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel74 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Filter1 = New StatManager.Filter()
        CType(Me.pnlgrpBatting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlgrpBatting.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlgrpBatting.Panel.SuspendLayout()
        Me.pnlgrpBatting.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        CType(Me.pnlgrpPitching, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlgrpPitching.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlgrpPitching.Panel.SuspendLayout()
        Me.pnlgrpPitching.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlgrpBatting
        '
        Me.pnlgrpBatting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlgrpBatting.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.pnlgrpBatting.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderSystem
        Me.pnlgrpBatting.Location = New System.Drawing.Point(3, 144)
        Me.pnlgrpBatting.Name = "pnlgrpBatting"
        '
        'pnlgrpBatting.Panel
        '
        Me.pnlgrpBatting.Panel.Controls.Add(Me.GIDP)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel35)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.G)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel27)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.OPS)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel29)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.LOB)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel28)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel16)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.BB)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.AB)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.PA)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.SBP)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.OBP)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.SLG)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.AVG)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.XB)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.TB)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.OB)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.SAC)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.CS)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.SB)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.FC)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.ROE)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.HR)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.R)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.RBI)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.HBP)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.Triples)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.Doubles)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.Singles)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.H)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.K)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel24)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel23)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel22)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel21)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel20)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel18)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel7)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel5)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel4)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel6)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel2)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel17)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel15)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel19)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel13)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel1)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel3)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel12)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel11)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel10)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel14)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel9)
        Me.pnlgrpBatting.Panel.Controls.Add(Me.KryptonLabel8)
        Me.pnlgrpBatting.Size = New System.Drawing.Size(542, 135)
        Me.pnlgrpBatting.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.pnlgrpBatting.StateNormal.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.pnlgrpBatting.StateNormal.Border.Rounding = 4
        Me.pnlgrpBatting.TabIndex = 3
        '
        'GIDP
        '
        Me.GIDP.AutoSize = False
        Me.GIDP.Location = New System.Drawing.Point(306, 103)
        Me.GIDP.Name = "GIDP"
        Me.GIDP.Size = New System.Drawing.Size(45, 20)
        Me.GIDP.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.GIDP.TabIndex = 54
        Me.GIDP.Text = "0"
        Me.GIDP.Values.ExtraText = ""
        Me.GIDP.Values.Image = Nothing
        Me.GIDP.Values.Text = "0"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(273, 103)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel35.TabIndex = 53
        Me.KryptonLabel35.Text = "GIDP:"
        Me.KryptonLabel35.Values.ExtraText = ""
        Me.KryptonLabel35.Values.Image = Nothing
        Me.KryptonLabel35.Values.Text = "GIDP:"
        '
        'G
        '
        Me.G.AutoSize = False
        Me.G.Location = New System.Drawing.Point(35, 3)
        Me.G.Name = "G"
        Me.G.Size = New System.Drawing.Size(45, 20)
        Me.G.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.G.TabIndex = 52
        Me.G.Text = "0"
        Me.G.Values.ExtraText = ""
        Me.G.Values.Image = Nothing
        Me.G.Values.Text = "0"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(22, 20)
        Me.KryptonLabel27.TabIndex = 51
        Me.KryptonLabel27.Text = "G:"
        Me.KryptonLabel27.Values.ExtraText = ""
        Me.KryptonLabel27.Values.Image = Nothing
        Me.KryptonLabel27.Values.Text = "G:"
        '
        'OPS
        '
        Me.OPS.AutoSize = False
        Me.OPS.Location = New System.Drawing.Point(491, 53)
        Me.OPS.Name = "OPS"
        Me.OPS.Size = New System.Drawing.Size(45, 20)
        Me.OPS.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.OPS.TabIndex = 50
        Me.OPS.Text = "0"
        Me.OPS.Values.ExtraText = ""
        Me.OPS.Values.Image = Nothing
        Me.OPS.Values.Text = "0"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Location = New System.Drawing.Point(453, 53)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(36, 20)
        Me.KryptonLabel29.TabIndex = 49
        Me.KryptonLabel29.Text = "OPS:"
        Me.KryptonLabel29.Values.ExtraText = ""
        Me.KryptonLabel29.Values.Image = Nothing
        Me.KryptonLabel29.Values.Text = "OPS:"
        '
        'LOB
        '
        Me.LOB.AutoSize = False
        Me.LOB.Location = New System.Drawing.Point(306, 53)
        Me.LOB.Name = "LOB"
        Me.LOB.Size = New System.Drawing.Size(45, 21)
        Me.LOB.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.LOB.TabIndex = 48
        Me.LOB.Text = "0"
        Me.LOB.Values.ExtraText = ""
        Me.LOB.Values.Image = Nothing
        Me.LOB.Values.Text = "0"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Location = New System.Drawing.Point(273, 53)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(35, 20)
        Me.KryptonLabel28.TabIndex = 47
        Me.KryptonLabel28.Text = "LOB:"
        Me.KryptonLabel28.Values.ExtraText = ""
        Me.KryptonLabel28.Values.Image = Nothing
        Me.KryptonLabel28.Values.Text = "LOB:"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(3, 28)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(28, 20)
        Me.KryptonLabel16.TabIndex = 15
        Me.KryptonLabel16.Text = "PA:"
        Me.KryptonLabel16.Values.ExtraText = ""
        Me.KryptonLabel16.Values.Image = Nothing
        Me.KryptonLabel16.Values.Text = "PA:"
        '
        'BB
        '
        Me.BB.AutoSize = False
        Me.BB.Location = New System.Drawing.Point(35, 78)
        Me.BB.Name = "BB"
        Me.BB.Size = New System.Drawing.Size(45, 20)
        Me.BB.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.BB.TabIndex = 25
        Me.BB.Text = "0"
        Me.BB.Values.ExtraText = ""
        Me.BB.Values.Image = Nothing
        Me.BB.Values.Text = "0"
        '
        'AB
        '
        Me.AB.AutoSize = False
        Me.AB.Location = New System.Drawing.Point(35, 53)
        Me.AB.Name = "AB"
        Me.AB.Size = New System.Drawing.Size(45, 20)
        Me.AB.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.AB.TabIndex = 24
        Me.AB.Text = "0"
        Me.AB.Values.ExtraText = ""
        Me.AB.Values.Image = Nothing
        Me.AB.Values.Text = "0"
        '
        'PA
        '
        Me.PA.AutoSize = False
        Me.PA.Location = New System.Drawing.Point(35, 28)
        Me.PA.Name = "PA"
        Me.PA.Size = New System.Drawing.Size(45, 20)
        Me.PA.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PA.TabIndex = 4
        Me.PA.Text = "0"
        Me.PA.Values.ExtraText = ""
        Me.PA.Values.Image = Nothing
        Me.PA.Values.Text = "0"
        '
        'SBP
        '
        Me.SBP.AutoSize = False
        Me.SBP.Location = New System.Drawing.Point(491, 28)
        Me.SBP.Name = "SBP"
        Me.SBP.Size = New System.Drawing.Size(45, 20)
        Me.SBP.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.SBP.TabIndex = 46
        Me.SBP.Text = "0"
        Me.SBP.Values.ExtraText = ""
        Me.SBP.Values.Image = Nothing
        Me.SBP.Values.Text = "0"
        '
        'OBP
        '
        Me.OBP.AutoSize = False
        Me.OBP.Location = New System.Drawing.Point(491, 3)
        Me.OBP.Name = "OBP"
        Me.OBP.Size = New System.Drawing.Size(45, 20)
        Me.OBP.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.OBP.TabIndex = 45
        Me.OBP.Text = "0"
        Me.OBP.Values.ExtraText = ""
        Me.OBP.Values.Image = Nothing
        Me.OBP.Values.Text = "0"
        '
        'SLG
        '
        Me.SLG.AutoSize = False
        Me.SLG.Location = New System.Drawing.Point(401, 103)
        Me.SLG.Name = "SLG"
        Me.SLG.Size = New System.Drawing.Size(45, 20)
        Me.SLG.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.SLG.TabIndex = 44
        Me.SLG.Text = "0"
        Me.SLG.Values.ExtraText = ""
        Me.SLG.Values.Image = Nothing
        Me.SLG.Values.Text = "0"
        '
        'AVG
        '
        Me.AVG.AutoSize = False
        Me.AVG.Location = New System.Drawing.Point(401, 78)
        Me.AVG.Name = "AVG"
        Me.AVG.Size = New System.Drawing.Size(45, 20)
        Me.AVG.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.AVG.TabIndex = 43
        Me.AVG.Text = "0"
        Me.AVG.Values.ExtraText = ""
        Me.AVG.Values.Image = Nothing
        Me.AVG.Values.Text = "0"
        '
        'XB
        '
        Me.XB.AutoSize = False
        Me.XB.Location = New System.Drawing.Point(401, 53)
        Me.XB.Name = "XB"
        Me.XB.Size = New System.Drawing.Size(45, 20)
        Me.XB.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.XB.TabIndex = 42
        Me.XB.Text = "0"
        Me.XB.Values.ExtraText = ""
        Me.XB.Values.Image = Nothing
        Me.XB.Values.Text = "0"
        '
        'TB
        '
        Me.TB.AutoSize = False
        Me.TB.Location = New System.Drawing.Point(401, 28)
        Me.TB.Name = "TB"
        Me.TB.Size = New System.Drawing.Size(45, 20)
        Me.TB.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.TB.TabIndex = 41
        Me.TB.Text = "0"
        Me.TB.Values.ExtraText = ""
        Me.TB.Values.Image = Nothing
        Me.TB.Values.Text = "0"
        '
        'OB
        '
        Me.OB.AutoSize = False
        Me.OB.Location = New System.Drawing.Point(401, 3)
        Me.OB.Name = "OB"
        Me.OB.Size = New System.Drawing.Size(45, 20)
        Me.OB.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.OB.TabIndex = 40
        Me.OB.Text = "0"
        Me.OB.Values.ExtraText = ""
        Me.OB.Values.Image = Nothing
        Me.OB.Values.Text = "0"
        '
        'SAC
        '
        Me.SAC.AutoSize = False
        Me.SAC.Location = New System.Drawing.Point(306, 78)
        Me.SAC.Name = "SAC"
        Me.SAC.Size = New System.Drawing.Size(45, 20)
        Me.SAC.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.SAC.TabIndex = 39
        Me.SAC.Text = "0"
        Me.SAC.Values.ExtraText = ""
        Me.SAC.Values.Image = Nothing
        Me.SAC.Values.Text = "0"
        '
        'CS
        '
        Me.CS.AutoSize = False
        Me.CS.Location = New System.Drawing.Point(306, 28)
        Me.CS.Name = "CS"
        Me.CS.Size = New System.Drawing.Size(45, 21)
        Me.CS.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.CS.TabIndex = 38
        Me.CS.Text = "0"
        Me.CS.Values.ExtraText = ""
        Me.CS.Values.Image = Nothing
        Me.CS.Values.Text = "0"
        '
        'SB
        '
        Me.SB.AutoSize = False
        Me.SB.Location = New System.Drawing.Point(306, 3)
        Me.SB.Name = "SB"
        Me.SB.Size = New System.Drawing.Size(45, 20)
        Me.SB.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.SB.TabIndex = 37
        Me.SB.Text = "0"
        Me.SB.Values.ExtraText = ""
        Me.SB.Values.Image = Nothing
        Me.SB.Values.Text = "0"
        '
        'FC
        '
        Me.FC.AutoSize = False
        Me.FC.Location = New System.Drawing.Point(222, 103)
        Me.FC.Name = "FC"
        Me.FC.Size = New System.Drawing.Size(45, 20)
        Me.FC.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.FC.TabIndex = 36
        Me.FC.Text = "0"
        Me.FC.Values.ExtraText = ""
        Me.FC.Values.Image = Nothing
        Me.FC.Values.Text = "0"
        '
        'ROE
        '
        Me.ROE.AutoSize = False
        Me.ROE.Location = New System.Drawing.Point(222, 78)
        Me.ROE.Name = "ROE"
        Me.ROE.Size = New System.Drawing.Size(45, 20)
        Me.ROE.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.ROE.TabIndex = 35
        Me.ROE.Text = "0"
        Me.ROE.Values.ExtraText = ""
        Me.ROE.Values.Image = Nothing
        Me.ROE.Values.Text = "0"
        '
        'HR
        '
        Me.HR.AutoSize = False
        Me.HR.Location = New System.Drawing.Point(120, 103)
        Me.HR.Name = "HR"
        Me.HR.Size = New System.Drawing.Size(45, 20)
        Me.HR.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.HR.TabIndex = 34
        Me.HR.Text = "0"
        Me.HR.Values.ExtraText = ""
        Me.HR.Values.Image = Nothing
        Me.HR.Values.Text = "0"
        '
        'R
        '
        Me.R.AutoSize = False
        Me.R.Location = New System.Drawing.Point(222, 3)
        Me.R.Name = "R"
        Me.R.Size = New System.Drawing.Size(45, 20)
        Me.R.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.R.TabIndex = 33
        Me.R.Text = "0"
        Me.R.Values.ExtraText = ""
        Me.R.Values.Image = Nothing
        Me.R.Values.Text = "0"
        '
        'RBI
        '
        Me.RBI.AutoSize = False
        Me.RBI.Location = New System.Drawing.Point(222, 28)
        Me.RBI.Name = "RBI"
        Me.RBI.Size = New System.Drawing.Size(45, 20)
        Me.RBI.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.RBI.TabIndex = 32
        Me.RBI.Text = "0"
        Me.RBI.Values.ExtraText = ""
        Me.RBI.Values.Image = Nothing
        Me.RBI.Values.Text = "0"
        '
        'HBP
        '
        Me.HBP.AutoSize = False
        Me.HBP.Location = New System.Drawing.Point(222, 53)
        Me.HBP.Name = "HBP"
        Me.HBP.Size = New System.Drawing.Size(45, 21)
        Me.HBP.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.HBP.TabIndex = 31
        Me.HBP.Text = "0"
        Me.HBP.Values.ExtraText = ""
        Me.HBP.Values.Image = Nothing
        Me.HBP.Values.Text = "0"
        '
        'Triples
        '
        Me.Triples.AutoSize = False
        Me.Triples.Location = New System.Drawing.Point(120, 78)
        Me.Triples.Name = "Triples"
        Me.Triples.Size = New System.Drawing.Size(45, 21)
        Me.Triples.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.Triples.TabIndex = 30
        Me.Triples.Text = "0"
        Me.Triples.Values.ExtraText = ""
        Me.Triples.Values.Image = Nothing
        Me.Triples.Values.Text = "0"
        '
        'Doubles
        '
        Me.Doubles.AutoSize = False
        Me.Doubles.Location = New System.Drawing.Point(120, 53)
        Me.Doubles.Name = "Doubles"
        Me.Doubles.Size = New System.Drawing.Size(45, 20)
        Me.Doubles.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.Doubles.TabIndex = 29
        Me.Doubles.Text = "0"
        Me.Doubles.Values.ExtraText = ""
        Me.Doubles.Values.Image = Nothing
        Me.Doubles.Values.Text = "0"
        '
        'Singles
        '
        Me.Singles.AutoSize = False
        Me.Singles.Location = New System.Drawing.Point(120, 28)
        Me.Singles.Name = "Singles"
        Me.Singles.Size = New System.Drawing.Size(45, 20)
        Me.Singles.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.Singles.TabIndex = 28
        Me.Singles.Text = "0"
        Me.Singles.Values.ExtraText = ""
        Me.Singles.Values.Image = Nothing
        Me.Singles.Values.Text = "0"
        '
        'H
        '
        Me.H.AutoSize = False
        Me.H.Location = New System.Drawing.Point(120, 3)
        Me.H.Name = "H"
        Me.H.Size = New System.Drawing.Size(45, 20)
        Me.H.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.H.TabIndex = 27
        Me.H.Text = "0"
        Me.H.Values.ExtraText = ""
        Me.H.Values.Image = Nothing
        Me.H.Values.Text = "0"
        '
        'K
        '
        Me.K.AutoSize = False
        Me.K.Location = New System.Drawing.Point(35, 103)
        Me.K.Name = "K"
        Me.K.Size = New System.Drawing.Size(45, 20)
        Me.K.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.K.TabIndex = 26
        Me.K.Text = "0"
        Me.K.Values.ExtraText = ""
        Me.K.Values.Image = Nothing
        Me.K.Values.Text = "0"
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Location = New System.Drawing.Point(453, 28)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(34, 20)
        Me.KryptonLabel24.TabIndex = 23
        Me.KryptonLabel24.Text = "SBP:"
        Me.KryptonLabel24.Values.ExtraText = ""
        Me.KryptonLabel24.Values.Image = Nothing
        Me.KryptonLabel24.Values.Text = "SBP:"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Location = New System.Drawing.Point(453, 3)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(36, 20)
        Me.KryptonLabel23.TabIndex = 22
        Me.KryptonLabel23.Text = "OBP:"
        Me.KryptonLabel23.Values.ExtraText = ""
        Me.KryptonLabel23.Values.Image = Nothing
        Me.KryptonLabel23.Values.Text = "OBP:"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(363, 103)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(34, 20)
        Me.KryptonLabel22.TabIndex = 21
        Me.KryptonLabel22.Text = "SLG:"
        Me.KryptonLabel22.Values.ExtraText = ""
        Me.KryptonLabel22.Values.Image = Nothing
        Me.KryptonLabel22.Values.Text = "SLG:"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Location = New System.Drawing.Point(273, 78)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(35, 20)
        Me.KryptonLabel21.TabIndex = 20
        Me.KryptonLabel21.Text = "SAC:"
        Me.KryptonLabel21.Values.ExtraText = ""
        Me.KryptonLabel21.Values.Image = Nothing
        Me.KryptonLabel21.Values.Text = "SAC:"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(182, 28)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(31, 20)
        Me.KryptonLabel20.TabIndex = 19
        Me.KryptonLabel20.Text = "RBI:"
        Me.KryptonLabel20.Values.ExtraText = ""
        Me.KryptonLabel20.Values.Image = Nothing
        Me.KryptonLabel20.Values.Text = "RBI:"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(182, 53)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(36, 20)
        Me.KryptonLabel18.TabIndex = 17
        Me.KryptonLabel18.Text = "HBP:"
        Me.KryptonLabel18.Values.ExtraText = ""
        Me.KryptonLabel18.Values.Image = Nothing
        Me.KryptonLabel18.Values.Text = "HBP:"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(363, 53)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(28, 20)
        Me.KryptonLabel7.TabIndex = 6
        Me.KryptonLabel7.Text = "XB:"
        Me.KryptonLabel7.Values.ExtraText = ""
        Me.KryptonLabel7.Values.Image = Nothing
        Me.KryptonLabel7.Values.Text = "XB:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(363, 28)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel5.TabIndex = 4
        Me.KryptonLabel5.Text = "TB:"
        Me.KryptonLabel5.Values.ExtraText = ""
        Me.KryptonLabel5.Values.Image = Nothing
        Me.KryptonLabel5.Values.Text = "TB:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(273, 28)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel4.TabIndex = 3
        Me.KryptonLabel4.Text = "CS:"
        Me.KryptonLabel4.Values.ExtraText = ""
        Me.KryptonLabel4.Values.Image = Nothing
        Me.KryptonLabel4.Values.Text = "CS:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(363, 3)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel6.TabIndex = 5
        Me.KryptonLabel6.Text = "OB:"
        Me.KryptonLabel6.Values.ExtraText = ""
        Me.KryptonLabel6.Values.Image = Nothing
        Me.KryptonLabel6.Values.Text = "OB:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(273, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel2.TabIndex = 1
        Me.KryptonLabel2.Text = "SB:"
        Me.KryptonLabel2.Values.ExtraText = ""
        Me.KryptonLabel2.Values.Image = Nothing
        Me.KryptonLabel2.Values.Text = "SB:"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(183, 103)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel17.TabIndex = 16
        Me.KryptonLabel17.Text = "FC:"
        Me.KryptonLabel17.Values.ExtraText = ""
        Me.KryptonLabel17.Values.Image = Nothing
        Me.KryptonLabel17.Values.Text = "FC:"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(3, 53)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(28, 20)
        Me.KryptonLabel15.TabIndex = 14
        Me.KryptonLabel15.Text = "AB:"
        Me.KryptonLabel15.Values.ExtraText = ""
        Me.KryptonLabel15.Values.Image = Nothing
        Me.KryptonLabel15.Values.Text = "AB:"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(183, 3)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(21, 20)
        Me.KryptonLabel19.TabIndex = 18
        Me.KryptonLabel19.Text = "R:"
        Me.KryptonLabel19.Values.ExtraText = ""
        Me.KryptonLabel19.Values.Image = Nothing
        Me.KryptonLabel19.Values.Text = "R:"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(3, 78)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel13.TabIndex = 12
        Me.KryptonLabel13.Text = "BB:"
        Me.KryptonLabel13.Values.ExtraText = ""
        Me.KryptonLabel13.Values.Image = Nothing
        Me.KryptonLabel13.Values.Text = "BB:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 103)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(20, 20)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Text = "K:"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "K:"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(94, 3)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(22, 20)
        Me.KryptonLabel3.TabIndex = 2
        Me.KryptonLabel3.Text = "H:"
        Me.KryptonLabel3.Values.ExtraText = ""
        Me.KryptonLabel3.Values.Image = Nothing
        Me.KryptonLabel3.Values.Text = "H:"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(93, 28)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel12.TabIndex = 11
        Me.KryptonLabel12.Text = "1B:"
        Me.KryptonLabel12.Values.ExtraText = ""
        Me.KryptonLabel12.Values.Image = Nothing
        Me.KryptonLabel12.Values.Text = "1B:"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(93, 53)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel11.TabIndex = 10
        Me.KryptonLabel11.Text = "2B:"
        Me.KryptonLabel11.Values.ExtraText = ""
        Me.KryptonLabel11.Values.Image = Nothing
        Me.KryptonLabel11.Values.Text = "2B:"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(93, 78)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel10.TabIndex = 9
        Me.KryptonLabel10.Text = "3B:"
        Me.KryptonLabel10.Values.ExtraText = ""
        Me.KryptonLabel10.Values.Image = Nothing
        Me.KryptonLabel10.Values.Text = "3B:"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(93, 103)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(29, 20)
        Me.KryptonLabel14.TabIndex = 13
        Me.KryptonLabel14.Text = "HR:"
        Me.KryptonLabel14.Values.ExtraText = ""
        Me.KryptonLabel14.Values.Image = Nothing
        Me.KryptonLabel14.Values.Text = "HR:"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(183, 78)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(36, 20)
        Me.KryptonLabel9.TabIndex = 8
        Me.KryptonLabel9.Text = "ROE:"
        Me.KryptonLabel9.Values.ExtraText = ""
        Me.KryptonLabel9.Values.Image = Nothing
        Me.KryptonLabel9.Values.Text = "ROE:"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(363, 78)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(37, 20)
        Me.KryptonLabel8.TabIndex = 7
        Me.KryptonLabel8.Text = "AVG:"
        Me.KryptonLabel8.Values.ExtraText = ""
        Me.KryptonLabel8.Values.Image = Nothing
        Me.KryptonLabel8.Values.Text = "AVG:"
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.Location = New System.Drawing.Point(8, 136)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel49.TabIndex = 47
        Me.KryptonLabel49.Text = "Batting"
        Me.KryptonLabel49.Values.ExtraText = ""
        Me.KryptonLabel49.Values.Image = Nothing
        Me.KryptonLabel49.Values.Text = "Batting"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel26)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel49)
        Me.KryptonPanel1.Controls.Add(Me.KryptonGroup1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel25)
        Me.KryptonPanel1.Controls.Add(Me.pnlgrpPitching)
        Me.KryptonPanel1.Controls.Add(Me.pnlgrpBatting)
        Me.KryptonPanel1.Controls.Add(Me.Filter1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(554, 541)
        Me.KryptonPanel1.TabIndex = 48
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Location = New System.Drawing.Point(8, 415)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(54, 20)
        Me.KryptonLabel26.TabIndex = 51
        Me.KryptonLabel26.Text = "Fielding"
        Me.KryptonLabel26.Values.ExtraText = ""
        Me.KryptonLabel26.Values.Image = Nothing
        Me.KryptonLabel26.Values.Text = "Fielding"
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonGroup1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderSystem
        Me.KryptonGroup1.Location = New System.Drawing.Point(3, 424)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.FRange)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel33)
        Me.KryptonGroup1.Panel.Controls.Add(Me.FCS)
        Me.KryptonGroup1.Panel.Controls.Add(Me.FLDP)
        Me.KryptonGroup1.Panel.Controls.Add(Me.FSB)
        Me.KryptonGroup1.Panel.Controls.Add(Me.FPB)
        Me.KryptonGroup1.Panel.Controls.Add(Me.FE)
        Me.KryptonGroup1.Panel.Controls.Add(Me.FDP)
        Me.KryptonGroup1.Panel.Controls.Add(Me.FA)
        Me.KryptonGroup1.Panel.Controls.Add(Me.FPO)
        Me.KryptonGroup1.Panel.Controls.Add(Me.FTC)
        Me.KryptonGroup1.Panel.Controls.Add(Me.FInn)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel75)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel83)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel84)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel85)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel86)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel87)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel88)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel89)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel90)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel91)
        Me.KryptonGroup1.Size = New System.Drawing.Size(542, 110)
        Me.KryptonGroup1.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup1.StateNormal.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.KryptonGroup1.StateNormal.Border.Rounding = 4
        Me.KryptonGroup1.TabIndex = 50
        '
        'FRange
        '
        Me.FRange.AutoSize = False
        Me.FRange.Location = New System.Drawing.Point(223, 53)
        Me.FRange.Name = "FRange"
        Me.FRange.Size = New System.Drawing.Size(45, 20)
        Me.FRange.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.FRange.TabIndex = 53
        Me.FRange.Text = "0"
        Me.FRange.Values.ExtraText = ""
        Me.FRange.Values.Image = Nothing
        Me.FRange.Values.Text = "0"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Location = New System.Drawing.Point(183, 53)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(48, 20)
        Me.KryptonLabel33.TabIndex = 52
        Me.KryptonLabel33.Text = "Range:"
        Me.KryptonLabel33.Values.ExtraText = ""
        Me.KryptonLabel33.Values.Image = Nothing
        Me.KryptonLabel33.Values.Text = "Range:"
        '
        'FCS
        '
        Me.FCS.AutoSize = False
        Me.FCS.Location = New System.Drawing.Point(223, 3)
        Me.FCS.Name = "FCS"
        Me.FCS.Size = New System.Drawing.Size(45, 20)
        Me.FCS.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.FCS.TabIndex = 34
        Me.FCS.Text = "0"
        Me.FCS.Values.ExtraText = ""
        Me.FCS.Values.Image = Nothing
        Me.FCS.Values.Text = "0"
        '
        'FLDP
        '
        Me.FLDP.AutoSize = False
        Me.FLDP.Location = New System.Drawing.Point(223, 28)
        Me.FLDP.Name = "FLDP"
        Me.FLDP.Size = New System.Drawing.Size(45, 20)
        Me.FLDP.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.FLDP.TabIndex = 33
        Me.FLDP.Text = "0"
        Me.FLDP.Values.ExtraText = ""
        Me.FLDP.Values.Image = Nothing
        Me.FLDP.Values.Text = "0"
        '
        'FSB
        '
        Me.FSB.AutoSize = False
        Me.FSB.Location = New System.Drawing.Point(120, 78)
        Me.FSB.Name = "FSB"
        Me.FSB.Size = New System.Drawing.Size(45, 20)
        Me.FSB.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.FSB.TabIndex = 30
        Me.FSB.Text = "0"
        Me.FSB.Values.ExtraText = ""
        Me.FSB.Values.Image = Nothing
        Me.FSB.Values.Text = "0"
        '
        'FPB
        '
        Me.FPB.AutoSize = False
        Me.FPB.Location = New System.Drawing.Point(120, 53)
        Me.FPB.Name = "FPB"
        Me.FPB.Size = New System.Drawing.Size(45, 20)
        Me.FPB.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.FPB.TabIndex = 29
        Me.FPB.Text = "0"
        Me.FPB.Values.ExtraText = ""
        Me.FPB.Values.Image = Nothing
        Me.FPB.Values.Text = "0"
        '
        'FE
        '
        Me.FE.AutoSize = False
        Me.FE.Location = New System.Drawing.Point(120, 28)
        Me.FE.Name = "FE"
        Me.FE.Size = New System.Drawing.Size(45, 20)
        Me.FE.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.FE.TabIndex = 28
        Me.FE.Text = "0"
        Me.FE.Values.ExtraText = ""
        Me.FE.Values.Image = Nothing
        Me.FE.Values.Text = "0"
        '
        'FDP
        '
        Me.FDP.AutoSize = False
        Me.FDP.Location = New System.Drawing.Point(120, 3)
        Me.FDP.Name = "FDP"
        Me.FDP.Size = New System.Drawing.Size(45, 20)
        Me.FDP.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.FDP.TabIndex = 27
        Me.FDP.Text = "0"
        Me.FDP.Values.ExtraText = ""
        Me.FDP.Values.Image = Nothing
        Me.FDP.Values.Text = "0"
        '
        'FA
        '
        Me.FA.AutoSize = False
        Me.FA.Location = New System.Drawing.Point(35, 78)
        Me.FA.Name = "FA"
        Me.FA.Size = New System.Drawing.Size(45, 22)
        Me.FA.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.FA.TabIndex = 26
        Me.FA.Text = "0"
        Me.FA.Values.ExtraText = ""
        Me.FA.Values.Image = Nothing
        Me.FA.Values.Text = "0"
        '
        'FPO
        '
        Me.FPO.AutoSize = False
        Me.FPO.Location = New System.Drawing.Point(35, 53)
        Me.FPO.Name = "FPO"
        Me.FPO.Size = New System.Drawing.Size(45, 20)
        Me.FPO.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.FPO.TabIndex = 25
        Me.FPO.Text = "0"
        Me.FPO.Values.ExtraText = ""
        Me.FPO.Values.Image = Nothing
        Me.FPO.Values.Text = "0"
        '
        'FTC
        '
        Me.FTC.AutoSize = False
        Me.FTC.Location = New System.Drawing.Point(35, 28)
        Me.FTC.Name = "FTC"
        Me.FTC.Size = New System.Drawing.Size(45, 20)
        Me.FTC.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.FTC.TabIndex = 24
        Me.FTC.Text = "0"
        Me.FTC.Values.ExtraText = ""
        Me.FTC.Values.Image = Nothing
        Me.FTC.Values.Text = "0"
        '
        'FInn
        '
        Me.FInn.AutoSize = False
        Me.FInn.Location = New System.Drawing.Point(35, 3)
        Me.FInn.Name = "FInn"
        Me.FInn.Size = New System.Drawing.Size(45, 20)
        Me.FInn.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.FInn.TabIndex = 4
        Me.FInn.Text = "0"
        Me.FInn.Values.ExtraText = ""
        Me.FInn.Values.Image = Nothing
        Me.FInn.Values.Text = "0"
        '
        'KryptonLabel75
        '
        Me.KryptonLabel75.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel75.Name = "KryptonLabel75"
        Me.KryptonLabel75.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel75.TabIndex = 15
        Me.KryptonLabel75.Text = "Inn:"
        Me.KryptonLabel75.Values.ExtraText = ""
        Me.KryptonLabel75.Values.Image = Nothing
        Me.KryptonLabel75.Values.Text = "Inn:"
        '
        'KryptonLabel83
        '
        Me.KryptonLabel83.Location = New System.Drawing.Point(3, 28)
        Me.KryptonLabel83.Name = "KryptonLabel83"
        Me.KryptonLabel83.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel83.TabIndex = 14
        Me.KryptonLabel83.Text = "TC:"
        Me.KryptonLabel83.Values.ExtraText = ""
        Me.KryptonLabel83.Values.Image = Nothing
        Me.KryptonLabel83.Values.Text = "TC:"
        '
        'KryptonLabel84
        '
        Me.KryptonLabel84.Location = New System.Drawing.Point(183, 28)
        Me.KryptonLabel84.Name = "KryptonLabel84"
        Me.KryptonLabel84.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel84.TabIndex = 18
        Me.KryptonLabel84.Text = "FLDP:"
        Me.KryptonLabel84.Values.ExtraText = ""
        Me.KryptonLabel84.Values.Image = Nothing
        Me.KryptonLabel84.Values.Text = "FLDP:"
        '
        'KryptonLabel85
        '
        Me.KryptonLabel85.Location = New System.Drawing.Point(3, 53)
        Me.KryptonLabel85.Name = "KryptonLabel85"
        Me.KryptonLabel85.Size = New System.Drawing.Size(29, 20)
        Me.KryptonLabel85.TabIndex = 12
        Me.KryptonLabel85.Text = "PO:"
        Me.KryptonLabel85.Values.ExtraText = ""
        Me.KryptonLabel85.Values.Image = Nothing
        Me.KryptonLabel85.Values.Text = "PO:"
        '
        'KryptonLabel86
        '
        Me.KryptonLabel86.Location = New System.Drawing.Point(3, 78)
        Me.KryptonLabel86.Name = "KryptonLabel86"
        Me.KryptonLabel86.Size = New System.Drawing.Size(21, 20)
        Me.KryptonLabel86.TabIndex = 0
        Me.KryptonLabel86.Text = "A:"
        Me.KryptonLabel86.Values.ExtraText = ""
        Me.KryptonLabel86.Values.Image = Nothing
        Me.KryptonLabel86.Values.Text = "A:"
        '
        'KryptonLabel87
        '
        Me.KryptonLabel87.Location = New System.Drawing.Point(93, 3)
        Me.KryptonLabel87.Name = "KryptonLabel87"
        Me.KryptonLabel87.Size = New System.Drawing.Size(29, 20)
        Me.KryptonLabel87.TabIndex = 2
        Me.KryptonLabel87.Text = "DP:"
        Me.KryptonLabel87.Values.ExtraText = ""
        Me.KryptonLabel87.Values.Image = Nothing
        Me.KryptonLabel87.Values.Text = "DP:"
        '
        'KryptonLabel88
        '
        Me.KryptonLabel88.Location = New System.Drawing.Point(93, 28)
        Me.KryptonLabel88.Name = "KryptonLabel88"
        Me.KryptonLabel88.Size = New System.Drawing.Size(19, 20)
        Me.KryptonLabel88.TabIndex = 11
        Me.KryptonLabel88.Text = "E:"
        Me.KryptonLabel88.Values.ExtraText = ""
        Me.KryptonLabel88.Values.Image = Nothing
        Me.KryptonLabel88.Values.Text = "E:"
        '
        'KryptonLabel89
        '
        Me.KryptonLabel89.Location = New System.Drawing.Point(93, 53)
        Me.KryptonLabel89.Name = "KryptonLabel89"
        Me.KryptonLabel89.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel89.TabIndex = 10
        Me.KryptonLabel89.Text = "PB:"
        Me.KryptonLabel89.Values.ExtraText = ""
        Me.KryptonLabel89.Values.Image = Nothing
        Me.KryptonLabel89.Values.Text = "PB:"
        '
        'KryptonLabel90
        '
        Me.KryptonLabel90.Location = New System.Drawing.Point(93, 78)
        Me.KryptonLabel90.Name = "KryptonLabel90"
        Me.KryptonLabel90.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel90.TabIndex = 9
        Me.KryptonLabel90.Text = "SB:"
        Me.KryptonLabel90.Values.ExtraText = ""
        Me.KryptonLabel90.Values.Image = Nothing
        Me.KryptonLabel90.Values.Text = "SB:"
        '
        'KryptonLabel91
        '
        Me.KryptonLabel91.Location = New System.Drawing.Point(183, 3)
        Me.KryptonLabel91.Name = "KryptonLabel91"
        Me.KryptonLabel91.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel91.TabIndex = 13
        Me.KryptonLabel91.Text = "CS:"
        Me.KryptonLabel91.Values.ExtraText = ""
        Me.KryptonLabel91.Values.Image = Nothing
        Me.KryptonLabel91.Values.Text = "CS:"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Location = New System.Drawing.Point(8, 283)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(55, 20)
        Me.KryptonLabel25.TabIndex = 49
        Me.KryptonLabel25.Text = "Pitching"
        Me.KryptonLabel25.Values.ExtraText = ""
        Me.KryptonLabel25.Values.Image = Nothing
        Me.KryptonLabel25.Values.Text = "Pitching"
        '
        'pnlgrpPitching
        '
        Me.pnlgrpPitching.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlgrpPitching.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.pnlgrpPitching.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderSystem
        Me.pnlgrpPitching.Location = New System.Drawing.Point(3, 293)
        Me.pnlgrpPitching.Name = "pnlgrpPitching"
        '
        'pnlgrpPitching.Panel
        '
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PWHIP)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PBK)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel36)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel34)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PHold)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel32)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PGFRatio)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel31)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PBS)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel30)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PApp)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PIP)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PERA)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PCG)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PSaves)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PLosses)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PWins)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PWP)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PStrikes)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PBalls)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PHBP)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PGB)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.P2B)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.P3B)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PHR)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PFB)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.P1B)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PBB)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PK)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PER)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PR)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.PBF)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel53)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel54)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel55)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel56)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel57)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel58)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel59)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel60)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel61)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel62)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel63)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel64)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel65)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel66)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel67)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel68)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel69)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel70)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel71)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel72)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel73)
        Me.pnlgrpPitching.Panel.Controls.Add(Me.KryptonLabel74)
        Me.pnlgrpPitching.Size = New System.Drawing.Size(542, 120)
        Me.pnlgrpPitching.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.pnlgrpPitching.StateNormal.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.pnlgrpPitching.StateNormal.Border.Rounding = 4
        Me.pnlgrpPitching.TabIndex = 48
        '
        'PWHIP
        '
        Me.PWHIP.AutoSize = False
        Me.PWHIP.Location = New System.Drawing.Point(491, 3)
        Me.PWHIP.Name = "PWHIP"
        Me.PWHIP.Size = New System.Drawing.Size(45, 20)
        Me.PWHIP.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PWHIP.TabIndex = 55
        Me.PWHIP.Text = "0"
        Me.PWHIP.Values.ExtraText = ""
        Me.PWHIP.Values.Image = Nothing
        Me.PWHIP.Values.Text = "0"
        '
        'PBK
        '
        Me.PBK.AutoSize = False
        Me.PBK.Location = New System.Drawing.Point(491, 25)
        Me.PBK.Name = "PBK"
        Me.PBK.Size = New System.Drawing.Size(45, 20)
        Me.PBK.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PBK.TabIndex = 54
        Me.PBK.Text = "0"
        Me.PBK.Values.ExtraText = ""
        Me.PBK.Values.Image = Nothing
        Me.PBK.Values.Text = "0"
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Location = New System.Drawing.Point(453, 25)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel36.TabIndex = 53
        Me.KryptonLabel36.Text = "BK:"
        Me.KryptonLabel36.Values.ExtraText = ""
        Me.KryptonLabel36.Values.Image = Nothing
        Me.KryptonLabel36.Values.Text = "BK:"
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.Location = New System.Drawing.Point(453, 3)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(44, 20)
        Me.KryptonLabel34.TabIndex = 51
        Me.KryptonLabel34.Text = "WHIP:"
        Me.KryptonLabel34.Values.ExtraText = ""
        Me.KryptonLabel34.Values.Image = Nothing
        Me.KryptonLabel34.Values.Text = "WHIP:"
        '
        'PHold
        '
        Me.PHold.AutoSize = False
        Me.PHold.Location = New System.Drawing.Point(401, 91)
        Me.PHold.Name = "PHold"
        Me.PHold.Size = New System.Drawing.Size(45, 20)
        Me.PHold.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PHold.TabIndex = 50
        Me.PHold.Text = "0"
        Me.PHold.Values.ExtraText = ""
        Me.PHold.Values.Image = Nothing
        Me.PHold.Values.Text = "0"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Location = New System.Drawing.Point(363, 91)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(36, 20)
        Me.KryptonLabel32.TabIndex = 49
        Me.KryptonLabel32.Text = "HLD:"
        Me.KryptonLabel32.Values.ExtraText = ""
        Me.KryptonLabel32.Values.Image = Nothing
        Me.KryptonLabel32.Values.Text = "HLD:"
        '
        'PGFRatio
        '
        Me.PGFRatio.AutoSize = False
        Me.PGFRatio.Location = New System.Drawing.Point(401, 69)
        Me.PGFRatio.Name = "PGFRatio"
        Me.PGFRatio.Size = New System.Drawing.Size(45, 20)
        Me.PGFRatio.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PGFRatio.TabIndex = 48
        Me.PGFRatio.Text = "0"
        Me.PGFRatio.Values.ExtraText = ""
        Me.PGFRatio.Values.Image = Nothing
        Me.PGFRatio.Values.Text = "0"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Location = New System.Drawing.Point(363, 69)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(33, 20)
        Me.KryptonLabel31.TabIndex = 47
        Me.KryptonLabel31.Text = "G/F:"
        Me.KryptonLabel31.Values.ExtraText = ""
        Me.KryptonLabel31.Values.Image = Nothing
        Me.KryptonLabel31.Values.Text = "G/F:"
        '
        'PBS
        '
        Me.PBS.AutoSize = False
        Me.PBS.Location = New System.Drawing.Point(401, 3)
        Me.PBS.Name = "PBS"
        Me.PBS.Size = New System.Drawing.Size(45, 20)
        Me.PBS.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PBS.TabIndex = 46
        Me.PBS.Text = "0"
        Me.PBS.Values.ExtraText = ""
        Me.PBS.Values.Image = Nothing
        Me.PBS.Values.Text = "0"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.Location = New System.Drawing.Point(363, 3)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel30.TabIndex = 45
        Me.KryptonLabel30.Text = "BS:"
        Me.KryptonLabel30.Values.ExtraText = ""
        Me.KryptonLabel30.Values.Image = Nothing
        Me.KryptonLabel30.Values.Text = "BS:"
        '
        'PApp
        '
        Me.PApp.AutoSize = False
        Me.PApp.Location = New System.Drawing.Point(35, 3)
        Me.PApp.Name = "PApp"
        Me.PApp.Size = New System.Drawing.Size(45, 20)
        Me.PApp.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PApp.TabIndex = 4
        Me.PApp.Text = "0"
        Me.PApp.Values.ExtraText = ""
        Me.PApp.Values.Image = Nothing
        Me.PApp.Values.Text = "0"
        '
        'PIP
        '
        Me.PIP.AutoSize = False
        Me.PIP.Location = New System.Drawing.Point(35, 25)
        Me.PIP.Name = "PIP"
        Me.PIP.Size = New System.Drawing.Size(45, 20)
        Me.PIP.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PIP.TabIndex = 24
        Me.PIP.Text = "0"
        Me.PIP.Values.ExtraText = ""
        Me.PIP.Values.Image = Nothing
        Me.PIP.Values.Text = "0"
        '
        'PERA
        '
        Me.PERA.AutoSize = False
        Me.PERA.Location = New System.Drawing.Point(401, 47)
        Me.PERA.Name = "PERA"
        Me.PERA.Size = New System.Drawing.Size(45, 20)
        Me.PERA.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PERA.TabIndex = 44
        Me.PERA.Text = "0"
        Me.PERA.Values.ExtraText = ""
        Me.PERA.Values.Image = Nothing
        Me.PERA.Values.Text = "0"
        '
        'PCG
        '
        Me.PCG.AutoSize = False
        Me.PCG.Location = New System.Drawing.Point(401, 25)
        Me.PCG.Name = "PCG"
        Me.PCG.Size = New System.Drawing.Size(45, 20)
        Me.PCG.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PCG.TabIndex = 43
        Me.PCG.Text = "0"
        Me.PCG.Values.ExtraText = ""
        Me.PCG.Values.Image = Nothing
        Me.PCG.Values.Text = "0"
        '
        'PSaves
        '
        Me.PSaves.AutoSize = False
        Me.PSaves.Location = New System.Drawing.Point(306, 91)
        Me.PSaves.Name = "PSaves"
        Me.PSaves.Size = New System.Drawing.Size(45, 20)
        Me.PSaves.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PSaves.TabIndex = 42
        Me.PSaves.Text = "0"
        Me.PSaves.Values.ExtraText = ""
        Me.PSaves.Values.Image = Nothing
        Me.PSaves.Values.Text = "0"
        '
        'PLosses
        '
        Me.PLosses.AutoSize = False
        Me.PLosses.Location = New System.Drawing.Point(306, 69)
        Me.PLosses.Name = "PLosses"
        Me.PLosses.Size = New System.Drawing.Size(45, 20)
        Me.PLosses.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PLosses.TabIndex = 41
        Me.PLosses.Text = "0"
        Me.PLosses.Values.ExtraText = ""
        Me.PLosses.Values.Image = Nothing
        Me.PLosses.Values.Text = "0"
        '
        'PWins
        '
        Me.PWins.AutoSize = False
        Me.PWins.Location = New System.Drawing.Point(306, 47)
        Me.PWins.Name = "PWins"
        Me.PWins.Size = New System.Drawing.Size(45, 20)
        Me.PWins.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PWins.TabIndex = 40
        Me.PWins.Text = "0"
        Me.PWins.Values.ExtraText = ""
        Me.PWins.Values.Image = Nothing
        Me.PWins.Values.Text = "0"
        '
        'PWP
        '
        Me.PWP.AutoSize = False
        Me.PWP.Location = New System.Drawing.Point(222, 91)
        Me.PWP.Name = "PWP"
        Me.PWP.Size = New System.Drawing.Size(45, 20)
        Me.PWP.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PWP.TabIndex = 39
        Me.PWP.Text = "0"
        Me.PWP.Values.ExtraText = ""
        Me.PWP.Values.Image = Nothing
        Me.PWP.Values.Text = "0"
        '
        'PStrikes
        '
        Me.PStrikes.AutoSize = False
        Me.PStrikes.Location = New System.Drawing.Point(313, 25)
        Me.PStrikes.Name = "PStrikes"
        Me.PStrikes.Size = New System.Drawing.Size(38, 20)
        Me.PStrikes.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PStrikes.TabIndex = 38
        Me.PStrikes.Text = "0"
        Me.PStrikes.Values.ExtraText = ""
        Me.PStrikes.Values.Image = Nothing
        Me.PStrikes.Values.Text = "0"
        '
        'PBalls
        '
        Me.PBalls.AutoSize = False
        Me.PBalls.Location = New System.Drawing.Point(306, 3)
        Me.PBalls.Name = "PBalls"
        Me.PBalls.Size = New System.Drawing.Size(45, 20)
        Me.PBalls.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PBalls.TabIndex = 37
        Me.PBalls.Text = "0"
        Me.PBalls.Values.ExtraText = ""
        Me.PBalls.Values.Image = Nothing
        Me.PBalls.Values.Text = "0"
        '
        'PHBP
        '
        Me.PHBP.AutoSize = False
        Me.PHBP.Location = New System.Drawing.Point(222, 69)
        Me.PHBP.Name = "PHBP"
        Me.PHBP.Size = New System.Drawing.Size(45, 20)
        Me.PHBP.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PHBP.TabIndex = 36
        Me.PHBP.Text = "0"
        Me.PHBP.Values.ExtraText = ""
        Me.PHBP.Values.Image = Nothing
        Me.PHBP.Values.Text = "0"
        '
        'PGB
        '
        Me.PGB.AutoSize = False
        Me.PGB.Location = New System.Drawing.Point(222, 47)
        Me.PGB.Name = "PGB"
        Me.PGB.Size = New System.Drawing.Size(45, 20)
        Me.PGB.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PGB.TabIndex = 35
        Me.PGB.Text = "0"
        Me.PGB.Values.ExtraText = ""
        Me.PGB.Values.Image = Nothing
        Me.PGB.Values.Text = "0"
        '
        'P2B
        '
        Me.P2B.AutoSize = False
        Me.P2B.Location = New System.Drawing.Point(131, 69)
        Me.P2B.Name = "P2B"
        Me.P2B.Size = New System.Drawing.Size(45, 20)
        Me.P2B.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.P2B.TabIndex = 34
        Me.P2B.Text = "0"
        Me.P2B.Values.ExtraText = ""
        Me.P2B.Values.Image = Nothing
        Me.P2B.Values.Text = "0"
        '
        'P3B
        '
        Me.P3B.AutoSize = False
        Me.P3B.Location = New System.Drawing.Point(133, 91)
        Me.P3B.Name = "P3B"
        Me.P3B.Size = New System.Drawing.Size(45, 20)
        Me.P3B.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.P3B.TabIndex = 33
        Me.P3B.Text = "0"
        Me.P3B.Values.ExtraText = ""
        Me.P3B.Values.Image = Nothing
        Me.P3B.Values.Text = "0"
        '
        'PHR
        '
        Me.PHR.AutoSize = False
        Me.PHR.Location = New System.Drawing.Point(222, 3)
        Me.PHR.Name = "PHR"
        Me.PHR.Size = New System.Drawing.Size(45, 20)
        Me.PHR.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PHR.TabIndex = 32
        Me.PHR.Text = "0"
        Me.PHR.Values.ExtraText = ""
        Me.PHR.Values.Image = Nothing
        Me.PHR.Values.Text = "0"
        '
        'PFB
        '
        Me.PFB.AutoSize = False
        Me.PFB.Location = New System.Drawing.Point(222, 25)
        Me.PFB.Name = "PFB"
        Me.PFB.Size = New System.Drawing.Size(45, 20)
        Me.PFB.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PFB.TabIndex = 31
        Me.PFB.Text = "0"
        Me.PFB.Values.ExtraText = ""
        Me.PFB.Values.Image = Nothing
        Me.PFB.Values.Text = "0"
        '
        'P1B
        '
        Me.P1B.AutoSize = False
        Me.P1B.Location = New System.Drawing.Point(132, 47)
        Me.P1B.Name = "P1B"
        Me.P1B.Size = New System.Drawing.Size(45, 20)
        Me.P1B.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.P1B.TabIndex = 30
        Me.P1B.Text = "0"
        Me.P1B.Values.ExtraText = ""
        Me.P1B.Values.Image = Nothing
        Me.P1B.Values.Text = "0"
        '
        'PBB
        '
        Me.PBB.AutoSize = False
        Me.PBB.Location = New System.Drawing.Point(132, 25)
        Me.PBB.Name = "PBB"
        Me.PBB.Size = New System.Drawing.Size(45, 20)
        Me.PBB.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PBB.TabIndex = 29
        Me.PBB.Text = "0"
        Me.PBB.Values.ExtraText = ""
        Me.PBB.Values.Image = Nothing
        Me.PBB.Values.Text = "0"
        '
        'PK
        '
        Me.PK.AutoSize = False
        Me.PK.Location = New System.Drawing.Point(132, 3)
        Me.PK.Name = "PK"
        Me.PK.Size = New System.Drawing.Size(45, 20)
        Me.PK.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PK.TabIndex = 28
        Me.PK.Text = "0"
        Me.PK.Values.ExtraText = ""
        Me.PK.Values.Image = Nothing
        Me.PK.Values.Text = "0"
        '
        'PER
        '
        Me.PER.AutoSize = False
        Me.PER.Location = New System.Drawing.Point(35, 91)
        Me.PER.Name = "PER"
        Me.PER.Size = New System.Drawing.Size(45, 20)
        Me.PER.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PER.TabIndex = 27
        Me.PER.Text = "0"
        Me.PER.Values.ExtraText = ""
        Me.PER.Values.Image = Nothing
        Me.PER.Values.Text = "0"
        '
        'PR
        '
        Me.PR.AutoSize = False
        Me.PR.Location = New System.Drawing.Point(35, 69)
        Me.PR.Name = "PR"
        Me.PR.Size = New System.Drawing.Size(45, 20)
        Me.PR.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PR.TabIndex = 26
        Me.PR.Text = "0"
        Me.PR.Values.ExtraText = ""
        Me.PR.Values.Image = Nothing
        Me.PR.Values.Text = "0"
        '
        'PBF
        '
        Me.PBF.AutoSize = False
        Me.PBF.Location = New System.Drawing.Point(35, 47)
        Me.PBF.Name = "PBF"
        Me.PBF.Size = New System.Drawing.Size(45, 20)
        Me.PBF.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PBF.TabIndex = 25
        Me.PBF.Text = "0"
        Me.PBF.Values.ExtraText = ""
        Me.PBF.Values.Image = Nothing
        Me.PBF.Values.Text = "0"
        '
        'KryptonLabel53
        '
        Me.KryptonLabel53.Location = New System.Drawing.Point(363, 47)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.Size = New System.Drawing.Size(35, 20)
        Me.KryptonLabel53.TabIndex = 21
        Me.KryptonLabel53.Text = "ERA:"
        Me.KryptonLabel53.Values.ExtraText = ""
        Me.KryptonLabel53.Values.Image = Nothing
        Me.KryptonLabel53.Values.Text = "ERA:"
        '
        'KryptonLabel54
        '
        Me.KryptonLabel54.Location = New System.Drawing.Point(183, 91)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.Size = New System.Drawing.Size(32, 20)
        Me.KryptonLabel54.TabIndex = 20
        Me.KryptonLabel54.Text = "WP:"
        Me.KryptonLabel54.Values.ExtraText = ""
        Me.KryptonLabel54.Values.Image = Nothing
        Me.KryptonLabel54.Values.Text = "WP:"
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.Location = New System.Drawing.Point(182, 3)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(29, 20)
        Me.KryptonLabel55.TabIndex = 19
        Me.KryptonLabel55.Text = "HR:"
        Me.KryptonLabel55.Values.ExtraText = ""
        Me.KryptonLabel55.Values.Image = Nothing
        Me.KryptonLabel55.Values.Text = "HR:"
        '
        'KryptonLabel56
        '
        Me.KryptonLabel56.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.Size = New System.Drawing.Size(36, 20)
        Me.KryptonLabel56.TabIndex = 15
        Me.KryptonLabel56.Text = "App:"
        Me.KryptonLabel56.Values.ExtraText = ""
        Me.KryptonLabel56.Values.Image = Nothing
        Me.KryptonLabel56.Values.Text = "App:"
        '
        'KryptonLabel57
        '
        Me.KryptonLabel57.Location = New System.Drawing.Point(182, 25)
        Me.KryptonLabel57.Name = "KryptonLabel57"
        Me.KryptonLabel57.Size = New System.Drawing.Size(26, 20)
        Me.KryptonLabel57.TabIndex = 17
        Me.KryptonLabel57.Text = "FB:"
        Me.KryptonLabel57.Values.ExtraText = ""
        Me.KryptonLabel57.Values.Image = Nothing
        Me.KryptonLabel57.Values.Text = "FB:"
        '
        'KryptonLabel58
        '
        Me.KryptonLabel58.Location = New System.Drawing.Point(272, 91)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.Size = New System.Drawing.Size(20, 20)
        Me.KryptonLabel58.TabIndex = 6
        Me.KryptonLabel58.Text = "S:"
        Me.KryptonLabel58.Values.ExtraText = ""
        Me.KryptonLabel58.Values.Image = Nothing
        Me.KryptonLabel58.Values.Text = "S:"
        '
        'KryptonLabel59
        '
        Me.KryptonLabel59.Location = New System.Drawing.Point(273, 69)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.Size = New System.Drawing.Size(19, 20)
        Me.KryptonLabel59.TabIndex = 4
        Me.KryptonLabel59.Text = "L:"
        Me.KryptonLabel59.Values.ExtraText = ""
        Me.KryptonLabel59.Values.Image = Nothing
        Me.KryptonLabel59.Values.Text = "L:"
        '
        'KryptonLabel60
        '
        Me.KryptonLabel60.Location = New System.Drawing.Point(273, 25)
        Me.KryptonLabel60.Name = "KryptonLabel60"
        Me.KryptonLabel60.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel60.TabIndex = 3
        Me.KryptonLabel60.Text = "Strikes:"
        Me.KryptonLabel60.Values.ExtraText = ""
        Me.KryptonLabel60.Values.Image = Nothing
        Me.KryptonLabel60.Values.Text = "Strikes:"
        '
        'KryptonLabel61
        '
        Me.KryptonLabel61.Location = New System.Drawing.Point(273, 47)
        Me.KryptonLabel61.Name = "KryptonLabel61"
        Me.KryptonLabel61.Size = New System.Drawing.Size(25, 20)
        Me.KryptonLabel61.TabIndex = 5
        Me.KryptonLabel61.Text = "W:"
        Me.KryptonLabel61.Values.ExtraText = ""
        Me.KryptonLabel61.Values.Image = Nothing
        Me.KryptonLabel61.Values.Text = "W:"
        '
        'KryptonLabel62
        '
        Me.KryptonLabel62.Location = New System.Drawing.Point(273, 3)
        Me.KryptonLabel62.Name = "KryptonLabel62"
        Me.KryptonLabel62.Size = New System.Drawing.Size(38, 20)
        Me.KryptonLabel62.TabIndex = 1
        Me.KryptonLabel62.Text = "Balls:"
        Me.KryptonLabel62.Values.ExtraText = ""
        Me.KryptonLabel62.Values.Image = Nothing
        Me.KryptonLabel62.Values.Text = "Balls:"
        '
        'KryptonLabel63
        '
        Me.KryptonLabel63.Location = New System.Drawing.Point(182, 69)
        Me.KryptonLabel63.Name = "KryptonLabel63"
        Me.KryptonLabel63.Size = New System.Drawing.Size(36, 20)
        Me.KryptonLabel63.TabIndex = 16
        Me.KryptonLabel63.Text = "HBP:"
        Me.KryptonLabel63.Values.ExtraText = ""
        Me.KryptonLabel63.Values.Image = Nothing
        Me.KryptonLabel63.Values.Text = "HBP:"
        '
        'KryptonLabel64
        '
        Me.KryptonLabel64.Location = New System.Drawing.Point(3, 25)
        Me.KryptonLabel64.Name = "KryptonLabel64"
        Me.KryptonLabel64.Size = New System.Drawing.Size(23, 20)
        Me.KryptonLabel64.TabIndex = 14
        Me.KryptonLabel64.Text = "IP:"
        Me.KryptonLabel64.Values.ExtraText = ""
        Me.KryptonLabel64.Values.Image = Nothing
        Me.KryptonLabel64.Values.Text = "IP:"
        '
        'KryptonLabel65
        '
        Me.KryptonLabel65.Location = New System.Drawing.Point(93, 91)
        Me.KryptonLabel65.Name = "KryptonLabel65"
        Me.KryptonLabel65.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel65.TabIndex = 18
        Me.KryptonLabel65.Text = "3B:"
        Me.KryptonLabel65.Values.ExtraText = ""
        Me.KryptonLabel65.Values.Image = Nothing
        Me.KryptonLabel65.Values.Text = "3B:"
        '
        'KryptonLabel66
        '
        Me.KryptonLabel66.Location = New System.Drawing.Point(3, 47)
        Me.KryptonLabel66.Name = "KryptonLabel66"
        Me.KryptonLabel66.Size = New System.Drawing.Size(26, 20)
        Me.KryptonLabel66.TabIndex = 12
        Me.KryptonLabel66.Text = "BF:"
        Me.KryptonLabel66.Values.ExtraText = ""
        Me.KryptonLabel66.Values.Image = Nothing
        Me.KryptonLabel66.Values.Text = "BF:"
        '
        'KryptonLabel67
        '
        Me.KryptonLabel67.Location = New System.Drawing.Point(3, 69)
        Me.KryptonLabel67.Name = "KryptonLabel67"
        Me.KryptonLabel67.Size = New System.Drawing.Size(21, 20)
        Me.KryptonLabel67.TabIndex = 0
        Me.KryptonLabel67.Text = "R:"
        Me.KryptonLabel67.Values.ExtraText = ""
        Me.KryptonLabel67.Values.Image = Nothing
        Me.KryptonLabel67.Values.Text = "R:"
        '
        'KryptonLabel68
        '
        Me.KryptonLabel68.Location = New System.Drawing.Point(3, 91)
        Me.KryptonLabel68.Name = "KryptonLabel68"
        Me.KryptonLabel68.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel68.TabIndex = 2
        Me.KryptonLabel68.Text = "ER:"
        Me.KryptonLabel68.Values.ExtraText = ""
        Me.KryptonLabel68.Values.Image = Nothing
        Me.KryptonLabel68.Values.Text = "ER:"
        '
        'KryptonLabel69
        '
        Me.KryptonLabel69.Location = New System.Drawing.Point(94, 3)
        Me.KryptonLabel69.Name = "KryptonLabel69"
        Me.KryptonLabel69.Size = New System.Drawing.Size(20, 20)
        Me.KryptonLabel69.TabIndex = 11
        Me.KryptonLabel69.Text = "K:"
        Me.KryptonLabel69.Values.ExtraText = ""
        Me.KryptonLabel69.Values.Image = Nothing
        Me.KryptonLabel69.Values.Text = "K:"
        '
        'KryptonLabel70
        '
        Me.KryptonLabel70.Location = New System.Drawing.Point(93, 25)
        Me.KryptonLabel70.Name = "KryptonLabel70"
        Me.KryptonLabel70.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel70.TabIndex = 10
        Me.KryptonLabel70.Text = "BB:"
        Me.KryptonLabel70.Values.ExtraText = ""
        Me.KryptonLabel70.Values.Image = Nothing
        Me.KryptonLabel70.Values.Text = "BB:"
        '
        'KryptonLabel71
        '
        Me.KryptonLabel71.Location = New System.Drawing.Point(93, 47)
        Me.KryptonLabel71.Name = "KryptonLabel71"
        Me.KryptonLabel71.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel71.TabIndex = 9
        Me.KryptonLabel71.Text = "1B:"
        Me.KryptonLabel71.Values.ExtraText = ""
        Me.KryptonLabel71.Values.Image = Nothing
        Me.KryptonLabel71.Values.Text = "1B:"
        '
        'KryptonLabel72
        '
        Me.KryptonLabel72.Location = New System.Drawing.Point(93, 69)
        Me.KryptonLabel72.Name = "KryptonLabel72"
        Me.KryptonLabel72.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel72.TabIndex = 13
        Me.KryptonLabel72.Text = "2B:"
        Me.KryptonLabel72.Values.ExtraText = ""
        Me.KryptonLabel72.Values.Image = Nothing
        Me.KryptonLabel72.Values.Text = "2B:"
        '
        'KryptonLabel73
        '
        Me.KryptonLabel73.Location = New System.Drawing.Point(182, 47)
        Me.KryptonLabel73.Name = "KryptonLabel73"
        Me.KryptonLabel73.Size = New System.Drawing.Size(29, 20)
        Me.KryptonLabel73.TabIndex = 8
        Me.KryptonLabel73.Text = "GB:"
        Me.KryptonLabel73.Values.ExtraText = ""
        Me.KryptonLabel73.Values.Image = Nothing
        Me.KryptonLabel73.Values.Text = "GB:"
        '
        'KryptonLabel74
        '
        Me.KryptonLabel74.Location = New System.Drawing.Point(363, 25)
        Me.KryptonLabel74.Name = "KryptonLabel74"
        Me.KryptonLabel74.Size = New System.Drawing.Size(29, 20)
        Me.KryptonLabel74.TabIndex = 7
        Me.KryptonLabel74.Text = "CG:"
        Me.KryptonLabel74.Values.ExtraText = ""
        Me.KryptonLabel74.Values.Image = Nothing
        Me.KryptonLabel74.Values.Text = "CG:"
        '
        'Filter1
        '
        Me.Filter1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Filter1.DBConn = Nothing
        Me.Filter1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Filter1.Location = New System.Drawing.Point(0, 0)
        Me.Filter1.Margin = New System.Windows.Forms.Padding(2)
        Me.Filter1.Name = "Filter1"
        Me.Filter1.ShowDate = True
        Me.Filter1.ShowGame = True
        Me.Filter1.ShowGroupBy = False
        Me.Filter1.ShowLocation = True
        Me.Filter1.ShowOpponent = True
        Me.Filter1.ShowPlayer = True
        Me.Filter1.ShowRefreshButton = True
        Me.Filter1.ShowSeason = True
        Me.Filter1.ShowSortBy = False
        Me.Filter1.Size = New System.Drawing.Size(545, 139)
        Me.Filter1.SortyByType = Filter.SortType.SortByHitting
        Me.Filter1.StatViewFilter = Nothing
        Me.Filter1.TabIndex = 0
        '
        'frmQuickStats
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(554, 541)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Icon = Global.StatManager.My.Resources.Resources.field
        Me.Name = "frmQuickStats"
        Me.Text = "Quick Stats"
        CType(Me.pnlgrpBatting.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlgrpBatting.Panel.ResumeLayout(False)
        Me.pnlgrpBatting.Panel.PerformLayout()
        CType(Me.pnlgrpBatting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlgrpBatting.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        Me.KryptonGroup1.Panel.PerformLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        CType(Me.pnlgrpPitching.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlgrpPitching.Panel.ResumeLayout(False)
        Me.pnlgrpPitching.Panel.PerformLayout()
        CType(Me.pnlgrpPitching, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlgrpPitching.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
