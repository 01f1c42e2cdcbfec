''' <summary>
''' Splash form that shows the running application's assembly version when it loads.
''' </summary>
Public NotInheritable Class SDF_Splash

    Private Sub SDF_Splash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VersionLabel.Text = My.Application.Info.Version.ToString
    End Sub

End Class
