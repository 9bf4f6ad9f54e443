Namespace My
    ' The application framework of MyType WindowsForms starts the program here.
    Partial Friend Class MyApplication
        ' The default instance, the same Form1 that Form2 and Form11 write into.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.lungoapp.Form1
        End Sub
    End Class
End Namespace
