''' <summary>
''' Registration: shows this machine's key, takes the licence text, writes it to the licence file
''' that LicenseManager.CheckLicense reads, checks it again and says whether the program is now
''' licensed.
''' </summary>
Public Class Frm_Register

    Private Sub Frm_Register_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Txt_MachineKey.Text = AppConstants._machineKey
    End Sub

    Private Sub Btn_Register_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Register.Click
        Try
            IO.File.WriteAllText(LicenseManager._licenseFilePath, Txt_License.Text)
            LicenseManager.RefreshLicense()
            If LicenseManager._isLicensed Then
                MsgBox("The program is now licensed.", MsgBoxStyle.Information)
                Me.Close()
            Else
                MsgBox("The licence is not valid for this machine. The program is still unlicensed.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Close.Click
        Me.Close()
    End Sub

    ' Each opening starts afresh: Load fills the boxes again on the next ShowDialog.
    Private Sub Frm_Register_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

End Class
