<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataView
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.MainPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.RightMenuPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.btnDelete = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnEdit = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnAdd = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.EditPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.EditMenuPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.btnCancel = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnSave = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        CType(Me.RightMenuPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RightMenuPanel.SuspendLayout()
        CType(Me.EditPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EditPanel.SuspendLayout()
        CType(Me.EditMenuPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EditMenuPanel.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 213)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 33)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Report"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.RightMenuPanel)
        Me.MainPanel.Location = New System.Drawing.Point(14, 14)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(187, 129)
        Me.MainPanel.TabIndex = 3
        '
        'RightMenuPanel
        '
        Me.RightMenuPanel.Controls.Add(Me.btnDelete)
        Me.RightMenuPanel.Controls.Add(Me.btnEdit)
        Me.RightMenuPanel.Controls.Add(Me.btnAdd)
        Me.RightMenuPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightMenuPanel.Location = New System.Drawing.Point(75, 0)
        Me.RightMenuPanel.Name = "RightMenuPanel"
        Me.RightMenuPanel.Size = New System.Drawing.Size(112, 129)
        Me.RightMenuPanel.TabIndex = 0
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(12, 37)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(90, 25)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.Values.ExtraText = ""
        Me.btnDelete.Values.Image = Nothing
        Me.btnDelete.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnDelete.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnDelete.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnDelete.Values.Text = "Delete"
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(12, 68)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(90, 25)
        Me.btnEdit.TabIndex = 1
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.Values.ExtraText = ""
        Me.btnEdit.Values.Image = Nothing
        Me.btnEdit.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnEdit.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnEdit.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnEdit.Values.Text = "Edit"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(12, 6)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(90, 25)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "Add"
        Me.btnAdd.Values.ExtraText = ""
        Me.btnAdd.Values.Image = Nothing
        Me.btnAdd.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnAdd.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnAdd.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnAdd.Values.Text = "Add"
        '
        'EditPanel
        '
        Me.EditPanel.Controls.Add(Me.EditMenuPanel)
        Me.EditPanel.Location = New System.Drawing.Point(260, 14)
        Me.EditPanel.Name = "EditPanel"
        Me.EditPanel.Size = New System.Drawing.Size(229, 143)
        Me.EditPanel.TabIndex = 4
        '
        'EditMenuPanel
        '
        Me.EditMenuPanel.Controls.Add(Me.btnCancel)
        Me.EditMenuPanel.Controls.Add(Me.btnSave)
        Me.EditMenuPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.EditMenuPanel.Location = New System.Drawing.Point(117, 0)
        Me.EditMenuPanel.Name = "EditMenuPanel"
        Me.EditMenuPanel.Size = New System.Drawing.Size(112, 143)
        Me.EditMenuPanel.TabIndex = 0
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(12, 37)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Values.ExtraText = ""
        Me.btnCancel.Values.Image = Nothing
        Me.btnCancel.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnCancel.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnCancel.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnCancel.Values.Text = "Cancel"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(12, 6)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 25)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Save"
        Me.btnSave.Values.ExtraText = ""
        Me.btnSave.Values.Image = Nothing
        Me.btnSave.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnSave.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnSave.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnSave.Values.Text = "Save"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.MainPanel)
        Me.KryptonPanel1.Controls.Add(Me.EditPanel)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(620, 386)
        Me.KryptonPanel1.TabIndex = 5
        '
        'frmDataView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 386)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Icon = My.Resources.Resources.field
        Me.Name = "frmDataView"
        Me.Text = "frmDataView"
        CType(Me.MainPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        CType(Me.RightMenuPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RightMenuPanel.ResumeLayout(False)
        CType(Me.EditPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EditPanel.ResumeLayout(False)
        CType(Me.EditMenuPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EditMenuPanel.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MainPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents RightMenuPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnDelete As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnEdit As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnAdd As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents EditPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents EditMenuPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnCancel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnSave As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
End Class
