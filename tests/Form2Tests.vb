Imports Xunit

Public Class Form2Tests
    ' Opens "Aggiungi blocco" from the main window, with testo holding the given text and the caret after it.
    Private Function OpenDialog(held As String) As Global.lungoapp.Form2
        ' Clicks the main window's Button1, which shows Form2's default instance without blocking.
        Shown(held).Button1.PerformClick()
        Return Forms.Form2
    End Function

    <Fact>
    Public Sub ScreenWithoutParentIsAddedOnItsOwn()
        Dim dialog = OpenDialog("")
        dialog.TextBox2.Text = "home"
        ' The screen button writes and closes at once, with no separate confirm click.
        dialog.Button17.PerformClick()
        ' With TextBox3 empty, the screen is added with aggiungi.schermo, and the output ends
        ' without a line break.
        Assert.Equal("home=crea.schermo(lineare,orizzontale)" & vbCrLf & "aggiungi.schermo(home)", Forms.Form1.testo.Text)
        Assert.True(dialog.IsDisposed)
    End Sub

    <Fact>
    Public Sub ScreenWithParentIsAttachedToItAfterTheHeldText()
        Dim dialog = OpenDialog("x=1" & vbCrLf)
        dialog.TextBox2.Text = "dettaglio"
        ' Filling TextBox3 names a parent screen, so the output attaches the new screen with
        ' home.aggiungi.a.schermo.
        dialog.TextBox3.Text = "home"
        ' Button27 writes different layout arguments (lineare,centrale,pienoxy) from Button17.
        dialog.Button27.PerformClick()
        Assert.Equal("x=1" & vbCrLf & "dettaglio=crea.schermo(lineare,centrale,pienoxy)" & vbCrLf & "home.aggiungi.a.schermo(dettaglio)", Forms.Form1.testo.Text)
        Assert.True(dialog.IsDisposed)
    End Sub
End Class
