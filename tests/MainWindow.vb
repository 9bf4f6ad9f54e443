''' <summary>
''' The program's own default instances, the ones the dialogs write through.
''' </summary>
Friend Module MainWindow
    Friend ReadOnly Property Forms As Global.lungoapp.My.MyProject.MyForms
        Get
            Return Global.lungoapp.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Shows the main window as the program does, with testo holding held and the caret after it.
    ''' </summary>
    Friend Function Shown(held As String) As Global.lungoapp.Form1
        Forms.Form1.Show()
        Forms.Form1.testo.Text = held
        Forms.Form1.testo.SelectionStart = held.Length
        Return Forms.Form1
    End Function
End Module
