' Edits one player's stat line for one game, plus that game's inning-by-inning line score, on
' batting, pitching, fielding and hit placement panels that are switched by check buttons.
' Selecting a game or a player first writes the shown stat and line score back through SaveStat
' and SaveGame. It then loads new Stat and Game objects into mCurrentStat and mCurrentGame and
' copies them into the boxes through ShowStat and ShowGame. Closing the form saves the same way,
' so edits are kept only through those calls. The mInnings labels and the two inning box arrays
' are walked by index together, so they must keep the same length and order.
Partial Public Class frmGameStats
    Inherits System.Windows.Forms.Form
    Implements IChildForm

    ''' <summary>
    ''' Controls are declared WithEvents so that the Handles clauses further down can attach to
    ''' their events. ShowStat, SaveStat and the enable logic refer to them by these names.
    ''' </summary>
    Friend WithEvents txtFInn As System.Windows.Forms.TextBox
    Friend WithEvents txtFPB As System.Windows.Forms.TextBox
    Friend WithEvents txtFSB As System.Windows.Forms.TextBox
    Friend WithEvents txtFCS As System.Windows.Forms.TextBox
    Friend WithEvents btnFielding As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnPitching As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnBatting As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents pnlBatting As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlPitching As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlFielding As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents chkPApp As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents txtLOB As System.Windows.Forms.TextBox
    Friend WithEvents btnHitPlacement As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents pnlHitPlacement As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents HitPlacementControl1 As StatManager.HitPlacementControl
    Friend WithEvents lblInstructions As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents rdFlyBall As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rdGroundBall As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents lblHitType As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnAddHitPlacementItem As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtGIDP As System.Windows.Forms.TextBox
    Friend WithEvents txtPBK As System.Windows.Forms.TextBox
    Friend WithEvents chkBS As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Set through the ChildFormManager property. It can still be Nothing when the form closes,
    ''' which FormClosing checks before unregistering.
    ''' </summary>
    Private mChildFormManager As ChildFormManager

    ''' <summary>
    ''' The innings of the line score, in the order of the visitor and home inning boxes.
    ''' </summary>
    Private Shared ReadOnly mInnings() As String = {"1", "2", "3", "4", "5", "6", "7", "8", "9", "X"}

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region "Private Methods"
    ' show the stats for the selected game ID
    Private mCurrentStat As Stat
    ''' <summary>
    ''' The game whose line score fills the inning boxes, or Nothing when no game is selected.
    ''' Together with mCurrentStat above, it holds the objects that SaveStat and SaveGame write
    ''' back. Both are cleared when a selection changes, so a later save never writes a previous
    ''' selection's data.
    ''' </summary>
    Private mCurrentGame As Game
    ''' <summary>
    ''' Copies every stat field into its box and sets the decision and the hit placement chart. If
    ''' either list is empty or has no selection, it does nothing and the boxes keep whatever they
    ''' showed before.
    ''' </summary>
    Private Sub ShowStat()

        ' if the player and game are selected, proceed
        If (cmbPlayer.SelectedIndex <> -1 And cmbGame.SelectedIndex <> -1) Then
            ' create the new stat object, it will query the DB and get the stat record for us
            mCurrentStat = New Stat(cmbGame.SelectedValue, cmbPlayer.SelectedValue, DBConnection)

            With mCurrentStat
                txtPA.Text = .PA
                txtBB.Text = .BB
                txtK.Text = .K
                txt1B.Text = .Singles
                txt2B.Text = .Doubles
                txt3B.Text = .Triples
                txtHR.Text = .HR
                txtR.Text = .R
                txtRBI.Text = .RBI
                txtHBP.Text = .HBP
                txtROE.Text = .ROE
                txtFC.Text = .FC
                txtSAC.Text = .SAC
                txtSB.Text = .SB
                txtCS.Text = .CS
                txtLOB.Text = .LOB
                txtGIDP.Text = .GIDP

                ' pitching indicator
                If .PApp > 0 Then
                    chkPApp.Checked = True
                Else
                    chkPApp.Checked = False
                End If

                ' Innings are split over txtPIP (DisplayInning) and cmbPIP (DisplayOuts). SaveStat
                ' rebuilds the Inning from these same two boxes.
                txtPIP.Text = .PInningsPitched.DisplayInning
                cmbPIP.Text = .PInningsPitched.DisplayOuts
                txtPBF.Text = .PBF
                txtPR.Text = .PR
                txtPER.Text = .PER
                txtPK.Text = .PK
                txtPBB.Text = .PBB
                txtP1B.Text = .P1B
                txtP2B.Text = .P2B
                txtP3B.Text = .P3B
                txtPHR.Text = .PHR
                txtPFB.Text = .PFB
                txtPGB.Text = .PGB
                txtPHBP.Text = .PHBP
                txtPBalls.Text = .PBalls
                txtPStrikes.Text = .PStrikes
                txtPWP.Text = .PWP
                txtPBK.Text = .PBK

                ' see if the player has a CG for the game
                chkPCG.Checked = IIf(.PCG = 1, True, False)
                chkBS.Checked = IIf(.PBlownSaves = 1, True, False)

                ' see if the pitcher won/loss
                If (.PWins = 1) Then
                    cmbPDecision.Text = "W"
                ElseIf (.PLosses = 1) Then
                    cmbPDecision.Text = "L"
                ElseIf (.PSaves = 1) Then
                    cmbPDecision.Text = "S"
                ElseIf (.PHolds = 1) Then
                    cmbPDecision.Text = "HLD"
                Else
                    ' A single space stands for no decision.
                    cmbPDecision.Text = " "
                End If

                txtFInn.Text = .FInningsPlayed.DisplayInning
                cmbFInn.Text = .FInningsPlayed.DisplayOuts
                txtFPO.Text = .FPO
                txtFA.Text = .FA
                txtFDP.Text = .FDP
                txtFE.Text = .FE
                txtFPB.Text = .FPB
                txtFSB.Text = .FSB
                txtFCS.Text = .FCS

                ' Records on the object itself which selection the stat was loaded for. CInt is
                ' needed because SelectedValue is typed Object.
                .PlayerID = CInt(cmbPlayer.SelectedValue)
                .GameID = CInt(cmbGame.SelectedValue)
                ' clear the hit placement data
                HitPlacementControl1.ClearItems()
                ' Items are parsed from the text form kept with the stat, which is the same form
                ' SaveStat writes with ToString.
                Dim placementItems As New HitPlacementItems(.HitPlacementString)

                ' set the size of the control to be able to change format
                placementItems.SetValuesAbsoluteToActual(HitPlacementControl1.Size)

                ' The new items are assigned first and then Refresh repaints the chart with them
                ' at once.
                HitPlacementControl1.HitPlacementItems = placementItems
                HitPlacementControl1.Refresh()


                ' The hit placement inputs are enabled only once a stat has been loaded, and they
                ' stay enabled for later selections.
                EnableHitPlacement()


            End With


        End If

    End Sub

    ''' <summary>
    ''' Stores the shown stat from the boxes, the reverse of ShowStat. A box that does not hold a
    ''' number is stored as 0 (Val). Pitching figures are stored whether or not App is ticked.
    ''' </summary>
    Private Sub SaveStat()
        ' Nothing means no stat is on screen, so the boxes belong to no record and nothing is
        ' written.
        If mCurrentStat Is Nothing Then
            Exit Sub
        End If

        With mCurrentStat
            ' Val reads the leading number of the text: "12abc" stores 12, while "" or "abc"
            ' stores 0.
            .PA = Val(txtPA.Text)
            .BB = Val(txtBB.Text)
            .K = Val(txtK.Text)
            .Singles = Val(txt1B.Text)
            .Doubles = Val(txt2B.Text)
            .Triples = Val(txt3B.Text)
            .HR = Val(txtHR.Text)
            .R = Val(txtR.Text)
            .RBI = Val(txtRBI.Text)
            .HBP = Val(txtHBP.Text)
            .ROE = Val(txtROE.Text)
            .FC = Val(txtFC.Text)
            .SAC = Val(txtSAC.Text)
            .SB = Val(txtSB.Text)
            .CS = Val(txtCS.Text)
            .LOB = Val(txtLOB.Text)
            .GIDP = Val(txtGIDP.Text)

            ' Stored from the tick alone, whatever value was loaded.
            .PApp = IIf(chkPApp.Checked, 1, 0)
            ' CInt(Val(...)) turns each box into a whole number. For example, "6" and "2" build
            ' New Inning(6, 2) from the same boxes that ShowStat filled.
            .PInningsPitched = New Inning(CInt(Val(txtPIP.Text)), CInt(Val(cmbPIP.Text)))
            .PBF = Val(txtPBF.Text)
            .PR = Val(txtPR.Text)
            .PER = Val(txtPER.Text)
            .PK = Val(txtPK.Text)
            .PBB = Val(txtPBB.Text)
            .P1B = Val(txtP1B.Text)
            .P2B = Val(txtP2B.Text)
            .P3B = Val(txtP3B.Text)
            .PHR = Val(txtPHR.Text)
            .PFB = Val(txtPFB.Text)
            .PGB = Val(txtPGB.Text)
            .PHBP = Val(txtPHBP.Text)
            .PBalls = Val(txtPBalls.Text)
            .PStrikes = Val(txtPStrikes.Text)
            .PWP = Val(txtPWP.Text)
            .PBK = Val(txtPBK.Text)
            .PCG = IIf(chkPCG.Checked, 1, 0)
            .PBlownSaves = IIf(chkBS.Checked, 1, 0)
            ' Each flag is set by an exact match on the combo text, so at most one of the four
            ' becomes 1. A blank or any other text clears all four.
            .PWins = IIf(cmbPDecision.Text = "W", 1, 0)
            .PLosses = IIf(cmbPDecision.Text = "L", 1, 0)
            .PSaves = IIf(cmbPDecision.Text = "S", 1, 0)
            .PHolds = IIf(cmbPDecision.Text = "HLD", 1, 0)

            ' Uses the same whole-inning and outs split as pitching innings, this time from
            ' txtFInn and cmbFInn.
            .FInningsPlayed = New Inning(CInt(Val(txtFInn.Text)), CInt(Val(cmbFInn.Text)))
            .FPO = Val(txtFPO.Text)
            .FA = Val(txtFA.Text)
            .FDP = Val(txtFDP.Text)
            .FE = Val(txtFE.Text)
            .FPB = Val(txtFPB.Text)
            .FSB = Val(txtFSB.Text)
            .FCS = Val(txtFCS.Text)

            ' The text form is on the absolute chart, whatever the size of the control.
            .HitPlacementString = HitPlacementControl1.HitPlacementItems.ToString()
            ' Update runs last, once every field, the IDs set in ShowStat and the hit placement
            ' string are on the object.
            .Update()
        End With
    End Sub

    ''' <summary>
    ''' Fills the inning boxes and both totals from the line score of the loaded game.
    ''' </summary>
    Private Sub ShowGame()
        ' Expects mCurrentGame to be set; the game change handler calls this only right after
        ' creating one. Scores are looked up by inning label, so index 9 reads "X" into
        ' txtVisitorX and txtHomeX.
        For i As Integer = 0 To mInnings.Length - 1
            VisitorInningBoxes()(i).Text = mCurrentGame.VisitorScore(mInnings(i))
            HomeInningBoxes()(i).Text = mCurrentGame.HomeScore(mInnings(i))
        Next
        ' Totals are recomputed from the boxes just filled rather than read from the game.
        UpdateVisitorScore()
        UpdateHomeScore()
    End Sub

    ''' <summary>
    ''' Stores the line score of the loaded game from the inning boxes; a box that does not hold a
    ''' number is stored as 0 (Val).
    ''' </summary>
    Private Sub SaveGame()
        ' With no game loaded, the inning boxes belong to no record.
        If mCurrentGame Is Nothing Then
            Exit Sub
        End If

        For i As Integer = 0 To mInnings.Length - 1
            ' Val turns a box holding "abc" into 0 and "3a" into 3 before storing it.
            mCurrentGame.VisitorScore(mInnings(i)) = Val(VisitorInningBoxes()(i).Text)
            mCurrentGame.HomeScore(mInnings(i)) = Val(HomeInningBoxes()(i).Text)
        Next
        ' A single Update runs after all ten innings on both sides are set.
        mCurrentGame.Update()
    End Sub

    ''' <summary>
    ''' Builds a new array on each call, indexed like mInnings: entries 0 to 8 are innings 1 to 9,
    ''' and entry 9 is the X box.
    ''' </summary>
    Private Function VisitorInningBoxes() As TextBox()
        Return New TextBox() {txtVisitor1, txtVisitor2, txtVisitor3, txtVisitor4, txtVisitor5, txtVisitor6, txtVisitor7, txtVisitor8, txtVisitor9, txtVisitorX}
    End Function

    ''' <summary>
    ''' Same order as VisitorInningBoxes, for the home side.
    ''' </summary>
    Private Function HomeInningBoxes() As TextBox()
        Return New TextBox() {txtHome1, txtHome2, txtHome3, txtHome4, txtHome5, txtHome6, txtHome7, txtHome8, txtHome9, txtHomeX}
    End Function

    ''' <summary>
    ''' Sums the visitor inning boxes into lblVisitorScore; a box that does not hold a number
    ''' counts as 0.
    ''' </summary>
    Private Sub UpdateVisitorScore()
        ' Example: boxes 1, 0, 2, blank and "abc", with the rest blank, give 1 + 0 + 2 + 0 + 0 = 3
        ' in lblVisitorScore.
        Dim total As Integer = 0
        For Each tempTextBox As TextBox In VisitorInningBoxes()
            total += Val(tempTextBox.Text)
        Next
        lblVisitorScore.Text = total
    End Sub

    ''' <summary>
    ''' Sums the home boxes into lblHomeScore the same way as UpdateVisitorScore.
    ''' </summary>
    Private Sub UpdateHomeScore()
        Dim total As Integer = 0
        For Each tempTextBox As TextBox In HomeInningBoxes()
            total += Val(tempTextBox.Text)
        Next
        lblHomeScore.Text = total
    End Sub
#End Region

#Region "Private Events"
    ''' <summary>
    ''' Lists the stored games and players. Binding a list selects its first entry, so the first
    ''' game and player are shown at once.
    ''' </summary>
    Private Sub frmGameStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The batting panel is the first one shown.
        ShowDataGridPanel(btnBatting)
        ' the pitching boxes stay disabled until App is ticked
        chkPApp_CheckedChanged(chkPApp, EventArgs.Empty)

        ' Games are bound before players, so the game handler loads the line score while cmbPlayer
        ' has no selection and ShowStat returns at once. Binding the players afterwards brings up
        ' the first stat.
        Dim g As New Games(DBConnection)
        g.GetObjects()
        Dim gameItems As New List(Of ListItem)
        For Each gm As Game In g.Items
            ' Each entry keeps the game ID as its Value. Its label is the game date, then "vs. "
            ' for a home game or "@ " otherwise, then the opponent name.
            gameItems.Add(New ListItem(gm.ID, gm.GameDate & " " & IIf(gm.HomeTeam, "vs. ", "@ ") & gm.OpponentName))
        Next
        ' The display and value members are set before DataSource, so the first selection already
        ' carries the game ID.
        cmbGame.DisplayMember = "Display"
        cmbGame.ValueMember = "Value"
        cmbGame.DataSource = gameItems

        Dim p As New Players(DBConnection)
        p.GetObjects()
        ' Players are bound the same way, on their Name and ID.
        cmbPlayer.DisplayMember = "Name"
        cmbPlayer.ValueMember = "ID"
        cmbPlayer.DataSource = p.Items
    End Sub

    ''' <summary>
    ''' The form has no Save button: the shown stat and the game's line score are stored when the
    ''' window closes.
    ''' </summary>
    Private Sub frmGameStats_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The stat is saved first, then the line score, then the form unregisters. Both saves skip
        ' when nothing is loaded.
        SaveStat()
        SaveGame()
        If Not mChildFormManager Is Nothing Then
            mChildFormManager.RemoveFormFromList(Me)
        End If
    End Sub

    ''' <summary>
    ''' Stores the shown stat and the previous game's line score, then loads the chosen game and
    ''' shows its stat for the chosen player.
    ''' </summary>
    Private Sub cmbGame_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGame.SelectedIndexChanged
        ' The saves must run before the fields are cleared, or the edits of the previous selection
        ' would be lost.
        SaveStat()
        SaveGame()
        mCurrentStat = Nothing
        mCurrentGame = Nothing
        ' An empty or unselected list leaves mCurrentGame as Nothing. ShowStat is still called and
        ' does nothing in that case.
        If cmbGame.SelectedIndex <> -1 Then
            mCurrentGame = New Game(CInt(cmbGame.SelectedValue), DBConnection)
            ShowGame()
        End If
        ShowStat()
    End Sub

    ''' <summary>
    ''' Stores the shown stat and the game's line score, then shows the chosen player's stat for
    ''' the game.
    ''' </summary>
    Private Sub cmbPlayer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPlayer.SelectedIndexChanged
        ' SaveGame runs here too, so line score edits are also stored whenever the player changes.
        SaveStat()
        SaveGame()
        ' Cleared so that, if the player list ends up with no selection, a later save does not
        ' write the previous player's stat again.
        mCurrentStat = Nothing
        ShowStat()
    End Sub

    Private Sub txt3B_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt3B.TextChanged

    End Sub

    Private Sub Label42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub



    Private Sub txtVisitor1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVisitor1.Leave

    End Sub

    Private Sub txtVisitor1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVisitor1.TextChanged

    End Sub

    Private Sub txtVisitor1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVisitor1.Validated

    End Sub

    ''' <summary>
    ''' Checks one visitor box when it loses focus and then refreshes the visitor total. It does
    ''' nothing while no game is loaded.
    ''' </summary>
    Private Sub VisitorInningLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVisitor1.Leave, txtVisitor2.Leave, txtVisitor3.Leave, txtVisitor4.Leave, txtVisitor5.Leave, txtVisitor6.Leave, txtVisitor7.Leave, txtVisitor8.Leave, txtVisitor9.Leave, txtVisitorX.Leave
        If (Not mCurrentGame Is Nothing) Then

            Dim tempTextBox As TextBox
            tempTextBox = CType(sender, TextBox)

            Dim tempInt As Integer
            Try
                ' A blank box is turned into a visible 0, and Exit Try skips the CInt check so
                ' that the total is still updated.
                If (tempTextBox.Text.Trim() = "") Then
                    tempInt = 0
                    tempTextBox.Text = tempInt
                    Exit Try
                End If
                ' tempInt serves only as a parse check: CInt throws on text it cannot convert. The
                ' total itself is recomputed from all boxes.
                tempInt = CInt(tempTextBox.Text)
            Catch ex As Exception
                ' On a failed parse, the text is selected, focus returns to the box, and the sub
                ' exits before the total is updated, so lblVisitorScore keeps its previous value.
                MsgBox("Error! Inning values must be a number.", MsgBoxStyle.Critical)
                tempTextBox.SelectAll()
                tempTextBox.Focus()
                Exit Sub
            End Try

            ' update the totals
            UpdateVisitorScore()


        End If

    End Sub

    ''' <summary>
    ''' Applies the same checks as VisitorInningLeave to the ten home boxes and updates
    ''' lblHomeScore.
    ''' </summary>
    Private Sub HomeInningLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHomeX.Leave, txtHome1.Leave, txtHome2.Leave, txtHome3.Leave, txtHome4.Leave, txtHome5.Leave, txtHome6.Leave, txtHome7.Leave, txtHome8.Leave, txtHome9.Leave
        If (Not mCurrentGame Is Nothing) Then
            Dim tempTextBox As TextBox
            tempTextBox = CType(sender, TextBox)

            Dim tempInt As Integer
            Try
                If (tempTextBox.Text.Trim() = "") Then
                    tempInt = 0
                    tempTextBox.Text = tempInt
                    Exit Try
                End If
                tempInt = CInt(tempTextBox.Text)
            Catch ex As Exception
                MsgBox("Error! Inning values must be a number.", MsgBoxStyle.Critical)
                tempTextBox.SelectAll()
                tempTextBox.Focus()
                Exit Sub
            End Try

            ' update the totals
            UpdateHomeScore()

        End If
    End Sub


    Private Sub HitPlacementControl1_ItemAdded()

    End Sub

    ' hides all panels except for the given one
    Private Sub ShowDataGridPanel(ByVal btn As ComponentFactory.Krypton.Toolkit.KryptonCheckButton)
        ' Each branch docks the chosen panel to fill, shows it and brings it to the front, then
        ' hides the other three. Any button other than the four listed changes nothing.
        If btn Is btnBatting Then
            pnlBatting.Dock = DockStyle.Fill
            pnlBatting.Visible = True
            pnlBatting.BringToFront()
            pnlPitching.Visible = False
            pnlFielding.Visible = False
            pnlHitPlacement.Visible = False
        ElseIf btn Is btnFielding Then
            pnlFielding.Dock = DockStyle.Fill
            pnlFielding.Visible = True
            pnlFielding.BringToFront()
            pnlPitching.Visible = False
            pnlBatting.Visible = False
            pnlHitPlacement.Visible = False

        ElseIf btn Is btnPitching Then
            pnlPitching.Dock = DockStyle.Fill
            pnlPitching.Visible = True
            pnlPitching.BringToFront()
            pnlBatting.Visible = False
            pnlFielding.Visible = False
            pnlHitPlacement.Visible = False
        ElseIf btn Is btnHitPlacement Then
            pnlHitPlacement.Dock = DockStyle.Fill
            pnlHitPlacement.Visible = True
            pnlHitPlacement.BringToFront()
            pnlBatting.Visible = False
            pnlPitching.Visible = False
            pnlFielding.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Each panel button click goes through ShowDataGridPanel; btnHitPlacement's handler comes
    ''' further down.
    ''' </summary>
    Private Sub btnBatting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBatting.Click
        ShowDataGridPanel(btnBatting)
    End Sub

    Private Sub btnFielding_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFielding.Click
        ShowDataGridPanel(btnFielding)
    End Sub

    Private Sub btnPitching_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPitching.Click
        ShowDataGridPanel(btnPitching)
    End Sub
#End Region

#Region " IChildForm"
    ''' <summary>
    ''' Returns fixed answers: one instance only, no multiple-form name, and MutipleFormNameExists
    ''' is False for any formName.
    ''' </summary>
    Public ReadOnly Property AllowMultiple() As Boolean Implements IChildForm.AllowMultiple
        Get
            Return False
        End Get
    End Property

    Public Property ChildFormManager() As ChildFormManager Implements IChildForm.ChildFormManager
        Get
            Return mChildFormManager
        End Get
        Set(ByVal Value As ChildFormManager)
            ' set the ChildFormManager
            Me.mChildFormManager = Value

        End Set
    End Property

    Public ReadOnly Property DisplayName() As String Implements IChildForm.DisplayName
        Get
            ' The form caption doubles as the display name.
            Return Me.Text
        End Get
    End Property

    Public ReadOnly Property MultipleFormName() As String Implements IChildForm.MultipleFormName
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property MutipleFormNameExists(ByVal formName As String) As Boolean Implements IChildForm.MutipleFormNameExists
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property ToolStrip() As ToolStrip Implements IChildForm.ToolStrip
        Get
            ' This form provides no tool strip.
            Return Nothing
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Enables or disables all pitching inputs together, following the App tick. Disabling does not
    ''' clear their text.
    ''' </summary>
    Private Sub chkPApp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPApp.CheckedChanged
        If (chkPApp.Checked) Then
            txtPIP.Enabled = True
            cmbPIP.Enabled = True
            txtPBF.Enabled = True
            txtPR.Enabled = True
            txtPER.Enabled = True
            txtPK.Enabled = True
            txtPBB.Enabled = True
            txtP1B.Enabled = True
            txtP2B.Enabled = True
            txtP3B.Enabled = True
            txtPHR.Enabled = True
            txtPFB.Enabled = True
            txtPGB.Enabled = True
            txtPHBP.Enabled = True
            txtPBalls.Enabled = True
            txtPStrikes.Enabled = True
            txtPWP.Enabled = True
            cmbPDecision.Enabled = True
            chkPCG.Enabled = True
            txtPBK.Enabled = True
            chkBS.Enabled = True

        Else
            txtPIP.Enabled = False
            cmbPIP.Enabled = False
            txtPBF.Enabled = False
            txtPR.Enabled = False
            txtPER.Enabled = False
            txtPK.Enabled = False
            txtPBB.Enabled = False
            txtP1B.Enabled = False
            txtP2B.Enabled = False
            txtP3B.Enabled = False
            txtPHR.Enabled = False
            txtPFB.Enabled = False
            txtPGB.Enabled = False
            txtPHBP.Enabled = False
            txtPBalls.Enabled = False
            txtPStrikes.Enabled = False
            txtPWP.Enabled = False
            cmbPDecision.Enabled = False
            chkPCG.Enabled = False
            txtPBK.Enabled = False
            chkBS.Enabled = False

        End If
    End Sub

    Private Sub txtFInn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFInn.TextChanged

    End Sub

    Private Sub txtPIP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPIP.TextChanged

    End Sub

    Private Sub btnHitPlacement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHitPlacement.Click
        ShowDataGridPanel(btnHitPlacement)
    End Sub


    Private Sub btnAddHitPlacementItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddHitPlacementItem.Click
        ' The button caption is the only record of whether an add is in progress. These two
        ' literal captions must match the ones set below and in HitPlacementControl1_ItemAdded1.
        If btnAddHitPlacementItem.Text = "Add Hit" Then
            ' Fly ball when rdFlyBall is checked, ground ball otherwise.
            HitPlacementControl1.AddItemStart(If(rdFlyBall.Checked, _
                   HitPlacementItem.HitPlacementType.FlyBall, _
                   HitPlacementItem.HitPlacementType.GroundBall))
            ' Clicking again now cancels the pending add.
            btnAddHitPlacementItem.Text = "Cancel"
        ElseIf btnAddHitPlacementItem.Text = "Cancel" Then
            HitPlacementControl1.AddItemCancel()
            btnAddHitPlacementItem.Text = "Add Hit"
        Else
            ' Reached only if the caption holds some other text.
            MsgBox("Incorrect hit placement action!")
        End If


    End Sub

    ''' <summary>
    ''' Raised by the control once a placement has been added, which ends the add begun by the
    ''' button. The caption is reset so that the next click starts a new add.
    ''' </summary>
    Private Sub HitPlacementControl1_ItemAdded1() Handles HitPlacementControl1.ItemAdded
        btnAddHitPlacementItem.Text = "Add Hit"


    End Sub

    Private Sub HitPlacementControl1_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


#Region "Enable/Disable all of the contants"
    ''' <summary>
    ''' Called from ShowStat once a stat is loaded.
    ''' </summary>
    Private Sub EnableHitPlacement()
        lblInstructions.Enabled = True
        lblHitType.Enabled = True
        btnAddHitPlacementItem.Enabled = True
        rdGroundBall.Enabled = True
        rdFlyBall.Enabled = True
    End Sub

#End Region

End Class
