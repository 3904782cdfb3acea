''' <summary>
''' Main window that plays media in an embedded Windows Media Player control and serves as the menu
''' hub. Opening a file goes from the menu to the file dialog, and only the dialog's FileOk event
''' hands the chosen path to the player. Other menu items show the clock, note and about forms, or
''' switch the window to borderless full screen.
''' </summary>
Public Class Form1

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AClockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AClockToolStripMenuItem.Click
        ' Shows the default instance of the clock form, so repeated clicks reuse one window rather
        ' than creating another.
        aClock.Show()
    End Sub

    Private Sub FullScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullScreenToolStripMenuItem.Click
        ' With no border the maximized form has no title bar, and the menu stays above the player.
        ' A form already maximized is restored first, so that maximizing again fills the whole screen.
        Me.WindowState = FormWindowState.Normal
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' The dialog's result is ignored here because the FileOk handler below does the loading,
        ' and it runs only when a file is confirmed.
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' Setting URL makes the player load the selected file; cancelling the dialog never reaches
        ' this line.
        AxWindowsMediaPlayer1.URL = OpenFileDialog1.FileName
    End Sub

    Private Sub ANoteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ANoteToolStripMenuItem.Click
        aNote.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts maximized but keeps the border and title bar, unlike the full screen command.
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
