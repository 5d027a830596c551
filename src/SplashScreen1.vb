''' <summary>
''' Splash form with empty handlers; Start.Main drives its display and progress.
''' </summary>
Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load()

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub
End Class
