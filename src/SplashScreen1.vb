''' <summary>
''' Non-inheritable splash form whose Load handler has an empty body, so loading it runs no setup of
''' its own.
''' </summary>
Public NotInheritable Class SplashScreen1


    Private Sub SplashScreen1_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

    End Sub
End Class
