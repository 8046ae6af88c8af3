Public Class help
    Dim directory As String
    Dim helptext As String

    Private Sub help_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' The file is read from the program's own folder, whatever the working directory is.
        directory = My.Application.Info.DirectoryPath & "\helpfile.txt"
        helptext = My.Computer.FileSystem.ReadAllText(directory)
        helpoutput.Text = helptext
    End Sub

    Private Sub cmd_close_Click(sender As System.Object, e As System.EventArgs) Handles cmd_close.Click
        Me.Close()
    End Sub
End Class
