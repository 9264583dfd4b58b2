''' <summary>
''' Handles the buttons of a reminder window: Continue closes it, Buy Now opens the purchase website
''' in the default browser and shows an error message if that launch fails, and Enter License runs
''' the license dialog.
''' </summary>
Public Class frmNagScreen

    Private Sub frmNagScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click

        Me.Close()

    End Sub

    Private Sub btnBuyNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuyNow.Click
        Try
            System.Diagnostics.Process.Start("http://www.vendor-site.example")
        Catch ex As Exception
            MsgBox("An error has occured attempting to launch the Stat Manager website.  To purchase this software, please go to http://www.vendor-site.example", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnEnterLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnterLicense.Click
        Dim frmLicenseDialog As New frmLicense
        frmLicenseDialog.ShowDialog()
        ' ShowDialog blocks until the license dialog closes, so the setting is read afterwards;
        ' only a value above zero closes this window, otherwise it stays open for another choice.
        If mAppSettings.LicenseNumber > 0 Then Me.Close()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
