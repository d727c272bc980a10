''' <summary>
''' Alert window for a due reminder: on load it beeps and shows the note from MAIN.ReturnReminder,
''' and its links either postpone through MAIN.Delay5Min or reset MAIN and show it again.
''' </summary>
Public Class REMINDER

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        MAIN.Delay5Min()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The End statement stops the whole program at once, not just this form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    Private Sub REMINDER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no note, the box is hidden and the form shrinks to 170 pixels tall.
        If MAIN.ReturnReminder = "" Then
            Me.Height = 170
            TextBox1.Visible = False
        Else
            TextBox1.Text = MAIN.ReturnReminder
            Me.Height = 290
            TextBox1.Visible = True
        End If
        Beep()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        MAIN.ResetforanotherReminder()
        MAIN.Show()
        Me.Close()
    End Sub
End Class
