<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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
        Me.components = New System.ComponentModel.Container
        Me.pnlTopPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.btnAdvanced = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnOptions = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonCheckSet1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.btnCancel = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnOK = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.pnlDefaultOptions = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.cmbERAInningsPerGame = New System.Windows.Forms.ComboBox
        Me.cmbInningsPerGame = New System.Windows.Forms.ComboBox
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.cmbBattingOrder = New System.Windows.Forms.ComboBox
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.cmbFieldingType = New System.Windows.Forms.ComboBox
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.pnlAdvanced = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.btnCollectLogs = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.chkIncludeDB = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        CType(Me.pnlTopPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTopPanel.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.pnlDefaultOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDefaultOptions.SuspendLayout()
        CType(Me.pnlAdvanced, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAdvanced.SuspendLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup2.Panel.SuspendLayout()
        Me.KryptonGroup2.SuspendLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTopPanel
        '
        Me.pnlTopPanel.Controls.Add(Me.btnAdvanced)
        Me.pnlTopPanel.Controls.Add(Me.btnOptions)
        Me.pnlTopPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTopPanel.Location = New System.Drawing.Point(0, 0)
        Me.pnlTopPanel.Name = "pnlTopPanel"
        Me.pnlTopPanel.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.pnlTopPanel.Size = New System.Drawing.Size(456, 26)
        Me.pnlTopPanel.TabIndex = 4
        '
        'btnAdvanced
        '
        Me.btnAdvanced.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAdvanced.Location = New System.Drawing.Point(87, 0)
        Me.btnAdvanced.Name = "btnAdvanced"
        Me.btnAdvanced.Size = New System.Drawing.Size(87, 26)
        Me.btnAdvanced.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnAdvanced.StateCommon.Border.Rounding = 5
        Me.btnAdvanced.TabIndex = 1
        Me.btnAdvanced.Text = "Advanced"
        Me.btnAdvanced.Values.ExtraText = ""
        Me.btnAdvanced.Values.Image = Nothing
        Me.btnAdvanced.Values.Text = "Advanced"
        '
        'btnOptions
        '
        Me.btnOptions.Checked = True
        Me.btnOptions.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnOptions.Location = New System.Drawing.Point(1, 0)
        Me.btnOptions.Name = "btnOptions"
        Me.btnOptions.Size = New System.Drawing.Size(86, 26)
        Me.btnOptions.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnOptions.StateCommon.Border.Rounding = 5
        Me.btnOptions.TabIndex = 0
        Me.btnOptions.Text = "Options"
        Me.btnOptions.Values.ExtraText = ""
        Me.btnOptions.Values.Image = Nothing
        Me.btnOptions.Values.Text = "Options"
        '
        'KryptonCheckSet1
        '
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnOptions)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnAdvanced)
        Me.KryptonCheckSet1.CheckedButton = Me.btnOptions
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.btnCancel)
        Me.KryptonPanel2.Controls.Add(Me.btnOK)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 331)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(456, 51)
        Me.KryptonPanel2.TabIndex = 5
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(354, 14)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Values.ExtraText = ""
        Me.btnCancel.Values.Image = Nothing
        Me.btnCancel.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnCancel.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnCancel.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnCancel.Values.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(258, 14)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 25)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "Save"
        Me.btnOK.Values.ExtraText = ""
        Me.btnOK.Values.Image = Nothing
        Me.btnOK.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnOK.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnOK.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnOK.Values.Text = "Save"
        '
        'pnlDefaultOptions
        '
        Me.pnlDefaultOptions.Controls.Add(Me.KryptonLabel4)
        Me.pnlDefaultOptions.Controls.Add(Me.cmbERAInningsPerGame)
        Me.pnlDefaultOptions.Controls.Add(Me.cmbInningsPerGame)
        Me.pnlDefaultOptions.Controls.Add(Me.KryptonLabel3)
        Me.pnlDefaultOptions.Controls.Add(Me.cmbBattingOrder)
        Me.pnlDefaultOptions.Controls.Add(Me.KryptonLabel2)
        Me.pnlDefaultOptions.Controls.Add(Me.cmbFieldingType)
        Me.pnlDefaultOptions.Controls.Add(Me.KryptonLabel1)
        Me.pnlDefaultOptions.Location = New System.Drawing.Point(11, 180)
        Me.pnlDefaultOptions.Name = "pnlDefaultOptions"
        Me.pnlDefaultOptions.Size = New System.Drawing.Size(42, 43)
        Me.pnlDefaultOptions.TabIndex = 6
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(6, 87)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(127, 17)
        Me.KryptonLabel4.TabIndex = 7
        Me.KryptonLabel4.Text = "ERA Innings Per Game:"
        Me.KryptonLabel4.Values.ExtraText = ""
        Me.KryptonLabel4.Values.Image = Nothing
        Me.KryptonLabel4.Values.Text = "ERA Innings Per Game:"
        '
        'cmbERAInningsPerGame
        '
        Me.cmbERAInningsPerGame.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbERAInningsPerGame.FormattingEnabled = True
        Me.cmbERAInningsPerGame.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cmbERAInningsPerGame.Location = New System.Drawing.Point(145, 87)
        Me.cmbERAInningsPerGame.Name = "cmbERAInningsPerGame"
        Me.cmbERAInningsPerGame.Size = New System.Drawing.Size(216, 21)
        Me.cmbERAInningsPerGame.TabIndex = 6
        '
        'cmbInningsPerGame
        '
        Me.cmbInningsPerGame.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInningsPerGame.FormattingEnabled = True
        Me.cmbInningsPerGame.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cmbInningsPerGame.Location = New System.Drawing.Point(145, 62)
        Me.cmbInningsPerGame.Name = "cmbInningsPerGame"
        Me.cmbInningsPerGame.Size = New System.Drawing.Size(216, 21)
        Me.cmbInningsPerGame.TabIndex = 5
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(6, 62)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(104, 17)
        Me.KryptonLabel3.TabIndex = 4
        Me.KryptonLabel3.Text = "Innings Per Game:"
        Me.KryptonLabel3.Values.ExtraText = ""
        Me.KryptonLabel3.Values.Image = Nothing
        Me.KryptonLabel3.Values.Text = "Innings Per Game:"
        '
        'cmbBattingOrder
        '
        Me.cmbBattingOrder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBattingOrder.FormattingEnabled = True
        Me.cmbBattingOrder.Items.AddRange(New Object() {"9 Players - Pitcher Bats", "9 Players - Designated Hitter", "10 Players - Extra Hitter", "All Players Bat"})
        Me.cmbBattingOrder.Location = New System.Drawing.Point(145, 37)
        Me.cmbBattingOrder.Name = "cmbBattingOrder"
        Me.cmbBattingOrder.Size = New System.Drawing.Size(216, 21)
        Me.cmbBattingOrder.TabIndex = 4
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(6, 37)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(77, 17)
        Me.KryptonLabel2.TabIndex = 3
        Me.KryptonLabel2.Text = "Batting Order"
        Me.KryptonLabel2.Values.ExtraText = ""
        Me.KryptonLabel2.Values.Image = Nothing
        Me.KryptonLabel2.Values.Text = "Batting Order"
        '
        'cmbFieldingType
        '
        Me.cmbFieldingType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFieldingType.FormattingEnabled = True
        Me.cmbFieldingType.Items.AddRange(New Object() {"9 Player Lineup", "10 Players - Short fielder", "10 Players - Left Center and Right Center "})
        Me.cmbFieldingType.Location = New System.Drawing.Point(145, 12)
        Me.cmbFieldingType.Name = "cmbFieldingType"
        Me.cmbFieldingType.Size = New System.Drawing.Size(216, 21)
        Me.cmbFieldingType.TabIndex = 3
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(6, 12)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(81, 17)
        Me.KryptonLabel1.TabIndex = 2
        Me.KryptonLabel1.Text = "Fielding Type:"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Fielding Type:"
        '
        'pnlAdvanced
        '
        Me.pnlAdvanced.Controls.Add(Me.KryptonLabel5)
        Me.pnlAdvanced.Controls.Add(Me.KryptonGroup2)
        Me.pnlAdvanced.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAdvanced.Location = New System.Drawing.Point(0, 0)
        Me.pnlAdvanced.Name = "pnlAdvanced"
        Me.pnlAdvanced.Size = New System.Drawing.Size(454, 303)
        Me.pnlAdvanced.TabIndex = 7
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonGroup1.Location = New System.Drawing.Point(0, 26)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.pnlDefaultOptions)
        Me.KryptonGroup1.Panel.Controls.Add(Me.pnlAdvanced)
        Me.KryptonGroup1.Size = New System.Drawing.Size(456, 305)
        Me.KryptonGroup1.StateCommon.Border.Draw = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.KryptonGroup1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup1.TabIndex = 8
        '
        'btnCollectLogs
        '
        Me.btnCollectLogs.Location = New System.Drawing.Point(273, 76)
        Me.btnCollectLogs.Name = "btnCollectLogs"
        Me.btnCollectLogs.Size = New System.Drawing.Size(142, 25)
        Me.btnCollectLogs.TabIndex = 0
        Me.btnCollectLogs.Text = "Collect Advanced Logs"
        Me.btnCollectLogs.Values.ExtraText = ""
        Me.btnCollectLogs.Values.Image = Nothing
        Me.btnCollectLogs.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnCollectLogs.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnCollectLogs.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnCollectLogs.Values.Text = "Collect Advanced Logs"
        '
        'KryptonGroup2
        '
        Me.KryptonGroup2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonForm
        Me.KryptonGroup2.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonGroup2.Location = New System.Drawing.Point(6, 5)
        Me.KryptonGroup2.Name = "KryptonGroup2"
        '
        'KryptonGroup2.Panel
        '
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonPanel3)
        Me.KryptonGroup2.Size = New System.Drawing.Size(437, 115)
        Me.KryptonGroup2.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup2.StateNormal.Border.GraphicsHint = ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.AntiAlias
        Me.KryptonGroup2.StateNormal.Border.Rounding = 5
        Me.KryptonGroup2.TabIndex = 1
        '
        'KryptonPanel3
        '
        Me.KryptonPanel3.Controls.Add(Me.chkIncludeDB)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel6)
        Me.KryptonPanel3.Controls.Add(Me.btnCollectLogs)
        Me.KryptonPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.Size = New System.Drawing.Size(431, 109)
        Me.KryptonPanel3.TabIndex = 0
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(15, 2)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(122, 17)
        Me.KryptonLabel5.TabIndex = 1
        Me.KryptonLabel5.Text = "Collect Advanced Logs"
        Me.KryptonLabel5.Values.ExtraText = ""
        Me.KryptonLabel5.Values.Image = Nothing
        Me.KryptonLabel5.Values.Text = "Collect Advanced Logs"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(3, 17)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(412, 30)
        Me.KryptonLabel6.TabIndex = 1
        Me.KryptonLabel6.Text = "If you are encountering errors while using Stat Manager, support personnel may " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ask you to gather the Advanced Log Data.  To" & _
            " do so, click the button below."
        Me.KryptonLabel6.Values.ExtraText = ""
        Me.KryptonLabel6.Values.Image = Nothing
        Me.KryptonLabel6.Values.Text = "If you are encountering errors while using Stat Manager, support personnel may " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ask you to gather the Advanced Log Data.  To" & _
            " do so, click the button below."
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "StatManager.log"
        Me.SaveFileDialog1.Filter = "Log Files|*.log|All files|*.*"
        '
        'chkIncludeDB
        '
        Me.chkIncludeDB.Checked = False
        Me.chkIncludeDB.CheckState = System.Windows.Forms.CheckState.Unchecked
        Me.chkIncludeDB.Location = New System.Drawing.Point(249, 53)
        Me.chkIncludeDB.Name = "chkIncludeDB"
        Me.chkIncludeDB.Size = New System.Drawing.Size(166, 17)
        Me.chkIncludeDB.TabIndex = 2
        Me.chkIncludeDB.Text = "Include current database file"
        Me.chkIncludeDB.Values.ExtraText = ""
        Me.chkIncludeDB.Values.Image = Nothing
        Me.chkIncludeDB.Values.Text = "Include current database file"
        '
        'frmOptions
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(456, 382)
        Me.Controls.Add(Me.KryptonGroup1)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.pnlTopPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = My.Resources.Resources.field
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        CType(Me.pnlTopPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTopPanel.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.pnlDefaultOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDefaultOptions.ResumeLayout(False)
        Me.pnlDefaultOptions.PerformLayout()
        CType(Me.pnlAdvanced, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAdvanced.ResumeLayout(False)
        Me.pnlAdvanced.PerformLayout()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.ResumeLayout(False)
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlTopPanel As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnOptions As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonCheckSet1 As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnCancel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnOK As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents pnlDefaultOptions As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents cmbInningsPerGame As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBattingOrder As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFieldingType As System.Windows.Forms.ComboBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cmbERAInningsPerGame As System.Windows.Forms.ComboBox
    Friend WithEvents btnAdvanced As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents pnlAdvanced As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents btnCollectLogs As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonGroup2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonPanel3 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents chkIncludeDB As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
End Class
