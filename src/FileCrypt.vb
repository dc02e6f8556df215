''' <summary>
''' Encrypts or decrypts a whole file with a keyword. Each action button reads the input path,
''' output path and keyword from the form's text boxes, loads every input byte into memory, passes
''' them to EncDec, and writes the result to the output path. Progress is shown as three steps on
''' Pbar1 and the status label. Any exception ends the run, shows its message and resets the bar.
''' The browse handlers only fill the path boxes, so they can be used in any order before an action.
''' </summary>
Public Class FileCrypt

    Dim InFileAdress As String
    Dim OutFileAdress As String
    Dim GetByte As Byte
    Dim GetByteArr As ArrayList
    Dim PutByteArray() As Byte
    Dim InFileLen As Long

    ''' <summary>
    ''' Every caller passes a range of 0 to 3, so the value always stays inside it; a value outside
    ''' the range would make the ProgressBar throw.
    ''' </summary>
    Private Sub PbarMove(ByVal MinVal As Integer, ByVal MaxVal As Integer, ByVal CurVal As Integer)
        Pbar1.Minimum = MinVal
        Pbar1.Maximum = MaxVal
        Pbar1.Value = CurVal
    End Sub

    Private Sub Decodefile()
        Me.Cursor = Cursors.WaitCursor
        ' The work runs on the UI thread, so this lets the wait cursor appear before the blocking
        ' read starts.
        Application.DoEvents()
        Try
            InFileAdress = frmInput.Text
            OutFileAdress = frmOutput.Text
            frmStat.Text = "Reading Bytes"

            PbarMove(0, 3, 0)
            Dim FilBytes() As Byte = My.Computer.FileSystem.ReadAllBytes(InFileAdress)
            frmStat.Text = "Decoding"

            PbarMove(0, 3, 1)
            Dim DecBytes() As Byte = EncDec.DecryptBytes(FilBytes, frmKeyword.Text)
            frmStat.Text = "Writting Bytes"

            PbarMove(0, 3, 2)
            ' Passing False replaces any existing output file rather than appending to it; if the
            ' output path equals the input, the source file is overwritten.
            My.Computer.FileSystem.WriteAllBytes(OutFileAdress, DecBytes, False)
            frmStat.Text = "Complete"

            PbarMove(0, 3, 3)
        Catch ex As Exception
            ' A wrong keyword, or an input or output path that is empty, missing or locked.
            frmStat.Text = ex.Message
            ' The bar returns to zero whichever step failed.
            PbarMove(0, 3, 0)
        Finally
            ' Runs on both success and failure, so the cursor is never left waiting.
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors Decodefile step for step except for the EncDec call, so status or progress changes
    ''' belong in both.
    ''' </summary>
    Private Sub EncodeFile()
        Me.Cursor = Cursors.WaitCursor
        Application.DoEvents()
        Try
            InFileAdress = frmInput.Text
            OutFileAdress = frmOutput.Text
            frmStat.Text = "Reading Bytes"

            PbarMove(0, 3, 0)
            Dim FilBytes() As Byte = My.Computer.FileSystem.ReadAllBytes(InFileAdress)
            frmStat.Text = "Encoding"

            PbarMove(0, 3, 1)
            Dim EncBytes() As Byte = EncDec.EncryptBytes(FilBytes, frmKeyword.Text)
            frmStat.Text = "Writting Bytes"

            PbarMove(0, 3, 2)
            My.Computer.FileSystem.WriteAllBytes(OutFileAdress, EncBytes, False)
            frmStat.Text = "Complete"

            PbarMove(0, 3, 3)
        Catch ex As Exception
            frmStat.Text = ex.Message
            PbarMove(0, 3, 0)
        Finally
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    Private Sub frmInputBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frmInputBrowse.Click
        Dim FBox As New OpenFileDialog

        ' Pre-selects the current input only when the box is non-empty and that file exists.
        If Not frmInput.Text = Nothing AndAlso My.Computer.FileSystem.FileExists(frmInput.Text) Then FBox.FileName = frmInput.Text
        FBox.Multiselect = False

        If FBox.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            frmInput.Text = FBox.FileName
        End If

    End Sub

    Private Sub frmOutputBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frmOutputBrowse.Click
        Dim FBox As New SaveFileDialog

        ' Starts the save dialog from the input file's path rather than the current output text.
        If Not frmInput.Text = Nothing AndAlso My.Computer.FileSystem.FileExists(frmInput.Text) Then FBox.FileName = frmInput.Text

        If FBox.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            frmOutput.Text = FBox.FileName
        End If
    End Sub

    Private Sub Enc_But_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enc_But.Click
        EncodeFile()
    End Sub

    Private Sub Dec_But_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dec_But.Click
        Decodefile()
    End Sub

    Private Sub OK_But_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_But.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
