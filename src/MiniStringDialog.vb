''' <summary>
''' Encrypts or decrypts typed text with a keyword through EncDec and returns the result to the
''' caller. The caller passes a screen point and starting text, and Load places the form near that
''' point inside the primary screen's working area before filling the input box. OK copies the
''' output box into ReturnValue and closes with DialogResult OK.
''' </summary>
Public Class MiniStringDialog

    Public ReturnValue As String
    Public InputValue As String

    Private LocX As Single
    Private LocY As Single

    Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    Sub New(ByVal pX As Single, ByVal pY As Single, ByVal pInput As String)
        MyBase.New()
        Me.InitializeComponent()
        Me.InputValue = pInput
        ' The form opens 20 units up and left of the given point, so (300, 200) puts its top-left
        ' corner at (280, 180).
        LocX = pX - 20
        LocY = pY - 20
    End Sub

    Private Sub MiniStringDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If LocX + Me.Width > Screen.PrimaryScreen.WorkingArea.Right Then
            ' This pulls the form back by the overflow: with Right 1920, LocX 1800 and width 200,
            ' LocX becomes 1720.
            LocX -= ((LocX + Me.Width) - Screen.PrimaryScreen.WorkingArea.Right)
        End If
        If LocY + Me.Height > Screen.PrimaryScreen.WorkingArea.Bottom Then
            LocY -= ((LocY + Me.Height) - Screen.PrimaryScreen.WorkingArea.Bottom)
        End If
        Me.Top = CInt(LocY)
        Me.Left = CInt(LocX)
        frmInput.Text = Me.InputValue.ToString
    End Sub

    Private Sub Enc_But_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enc_But.Click
        ' The keyword is trimmed, so surrounding spaces don't change the result, and decryption
        ' trims it the same way.
        frmOutput.Text = EncDec.EncryptString(frmInput.Text, frmKeyword.Text.Trim)
    End Sub

    Private Sub Dec_But_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dec_But.Click
        Try
            frmOutput.Text = EncDec.DecryptString(frmInput.Text, frmKeyword.Text.Trim)
        Catch ex As Exception
            ' A wrong keyword, or text that was never encoded.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Ok_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.ReturnValue = frmOutput.Text
        Me.Close()
    End Sub
End Class
