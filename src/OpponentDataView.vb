Public Class OpponentDataView
    Inherits System.Windows.Forms.UserControl
    Implements DataViewer

    Private mOpponent As Opponent
    Private mConn As VistaDB.Provider.VistaDBConnection

    ''' <summary>
    ''' Copies the boxes into the record, then saves it with Update. When no record is set, nothing
    ''' is written.
    ''' </summary>
    Public Sub UpdateViewer() Implements DataViewer.UpdateViewer
        If Not (mOpponent Is Nothing) Then
            With mOpponent
                .TeamName = Me.txtTeamName.Text
                .Manager = Me.txtManager.Text
                .ManagerPhone = Me.txtManagerPhone.Text
                .Other = Me.txtOther.Text
                .OtherPhone = Me.txtOtherPhone.Text
                .Notes = Me.txtNotes.Text
                .Update()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Requires a record to be set first.
    ''' </summary>
    Public Sub DeleteViewer() Implements DataViewer.DeleteViewer
        mOpponent.Delete()
    End Sub

    Public Sub ShowViewer() Implements DataViewer.ShowViewer
        If Not (mOpponent Is Nothing) Then
            With mOpponent
                Me.txtTeamName.Text = .TeamName
                Me.txtManager.Text = .Manager
                Me.txtManagerPhone.Text = .ManagerPhone
                Me.txtOther.Text = .Other
                Me.txtOtherPhone.Text = .OtherPhone
                Me.txtNotes.Text = .Notes
            End With
        End If
    End Sub

    Property AppObject() As AppObject Implements DataViewer.AppObject
        Get
            Return mOpponent
        End Get
        Set(ByVal value As AppObject)
            mOpponent = CType(value, Opponent)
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
        txtTeamName.Focus()
    End Sub
End Class
