''' <summary>
''' Edits a single Practice record through form controls. ShowViewer fills the field combo from a
''' Fields list and copies the record into the controls. UpdateViewer writes the controls back and
''' calls Update, and DeleteViewer deletes the record. AppObject must hold a Practice before these
''' are called. ShowViewer and UpdateViewer do nothing while it is Nothing.
''' </summary>
Public Class PracticeDataView
    Implements DataViewer

    Dim mPractice As Practice
    Dim mConn As VistaDB.Provider.VistaDBConnection

    Public Sub UpdateViewer() Implements StatManager.DataViewer.UpdateViewer
        If Not (mPractice Is Nothing) Then
            With mPractice
                ' Only the date part is kept here; the time of day goes into PracticeTime from the
                ' separate time picker.
                .PracticeDate = Me.dtpDate.Value.Date
                .PracticeTime = Me.dtpTime.Value
                .FieldID = Me.cmbField.SelectedValue
                .Notes = Me.txtNotes.Text
                .Update()
            End With
        End If
    End Sub

    Public Sub DeleteViewer() Implements StatManager.DataViewer.DeleteViewer
        mPractice.Delete()
    End Sub

    Public Sub ShowViewer() Implements StatManager.DataViewer.ShowViewer
        If Not (mPractice Is Nothing) Then
            Dim f As New Fields(DBConnection)
            f.GetObjects()

            Me.cmbField.DisplayMember = "Name"
            Me.cmbField.ValueMember = "ID"

            Me.cmbField.DataSource = f.Items

            With mPractice
                Me.dtpDate.Value = .PracticeDate
                ' A blank or whitespace-only time falls back to PracticeDate, so the picker shows
                ' that date's time part instead of failing to convert an empty string.
                If Not (.PracticeTime.Trim = "") Then
                    Me.dtpTime.Value = CType(.PracticeTime, DateTime)
                Else
                    Me.dtpTime.Value = .PracticeDate
                End If
                Me.cmbField.SelectedValue = .FieldID
                Me.txtNotes.Text = .Notes
            End With
        End If
    End Sub

    Public Property AppObject() As StatManager.AppObject Implements StatManager.DataViewer.AppObject
        Get
            Return mPractice
        End Get
        Set(ByVal value As StatManager.AppObject)
            ' CType throws InvalidCastException if the assigned object is not a Practice.
            mPractice = CType(value, Practice)
        End Set
    End Property

    Public Property DBConn() As VistaDB.Provider.VistaDBConnection Implements StatManager.DataViewer.DBConn
        Get
            Return mConn
        End Get
        Set(ByVal value As VistaDB.Provider.VistaDBConnection)
            mConn = value
        End Set
    End Property

    Public Sub FocusOnFirstItem() Implements StatManager.DataViewer.FocusOnFirstItem
        Me.dtpDate.Focus()
    End Sub

    Private Sub KryptonPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KryptonPanel1.Paint

    End Sub

    Public ReadOnly Property DataGrid() As ComponentFactory.Krypton.Toolkit.KryptonDataGridView Implements DataViewer.DataGrid
        Get
            Return Me.DG
        End Get
    End Property
End Class
