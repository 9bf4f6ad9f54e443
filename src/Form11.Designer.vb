<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form11
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 513)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(156, 510)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(275, 513)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(410, 510)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(535, 513)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Label3"
        Me.Label3.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(701, 510)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 6
        Me.TextBox3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 539)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Label4"
        Me.Label4.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(454, 583)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(156, 38)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "ESEGUI"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(11, 11)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 32)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Ripeti blocco ogni tot"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(148, 11)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(131, 32)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Ferma ripeti ogni tot"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(11, 65)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(131, 36)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "Rileva nome app"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(148, 65)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(131, 36)
        Me.Button5.TabIndex = 12
        Me.Button5.Text = "Rileva livello batteria"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(285, 65)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(131, 36)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "Testo negli appunti"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(422, 65)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(131, 36)
        Me.Button7.TabIndex = 14
        Me.Button7.Text = "Rileva lungh. display"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(559, 65)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(131, 36)
        Me.Button8.TabIndex = 15
        Me.Button8.Text = "Rileva largh. display"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(696, 65)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(131, 36)
        Me.Button9.TabIndex = 16
        Me.Button9.Text = "Rileva spazio libero in GB"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(833, 65)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(131, 36)
        Me.Button10.TabIndex = 17
        Me.Button10.Text = "Rileva modello di cellulare"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(970, 65)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(131, 36)
        Me.Button11.TabIndex = 18
        Me.Button11.Text = "Rileva versione di sistema operativo"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(12, 107)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(131, 36)
        Me.Button12.TabIndex = 19
        Me.Button12.Text = "Rileva nome utente dell'account cellulare"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(149, 107)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(131, 36)
        Me.Button13.TabIndex = 20
        Me.Button13.Text = "Rileva volume di sistema"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(11, 167)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(131, 36)
        Me.Button14.TabIndex = 21
        Me.Button14.Text = "Arrotonda numero"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(148, 167)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(131, 36)
        Me.Button15.TabIndex = 22
        Me.Button15.Text = "Pi greco"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(11, 229)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(131, 36)
        Me.Button16.TabIndex = 23
        Me.Button16.Text = "Dividi stringa"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(148, 229)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(131, 36)
        Me.Button17.TabIndex = 24
        Me.Button17.Text = "Verifica se la stringa contiene una parola"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(285, 229)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(131, 36)
        Me.Button18.TabIndex = 25
        Me.Button18.Text = "Rilevare la lunghezza di una stringa"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(422, 229)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(131, 36)
        Me.Button19.TabIndex = 26
        Me.Button19.Text = "Preleva parte di una stringa"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(818, 513)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Label5"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(989, 510)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 7
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(559, 229)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(131, 36)
        Me.Button20.TabIndex = 29
        Me.Button20.Text = "Sostituisci parola di una stringa"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(696, 229)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(131, 36)
        Me.Button21.TabIndex = 30
        Me.Button21.Text = "Converti stringa in maiuscolo"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(833, 229)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(131, 36)
        Me.Button22.TabIndex = 31
        Me.Button22.Text = "Converti stringa in minuscolo"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(285, 167)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(131, 36)
        Me.Button23.TabIndex = 32
        Me.Button23.Text = "Eleva a potenza"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(422, 167)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(131, 36)
        Me.Button24.TabIndex = 33
        Me.Button24.Text = "Radice quadrata"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(559, 167)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(131, 36)
        Me.Button25.TabIndex = 34
        Me.Button25.Text = "Arrotonda per eccesso"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(696, 167)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(131, 36)
        Me.Button26.TabIndex = 35
        Me.Button26.Text = "Arrotonda per difetto"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(833, 167)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(131, 36)
        Me.Button27.TabIndex = 36
        Me.Button27.Text = "Numero casuale"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(12, 301)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(131, 36)
        Me.Button28.TabIndex = 37
        Me.Button28.Text = "Crea data"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(149, 301)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(131, 36)
        Me.Button29.TabIndex = 38
        Me.Button29.Text = "Preleva l'anno dalla data"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(286, 301)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(131, 36)
        Me.Button30.TabIndex = 39
        Me.Button30.Text = "Preleva mese dalla data"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(423, 301)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(131, 36)
        Me.Button31.TabIndex = 40
        Me.Button31.Text = "Preleva giorno dalla data"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(560, 301)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(131, 36)
        Me.Button32.TabIndex = 41
        Me.Button32.Text = "Preleva giorno della settimana dalla data"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(696, 301)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(131, 36)
        Me.Button33.TabIndex = 42
        Me.Button33.Text = "Preleva ore dalla data"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(833, 301)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(131, 36)
        Me.Button34.TabIndex = 43
        Me.Button34.Text = "Preleva minuti dalla data"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(970, 301)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(131, 36)
        Me.Button35.TabIndex = 44
        Me.Button35.Text = "Preleva secondi dalla data"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(12, 376)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(131, 36)
        Me.Button36.TabIndex = 45
        Me.Button36.Text = "Verifica se"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(548, 512)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox1.TabIndex = 46
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(149, 376)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(131, 36)
        Me.Button37.TabIndex = 47
        Me.Button37.Text = "Fino a che"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(286, 376)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(131, 36)
        Me.Button38.TabIndex = 48
        Me.Button38.Text = "Considera"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(11, 438)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(131, 36)
        Me.Button39.TabIndex = 49
        Me.Button39.Text = "Scrivi file di testo"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(148, 438)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(131, 36)
        Me.Button40.TabIndex = 50
        Me.Button40.Text = "Leggi file di testo"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Form11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1119, 630)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form11"
        Me.Text = "Aggiungi istruzione"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
End Class
