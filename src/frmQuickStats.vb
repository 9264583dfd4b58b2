' Shows one summary of batting, pitching and fielding figures for whatever the Filter1 control
' selects, and serves as a child form that a ChildFormManager tracks. On Load it gives the filter
' the shared DBConnection, shows the filter, lets its StatViewFilter include nulls, and fills the
' labels. Every FilterChanged event then runs ShowStats again, which queries the database afresh.
' The manager must be set through the ChildFormManager property before the form closes, because
' FormClosing uses it to remove the form from the manager's list.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmQuickStats
    Inherits System.Windows.Forms.Form
    Implements IChildForm
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only when disposing is True; on a False call only the base form
        ' cleans up.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents KryptonLabel35 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents G As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel27 As ComponentFactory.Krypton.Toolkit.KryptonLabel

#End Region

    ''' <summary>
    ''' Replaced with a new collection on each ShowStats call, so it holds only the latest query.
    ''' </summary>
    Private mStats As StatViewCollection
    Private mCurrentStat As StatView
    ''' <summary>
    ''' Set from outside through the ChildFormManager property; the form only reads it at closing.
    ''' </summary>
    Private mChildFormManager As ChildFormManager

    Private Sub frmQuickStats_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' If no manager has been set, this throws while the form is closing.
        mChildFormManager.RemoveFormFromList(Me)
    End Sub

    Private Sub frmQuickStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection is assigned before ShowFilter, and ShowNulls is set before ShowStats
        ' reads StatViewFilter, so the first query already includes nulls.
        Filter1.DBConn = DBConnection
        Filter1.ShowFilter()
        Filter1.StatViewFilter.ShowNulls = True

        ShowStats()
    End Sub

    ''' <summary>
    ''' Each filter change builds a new StatViewCollection and runs a new query, rather than
    ''' updating the old results.
    ''' </summary>
    Private Sub Filter1_FilterChanged() Handles Filter1.FilterChanged
        ShowStats()
    End Sub

    ''' <summary>
    ''' Shows the one row the filter gives (it does not group) in the labels, each named after the
    ''' StatView property it shows; rates keep their usual decimals.
    ''' </summary>
    Private Sub ShowStats()
        mStats = New StatViewCollection(DBConnection)
        mStats.GetStats(Filter1.StatViewFilter)
        ' Only the first row is read, and any further rows are ignored.
        mCurrentStat = mStats.Item(0)

        With mCurrentStat
            G.Values.Text = .G.ToString
            PA.Values.Text = .PA.ToString
            AB.Values.Text = .AB.ToString
            BB.Values.Text = .BB.ToString
            K.Values.Text = .K.ToString
            H.Values.Text = .H.ToString
            Singles.Values.Text = .Singles.ToString
            Doubles.Values.Text = .Doubles.ToString
            Triples.Values.Text = .Triples.ToString
            HR.Values.Text = .HR.ToString
            R.Values.Text = .R.ToString
            RBI.Values.Text = .RBI.ToString
            HBP.Values.Text = .HBP.ToString
            ROE.Values.Text = .ROE.ToString
            FC.Values.Text = .FC.ToString
            SB.Values.Text = .SB.ToString
            CS.Values.Text = .CS.ToString
            SAC.Values.Text = .SAC.ToString
            LOB.Values.Text = .LOB.ToString
            GIDP.Values.Text = .GIDP.ToString
            OB.Values.Text = .OB.ToString
            TB.Values.Text = .TB.ToString
            XB.Values.Text = .XB.ToString
            ' "#.000" drops the leading zero and keeps three decimals, so 0.3456 shows as ".346",
            ' 1.25 shows as "1.250", and 0 shows as ".000".
            AVG.Values.Text = .AVG.ToString("#.000")
            OBP.Values.Text = .OBP.ToString("#.000")
            SLG.Values.Text = .SLG.ToString("#.000")
            SBP.Values.Text = .SBP.ToString("#.000")
            OPS.Values.Text = .OPS.ToString("#.000")

            PApp.Values.Text = .PApp.ToString
            ' Innings pitched comes as a ready-made string from PIPString, not as a number
            ' formatted here.
            PIP.Values.Text = .PIPString
            PBF.Values.Text = .PBF.ToString
            PR.Values.Text = .PR.ToString
            PER.Values.Text = .PER.ToString
            PK.Values.Text = .PK.ToString
            PBB.Values.Text = .PBB.ToString
            ' The P1B, P2B and P3B labels show PSingles, PDoubles and PTriples, so here the label
            ' names differ from the property names.
            P1B.Values.Text = .PSingles.ToString
            P2B.Values.Text = .PDoubles.ToString
            P3B.Values.Text = .PTriples.ToString
            PHR.Values.Text = .PHR.ToString
            PFB.Values.Text = .PFB.ToString
            PGB.Values.Text = .PGB.ToString
            PHBP.Values.Text = .PHBP.ToString
            PBalls.Values.Text = .PBalls.ToString
            PStrikes.Values.Text = .PStrikes.ToString
            PWP.Values.Text = .PWP.ToString
            PWins.Values.Text = .PWins.ToString
            PLosses.Values.Text = .PLosses.ToString
            PSaves.Values.Text = .PSaves.ToString
            PCG.Values.Text = .PCG.ToString
            PBS.Values.Text = .PBS.ToString
            PHold.Values.Text = .PHold.ToString
            ' The PBK label shows the PBalk property.
            PBK.Values.Text = .PBalk.ToString
            ' "0.00" keeps the leading zero, so 3.456 shows as "3.46" and 0.5 shows as "0.50".
            PERA.Values.Text = .PERA.ToString("0.00")
            PWHIP.Values.Text = .PWHIP.ToString("0.00")
            PGFRatio.Values.Text = .PGFRatio.ToString("0.00")

            ' Fielding innings, like pitching innings, comes as a string property.
            FInn.Values.Text = .FInnString
            FTC.Values.Text = .FTC.ToString
            FPO.Values.Text = .FPO.ToString
            FA.Values.Text = .FA.ToString
            FDP.Values.Text = .FDP.ToString
            FE.Values.Text = .FE.ToString
            FPB.Values.Text = .FPB.ToString
            FSB.Values.Text = .FSB.ToString
            FCS.Values.Text = .FCS.ToString
            ' FLDP uses the three-decimal rate format, while FRange uses two decimals.
            FLDP.Values.Text = .FLDP.ToString("#.000")
            FRange.Values.Text = .FRange.ToString("0.00")
        End With
    End Sub

