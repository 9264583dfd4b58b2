' Windows Forms user control holding one game's lineup state: the lineups, current inning, batting
' and fielding options, the selected game with its lineup and bench, and a position table.
Imports System.Windows.Forms
Public Class ctlGameLineup
    Private mGameLineups As GameLineups

    Private mCurrentInning As Integer

    ''' <summary>
    ''' Starts False, so no game counts as selected until this is set.
    ''' </summary>
    Private mGameSelected As Boolean = False

    Private mBattingOptions As BattingOptions
    Private mFieldingOptions As FieldingOptions

    ''' <summary>
    ''' Starts as Nothing, so test it before using it.
    ''' </summary>
    Private mCurrentGame As Game = Nothing
    Private mCurrentLineup As GameLineup()
    Private mBench As List(Of GameLineup)

    Private mPositions As Hashtable

    Private mLineupGridViewPosition As Point
    Private mUpdateGrids As Boolean

    Private Sub KryptonPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KryptonPanel1.Paint

    End Sub

    Private Sub lblInn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub KryptonHeaderGroup1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KryptonHeaderGroup1.Paint

    End Sub
End Class
