Imports ComponentFactory.Krypton.Toolkit
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHitPlacementView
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHitPlacementView))
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.HitPlacementControl1 = New StatManager.HitPlacementControl
        Me.Filter1 = New StatManager.Filter
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.HitPlacementControl1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 166)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(531, 368)
        Me.KryptonPanel1.TabIndex = 2
        '
        'HitPlacementControl1
        '
        Me.HitPlacementControl1.BackColor = System.Drawing.Color.Transparent
        Me.HitPlacementControl1.BackgroundImage = CType(resources.GetObject("HitPlacementControl1.BackgroundImage"), System.Drawing.Image)
        Me.HitPlacementControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HitPlacementControl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HitPlacementControl1.DisplayType = StatManager.HitPlacementControl.HitPlacementDisplayType.ViewOnlyLines
        Me.HitPlacementControl1.Location = New System.Drawing.Point(12, 3)
        Me.HitPlacementControl1.Name = "HitPlacementControl1"
        Me.HitPlacementControl1.Size = New System.Drawing.Size(366, 366)
        Me.HitPlacementControl1.TabIndex = 0
        '
        'Filter1
        '
        Me.Filter1.DBConn = Nothing
        Me.Filter1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Filter1.Location = New System.Drawing.Point(0, 0)
        Me.Filter1.Name = "Filter1"
        Me.Filter1.ShowDate = True
        Me.Filter1.ShowGame = True
        Me.Filter1.ShowGroupBy = False
        Me.Filter1.ShowLocation = True
        Me.Filter1.ShowOpponent = True
        Me.Filter1.ShowPlayer = True
        Me.Filter1.ShowRefreshButton = True
        Me.Filter1.ShowSeason = True
        Me.Filter1.ShowSortBy = False
        Me.Filter1.Size = New System.Drawing.Size(531, 166)
        Me.Filter1.SortyByType = StatManager.Filter.SortType.SortByHitting
        Me.Filter1.StatViewFilter = Nothing
        Me.Filter1.TabIndex = 1
        '
        'frmHitPlacementView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(531, 534)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.Filter1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmHitPlacementView"
        Me.Text = "Scatter Chart View"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HitPlacementControl1 As StatManager.HitPlacementControl
    Friend WithEvents Filter1 As StatManager.Filter
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
End Class
