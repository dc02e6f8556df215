' The library's example: a calling program's part, opening both dialogs in turn.
Module Program

    Sub Main(ByVal Args() As String)
        Dim StringBox As New StringCrypt.MiniStringDialog(Cursor.Position.X, Cursor.Position.Y, String.Join(" ", Args))
        If StringBox.ShowDialog() = DialogResult.OK Then
            Console.WriteLine(StringBox.ReturnValue)
        End If

        Dim FileBox As New StringCrypt.FileCrypt()
        Console.WriteLine(FileBox.ShowDialog().ToString())
    End Sub
End Module
