Imports Xunit

' Mono's Windows Forms is not thread-safe: the tests share the program's default instances
' and run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainWindowTests
    <Fact>
    Public Sub ButtonsOpenTheTwoDialogs()
        Shown("").Button1.PerformClick()
        Assert.True(Forms.Form2.Visible)
        Assert.Equal("Aggiungi blocco", Forms.Form2.Text)
        Forms.Form1.Button2.PerformClick()
        Assert.True(Forms.Form11.Visible)
        Assert.Equal("Aggiungi istruzione", Forms.Form11.Text)
        Forms.Form2.Close()
        Forms.Form11.Close()
    End Sub
End Class
