''' <summary>
''' Shows the running assembly's version when the form loads, and closes the form when its close
''' button is clicked.
''' </summary>
Public Class frm_about

    Private Sub frm_about_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        lbl_version.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub cmd_close_Click(sender As System.Object, e As System.EventArgs) Handles cmd_close.Click
        Me.Close()
    End Sub
End Class
