''' <summary>
''' A working folder like the program's own, with a saved path to a text file, from which the
''' main window is started once for all the tests.
''' </summary>
Public Class ProgramFolder
    Implements IDisposable
    ''' <summary>
    ''' A fresh random folder under the temp path, so every run starts from only the files the
    ''' constructor writes; Dispose deletes it with everything the tests add.
    ''' </summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Public ReadOnly TextFile As String = Path.Combine(Folder, "NOTES.TXT")

    Sub New()
        Directory.CreateDirectory(Folder)
        File.WriteAllText(TextFile, "first line" & vbCrLf & "second line")
        ' Both flag files start as F_; the terms test expects T_ in win0016t.DAT once the terms
        ' are agreed to.
        File.WriteAllText(Path.Combine(Folder, "win0016t.DAT"), "F_")
        File.WriteAllText(Path.Combine(Folder, "win0016k.DAT"), "F_")
        ' The saved path ends in a line break, yet the start test expects the path box to hold the
        ' bare path.
        File.WriteAllText(Path.Combine(Folder, "win0016f.DAT"), TextFile & vbCrLf)
        File.WriteAllText(Path.Combine(Folder, "README.TXT"), "How to use the program.")
        ' Relative file names, such as those that do_program_end writes and the terms test reads,
        ' now resolve inside this folder.
        Environment.CurrentDirectory = Folder
        Form1.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>
