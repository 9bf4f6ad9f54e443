''' <summary>
''' Main window: the editor testo, and the two dialogs that write into it at the caret.
''' </summary>
Public Class Form1
    ' Show(), not ShowDialog(): the caret in testo can still be placed while a dialog is open,
    ' and a closed dialog is disposed, so its default instance starts empty at the next opening.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form2.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form11.Show()
    End Sub
End Class
