Public Class PlayerDataView
    Inherits System.Windows.Forms.UserControl
    Implements DataViewer

    Private mPlayer As Player
    Private mConn As VistaDB.Provider.VistaDBConnection

    ''' <summary>
    ''' Copies the boxes into the record, then saves it with Update. The Throws and Bats lists hold
    ''' their choices in code order (blank, Left, Right, and Switch for Bats), so the selected index
    ''' is the stored code.
    ''' </summary>
    Public Sub UpdateViewer() Implements DataViewer.UpdateViewer
        If Not (mPlayer Is Nothing) Then
            With mPlayer
                .FirstName = Me.txtFirstName.Text
                .LastName = Me.txtLastName.Text
                .Number = Me.txtNumber.Text
                .BirthDate = Me.dtpBirthDate.Value.Date
                .Throws = Me.cmbThrows.SelectedIndex
                .Bats = Me.cmbBats.SelectedIndex
                .Email = Me.txtEmail.Text
                .Address = Me.txtAddress.Text
                .City = Me.txtCity.Text
                .State = Me.txtState.Text
                .Zipcode = Me.txtZipcode.Text
                .Contact1 = Me.txtContact1.Text
                .Phone1 = Me.txtPhone1.Text
                .Contact2 = Me.txtContact2.Text
                .Phone2 = Me.txtPhone2.Text
                .Contact3 = Me.txtContact3.Text
                .Phone3 = Me.txtPhone3.Text
                .Notes = Me.txtNotes.Text
                .Update()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Requires a record to be set first.
    ''' </summary>
    Public Sub DeleteViewer() Implements DataViewer.DeleteViewer
        mPlayer.Delete()
    End Sub

    Public Sub ShowViewer() Implements DataViewer.ShowViewer
        If Not (mPlayer Is Nothing) Then
            With mPlayer
                Me.txtFirstName.Text = .FirstName
                Me.txtLastName.Text = .LastName
                Me.txtNumber.Text = .Number
                Me.dtpBirthDate.Value = .BirthDate
                Me.cmbThrows.SelectedIndex = .Throws
                Me.cmbBats.SelectedIndex = .Bats
                Me.txtEmail.Text = .Email
                Me.txtAddress.Text = .Address
                Me.txtCity.Text = .City
                Me.txtState.Text = .State
                Me.txtZipcode.Text = .Zipcode
                Me.txtContact1.Text = .Contact1
                Me.txtPhone1.Text = .Phone1
                Me.txtContact2.Text = .Contact2
                Me.txtPhone2.Text = .Phone2
                Me.txtContact3.Text = .Contact3
                Me.txtPhone3.Text = .Phone3
                Me.txtNotes.Text = .Notes
            End With
        End If
    End Sub

    Property AppObject() As AppObject Implements DataViewer.AppObject
        Get
            Return mPlayer
        End Get
        Set(ByVal value As AppObject)
            mPlayer = CType(value, Player)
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
