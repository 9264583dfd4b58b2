<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OpponentDataView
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
        Me.txtTeamName = New System.Windows.Forms.TextBox
        Me.txtManager = New System.Windows.Forms.TextBox
        Me.txtManagerPhone = New System.Windows.Forms.TextBox
        Me.txtOther = New System.Windows.Forms.TextBox
        Me.txtOtherPhone = New System.Windows.Forms.TextBox
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.DG = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView
        Me.TeamNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ManagerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ManagerPhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OpponentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpponentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonPanel2)
        Me.KryptonPanel1.Controls.Add(Me.txtNotes)
        Me.KryptonPanel1.Controls.Add(Me.txtOtherPhone)
        Me.KryptonPanel1.Controls.Add(Me.txtOther)
        Me.KryptonPanel1.Controls.Add(Me.txtManagerPhone)
        Me.KryptonPanel1.Controls.Add(Me.txtManager)
        Me.KryptonPanel1.Controls.Add(Me.txtTeamName)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(434, 200)
        Me.KryptonPanel1.TabIndex = 0
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Values.Text = "Team Name:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(3, 29)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Values.Text = "Manager:"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(3, 55)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Values.Text = "Other:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(3, 81)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Values.Text = "Notes:"
        '
        'txtTeamName
        '
        Me.txtTeamName.Location = New System.Drawing.Point(80, 3)
        Me.txtTeamName.MaxLength = 50
        Me.txtTeamName.Name = "txtTeamName"
        Me.txtTeamName.Size = New System.Drawing.Size(155, 20)
        Me.txtTeamName.TabIndex = 0
        '
        'txtManager
        '
        Me.txtManager.Location = New System.Drawing.Point(80, 29)
        Me.txtManager.MaxLength = 50
        Me.txtManager.Name = "txtManager"
        Me.txtManager.Size = New System.Drawing.Size(155, 20)
        Me.txtManager.TabIndex = 1
        '
        'txtManagerPhone
        '
        Me.txtManagerPhone.Location = New System.Drawing.Point(241, 29)
        Me.txtManagerPhone.MaxLength = 20
        Me.txtManagerPhone.Name = "txtManagerPhone"
        Me.txtManagerPhone.Size = New System.Drawing.Size(100, 20)
        Me.txtManagerPhone.TabIndex = 2
        '
        'txtOther
        '
        Me.txtOther.Location = New System.Drawing.Point(80, 55)
        Me.txtOther.MaxLength = 50
        Me.txtOther.Name = "txtOther"
        Me.txtOther.Size = New System.Drawing.Size(155, 20)
        Me.txtOther.TabIndex = 3
        '
        'txtOtherPhone
        '
        Me.txtOtherPhone.Location = New System.Drawing.Point(241, 55)
        Me.txtOtherPhone.MaxLength = 20
        Me.txtOtherPhone.Name = "txtOtherPhone"
        Me.txtOtherPhone.Size = New System.Drawing.Size(100, 20)
        Me.txtOtherPhone.TabIndex = 4
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(80, 81)
        Me.txtNotes.MaxLength = 1024
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(342, 89)
        Me.txtNotes.TabIndex = 5
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.DG)
        Me.KryptonPanel2.Location = New System.Drawing.Point(350, 3)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(70, 69)
        Me.KryptonPanel2.Visible = False
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.AllowUserToResizeRows = False
        Me.DG.AutoGenerateColumns = False
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TeamNameDataGridViewTextBoxColumn, Me.ManagerDataGridViewTextBoxColumn, Me.ManagerPhoneDataGridViewTextBoxColumn})
        Me.DG.DataSource = Me.OpponentBindingSource
        Me.DG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        '
        'TeamNameDataGridViewTextBoxColumn
        '
        Me.TeamNameDataGridViewTextBoxColumn.DataPropertyName = "TeamName"
        Me.TeamNameDataGridViewTextBoxColumn.HeaderText = "Team"
        Me.TeamNameDataGridViewTextBoxColumn.Name = "TeamNameDataGridViewTextBoxColumn"
        Me.TeamNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ManagerDataGridViewTextBoxColumn
        '
        Me.ManagerDataGridViewTextBoxColumn.DataPropertyName = "Manager"
        Me.ManagerDataGridViewTextBoxColumn.HeaderText = "Manager"
        Me.ManagerDataGridViewTextBoxColumn.Name = "ManagerDataGridViewTextBoxColumn"
        Me.ManagerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ManagerPhoneDataGridViewTextBoxColumn
        '
        Me.ManagerPhoneDataGridViewTextBoxColumn.DataPropertyName = "ManagerPhone"
        Me.ManagerPhoneDataGridViewTextBoxColumn.HeaderText = "Phone"
        Me.ManagerPhoneDataGridViewTextBoxColumn.Name = "ManagerPhoneDataGridViewTextBoxColumn"
        Me.ManagerPhoneDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OpponentBindingSource
        '
        Me.OpponentBindingSource.DataSource = GetType(StatManager.Opponent)
        '
        'OpponentDataView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "OpponentDataView"
        Me.Size = New System.Drawing.Size(434, 200)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpponentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtTeamName As System.Windows.Forms.TextBox
    Friend WithEvents txtManager As System.Windows.Forms.TextBox
    Friend WithEvents txtManagerPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtOther As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents DG As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents TeamNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ManagerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ManagerPhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpponentBindingSource As System.Windows.Forms.BindingSource

End Class
