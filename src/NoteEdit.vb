''' <summary>
''' Dialog for writing a note: confirming hands the typed text to MAIN.SetNoteInReminder, cancelling
''' discards it, and both clear the box and close.
''' </summary>
Public Class NoteEdit

    Private Sub NoteEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MAIN.SetNoteInReminder(TextBox1.Text)
        TextBox1.Clear()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Clear()
        Me.Close()
    End Sub
End Class
