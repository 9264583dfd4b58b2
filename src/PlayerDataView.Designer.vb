<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlayerDataView
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.txtNumber = New System.Windows.Forms.TextBox
        Me.dtpBirthDate = New System.Windows.Forms.DateTimePicker
        Me.cmbThrows = New System.Windows.Forms.ComboBox
        Me.cmbBats = New System.Windows.Forms.ComboBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtState = New System.Windows.Forms.TextBox
        Me.txtZipcode = New System.Windows.Forms.TextBox
        Me.txtContact1 = New System.Windows.Forms.TextBox
        Me.txtPhone1 = New System.Windows.Forms.TextBox
        Me.txtContact2 = New System.Windows.Forms.TextBox
        Me.txtPhone2 = New System.Windows.Forms.TextBox
        Me.txtContact3 = New System.Windows.Forms.TextBox
        Me.txtPhone3 = New System.Windows.Forms.TextBox
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.DG = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView
        Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LastNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ThrowsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BatsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PlayerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonPanel2)
        Me.KryptonPanel1.Controls.Add(Me.txtNotes)
        Me.KryptonPanel1.Controls.Add(Me.txtPhone3)
        Me.KryptonPanel1.Controls.Add(Me.txtContact3)
        Me.KryptonPanel1.Controls.Add(Me.txtPhone2)
        Me.KryptonPanel1.Controls.Add(Me.txtContact2)
        Me.KryptonPanel1.Controls.Add(Me.txtPhone1)
        Me.KryptonPanel1.Controls.Add(Me.txtContact1)
        Me.KryptonPanel1.Controls.Add(Me.txtZipcode)
        Me.KryptonPanel1.Controls.Add(Me.txtState)
        Me.KryptonPanel1.Controls.Add(Me.txtCity)
        Me.KryptonPanel1.Controls.Add(Me.txtAddress)
        Me.KryptonPanel1.Controls.Add(Me.txtEmail)
        Me.KryptonPanel1.Controls.Add(Me.cmbBats)
        Me.KryptonPanel1.Controls.Add(Me.cmbThrows)
        Me.KryptonPanel1.Controls.Add(Me.dtpBirthDate)
        Me.KryptonPanel1.Controls.Add(Me.txtNumber)
        Me.KryptonPanel1.Controls.Add(Me.txtLastName)
        Me.KryptonPanel1.Controls.Add(Me.txtFirstName)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel15)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel14)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel13)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel12)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel11)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel10)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel9)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel8)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel7)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel6)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel5)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(508, 275)
        Me.KryptonPanel1.TabIndex = 0
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Values.Text = "First Name:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(3, 29)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Values.Text = "Last Name:"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(3, 55)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Values.Text = "Number:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(3, 81)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Values.Text = "Birth Date:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(3, 107)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Values.Text = "Throws:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(3, 133)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Values.Text = "Bats:"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(3, 159)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Values.Text = "Email:"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(240, 3)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Values.Text = "Address:"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(240, 29)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Values.Text = "City:"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(240, 55)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Values.Text = "State:"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(350, 55)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Values.Text = "Zip:"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(240, 81)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Values.Text = "Contact 1:"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(240, 107)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Values.Text = "Contact 2:"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(240, 133)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Values.Text = "Contact 3:"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(3, 185)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Values.Text = "Notes:"
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(75, 3)
        Me.txtFirstName.MaxLength = 50
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(150, 20)
        Me.txtFirstName.TabIndex = 0
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(75, 29)
        Me.txtLastName.MaxLength = 50
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(150, 20)
        Me.txtLastName.TabIndex = 1
        '
        'txtNumber
        '
        Me.txtNumber.Location = New System.Drawing.Point(75, 55)
        Me.txtNumber.MaxLength = 10
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Size = New System.Drawing.Size(50, 20)
        Me.txtNumber.TabIndex = 2
        '
        'dtpBirthDate
        '
        Me.dtpBirthDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpBirthDate.Location = New System.Drawing.Point(75, 81)
        Me.dtpBirthDate.Name = "dtpBirthDate"
        Me.dtpBirthDate.Size = New System.Drawing.Size(150, 20)
        Me.dtpBirthDate.TabIndex = 3
        '
        'cmbThrows
        '
        Me.cmbThrows.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThrows.Items.AddRange(New Object() {"", "Left", "Right"})
        Me.cmbThrows.Location = New System.Drawing.Point(75, 107)
        Me.cmbThrows.Name = "cmbThrows"
        Me.cmbThrows.Size = New System.Drawing.Size(80, 21)
        Me.cmbThrows.TabIndex = 4
        '
        'cmbBats
        '
        Me.cmbBats.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBats.Items.AddRange(New Object() {"", "Left", "Right", "Switch"})
        Me.cmbBats.Location = New System.Drawing.Point(75, 133)
        Me.cmbBats.Name = "cmbBats"
        Me.cmbBats.Size = New System.Drawing.Size(80, 21)
        Me.cmbBats.TabIndex = 5
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(75, 159)
        Me.txtEmail.MaxLength = 50
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(150, 20)
        Me.txtEmail.TabIndex = 6
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(300, 3)
        Me.txtAddress.MaxLength = 50
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(200, 20)
        Me.txtAddress.TabIndex = 7
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(300, 29)
        Me.txtCity.MaxLength = 50
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(200, 20)
        Me.txtCity.TabIndex = 8
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(300, 55)
        Me.txtState.MaxLength = 15
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(40, 20)
        Me.txtState.TabIndex = 9
        '
        'txtZipcode
        '
        Me.txtZipcode.Location = New System.Drawing.Point(380, 55)
        Me.txtZipcode.MaxLength = 15
        Me.txtZipcode.Name = "txtZipcode"
        Me.txtZipcode.Size = New System.Drawing.Size(120, 20)
        Me.txtZipcode.TabIndex = 10
        '
        'txtContact1
        '
        Me.txtContact1.Location = New System.Drawing.Point(300, 81)
        Me.txtContact1.MaxLength = 50
        Me.txtContact1.Name = "txtContact1"
        Me.txtContact1.Size = New System.Drawing.Size(100, 20)
        Me.txtContact1.TabIndex = 11
        '
        'txtPhone1
        '
        Me.txtPhone1.Location = New System.Drawing.Point(405, 81)
        Me.txtPhone1.MaxLength = 20
        Me.txtPhone1.Name = "txtPhone1"
        Me.txtPhone1.Size = New System.Drawing.Size(95, 20)
        Me.txtPhone1.TabIndex = 12
        '
        'txtContact2
        '
        Me.txtContact2.Location = New System.Drawing.Point(300, 107)
        Me.txtContact2.MaxLength = 50
        Me.txtContact2.Name = "txtContact2"
        Me.txtContact2.Size = New System.Drawing.Size(100, 20)
        Me.txtContact2.TabIndex = 13
        '
        'txtPhone2
        '
        Me.txtPhone2.Location = New System.Drawing.Point(405, 107)
        Me.txtPhone2.MaxLength = 20
        Me.txtPhone2.Name = "txtPhone2"
        Me.txtPhone2.Size = New System.Drawing.Size(95, 20)
        Me.txtPhone2.TabIndex = 14
        '
        'txtContact3
        '
        Me.txtContact3.Location = New System.Drawing.Point(300, 133)
        Me.txtContact3.MaxLength = 50
        Me.txtContact3.Name = "txtContact3"
        Me.txtContact3.Size = New System.Drawing.Size(100, 20)
        Me.txtContact3.TabIndex = 15
        '
        'txtPhone3
        '
        Me.txtPhone3.Location = New System.Drawing.Point(405, 133)
        Me.txtPhone3.MaxLength = 20
        Me.txtPhone3.Name = "txtPhone3"
        Me.txtPhone3.Size = New System.Drawing.Size(95, 20)
        Me.txtPhone3.TabIndex = 16
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(75, 185)
        Me.txtNotes.MaxLength = 1024
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(425, 80)
        Me.txtNotes.TabIndex = 17
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.DG)
        Me.KryptonPanel2.Location = New System.Drawing.Point(240, 185)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(96, 69)
        Me.KryptonPanel2.Visible = False
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.AllowUserToResizeRows = False
        Me.DG.AutoGenerateColumns = False
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumberDataGridViewTextBoxColumn, Me.LastNameDataGridViewTextBoxColumn, Me.FirstNameDataGridViewTextBoxColumn, Me.ThrowsDataGridViewTextBoxColumn, Me.BatsDataGridViewTextBoxColumn})
        Me.DG.DataSource = Me.PlayerBindingSource
        Me.DG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        '
        'NumberDataGridViewTextBoxColumn
        '
        Me.NumberDataGridViewTextBoxColumn.DataPropertyName = "Number"
        Me.NumberDataGridViewTextBoxColumn.HeaderText = "#"
        Me.NumberDataGridViewTextBoxColumn.Name = "NumberDataGridViewTextBoxColumn"
        Me.NumberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LastNameDataGridViewTextBoxColumn
        '
        Me.LastNameDataGridViewTextBoxColumn.DataPropertyName = "LastName"
        Me.LastNameDataGridViewTextBoxColumn.HeaderText = "Last Name"
        Me.LastNameDataGridViewTextBoxColumn.Name = "LastNameDataGridViewTextBoxColumn"
        Me.LastNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FirstNameDataGridViewTextBoxColumn
        '
        Me.FirstNameDataGridViewTextBoxColumn.DataPropertyName = "FirstName"
        Me.FirstNameDataGridViewTextBoxColumn.HeaderText = "First Name"
        Me.FirstNameDataGridViewTextBoxColumn.Name = "FirstNameDataGridViewTextBoxColumn"
        Me.FirstNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ThrowsDataGridViewTextBoxColumn
        '
        Me.ThrowsDataGridViewTextBoxColumn.DataPropertyName = "ThrowsString"
        Me.ThrowsDataGridViewTextBoxColumn.HeaderText = "Throws"
        Me.ThrowsDataGridViewTextBoxColumn.Name = "ThrowsDataGridViewTextBoxColumn"
        Me.ThrowsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BatsDataGridViewTextBoxColumn
        '
        Me.BatsDataGridViewTextBoxColumn.DataPropertyName = "BatsString"
        Me.BatsDataGridViewTextBoxColumn.HeaderText = "Bats"
        Me.BatsDataGridViewTextBoxColumn.Name = "BatsDataGridViewTextBoxColumn"
        Me.BatsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PlayerBindingSource
        '
        Me.PlayerBindingSource.DataSource = GetType(StatManager.Player)
        '
        'PlayerDataView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "PlayerDataView"
        Me.Size = New System.Drawing.Size(508, 275)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents txtNumber As System.Windows.Forms.TextBox
    Friend WithEvents dtpBirthDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbThrows As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBats As System.Windows.Forms.ComboBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents txtZipcode As System.Windows.Forms.TextBox
    Friend WithEvents txtContact1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone1 As System.Windows.Forms.TextBox
    Friend WithEvents txtContact2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone2 As System.Windows.Forms.TextBox
    Friend WithEvents txtContact3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone3 As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents DG As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents NumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThrowsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BatsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PlayerBindingSource As System.Windows.Forms.BindingSource

End Class
