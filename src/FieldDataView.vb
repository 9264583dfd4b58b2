''' <summary>
''' A form control for editing one Field record in text boxes, implementing the DataViewer contract.
''' The host assigns the record through AppObject, then calls ShowViewer to copy the record into the
''' boxes. UpdateViewer copies the boxes back and calls Update on the record. DeleteViewer calls
''' Delete on the record. DataGrid exposes the DG grid.
''' </summary>
Public Class FieldDataView
    Inherits System.Windows.Forms.UserControl
    Implements DataViewer

    Private mField As Field
    Private mConn As VistaDB.Provider.VistaDBConnection

    Public Sub UpdateViewer() Implements DataViewer.UpdateViewer

        ' Without an assigned record, nothing is saved and no error is raised.
        If Not (mField Is Nothing) Then
            With mField
                .Name = Me.txtName.Text
                .Address = Me.txtAddress.Text
                .City = Me.txtCity.Text
                .State = Me.txtState.Text
                .ZipCode = Me.txtZipCode.Text
                .Contact = Me.txtContact.Text
                .ContactPhone = Me.txtPhone.Text
                .Directions = Me.txtDirections.Text
                .Notes = Me.txtNotes.Text
                ' Update runs only after all nine properties are taken from the boxes.
                .Update()
            End With
        End If
    End Sub

    Public Sub DeleteViewer() Implements DataViewer.DeleteViewer
        ' Requires AppObject to be set first; there is no Nothing check here.
        mField.Delete()
    End Sub

    Public Sub ShowViewer() Implements DataViewer.ShowViewer
        ' With no record, the boxes keep whatever text they already had.
        If Not (mField Is Nothing) Then
            With mField
                Me.txtName.Text = .Name
                Me.txtAddress.Text = .Address
                Me.txtCity.Text = .City
                Me.txtState.Text = .State
                Me.txtZipCode.Text = .ZipCode
                Me.txtContact.Text = .Contact
                Me.txtPhone.Text = .ContactPhone
                Me.txtDirections.Text = .Directions
                Me.txtNotes.Text = .Notes
            End With
        End If
    End Sub

    Property AppObject() As AppObject Implements DataViewer.AppObject
        Get
            Return mField
        End Get
        Set(ByVal value As AppObject)
            ' The value is stored as a Field, so an AppObject of another type fails the conversion
            ' here.
            mField = value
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

    Private Sub FieldDataView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public ReadOnly Property DataGrid() As ComponentFactory.Krypton.Toolkit.KryptonDataGridView Implements DataViewer.DataGrid
        Get
            Return DG
        End Get
    End Property

    Private Sub KryptonPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KryptonPanel1.Paint

    End Sub

    Public Sub FocusOnFirstItem() Implements DataViewer.FocusOnFirstItem
        ' Focus goes to the name box, the first field ShowViewer fills.
        txtName.Focus()
    End Sub

    Private Sub txtState_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtState.TextChanged

    End Sub

    Private Sub txtDirections_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDirections.TextChanged

    End Sub
End Class
