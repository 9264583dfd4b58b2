' Lets the user set each inning's batting order and fielding positions for a chosen game by drag
' and drop. Picking a game loads its lineups and works out the batting and fielding options, using
' team defaults where the game asks for them. Each inning button then rebuilds three structures
' from that inning's stored entries: the batting slot array, the bench list and the position
' table. Drops on the lineup grid, the bench grid or a position label edit those structures and
' rebind the grids. The position table and the position labels change together through SetPosition
' and SetFieldingPositionText, and the loaded lineups get Update called before another game loads
' and when the form closes.
Imports ComponentFactory.Krypton.Toolkit

Public Class frmGameLineup
    Implements IChildForm
    ''' <summary>
    ''' Lineups of the selected game; Nothing until a game is picked, after which switching games
    ''' and closing both call Update on it first.
    ''' </summary>
    Private mGameLineups As GameLineups
    ''' <summary>
    ''' Inning being edited, from 1 to 10; the extra-innings button supplies 10.
    ''' </summary>
    Private mCurrentInning As Integer
    ''' <summary>
    ''' Gates SelectInning, so inning buttons do nothing before a game has been loaded.
    ''' </summary>
    Private mGameSelected As Boolean = False
    Private mBattingOptions As BattingOptions
    Private mFieldingOptions As FieldingOptions
    Private mCurrentGame As Game = Nothing
    ''' <summary>
    ''' Batting slots where index i holds the entry with BatOrder i + 1; after FillLineup empty
    ''' slots hold a blank-named placeholder rather than Nothing.
    ''' </summary>
    Private mCurrentLineup() As GameLineup
    ''' <summary>
    ''' Entries of the current inning that hold no batting slot; bound to the bench grid.
    ''' </summary>
    Private mBench As List(Of GameLineup)
    ''' <summary>
    ''' Maps a position code, the same string as the matching label's Tag such as "SS", to the entry
    ''' playing it; a missing key and a Nothing value both mean the position is free.
    ''' </summary>
    Private mPositions As Hashtable
    ''' <summary>
    ''' Screen coordinates of the lineup grid's top-left corner, captured at load.
    ''' </summary>
    Private mLineupGridViewPosition As Point

    ''' <summary>
    ''' Set true before each reload and reset to False by RefreshLineup.
    ''' </summary>
    Private mUpdateGrids As Boolean

    Private mChildFormManager As ChildFormManager

    Private Sub frmGameLineup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Update runs on the loaded lineups before the form unregisters from its manager.
        If Not mGameLineups Is Nothing Then
            mGameLineups.Update()
        End If
        mChildFormManager.RemoveFormFromList(Me)
    End Sub

    Private Sub frmGameLineup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbGames.Items.Clear()
        Dim g As New Games(DBConnection)
        g.GetObjects()

        Dim gm As Game

        If Not g Is Nothing AndAlso Not g.Items Is Nothing Then
            For Each gm In g.Items
                ' Each item keeps the game ID as its value and shows the date, then "vs. " for a
                ' home game or "@ " for an away one, then the opponent, e.g. "<date> vs.
                ' <opponent>".
                cmbGames.Items.Add(New ListItem(gm.ID, gm.GameDate & " " & IIf(gm.HomeTeam, "vs. ", "@ ") & gm.OpponentName))
            Next
        End If
        ' These member names match the ListItem properties that hold the ID and the caption.
        cmbGames.ValueMember = "Value"
        cmbGames.DisplayMember = "Display"

        getLineupGridViewPosition()

    End Sub
    Private Sub getLineupGridViewPosition()
        mLineupGridViewPosition = LineupGridView.PointToScreen(Point.Empty)
    End Sub
    Private Sub cmbGames_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGames.SelectedIndexChanged

    End Sub
    Private Sub cmbGames_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGames.SelectedValueChanged
        ' The previous game's lineups get Update called before the reference is replaced.
        If Not mGameLineups Is Nothing Then
            mGameLineups.Update()
        End If
        If Not cmbGames.SelectedItem Is Nothing Then
            mGameLineups = New GameLineups(DBConnection)
            mGameLineups.GetLineups(CType(CType(cmbGames.SelectedItem, ListItem).Value, Integer))
            mCurrentInning = 1

            mCurrentGame = New Game(CType(CType(cmbGames.SelectedItem, ListItem).Value, Integer), DBConnection)
            ' A game set to DefaultOption takes the team-wide setting from TeamVariables; any
            ' other value overrides it, and fielding below follows the same rule.
            If mCurrentGame.BattingOptions = BattingOptions.DefaultOption Then
                mBattingOptions = CType(TeamVariables("BattingOptions"), BattingOptions)
            Else
                mBattingOptions = mCurrentGame.BattingOptions
            End If

            If mCurrentGame.FieldingOptions = FieldingOptions.DefaultOption Then
                mFieldingOptions = CType(TeamVariables("FieldingOptions"), FieldingOptions)
            Else
                mFieldingOptions = mCurrentGame.FieldingOptions
            End If
            ' Both options must be resolved first, because SetFieldingDisplay picks visible labels
            ' from them and UpdateInning sizes the lineup from mBattingOptions.
            mUpdateGrids = True
            SetFieldingDisplay()
            mGameSelected = True
            ' Fresh position table for each game; 14 is only the starting capacity.
            mPositions = New Hashtable(14)

            ' Checks the first inning button so the button set matches the inning loaded next.
            KryptonCheckSet1.CheckedButton = cbInn1
            UpdateInning(1)
        End If
    End Sub
    ''' <summary>
    ''' Moves each bench entry whose BatOrder lies from 1 to the lineup length into its slot,
    ''' registers every entry's position, pads empty slots with placeholders and then takes the
    ''' placed entries off the bench. With 9 slots, BatOrder 3 goes to index 2 and leaves the bench,
    ''' while BatOrder 0 or 12 stays on the bench.
    ''' </summary>
    Private Sub FillLineup()
        Dim l As New List(Of GameLineup)
        Dim i As Integer

        If Not mPositions Is Nothing Then
            ' Positions are rebuilt from the inning's entries, so the old ones go first.
            mPositions.Clear()
        End If

        If Not mBench Is Nothing Then
            For Each gl As GameLineup In mBench
                If gl.BatOrder > 0 AndAlso gl.BatOrder <= mCurrentLineup.Length Then
                    mCurrentLineup(gl.BatOrder - 1) = gl
                    l.Add(gl)
                End If
                If gl.Position.Trim <> "" Then
                    ' Each SetPosition call also rebinds both grids.
                    SetPosition(gl, gl.Position)
                End If
            Next
        End If

        If Not mCurrentLineup Is Nothing Then
            For i = 0 To mCurrentLineup.Length - 1
                If mCurrentLineup(i) Is Nothing Then
                    ' A placeholder carries its slot's bat order and an empty name; the drag code
                    ' treats an empty name as a free slot.
                    mCurrentLineup(i) = New GameLineup
                    mCurrentLineup(i).PlayerName = ""
                    mCurrentLineup(i).BatOrder = i + 1
                End If
            Next
        End If

        Dim gl2 As GameLineup
        ' Removal waits until after the loop because changing mBench inside its own For Each would
        ' break the enumeration.
        For Each gl2 In l
            mBench.Remove(gl2)
        Next

    End Sub
    Private Sub SendPlayerToBench(ByVal gl As GameLineup)

    End Sub
    ''' <summary>
    ''' Frees the entry's position in the table, puts the label back to its default caption and
    ''' leaves the entry with no position.
    ''' </summary>
    Private Sub ClearPosition(ByVal gl As GameLineup)
        If gl.Position <> "" Then
            mPositions(gl.Position) = Nothing
            SetFieldingPositionText(gl.Position)
        End If
        gl.Position = ""
    End Sub
    ''' <summary>
    ''' Places gl at pos while keeping the table, each entry's Position and the labels in step. If
    ''' pos is free, gl leaves its old position, whose label reverts. If pos is taken the two
    ''' entries swap, so the occupant gets gl's former position, which may be blank. E.g. gl at SS
    ''' dropped on 1B held by gl1 ends with table SS = gl1 (Position "SS") and 1B = gl (Position
    ''' "1B"), and both labels redrawn. Always ends by rebinding the grids.
    ''' </summary>
    Private Sub SetPosition(ByVal gl As GameLineup, ByVal pos As String)

        If mPositions(pos) Is Nothing Then
            If gl.Position <> "" Then
                mPositions(gl.Position) = Nothing
                SetFieldingPositionText(gl.Position)
            End If
            mPositions(pos) = gl
            SetFieldingPositionText(pos)
            gl.Position = pos

        ElseIf pos = "" Then
            CType(mPositions(pos), GameLineup).Position = ""
            mPositions(pos) = gl
            gl.Position = pos
            SetFieldingPositionText(pos)
        Else
            ' While the table and the entries agree, s1 equals pos.
            Dim s1 As String = CType(mPositions(pos), GameLineup).Position
            Dim gl1 As GameLineup = CType(mPositions(pos), GameLineup)

            ' gl's former position is saved so its label can be redrawn after gl.Position changes.
            Dim s2 As String = gl.Position

            mPositions(gl.Position) = gl1
            gl1.Position = gl.Position

            mPositions(pos) = gl
            gl.Position = s1
            SetFieldingPositionText(pos)

            If s2 <> "" Then
                SetFieldingPositionText(s2)
            End If
        End If
        RefreshLineup()
    End Sub
    ''' <summary>
    ''' Each grid's source is cleared before it is set, because assigning the same object again
    ''' would not make the grid read it anew.
    ''' </summary>
    Private Sub RefreshLineup()
        If mUpdateGrids Then
            mUpdateGrids = False
        End If

        ' Layout is suspended so both grids rebuild their rows in one pass.
        LineupGridView.SuspendLayout()
        BenchGridView.SuspendLayout()

        LineupGridView.DataSource = Nothing
        BenchGridView.DataSource = Nothing

        LineupGridView.DataSource = mCurrentLineup
        BenchGridView.DataSource = mBench

        LineupGridView.ResumeLayout()
        BenchGridView.ResumeLayout()
    End Sub
    ''' <summary>
    ''' Writes either the occupant's name or the default caption onto the label for pos; "EH" and
    ''' "DH" share lblDH, and only the listed codes select a label.
    ''' </summary>
    Private Sub SetFieldingPositionText(ByVal pos As String)
        Dim positionLabel As Label

        Select Case pos
            Case "P"
                positionLabel = lblP
            Case "C"
                positionLabel = lblC
            Case "1B"
                positionLabel = lbl1B
            Case "2B"
                positionLabel = lbl2B
            Case "3B"
                positionLabel = lbl3B
            Case "SS"
                positionLabel = lblSS
            Case "LF"
                positionLabel = lblLF
            Case "RF"
                positionLabel = lblRF
            Case "CF"
                positionLabel = lblCF
            Case "SF"
                positionLabel = lblSF
            Case "RC"
                positionLabel = lblRC
            Case "LC"
                positionLabel = lblLC
            Case "EH"
                positionLabel = lblDH
            Case "DH"
                positionLabel = lblDH
        End Select

        ' The default caption is chosen by the label's Tag, so for "EH" the DH label's own Tag
        ' decides.
        If mPositions(pos) Is Nothing Then
            setDefaultFieldingText(CType(positionLabel.Tag, String))
        Else
            positionLabel.Text = CType(mPositions(pos), GameLineup).PlayerName
        End If
    End Sub

    ''' <summary>
    ''' Restores one label's default caption; the DH label's text depends on the batting option and
    ''' stays unchanged when that option is neither DH nor EH.
    ''' </summary>
    Private Sub setDefaultFieldingText(ByVal shortPos As String)
        Select Case shortPos
            Case "P"
                lblP.Text = "Pitcher"
            Case "C"
                lblC.Text = "Catcher"
            Case "1B"
                lbl1B.Text = "First Base"
            Case "2B"
                lbl2B.Text = "Second Base"
            Case "3B"
                lbl3B.Text = "Third Base"
            Case "SS"
                lblSS.Text = "Short Stop"
            Case "LF"
                lblLF.Text = "Left Field"
            Case "CF"
                lblCF.Text = "Center Field"
            Case "RF"
                lblRF.Text = "Right Field"

            Case "LC"
                lblLC.Text = "Left Center Field"
            Case "RC"
                lblRC.Text = "Right Center Field"
            Case "SF"
                lblSF.Text = "Short Field"
            Case "DH"
                If mBattingOptions = BattingOptions.DH Then
                    lblDH.Text = "Designated Hitter"
                ElseIf mBattingOptions = BattingOptions.EH Then
                    lblDH.Text = "Extra Hitter"
                End If
        End Select

    End Sub
    ''' <summary>
    ''' Shows the outfield labels that fit the fielding option, shows or hides the DH label, and
    ''' resets every caption to its default. SelectInning calls it before FillLineup, which writes
    ''' player names back through SetPosition, so swapping the two would wipe the names.
    ''' </summary>
    Private Sub SetFieldingDisplay()
        If mFieldingOptions = FieldingOptions.LeftCenterAndRightCenter Then
            lblCF.Visible = False
            lblRC.Visible = True
            lblLC.Visible = True
            lblSF.Visible = False
        ElseIf mFieldingOptions = FieldingOptions.Regular Then
            lblCF.Visible = True
            lblRC.Visible = False
            lblLC.Visible = False
            lblSF.Visible = False
        ElseIf mFieldingOptions = FieldingOptions.ShortField Then
            lblCF.Visible = True
            lblSF.Visible = True
            lblLC.Visible = False
            lblRC.Visible = False
        End If
        If mBattingOptions = BattingOptions.DH Then
            lblDH.Visible = True
            lblDH.Text = "Designated Hitter"
        ElseIf mBattingOptions = BattingOptions.EH Then
            lblDH.Visible = True
            lblDH.Text = "Extra Hitter"
        Else
            lblDH.Visible = False
        End If
        lblP.Text = "Pitcher"
        lblC.Text = "Catcher"
        lbl1B.Text = "First Base"
        lbl2B.Text = "Second Base"
        lbl3B.Text = "Third Base"
        lblSS.Text = "Short Stop"
        lblLF.Text = "Left Field"
        lblRF.Text = "Right Field"
        lblCF.Text = "Center Field"

        lblRC.Text = "Right Center Field"
        lblLC.Text = "Left Center Field"
        lblSF.Text = "Short Field"
    End Sub
    ''' <summary>
    ''' Rebuilds the current inning from stored data. ReDim with upper bound n gives n + 1 slots: 9
    ''' for DH and NineBattersWithPitcher, 10 for EH, and one per player for EveryoneBats; any other
    ''' option leaves the array as it was.
    ''' </summary>
    Private Sub SelectInning()
        If mGameSelected Then
            Select Case mBattingOptions
                Case BattingOptions.DH
                    ReDim mCurrentLineup(8)
                Case BattingOptions.EH
                    ReDim mCurrentLineup(9)
                Case BattingOptions.EveryoneBats
                    ReDim mCurrentLineup(0 To mGameLineups.Players.Items.Count - 1)
                Case BattingOptions.NineBattersWithPitcher
                    ReDim mCurrentLineup(8)
            End Select

            ' A new bench list each time, filled with all the inning's entries; FillLineup then
            ' pulls the batting ones out.
            mBench = New List(Of GameLineup)

            mBench.AddRange(mGameLineups.InningList(mCurrentInning))

            SetFieldingDisplay()
            FillLineup()
            RefreshLineup()
        End If
    End Sub
    Private Sub UpdateInning(ByVal inning As Integer)

        ' The inning is stored before SelectInning, which reads it to choose the entries.
        mCurrentInning = inning
        mUpdateGrids = True
        SelectInning()

    End Sub
    ''' <summary>
    ''' The nine inning buttons pass 1 to 9 and the extra-innings button passes 10.
    ''' </summary>
    Private Sub cbInn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInn1.Click
        UpdateInning(1)
    End Sub
    Private Sub cbInn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInn2.Click
        UpdateInning(2)
    End Sub
    Private Sub cbInn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInn3.Click
        UpdateInning(3)
    End Sub
    Private Sub cbInn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInn4.Click
        UpdateInning(4)
    End Sub
    Private Sub cbInn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInn5.Click
        UpdateInning(5)
    End Sub
    Private Sub cbInn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInn6.Click
        UpdateInning(6)
    End Sub
    Private Sub cbInn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInn7.Click
        UpdateInning(7)
    End Sub
    Private Sub cbInn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInn8.Click
        UpdateInning(8)
    End Sub
    Private Sub cbInn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInn9.Click
        UpdateInning(9)
    End Sub
    Private Sub cbInnX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInnX.Click
        UpdateInning(10)
    End Sub
    Private Sub LineupGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LineupGridView.CellContentClick

    End Sub
    ''' <summary>
    ''' Puts the dragged entry into the batting slot under the pointer. An empty slot simply
    ''' receives it; an occupied slot swaps with a lineup player or sends its occupant to the bench
    ''' when the player came from the bench.
    ''' </summary>
    Private Sub LineupGridView_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LineupGridView.DragDrop
        If e.Data.GetDataPresent(GetType(GameLineup)) Then
            ' Drag coordinates are screen-based, so they are converted to grid coordinates before
            ' hit testing.
            Dim p As Point = LineupGridView.PointToClient(New Point(e.X, e.Y))

            Dim gln As GameLineup = CType(e.Data.GetData(GetType(GameLineup)), GameLineup)
            Dim h As DataGridView.HitTestInfo = LineupGridView.HitTest(p.X, p.Y)

            ' Drops on a header or below the last row are ignored.
            If h.RowIndex < 0 Then
                Return
            End If

            If mCurrentLineup(h.RowIndex) Is Nothing OrElse mCurrentLineup(h.RowIndex).PlayerName = "" Then
                mCurrentLineup(h.RowIndex) = gln
                ' A player from the lineup leaves a placeholder in the old slot; one from the
                ' bench is taken off the bench.
                If gln.BatOrder > 0 Then
                    mCurrentLineup(gln.BatOrder - 1) = New GameLineup()
                    mCurrentLineup(gln.BatOrder - 1).PlayerName = ""
                    mCurrentLineup(gln.BatOrder - 1).BatOrder = gln.BatOrder
                Else
                    mBench.Remove(gln)
                End If

                gln.BatOrder = h.RowIndex + 1
            Else
                Dim gln1 As GameLineup = mCurrentLineup(h.RowIndex)
                Dim i As Integer = gln1.BatOrder
                ' Swap between slots: a player batting 2 dropped on row index 4, held by one
                ' batting 5, leaves slot index 4 with the first player (now 5) and slot index 1
                ' with the second (now 2).
                If gln.BatOrder > 0 Then
                    mCurrentLineup(h.RowIndex) = gln
                    mCurrentLineup(gln.BatOrder - 1) = gln1
                    gln1.BatOrder = gln.BatOrder
                    gln.BatOrder = i
                Else
                    ' A bench player replacing a batter sends that batter to the bench with
                    ' BatOrder -1, so FillLineup's range check keeps it there.
                    gln1 = mCurrentLineup(h.RowIndex)
                    mBench.Add(gln1)
                    gln1.BatOrder = -1
                    mCurrentLineup(h.RowIndex) = gln
                    gln.BatOrder = h.RowIndex + 1
                    mBench.Remove(gln)
                End If
            End If
            BenchGridView.DataSource = Nothing
            LineupGridView.DataSource = Nothing
            ' A new list gets a new binding, whose position cannot lie past the bench's last row.
            mBench = New List(Of GameLineup)(mBench)
            BenchGridView.DataSource = mBench
            LineupGridView.DataSource = mCurrentLineup
            BenchGridView.Refresh()
            LineupGridView.Refresh()
            ' Keeps the moved player's row selected.
            LineupGridView.CurrentCell = LineupGridView.Rows(gln.BatOrder - 1).Cells(0)
        End If
    End Sub
    Private Sub LineupGridView_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LineupGridView.DragEnter
        ' Only GameLineup drag data gets the Move effect; anything else keeps no effect, so no
        ' drop happens.
        If e.Data.GetDataPresent(GetType(GameLineup)) Then
            e.Effect = DragDropEffects.Move
        End If
    End Sub
    Private Sub LineupGridView_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LineupGridView.MouseClick
    End Sub
    Private Sub LineupGridView_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LineupGridView.MouseDown
        Dim rowindex As Integer = LineupGridView.HitTest(e.X, e.Y).RowIndex

        ' Only named slots start a drag, so placeholders cannot be moved.
        If Not LineupGridView.CurrentCell Is Nothing AndAlso rowindex >= 0 Then
            If Not mCurrentLineup(rowindex) Is Nothing AndAlso mCurrentLineup(rowindex).PlayerName <> "" Then

                LineupGridView.DoDragDrop(mCurrentLineup(rowindex), DragDropEffects.Move)

            End If
        End If
    End Sub
    Private Sub BenchGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BenchGridView.CellContentClick

    End Sub
    ''' <summary>
    ''' Sends a lineup or position player to the bench, leaving a placeholder in any batting slot
    ''' they held and freeing their position before the inning is reloaded.
    ''' </summary>
    Private Sub BenchGridView_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BenchGridView.DragDrop
        If e.Data.GetDataPresent(GetType(GameLineup)) Then

            Dim gln As GameLineup = CType(e.Data.GetData(GetType(GameLineup)), GameLineup)

            ' Compared by reference: a drag that started on the bench and ended there changes
            ' nothing.
            For Each g As GameLineup In mBench
                If g Is gln Then
                    Return
                End If
            Next

            If gln.BatOrder > 0 Then
                mCurrentLineup(gln.BatOrder - 1) = New GameLineup()
                mCurrentLineup(gln.BatOrder - 1).PlayerName = ""
                mCurrentLineup(gln.BatOrder - 1).BatOrder = gln.BatOrder
            End If
            ClearPosition(gln)
            mBench.Add(gln)
            ' The entry is removed from the stored lineups for the game.
            mGameLineups.RemoveItem(gln)

            ' The inning is read again, so the bench holds a fresh unstored entry for the player.
            SelectInning()
        End If
    End Sub
    Private Sub BenchGridView_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BenchGridView.DragEnter
        If e.Data.GetDataPresent(GetType(GameLineup)) Then
            e.Effect = DragDropEffects.Move
        End If
    End Sub
    Private Sub BenchGridView_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BenchGridView.MouseDown
        Dim rowindex As Integer = BenchGridView.HitTest(e.X, e.Y).RowIndex

        If Not BenchGridView.CurrentCell Is Nothing AndAlso rowindex >= 0 Then

            ' Drags the bench entry in the row under the pointer.
            BenchGridView.DoDragDrop(mBench(rowindex), DragDropEffects.Move)
        End If

    End Sub
    ''' <summary>
    ''' Assigns the dropped entry to the label's position, using the label's Tag as the position
    ''' code; the entry may come from the lineup, the bench or another label.
    ''' </summary>
    Private Sub Position_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) _
        Handles _
            lblC.DragDrop, lblCF.DragDrop, lblRF.DragDrop, lbl3B.DragDrop, lblP.DragDrop, lbl1B.DragDrop,
            lblSS.DragDrop, lbl2B.DragDrop, lblLF.DragDrop, lblLC.DragDrop, lblRC.DragDrop, lblSF.DragDrop,
            lblDH.DragDrop

        If e.Data.GetDataPresent(GetType(GameLineup)) Then
            Dim gl As GameLineup = CType(e.Data.GetData(GetType(GameLineup)), GameLineup)
            SetPosition(gl, CType(CType(sender, Label).Tag, String))
        End If
    End Sub
    Private Sub Position_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) _
        Handles lblC.DragEnter, lblCF.DragEnter, lblRF.DragEnter, lbl3B.DragEnter, lblP.DragEnter, lbl1B.DragEnter,
            lblSS.DragEnter, lbl2B.DragEnter, lblLF.DragEnter, lblLC.DragEnter, lblRC.DragEnter, lblSF.DragEnter,
            lblDH.DragEnter
        If e.Data.GetDataPresent(GetType(GameLineup)) Then
            e.Effect = DragDropEffects.Move
        End If
    End Sub

    Private Sub lblLF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLF.Click

    End Sub

    Private Sub Position_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
            lblDH.MouseDown, lblSF.MouseDown, lblRC.MouseDown, lblLC.MouseDown, lblLF.MouseDown, lbl2B.MouseDown, _
            lblSS.MouseDown, lbl1B.MouseDown, lblP.MouseDown, lblC.MouseDown, lbl3B.MouseDown, lblRF.MouseDown, _
            lblCF.MouseDown

        ' Tag is read late-bound from sender; empty positions and a form with no loaded game start
        ' no drag.
        If Not sender Is Nothing AndAlso Not sender.tag Is Nothing AndAlso Not mPositions Is Nothing AndAlso _
            Not mPositions(sender.tag) Is Nothing Then
            ' The drag is started from the bench grid, but the drop target alone decides what
            ' happens to the entry.
            BenchGridView.DoDragDrop(mPositions(sender.tag), DragDropEffects.Move)

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub KryptonCheckButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbInn1.Click

    End Sub

