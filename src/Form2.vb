''' <summary>
''' Inserts a generated screen-creation snippet into Form1's testo editor at its caret and then
''' closes this dialog. Every button handler runs the same sequence and differs only in the second
''' layout string it stores. The sequence is: set posizioneschermo1 and posizioneschermo2, write
''' "name=crea.schermo", write the bracketed layout pair with a line break and an add call, then
''' write "(name)". TextBox2 supplies the screen name and TextBox3 an optional target. An empty
''' TextBox3 selects the plain "aggiungi.schermo" form; otherwise the add call is
''' "&lt;TextBox3&gt;.aggiungi.a.schermo".
''' </summary>
Public Class Form2
    ''' <summary>
    ''' This button uses layout "lineare" with "orizzontale". For example, with TextBox2 "s1" and
    ''' TextBox3 empty, the editor receives "s1=crea.schermo(lineare,orizzontale)", then a CRLF,
    ''' then "aggiungi.schermo(s1)", with no line break at the end.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' The pair is assigned to posizioneschermo1 and posizioneschermo2 rather than to locals,
        ' and both are read back below to build the bracketed layout text.
        posizioneschermo1 = "lineare"
        posizioneschermo2 = "orizzontale"
        ' Each assignment to SelectedText replaces any selection in testo and leaves the caret
        ' after the inserted text, so the three writes land one after another as a single
        ' contiguous snippet.
        Form1.testo.SelectedText = TextBox2.Text + "=crea.schermo"
        ' Only an exactly empty string counts as no target. A name made of spaces is still treated
        ' as a target and produces " .aggiungi.a.schermo".
        If TextBox3.Text = "" Then
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + "aggiungi.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        Else
            ' With TextBox3 set to "p", the second line reads "p.aggiungi.a.schermo" instead, and
            ' "(s1)" still follows it.
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + TextBox3.Text + ".aggiungi.a.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        End If
        ' The dialog closes only after all three writes. An empty TextBox2 still produces
        ' "=crea.schermo" and an empty "()" at the end.
        Close()
    End Sub
    ''' <summary>
    ''' This button follows the same sequence with "orizzontale,pienox", so the bracket holds three
    ''' comma-separated items: "(lineare,orizzontale,pienox)".
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        posizioneschermo1 = "lineare"
        posizioneschermo2 = "orizzontale,pienox"
        Form1.testo.SelectedText = TextBox2.Text + "=crea.schermo"
        If TextBox3.Text = "" Then
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + "aggiungi.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        Else
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + TextBox3.Text + ".aggiungi.a.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        End If
        Close()
    End Sub
    ''' <summary>
    ''' This button follows the same sequence with the vertical layout, producing
    ''' "(lineare,verticale)".
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        posizioneschermo1 = "lineare"
        posizioneschermo2 = "verticale"
        Form1.testo.SelectedText = TextBox2.Text + "=crea.schermo"
        If TextBox3.Text = "" Then
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + "aggiungi.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        Else
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + TextBox3.Text + ".aggiungi.a.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        End If
        Close()
    End Sub
    ''' <summary>
    ''' This button uses the vertical layout with "pienox", producing "(lineare,verticale,pienox)".
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        posizioneschermo1 = "lineare"
        posizioneschermo2 = "verticale,pienox"
        Form1.testo.SelectedText = TextBox2.Text + "=crea.schermo"
        If TextBox3.Text = "" Then
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + "aggiungi.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        Else
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + TextBox3.Text + ".aggiungi.a.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        End If
        Close()
    End Sub
    ''' <summary>
    ''' This button uses the horizontal layout with "pienoy", producing
    ''' "(lineare,orizzontale,pienoy)".
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        posizioneschermo1 = "lineare"
        posizioneschermo2 = "orizzontale,pienoy"
        Form1.testo.SelectedText = TextBox2.Text + "=crea.schermo"
        If TextBox3.Text = "" Then
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + "aggiungi.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        Else
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + TextBox3.Text + ".aggiungi.a.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        End If
        Close()
    End Sub
    ''' <summary>
    ''' This button uses the horizontal layout with "pienoxy", producing
    ''' "(lineare,orizzontale,pienoxy)".
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        posizioneschermo1 = "lineare"
        posizioneschermo2 = "orizzontale,pienoxy"
        Form1.testo.SelectedText = TextBox2.Text + "=crea.schermo"
        If TextBox3.Text = "" Then
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + "aggiungi.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        Else
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + TextBox3.Text + ".aggiungi.a.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        End If
        Close()
    End Sub
    ''' <summary>
    ''' This button uses the vertical layout with "pienoy", producing "(lineare,verticale,pienoy)".
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        posizioneschermo1 = "lineare"
        posizioneschermo2 = "verticale,pienoy"
        Form1.testo.SelectedText = TextBox2.Text + "=crea.schermo"
        If TextBox3.Text = "" Then
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + "aggiungi.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        Else
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + TextBox3.Text + ".aggiungi.a.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        End If
        Close()
    End Sub
    ''' <summary>
    ''' This button uses the vertical layout with "pienoxy", producing
    ''' "(lineare,verticale,pienoxy)".
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        posizioneschermo1 = "lineare"
        posizioneschermo2 = "verticale,pienoxy"
        Form1.testo.SelectedText = TextBox2.Text + "=crea.schermo"
        If TextBox3.Text = "" Then
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + "aggiungi.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        Else
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + TextBox3.Text + ".aggiungi.a.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        End If
        Close()
    End Sub
    ''' <summary>
    ''' This is the only handler using "centrale", paired with "pienoxy", producing
    ''' "(lineare,centrale,pienoxy)".
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        posizioneschermo1 = "lineare"
        posizioneschermo2 = "centrale,pienoxy"
        Form1.testo.SelectedText = TextBox2.Text + "=crea.schermo"
        If TextBox3.Text = "" Then
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + "aggiungi.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        Else
            Form1.testo.SelectedText = "(" + posizioneschermo1 + "," + posizioneschermo2 + ")" + vbCrLf + TextBox3.Text + ".aggiungi.a.schermo"
            Form1.testo.SelectedText = "(" + TextBox2.Text + ")"
        End If
        Close()
    End Sub
End Class
