''' <summary>
''' The viewer hides on its button; closing it saves settings and ends the whole program.
''' </summary>
Public Class frmviewfile
    Private Sub command1_Click(sender As Object, e As EventArgs) Handles command1.Click
        ' Hiding rather than closing keeps the Closed handler, and so the program's end, from
        ' running.
        Hide()

    End Sub

    Private Sub frmviewfile_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        Call do_program_end()

    End Sub
End Class
