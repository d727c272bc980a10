''' <summary>
''' Splash screen that closes when the user clicks on the form's own surface.
''' </summary>
Public Class SPLASH

    Private Sub SPLASH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.Close()
    End Sub

    Private Sub SPLASH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
