Imports Xunit

' Mono's Windows Forms is not thread-safe: the tests share the program's default instances
' and run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainWindowTests
    <Fact>
    Public Sub ButtonsOpenTheTwoDialogs()
        Dim forms = Global.lungoapp.My.MyProject.Forms
        forms.Form1.Show()
        forms.Form1.Button1.PerformClick()
        Assert.True(forms.Form2.Visible)
        Assert.Equal("Aggiungi blocco", forms.Form2.Text)
        forms.Form1.Button2.PerformClick()
        Assert.True(forms.Form11.Visible)
        Assert.Equal("Aggiungi istruzione", forms.Form11.Text)
        forms.Form2.Close()
        forms.Form11.Close()
    End Sub
End Class
