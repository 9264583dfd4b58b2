Imports System.Threading

Partial Public NotInheritable Class frmSplashScreen

    Private Sub frmSplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Application.Info.Title <> "" Then
        End If
        Me.Version.Text = "Version " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
        Me.Copyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub ApplicationTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmSplashScreen_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' 4500 milliseconds, so the splash stays up about 4.5 seconds after it first appears.
        Thread.Sleep(4500)
        BackgroundWorker1.ReportProgress(100)
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Me.Close()
    End Sub

    Private Sub ApplicationTitle_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
