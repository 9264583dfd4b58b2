Partial Class frmGameStats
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGameStats))
        Me.txtSB = New System.Windows.Forms.TextBox
        Me.txtCS = New System.Windows.Forms.TextBox
        Me.txtBB = New System.Windows.Forms.TextBox
        Me.txtK = New System.Windows.Forms.TextBox
        Me.txt1B = New System.Windows.Forms.TextBox
        Me.txt2B = New System.Windows.Forms.TextBox
        Me.txt3B = New System.Windows.Forms.TextBox
        Me.txtHR = New System.Windows.Forms.TextBox
        Me.txtR = New System.Windows.Forms.TextBox
        Me.txtRBI = New System.Windows.Forms.TextBox
        Me.txtHBP = New System.Windows.Forms.TextBox
        Me.txtROE = New System.Windows.Forms.TextBox
        Me.txtFC = New System.Windows.Forms.TextBox
        Me.txtSAC = New System.Windows.Forms.TextBox
        Me.txtPA = New System.Windows.Forms.TextBox
        Me.cmbPIP = New System.Windows.Forms.ComboBox
        Me.chkPCG = New System.Windows.Forms.CheckBox
        Me.cmbPDecision = New System.Windows.Forms.ComboBox
        Me.txtPIP = New System.Windows.Forms.TextBox
        Me.txtPBF = New System.Windows.Forms.TextBox
        Me.txtPR = New System.Windows.Forms.TextBox
        Me.txtPER = New System.Windows.Forms.TextBox
        Me.txtPK = New System.Windows.Forms.TextBox
        Me.txtPBB = New System.Windows.Forms.TextBox
        Me.txtP1B = New System.Windows.Forms.TextBox
        Me.txtPStrikes = New System.Windows.Forms.TextBox
        Me.txtPBalls = New System.Windows.Forms.TextBox
        Me.txtP2B = New System.Windows.Forms.TextBox
        Me.txtPWP = New System.Windows.Forms.TextBox
        Me.txtPHBP = New System.Windows.Forms.TextBox
        Me.txtPFB = New System.Windows.Forms.TextBox
        Me.txtPGB = New System.Windows.Forms.TextBox
        Me.txtPHR = New System.Windows.Forms.TextBox
        Me.txtP3B = New System.Windows.Forms.TextBox
        Me.txtFPB = New System.Windows.Forms.TextBox
        Me.txtFSB = New System.Windows.Forms.TextBox
        Me.txtFCS = New System.Windows.Forms.TextBox
        Me.cmbFInn = New System.Windows.Forms.ComboBox
        Me.txtFInn = New System.Windows.Forms.TextBox
        Me.txtFPO = New System.Windows.Forms.TextBox
        Me.txtFA = New System.Windows.Forms.TextBox
        Me.txtFDP = New System.Windows.Forms.TextBox
        Me.txtFE = New System.Windows.Forms.TextBox
        Me.cmbGame = New System.Windows.Forms.ComboBox
        Me.cmbPlayer = New System.Windows.Forms.ComboBox
        Me.txtHomeX = New System.Windows.Forms.TextBox
        Me.txtVisitorX = New System.Windows.Forms.TextBox
        Me.txtHome9 = New System.Windows.Forms.TextBox
        Me.txtHome8 = New System.Windows.Forms.TextBox
        Me.txtHome2 = New System.Windows.Forms.TextBox
        Me.txtHome3 = New System.Windows.Forms.TextBox
        Me.txtHome4 = New System.Windows.Forms.TextBox
        Me.txtHome7 = New System.Windows.Forms.TextBox
        Me.txtHome6 = New System.Windows.Forms.TextBox
        Me.txtHome5 = New System.Windows.Forms.TextBox
        Me.txtHome1 = New System.Windows.Forms.TextBox
        Me.txtVisitor9 = New System.Windows.Forms.TextBox
        Me.txtVisitor8 = New System.Windows.Forms.TextBox
        Me.txtVisitor2 = New System.Windows.Forms.TextBox
        Me.txtVisitor3 = New System.Windows.Forms.TextBox
        Me.txtVisitor4 = New System.Windows.Forms.TextBox
        Me.txtVisitor7 = New System.Windows.Forms.TextBox
        Me.txtVisitor6 = New System.Windows.Forms.TextBox
        Me.txtVisitor5 = New System.Windows.Forms.TextBox
        Me.txtVisitor1 = New System.Windows.Forms.TextBox
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.pnlPitching = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.chkBS = New System.Windows.Forms.CheckBox
        Me.KryptonLabel61 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txtPBK = New System.Windows.Forms.TextBox
        Me.KryptonLabel60 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.chkPApp = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonLabel47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.pnlBatting = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.txtGIDP = New System.Windows.Forms.TextBox
        Me.KryptonLabel59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txtLOB = New System.Windows.Forms.TextBox
        Me.KryptonLabel57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.pnlHitPlacement = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.btnAddHitPlacementItem = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.lblInstructions = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.rdFlyBall = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.rdGroundBall = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.lblHitType = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.HitPlacementControl1 = New HitPlacementControl
        Me.pnlFielding = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLabel56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel49 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.pnlCheckBoxPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.btnHitPlacement = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnFielding = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnPitching = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnBatting = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.lblHomeScore = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblVisitorScore = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblHome = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblVisitor = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonCheckSet1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup2.Panel.SuspendLayout()
        Me.KryptonGroup2.SuspendLayout()
        CType(Me.pnlPitching, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPitching.SuspendLayout()
        CType(Me.pnlBatting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBatting.SuspendLayout()
        CType(Me.pnlHitPlacement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHitPlacement.SuspendLayout()
        CType(Me.pnlFielding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFielding.SuspendLayout()
        CType(Me.pnlCheckBoxPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCheckBoxPanel.SuspendLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSB
        '
        Me.txtSB.Location = New System.Drawing.Point(254, 5)
        Me.txtSB.Name = "txtSB"
        Me.txtSB.Size = New System.Drawing.Size(49, 20)
        Me.txtSB.TabIndex = 14
        '
        'txtCS
        '
        Me.txtCS.Location = New System.Drawing.Point(254, 28)
        Me.txtCS.Name = "txtCS"
        Me.txtCS.Size = New System.Drawing.Size(49, 20)
        Me.txtCS.TabIndex = 15
        '
        'txtBB
        '
        Me.txtBB.Location = New System.Drawing.Point(35, 29)
        Me.txtBB.Name = "txtBB"
        Me.txtBB.Size = New System.Drawing.Size(49, 20)
        Me.txtBB.TabIndex = 1
        '
        'txtK
        '
        Me.txtK.Location = New System.Drawing.Point(35, 53)
        Me.txtK.Name = "txtK"
        Me.txtK.Size = New System.Drawing.Size(49, 20)
        Me.txtK.TabIndex = 2
        '
        'txt1B
        '
        Me.txt1B.Location = New System.Drawing.Point(35, 78)
        Me.txt1B.Name = "txt1B"
        Me.txt1B.Size = New System.Drawing.Size(49, 20)
        Me.txt1B.TabIndex = 3
        '
        'txt2B
        '
        Me.txt2B.Location = New System.Drawing.Point(35, 103)
        Me.txt2B.Name = "txt2B"
        Me.txt2B.Size = New System.Drawing.Size(49, 20)
        Me.txt2B.TabIndex = 4
        '
        'txt3B
        '
        Me.txt3B.Location = New System.Drawing.Point(35, 128)
        Me.txt3B.Name = "txt3B"
        Me.txt3B.Size = New System.Drawing.Size(49, 20)
        Me.txt3B.TabIndex = 5
        '
        'txtHR
        '
        Me.txtHR.Location = New System.Drawing.Point(35, 153)
        Me.txtHR.Name = "txtHR"
        Me.txtHR.Size = New System.Drawing.Size(49, 20)
        Me.txtHR.TabIndex = 6
        '
        'txtR
        '
        Me.txtR.Location = New System.Drawing.Point(147, 5)
        Me.txtR.Name = "txtR"
        Me.txtR.Size = New System.Drawing.Size(49, 20)
        Me.txtR.TabIndex = 7
        '
        'txtRBI
        '
        Me.txtRBI.Location = New System.Drawing.Point(147, 29)
        Me.txtRBI.Name = "txtRBI"
        Me.txtRBI.Size = New System.Drawing.Size(49, 20)
        Me.txtRBI.TabIndex = 8
        '
        'txtHBP
        '
        Me.txtHBP.Location = New System.Drawing.Point(147, 55)
        Me.txtHBP.Name = "txtHBP"
        Me.txtHBP.Size = New System.Drawing.Size(49, 20)
        Me.txtHBP.TabIndex = 9
        '
        'txtROE
        '
        Me.txtROE.Location = New System.Drawing.Point(147, 79)
        Me.txtROE.Name = "txtROE"
        Me.txtROE.Size = New System.Drawing.Size(49, 20)
        Me.txtROE.TabIndex = 10
        '
        'txtFC
        '
        Me.txtFC.Location = New System.Drawing.Point(147, 105)
        Me.txtFC.Name = "txtFC"
        Me.txtFC.Size = New System.Drawing.Size(49, 20)
        Me.txtFC.TabIndex = 11
        '
        'txtSAC
        '
        Me.txtSAC.Location = New System.Drawing.Point(147, 130)
        Me.txtSAC.Name = "txtSAC"
        Me.txtSAC.Size = New System.Drawing.Size(49, 20)
        Me.txtSAC.TabIndex = 12
        '
        'txtPA
        '
        Me.txtPA.Location = New System.Drawing.Point(35, 3)
        Me.txtPA.Name = "txtPA"
        Me.txtPA.Size = New System.Drawing.Size(49, 20)
        Me.txtPA.TabIndex = 0
        '
        'cmbPIP
        '
        Me.cmbPIP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPIP.FormattingEnabled = True
        Me.cmbPIP.Items.AddRange(New Object() {"0", "1", "2"})
        Me.cmbPIP.Location = New System.Drawing.Point(97, 27)
        Me.cmbPIP.Name = "cmbPIP"
        Me.cmbPIP.Size = New System.Drawing.Size(37, 21)
        Me.cmbPIP.TabIndex = 2
        '
        'chkPCG
        '
        Me.chkPCG.AutoSize = True
        Me.chkPCG.Location = New System.Drawing.Point(337, 80)
        Me.chkPCG.Name = "chkPCG"
        Me.chkPCG.Size = New System.Drawing.Size(15, 14)
        Me.chkPCG.TabIndex = 20
        Me.chkPCG.UseVisualStyleBackColor = True
        '
        'cmbPDecision
        '
        Me.cmbPDecision.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPDecision.FormattingEnabled = True
        Me.cmbPDecision.Items.AddRange(New Object() {" ", "W", "L", "S", "HLD"})
        Me.cmbPDecision.Location = New System.Drawing.Point(337, 52)
        Me.cmbPDecision.Name = "cmbPDecision"
        Me.cmbPDecision.Size = New System.Drawing.Size(49, 21)
        Me.cmbPDecision.TabIndex = 19
        '
        'txtPIP
        '
        Me.txtPIP.Location = New System.Drawing.Point(42, 28)
        Me.txtPIP.Name = "txtPIP"
        Me.txtPIP.Size = New System.Drawing.Size(49, 20)
        Me.txtPIP.TabIndex = 1
        '
        'txtPBF
        '
        Me.txtPBF.Location = New System.Drawing.Point(42, 53)
        Me.txtPBF.Name = "txtPBF"
        Me.txtPBF.Size = New System.Drawing.Size(49, 20)
        Me.txtPBF.TabIndex = 3
        '
        'txtPR
        '
        Me.txtPR.Location = New System.Drawing.Point(42, 78)
        Me.txtPR.Name = "txtPR"
        Me.txtPR.Size = New System.Drawing.Size(49, 20)
        Me.txtPR.TabIndex = 4
        '
        'txtPER
        '
        Me.txtPER.Location = New System.Drawing.Point(42, 103)
        Me.txtPER.Name = "txtPER"
        Me.txtPER.Size = New System.Drawing.Size(49, 20)
        Me.txtPER.TabIndex = 5
        '
        'txtPK
        '
        Me.txtPK.Location = New System.Drawing.Point(42, 129)
        Me.txtPK.Name = "txtPK"
        Me.txtPK.Size = New System.Drawing.Size(49, 20)
        Me.txtPK.TabIndex = 6
        '
        'txtPBB
        '
        Me.txtPBB.Location = New System.Drawing.Point(42, 153)
        Me.txtPBB.Name = "txtPBB"
        Me.txtPBB.Size = New System.Drawing.Size(49, 20)
        Me.txtPBB.TabIndex = 7
        '
        'txtP1B
        '
        Me.txtP1B.Location = New System.Drawing.Point(42, 178)
        Me.txtP1B.Name = "txtP1B"
        Me.txtP1B.Size = New System.Drawing.Size(49, 20)
        Me.txtP1B.TabIndex = 8
        '
        'txtPStrikes
        '
        Me.txtPStrikes.Location = New System.Drawing.Point(202, 177)
        Me.txtPStrikes.Name = "txtPStrikes"
        Me.txtPStrikes.Size = New System.Drawing.Size(49, 20)
        Me.txtPStrikes.TabIndex = 16
        '
        'txtPBalls
        '
        Me.txtPBalls.Location = New System.Drawing.Point(202, 153)
        Me.txtPBalls.Name = "txtPBalls"
        Me.txtPBalls.Size = New System.Drawing.Size(49, 20)
        Me.txtPBalls.TabIndex = 15
        '
        'txtP2B
        '
        Me.txtP2B.Location = New System.Drawing.Point(202, 2)
        Me.txtP2B.Name = "txtP2B"
        Me.txtP2B.Size = New System.Drawing.Size(49, 20)
        Me.txtP2B.TabIndex = 9
        '
        'txtPWP
        '
        Me.txtPWP.Location = New System.Drawing.Point(338, 4)
        Me.txtPWP.Name = "txtPWP"
        Me.txtPWP.Size = New System.Drawing.Size(49, 20)
        Me.txtPWP.TabIndex = 17
        '
        'txtPHBP
        '
        Me.txtPHBP.Location = New System.Drawing.Point(202, 128)
        Me.txtPHBP.Name = "txtPHBP"
        Me.txtPHBP.Size = New System.Drawing.Size(49, 20)
        Me.txtPHBP.TabIndex = 14
        '
        'txtPFB
        '
        Me.txtPFB.Location = New System.Drawing.Point(202, 78)
        Me.txtPFB.Name = "txtPFB"
        Me.txtPFB.Size = New System.Drawing.Size(49, 20)
        Me.txtPFB.TabIndex = 12
        '
        'txtPGB
        '
        Me.txtPGB.Location = New System.Drawing.Point(202, 103)
        Me.txtPGB.Name = "txtPGB"
        Me.txtPGB.Size = New System.Drawing.Size(49, 20)
        Me.txtPGB.TabIndex = 13
        '
        'txtPHR
        '
        Me.txtPHR.Location = New System.Drawing.Point(202, 53)
        Me.txtPHR.Name = "txtPHR"
        Me.txtPHR.Size = New System.Drawing.Size(49, 20)
        Me.txtPHR.TabIndex = 11
        '
        'txtP3B
        '
        Me.txtP3B.Location = New System.Drawing.Point(202, 28)
        Me.txtP3B.Name = "txtP3B"
        Me.txtP3B.Size = New System.Drawing.Size(49, 20)
        Me.txtP3B.TabIndex = 10
        '
        'txtFPB
        '
        Me.txtFPB.Location = New System.Drawing.Point(35, 128)
        Me.txtFPB.Name = "txtFPB"
        Me.txtFPB.Size = New System.Drawing.Size(49, 20)
        Me.txtFPB.TabIndex = 7
        '
        'txtFSB
        '
        Me.txtFSB.Location = New System.Drawing.Point(35, 154)
        Me.txtFSB.Name = "txtFSB"
        Me.txtFSB.Size = New System.Drawing.Size(49, 20)
        Me.txtFSB.TabIndex = 8
        '
        'txtFCS
        '
        Me.txtFCS.Location = New System.Drawing.Point(35, 179)
        Me.txtFCS.Name = "txtFCS"
        Me.txtFCS.Size = New System.Drawing.Size(49, 20)
        Me.txtFCS.TabIndex = 9
        '
        'cmbFInn
        '
        Me.cmbFInn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFInn.FormattingEnabled = True
        Me.cmbFInn.Items.AddRange(New Object() {"0", "1", "2"})
        Me.cmbFInn.Location = New System.Drawing.Point(90, 3)
        Me.cmbFInn.Name = "cmbFInn"
        Me.cmbFInn.Size = New System.Drawing.Size(37, 21)
        Me.cmbFInn.TabIndex = 1
        '
        'txtFInn
        '
        Me.txtFInn.Location = New System.Drawing.Point(35, 3)
        Me.txtFInn.Name = "txtFInn"
        Me.txtFInn.Size = New System.Drawing.Size(49, 20)
        Me.txtFInn.TabIndex = 0
        '
        'txtFPO
        '
        Me.txtFPO.Location = New System.Drawing.Point(35, 29)
        Me.txtFPO.Name = "txtFPO"
        Me.txtFPO.Size = New System.Drawing.Size(49, 20)
        Me.txtFPO.TabIndex = 3
        '
        'txtFA
        '
        Me.txtFA.Location = New System.Drawing.Point(35, 54)
        Me.txtFA.Name = "txtFA"
        Me.txtFA.Size = New System.Drawing.Size(49, 20)
        Me.txtFA.TabIndex = 4
        '
        'txtFDP
        '
        Me.txtFDP.Location = New System.Drawing.Point(35, 79)
        Me.txtFDP.Name = "txtFDP"
        Me.txtFDP.Size = New System.Drawing.Size(49, 20)
        Me.txtFDP.TabIndex = 5
        '
        'txtFE
        '
        Me.txtFE.Location = New System.Drawing.Point(35, 104)
        Me.txtFE.Name = "txtFE"
        Me.txtFE.Size = New System.Drawing.Size(49, 20)
        Me.txtFE.TabIndex = 6
        '
        'cmbGame
        '
        Me.cmbGame.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGame.FormattingEnabled = True
        Me.cmbGame.Location = New System.Drawing.Point(51, 3)
        Me.cmbGame.Name = "cmbGame"
        Me.cmbGame.Size = New System.Drawing.Size(215, 21)
        Me.cmbGame.TabIndex = 1
        '
        'cmbPlayer
        '
        Me.cmbPlayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPlayer.FormattingEnabled = True
        Me.cmbPlayer.Location = New System.Drawing.Point(52, 30)
        Me.cmbPlayer.Name = "cmbPlayer"
        Me.cmbPlayer.Size = New System.Drawing.Size(215, 21)
        Me.cmbPlayer.TabIndex = 2
        '
        'txtHomeX
        '
        Me.txtHomeX.Location = New System.Drawing.Point(412, 58)
        Me.txtHomeX.MaxLength = 3
        Me.txtHomeX.Name = "txtHomeX"
        Me.txtHomeX.Size = New System.Drawing.Size(28, 20)
        Me.txtHomeX.TabIndex = 19
        '
        'txtVisitorX
        '
        Me.txtVisitorX.Location = New System.Drawing.Point(412, 32)
        Me.txtVisitorX.MaxLength = 3
        Me.txtVisitorX.Name = "txtVisitorX"
        Me.txtVisitorX.Size = New System.Drawing.Size(28, 20)
        Me.txtVisitorX.TabIndex = 9
        '
        'txtHome9
        '
        Me.txtHome9.Location = New System.Drawing.Point(378, 58)
        Me.txtHome9.MaxLength = 3
        Me.txtHome9.Name = "txtHome9"
        Me.txtHome9.Size = New System.Drawing.Size(28, 20)
        Me.txtHome9.TabIndex = 18
        '
        'txtHome8
        '
        Me.txtHome8.Location = New System.Drawing.Point(344, 58)
        Me.txtHome8.MaxLength = 3
        Me.txtHome8.Name = "txtHome8"
        Me.txtHome8.Size = New System.Drawing.Size(28, 20)
        Me.txtHome8.TabIndex = 17
        '
        'txtHome2
        '
        Me.txtHome2.Location = New System.Drawing.Point(140, 58)
        Me.txtHome2.MaxLength = 3
        Me.txtHome2.Name = "txtHome2"
        Me.txtHome2.Size = New System.Drawing.Size(28, 20)
        Me.txtHome2.TabIndex = 11
        '
        'txtHome3
        '
        Me.txtHome3.Location = New System.Drawing.Point(174, 58)
        Me.txtHome3.MaxLength = 3
        Me.txtHome3.Name = "txtHome3"
        Me.txtHome3.Size = New System.Drawing.Size(28, 20)
        Me.txtHome3.TabIndex = 12
        '
        'txtHome4
        '
        Me.txtHome4.Location = New System.Drawing.Point(208, 58)
        Me.txtHome4.MaxLength = 3
        Me.txtHome4.Name = "txtHome4"
        Me.txtHome4.Size = New System.Drawing.Size(28, 20)
        Me.txtHome4.TabIndex = 13
        '
        'txtHome7
        '
        Me.txtHome7.Location = New System.Drawing.Point(310, 58)
        Me.txtHome7.MaxLength = 3
        Me.txtHome7.Name = "txtHome7"
        Me.txtHome7.Size = New System.Drawing.Size(28, 20)
        Me.txtHome7.TabIndex = 16
        '
        'txtHome6
        '
        Me.txtHome6.Location = New System.Drawing.Point(276, 58)
        Me.txtHome6.MaxLength = 3
        Me.txtHome6.Name = "txtHome6"
        Me.txtHome6.Size = New System.Drawing.Size(28, 20)
        Me.txtHome6.TabIndex = 15
        '
        'txtHome5
        '
        Me.txtHome5.Location = New System.Drawing.Point(242, 58)
        Me.txtHome5.MaxLength = 3
        Me.txtHome5.Name = "txtHome5"
        Me.txtHome5.Size = New System.Drawing.Size(28, 20)
        Me.txtHome5.TabIndex = 14
        '
        'txtHome1
        '
        Me.txtHome1.Location = New System.Drawing.Point(106, 58)
        Me.txtHome1.MaxLength = 3
        Me.txtHome1.Name = "txtHome1"
        Me.txtHome1.Size = New System.Drawing.Size(28, 20)
        Me.txtHome1.TabIndex = 10
        '
        'txtVisitor9
        '
        Me.txtVisitor9.Location = New System.Drawing.Point(378, 32)
        Me.txtVisitor9.MaxLength = 3
        Me.txtVisitor9.Name = "txtVisitor9"
        Me.txtVisitor9.Size = New System.Drawing.Size(28, 20)
        Me.txtVisitor9.TabIndex = 8
        '
        'txtVisitor8
        '
        Me.txtVisitor8.Location = New System.Drawing.Point(344, 32)
        Me.txtVisitor8.MaxLength = 3
        Me.txtVisitor8.Name = "txtVisitor8"
        Me.txtVisitor8.Size = New System.Drawing.Size(28, 20)
        Me.txtVisitor8.TabIndex = 7
        '
        'txtVisitor2
        '
        Me.txtVisitor2.Location = New System.Drawing.Point(140, 32)
        Me.txtVisitor2.MaxLength = 3
        Me.txtVisitor2.Name = "txtVisitor2"
        Me.txtVisitor2.Size = New System.Drawing.Size(28, 20)
        Me.txtVisitor2.TabIndex = 1
        '
        'txtVisitor3
        '
        Me.txtVisitor3.Location = New System.Drawing.Point(174, 32)
        Me.txtVisitor3.MaxLength = 3
        Me.txtVisitor3.Name = "txtVisitor3"
        Me.txtVisitor3.Size = New System.Drawing.Size(28, 20)
        Me.txtVisitor3.TabIndex = 2
        '
        'txtVisitor4
        '
        Me.txtVisitor4.Location = New System.Drawing.Point(208, 32)
        Me.txtVisitor4.MaxLength = 3
        Me.txtVisitor4.Name = "txtVisitor4"
        Me.txtVisitor4.Size = New System.Drawing.Size(28, 20)
        Me.txtVisitor4.TabIndex = 3
        '
        'txtVisitor7
        '
        Me.txtVisitor7.Location = New System.Drawing.Point(310, 32)
        Me.txtVisitor7.MaxLength = 3
        Me.txtVisitor7.Name = "txtVisitor7"
        Me.txtVisitor7.Size = New System.Drawing.Size(28, 20)
        Me.txtVisitor7.TabIndex = 6
        '
        'txtVisitor6
        '
        Me.txtVisitor6.Location = New System.Drawing.Point(276, 32)
        Me.txtVisitor6.MaxLength = 3
        Me.txtVisitor6.Name = "txtVisitor6"
        Me.txtVisitor6.Size = New System.Drawing.Size(28, 20)
        Me.txtVisitor6.TabIndex = 5
        '
        'txtVisitor5
        '
        Me.txtVisitor5.Location = New System.Drawing.Point(242, 32)
        Me.txtVisitor5.MaxLength = 3
        Me.txtVisitor5.Name = "txtVisitor5"
        Me.txtVisitor5.Size = New System.Drawing.Size(28, 20)
        Me.txtVisitor5.TabIndex = 4
        '
        'txtVisitor1
        '
        Me.txtVisitor1.Location = New System.Drawing.Point(106, 32)
        Me.txtVisitor1.MaxLength = 3
        Me.txtVisitor1.Name = "txtVisitor1"
        Me.txtVisitor1.Size = New System.Drawing.Size(28, 20)
        Me.txtVisitor1.TabIndex = 0
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonPanel2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonGroup1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.cmbGame)
        Me.KryptonPanel1.Controls.Add(Me.cmbPlayer)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(494, 507)
        Me.KryptonPanel1.TabIndex = 0
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel2.Controls.Add(Me.KryptonGroup2)
        Me.KryptonPanel2.Controls.Add(Me.pnlCheckBoxPanel)
        Me.KryptonPanel2.Location = New System.Drawing.Point(9, 169)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(478, 326)
        Me.KryptonPanel2.TabIndex = 2
        '
        'KryptonGroup2
        '
        Me.KryptonGroup2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonGroup2.Location = New System.Drawing.Point(0, 29)
        Me.KryptonGroup2.Name = "KryptonGroup2"
        '
        'KryptonGroup2.Panel
        '
        Me.KryptonGroup2.Panel.Controls.Add(Me.pnlPitching)
        Me.KryptonGroup2.Panel.Controls.Add(Me.pnlBatting)
        Me.KryptonGroup2.Panel.Controls.Add(Me.pnlHitPlacement)
        Me.KryptonGroup2.Panel.Controls.Add(Me.pnlFielding)
        Me.KryptonGroup2.Size = New System.Drawing.Size(478, 297)
        Me.KryptonGroup2.TabIndex = 9
        '
        'pnlPitching
        '
        Me.pnlPitching.Controls.Add(Me.chkBS)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel61)
        Me.pnlPitching.Controls.Add(Me.txtPBK)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel60)
        Me.pnlPitching.Controls.Add(Me.chkPApp)
        Me.pnlPitching.Controls.Add(Me.cmbPIP)
        Me.pnlPitching.Controls.Add(Me.chkPCG)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel47)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel46)
        Me.pnlPitching.Controls.Add(Me.cmbPDecision)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel45)
        Me.pnlPitching.Controls.Add(Me.txtPStrikes)
        Me.pnlPitching.Controls.Add(Me.txtPWP)
        Me.pnlPitching.Controls.Add(Me.txtP1B)
        Me.pnlPitching.Controls.Add(Me.txtPBalls)
        Me.pnlPitching.Controls.Add(Me.txtPBB)
        Me.pnlPitching.Controls.Add(Me.txtP2B)
        Me.pnlPitching.Controls.Add(Me.txtPHBP)
        Me.pnlPitching.Controls.Add(Me.txtPK)
        Me.pnlPitching.Controls.Add(Me.txtPGB)
        Me.pnlPitching.Controls.Add(Me.txtPFB)
        Me.pnlPitching.Controls.Add(Me.txtPER)
        Me.pnlPitching.Controls.Add(Me.txtPR)
        Me.pnlPitching.Controls.Add(Me.txtPHR)
        Me.pnlPitching.Controls.Add(Me.txtPBF)
        Me.pnlPitching.Controls.Add(Me.txtP3B)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel44)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel43)
        Me.pnlPitching.Controls.Add(Me.txtPIP)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel42)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel41)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel40)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel39)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel38)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel37)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel36)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel35)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel34)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel33)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel32)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel31)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel30)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel29)
        Me.pnlPitching.Controls.Add(Me.KryptonLabel48)
        Me.pnlPitching.Location = New System.Drawing.Point(29, 24)
        Me.pnlPitching.Name = "pnlPitching"
        Me.pnlPitching.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackStack
        Me.pnlPitching.Size = New System.Drawing.Size(424, 232)
        Me.pnlPitching.TabIndex = 8
        '
        'chkBS
        '
        Me.chkBS.AutoSize = True
        Me.chkBS.Location = New System.Drawing.Point(337, 107)
        Me.chkBS.Name = "chkBS"
        Me.chkBS.Size = New System.Drawing.Size(15, 14)
        Me.chkBS.TabIndex = 24
        Me.chkBS.UseVisualStyleBackColor = True
        '
        'KryptonLabel61
        '
        Me.KryptonLabel61.Location = New System.Drawing.Point(277, 103)
        Me.KryptonLabel61.Name = "KryptonLabel61"
        Me.KryptonLabel61.Size = New System.Drawing.Size(27, 17)
        Me.KryptonLabel61.TabIndex = 23
        Me.KryptonLabel61.Text = "BS:"
        Me.KryptonLabel61.Values.ExtraText = ""
        Me.KryptonLabel61.Values.Image = Nothing
        Me.KryptonLabel61.Values.Text = "BS:"
        '
        'txtPBK
        '
        Me.txtPBK.Location = New System.Drawing.Point(338, 28)
        Me.txtPBK.Name = "txtPBK"
        Me.txtPBK.Size = New System.Drawing.Size(49, 20)
        Me.txtPBK.TabIndex = 18
        '
        'KryptonLabel60
        '
        Me.KryptonLabel60.Location = New System.Drawing.Point(277, 30)
        Me.KryptonLabel60.Name = "KryptonLabel60"
        Me.KryptonLabel60.Size = New System.Drawing.Size(28, 17)
        Me.KryptonLabel60.TabIndex = 22
        Me.KryptonLabel60.Text = "BK:"
        Me.KryptonLabel60.Values.ExtraText = ""
        Me.KryptonLabel60.Values.Image = Nothing
        Me.KryptonLabel60.Values.Text = "BK:"
        '
        'chkPApp
        '
        Me.chkPApp.Location = New System.Drawing.Point(52, 6)
        Me.chkPApp.Name = "chkPApp"
        Me.chkPApp.Size = New System.Drawing.Size(19, 13)
        Me.chkPApp.TabIndex = 0
        Me.chkPApp.Values.ExtraText = ""
        Me.chkPApp.Values.Image = Nothing
        Me.chkPApp.Values.Text = ""
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.Location = New System.Drawing.Point(3, 28)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(25, 17)
        Me.KryptonLabel47.TabIndex = 1
        Me.KryptonLabel47.Text = "IP:"
        Me.KryptonLabel47.Values.ExtraText = ""
        Me.KryptonLabel47.Values.Image = Nothing
        Me.KryptonLabel47.Values.Text = "IP:"
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Location = New System.Drawing.Point(3, 53)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(27, 17)
        Me.KryptonLabel46.TabIndex = 2
        Me.KryptonLabel46.Text = "BF:"
        Me.KryptonLabel46.Values.ExtraText = ""
        Me.KryptonLabel46.Values.Image = Nothing
        Me.KryptonLabel46.Values.Text = "BF:"
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.Location = New System.Drawing.Point(155, 27)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(27, 17)
        Me.KryptonLabel45.TabIndex = 16
        Me.KryptonLabel45.Text = "3B:"
        Me.KryptonLabel45.Values.ExtraText = ""
        Me.KryptonLabel45.Values.Image = Nothing
        Me.KryptonLabel45.Values.Text = "3B:"
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Location = New System.Drawing.Point(155, 53)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(29, 17)
        Me.KryptonLabel44.TabIndex = 15
        Me.KryptonLabel44.Text = "HR:"
        Me.KryptonLabel44.Values.ExtraText = ""
        Me.KryptonLabel44.Values.Image = Nothing
        Me.KryptonLabel44.Values.Text = "HR:"
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.Location = New System.Drawing.Point(155, 78)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(27, 17)
        Me.KryptonLabel43.TabIndex = 14
        Me.KryptonLabel43.Text = "FB:"
        Me.KryptonLabel43.Values.ExtraText = ""
        Me.KryptonLabel43.Values.Image = Nothing
        Me.KryptonLabel43.Values.Text = "FB:"
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.Location = New System.Drawing.Point(155, 103)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(28, 17)
        Me.KryptonLabel42.TabIndex = 13
        Me.KryptonLabel42.Text = "GB:"
        Me.KryptonLabel42.Values.ExtraText = ""
        Me.KryptonLabel42.Values.Image = Nothing
        Me.KryptonLabel42.Values.Text = "GB:"
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.Location = New System.Drawing.Point(155, 153)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(37, 17)
        Me.KryptonLabel41.TabIndex = 12
        Me.KryptonLabel41.Text = "Balls:"
        Me.KryptonLabel41.Values.ExtraText = ""
        Me.KryptonLabel41.Values.Image = Nothing
        Me.KryptonLabel41.Values.Text = "Balls:"
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(155, 178)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(48, 17)
        Me.KryptonLabel40.TabIndex = 11
        Me.KryptonLabel40.Text = "Strikes:"
        Me.KryptonLabel40.Values.ExtraText = ""
        Me.KryptonLabel40.Values.Image = Nothing
        Me.KryptonLabel40.Values.Text = "Strikes:"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Location = New System.Drawing.Point(277, 3)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(31, 17)
        Me.KryptonLabel39.TabIndex = 10
        Me.KryptonLabel39.Text = "WP:"
        Me.KryptonLabel39.Values.ExtraText = ""
        Me.KryptonLabel39.Values.Image = Nothing
        Me.KryptonLabel39.Values.Text = "WP:"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Location = New System.Drawing.Point(276, 53)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(56, 17)
        Me.KryptonLabel38.TabIndex = 9
        Me.KryptonLabel38.Text = "Decision:"
        Me.KryptonLabel38.Values.ExtraText = ""
        Me.KryptonLabel38.Values.Image = Nothing
        Me.KryptonLabel38.Values.Text = "Decision:"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Location = New System.Drawing.Point(276, 78)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(29, 17)
        Me.KryptonLabel37.TabIndex = 8
        Me.KryptonLabel37.Text = "CG:"
        Me.KryptonLabel37.Values.ExtraText = ""
        Me.KryptonLabel37.Values.Image = Nothing
        Me.KryptonLabel37.Values.Text = "CG:"
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Location = New System.Drawing.Point(155, 128)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(35, 17)
        Me.KryptonLabel36.TabIndex = 7
        Me.KryptonLabel36.Text = "HBP:"
        Me.KryptonLabel36.Values.ExtraText = ""
        Me.KryptonLabel36.Values.Image = Nothing
        Me.KryptonLabel36.Values.Text = "HBP:"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(155, 3)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(27, 17)
        Me.KryptonLabel35.TabIndex = 6
        Me.KryptonLabel35.Text = "2B:"
        Me.KryptonLabel35.Values.ExtraText = ""
        Me.KryptonLabel35.Values.Image = Nothing
        Me.KryptonLabel35.Values.Text = "2B:"
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.Location = New System.Drawing.Point(3, 128)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(21, 17)
        Me.KryptonLabel34.TabIndex = 5
        Me.KryptonLabel34.Text = "K:"
        Me.KryptonLabel34.Values.ExtraText = ""
        Me.KryptonLabel34.Values.Image = Nothing
        Me.KryptonLabel34.Values.Text = "K:"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Location = New System.Drawing.Point(3, 153)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(28, 17)
        Me.KryptonLabel33.TabIndex = 4
        Me.KryptonLabel33.Text = "BB:"
        Me.KryptonLabel33.Values.ExtraText = ""
        Me.KryptonLabel33.Values.Image = Nothing
        Me.KryptonLabel33.Values.Text = "BB:"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Location = New System.Drawing.Point(3, 178)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(27, 17)
        Me.KryptonLabel32.TabIndex = 3
        Me.KryptonLabel32.Text = "1B:"
        Me.KryptonLabel32.Values.ExtraText = ""
        Me.KryptonLabel32.Values.Image = Nothing
        Me.KryptonLabel32.Values.Text = "1B:"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(33, 17)
        Me.KryptonLabel31.TabIndex = 0
        Me.KryptonLabel31.Text = "App:"
        Me.KryptonLabel31.Values.ExtraText = ""
        Me.KryptonLabel31.Values.Image = Nothing
        Me.KryptonLabel31.Values.Text = "App:"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.Location = New System.Drawing.Point(3, 103)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(28, 17)
        Me.KryptonLabel30.TabIndex = 1
        Me.KryptonLabel30.Text = "ER:"
        Me.KryptonLabel30.Values.ExtraText = ""
        Me.KryptonLabel30.Values.Image = Nothing
        Me.KryptonLabel30.Values.Text = "ER:"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Location = New System.Drawing.Point(3, 78)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(21, 17)
        Me.KryptonLabel29.TabIndex = 3
        Me.KryptonLabel29.Text = "R:"
        Me.KryptonLabel29.Values.ExtraText = ""
        Me.KryptonLabel29.Values.Image = Nothing
        Me.KryptonLabel29.Values.Text = "R:"
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.Location = New System.Drawing.Point(88, 30)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(14, 17)
        Me.KryptonLabel48.TabIndex = 2
        Me.KryptonLabel48.Text = "."
        Me.KryptonLabel48.Values.ExtraText = ""
        Me.KryptonLabel48.Values.Image = Nothing
        Me.KryptonLabel48.Values.Text = "."
        '
        'pnlBatting
        '
        Me.pnlBatting.Controls.Add(Me.txtGIDP)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel59)
        Me.pnlBatting.Controls.Add(Me.txtLOB)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel57)
        Me.pnlBatting.Controls.Add(Me.txtSB)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel28)
        Me.pnlBatting.Controls.Add(Me.txtCS)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel27)
        Me.pnlBatting.Controls.Add(Me.txtRBI)
        Me.pnlBatting.Controls.Add(Me.txtHBP)
        Me.pnlBatting.Controls.Add(Me.txtR)
        Me.pnlBatting.Controls.Add(Me.txtROE)
        Me.pnlBatting.Controls.Add(Me.txtHR)
        Me.pnlBatting.Controls.Add(Me.txtFC)
        Me.pnlBatting.Controls.Add(Me.txt3B)
        Me.pnlBatting.Controls.Add(Me.txtSAC)
        Me.pnlBatting.Controls.Add(Me.txt2B)
        Me.pnlBatting.Controls.Add(Me.txt1B)
        Me.pnlBatting.Controls.Add(Me.txtK)
        Me.pnlBatting.Controls.Add(Me.txtBB)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel26)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel25)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel24)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel23)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel22)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel21)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel20)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel19)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel18)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel17)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel16)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel15)
        Me.pnlBatting.Controls.Add(Me.txtPA)
        Me.pnlBatting.Controls.Add(Me.KryptonLabel14)
        Me.pnlBatting.Location = New System.Drawing.Point(0, 0)
        Me.pnlBatting.Name = "pnlBatting"
        Me.pnlBatting.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackStack
        Me.pnlBatting.Size = New System.Drawing.Size(388, 257)
        Me.pnlBatting.TabIndex = 0
        '
        'txtGIDP
        '
        Me.txtGIDP.Location = New System.Drawing.Point(147, 153)
        Me.txtGIDP.Name = "txtGIDP"
        Me.txtGIDP.Size = New System.Drawing.Size(49, 20)
        Me.txtGIDP.TabIndex = 13
        '
        'KryptonLabel59
        '
        Me.KryptonLabel59.Location = New System.Drawing.Point(105, 154)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.Size = New System.Drawing.Size(40, 17)
        Me.KryptonLabel59.TabIndex = 17
        Me.KryptonLabel59.Text = "GIDP:"
        Me.KryptonLabel59.Values.ExtraText = ""
        Me.KryptonLabel59.Values.Image = Nothing
        Me.KryptonLabel59.Values.Text = "GIDP:"
        '
        'txtLOB
        '
        Me.txtLOB.Location = New System.Drawing.Point(254, 54)
        Me.txtLOB.Name = "txtLOB"
        Me.txtLOB.Size = New System.Drawing.Size(49, 20)
        Me.txtLOB.TabIndex = 16
        '
        'KryptonLabel57
        '
        Me.KryptonLabel57.Location = New System.Drawing.Point(218, 55)
        Me.KryptonLabel57.Name = "KryptonLabel57"
        Me.KryptonLabel57.Size = New System.Drawing.Size(35, 17)
        Me.KryptonLabel57.TabIndex = 15
        Me.KryptonLabel57.Text = "LOB:"
        Me.KryptonLabel57.Values.ExtraText = ""
        Me.KryptonLabel57.Values.Image = Nothing
        Me.KryptonLabel57.Values.Text = "LOB:"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(27, 17)
        Me.KryptonLabel28.TabIndex = 14
        Me.KryptonLabel28.Text = "PA:"
        Me.KryptonLabel28.Values.ExtraText = ""
        Me.KryptonLabel28.Values.Image = Nothing
        Me.KryptonLabel28.Values.Text = "PA:"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Location = New System.Drawing.Point(3, 28)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(28, 17)
        Me.KryptonLabel27.TabIndex = 13
        Me.KryptonLabel27.Text = "BB:"
        Me.KryptonLabel27.Values.ExtraText = ""
        Me.KryptonLabel27.Values.Image = Nothing
        Me.KryptonLabel27.Values.Text = "BB:"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Location = New System.Drawing.Point(3, 53)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(21, 17)
        Me.KryptonLabel26.TabIndex = 12
        Me.KryptonLabel26.Text = "K:"
        Me.KryptonLabel26.Values.ExtraText = ""
        Me.KryptonLabel26.Values.Image = Nothing
        Me.KryptonLabel26.Values.Text = "K:"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Location = New System.Drawing.Point(3, 78)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(27, 17)
        Me.KryptonLabel25.TabIndex = 11
        Me.KryptonLabel25.Text = "1B:"
        Me.KryptonLabel25.Values.ExtraText = ""
        Me.KryptonLabel25.Values.Image = Nothing
        Me.KryptonLabel25.Values.Text = "1B:"
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Location = New System.Drawing.Point(3, 103)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(27, 17)
        Me.KryptonLabel24.TabIndex = 10
        Me.KryptonLabel24.Text = "2B:"
        Me.KryptonLabel24.Values.ExtraText = ""
        Me.KryptonLabel24.Values.Image = Nothing
        Me.KryptonLabel24.Values.Text = "2B:"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Location = New System.Drawing.Point(3, 128)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(27, 17)
        Me.KryptonLabel23.TabIndex = 9
        Me.KryptonLabel23.Text = "3B:"
        Me.KryptonLabel23.Values.ExtraText = ""
        Me.KryptonLabel23.Values.Image = Nothing
        Me.KryptonLabel23.Values.Text = "3B:"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(105, 5)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(21, 17)
        Me.KryptonLabel22.TabIndex = 8
        Me.KryptonLabel22.Text = "R:"
        Me.KryptonLabel22.Values.ExtraText = ""
        Me.KryptonLabel22.Values.Image = Nothing
        Me.KryptonLabel22.Values.Text = "R:"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Location = New System.Drawing.Point(105, 28)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(32, 17)
        Me.KryptonLabel21.TabIndex = 7
        Me.KryptonLabel21.Text = "RBI:"
        Me.KryptonLabel21.Values.ExtraText = ""
        Me.KryptonLabel21.Values.Image = Nothing
        Me.KryptonLabel21.Values.Text = "RBI:"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(105, 53)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(35, 17)
        Me.KryptonLabel20.TabIndex = 6
        Me.KryptonLabel20.Text = "HBP:"
        Me.KryptonLabel20.Values.ExtraText = ""
        Me.KryptonLabel20.Values.Image = Nothing
        Me.KryptonLabel20.Values.Text = "HBP:"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(105, 78)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(36, 17)
        Me.KryptonLabel19.TabIndex = 5
        Me.KryptonLabel19.Text = "ROE:"
        Me.KryptonLabel19.Values.ExtraText = ""
        Me.KryptonLabel19.Values.Image = Nothing
        Me.KryptonLabel19.Values.Text = "ROE:"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(105, 103)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(27, 17)
        Me.KryptonLabel18.TabIndex = 4
        Me.KryptonLabel18.Text = "FC:"
        Me.KryptonLabel18.Values.ExtraText = ""
        Me.KryptonLabel18.Values.Image = Nothing
        Me.KryptonLabel18.Values.Text = "FC:"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(105, 128)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(34, 17)
        Me.KryptonLabel17.TabIndex = 3
        Me.KryptonLabel17.Text = "SAC:"
        Me.KryptonLabel17.Values.ExtraText = ""
        Me.KryptonLabel17.Values.Image = Nothing
        Me.KryptonLabel17.Values.Text = "SAC:"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(218, 5)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(27, 17)
        Me.KryptonLabel16.TabIndex = 2
        Me.KryptonLabel16.Text = "SB:"
        Me.KryptonLabel16.Values.ExtraText = ""
        Me.KryptonLabel16.Values.Image = Nothing
        Me.KryptonLabel16.Values.Text = "SB:"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(218, 29)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(27, 17)
        Me.KryptonLabel15.TabIndex = 1
        Me.KryptonLabel15.Text = "CS:"
        Me.KryptonLabel15.Values.ExtraText = ""
        Me.KryptonLabel15.Values.Image = Nothing
        Me.KryptonLabel15.Values.Text = "CS:"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(3, 153)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(29, 17)
        Me.KryptonLabel14.TabIndex = 0
        Me.KryptonLabel14.Text = "HR:"
        Me.KryptonLabel14.Values.ExtraText = ""
        Me.KryptonLabel14.Values.Image = Nothing
        Me.KryptonLabel14.Values.Text = "HR:"
        '
        'pnlHitPlacement
        '
        Me.pnlHitPlacement.Controls.Add(Me.btnAddHitPlacementItem)
        Me.pnlHitPlacement.Controls.Add(Me.lblInstructions)
        Me.pnlHitPlacement.Controls.Add(Me.rdFlyBall)
        Me.pnlHitPlacement.Controls.Add(Me.rdGroundBall)
        Me.pnlHitPlacement.Controls.Add(Me.lblHitType)
        Me.pnlHitPlacement.Controls.Add(Me.HitPlacementControl1)
        Me.pnlHitPlacement.Location = New System.Drawing.Point(72, 12)
        Me.pnlHitPlacement.Name = "pnlHitPlacement"
        Me.pnlHitPlacement.Size = New System.Drawing.Size(386, 230)
        Me.pnlHitPlacement.TabIndex = 9
        '
        'btnAddHitPlacementItem
        '
        Me.btnAddHitPlacementItem.Enabled = False
        Me.btnAddHitPlacementItem.Location = New System.Drawing.Point(339, 97)
        Me.btnAddHitPlacementItem.Name = "btnAddHitPlacementItem"
        Me.btnAddHitPlacementItem.Size = New System.Drawing.Size(90, 25)
        Me.btnAddHitPlacementItem.TabIndex = 5
        Me.btnAddHitPlacementItem.Text = "Add Hit"
        Me.btnAddHitPlacementItem.Values.ExtraText = ""
        Me.btnAddHitPlacementItem.Values.Image = Nothing
        Me.btnAddHitPlacementItem.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnAddHitPlacementItem.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnAddHitPlacementItem.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnAddHitPlacementItem.Values.Text = "Add Hit"
        '
        'lblInstructions
        '
        Me.lblInstructions.Enabled = False
        Me.lblInstructions.Location = New System.Drawing.Point(330, 154)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(128, 66)
        Me.lblInstructions.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstructions.StateNormal.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.lblInstructions.TabIndex = 4
        Me.lblInstructions.Text = "Click the Add Hit button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to add a new hit." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Righ" & _
            "t click to remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a hit." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblInstructions.Values.ExtraText = ""
        Me.lblInstructions.Values.Image = Nothing
        Me.lblInstructions.Values.Text = "Click the Add Hit button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to add a new hit." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Righ" & _
            "t click to remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a hit." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'rdFlyBall
        '
        Me.rdFlyBall.Enabled = False
        Me.rdFlyBall.Location = New System.Drawing.Point(339, 61)
        Me.rdFlyBall.Name = "rdFlyBall"
        Me.rdFlyBall.Size = New System.Drawing.Size(58, 17)
        Me.rdFlyBall.TabIndex = 3
        Me.rdFlyBall.Text = "Fly Ball"
        Me.rdFlyBall.Values.ExtraText = ""
        Me.rdFlyBall.Values.Image = Nothing
        Me.rdFlyBall.Values.Text = "Fly Ball"
        '
        'rdGroundBall
        '
        Me.rdGroundBall.Checked = True
        Me.rdGroundBall.Enabled = False
        Me.rdGroundBall.Location = New System.Drawing.Point(339, 30)
        Me.rdGroundBall.Name = "rdGroundBall"
        Me.rdGroundBall.Size = New System.Drawing.Size(80, 17)
        Me.rdGroundBall.TabIndex = 2
        Me.rdGroundBall.Text = "Ground Ball"
        Me.rdGroundBall.Values.ExtraText = ""
        Me.rdGroundBall.Values.Image = Nothing
        Me.rdGroundBall.Values.Text = "Ground Ball"
        '
        'lblHitType
        '
        Me.lblHitType.Enabled = False
        Me.lblHitType.Location = New System.Drawing.Point(330, 8)
        Me.lblHitType.Name = "lblHitType"
        Me.lblHitType.Size = New System.Drawing.Size(57, 16)
        Me.lblHitType.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHitType.TabIndex = 1
        Me.lblHitType.Text = "Hit Type:"
        Me.lblHitType.Values.ExtraText = ""
        Me.lblHitType.Values.Image = Nothing
        Me.lblHitType.Values.Text = "Hit Type:"
        '
        'HitPlacementControl1
        '
        Me.HitPlacementControl1.BackColor = System.Drawing.Color.Transparent
        Me.HitPlacementControl1.BackgroundImage = CType(resources.GetObject("HitPlacementControl1.BackgroundImage"), System.Drawing.Image)
        Me.HitPlacementControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HitPlacementControl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HitPlacementControl1.DisplayType = HitPlacementControl.HitPlacementDisplayType.ViewandAdd
        Me.HitPlacementControl1.Location = New System.Drawing.Point(6, 5)
        Me.HitPlacementControl1.Name = "HitPlacementControl1"
        Me.HitPlacementControl1.Size = New System.Drawing.Size(310, 310)
        Me.HitPlacementControl1.TabIndex = 0
        '
        'pnlFielding
        '
        Me.pnlFielding.Controls.Add(Me.txtFCS)
        Me.pnlFielding.Controls.Add(Me.txtFSB)
        Me.pnlFielding.Controls.Add(Me.txtFPB)
        Me.pnlFielding.Controls.Add(Me.cmbFInn)
        Me.pnlFielding.Controls.Add(Me.KryptonLabel56)
        Me.pnlFielding.Controls.Add(Me.KryptonLabel55)
        Me.pnlFielding.Controls.Add(Me.KryptonLabel54)
        Me.pnlFielding.Controls.Add(Me.KryptonLabel53)
        Me.pnlFielding.Controls.Add(Me.KryptonLabel52)
        Me.pnlFielding.Controls.Add(Me.KryptonLabel51)
        Me.pnlFielding.Controls.Add(Me.KryptonLabel50)
        Me.pnlFielding.Controls.Add(Me.txtFE)
        Me.pnlFielding.Controls.Add(Me.txtFDP)
        Me.pnlFielding.Controls.Add(Me.txtFA)
        Me.pnlFielding.Controls.Add(Me.txtFPO)
        Me.pnlFielding.Controls.Add(Me.txtFInn)
        Me.pnlFielding.Controls.Add(Me.KryptonLabel49)
        Me.pnlFielding.Controls.Add(Me.KryptonLabel58)
        Me.pnlFielding.Location = New System.Drawing.Point(424, 108)
        Me.pnlFielding.Name = "pnlFielding"
        Me.pnlFielding.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackStack
        Me.pnlFielding.Size = New System.Drawing.Size(36, 117)
        Me.pnlFielding.TabIndex = 1
        '
        'KryptonLabel56
        '
        Me.KryptonLabel56.Location = New System.Drawing.Point(3, 179)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel56.TabIndex = 7
        Me.KryptonLabel56.Text = "CS:"
        Me.KryptonLabel56.Values.ExtraText = ""
        Me.KryptonLabel56.Values.Image = Nothing
        Me.KryptonLabel56.Values.Text = "CS:"
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.Location = New System.Drawing.Point(3, 29)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(29, 20)
        Me.KryptonLabel55.TabIndex = 6
        Me.KryptonLabel55.Text = "PO:"
        Me.KryptonLabel55.Values.ExtraText = ""
        Me.KryptonLabel55.Values.Image = Nothing
        Me.KryptonLabel55.Values.Text = "PO:"
        '
        'KryptonLabel54
        '
        Me.KryptonLabel54.Location = New System.Drawing.Point(3, 54)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.Size = New System.Drawing.Size(21, 20)
        Me.KryptonLabel54.TabIndex = 5
        Me.KryptonLabel54.Text = "A:"
        Me.KryptonLabel54.Values.ExtraText = ""
        Me.KryptonLabel54.Values.Image = Nothing
        Me.KryptonLabel54.Values.Text = "A:"
        '
        'KryptonLabel53
        '
        Me.KryptonLabel53.Location = New System.Drawing.Point(3, 79)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.Size = New System.Drawing.Size(29, 20)
        Me.KryptonLabel53.TabIndex = 4
        Me.KryptonLabel53.Text = "DP:"
        Me.KryptonLabel53.Values.ExtraText = ""
        Me.KryptonLabel53.Values.Image = Nothing
        Me.KryptonLabel53.Values.Text = "DP:"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.Location = New System.Drawing.Point(3, 104)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(19, 20)
        Me.KryptonLabel52.TabIndex = 3
        Me.KryptonLabel52.Text = "E:"
        Me.KryptonLabel52.Values.ExtraText = ""
        Me.KryptonLabel52.Values.Image = Nothing
        Me.KryptonLabel52.Values.Text = "E:"
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.Location = New System.Drawing.Point(3, 129)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel51.TabIndex = 2
        Me.KryptonLabel51.Text = "PB:"
        Me.KryptonLabel51.Values.ExtraText = ""
        Me.KryptonLabel51.Values.Image = Nothing
        Me.KryptonLabel51.Values.Text = "PB:"
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.Location = New System.Drawing.Point(3, 154)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel50.TabIndex = 1
        Me.KryptonLabel50.Text = "SB:"
        Me.KryptonLabel50.Values.ExtraText = ""
        Me.KryptonLabel50.Values.Image = Nothing
        Me.KryptonLabel50.Values.Text = "SB:"
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel49.TabIndex = 0
        Me.KryptonLabel49.Text = "Inn:"
        Me.KryptonLabel49.Values.ExtraText = ""
        Me.KryptonLabel49.Values.Image = Nothing
        Me.KryptonLabel49.Values.Text = "Inn:"
        '
        'KryptonLabel58
        '
        Me.KryptonLabel58.Location = New System.Drawing.Point(81, 5)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.Size = New System.Drawing.Size(13, 20)
        Me.KryptonLabel58.TabIndex = 77
        Me.KryptonLabel58.Text = "."
        Me.KryptonLabel58.Values.ExtraText = ""
        Me.KryptonLabel58.Values.Image = Nothing
        Me.KryptonLabel58.Values.Text = "."
        '
        'pnlCheckBoxPanel
        '
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnHitPlacement)
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnFielding)
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnPitching)
        Me.pnlCheckBoxPanel.Controls.Add(Me.btnBatting)
        Me.pnlCheckBoxPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCheckBoxPanel.Location = New System.Drawing.Point(0, 0)
        Me.pnlCheckBoxPanel.Name = "pnlCheckBoxPanel"
        Me.pnlCheckBoxPanel.Size = New System.Drawing.Size(478, 29)
        Me.pnlCheckBoxPanel.TabIndex = 6
        '
        'btnHitPlacement
        '
        Me.btnHitPlacement.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnHitPlacement.Location = New System.Drawing.Point(70, 4)
        Me.btnHitPlacement.Name = "btnHitPlacement"
        Me.btnHitPlacement.Size = New System.Drawing.Size(91, 25)
        Me.btnHitPlacement.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnHitPlacement.StateCommon.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.btnHitPlacement.StateCommon.Border.Rounding = 5
        Me.btnHitPlacement.TabIndex = 3
        Me.btnHitPlacement.Text = "Hit Placement"
        Me.btnHitPlacement.Values.ExtraText = ""
        Me.btnHitPlacement.Values.Image = Nothing
        Me.btnHitPlacement.Values.Text = "Hit Placement"
        '
        'btnFielding
        '
        Me.btnFielding.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFielding.Location = New System.Drawing.Point(232, 4)
        Me.btnFielding.Name = "btnFielding"
        Me.btnFielding.Size = New System.Drawing.Size(71, 25)
        Me.btnFielding.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFielding.StateCommon.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.btnFielding.StateCommon.Border.Rounding = 5
        Me.btnFielding.TabIndex = 2
        Me.btnFielding.Text = "Fielding"
        Me.btnFielding.Values.ExtraText = ""
        Me.btnFielding.Values.Image = Nothing
        Me.btnFielding.Values.Text = "Fielding"
        '
        'btnPitching
        '
        Me.btnPitching.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPitching.Location = New System.Drawing.Point(161, 4)
        Me.btnPitching.Name = "btnPitching"
        Me.btnPitching.Size = New System.Drawing.Size(71, 25)
        Me.btnPitching.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPitching.StateCommon.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.btnPitching.StateCommon.Border.Rounding = 5
        Me.btnPitching.TabIndex = 1
        Me.btnPitching.Text = "Pitching"
        Me.btnPitching.Values.ExtraText = ""
        Me.btnPitching.Values.Image = Nothing
        Me.btnPitching.Values.Text = "Pitching"
        '
        'btnBatting
        '
        Me.btnBatting.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBatting.Checked = True
        Me.btnBatting.Location = New System.Drawing.Point(-1, 4)
        Me.btnBatting.Name = "btnBatting"
        Me.btnBatting.Size = New System.Drawing.Size(71, 25)
        Me.btnBatting.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnBatting.StateCommon.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.btnBatting.StateCommon.Border.Rounding = 5
        Me.btnBatting.TabIndex = 0
        Me.btnBatting.Text = "Batting"
        Me.btnBatting.Values.ExtraText = ""
        Me.btnBatting.Values.Image = Nothing
        Me.btnBatting.Values.Text = "Batting"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(8, 60)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(47, 17)
        Me.KryptonLabel3.TabIndex = 0
        Me.KryptonLabel3.Text = "Scoring"
        Me.KryptonLabel3.Values.ExtraText = ""
        Me.KryptonLabel3.Values.Image = Nothing
        Me.KryptonLabel3.Values.Text = "Scoring"
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackRibbon
        Me.KryptonGroup1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderSystem
        Me.KryptonGroup1.Location = New System.Drawing.Point(3, 70)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.lblHomeScore)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lblVisitorScore)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lblHome)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lblVisitor)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel8)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel7)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel6)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel5)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtVisitor1)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtVisitor5)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtVisitor6)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtHomeX)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtVisitor7)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtVisitorX)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtVisitor4)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtVisitor3)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtVisitor2)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtVisitor8)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtVisitor9)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtHome1)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtHome5)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtHome6)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtHome7)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtHome4)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtHome3)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtHome9)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtHome2)
        Me.KryptonGroup1.Panel.Controls.Add(Me.txtHome8)
        Me.KryptonGroup1.Size = New System.Drawing.Size(484, 93)
        Me.KryptonGroup1.StateNormal.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup1.StateNormal.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.KryptonGroup1.StateNormal.Border.Rounding = 3
        Me.KryptonGroup1.TabIndex = 0
        '
        'lblHomeScore
        '
        Me.lblHomeScore.AutoSize = False
        Me.lblHomeScore.Location = New System.Drawing.Point(446, 58)
        Me.lblHomeScore.Name = "lblHomeScore"
        Me.lblHomeScore.Size = New System.Drawing.Size(31, 19)
        Me.lblHomeScore.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblHomeScore.TabIndex = 48
        Me.lblHomeScore.Values.ExtraText = ""
        Me.lblHomeScore.Values.Image = Nothing
        Me.lblHomeScore.Values.Text = ""
        '
        'lblVisitorScore
        '
        Me.lblVisitorScore.AutoSize = False
        Me.lblVisitorScore.Location = New System.Drawing.Point(446, 32)
        Me.lblVisitorScore.Name = "lblVisitorScore"
        Me.lblVisitorScore.Size = New System.Drawing.Size(31, 19)
        Me.lblVisitorScore.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblVisitorScore.TabIndex = 47
        Me.lblVisitorScore.Values.ExtraText = ""
        Me.lblVisitorScore.Values.Image = Nothing
        Me.lblVisitorScore.Values.Text = ""
        '
        'lblHome
        '
        Me.lblHome.Location = New System.Drawing.Point(4, 54)
        Me.lblHome.Name = "lblHome"
        Me.lblHome.Size = New System.Drawing.Size(39, 17)
        Me.lblHome.TabIndex = 46
        Me.lblHome.Text = "Home"
        Me.lblHome.Values.ExtraText = ""
        Me.lblHome.Values.Image = Nothing
        Me.lblHome.Values.Text = "Home"
        '
        'lblVisitor
        '
        Me.lblVisitor.Location = New System.Drawing.Point(3, 29)
        Me.lblVisitor.Name = "lblVisitor"
        Me.lblVisitor.Size = New System.Drawing.Size(41, 17)
        Me.lblVisitor.TabIndex = 45
        Me.lblVisitor.Text = "Visitor"
        Me.lblVisitor.Values.ExtraText = ""
        Me.lblVisitor.Values.Image = Nothing
        Me.lblVisitor.Values.Text = "Visitor"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.AutoSize = False
        Me.KryptonLabel13.Location = New System.Drawing.Point(412, 6)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(28, 25)
        Me.KryptonLabel13.TabIndex = 44
        Me.KryptonLabel13.Text = "X"
        Me.KryptonLabel13.Values.ExtraText = ""
        Me.KryptonLabel13.Values.Image = Nothing
        Me.KryptonLabel13.Values.Text = "X"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.AutoSize = False
        Me.KryptonLabel12.Location = New System.Drawing.Point(378, 6)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(28, 25)
        Me.KryptonLabel12.TabIndex = 43
        Me.KryptonLabel12.Text = "9"
        Me.KryptonLabel12.Values.ExtraText = ""
        Me.KryptonLabel12.Values.Image = Nothing
        Me.KryptonLabel12.Values.Text = "9"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.AutoSize = False
        Me.KryptonLabel11.Location = New System.Drawing.Point(344, 6)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(28, 25)
        Me.KryptonLabel11.TabIndex = 42
        Me.KryptonLabel11.Text = "8"
        Me.KryptonLabel11.Values.ExtraText = ""
        Me.KryptonLabel11.Values.Image = Nothing
        Me.KryptonLabel11.Values.Text = "8"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.AutoSize = False
        Me.KryptonLabel10.Location = New System.Drawing.Point(310, 6)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(28, 25)
        Me.KryptonLabel10.TabIndex = 41
        Me.KryptonLabel10.Text = "7"
        Me.KryptonLabel10.Values.ExtraText = ""
        Me.KryptonLabel10.Values.Image = Nothing
        Me.KryptonLabel10.Values.Text = "7"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.AutoSize = False
        Me.KryptonLabel9.Location = New System.Drawing.Point(276, 6)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(28, 25)
        Me.KryptonLabel9.TabIndex = 40
        Me.KryptonLabel9.Text = "6"
        Me.KryptonLabel9.Values.ExtraText = ""
        Me.KryptonLabel9.Values.Image = Nothing
        Me.KryptonLabel9.Values.Text = "6"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.AutoSize = False
        Me.KryptonLabel8.Location = New System.Drawing.Point(242, 6)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(28, 25)
        Me.KryptonLabel8.TabIndex = 39
        Me.KryptonLabel8.Text = "5"
        Me.KryptonLabel8.Values.ExtraText = ""
        Me.KryptonLabel8.Values.Image = Nothing
        Me.KryptonLabel8.Values.Text = "5"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.AutoSize = False
        Me.KryptonLabel7.Location = New System.Drawing.Point(208, 6)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(28, 25)
        Me.KryptonLabel7.TabIndex = 38
        Me.KryptonLabel7.Text = "4"
        Me.KryptonLabel7.Values.ExtraText = ""
        Me.KryptonLabel7.Values.Image = Nothing
        Me.KryptonLabel7.Values.Text = "4"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.AutoSize = False
        Me.KryptonLabel6.Location = New System.Drawing.Point(174, 6)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(28, 25)
        Me.KryptonLabel6.TabIndex = 37
        Me.KryptonLabel6.Text = "3"
        Me.KryptonLabel6.Values.ExtraText = ""
        Me.KryptonLabel6.Values.Image = Nothing
        Me.KryptonLabel6.Values.Text = "3"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.AutoSize = False
        Me.KryptonLabel5.Location = New System.Drawing.Point(140, 6)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(28, 25)
        Me.KryptonLabel5.TabIndex = 36
        Me.KryptonLabel5.Text = "2"
        Me.KryptonLabel5.Values.ExtraText = ""
        Me.KryptonLabel5.Values.Image = Nothing
        Me.KryptonLabel5.Values.Text = "2"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.AutoSize = False
        Me.KryptonLabel4.Location = New System.Drawing.Point(106, 6)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(28, 25)
        Me.KryptonLabel4.TabIndex = 35
        Me.KryptonLabel4.Text = "1"
        Me.KryptonLabel4.Values.ExtraText = ""
        Me.KryptonLabel4.Values.Image = Nothing
        Me.KryptonLabel4.Values.Text = "1"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(3, 28)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(45, 17)
        Me.KryptonLabel2.TabIndex = 1
        Me.KryptonLabel2.Text = "Player:"
        Me.KryptonLabel2.Values.ExtraText = ""
        Me.KryptonLabel2.Values.Image = Nothing
        Me.KryptonLabel2.Values.Text = "Player:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(43, 17)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Text = "Game:"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Game:"
        '
        'KryptonCheckSet1
        '
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnFielding)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnPitching)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnBatting)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnHitPlacement)
        Me.KryptonCheckSet1.CheckedButton = Me.btnBatting
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmGameStats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 507)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Icon = My.Resources.Resources.field
        Me.Name = "frmGameStats"
        Me.Text = "Game Stats"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.ResumeLayout(False)
        CType(Me.pnlPitching, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPitching.ResumeLayout(False)
        Me.pnlPitching.PerformLayout()
        CType(Me.pnlBatting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBatting.ResumeLayout(False)
        Me.pnlBatting.PerformLayout()
        CType(Me.pnlHitPlacement, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHitPlacement.ResumeLayout(False)
        Me.pnlHitPlacement.PerformLayout()
        CType(Me.pnlFielding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFielding.ResumeLayout(False)
        Me.pnlFielding.PerformLayout()
        CType(Me.pnlCheckBoxPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCheckBoxPanel.ResumeLayout(False)
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        Me.KryptonGroup1.Panel.PerformLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonGroup2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel61 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel60 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel47 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel46 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel45 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel44 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel43 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel42 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel41 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel40 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel39 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel38 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel37 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel36 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel35 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel34 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel33 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel32 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel30 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel29 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel48 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel59 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel57 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel28 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel26 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel23 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel56 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel55 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel54 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel53 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel52 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel51 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel50 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel49 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel58 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlCheckBoxPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents lblHomeScore As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblVisitorScore As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblHome As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblVisitor As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonCheckSet1 As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
