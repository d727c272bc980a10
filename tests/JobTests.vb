<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests drive the forms through their default instances and shared settings, which is why test
''' parallelization is switched off for the assembly.
''' </summary>
Public Class JobTests

    ' The program's default instances, made anew for each test, with no update check at start.
    Private Shared Function Fresh() As Quick_Remind_Me_.My.MyProject.MyForms
        ' Assigning Nothing to a default form disposes it, so the next access builds a new one
        ' with its Load run again.
        Dim F = Quick_Remind_Me_.My.MyProject.Forms
        F.MAIN = Nothing
        F.REMINDER = Nothing
        F.NoteEdit = Nothing
        F.SETTINGS = Nothing
        ' Turned off before MAIN is first shown, so MAIN_Load makes no update check.
        Quick_Remind_Me_.My.MySettings.Default.auto_update = False
        Return F
    End Function

    ' Raises a control's own event, as a click on a link or the timer's tick would.
    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        ' OnTick and OnLinkClicked are protected, hence the NonPublic binding flag; invoking them
        ' calls the form's handlers at once.
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    Private Shared Sub ClickLink(ByVal link As LinkLabel)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    <Fact>
    Public Sub SetReminderShowsItsNoteWhenTimeIsUp()
        Dim F = Fresh()
        F.MAIN.Show()
        F.NoteEdit.Show()
        F.NoteEdit.TextBox1.Text = "Call Bob"
        F.NoteEdit.Button1.PerformClick()
        ' Two minutes becomes a 120000 ms interval.
        F.MAIN.NumericUpDown1.Value = 2
        F.MAIN.Button1.PerformClick()
        Assert.False(F.MAIN.Visible)
        Assert.Equal(120000, F.MAIN.Timer1.Interval)
        ' The tick is raised directly so the test need not wait out the interval.
        Raise(F.MAIN.Timer1, "OnTick", EventArgs.Empty)
        Assert.False(F.MAIN.Timer1.Enabled)
        Assert.True(F.REMINDER.Visible)
        Assert.Equal("Call Bob", F.REMINDER.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub NoteEditCancelKeepsTheNoteAndClearsTheBox()
        Dim F = Fresh()
        F.MAIN.SetNoteInReminder("first")
        Dim N = F.NoteEdit
        N.Show()
        N.TextBox1.Text = "second"
        ' Button2 cancels: the stored note stays and the box is emptied.
        N.Button2.PerformClick()
        Assert.Equal("first", F.MAIN.ReturnReminder())
        Assert.Equal("", N.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub ReminderWithoutNoteHidesTheTextBox()
        Dim F = Fresh()
        F.REMINDER.Show()
        Assert.False(F.REMINDER.TextBox1.Visible)
        Assert.Equal(170, F.REMINDER.Height)
        ' Closing the shown form disposes it, so the next Show makes a new REMINDER that reads the
        ' note set below.
        F.REMINDER.Close()
        F.MAIN.SetNoteInReminder("Call Bob")
        F.REMINDER.Show()
        Assert.True(F.REMINDER.TextBox1.Visible)
        Assert.Equal(290, F.REMINDER.Height)
    End Sub

    <Fact>
    Public Sub SnoozeShowsTheReminderAgainFiveMinutesLater()
        Dim F = Fresh()
        F.MAIN.SetNoteInReminder("Call Bob")
        Dim R = F.REMINDER
        R.Show()
        ' LinkLabel1 snoozes; 5 minutes gives 300000 ms.
        ClickLink(R.LinkLabel1)
        Assert.False(R.Visible)
        Assert.True(F.MAIN.Timer1.Enabled)
        Assert.Equal(300000, F.MAIN.Timer1.Interval)
        Raise(F.MAIN.Timer1, "OnTick", EventArgs.Empty)
        Assert.True(F.REMINDER.Visible)
        Assert.Equal("Call Bob", F.REMINDER.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SetAnotherReminderShowsMainWithTheNoteCleared()
        Dim F = Fresh()
        F.MAIN.Show()
        F.MAIN.SetNoteInReminder("Call Bob")
        F.MAIN.Button1.PerformClick()
        Raise(F.MAIN.Timer1, "OnTick", EventArgs.Empty)
        Dim R = F.REMINDER
        ' LinkLabel2 hides the reminder, shows MAIN again and clears the note.
        ClickLink(R.LinkLabel2)
        Assert.False(R.Visible)
        Assert.True(F.MAIN.Visible)
        Assert.Equal("", F.MAIN.ReturnReminder())
    End Sub

    <Fact>
    Public Sub SettingsCheckBoxShowsAndChangesAutoUpdate()
        Dim F = Fresh()
        ' Set before Show since the load copies the setting into the check box.
        Quick_Remind_Me_.My.MySettings.Default.auto_update = True
        F.SETTINGS.Show()
        Assert.True(F.SETTINGS.GetUpdate11.CheckBox1.Checked)
        ' The CheckedChanged handler writes the new state straight back to the setting.
        F.SETTINGS.GetUpdate11.CheckBox1.Checked = False
        Assert.False(Quick_Remind_Me_.My.MySettings.Default.auto_update)
    End Sub

    <Fact>
    Public Sub SplashShowsTheVersionNumber()
        Dim F = Fresh()
        F.SPLASH.Show()
        ' The label text must match MAIN's assembly version.
        Assert.Equal("Version " & GetType(MAIN).Assembly.GetName().Version.ToString(), F.SPLASH.GetVersionNumber11.Label1.Text)
    End Sub
End Class
