''' <summary>
''' Checks a typed license key when Unlock is pressed. Dashes are stripped and the digits become a
''' number. A passing number is stored in mAppSettings and saved before the form closes. A failing
''' one brings a delay and an error, and the form stays open for another try.
''' </summary>
Public Class frmLicense

    Private Sub btnUnlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnlock.Click
        'Validate the license key.
        Dim mLicense As ULong
        Dim lic As String = txtLicense.Text
        lic = lic.Replace("-", "")

        ' Empty, non-numeric or over-16-character input becomes 0. The 16-character cap keeps the
        ' conversion within Long range.
        If String.IsNullOrEmpty(lic) OrElse lic.Length > 16 OrElse Not IsNumeric(lic) Then
            mLicense = 0
        Else
            mLicense = CType(lic, Long)
        End If

        Const mLicenseKey As String = "801183672215322752"
        If CType(mLicenseKey Xor mLicense, Long) Mod 45043 = 0 Then
            'License key is valid!
            mAppSettings.LicenseNumber = mLicense
            mAppSettings.SaveSettings()
            MsgBox("Thank you for purchasing Stat Manager!  All feature-limitaitons have been removed.", MsgBoxStyle.Exclamation)
            Me.Close()
        Else
            ' Waits 1 to 5 seconds before the error: Millisecond Mod 5 gives 0 to 4, plus one,
            ' times 1000 ms.
            System.Threading.Thread.Sleep((Now.Millisecond Mod 5 + 1) * 1000)
            MsgBox("Invalid License Key!  Please check the key and try again.", MsgBoxStyle.Critical)
            txtLicense.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub frmLicense_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
