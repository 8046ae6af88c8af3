Public Class help
    Dim directory As String
    Dim helptext As String

    Private Sub Form1_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' The path is relative to the current working directory. If the file is missing,
        ' ReadAllText throws.
        directory = My.Computer.FileSystem.CurrentDirectory & "\helpfile.txt"
        helptext = My.Computer.FileSystem.ReadAllText(directory)
        helpoutput.Text = helptext
    End Sub

    Private Sub cmd_close_Click(sender As System.Object, e As System.EventArgs) Handles cmd_close.Click
        Me.Close()
    End Sub
End Class
