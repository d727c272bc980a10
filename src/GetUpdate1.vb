Public Class GetUpdate1

    Private Sub GetUpdate1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBox1.Checked = My.Settings.auto_update
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        My.Settings.auto_update = CheckBox1.Checked
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CheckForUpdates(False)
    End Sub

    ''' <summary>
    ''' Reads the newest version number from update_url and returns it when it is newer than this
    ''' version, else "". Throws when the server can't be reached or the text is no version number.
    ''' </summary>
    Public Shared Function NewerVersion() As String
        Using client As New System.Net.WebClient
            Dim latest As New Version(client.DownloadString(My.Settings.update_url).Trim())
            If latest > My.Application.Info.Version Then Return latest.ToString
        End Using
        Return ""
    End Function

    ''' <summary>
    ''' Tells the user what the check found; a quiet check speaks only of a newer version.
    ''' </summary>
    Public Shared Sub CheckForUpdates(ByVal quiet As Boolean)
        Const title As String = "Check for updates"
        Try
            Dim newer As String = NewerVersion()
            If newer <> "" Then
                MsgBox("A newer version is available: " & newer, MsgBoxStyle.Information, title)
            ElseIf Not quiet Then
                MsgBox("This is the newest version.", MsgBoxStyle.Information, title)
            End If
        Catch ex As Exception
            If Not quiet Then MsgBox("The check for updates failed: " & ex.Message, MsgBoxStyle.Exclamation, title)
        End Try
    End Sub
End Class
