''' <summary>
''' Form that stays visible until Button1 is clicked, which hides it; its load handler does nothing.
''' </summary>
Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Hiding leaves the form undisposed, so it can be shown again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This form is a splash screen
        Me.Hide()
    End Sub
End Class