#Region "Interface IChildForm"
    ''' <summary>
    ''' Only from inning 2 on: CopyInning runs on the lineups for the current inning, then the
    ''' inning is reloaded so the grids show its result.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        If Not mGameLineups Is Nothing AndAlso mCurrentInning > 1 Then
            mUpdateGrids = True
            mGameLineups.CopyInning(mCurrentInning)
            SelectInning()

        End If

    End Sub

    Private Sub lbl3B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl3B.Click

    End Sub

    ''' <summary>
    ''' Set by whoever opens the form; FormClosing uses it to unregister the form.
    ''' </summary>
    Public Property ChildFormManager As ChildFormManager Implements IChildForm.ChildFormManager
        Get
            Return mChildFormManager
        End Get
        Set(value As ChildFormManager)
            mChildFormManager = value
        End Set
    End Property

    Public ReadOnly Property DisplayName As String Implements IChildForm.DisplayName
        Get
            Return Me.Text
        End Get
    End Property

    ''' <summary>
    ''' Single-instance form: no multiple-form name.
    ''' </summary>
    Public ReadOnly Property MultipleFormName As String Implements IChildForm.MultipleFormName
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Always False, in line with AllowMultiple.
    ''' </summary>
    Public ReadOnly Property MutipleFormNameExists(formName As String) As Boolean Implements IChildForm.MutipleFormNameExists
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property ToolStrip As ToolStrip Implements IChildForm.ToolStrip
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Only one instance of this form is allowed.
    ''' </summary>
    Public ReadOnly Property AllowMultiple As Boolean Implements IChildForm.AllowMultiple
        Get
            Return False
        End Get
    End Property
#End Region


End Class
