''' <summary>
''' Main form of a tool that encodes and decodes a chosen text file in place with a password. On
''' load it restores three settings from DAT files: terms agreement, root-folder option and last
''' selected path. The Encode and Decode buttons both check three shared fields first:
''' agree_to_terms, selected_path and password_. They then pass the file's text and the password
''' through Simple3Des and write the result back. The read-only attribute acts as the "encoded"
''' marker: encoding sets it, and a successful decode leaves it cleared. Menu items open the about,
''' readme, login and select-options forms.
''' </summary>
Public Class Form1

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs)

    End Sub
    Private Sub Combo1_SelectedIndexChanged(sender As Object, e As EventArgs)
        Label1.Text = ""
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These defaults are replaced by the DAT file contents read below.
        selected_path = ""
        password_ = Nothing 'until a password is submitted
        agree_to_terms = "F_"
        root_option = "F_"
        txtbox_path.Text = ""
        ' Each DAT flag file has its line breaks stripped, so a value followed by a newline still
        ' matches "T_" exactly.
        agree_to_terms = My.Computer.FileSystem.ReadAllText("win0016t.DAT")
        agree_to_terms = agree_to_terms.Replace(vbCr, "").Replace(vbLf, "")
        ' "T_" means the terms were already accepted, so the agree button on the about form is
        ' disabled.
        If agree_to_terms = "T_" Then
            frmabout.cmd_agree.Enabled = False
        End If

        root_option = My.Computer.FileSystem.ReadAllText("win0016k.DAT")
        root_option = root_option.Replace(vbCr, "").Replace(vbLf, "")
        ' With the root option on, the file dialog opens at C:\ and the root checkbox on the
        ' options form is disabled.
        If root_option = "T_" Then
            OpenFileDialog1.InitialDirectory = "C:\"
            frmselectoptions.CheckBox_root.Enabled = False
        End If
        selected_path = My.Computer.FileSystem.ReadAllText("win0016f.DAT")
        selected_path = selected_path.Replace(vbCr, "").Replace(vbLf, "")
        txtbox_path.Text = selected_path 'returns selected path
        ' The stored text "NO FILE SELECTED" leaves the buttons disabled; any other text is
        ' treated as a saved path and enables view, encode and decode.
        If selected_path <> "NO FILE SELECTED" Then
            checksavefile.Checked = True
            cmdview.Enabled = True
            cmdd.Enabled = True
            cmde.Enabled = True
        End If

    End Sub

    Private Sub checksavefile_CheckedChanged(sender As Object, e As EventArgs) Handles checksavefile.CheckedChanged
        ' Ticking the box while no path is shown reverts the tick and shows an error.
        If checksavefile.Checked = True Then
            If txtbox_path.Text = "" Then
                MsgBox("YOU MUST FIRST SELECT A FILE", vbOKOnly, "ERROR")
                checksavefile.Checked = False
            End If

        End If
    End Sub

    Private Sub cmde_Click(sender As Object, e As EventArgs) Handles cmde.Click
        Label1.Text = ""
        ' The guards run in order (terms, file, password), and the first failing one stops the
        ' click. Only the exact value "F_" blocks.
        If agree_to_terms = "F_" Then
            MsgBox("Please agree to terms of use - Help\About menu")
            Exit Sub
        End If
        If selected_path = "" Then
            MsgBox("Please select a file", vbOKOnly, "ERROR")
            Exit Sub
        End If
        If password_ Is Nothing Then
            MsgBox("Please submit a password - Password\Submit Password menu", vbOKOnly, "ERROR")
            Exit Sub
        End If
        Dim answer As Integer
        ' A read-only file is taken as already encoded. After a Yes, it is made writable so
        ' WriteAllText below can overwrite it.
        If (GetAttr(selected_path) And vbReadOnly) = vbReadOnly Then
            answer = MsgBox("THIS FILE IS READ ONLY. DO YOU WANT TO ENCODE IT ?", vbYesNo, "CONTINUE?")
            If answer = vbNo Then
                Exit Sub
            ElseIf answer = vbYes Then
                SetAttr(selected_path, vbNormal)
            End If
        End If

        ' The whole file is replaced, because the append argument is False, and then marked
        ' read-only to record that it is encoded.
        Dim data As String = My.Computer.FileSystem.ReadAllText(selected_path)
        Dim s3d As New Simple3Des(password_)
        Dim encryptedData As String = s3d.EncryptData(data)
        My.Computer.FileSystem.WriteAllText(selected_path, encryptedData, False)
        SetAttr(selected_path, vbReadOnly)
        Label1.Text = "---- FILE ENCODED ----"
    End Sub

    Private Sub cmdd_Click(sender As Object, e As EventArgs) Handles cmdd.Click
        Label1.Text = ""
        If agree_to_terms = "F_" Then
            MsgBox("Please agree to terms of use - Help\About menu")
            Exit Sub
        End If
        If selected_path = "" Then
            MsgBox("Please select a file", vbOKOnly, "ERROR")
            Exit Sub
        End If
        If password_ Is Nothing Then
            MsgBox("Please submit a password - Password\Submit Password menu", vbOKOnly, "ERROR")
            Exit Sub
        End If
        ' A writable file is taken as already decoded, so the user confirms before decoding again.
        If (GetAttr(selected_path) And vbReadOnly) <> vbReadOnly Then
            If MsgBox("THIS FILE SEEMS TO BE DECODED. DECODE IT AGAIN ?", vbYesNo, "CONTINUE?") = vbNo Then
                Exit Sub
            End If

        End If
        ' The original attributes are kept so they can be restored if decryption fails. Clearing
        ' them lets the write succeed.
        Dim attributes = GetAttr(selected_path)
        SetAttr(selected_path, vbNormal)

        Dim data As String = My.Computer.FileSystem.ReadAllText(selected_path)
        Dim s3d As New Simple3Des(password_)
        Dim decryptedData As String
        Try
            decryptedData = s3d.DecryptData(data)
            My.Computer.FileSystem.WriteAllText(selected_path, decryptedData, False)
        Catch excpt As Exception When TypeOf excpt Is System.Security.Cryptography.CryptographicException OrElse TypeOf excpt Is FormatException
            SetAttr(selected_path, attributes)
            MsgBox("The data could not be decrypted with the password.")
            Exit Sub
        End Try
        Label1.Text = "                                          ---- FILE DECODED ----"

    End Sub

    Private Sub cmdselect_Click(sender As Object, e As EventArgs) Handles cmdselect.Click
        With OpenFileDialog1
            .Title = "Open File"
            ' Only .TXT files are offered, and CheckFileExists rejects names typed for missing
            ' files.
            .Filter = "Text Files | *.TXT"
            .FileName = ""
            .CheckFileExists = True
        End With

        ' Cancelling keeps the previous selection and button states.
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            selected_path = OpenFileDialog1.FileName
            txtbox_path.Text = OpenFileDialog1.FileName
            cmdview.Enabled = True
            Label1.Text = ""
            cmde.Enabled = True
            cmdd.Enabled = True
        End If
    End Sub

    Private Sub cmdview_Click(sender As Object, e As EventArgs) Handles cmdview.Click
        ' The file is re-read on each click, so the viewer shows its current encoded or decoded
        ' content.
        Dim data As String = My.Computer.FileSystem.ReadAllText(selected_path)
        frmviewfile.Text1.Text = data
        frmviewfile.Show()
    End Sub

    Private Sub Combo1_Click(sender As Object, e As EventArgs)
        Label1.Text = ""
    End Sub

    Private Sub Form1_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Closing the main form calls do_program_end.
        do_program_end()
    End Sub

    Private Sub ABOUTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ABOUTToolStripMenuItem.Click
        frmabout.Show()
    End Sub

    Private Sub READMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles READMEToolStripMenuItem.Click
        ' The relative name is resolved against the current working directory.
        Dim data As String = My.Computer.FileSystem.ReadAllText("README.TXT")
        frmreadmescr.Text1.Text = data
        frmreadmescr.Show()
    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub SUBMITPASSWORDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SUBMITPASSWORDToolStripMenuItem.Click
        frmLogin.Show()
    End Sub

    Private Sub txtbox_path_TextChanged(sender As Object, e As EventArgs) Handles txtbox_path.TextChanged

    End Sub


    Private Sub OPTIONSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OPTIONSToolStripMenuItem.Click

    End Sub

    Private Sub SELECTFILEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SELECTFILEToolStripMenuItem.Click
        ' The Select File menu opens the options form rather than the file dialog.
        frmselectoptions.Show()
    End Sub

End Class
