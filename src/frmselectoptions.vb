''' <summary>
''' Options dialog where the root check box sets the shared root_option flag to "T_" or "F_", and
''' Button1 applies it when the form is dismissed.
''' </summary>
Public Class frmselectoptions
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' When root is chosen, the check box is locked and Form1's file dialog starts at C:\.
        If root_option = "T_" Then
            CheckBox_root.Enabled = False
            Form1.OpenFileDialog1.InitialDirectory = "C:\"
        End If
        Hide()

    End Sub

    Private Sub frmselectoptions_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmselectoptions_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Call do_program_end()

    End Sub

    Private Sub CheckBox_root_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_root.CheckedChanged
        If CheckBox_root.Checked = True Then
            root_option = "T_"
        Else
            root_option = "F_"
        End If

    End Sub
End Class
