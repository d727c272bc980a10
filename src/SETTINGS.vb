''' <summary>
''' Settings window that copies MAIN's icon when it loads and closes when its button is clicked.
''' </summary>
Public Class SETTINGS

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub SETTINGS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = MAIN.Icon
    End Sub
End Class
