Module Module1
    Public selected_path As String
    Public password_ As String
    Public agree_to_terms As String
    Public root_option As String

    ''' <summary>
    ''' Closing any window ends the whole program. The saved path (or NO FILE SELECTED when
    ''' Save File Path is not ticked) and the root-folder option are kept for the next start.
    ''' </summary>
    Public Sub do_program_end()
        If Form1.checksavefile.Checked = True Then
            My.Computer.FileSystem.WriteAllText("win0016f.DAT", selected_path, False)
        Else
            My.Computer.FileSystem.WriteAllText("win0016f.DAT", "NO FILE SELECTED", False)
        End If
        My.Computer.FileSystem.WriteAllText("win0016k.DAT", root_option, False)
        End
    End Sub
End Module
