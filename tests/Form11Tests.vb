Imports Xunit

''' <summary>
''' Each row: a statement button, what is typed into TextBox1 to TextBox4 (Nothing: the field and its
''' label must stay hidden, "" shown and left empty), and what ESEGUI writes into testo.
''' </summary>
Public Class Form11Tests
    ' Opens "Aggiungi istruzione" from the main window, with testo holding held and the caret after it.
    Private Function OpenDialog(held As String) As Global.lungoapp.Form11
        ' Shown puts Held in testo with the caret after it, then clicks the main window's Button2,
        ' which shows the default Form11 instance without blocking.
        Shown(held).Button2.PerformClick()
        ' This is the same default instance that Button2 showed. A dialog closed by an earlier
        ' test was disposed, so this one is new and empty.
        Return Forms.Form11
    End Function

    ' testo already holds a line: each statement must land after it, at the caret, not in place of it.
    Private Const Held As String = "x=1" & vbCrLf

    ''' <summary>
    ''' Clicks the statement button and fills the fields it reveals. It checks which fields and
    ''' labels are shown, clicks Button1, and returns only the text written after Held.
    ''' </summary>
    Private Function Insert(button As String, t1 As String, t2 As String, t3 As String, t4 As String) As String
        Dim dialog = OpenDialog(Held)
        ' Controls looks up the name among the dialog's top-level controls only. A missing name
        ' gives Nothing, and PerformClick then fails, so every statement button must sit directly
        ' on the form.
        CType(dialog.Controls(button), System.Windows.Forms.Button).PerformClick()
        ' Only Pi greco writes at once and closes.
        If Not dialog.IsDisposed Then
            ' The array is 0-based while the control names count from 1, hence values(i - 1).
            Dim values = {t1, t2, t3, t4}
            For i = 1 To 4
                Dim field = dialog.Controls("TextBox" & i)
                ' A Nothing in a row demands a hidden field. An empty string demands a shown field
                ' that is left blank.
                Assert.Equal(values(i - 1) IsNot Nothing, field.Visible)
                ' The fourth field is paired with Label5, not Label4: i = 4 gives "Label5", and i
                ' = 2 gives "Label2".
                Assert.Equal(field.Visible, dialog.Controls(If(i = 4, "Label5", "Label" & i)).Visible)
                ' Only shown fields are written, so hidden fields keep whatever text they had.
                If field.Visible Then field.Text = values(i - 1)
            Next
            ' CheckBox1 must appear for the se block (Button36) and for no other statement.
            Assert.Equal(button = "Button36", dialog.CheckBox1.Visible)
            dialog.Button1.PerformClick()
        End If
        ' Both paths end here: Pi greco closes on its own click, and every other statement closes
        ' on Button1.
        Assert.True(dialog.IsDisposed)
        ' Held must survive intact at the start of testo, which proves the text went in at the
        ' caret instead of replacing it.
        Assert.StartsWith(Held, Forms.Form1.testo.Text)
        ' Held.Length is 5 ("x=1" plus CR LF). For example, "x=1\r\nb=appunti()\r\n" yields
        ' "b=appunti()\r\n".
        Return Forms.Form1.testo.Text.Substring(Held.Length)
    End Function

    ''' <summary>
    ''' ripeti takes three fields, while ferma.ripeti uses only TextBox1.
    ''' </summary>
    <Theory>
    <InlineData("Button2", "x", "blocco", "3000", Nothing, "x=ripeti(blocco,3000)" & vbCrLf)>
    <InlineData("Button3", "x", Nothing, Nothing, Nothing, "ferma.ripeti(x)" & vbCrLf)>
    Public Sub Timer(button As String, t1 As String, t2 As String, t3 As String, t4 As String, expected As String)
        Assert.Equal(expected, Insert(button, t1, t2, t3, t4))
    End Sub

    <Theory>
    <InlineData("Button4", "b", Nothing, Nothing, Nothing, "b=nome.app()" & vbCrLf)>
    <InlineData("Button5", "b", Nothing, Nothing, Nothing, "b=livello.batteria()" & vbCrLf)>
    <InlineData("Button6", "b", Nothing, Nothing, Nothing, "b=appunti()" & vbCrLf)>
    <InlineData("Button7", "b", Nothing, Nothing, Nothing, "b=lunghezza.schermo()" & vbCrLf)>
    <InlineData("Button8", "b", Nothing, Nothing, Nothing, "b=larghezza.schermo()" & vbCrLf)>
    <InlineData("Button9", "b", Nothing, Nothing, Nothing, "b=spazio.libero()" & vbCrLf)>
    <InlineData("Button10", "b", Nothing, Nothing, Nothing, "b=modello.cellulare()" & vbCrLf)>
    <InlineData("Button11", "b", Nothing, Nothing, Nothing, "b=sistema.operativo()" & vbCrLf)>
    <InlineData("Button12", "b", Nothing, Nothing, Nothing, "b=nome.utente()" & vbCrLf)>
    <InlineData("Button13", "b", Nothing, Nothing, Nothing, "b=volume.sistema()" & vbCrLf)>
    Public Sub DeviceValues(button As String, t1 As String, t2 As String, t3 As String, t4 As String, expected As String)
        Assert.Equal(expected, Insert(button, t1, t2, t3, t4))
    End Sub

    ''' <summary>
    ''' Value expressions end without a line break. Pi greco ends with one and shows no fields. For
    ''' the random row, the expected text is (numero.casuale * (5-2+1))+2, where 5-2+1 = 4.
    ''' </summary>
    <Theory>
    <InlineData("Button14", "2.5", Nothing, Nothing, Nothing, "arrotonda(2.5)")>
    <InlineData("Button15", Nothing, Nothing, Nothing, Nothing, "pi.greco" & vbCrLf)>
    <InlineData("Button23", "2", "5", Nothing, Nothing, "eleva.a.potenza(2,5)")>
    <InlineData("Button24", "122", Nothing, Nothing, Nothing, "radice.quadrata(122)")>
    <InlineData("Button25", "7.2", Nothing, Nothing, Nothing, "arrotonda.per.eccesso(7.2)")>
    <InlineData("Button26", "7.2", Nothing, Nothing, Nothing, "arrotonda.per.difetto(7.2)")>
    <InlineData("Button27", "2", "5", Nothing, Nothing, "(numero.casuale * (5-2+1))+2")>
    Public Sub Numbers(button As String, t1 As String, t2 As String, t3 As String, t4 As String, expected As String)
        Assert.Equal(expected, Insert(button, t1, t2, t3, t4))
    End Sub

    ''' <summary>
    ''' Button18 uses one field, and Button19 uses all four, with the fourth shown alongside Label5.
    ''' None of these expressions ends with a line break.
    ''' </summary>
    <Theory>
    <InlineData("Button16", "v", "s", "p", Nothing, "v=s.dividi(p)")>
    <InlineData("Button17", "v", "s", "p", Nothing, "v=s.contiene(p)")>
    <InlineData("Button18", "s", Nothing, Nothing, Nothing, "s.lunghezza")>
    <InlineData("Button19", "v", "s", "3", "9", "v=s.porzione(3,9)")>
    <InlineData("Button20", "v", "s", "a", "b", "v=s.sostituisci(a,b)")>
    <InlineData("Button21", "v", "s", Nothing, Nothing, "v=s.maiuscolo")>
    <InlineData("Button22", "v", "s", Nothing, Nothing, "v=s.minuscolo")>
    Public Sub Strings(button As String, t1 As String, t2 As String, t3 As String, t4 As String, expected As String)
        Assert.Equal(expected, Insert(button, t1, t2, t3, t4))
    End Sub

    ''' <summary>
    ''' Every date statement uses only TextBox1 and adds no line break.
    ''' </summary>
    <Theory>
    <InlineData("Button28", "d", Nothing, Nothing, Nothing, "d=crea.data")>
    <InlineData("Button29", "d", Nothing, Nothing, Nothing, "d.preleva.anno")>
    <InlineData("Button30", "d", Nothing, Nothing, Nothing, "d.preleva.mese")>
    <InlineData("Button31", "d", Nothing, Nothing, Nothing, "d.preleva.giorno")>
    <InlineData("Button32", "d", Nothing, Nothing, Nothing, "d.preleva.giorno.settimana")>
    <InlineData("Button33", "d", Nothing, Nothing, Nothing, "d.preleva.ore")>
    <InlineData("Button34", "d", Nothing, Nothing, Nothing, "d.preleva.minuti")>
    <InlineData("Button35", "d", Nothing, Nothing, Nothing, "d.preleva.secondi")>
    Public Sub Dates(button As String, t1 As String, t2 As String, t3 As String, t4 As String, expected As String)
        Assert.Equal(expected, Insert(button, t1, t2, t3, t4))
    End Sub

    ''' <summary>
    ''' The se row leaves TextBox2 shown but empty, so no altrimenti.se block is expected. Only the
    ''' se block has a blank line between its opening and closing lines.
    ''' </summary>
    <Theory>
    <InlineData("Button36", "a", "", Nothing, Nothing, "se (a)" & vbCrLf & vbCrLf & "fine.se" & vbCrLf)>
    <InlineData("Button37", "a", Nothing, Nothing, Nothing, "fino.a.che (a)" & vbCrLf & "fine.fino.a.che" & vbCrLf)>
    <InlineData("Button38", "a", Nothing, Nothing, Nothing, "considera (a)" & vbCrLf & "fine.considera" & vbCrLf)>
    Public Sub ControlFlow(button As String, t1 As String, t2 As String, t3 As String, t4 As String, expected As String)
        Assert.Equal(expected, Insert(button, t1, t2, t3, t4))
    End Sub

    ''' <summary>
    ''' File statements keep a space before the parenthesis and end with a line break.
    ''' </summary>
    <Theory>
    <InlineData("Button39", "f", "t", Nothing, Nothing, "scrivi.file (f,t,salva)" & vbCrLf)>
    <InlineData("Button40", "v", "f", Nothing, Nothing, "v=leggi.file (f)" & vbCrLf)>
    Public Sub TextFiles(button As String, t1 As String, t2 As String, t3 As String, t4 As String, expected As String)
        Assert.Equal(expected, Insert(button, t1, t2, t3, t4))
    End Sub

    <Fact>
    Public Sub SeBlockAddsAltrimentiWithTheCheckBoxAndAltrimentiSeWithItsCondition()
        Dim dialog = OpenDialog("")
        dialog.Button36.PerformClick()
        dialog.TextBox1.Text = "a"
        dialog.CheckBox1.Checked = True
        dialog.Button1.PerformClick()
        Assert.Equal("se (a)" & vbCrLf & vbCrLf & "fine.se" & vbCrLf &
                     "altrimenti" & vbCrLf & vbCrLf & "fine.altrimenti" & vbCrLf, Forms.Form1.testo.Text)

        ' Reopening calls Shown again, which resets testo to "", so the second assertion sees only
        ' the second block. The altrimenti.se block must come between fine.se and altrimenti.
        dialog = OpenDialog("")
        dialog.Button36.PerformClick()
        dialog.TextBox1.Text = "a"
        dialog.TextBox2.Text = "b"
        dialog.CheckBox1.Checked = True
        dialog.Button1.PerformClick()
        Assert.Equal("se (a)" & vbCrLf & vbCrLf & "fine.se" & vbCrLf &
                     "altrimenti.se (b)" & vbCrLf & vbCrLf & "fine.altrimenti.se" & vbCrLf &
                     "altrimenti" & vbCrLf & vbCrLf & "fine.altrimenti" & vbCrLf, Forms.Form1.testo.Text)
    End Sub

    <Fact>
    Public Sub EseguiReplacesTheSelectionInTesto()
        Dim dialog = OpenDialog("a=SEL+1")
        ' Select(2, 3) selects "SEL" at characters 2 to 4. The selection is made while the dialog
        ' is open, which works only because it is shown without blocking.
        Forms.Form1.testo.Select(2, 3)
        dialog.Button24.PerformClick()
        dialog.TextBox1.Text = "9"
        dialog.Button1.PerformClick()
        ' The selection is replaced, giving "a=" & "radice.quadrata(9)" & "+1".
        Assert.Equal("a=radice.quadrata(9)+1", Forms.Form1.testo.Text)
    End Sub
End Class
