''' <summary>
''' Checks NewerVersion by pointing update_url at a file URI of a temporary file holding chosen
''' text, which WebClient reads like a download. The helper deletes the file in Finally, even when
''' the read throws.
''' </summary>
Public Class UpdateTests

    ' Points update_url at a version file that holds the given text, then checks it.
    Private Shared Function NewerVersionFrom(ByVal text As String) As String
        Dim path = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, text)
        Quick_Remind_Me_.My.MySettings.Default("update_url") = New Uri(path).AbsoluteUri
        Try
            Return GetUpdate1.NewerVersion()
        Finally
            IO.File.Delete(path)
        End Try
    End Function

    Private ReadOnly Own As Version = GetType(MAIN).Assembly.GetName().Version

    <Fact>
    Public Sub NewerVersionIsNamed()
        ' Minor plus one outranks the own version whatever its build; the trailing line feed
        ' checks the Trim.
        Dim newer = New Version(Own.Major, Own.Minor + 1).ToString()
        Assert.Equal(newer, NewerVersionFrom(newer & vbLf))
    End Sub

    <Fact>
    Public Sub OwnVersionIsTheNewest()
        Assert.Equal("", NewerVersionFrom(Own.ToString()))
    End Sub

    <Fact>
    Public Sub UnreachableServerOrNoVersionNumberFails()
        Assert.ThrowsAny(Of Exception)(Function() NewerVersionFrom("not a version"))
        ' A file that does not exist makes the download itself throw.
        Quick_Remind_Me_.My.MySettings.Default("update_url") = New Uri(IO.Path.Combine(IO.Path.GetTempPath(), "missing-version.txt")).AbsoluteUri
        Assert.ThrowsAny(Of Exception)(Function() GetUpdate1.NewerVersion())
    End Sub
End Class
