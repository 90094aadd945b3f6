''' <summary>
''' Splash form that, on loading, writes the running application's assembly version into its version
''' label.
''' </summary>
Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_version.Text = System.String.Format("{0}", My.Application.Info.Version.ToString)
    End Sub

End Class
