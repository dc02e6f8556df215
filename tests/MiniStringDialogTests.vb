' The dialogs share one display, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MiniStringDialogTests

    <Fact>
    Public Sub OpensUpAndLeftOfThePointWithinTheWorkingArea()
        ' With room around the point, the top-left corner lands 20 pixels left of and above (100,
        ' 100).
        Using Dialog As New MiniStringDialog(100, 100, "Text")
            Dialog.Show()
            Assert.Equal(New Drawing.Point(80, 80), Dialog.Location)
        End Using

        Dim Area As Drawing.Rectangle = Screen.PrimaryScreen.WorkingArea
        ' A point beyond the working area's bottom-right corner is pulled back, so the dialog's
        ' right and bottom edges sit on the area's edges.
        Using Dialog As New MiniStringDialog(Area.Right + 50, Area.Bottom + 50, "Text")
            Dialog.Show()
            Assert.Equal(Area.Right, Dialog.Right)
            Assert.Equal(Area.Bottom, Dialog.Bottom)
        End Using
    End Sub

    <Fact>
    Public Sub OkClosesWithTheOutputAsReturnValue()
        Using Dialog As New MiniStringDialog(100, 100, "Text")
            Dialog.Show()
            ' ReturnValue follows frmOutput, not the text given to the constructor.
            Dialog.frmOutput.Text = "Output"
            Dialog.Ok_Button.PerformClick()
            Assert.Equal(DialogResult.OK, Dialog.DialogResult)
            Assert.False(Dialog.Visible)
            Assert.Equal("Output", Dialog.ReturnValue)
        End Using
    End Sub

    <Fact>
    Public Sub DecodingTheEncodedTextGivesItBack()
        ' Umlauts, a line break and CJK text, so the round trip must keep non-ASCII characters and
        ' CR LF intact.
        Dim Original As String = "Grüße aus Köln" & vbCrLf & "東京"
        Using Dialog As New MiniStringDialog(100, 100, Original)
            Dialog.Show()
            Dialog.frmKeyword.Text = "Secret"
            Dialog.Enc_But.PerformClick()
            Assert.NotEqual(Original, Dialog.frmOutput.Text)

            ' The dialog trims the keyword, so spaces around it change nothing.
            Dialog.frmInput.Text = Dialog.frmOutput.Text
            Dialog.frmKeyword.Text = "  Secret  "
            Dialog.Dec_But.PerformClick()
            Assert.Equal(Original, Dialog.frmOutput.Text)

            ' Another keyword shows a message, closed here by a timer, and leaves the output as it was.
            Dim Closer As New Timer With {.Interval = 200}
            ' The message blocks inside PerformClick, so only a timer tick on the UI thread can
            ' close it; the first open form other than the dialog is taken for the message.
            AddHandler Closer.Tick, Sub()
                                        For Each Open As Form In Application.OpenForms
                                            If Open IsNot Dialog Then Open.Close() : Exit For
                                        Next
                                    End Sub
            Closer.Start()
            ' A fresh ciphertext, since frmInput still holds the one decoded above.
            Dialog.frmInput.Text = EncDec.EncryptString(Original, "Secret")
            Dialog.frmKeyword.Text = "Wrong"
            Dialog.Dec_But.PerformClick()
            Closer.Stop()
            Assert.Equal(Original, Dialog.frmOutput.Text)
        End Using
    End Sub
End Class
