''' <summary>
''' Keeps a single text note in application settings, loading it into the box and saving it back on
''' click.
''' </summary>
Public Class aNote

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.aNote = TextBox1.Text
    End Sub

    Private Sub aNote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.aNote
    End Sub
End Class
