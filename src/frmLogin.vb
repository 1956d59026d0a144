''' <summary>
''' Password dialog. OK copies the typed text into password_, and Button1 discards it. Both empty
''' the box and hide the form so it can be shown again, while closing the form calls do_program_end.
''' </summary>
Public Class frmLogin
    Private Sub frmLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cmdok_Click(sender As Object, e As EventArgs) Handles cmdok.Click
        password_ = txtpassword.Text
        txtpassword.Text = ""
        Hide()

    End Sub

    Private Sub frmLogin_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Call do_program_end()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        txtpassword.Text = ""
        Hide()

    End Sub

    Private Sub Button_show_Click(sender As Object, e As EventArgs) Handles Button_show.Click
        ' Flips masking so the user can check what they typed.
        If txtpassword.UseSystemPasswordChar Then
            txtpassword.UseSystemPasswordChar = False
        Else
            txtpassword.UseSystemPasswordChar = True
        End If

    End Sub

End Class
