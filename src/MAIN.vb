''' <summary>
''' Main form that arms one timer for a reminder and keeps the note shown with it. Button1 and
''' Delay5Min start Timer1 through StartTimer, the tick stops it and opens REMINDER, and
''' ResetforanotherReminder clears timer and note for the next round.
''' </summary>
Public Class MAIN

    Private Note As String = ""

    Private Sub MAIN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A quiet check: only a newer version brings up a message, and failures pass silently.
        If My.Settings.auto_update Then GetUpdate1.CheckForUpdates(True)
    End Sub

    Public Sub SetNoteInReminder(ByVal text As String)
        Note = text
    End Sub

    Public Function ReturnReminder() As String
        Return Note
    End Function

    Public Sub Delay5Min()
        StartTimer(5)
    End Sub

    ''' <summary>
    ''' Clears the note and any pending reminder, so the next one starts fresh.
    ''' </summary>
    Public Sub ResetforanotherReminder()
        Timer1.Stop()
        Note = ""
    End Sub

    Private Sub StartTimer(ByVal minutes As Integer)
        ' Minutes to milliseconds: 2 gives 120000, 5 gives 300000.
        Timer1.Interval = minutes * 60000
        Timer1.Start()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        StartTimer(NumericUpDown1.Value)
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        NoteEdit.ShowDialog(Me)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        SETTINGS.ShowDialog(Me)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopped first so each arming shows REMINDER once.
        Timer1.Stop()
        REMINDER.Show()
    End Sub
End Class
