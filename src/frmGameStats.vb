Partial Public Class frmGameStats
    Inherits System.Windows.Forms.Form
    Implements IChildForm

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

    Private mChildFormManager As ChildFormManager

#Region "Private Methods"
    ' show the stats for the selected game ID
    Private mCurrentStat As Stat
    Private mCurrentGame As Game
    ''' <summary>
    ''' Fills every tab from the stat record for the selected game and player. If either combo has
    ''' no selection, nothing is loaded and all boxes keep the values from the previous selection.
    ''' </summary>
    Private Sub ShowStat()

        ' if the player and game are selected, proceed
        If (cmbPlayer.SelectedIndex <> -1 And cmbGame.SelectedIndex <> -1) Then
            ' create the new stat object, it will query the DB and get the stat record for us
            mCurrentStat = New Stat(cmbGame.SelectedValue, cmbPlayer.SelectedValue, DBConnection)

            ' Every batting, pitching and fielding box below is overwritten from the record just
            ' loaded, so stale values from an earlier player do not survive a successful call.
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
                    ' Any positive appearance count marks the player as having pitched. Zero or a
                    ' negative count leaves the box unchecked.
                    chkPApp.Checked = True
                Else
                    chkPApp.Checked = False
                End If

                ' Innings are shown as two parts, DisplayInning in the text box and DisplayOuts in
                ' the combo. Fielding innings below use the same split.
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
                ' Only a value of exactly 1 checks these boxes. Any other count, including 2,
                ' leaves them unchecked.
                chkBS.Checked = IIf(.PBlownSaves = 1, True, False)

                ' see if the pitcher won/loss
                If (.PWins = 1) Then
                    ' Only one decision is shown, tested in the order W, L, S, HLD, so a record
                    ' with both a win and a save shows W. With no decision the combo text is a
                    ' single space, not an empty string.
                    cmbPDecision.Text = "W"
                ElseIf (.PLosses = 1) Then
                    cmbPDecision.Text = "L"
                ElseIf (.PSaves = 1) Then
                    cmbPDecision.Text = "S"
                ElseIf (.PHolds = 1) Then
                    cmbPDecision.Text = "HLD"
                Else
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

                ' The IDs are written back onto the record after the boxes are filled, from the
                ' same combo values used to load it.
                .PlayerID = CInt(cmbPlayer.SelectedValue)
                .GameID = CInt(cmbGame.SelectedValue)
                ' clear the hit placement data
                HitPlacementControl1.ClearItems()
                ' The control was cleared first so hits of the previous selection are not drawn
                ' together with the ones parsed from this string.
                Dim placementItems As New HitPlacementItems(.HitPlacementString)

                ' set the size of the control to be able to change format
                placementItems.SetValuesAbsoluteToActual(HitPlacementControl1.Size)

                ' The items were scaled to the control's size at this moment, just before being
                ' handed over. Refresh then repaints with them.
                HitPlacementControl1.HitPlacementItems = placementItems
                HitPlacementControl1.Refresh()


                ' The hit entry inputs are switched on here, after a game and player have been
                ' loaded.
                EnableHitPlacement()


            End With


        End If

    End Sub
#End Region

#Region "Private Events"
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
    ''' Runs when focus leaves any of the ten visitor inning boxes, and only once a game is loaded.
    ''' A blank box becomes 0 and is written back. Text that CInt cannot convert, or that is too
    ''' large for an Integer, shows an error, selects the text and returns focus.
    ''' </summary>
    Private Sub VisitorInningLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVisitor1.Leave, txtVisitor2.Leave, txtVisitor3.Leave, txtVisitor4.Leave, txtVisitor5.Leave, txtVisitor6.Leave, txtVisitor7.Leave, txtVisitor8.Leave, txtVisitor9.Leave, txtVisitorX.Leave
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
                ' CInt accepts decimal text and rounds halves to the nearest even number, so "2.5"
                ' passes as 2 and "3.5" as 4. Negative values also pass.
                tempInt = CInt(tempTextBox.Text)
            Catch ex As Exception
                ' The total is not recalculated on this path, so it keeps the value from before
                ' the bad entry.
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
    ''' Same rules as the visitor handler, applied to the ten home boxes and ending in the home
    ''' total.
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
        ' Exactly one of the four panels is left visible, docked to fill and brought to the front.
        ' A button not listed here changes nothing.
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
            Return Nothing
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Enables or disables all pitching inputs together. Both branches list the same controls, so a
    ''' pitching control added to the form has to be added to both.
    ''' </summary>
    Private Sub chkPApp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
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

    Private Sub btnHitPlacement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowDataGridPanel(btnHitPlacement)
    End Sub


    Private Sub btnAddHitPlacementItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The button caption doubles as its state: "Add Hit" starts placing a hit and "Cancel"
        ' aborts one. The comparisons use the exact text, so changing the caption in one place but
        ' not the others ends in the error branch.
        If btnAddHitPlacementItem.Text = "Add Hit" Then
            ' Fly ball when rdFlyBall is checked, ground ball otherwise. IIf returns Object, hence
            ' the CType back to the enum.
            HitPlacementControl1.AddItemStart(CType(IIf(rdFlyBall.Checked, _
                   HitPlacementItem.HitPlacementType.FlyBall, _
                   HitPlacementItem.HitPlacementType.GroundBall), HitPlacementItem.HitPlacementType))
            btnAddHitPlacementItem.Text = "Cancel"
        ElseIf btnAddHitPlacementItem.Text = "Cancel" Then
            HitPlacementControl1.AddItemCancel()
            btnAddHitPlacementItem.Text = "Add Hit"
        Else
            MsgBox("Incorrect hit placement action!")
        End If


    End Sub

    Private Sub HitPlacementControl1_ItemAdded1()
        ' After a hit is placed the caption returns to "Add Hit", so the next click starts a new
        ' item rather than cancelling.
        btnAddHitPlacementItem.Text = "Add Hit"


    End Sub

    Private Sub HitPlacementControl1_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


#Region "Enable/Disable all of the contants"
    Private Sub EnableHitPlacement()
        lblInstructions.Enabled = True
        lblHitType.Enabled = True
        btnAddHitPlacementItem.Enabled = True
        rdGroundBall.Enabled = True
        rdFlyBall.Enabled = True
    End Sub

#End Region

End Class
