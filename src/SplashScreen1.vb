''' <summary>
''' An empty splash screen form whose Load handler does nothing.
''' </summary>
Public NotInheritable Class SplashScreen1
    Private Sub SplashScreen1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class
