Public Class GameTypeDataView
    Inherits System.Windows.Forms.UserControl
    Implements DataViewer

    Private mGameType As GameType
    Private mConn As VistaDB.Provider.VistaDBConnection

    ''' <summary>
    ''' Copies the boxes into the record, then saves it with Update. The year box is read with Val,
    ''' so an empty box stores 0, which shows as an empty year again.
    ''' </summary>
    Public Sub UpdateViewer() Implements DataViewer.UpdateViewer
        If Not (mGameType Is Nothing) Then
            With mGameType
                .Type = Me.txtType.Text
                .Year = CInt(Val(Me.txtYear.Text))
                .Update()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Requires a record to be set first.
    ''' </summary>
    Public Sub DeleteViewer() Implements DataViewer.DeleteViewer
        mGameType.Delete()
    End Sub

    Public Sub ShowViewer() Implements DataViewer.ShowViewer
        If Not (mGameType Is Nothing) Then
            With mGameType
                Me.txtType.Text = .Type
                Me.txtYear.Text = .YearString
            End With
        End If
    End Sub

    Property AppObject() As AppObject Implements DataViewer.AppObject
        Get
            Return mGameType
        End Get
        Set(ByVal value As AppObject)
            mGameType = CType(value, GameType)
        End Set
    End Property

    Property DBConn() As VistaDB.Provider.VistaDBConnection Implements DataViewer.DBConn
        Get
            Return mConn
        End Get
        Set(ByVal value As VistaDB.Provider.VistaDBConnection)
            mConn = value
        End Set
    End Property

    ''' <summary>
    ''' The grid lives in a hidden panel and is shown only through this property.
    ''' </summary>
    Public ReadOnly Property DataGrid() As ComponentFactory.Krypton.Toolkit.KryptonDataGridView Implements DataViewer.DataGrid
        Get
            Return DG
        End Get
    End Property

    Public Sub FocusOnFirstItem() Implements DataViewer.FocusOnFirstItem
        txtType.Focus()
    End Sub
End Class
