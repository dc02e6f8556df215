''' <summary>
''' Drives the FileCrypt form only through its text boxes and buttons, so each click runs at once
''' and its results are read from the controls and from files in a fresh temporary folder. The tests
''' check that OK closes the form, that a file survives an encode and decode, and that a failed run
''' resets the status, bar and cursor and leaves no output.
''' </summary>
Public Class FileCryptTests

    <Fact>
    Public Sub OkClosesWithDialogResultOk()
        Using Dialog As New FileCrypt()
            ' PerformClick fires only on a visible, enabled button, so the form is shown first;
            ' Show, unlike ShowDialog, returns at once.
            Dialog.Show()
            Dialog.OK_But.PerformClick()
            Assert.Equal(DialogResult.OK, Dialog.DialogResult)
            Assert.False(Dialog.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub DecodingTheEncodedFileGivesTheSameBytes()
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Folder)
        Dim PlainFile As String = IO.Path.Combine(Folder, "plain.bin")
        Dim EncodedFile As String = IO.Path.Combine(Folder, "encoded.bin")
        Dim DecodedFile As String = IO.Path.Combine(Folder, "decoded.bin")
        ' Every byte value from 0 to 255 appears once, so the round trip covers the whole byte
        ' range.
        Dim Original(255) As Byte
        For Index As Integer = 0 To 255
            Original(Index) = CByte(Index)
        Next
        IO.File.WriteAllBytes(PlainFile, Original)
        ' A longer file already at the output path is replaced, not appended to.
        IO.File.WriteAllBytes(DecodedFile, New Byte(9999) {})

        Using Dialog As New FileCrypt()
            Dialog.Show()
            Dialog.frmInput.Text = PlainFile
            Dialog.frmOutput.Text = EncodedFile
            Dialog.Enc_But.PerformClick()
            Assert.Equal("Complete", Dialog.frmStat.Text)
            Assert.Equal(3, Dialog.Pbar1.Value)
            Assert.NotEqual(Original, IO.File.ReadAllBytes(EncodedFile))

            Dialog.frmInput.Text = EncodedFile
            Dialog.frmOutput.Text = DecodedFile
            ' frmKeyword is left untouched, so decoding uses the same keyword as the encode above.
            Dialog.Dec_But.PerformClick()
            Assert.Equal(Original, IO.File.ReadAllBytes(DecodedFile))
        End Using
        IO.Directory.Delete(Folder, True)
    End Sub

    <Fact>
    Public Sub AFailureIsShownAndResetsTheCursorAndBar()
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Folder)
        Dim EncodedFile As String = IO.Path.Combine(Folder, "encoded.bin")
        ' A real ciphertext under "Right", used below to make decryption fail under another
        ' keyword.
        IO.File.WriteAllBytes(EncodedFile, EncDec.EncryptBytes(New Byte(99) {}, "Right"))

        Using Dialog As New FileCrypt()
            Dialog.Show()
            ' This path is never created, so reading the input fails.
            Dialog.frmInput.Text = IO.Path.Combine(Folder, "missing.bin")
            Dialog.frmOutput.Text = IO.Path.Combine(Folder, "out.bin")
            Dialog.Enc_But.PerformClick()
            Assert.NotEqual("Complete", Dialog.frmStat.Text)
            Assert.Equal(0, Dialog.Pbar1.Value)
            Assert.Equal(Cursors.Arrow, Dialog.Cursor)

            Dialog.frmInput.Text = EncodedFile
            Dialog.frmKeyword.Text = "Wrong"
            Dialog.Dec_But.PerformClick()
            Assert.NotEqual("Complete", Dialog.frmStat.Text)
            Assert.Equal(0, Dialog.Pbar1.Value)
            Assert.Equal(Cursors.Arrow, Dialog.Cursor)
            ' The failed decode must not leave an output file behind.
            Assert.False(IO.File.Exists(Dialog.frmOutput.Text))
        End Using
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
