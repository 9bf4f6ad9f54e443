''' <summary>
''' Builds snippets of a small scripting language that uses Italian keywords and inserts them into
''' Form1.testo. Each numbered button other than Button1 and Button15 first calls cancella to hide
''' every input. It then stores a mode code in scelta, reveals only the labels, text boxes and check
''' box that the mode reads, and writes prompt and example text into the labels. Button1 then reads
''' scelta, joins the inputs into the matching snippet, assigns it to Form1.testo.SelectedText and
''' closes this form. Button15 skips the mode step and inserts its fixed constant at once, and mode
''' buttons may be clicked in any order before Button1 because only the last scelta counts.
''' </summary>
Public Class Form11
    ''' <summary>
    ''' Mode code shared between the setup handlers and Button1. Values 1 to 38 select a snippet
    ''' branch. 0, the value at load, matches no branch, so pressing Button1 before any mode button
    ''' inserts nothing and only closes the form.
    ''' </summary>
    Dim scelta As Int32 = 0
    ''' <summary>
    ''' Hides every label, every text box and the check box so a mode handler can reveal just its
    ''' own subset, and leaves Button1 as it is. It only hides and does not clear. Text and Checked
    ''' values survive, so text typed under one mode is still there, and is read, after switching to
    ''' another mode that shows the same box.
    ''' </summary>
    Private Sub cancella()
        Label1.Hide()
        Label2.Hide()
        Label3.Hide()
        Label4.Hide()
        Label5.Hide()
        TextBox1.Hide()
        TextBox2.Hide()
        TextBox3.Hide()
        TextBox4.Hide()
        CheckBox1.Hide()
    End Sub
    ''' <summary>
    ''' Mode 1 (ripeti): TextBox1 takes the variable, TextBox2 the block name and TextBox3 the
    ''' interval in milliseconds, which is the argument order Button1 builds for scelta 1.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        cancella()
        scelta = 1
        Label1.Show()
        Label2.Show()
        Label3.Show()
        Label4.Show()
        TextBox1.Show()
        TextBox2.Show()
        TextBox3.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label2.Text = "Nome blocco da eseguire"
        Label3.Text = "Tempo in millisecondi"
        Label4.Text = "Es: variabile=ripeti(nome_blocco,3000) - equivale a 3 secondi"
    End Sub

    ''' <summary>
    ''' Tests scelta against each code with separate If statements. Because scelta holds one value,
    ''' at most one branch fires, and only code 34 can make more than one insertion. Input text is
    ''' spliced in verbatim with no quoting or checking, so string literals must be typed with their
    ''' own quotes, as the Label4 examples show with Chr(34).
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Whole statements end with vbCrLf, the line break a Windows TextBox needs.
        If (scelta = 1) Then Form1.testo.SelectedText = TextBox1.Text & "=ripeti(" & TextBox2.Text & "," & TextBox3.Text & ")" & vbCrLf
        If (scelta = 2) Then Form1.testo.SelectedText = "ferma.ripeti(" & TextBox1.Text & ")" & vbCrLf
        If (scelta = 3) Then Form1.testo.SelectedText = TextBox1.Text & "=nome.app()" & vbCrLf
        If (scelta = 4) Then Form1.testo.SelectedText = TextBox1.Text & "=livello.batteria()" & vbCrLf
        If (scelta = 5) Then Form1.testo.SelectedText = TextBox1.Text & "=appunti()" & vbCrLf
        If (scelta = 6) Then Form1.testo.SelectedText = TextBox1.Text & "=lunghezza.schermo()" & vbCrLf
        If (scelta = 7) Then Form1.testo.SelectedText = TextBox1.Text & "=larghezza.schermo()" & vbCrLf
        If (scelta = 8) Then Form1.testo.SelectedText = TextBox1.Text & "=spazio.libero()" & vbCrLf
        If (scelta = 9) Then Form1.testo.SelectedText = TextBox1.Text & "=modello.cellulare()" & vbCrLf
        If (scelta = 10) Then Form1.testo.SelectedText = TextBox1.Text & "=sistema.operativo()" & vbCrLf
        If (scelta = 11) Then Form1.testo.SelectedText = TextBox1.Text & "=nome.utente()" & vbCrLf
        If (scelta = 12) Then Form1.testo.SelectedText = TextBox1.Text & "=volume.sistema()" & vbCrLf
        ' Codes 13 to 33 produce expression fragments rather than whole statements. They get no
        ' vbCrLf, so the inserted text stays on the current line and can be part of a larger
        ' expression.
        If (scelta = 13) Then Form1.testo.SelectedText = "arrotonda(" & TextBox1.Text & ")"
        ' Example for code 14: TextBox1 "parti", TextBox2 "provola" and TextBox3 typed as "." with
        ' its quotes give parti=provola.dividi(".").
        If (scelta = 14) Then Form1.testo.SelectedText = TextBox1.Text & "=" & TextBox2.Text & ".dividi(" & TextBox3.Text & ")"
        If (scelta = 15) Then Form1.testo.SelectedText = TextBox1.Text & "=" & TextBox2.Text & ".contiene(" & TextBox3.Text & ")"
        If (scelta = 16) Then Form1.testo.SelectedText = TextBox1.Text & ".lunghezza"
        ' TextBox3 and TextBox4 become the start and end positions. For example, 3 and 9 give
        ' variabile=provola.porzione(3,9), and the numbers pass through exactly as typed.
        If (scelta = 17) Then Form1.testo.SelectedText = TextBox1.Text & "=" & TextBox2.Text & ".porzione(" & TextBox3.Text & "," & TextBox4.Text & ")"
        If (scelta = 18) Then Form1.testo.SelectedText = TextBox1.Text & "=" & TextBox2.Text & ".sostituisci(" & TextBox3.Text & "," & TextBox4.Text & ")"
        If (scelta = 19) Then Form1.testo.SelectedText = TextBox1.Text & "=" & TextBox2.Text & ".maiuscolo"
        If (scelta = 20) Then Form1.testo.SelectedText = TextBox1.Text & "=" & TextBox2.Text & ".minuscolo"
        If (scelta = 21) Then Form1.testo.SelectedText = "eleva.a.potenza(" & TextBox1.Text & "," & TextBox2.Text & ")"
        If (scelta = 22) Then Form1.testo.SelectedText = "radice.quadrata(" & TextBox1.Text & ")"
        If (scelta = 23) Then Form1.testo.SelectedText = "arrotonda.per.eccesso(" & TextBox1.Text & ")"
        If (scelta = 24) Then Form1.testo.SelectedText = "arrotonda.per.difetto(" & TextBox1.Text & ")"
        ' Code 25 builds a scaled and offset expression from the two bounds instead of a call.
        ' With TextBox1 "2" and TextBox2 "5" the result is (numero.casuale * (5-2+1))+2, a span of
        ' 4 added to the lower bound. TextBox1 is used twice, so the same lower bound is both
        ' subtracted and added.
        If (scelta = 25) Then Form1.testo.SelectedText = "(numero.casuale * (" & TextBox2.Text & "-" & TextBox1.Text & "+1))+" & TextBox1.Text
        If (scelta = 26) Then Form1.testo.SelectedText = TextBox1.Text & "=crea.data"
        If (scelta = 27) Then Form1.testo.SelectedText = TextBox1.Text & ".preleva.anno"
        If (scelta = 28) Then Form1.testo.SelectedText = TextBox1.Text & ".preleva.mese"
        If (scelta = 29) Then Form1.testo.SelectedText = TextBox1.Text & ".preleva.giorno"
        If (scelta = 30) Then Form1.testo.SelectedText = TextBox1.Text & ".preleva.giorno.settimana"
        If (scelta = 31) Then Form1.testo.SelectedText = TextBox1.Text & ".preleva.ore"
        If (scelta = 32) Then Form1.testo.SelectedText = TextBox1.Text & ".preleva.minuti"
        If (scelta = 33) Then Form1.testo.SelectedText = TextBox1.Text & ".preleva.secondi"
        ' Code 34 can make up to three SelectedText assignments. Each assignment replaces the
        ' selection and leaves the caret just after the inserted text, so the optional
        ' altrimenti.se and altrimenti blocks land after fine.se in that order. Each block has an
        ' empty line between its opening and closing keyword for the body.
        If (scelta = 34) Then
            Form1.testo.SelectedText = "se (" & TextBox1.Text & ")" & vbCrLf & vbCrLf & "fine.se" & vbCrLf
            ' An empty TextBox2 skips the altrimenti.se block entirely, and CheckBox1 alone
            ' decides the altrimenti block. Example: condition "alfa maggiore.di 10", an empty
            ' TextBox2 and a checked box give se (alfa maggiore.di 10), a blank line and fine.se,
            ' then altrimenti, a blank line and fine.altrimenti.
            If (TextBox2.Text <> "") Then Form1.testo.SelectedText = "altrimenti.se (" & TextBox2.Text & ")" & vbCrLf & vbCrLf & "fine.altrimenti.se" & vbCrLf
            If (CheckBox1.Checked = True) Then Form1.testo.SelectedText = "altrimenti" & vbCrLf & vbCrLf & "fine.altrimenti" & vbCrLf
        End If

        ' Codes 35 and 36 wrap the typed header in a block whose opening and closing lines sit
        ' directly together, with no blank body line as in code 34.
        If (scelta = 35) Then Form1.testo.SelectedText = "fino.a.che (" & TextBox1.Text & ")" & vbCrLf & "fine.fino.a.che" & vbCrLf
        If (scelta = 36) Then Form1.testo.SelectedText = "considera (" & TextBox1.Text & ")" & vbCrLf & "fine.considera" & vbCrLf
        ' salva is always written as the fixed third argument; only the file name and the content
        ' come from the inputs.
        If (scelta = 37) Then Form1.testo.SelectedText = "scrivi.file (" & TextBox1.Text & "," & TextBox2.Text & ",salva)" & vbCrLf
        If (scelta = 38) Then Form1.testo.SelectedText = TextBox1.Text & "=leggi.file (" & TextBox2.Text & ")" & vbCrLf
        ' The form closes after every code, including 0, so inserting another snippet needs the
        ' form to be opened again.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Single-input modes such as this one show only Label1, Label4 and TextBox1, because their
    ''' Button1 branch reads only TextBox1.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        cancella()
        scelta = 2
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label4.Text = "Es: ferma.ripeti(nome_variabile)"
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        cancella()
        scelta = 3
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label4.Text = "Es: variabile=nome.app()"
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        cancella()
        scelta = 4
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label4.Text = "Es: variabile=livello.batteria()"
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        cancella()
        scelta = 5
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label4.Text = "Es: variabile=appunti()"
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        cancella()
        scelta = 6
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label4.Text = "Es: variabile=lunghezza.schermo()"
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        cancella()
        scelta = 7
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label4.Text = "Es: variabile=larghezza.schermo()"
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        cancella()
        scelta = 8
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label4.Text = "Es: variabile=spazio.libero()"
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        cancella()
        scelta = 9
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label4.Text = "Es: variabile=modello.cellulare()"
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        cancella()
        scelta = 10
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label4.Text = "Es: variabile=sistema.operativo()"
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        cancella()
        scelta = 11
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label4.Text = "Es: variabile=nome.utente()"
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        cancella()
        scelta = 12
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label4.Text = "Es: variabile=volume.sistema()"
    End Sub

    ''' <summary>
    ''' In mode 13, TextBox1 holds a numeric argument rather than a variable name, and it is placed
    ''' inside arrotonda(...) with no assignment before it.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        cancella()
        scelta = 13
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Numero da arrotondare"
        Label4.Text = "Es: arrotonda(2.5)"
    End Sub

    ''' <summary>
    ''' Inserts pi.greco with a line break directly and closes. It does not set scelta or read any
    ''' input, so the hidden fields have no effect on what is inserted.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        cancella()
        Form1.testo.SelectedText = "pi.greco" & vbCrLf
        Me.Close()
    End Sub

    ''' <summary>
    ''' Chr(34) is the double quote, so the example in Label4 shows the separator written as a
    ''' quoted string, which the user must also type that way in TextBox3.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click

        cancella()
        scelta = 14
        Label1.Show()
        Label2.Show()
        Label3.Show()
        Label4.Show()
        TextBox1.Show()
        TextBox2.Show()
        TextBox3.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label2.Text = "Stringa da dividere"
        Label3.Text = "Carattere dove dividerla"
        Label4.Text = "Es: variabile=provola.dividi(" & Chr(34) & "." & Chr(34) & ") - equivale a dividere la variabile provola dove trova il punto"
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        cancella()
        scelta = 15
        Label1.Show()
        Label2.Show()
        Label3.Show()
        Label4.Show()
        TextBox1.Show()
        TextBox2.Show()
        TextBox3.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label2.Text = "Stringa da esaminare"
        Label3.Text = "Parola da cercare"
        Label4.Text = "Es: variabile=provola.contiene(" & Chr(34) & "per" & Chr(34) & ") - equivale a verificare se la variabile provola contiene la parola per"
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        cancella()
        scelta = 16
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Stringa da verificare"
        Label4.Text = "Es: lunghezza(parola) - equivale a verificare la lunghezza della stringa parola"
    End Sub

    ''' <summary>
    ''' Modes 17 and 18 are the only ones that show Label5 and TextBox4, the fourth input their
    ''' Button1 branches read.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        cancella()
        scelta = 17
        Label1.Show()
        Label2.Show()
        Label3.Show()
        Label4.Show()
        Label5.Show()
        TextBox1.Show()
        TextBox2.Show()
        TextBox3.Show()
        TextBox4.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label2.Text = "Nome della stringa"
        Label3.Text = "Preleva da carattere nr."
        Label5.Text = "fino al carattere nr."
        Label4.Text = "Es: variabile=provola.porzione(3,9) - equivale a inserire nella variabile i caratteri dal 3 al 9 della stringa provola"
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        cancella()
        scelta = 18
        Label1.Show()
        Label2.Show()
        Label3.Show()
        Label4.Show()
        Label5.Show()
        TextBox1.Show()
        TextBox2.Show()
        TextBox3.Show()
        TextBox4.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label2.Text = "Nome della stringa"
        Label3.Text = "Parola da sostituire"
        Label5.Text = "Nuova parola"
        ' Chr(39) puts single quotes around the words in the descriptive part of the example,
        ' while the Chr(34) double quotes mark them as string literals inside the snippet itself.
        Label4.Text = "Es: variabile=provola.sostituisci(" & Chr(34) & "casa" & Chr(34) & "," & Chr(34) & "cava" & Chr(34) & ") - equivale a inserire nella variabile, la stringa provola, dove viene sostituita la parola " & Chr(39) & "casa" & Chr(39) & " con la parola " & Chr(39) & "cava" & Chr(39)

    End Sub

    ''' <summary>
    ''' Hides all inputs at load so none appear until a mode button is clicked and reveals the ones
    ''' it needs.
    ''' </summary>
    Private Sub Form11_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cancella()
    End Sub

    ''' <summary>
    ''' Modes 19 and 20 read only TextBox1 and TextBox2, and the result has no parentheses, for
    ''' example variabile=provola.maiuscolo.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        cancella()
        scelta = 19
        Label1.Show()
        Label2.Show()
        Label4.Show()
        TextBox1.Show()
        TextBox2.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label2.Text = "Nome della stringa"
        Label4.Text = "Es: variabile=provola.maiuscolo - equivale a convertire la variabile provola tutta in maiuscolo"

    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        cancella()
        scelta = 20
        Label1.Show()
        Label2.Show()
        Label4.Show()
        TextBox1.Show()
        TextBox2.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label2.Text = "Nome della stringa"
        Label4.Text = "Es: variabile=provola.minuscolo - equivale a convertire la variabile provola tutta in minuscolo"
    End Sub

    ''' <summary>
    ''' In mode 21, TextBox1 is the base and TextBox2 the exponent, written in that order as
    ''' eleva.a.potenza(base,exponent).
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        cancella()
        scelta = 21
        Label1.Show()
        Label2.Show()
        Label4.Show()
        TextBox1.Show()
        TextBox2.Show()
        Button1.Show()
        Label1.Text = "Numero da elevare a potenza"
        Label2.Text = "potenza di elevazione"
        Label4.Text = "Es: eleva.a.potenza(2,5)"
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        cancella()
        scelta = 22
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Numero a cui calcolare radice quadrata"
        Label4.Text = "Es: radice.quadrata(122)"
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        cancella()
        scelta = 23
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Numero da arrotondare"
        Label4.Text = "Es: arrotonda.per.eccesso(7.2)"
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        cancella()
        scelta = 24
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Numero da arrotondare"
        Label4.Text = "Es: arrotonda.per.difetto(7.2)"
    End Sub

    ''' <summary>
    ''' TextBox1 is the lower bound and TextBox2 the upper bound. Button1 subtracts them as upper
    ''' minus lower, so swapping the entries makes the span negative.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        cancella()
        scelta = 25
        Label1.Show()
        Label2.Show()
        Label4.Show()
        TextBox1.Show()
        TextBox2.Show()
        Button1.Show()
        Label1.Text = "Numero di partenza"
        Label2.Text = "Numero di arrivo"
        Label4.Text = "Es: numero.casuale(2,5)"
    End Sub

    ''' <summary>
    ''' Mode 26 needs only a variable name, and crea.data is written without parentheses.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        cancella()
        scelta = 26
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome variabile"
        Label4.Text = "Es: oggetto_data=crea.data"
    End Sub

    ''' <summary>
    ''' Modes 27 to 33 share one layout: TextBox1 names an existing date object and Button1 appends
    ''' the matching preleva suffix without an assignment.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        cancella()
        scelta = 27
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome oggetto data"
        Label4.Text = "Es: oggetto_data.preleva.anno"

    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        cancella()
        scelta = 28
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome oggetto data"
        Label4.Text = "Es: oggetto_data.preleva.mese"
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        cancella()
        scelta = 29
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome oggetto data"
        Label4.Text = "Es: oggetto_data.preleva.giorno"
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        cancella()
        scelta = 30
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome oggetto data"
        Label4.Text = "Es: oggetto_data.preleva.giorno.settimana"
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        cancella()
        scelta = 31
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome oggetto data"
        Label4.Text = "Es: oggetto_data.preleva.ore"
    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        cancella()
        scelta = 32
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome oggetto data"
        Label4.Text = "Es: oggetto_data.preleva.minuti"
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        cancella()
        scelta = 33
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Nome oggetto data"
        Label4.Text = "Es: oggetto_data.preleva.secondi"
    End Sub

    ''' <summary>
    ''' Mode 34 is the only one that shows CheckBox1, and only the scelta 34 branch reads its
    ''' Checked value. An empty TextBox2 here means no altrimenti.se block.
    ''' </summary>
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        cancella()
        scelta = 34
        Label1.Show()
        Label2.Show()
        Label4.Show()
        TextBox1.Show()
        TextBox2.Show()
        CheckBox1.Show()
        Button1.Show()
        Label1.Text = "verifica se"
        Label2.Text = "altrimenti se"
        CheckBox1.Text = "altrimenti"
        Label4.Text = "Es: se (alfa maggiore.di 10)"
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        cancella()
        scelta = 35
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Fino a che"
        Label4.Text = "Es: fino.a.che (alfa minore.di 10)"
    End Sub

    ''' <summary>
    ''' The Label4 example shows a three-part header separated by semicolons. Button1 copies
    ''' TextBox1 into the parentheses unchanged, so the user types the whole header.
    ''' </summary>
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        cancella()
        scelta = 36
        Label1.Show()
        Label4.Show()
        TextBox1.Show()
        Button1.Show()
        Label1.Text = "Considera questo"
        Label4.Text = "Es: considera (x;x minore.di 10;x=x+1)"
    End Sub

    ''' <summary>
    ''' In mode 37, TextBox1 becomes the first argument (the file name) and TextBox2 the second (the
    ''' text or variable to save).
    ''' </summary>
    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        cancella()
        scelta = 37
        Label1.Show()
        Label2.Show()
        Label4.Show()
        TextBox1.Show()
        TextBox2.Show()
        Button1.Show()
        Label1.Text = "nome file"
        Label2.Text = "testo o variabile da salvare"
        Label4.Text = "Es: scrivi.file (" & Chr(34) & "/sdcard/testo.txt" & Chr(34) & "," & Chr(34) & "Mi chiamo Paolo" & Chr(34) & ",salva)"
    End Sub

    ''' <summary>
    ''' Mode 38 gives the text boxes different roles from mode 37: TextBox1 holds the receiving
    ''' variable and TextBox2 the file name.
    ''' </summary>
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        cancella()
        scelta = 38
        Label1.Show()
        Label2.Show()
        Label4.Show()
        TextBox1.Show()
        TextBox2.Show()
        Button1.Show()
        Label1.Text = "nome variabile"
        Label2.Text = "nome file"
        Label4.Text = "Es: alfa=leggi.file (" & Chr(34) & "/sdcard/testo.txt" & Chr(34) & ")"
    End Sub
End Class
