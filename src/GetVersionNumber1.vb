''' <summary>
''' Shows the running application's version in Label1 when the control loads.
''' </summary>
Public Class GetVersionNumber1

    Private Sub GetVersionNumber1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Version " & My.Application.Info.Version.ToString
    End Sub
End Class
