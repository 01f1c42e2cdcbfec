Public NotInheritable Class SDF_Splash

    Private Sub _ViewVersion(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shows all four assembly version parts, for example 1.2.0.0.
        Label1.Text = My.Application.Info.Version.ToString
    End Sub

End Class
