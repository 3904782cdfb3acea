' Each test drives the real forms through Form1's menu items, as a user does.
Public Class MenuTests

    ' Starts the program as its start does, hands its main form to use once it is up, and closes it
    ' if use left it open. A failure inside the message loop is thrown once the program has ended.
    Private Shared Sub RunProgram(ByVal use As Action(Of Form1))
        ' Tick runs inside Main's message loop, so a failure there is caught and kept here, then
        ' rethrown only after Main returns.
        Dim failure As Exception = Nothing
        ' This timer's Tick is dispatched by the message loop, so it first fires once Main has
        ' started that loop and shown the main form.
        Dim timer As New Timer
        AddHandler timer.Tick, Sub()
                                   ' It is stopped before use runs, so a further tick can't start
                                   ' use again while use is still pumping messages, for example in
                                   ' a dialog.
                                   timer.Stop()
                                   ' The main form is looked up by its name among the open forms.
                                   Dim main As Form1 = CType(Application.OpenForms("Form1"), Form1)
                                   Try
                                       use(main)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   ' Closing the main form ends the message loop, which lets Main
                                   ' return. The check skips this when use has already closed the
                                   ' form, as Exit does.
                                   If Not main.IsDisposed Then main.Close()
                               End Sub
        timer.Start()
        ' This blocks until the program's message loop ends.
        My.MyApplication.Main(New String() {})
        timer.Dispose()
        If failure IsNot Nothing Then Throw failure
    End Sub

    ' Clicks the button captioned answer in the next file dialog that opens.
    Private Shared Sub AnswerFileDialog(ByVal answer As String)
        Dim timer As New Timer
        AddHandler timer.Tick, Sub()
                                   ' The newest open form is taken to be the dialog. While Form1
                                   ' is still the newest, the dialog hasn't opened yet, so the
                                   ' handler waits for the next tick.
                                   Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                   If TypeOf dialog Is Form1 Then Return
                                   ' The timer is disposed once a dialog is found, so only one
                                   ' dialog gets answered.
                                   timer.Dispose()
                                   For Each c As Control In dialog.Controls
                                       ' Only a control whose caption matches exactly is clicked,
                                       ' and it is cast to Button.
                                       If c.Text = answer Then CType(c, Button).PerformClick()
                                   Next
                               End Sub
        ' The timer must be started before the menu click, because that click blocks in the modal
        ' dialog until the dialog is answered.
        timer.Start()
    End Sub

    Private Shared Function ShowMainForm() As Form1
        ' The default instance is used, so the test and the program reach the same form through
        ' My.MyProject.Forms.
        Dim main As Form1 = My.MyProject.Forms.Form1
        main.Show()
        ' Pending messages, such as Load, are processed before the form is handed back.
        Application.DoEvents()
        Return main
    End Function

    <Fact>
    Public Sub StartOpensTheMaximizedMainForm()
        ' Mono reads the window manager's state once the form is shown, so it is read during Load.
        Dim stateAtLoad As FormWindowState
        ' The handler is attached to the default instance, so it records the state only if the
        ' program starts that same instance.
        AddHandler My.MyProject.Forms.Form1.Load, Sub(sender, e) stateAtLoad = CType(sender, Form).WindowState
        RunProgram(Sub(main)
                       Assert.Same(main, My.MyProject.Application.ApplicationContext.MainForm)
                       Assert.Equal("aMultimedia", main.Text)
                       Assert.Same(main.MenuStrip1, main.MainMenuStrip)
                       Assert.Contains(main.AxWindowsMediaPlayer1, main.Controls.Cast(Of Control))
                   End Sub)
        Assert.Equal(FormWindowState.Maximized, stateAtLoad)
    End Sub

    <Fact>
    Public Sub OpenHandsTheConfirmedFileToThePlayerAndCancelChangesNothing()
        ' GetTempFileName creates an empty file, so the chosen name names a file that exists.
        Dim media As String = IO.Path.GetTempFileName()
        Using main As Form1 = ShowMainForm()
            main.OpenFileDialog1.FileName = media
            AnswerFileDialog("Open")
            main.OpenToolStripMenuItem.PerformClick()
            Assert.Equal(media, main.AxWindowsMediaPlayer1.URL)
            ' The player shows its URL as its text, so both are checked.
            Assert.Equal(media, main.AxWindowsMediaPlayer1.Text)

            ' A different existing name is set here, so if Cancel applied the name anyway, the URL
            ' would change.
            main.OpenFileDialog1.FileName = IO.Path.GetTempFileName()
            AnswerFileDialog("Cancel")
            main.OpenToolStripMenuItem.PerformClick()
            Assert.Equal(media, main.AxWindowsMediaPlayer1.URL)
        End Using
    End Sub

    <Fact>
    Public Sub FullScreenDropsTheBorderAndMaximizes()
        ' The form is never shown. The menu handler only changes the form's properties.
        Using main As New Form1
            main.FullScreenToolStripMenuItem.PerformClick()
            Assert.Equal(FormBorderStyle.None, main.FormBorderStyle)
            Assert.Equal(FormWindowState.Maximized, main.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgramAndSavesTheNote()
        ' A fresh GUID is used so that a note left by an earlier run can't make the test pass.
        Dim text As String = Guid.NewGuid().ToString()
        Dim closed As Boolean
        RunProgram(Sub(main)
                       main.ANoteToolStripMenuItem.PerformClick()
                       My.MyProject.Forms.aNote.TextBox1.Text = text
                       My.MyProject.Forms.aNote.Button1.PerformClick()
                       main.ExitToolStripMenuItem.PerformClick()
                       ' This is read inside use, before RunProgram closes the form, so it shows
                       ' that Exit alone disposed the form.
                       closed = main.IsDisposed
                   End Sub)
        Assert.True(closed)
        ' Reload rereads the stored settings, so the check sees what was saved and not just the
        ' value in memory.
        My.Settings.Reload()
        Assert.Equal(text, My.Settings.aNote)
    End Sub

    <Fact>
    Public Sub AClockShowsTheTimeInOneWindowUntilItIsClosed()
        Using main As Form1 = ShowMainForm()
            main.AClockToolStripMenuItem.PerformClick()
            Dim clock As aClock = My.MyProject.Forms.aClock
            ' The loop pumps messages for up to two seconds, until the label changes from its
            ' "Time" caption.
            Dim deadline As Date = Now.AddSeconds(2)
            While clock.Label1.Text = "Time" AndAlso Now < deadline
                Application.DoEvents()
            End While
            ' The parsed time must fall within the last five seconds.
            Assert.InRange(Date.Parse(clock.Label1.Text).TimeOfDay, Now.TimeOfDay.Add(TimeSpan.FromSeconds(-5)), Now.TimeOfDay)

            main.AClockToolStripMenuItem.PerformClick()
            ' A second click while the clock is open reuses the same window.
            Assert.Same(clock, My.MyProject.Forms.aClock)
            clock.Close()
            main.AClockToolStripMenuItem.PerformClick()
            ' Once the form is closed, the default instance is replaced, so the next click shows a
            ' new window.
            Assert.NotSame(clock, My.MyProject.Forms.aClock)
            Assert.True(My.MyProject.Forms.aClock.Visible)
            My.MyProject.Forms.aClock.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ANoteShowsTheSavedNoteWhenReopened()
        Using main As Form1 = ShowMainForm()
            main.ANoteToolStripMenuItem.PerformClick()
            My.MyProject.Forms.aNote.TextBox1.Text = "saved"
            My.MyProject.Forms.aNote.Button1.PerformClick()
            ' This edit is never saved, so reopening the note must show "saved".
            My.MyProject.Forms.aNote.TextBox1.Text = "not saved"
            My.MyProject.Forms.aNote.Close()
            main.ANoteToolStripMenuItem.PerformClick()
            Assert.Equal("saved", My.MyProject.Forms.aNote.TextBox1.Text)
            My.MyProject.Forms.aNote.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheNameVersionAndLogo()
        Using main As Form1 = ShowMainForm()
            main.AboutToolStripMenuItem.PerformClick()
            Dim about As About = My.MyProject.Forms.About
            Assert.True(about.Visible)
            Assert.Equal(My.MyProject.Application.Info.ProductName, about.Label1.Text)
            ' Contains is used because Label2 puts "Version " before the number.
            Assert.Contains(My.MyProject.Application.Info.Version.ToString(), about.Label2.Text)
            Assert.NotNull(about.PictureBox1.Image)
            about.Close()
        End Using
    End Sub
End Class
