''' <summary>
''' Shows an options dialog. When a database connection exists, it loads team settings into combo
''' boxes and writes them back on OK. Without a connection, it hides the Options panel and leaves
''' only the Advanced panel, which can export a diagnostic log. The mTeamInfo field is created in
''' Load and reused by btnOK_Click. Both methods check DBConnection the same way, so OK only touches
''' mTeamInfo when Load has created it. ShowDataGridPanel switches between the two panels for the
''' load code and both top buttons.
''' </summary>
Public Class frmOptions
    ''' <summary>
    ''' Set only in the Load handler when a connection exists, and stays Nothing otherwise.
    ''' </summary>
    Private mTeamInfo As TeamInfo

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If DBConnection IsNot Nothing Then  'If DB not connected, then we can not show the options
            Me.ShowDataGridPanel(Me.btnOptions)  'default panel shown

            mTeamInfo = New TeamInfo(DBConnection)

            ' Stored options are 1-based and combo indexes are 0-based, so a FieldOptions value of
            ' 1 selects the first entry; btnOK_Click adds the 1 back when saving.
            Me.cmbFieldingType.SelectedIndex = mTeamInfo.FieldOptions - 1
            Me.cmbBattingOrder.SelectedIndex = mTeamInfo.BatOptions - 1
            ' Set through Text rather than SelectedIndex, so a stored innings count shows even if
            ' it is not one of the list entries.
            Me.cmbInningsPerGame.Text = mTeamInfo.Innings
            Me.cmbERAInningsPerGame.Text = mTeamInfo.ERAInnings
        Else
            ' With no database there is nothing to attach to the log, so the checkbox is forced
            ' off and locked.
            Me.chkIncludeDB.Checked = False
            Me.chkIncludeDB.Enabled = False
            ' Removing the Options button leaves Advanced as the only panel the user can reach.
            Me.pnlTopPanel.Controls.Remove(btnOptions)
            Me.ShowDataGridPanel(Me.btnAdvanced)  'default panel shown
        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'Save the specified options, turn off the 
        'options window, if necessary.
        If DBConnection IsNot Nothing Then  'if no DB, do not save the options
            mTeamInfo.FieldOptions = Me.cmbFieldingType.SelectedIndex + 1
            mTeamInfo.BatOptions = Me.cmbBattingOrder.SelectedIndex + 1
            ' CInt raises an exception if the combo text is not numeric, for example when it is
            ' empty, and nothing here catches it.
            mTeamInfo.Innings = CInt(Me.cmbInningsPerGame.Text)
            mTeamInfo.ERAInnings = CInt(Me.cmbERAInningsPerGame.Text)

            ' The values are written before getTeamVariables runs, so that call sees the saved
            ' settings.
            mTeamInfo.Update()

            getTeamVariables()
        End If

        'We are Done!
        Me.Close()
    End Sub

    Private Sub KryptonPanel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KryptonPanel2.Paint

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the chosen panel docked to fill the form and brought to the front, and hides the other
    ''' one. Any other button leaves both panels unchanged.
    ''' </summary>
    Private Sub ShowDataGridPanel(ByVal btn As ComponentFactory.Krypton.Toolkit.KryptonCheckButton)
        'Note: We will do toggling this way, as explictly setting each button visible or invisible will not work
        If btn Is Me.btnOptions Then
            Me.pnlDefaultOptions.Dock = DockStyle.Fill
            Me.pnlDefaultOptions.Visible = True
            Me.pnlDefaultOptions.BringToFront()
            Me.pnlAdvanced.Visible = False
        ElseIf btn Is Me.btnAdvanced Then
            Me.pnlAdvanced.Dock = DockStyle.Fill
            Me.pnlAdvanced.Visible = True
            Me.pnlAdvanced.BringToFront()
            Me.pnlDefaultOptions.Visible = False

        End If

    End Sub

    Private Sub btnOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptions.Click
        Me.ShowDataGridPanel(Me.btnOptions)
    End Sub

    Private Sub btnAdvanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdvanced.Click
        Me.ShowDataGridPanel(Me.btnAdvanced)
    End Sub

    Private Sub btnCollectLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCollectLogs.Click
        'Set the default filename
        SaveFileDialog1.FileName = "StatManager.log"
        SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop

        'Show the dialog, which returns either OK or Cancel
        Dim clickResult As DialogResult = SaveFileDialog1.ShowDialog

        If clickResult = Windows.Forms.DialogResult.OK Then
            ' Stops an empty file name from reaching CreateLog.
            If SaveFileDialog1.FileName <> "" Then
                Try
                    Dim logCol As LogCollector = New LogCollector
                    logCol.IncludeSystemInfo = True
                    ' Follows the checkbox, which the Load handler turns off and disables when
                    ' there is no connection.
                    logCol.IncludeCurrentDB = Me.chkIncludeDB.Checked
                    ' Each candidate log is added only if it exists, so the collector gets zero,
                    ' one or two files and missing logs are skipped silently.
                    If IO.File.Exists(COMMON_APP_PATH & "\" & LOG_FILE_NAME) Then
                        logCol.FilesToProcess.Add(COMMON_APP_PATH & "\" & LOG_FILE_NAME)
                    End If

                    If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\install.log") Then
                        logCol.FilesToProcess.Add(My.Application.Info.DirectoryPath & "\install.log")
                    End If

                    logCol.CreateLog(SaveFileDialog1.FileName)

                    MessageBox.Show("The Advanced Log Data file has been saved.  Please e-mail this file to support@softwarehelp.example.  " & _
                                    "Stat Manager support personnel will analyze the log file and respond to you as soon as possible.  Thank you for helping improve Stat Manager by reporting software bugs!", "Log Created!", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Catch ex As Exception
                    ' Any exception from building or writing the log ends up here, and the user
                    ' sees only this generic message without the exception details.
                    MessageBox.Show("An error occured while attempting to save the advanced log data.  Please contact Stat Manager Support for additional help.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If
    End Sub

    Private Sub btnReInstallReporting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The installer must sit in the application folder; if it is missing, only the error
        ' message is shown.
        If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\ReportViewer.exe") Then
            Dim result As DialogResult = MessageBox.Show("Stat Manager will have to close in order to re-install the Microsoft Reporting Framework in a new window.  Would you like to continue?", "Close Stat Manager?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If result = Windows.Forms.DialogResult.Yes Then
                'The user clicked Yes
                Process.Start(My.Application.Info.DirectoryPath & "\ReportViewer.exe")  'Run the re-installer file
                Application.Exit() 'Exit Stat Manager so the file can be overwritten
            End If
        Else
            MessageBox.Show("Stat Manager could not find the Reporting Framework installation!  Please contact support", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If


    End Sub
End Class
