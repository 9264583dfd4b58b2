Public Class CoachDataView
    Inherits System.Windows.Forms.UserControl
    Implements DataViewer

    Private mCoach As Coach
    Private mConn As VistaDB.Provider.VistaDBConnection

    ''' <summary>
    ''' Copies the boxes into the record, then saves it with Update. When no record is set, nothing
    ''' is written.
    ''' </summary>
    Public Sub UpdateViewer() Implements DataViewer.UpdateViewer
        If Not (mCoach Is Nothing) Then
            With mCoach
                .FirstName = Me.txtFirstName.Text
                .LastName = Me.txtLastName.Text
                .Phone = Me.txtPhone.Text
                .Email = Me.txtEmail.Text
                .Notes = Me.txtNotes.Text
                .Update()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Requires a record to be set first.
    ''' </summary>
    Public Sub DeleteViewer() Implements DataViewer.DeleteViewer
        mCoach.Delete()
    End Sub

    Public Sub ShowViewer() Implements DataViewer.ShowViewer
        If Not (mCoach Is Nothing) Then
            With mCoach
                Me.txtFirstName.Text = .FirstName
                Me.txtLastName.Text = .LastName
                Me.txtPhone.Text = .Phone
                Me.txtEmail.Text = .Email
                Me.txtNotes.Text = .Notes
            End With
        End If
    End Sub

    Property AppObject() As AppObject Implements DataViewer.AppObject
        Get
            Return mCoach
        End Get
        Set(ByVal value As AppObject)
            mCoach = CType(value, Coach)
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
        txtFirstName.Focus()
    End Sub
End Class