#Region "IChildForm Implementation"
    ''' <summary>
    ''' False marks the form as single-instance, so the name members below return fixed values.
    ''' </summary>
    Public ReadOnly Property AllowMultiple() As Boolean Implements IChildForm.AllowMultiple
        Get
            Return False
        End Get
    End Property

    Public Property ChildFormManager() As ChildFormManager Implements IChildForm.ChildFormManager
        Get
            Return Me.mChildFormManager
        End Get
        Set(ByVal value As ChildFormManager)
            Me.mChildFormManager = value
        End Set
    End Property

    ''' <summary>
    ''' The display name is the form's caption text, so changing Text changes what the manager
    ''' shows.
    ''' </summary>
    Public ReadOnly Property DisplayName() As String Implements IChildForm.DisplayName
        Get
            Return Me.Text
        End Get
    End Property

    Public ReadOnly Property MultipleFormName() As String Implements IChildForm.MultipleFormName
        Get
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' This returns False whatever formName is passed, which matches AllowMultiple being False.
    ''' </summary>
    Public ReadOnly Property MutipleFormNameExists(ByVal formName As String) As Boolean Implements IChildForm.MutipleFormNameExists
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property ToolStrip() As System.Windows.Forms.ToolStrip Implements IChildForm.ToolStrip
        Get
            ' Returns Nothing, so the form offers no ToolStrip to its manager.
            Return Nothing
        End Get
    End Property
#End Region

End Class