''' The jobs, through the forms' default instances as the program joins them. None may close a
''' window (do_program_end ends the process); Answer clicks through the message boxes.
''' </summary>
Public Class FormsTests
    Implements IClassFixture(Of ProgramFolder)
    ''' <summary>
    ''' xUnit builds one ProgramFolder for the whole class, so every test shares one shown Form1 and
    ''' the module's globals; test order is not fixed, so each test sets the globals it relies on.
    ''' </summary>
    Private ReadOnly program As ProgramFolder

    Sub New(program As ProgramFolder)
        Me.program = program
    End Sub

    ''' <summary>
    ''' Runs a click, answering each message box that it opens with the named button (or, where
    ''' there is none, the box's last one: No or OK), and gives the boxes' titles.
    ''' </summary>
    Private Shared Function Answer(button As String, click As Action) As List(Of String)
        Dim titles As New List(Of String)
        ' A WinForms timer ticks on the message loop, which a modal box keeps pumping while
        ' click() waits inside it, so every 100 ms the open boxes get answered.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal).ToList()
                    titles.Add(box.Text)
                    Dim buttons As List(Of Button) = box.Controls.OfType(Of Button)().ToList()
                    ' If takes the named button when one exists, else the last: Answer("OK") on a
                    ' Yes/No box clicks No.
                    Call If(buttons.FirstOrDefault(Function(b) b.Text = button), buttons.Last()).PerformClick()
                Next
            End Sub
        timer.Start()
        click()
        ' Disposing stops the ticks, so the titles hold only the boxes this click opened.
        timer.Dispose()
        Return titles
    End Function

    <Fact>
    Sub StartShowsTheSavedPathWithItsButtonsEnabled()
        Assert.Equal(program.TextFile, Form1.txtbox_path.Text)
        Assert.True(Form1.checksavefile.Checked)
        Assert.True(Form1.cmde.Enabled And Form1.cmdd.Enabled And Form1.cmdview.Enabled)
    End Sub

    <Fact>
    Sub EncodeThenDecodeGivesTheTextBack()
        Dim text As String = File.ReadAllText(program.TextFile)
        ' The globals are set directly, in place of agreeing in frmabout and submitting in
        ' frmLogin.
        agree_to_terms = "T_"
        password_ = "secret"
        Form1.cmde.PerformClick()
        Assert.Equal("---- FILE ENCODED ----", Form1.Label1.Text)
        Assert.NotEqual(text, File.ReadAllText(program.TextFile))
        ' Equal to vbReadOnly alone, so encoding leaves no attribute but read-only on NOTES.TXT.
        Assert.Equal(vbReadOnly, GetAttr(program.TextFile))

        Form1.cmdd.PerformClick()
        Assert.Equal(text, File.ReadAllText(program.TextFile))
        Assert.Contains("---- FILE DECODED ----", Form1.Label1.Text)
    End Sub

    <Fact>
    Sub EncodeAndDecodeAskForAPasswordUntilOneIsSubmitted()
        ' A second start, whose Load sets the password as the program's start does.
        Dim started As New Form1
        started.Show()
        started.Hide()
        agree_to_terms = "T_"
        Dim text As String = File.ReadAllText(program.TextFile)
        ' Each click opens exactly one box titled ERROR, and the file is left unchanged.
        Assert.Equal("ERROR", Assert.Single(Answer("OK", AddressOf Form1.cmde.PerformClick)))
        Assert.Equal("ERROR", Assert.Single(Answer("OK", AddressOf Form1.cmdd.PerformClick)))
        Assert.Equal(text, File.ReadAllText(program.TextFile))
    End Sub

    <Fact>
    Sub ReadOnlyMarksAnEncodedFileBesideOtherAttributes()
        ' Mono marks a file whose name begins with a dot as hidden.
        Dim hidden As String = Path.Combine(program.Folder, ".HIDDEN.TXT")
        File.WriteAllText(hidden, "plain text.")
        ' SetAttr puts read-only on the dot-named file, whose hidden attribute comes from its
        ' name.
        SetAttr(hidden, vbReadOnly)
        agree_to_terms = "T_"
        password_ = "secret"
        selected_path = hidden
        ' Encoding a read-only file first asks CONTINUE?; Yes goes on with the encoding.
        Assert.Equal("CONTINUE?", Assert.Single(Answer("Yes", AddressOf Form1.cmde.PerformClick)))
        ' Decoding it right after opens no box at all and gives the plain text back.
        Assert.Empty(Answer("No", AddressOf Form1.cmdd.PerformClick))
        Assert.Equal("plain text.", File.ReadAllText(hidden))

        ' Decoding a file that is not encoded, once asked, only shows the message.
        Assert.Equal(2, Answer("Yes", AddressOf Form1.cmdd.PerformClick).Count)
        Assert.Equal("plain text.", File.ReadAllText(hidden))
        ' Puts the shared path back, so later tests work on NOTES.TXT again.
        selected_path = program.TextFile
    End Sub

    <Fact>
    Sub DecodingWithAnotherPasswordThrows()
        Dim encoded As String = New Simple3Des("secret").EncryptData("first line")
        ' The passwords differ only in case, which gives a different SHA-512 hash and so a
        ' different key and check value.
        Assert.Throws(Of CryptographicException)(Function() New Simple3Des("Secret").DecryptData(encoded))
    End Sub

    <Fact>
    Sub ViewFileShowsTheTextAndCloseHidesIt()
        Form1.cmdview.PerformClick()
        Assert.Equal(File.ReadAllText(program.TextFile), frmviewfile.Text1.Text)
        ' command1 hides the window rather than closing it, which would end the process.
        frmviewfile.command1.PerformClick()
        Assert.False(frmviewfile.Visible)
    End Sub

    <Fact>
    Sub SubmitPasswordOkStoresCancelKeepsAndShowHideToggles()
        Form1.SUBMITPASSWORDToolStripMenuItem.PerformClick()
        frmLogin.txtpassword.Text = "first"
        ' OK stores the password, empties the box and hides the window.
        frmLogin.cmdok.PerformClick()
        Assert.Equal("first", password_)
        Assert.Equal("", frmLogin.txtpassword.Text)
        Assert.False(frmLogin.Visible)

        Form1.SUBMITPASSWORDToolStripMenuItem.PerformClick()
        frmLogin.txtpassword.Text = "second"
        ' Button1 closes the window without storing the password.
        frmLogin.Button1.PerformClick()
        Assert.Equal("first", password_)

        Form1.SUBMITPASSWORDToolStripMenuItem.PerformClick()
        ' Each opening starts with the password masked, and Button_show flips the masking every
        ' time it is clicked.
        Assert.True(frmLogin.txtpassword.UseSystemPasswordChar)
        frmLogin.Button_show.PerformClick()
        Assert.False(frmLogin.txtpassword.UseSystemPasswordChar)
        frmLogin.Button_show.PerformClick()
        Assert.True(frmLogin.txtpassword.UseSystemPasswordChar)
    End Sub

    <Fact>
    Sub AgreeToTermsIsKeptAndDisablesItself()
        Form1.ABOUTToolStripMenuItem.PerformClick()
        frmabout.cmd_agree.PerformClick()
        Assert.Equal("T_", agree_to_terms)
        ' The agreement is also written to win0016t.DAT in the working folder.
        Assert.Equal("T_", File.ReadAllText("win0016t.DAT"))
        Assert.False(frmabout.cmd_agree.Enabled)
    End Sub

    <Fact>
    Sub ReadmeShowsReadmeTxt()
        Form1.READMEToolStripMenuItem.PerformClick()
        Assert.Equal("How to use the program.", frmreadmescr.Text1.Text)
    End Sub

    <Fact>
    Sub RootFolderOptionIsSetAndLockedOnlyWhenTicked()
        Dim firstFolder As String = Form1.OpenFileDialog1.InitialDirectory
        Form1.SELECTFILEToolStripMenuItem.PerformClick()
        ' Without the tick, the dialog's folder stays as it was and the checkbox stays enabled.
        frmselectoptions.Button1.PerformClick()
        Assert.Equal(firstFolder, Form1.OpenFileDialog1.InitialDirectory)
        Assert.True(frmselectoptions.CheckBox_root.Enabled)

        Form1.SELECTFILEToolStripMenuItem.PerformClick()
        frmselectoptions.CheckBox_root.Checked = True
        ' With the tick, the dialog opens at C:\ and the checkbox locks.
        frmselectoptions.Button1.PerformClick()
        Assert.Equal("C:\", Form1.OpenFileDialog1.InitialDirectory)
        Assert.False(frmselectoptions.CheckBox_root.Enabled)
    End Sub
End Class
