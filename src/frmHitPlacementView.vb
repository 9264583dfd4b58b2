' Shows stored hit placements on a HitPlacementControl, filtered by the criteria chosen in
' Filter1. On load, the filter gets the connection and is shown, nulls are allowed, and
' RefreshData runs. Every FilterChanged event runs RefreshData again, which queries the items,
' scales them to the control and repaints. The form is a single-instance IChildForm and removes
' itself from its manager on close.
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class frmHitPlacementView
    Inherits System.Windows.Forms.Form
    Implements IChildForm

    Private mChildFormManager As ChildFormManager

    Private Sub frmHitPlacementView_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Expects the ChildFormManager property to have been set before the form closes.
        mChildFormManager.RemoveFormFromList(Me)
    End Sub

    Private Sub frmHitPlacementView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Filter1.DBConn = DBConnection
        Filter1.ShowFilter()

        ' force showing of nulls so we can have empty game IDs
        Filter1.StatViewFilter.ShowNulls = True
        ' Runs after ShowNulls is set, so the first query already includes items that have no game
        ' ID.
        RefreshData()
    End Sub


    ''' <summary>
    ''' Rebuilds the chart from an empty item list on each call. It is public, so it can also be
    ''' called from outside the form.
    ''' </summary>
    Public Sub RefreshData()
        ' get the data from the DB
        Dim placementItems As New HitPlacementItems("")
        placementItems.GetItemsFromDB(DBConnection, Filter1.StatViewFilter)

        ' convert to the size of the control
        placementItems.SetValuesAbsoluteToActual(HitPlacementControl1.Size)

        HitPlacementControl1.HitPlacementItems = placementItems
        HitPlacementControl1.Refresh()
    End Sub

    ''' <summary>
    ''' Each filter change reruns the whole query.
    ''' </summary>
    Private Sub Filter1_FilterChanged() Handles Filter1.FilterChanged
        RefreshData()
    End Sub

    Private Sub Filter1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Filter1.Load

    End Sub

#Region "IChildForm"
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

    Public ReadOnly Property AllowMultiple() As Boolean Implements IChildForm.AllowMultiple
        Get
            Return False
        End Get
    End Property
#End Region

End Class
