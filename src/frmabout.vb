''' <summary>
''' Button1 hides this dialog and closing it calls do_program_end, while the agree button records
''' acceptance.
''' </summary>
Public Class frmabout
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Hide()

    End Sub


    Private Sub cmd_agree_Click(sender As Object, e As EventArgs) Handles cmd_agree.Click
        cmd_agree.Enabled = False
        agree_to_terms = "T_"
        ' False overwrites the file, and the relative name resolves against the current working
        ' directory.
        My.Computer.FileSystem.WriteAllText("win0016t.DAT", agree_to_terms, False)

    End Sub

    Private Sub frmabout_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub frmabout_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Call do_program_end()


    End Sub
End Class
