''' <summary>
''' Shows the latest version number, formatted into a message template, and the change notes from
''' AppHelpers when the form loads. Download starts a process on the address in AppConstants, then
''' closes and disposes the form; if that fails, a critical message box shows the error text and the
''' form stays open.
''' </summary>
Public Class Frm_WhatsNew

    Private Sub Btn_Close_Click(sender As Object, e As EventArgs) Handles Btn_Close.Click
        Close()
        Dispose()
    End Sub

    Private Sub Frm_WhatsNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Lbl_NewVersion.Text = String.Format(MessageText.Lbl_NewVersion, AppHelpers.LatestVersion)
        Me.Txt_WhatsNew.Text = AppHelpers.WhatsNewText
    End Sub

    Private Sub Btn_DownloadNew_Click(sender As Object, e As EventArgs) Handles Btn_DownloadNew.Click
        Try
            Dim ps As New Process
            ps.StartInfo.FileName = AppConstants._downloadUrl
            ps.Start()
            Close()
            Dispose()
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Frm_WhatsNew_Disposed(sender As Object, e As System.EventArgs) Handles MyBase.Disposed

    End Sub
End Class
