''' <summary>
''' Runs a practice form that draws a random whole number in a range picked from the menu, shows it
''' in figures and builds its Italian words in Lbl_Traduzione, which the user retypes in
''' Txt_Lettere. Btn_Nuovo_Click zeroes the shared place fields and calls the Compila step for the
''' largest place of the range. Each step appends its word, subtracts its part from Numero and calls
''' the next smaller step, down to CompilaUnita. Txt_Lettere_TextChanged checks each new letter
''' against those words, and Controlla ends the exercise on a full match.
''' </summary>
Public Class Traduttore
    ''' <summary>
    ''' Each Compila step subtracts the part it has written, so the next, smaller step sees only the
    ''' remainder, and CompilaUnita leaves it at 0. For 258347 it goes 258347, 58347, 347, 47, 7 and
    ''' then 0.
    ''' </summary>
    Private Numero As Integer           'numero da tradurre nel loop
    Private Unita As Integer
    ''' <summary>
    ''' Units digit found by CompilaDecine after it picks a tens word; CompilaUnita skips its own
    ''' word when this is 1.
    ''' </summary>
    Private Decina As Integer
    ''' <summary>
    ''' Tens digit of the last two places; CompilaUnita subtracts Decine * 10 to reach the units, so
    ''' it must be 0 when the number has no tens.
    ''' </summary>
    Private Decine As Integer
    Private Centinaia As Integer
    ''' <summary>
    ''' Holds the last two digits below the hundreds, 0 to 99: for 385 it is 85, which picks the
    ''' short form TRECENT.
    ''' </summary>
    Private Centina As Integer          ' decine dentro centinaia
    ''' <summary>
    ''' Thousands digit, assigned only when the remainder reaching CompilaMigliaia is at least 1000,
    ''' which happens only when there are no tens of thousands.
    ''' </summary>
    Private Migliaia As Integer
    ''' <summary>
    ''' A count of whole thousands from 10 to 99, not a single digit: for 58347 it is 58, so
    ''' CompilaDecineMigliaia writes CINQUANTOTTOMILA and leaves no thousands for CompilaMigliaia.
    ''' </summary>
    Private DecineMigliaia As Integer
    ''' <summary>
    ''' Hundred-thousands digit, 1 to 9 in the largest range.
    ''' </summary>
    Private CentinaiaMigliaia As Integer
    ''' <summary>
    ''' Holds the ten-thousands digit, or 8 when that digit is 0 and the thousands digit is 8. The
    ''' value 8 makes CompilaCentinaiaMigliaia write the short hundreds form.
    ''' </summary>
    Private Centinami As Integer        ' centinaia dentro migliaia
    ''' <summary>
    ''' Minimo is the inclusive and Limite the exclusive bound passed to Random.Next, so 1 and 10
    ''' give 1 to 9.
    ''' </summary>
    Private Minimo As Integer
    Private Limite As Integer
    ''' <summary>
    ''' Exactly one of these six flags is True at a time: the Load handler and each range menu
    ''' handler set one and clear the rest, so Btn_Nuovo_Click runs a single range block.
    ''' </summary>
    Private LimiteUnita As Boolean
    Private LimiteDecine As Boolean
    Private LimiteCentinaia As Boolean
    Private LimiteMigliaia As Boolean
    Private LimiteDecineMigliaia As Boolean
    Private LimiteCentinaiaMigliaia As Boolean
    ''' <summary>
    ''' Scratch values of Txt_Lettere_TextChanged: the expected words, their lower- and upper-case
    ''' forms, and the typed length.
    ''' </summary>
    Private Risultato As String
    Private Caratteri As Integer
    Private Testomaiuscolo As String
    Private Testominuscolo As String
    Private Corretto As String
    Private Property MaskedTextBox As System.Windows.Forms.MaskedTextBox


    ''' <summary>
    ''' Starts in the 1 to 9 range in guided mode, with Btn_Soluzione hidden until the user types.
    ''' </summary>
    Private Sub Traduttore_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LimiteUnita = True          'parte dal limite 9 senza bisogno di premere QUI CHEK come da load della barra menu
        LimiteDecine = False
        LimiteCentinaia = False
        LimiteMigliaia = False
        LimiteDecineMigliaia = False
        LimiteCentinaiaMigliaia = False

        Lbl_Lettere.Text = "SCRIVI IL NUMERO IN LETTERE"
        Lbl_Nuovo.Text = "PREMI NUOVO PER INIZIARE"
        ' Shows the largest number of the current range.
        Lbl_Limite.Text = 9
        Lbl_Guida.Text = "Guidato"
        ' Txt_Lettere_TextChanged shows it again as soon as the answer text changes.
        Btn_Soluzione.Visible = False

    End Sub

    ''' <summary>
    ''' Starts an exercise: clears the display, zeroes the place fields, draws a number in the
    ''' selected range, shows it and builds its words. Each range block calls the Compila step for
    ''' its largest place, which chains down through the smaller steps to CompilaUnita, so a 5-digit
    ''' number passes through five steps.
    ''' </summary>
    Private Sub Btn_Nuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Nuovo.Click
        Txt_Numero.Text = ""
        Lbl_Conferma.Text = ""
        ' Cleared while Lbl_Traduzione still holds the previous words, so any TextChanged this
        ' raises compares an empty answer with a non-empty solution and does not call Controlla.
        Txt_Lettere.Text = ""
        ' Must be empty before any Compila step runs, since every step appends to it.
        Lbl_Traduzione.Text = ""

        ' The steps assign most place fields only when their place is non-zero, so a value left
        ' from the previous number would be spelled again; for 305 CompilaUnita computes 5 -
        ' Decine * 10 and needs Decine at 0. Centina and Centinami are assigned before use and
        ' need no reset here.
        Numero = 0
        Unita = 0
        Decina = 0
        Decine = 0              ' fanno pari con centinaia, migliaia, decine di migliaia e centinaia di migliaia ...
        Centinaia = 0
        Migliaia = 0
        DecineMigliaia = 0
        CentinaiaMigliaia = 0

        ' Back to size 18 for the shorter ranges; the two largest ranges set 14 below.
        Lbl_Traduzione.Font = New Font("Sans Serif", 18)
        Txt_Lettere.Font = New Font("Sans Serif", 18)

        Dim Ran As New Random()
        Randomize()

        ' Only the block whose flag is True runs, since the menu handlers keep a single flag set.
        If LimiteUnita = True Then
            Minimo = 1
            Limite = 10
            Lbl_Limite.Text = 9
            ' Next excludes Limite, so this gives 1 to 9; the other blocks give 10 to 99, 100 to
            ' 999 and so on up to 999999.
            Numero = Ran.Next(Minimo, Limite)             'numero da tradurre, entro il limite
            Randomize()
            ' Compila must show the figures before the words are built, because the chain of steps
            ' ends with Numero at 0.
            Compila()
            CompilaUnita()
        End If

        If LimiteDecine = True Then
            Minimo = 10
            Limite = 100
            Lbl_Limite.Text = 99
            Numero = Ran.Next(Minimo, Limite)             'numero da tradurre, entro il limite
            Randomize()
            Compila()
            CompilaDecine()
        End If

        If LimiteCentinaia = True Then
            Minimo = 100
            Limite = 1000
            Lbl_Limite.Text = 999
            Numero = Ran.Next(Minimo, Limite)             'numero da tradurre, entro il limite
            Randomize()
            Compila()
            CompilaCentinaia()
        End If

        If LimiteMigliaia = True Then
            Minimo = 1000
            Limite = 10000
            Lbl_Limite.Text = "9.999"
            Numero = Ran.Next(Minimo, Limite)             'numero da tradurre, entro il limite
            Randomize()
            Compila()
            ' Example: 1234 gives MILLE from CompilaMigliaia, then DUECENTOTRENTAQUATTRO from the
            ' smaller steps.
            CompilaMigliaia()
        End If

        If LimiteDecineMigliaia = True Then
            Minimo = 10000
            Limite = 100000
            Lbl_Limite.Text = "99.999"
            Numero = Ran.Next(Minimo, Limite)             'numero da tradurre, entro il limite
            Randomize()
            ' Size 14 for the 5- and 6-digit ranges; new font objects are set on every number.
            Lbl_Traduzione.Font = New Font("Sans Serif", 14)
            Txt_Lettere.Font = New Font("Sans Serif", 14)
            Compila()
            ' Example: 47312 gives QUARANTASETTEMILA from DecineMigliaia 47, nothing from
            ' CompilaMigliaia, then TRECENTODODICI.
            CompilaDecineMigliaia()
        End If

        If LimiteCentinaiaMigliaia = True Then
            Minimo = 100000
            Limite = 1000000
            Lbl_Limite.Text = "999.999"
            Numero = Ran.Next(Minimo, Limite)             'numero da tradurre, entro il limite
            Randomize()
            Lbl_Traduzione.Font = New Font("Sans Serif", 14)
            Txt_Lettere.Font = New Font("Sans Serif", 14)
            Compila()
            ' Example: 201500 gives DUECENTO, no MILA because 1500 is over 999, then UNMILA from
            ' CompilaMigliaia and CINQUECENTO.
            CompilaCentinaiaMigliaia()
        End If

        Lbl_Verifica.Text = ""
        Btn_Verifica.Visible = False
        ' Hidden again because clearing a non-empty Txt_Lettere above raised TextChanged, which
        ' makes it visible.
        Btn_Soluzione.Visible = False
    End Sub

    ''' <summary>
    ''' Writes the figures into Txt_Numero and opens Txt_Lettere for typing. The custom format
    ''' groups thousands with the current culture's separator, so 258347 shows as 258.347 under
    ''' Italian settings and 258,347 under English ones; numbers under 1000 get no separator.
    ''' </summary>
    Private Sub Compila()                          ' compila il numero da tradurre 
        Txt_Numero.Text = Format(Numero, "###,###,###")

        Lbl_Lettere.Visible = True
        Lbl_Nuovo.Text = ""
        Txt_Lettere.Enabled = True
    End Sub

    ''' <summary>
    ''' Used by the range menu handlers; it empties the display but leaves Numero and the place
    ''' fields alone, which Btn_Nuovo_Click zeroes before the next number.
    ''' </summary>
    Private Sub Pulisci()                        ' azzera label e textbox dopo le voci dalla barra menu
        Txt_Numero.Text = ""
        ' Txt_Lettere is cleared before Lbl_Traduzione, so a TextChanged raised here still
        ' compares against the old words and reports no match.
        Txt_Lettere.Text = ""
        Lbl_Traduzione.Text = ""
        Lbl_Conferma.Text = ""
        Lbl_Nuovo.Text = "PREMI NUOVO PER INIZIARE"
        Lbl_Verifica.Text = ""
    End Sub

    ''' <summary>
    ''' Selects the 1 to 9 range; it only sets the flags and clears the display, and the range takes
    ''' effect at the next Btn_Nuovo_Click.
    ''' </summary>
    Private Sub Mnu_Unita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Unita.Click
        LimiteUnita = True
        LimiteDecine = False
        LimiteCentinaia = False
        LimiteMigliaia = False
        LimiteDecineMigliaia = False
        LimiteCentinaiaMigliaia = False
        Pulisci()
        Lbl_Limite.Text = "9"
        ' Lbl_Lettere stays hidden until Compila shows it for a new number.
        Lbl_Lettere.Visible = False

    End Sub

    ''' <summary>
    ''' Same steps as Mnu_Unita_Click, for the 10 to 99 range.
    ''' </summary>
    Private Sub Mnu_Decine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Decine.Click
        LimiteUnita = False
        LimiteDecine = True
        LimiteCentinaia = False
        LimiteMigliaia = False
        LimiteDecineMigliaia = False
        LimiteCentinaiaMigliaia = False
        Pulisci()
        Lbl_Limite.Text = "99"
        Lbl_Lettere.Visible = False
    End Sub

    Private Sub Mnu_Centinaia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Centinaia.Click
        LimiteUnita = False
        LimiteDecine = False
        LimiteCentinaia = True
        LimiteMigliaia = False
        LimiteDecineMigliaia = False
        LimiteCentinaiaMigliaia = False
        Pulisci()
        Lbl_Limite.Text = "999"
        Lbl_Lettere.Visible = False

    End Sub

    Private Sub Mnu_Migliaia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Migliaia.Click
        LimiteUnita = False
        LimiteDecine = False
        LimiteCentinaia = False
        LimiteMigliaia = True
        LimiteDecineMigliaia = False
        LimiteCentinaiaMigliaia = False
        Pulisci()
        Lbl_Limite.Text = "9.999"
        Lbl_Lettere.Visible = False
    End Sub

    Private Sub Mnu_DecineMigliaia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_DecineMigliaia.Click
        LimiteUnita = False
        LimiteDecine = False
        LimiteCentinaia = False
        LimiteMigliaia = False
        LimiteDecineMigliaia = True
        LimiteCentinaiaMigliaia = False
        Pulisci()
        Lbl_Limite.Text = "99.999"
        Lbl_Lettere.Visible = False
    End Sub

    ''' <summary>
    ''' Unlike the other range handlers, also sets the smaller font at once, so the empty fields
    ''' already match the size Btn_Nuovo_Click will use for this range.
    ''' </summary>
    Private Sub Mnu_CentinaiaMigliaia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_CentinaiaMigliaia.Click
        LimiteUnita = False
        LimiteDecine = False
        LimiteCentinaia = False
        LimiteMigliaia = False
        LimiteDecineMigliaia = False
        LimiteCentinaiaMigliaia = True
        Pulisci()
        Lbl_Traduzione.Font = New Font("Sans Serif", 14)
        Txt_Lettere.Font = New Font("Sans Serif", 14)
        Lbl_Limite.Text = "999.999"
        Lbl_Lettere.Visible = False
    End Sub

    Private Sub GuidatoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuidatoToolStripMenuItem.Click
    End Sub

    ''' <summary>
    ''' Hides the built words so the user types unaided; Txt_Lettere_TextChanged still reads
    ''' Lbl_Traduzione.Text, so checking works the same while the label is hidden.
    ''' </summary>
    Private Sub Mnu_SenzaGuida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_SenzaGuida.Click
        Lbl_Traduzione.Visible = False
        Lbl_Euro2.Visible = False
        Lbl_Guida.Text = "Non Guidato"
    End Sub

    ''' <summary>
    ''' Shows the words again, together with Lbl_Euro2.
    ''' </summary>
    Private Sub Mnu_ConGuida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_ConGuida.Click
        Lbl_Traduzione.Visible = True
        Lbl_Euro2.Visible = True
        Lbl_Guida.Text = "Guidato"
    End Sub

    ''' <summary>
    ''' End stops the program at once, without raising the form's closing events.
    ''' </summary>
    Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub Txt_Lettere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Lettere.Click

    End Sub

    ''' <summary>
    ''' Runs on every change to the answer, typed or set in code. It compares only the last
    ''' character with the character at the same position of the solution, in either case, so "venT"
    ''' is accepted letter by letter against VENTI. A wrong letter, or an answer longer than the
    ''' solution, puts the form in the error state until Btn_Verifica is pressed.
    ''' </summary>
    Private Sub Txt_Lettere_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Lettere.TextChanged

        ' Read even when Lbl_Traduzione is hidden in unguided mode.
        Risultato = Lbl_Traduzione.Text
        Testominuscolo = Risultato.ToLower
        Testomaiuscolo = Risultato.ToUpper
        ' The length of the whole answer serves as the position of its last letter.
        Caratteri = Txt_Lettere.Text.Length
        ' Visible from the first change, also when the change only empties the box.
        Btn_Soluzione.Visible = True
        If Caratteri > 0 Then
            ' OrElse stops before Substring when the answer is longer than the solution, where
            ' Caratteri - 1 would be past its end: with solution UNO the answer UNOX gives 4 > 3
            ' and goes straight to the error branch. Otherwise the letter fails only when it
            ' differs from both the upper- and lower-case letter of the solution.
            If Caratteri > Testomaiuscolo.Length OrElse (Testomaiuscolo.Substring(Caratteri - 1, 1) <> Txt_Lettere.Text.Substring(Caratteri - 1, 1) And Testominuscolo.Substring(Caratteri - 1, 1) <> Txt_Lettere.Text.Substring(Caratteri - 1, 1)) Then
                Lbl_Verifica.Text = "Errore"
                Beep()
                Beep()
                ' Locks the box so nothing more is typed after a wrong letter; Btn_Verifica_Click
                ' unlocks it so the user can delete that letter, which raises this handler again
                ' with a shorter answer.
                Txt_Lettere.Enabled = False
                Btn_Verifica.Visible = True
                Btn_Verifica.Enabled = True
                Btn_Verifica.Focus()
            Else
                ' The new last letter matches, so an earlier error message is cleared.
                Lbl_Verifica.Text = ""
                Btn_Verifica.Visible = False
            End If
        End If

        ' An emptied box clears the error state; Caratteri is 0 then, so the letter check above
        ' was skipped.
        If Txt_Lettere.Text = "" Then
            Lbl_Verifica.Text = ""
            Btn_Verifica.Visible = False
        End If

        ' The exercise completes when the whole answer equals the label text, whatever its case.
        If Txt_Lettere.Text.ToUpper = Testomaiuscolo Then
            Call Controlla()
        End If

    End Sub
    ''' <summary>
    ''' Ends an exercise after a full match: it praises the answer, locks the answer box and
    ''' Btn_Verifica, hides Btn_Soluzione and moves focus to Btn_Nuovo for the next number. It runs
    ''' from Txt_Lettere_TextChanged, also when Btn_Soluzione_Click fills in the answer.
    ''' </summary>
    Private Sub Controlla()
        Lbl_Verifica.Text = ""
        Lbl_Conferma.Text = "BENISSIMO"
        Beep()
        Txt_Lettere.Enabled = False
        Btn_Verifica.Enabled = False
        Btn_Soluzione.Visible = False
        Lbl_Nuovo.Text = "PREMI NUOVO"
        ' Compila shows Lbl_Lettere again for the next number.
        Lbl_Lettere.Visible = False
        Btn_Nuovo.Enabled = True
        Btn_Nuovo.Focus()
    End Sub

    ''' <summary>
    ''' Copies the solution into Txt_Lettere, which raises TextChanged; the last letter matches and
    ''' the whole text equals the solution, so Controlla runs and ends the exercise. The lines after
    ''' it then clear the praise Controlla wrote, so a shown solution finishes without BENISSIMO.
    ''' </summary>
    Private Sub Btn_Soluzione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Soluzione.Click
        Txt_Lettere.Text = Lbl_Traduzione.Text
        Lbl_Conferma.Text = ""
        ' Also hidden in case an earlier error had shown it before the solution was asked for.
        Btn_Verifica.Visible = False

    End Sub

    Private Sub LimitiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitiToolStripMenuItem.Click

    End Sub

    Private Sub Lbl_Conferma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_Conferma.Click

    End Sub

    ''' <summary>
    ''' Same immediate End as the menu exit above.
    ''' </summary>
    Private Sub Btn_Esci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Esci.Click
        End
    End Sub

    Private Sub InformazionisuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformazionisuToolStripMenuItem.Click
        MsgBox("       Lumo 2016")

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Timer1 ticks every 1000 ms. Day and month names follow the current culture, and "HH" is
        ' a 24-hour clock.
        Lbl_Data.Text = "Oggi è " & Format(Now(), "dddd, dd MMMM yyyy. ") & "Sono le " & Format(Now(), "HH:mm:ss.")
    End Sub

    ''' <summary>
    ''' Leaves the error state set by Txt_Lettere_TextChanged: the answer box is editable and
    ''' focused again, with the wrong letter still in it for the user to remove.
    ''' </summary>
    Private Sub Btn_Verifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Verifica.Click
        Txt_Lettere.Enabled = True
        Txt_Lettere.Focus()
    End Sub

    ''' <summary>
    ''' Spells the hundreds of thousands for Numero from 100000 to 999999, adds MILA itself when the
    ''' rest is under 1000, then passes the rest to CompilaDecineMigliaia. The hundreds word loses
    ''' its final O when the next word begins with OTTO or OTTANTA, chosen through Centinami.
    ''' </summary>
    Private Sub CompilaCentinaiaMigliaia()
        ' Int floors the Double quotient: 258347 / 100000 = 2.58347 gives 2.
        If Int(Numero / 100000) > 0 Then
            CentinaiaMigliaia = Int(Numero / 100000)
        End If

        ' Centinami starts as the ten-thousands digit. For 258347: (258347 - 200000) / 10000 = 5.
        Centinami = Int((Numero - CentinaiaMigliaia * 100000) / 10000)
        ' With no ten-thousands, a thousands digit of 8 also starts the next word with an O
        ' (OTTOMILA), so it takes the elision of Case 8 below: 208000 becomes DUECENT + OTTOMILA.
        If Centinami = 0 And Int((Numero - CentinaiaMigliaia * 100000) / 1000) = 8 Then Centinami = 8

        ' For each digit, Centinami 8 takes the short form: 280000 gives DUECENT, then OTTANTAMILA
        ' from the next step; 0 and every other value give the full form.
        Select Case CentinaiaMigliaia
            Case Is = 1
                Select Case Centinami
                    Case Is = 0
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CENTO"
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CENTO"
                End Select
            Case Is = 2
                Select Case Centinami
                    Case Is = 0
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUECENTO"
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUECENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUECENTO"
                End Select
            Case Is = 3
                Select Case Centinami
                    Case Is = 0
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRECENTO"
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRECENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRECENTO"
                End Select
            Case Is = 4
                Select Case Centinami
                    Case Is = 0
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROCENTO"
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROCENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROCENTO"
                End Select
            Case Is = 5
                Select Case Centinami
                    Case Is = 0
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUECENTO"
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUECENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUECENTO"
                End Select
            Case Is = 6
                Select Case Centinami
                    Case Is = 0
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEICENTO"
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEICENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEICENTO"
                End Select
            Case Is = 7
                Select Case Centinami
                    Case Is = 0
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTECENTO"
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTECENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTECENTO"
                End Select

            Case Is = 8
                Select Case Centinami
                    Case Is = 0
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOCENTO"
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOCENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOCENTO"
                End Select
            Case Is = 9
                Select Case Centinami
                    Case Is = 0
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVECENTO"
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVECENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVECENTO"
                End Select
        End Select

        ' Round hundreds of thousands get MILA here because no later step writes a thousands word:
        ' 500000 gives CINQUECENTOMILA.
        If Numero - CentinaiaMigliaia * 100000 = 0 Then
            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "MILA"
        End If

        ' The same when only 1 to 999 remain: 300045 gives TRECENTOMILA, then QUARANTACINQUE. From
        ' 1000 up, the thousands word of a later step carries its own MILA.
        If Numero - CentinaiaMigliaia * 100000 > 0 And Numero - CentinaiaMigliaia * 100000 < 1000 Then
            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "MILA"
        End If
        ' Only the lower five places go on to the next step.
        Numero = Numero - CentinaiaMigliaia * 100000

        Call CompilaDecineMigliaia()

    End Sub

    ''' <summary>
    ''' Spells a count of thousands from 10 to 99 as one word ending in MILA, from a table of 90
    ''' entries, and removes those thousands from Numero. Below 10000 it writes nothing and leaves
    ''' Numero as it is, so CompilaMigliaia handles the thousands digit.
    ''' </summary>
    Private Sub CompilaDecineMigliaia()

        If Int(Numero / 10000) > 0 Then
            ' Divides by 1000, not 10000, so the value keeps both the ten-thousands and the
            ' thousands digit: 58347 gives 58. It stays 0 from Btn_Nuovo_Click when Numero is
            ' under 10000.
            DecineMigliaia = Int(Numero / 1000)
        End If

        ' The table already spells the dropped vowels, as in VENTUNMILA and VENTOTTOMILA.
        Select Case DecineMigliaia
            Case Is = 10
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DIECIMILA"
            Case Is = 11
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "UNDICIMILA"
            Case Is = 12
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DODICIMILA"
            Case Is = 13
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TREDICIMILA"
            Case Is = 14
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTORDICIMILA"
            Case Is = 15
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUINDICIMILA"
            Case Is = 16
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEDICIMILA"
            Case Is = 17
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DICIASSETTEMILA"
            Case Is = 18
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DICIOTTOMILA"
            Case Is = 19
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DICIANNOVEMILA"
            Case Is = 20
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "VENTIMILA"
            Case Is = 21
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "VENTUNMILA"
            Case Is = 22
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "VENTIDUEMILA"
            Case Is = 23
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "VENTITREMILA"
            Case Is = 24
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "VENTIQUATTROMILA"
            Case Is = 25
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "VENTICINQUEMILA"
            Case Is = 26
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "VENTISEIMILA"
            Case Is = 27
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "VENTISETTEMILA"
            Case Is = 28
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "VENTOTTOMILA"
            Case Is = 29
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "VENTINOVEMILA"
            Case Is = 30
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRENTAMILA"
            Case Is = 31
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRENTUNMILA"
            Case Is = 32
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRENTADUEMILA"
            Case Is = 33
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRENTATREMILA"
            Case Is = 34
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRENTAQUATTROMILA"
            Case Is = 35
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRENTACINQUEMILA"
            Case Is = 36
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRENTASEIMILA"
            Case Is = 37
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRENTASETTEMILA"
            Case Is = 38
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRENTOTTOMILA"
            Case Is = 39
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRENTANOVEMILA"
            Case Is = 40
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUARANTAMILA"
            Case Is = 41
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUARANTUNMILA"
            Case Is = 42
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUARANTADUEMILA"
            Case Is = 43
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUARANTATREMILA"
            Case Is = 44
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUARANTAQUATTROMILA"
            Case Is = 45
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUARANTACINQUEMILA"
            Case Is = 46
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUARANTASEIMILA"
            Case Is = 47
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUARANTASETTEMILA"
            Case Is = 48
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUARANTOTTOMILA"
            Case Is = 49
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUARANTANOVEMILA"
            Case Is = 50
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUANTAMILA"
            Case Is = 51
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUANTUNMILA"
            Case Is = 52
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUANTADUEMILA"
            Case Is = 53
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUANTATREMILA"
            Case Is = 54
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUANTAQUATTROMILA"
            Case Is = 55
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUANTACINQUEMILA"
            Case Is = 56
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUANTASEIMILA"
            Case Is = 57
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUANTASETTEMILA"
            Case Is = 58
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUANTOTTOMILA"
            Case Is = 59
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUANTANOVEMILA"
            Case Is = 60
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SESSANTAMILA"
            Case Is = 61
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SESSANTUNMILA"
            Case Is = 62
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SESSANTADUEMILA"
            Case Is = 63
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SESSANTATREMILA"
            Case Is = 64
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SESSANTAQUATTROMILA"
            Case Is = 65
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SESSANTACINQUEMILA"
            Case Is = 66
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SESSANTASEIMILA"
            Case Is = 67
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SESSANTASETTEMILA"
            Case Is = 68
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SESSANTOTTOMILA"
            Case Is = 69
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SESSANTANOVEMILA"
            Case Is = 70
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTANTAMILA"
            Case Is = 71
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTANTUNMILA"
            Case Is = 72
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTANTADUEMILA"
            Case Is = 73
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTANTATREMILA"
            Case Is = 74
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTANTAQUATTROMILA"
            Case Is = 75
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTANTACINQUEMILA"
            Case Is = 76
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTANTASEIMILA"
            Case Is = 77
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTANTASETTEMILA"
            Case Is = 78
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTANTOTTOMILA"
            Case Is = 79
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTANTANOVEMILA"
            Case Is = 80
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTANTAMILA"
            Case Is = 81
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTANTUNMILA"
            Case Is = 82
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTANTADUEMILA"
            Case Is = 83
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTANTATREMILA"
            Case Is = 84
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTANTAQUATTROMILA"
            Case Is = 85
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTANTACINQUEMILA"
            Case Is = 86
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTANTASEIMILA"
            Case Is = 87
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTANTASETTEMILA"
            Case Is = 88
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTANTOTTOMILA"
            Case Is = 89
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTANTANOVEMILA"
            Case Is = 90
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVANTAMILA"
            Case Is = 91
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVANTUNMILA"
            Case Is = 92
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVANTADUEMILA"
            Case Is = 93
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVANTATREMILA"
            Case Is = 94
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVANTAQUATTROMILA"
            Case Is = 95
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVANTACINQUEMILA"
            Case Is = 96
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVANTASEIMILA"
            Case Is = 97
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVANTASETTEMILA"
            Case Is = 98
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVANTOTTOMILA"
            Case Is = 99
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVANTANOVEMILA"
        End Select

        ' With DecineMigliaia 0 this subtracts nothing; otherwise under 1000 remains, e.g. 58347 -
        ' 58000 = 347.
        Numero = Numero - DecineMigliaia * 1000
        Call CompilaMigliaia()

    End Sub

    ''' <summary>
    ''' Spells the thousands digit when Numero still holds 1000 to 9999, then removes it and calls
    ''' CompilaCentinaia. A 1 depends on what came before: MILLE alone, UNMILA after a
    ''' hundreds-of-thousands word.
    ''' </summary>
    Private Sub CompilaMigliaia()
        If Int(Numero / 1000) > 0 Then
            ' Set only when at least 1000 remains; otherwise it keeps the 0 from Btn_Nuovo_Click
            ' and no thousands word is written.
            Migliaia = Int(Numero / 1000)
        End If

        Select Case Migliaia
            Case Is = 1
                ' No higher places: 1234 gives MILLE, then DUECENTOTRENTAQUATTRO.
                If CentinaiaMigliaia = 0 And DecineMigliaia = 0 Then
                    Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "MILLE"
                End If
                If DecineMigliaia > 0 Then
                    Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "MILA"
                End If
                ' After a hundreds word with no tens of thousands: 201500 gives DUECENTO, then
                ' UNMILA.
                If CentinaiaMigliaia > 0 And DecineMigliaia = 0 Then
                    Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "UNMILA"
                End If

            Case Is = 2
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUEMILA"
            Case Is = 3
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TREMILA"
            Case Is = 4
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROMILA"
            Case Is = 5
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUEMILA"
            Case Is = 6
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEIMILA"
            Case Is = 7
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTEMILA"
            ' After a hundreds word this follows the short form chosen through Centinami, giving
            ' DUECENTOTTOMILA for 208000.
            Case Is = 8
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOMILA"
            Case Is = 9
                Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVEMILA"
        End Select
        ' Leaves the last three digits for the hundreds step.
        Numero = Numero - Migliaia * 1000
        Call CompilaCentinaia()
    End Sub

    ''' <summary>
    ''' Spells the hundreds digit, with the short form that drops the final O when the last two
    ''' digits start a word beginning with O, then removes the hundreds and calls CompilaDecine.
    ''' With no hundreds it writes nothing.
    ''' </summary>
    Private Sub CompilaCentinaia()
        ' Reset on each call, while Centinaia is assigned only for a non-zero hundreds digit and
        ' otherwise stays 0 from Btn_Nuovo_Click.
        Centina = 0

        If Int(Numero / 100) > 0 Then
            Centinaia = Int(Numero / 100)

        End If

        ' Last two digits: 385 - 300 = 85. With no hundreds, Centinaia is 0 and Centina is the
        ' whole remainder, which the Select below then ignores.
        Centina = Numero - Centinaia * 100

        Select Case Centinaia
            Case Is = 1
                ' 8 and 80 to 89 are the remainders whose word begins with OTTO or OTTANTA, so 308
                ' gives TRECENT + OTTO and 385 gives TRECENT + OTTANTACINQUE; the same eleven
                ' values recur for each digit.
                Select Case Centina
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CENT"
                    Case Is = 80
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CENT"
                    Case Is = 81
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CENT"
                    Case Is = 82
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CENT"
                    Case Is = 83
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CENT"
                    Case Is = 84
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CENT"
                    Case Is = 85
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CENT"
                    Case Is = 86
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CENT"
                    Case Is = 87
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CENT"
                    Case Is = 88
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CENT"
                    Case Is = 89
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CENTO"
                End Select
            Case Is = 2
                Select Case Centina
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUECENT"
                    Case Is = 80
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUECENT"
                    Case Is = 81
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUECENT"
                    Case Is = 82
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUECENT"
                    Case Is = 83
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUECENT"
                    Case Is = 84
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUECENT"
                    Case Is = 85
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUECENT"
                    Case Is = 86
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUECENT"
                    Case Is = 87
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUECENT"
                    Case Is = 88
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUECENT"
                    Case Is = 89
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUECENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUECENTO"
                End Select
            Case Is = 3
                Select Case Centina
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRECENT"
                    Case Is = 80
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRECENT"
                    Case Is = 81
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRECENT"
                    Case Is = 82
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRECENT"
                    Case Is = 83
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRECENT"
                    Case Is = 84
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRECENT"
                    Case Is = 85
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRECENT"
                    Case Is = 86
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRECENT"
                    Case Is = 87
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRECENT"
                    Case Is = 88
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRECENT"
                    Case Is = 89
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRECENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRECENTO"
                End Select
            Case Is = 4
                Select Case Centina
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROCENT"
                    Case Is = 80
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROCENT"
                    Case Is = 81
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROCENT"
                    Case Is = 82
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROCENT"
                    Case Is = 83
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROCENT"
                    Case Is = 84
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROCENT"
                    Case Is = 85
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROCENT"
                    Case Is = 86
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROCENT"
                    Case Is = 87
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROCENT"
                    Case Is = 88
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROCENT"
                    Case Is = 89
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROCENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTROCENTO"
                End Select
            Case Is = 5
                Select Case Centina
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUECENT"
                    Case Is = 80
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUECENT"
                    Case Is = 81
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUECENT"
                    Case Is = 82
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUECENT"
                    Case Is = 83
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUECENT"
                    Case Is = 84
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUECENT"
                    Case Is = 85
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUECENT"
                    Case Is = 86
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUECENT"
                    Case Is = 87
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUECENT"
                    Case Is = 88
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUECENT"
                    Case Is = 89
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUECENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUECENTO"
                End Select
            Case Is = 6
                Select Case Centina
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEICENT"
                    Case Is = 80
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEICENT"
                    Case Is = 81
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEICENT"
                    Case Is = 82
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEICENT"
                    Case Is = 83
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEICENT"
                    Case Is = 84
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEICENT"
                    Case Is = 85
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEICENT"
                    Case Is = 86
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEICENT"
                    Case Is = 87
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEICENT"
                    Case Is = 88
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEICENT"
                    Case Is = 89
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEICENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEICENTO"
                End Select
            Case Is = 7
                Select Case Centina
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTECENT"
                    Case Is = 80
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTECENT"
                    Case Is = 81
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTECENT"
                    Case Is = 82
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTECENT"
                    Case Is = 83
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTECENT"
                    Case Is = 84
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTECENT"
                    Case Is = 85
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTECENT"
                    Case Is = 86
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTECENT"
                    Case Is = 87
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTECENT"
                    Case Is = 88
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTECENT"
                    Case Is = 89
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTECENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTECENTO"
                End Select

            Case Is = 8
                Select Case Centina
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOCENT"
                    Case Is = 80
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOCENT"
                    Case Is = 81
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOCENT"
                    Case Is = 82
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOCENT"
                    Case Is = 83
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOCENT"
                    Case Is = 84
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOCENT"
                    Case Is = 85
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOCENT"
                    Case Is = 86
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOCENT"
                    Case Is = 87
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOCENT"
                    Case Is = 88
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOCENT"
                    Case Is = 89
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOCENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTOCENTO"
                End Select
            Case Is = 9
                Select Case Centina
                    Case Is = 8
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVECENT"
                    Case Is = 80
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVECENT"
                    Case Is = 81
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVECENT"
                    Case Is = 82
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVECENT"
                    Case Is = 83
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVECENT"
                    Case Is = 84
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVECENT"
                    Case Is = 85
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVECENT"
                    Case Is = 86
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVECENT"
                    Case Is = 87
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVECENT"
                    Case Is = 88
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVECENT"
                    Case Is = 89
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVECENT"
                    Case Else
                        Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVECENTO"
                End Select

        End Select
        ' E.g. 385 - 300 = 85 goes on to CompilaDecine.
        Numero = Numero - Centinaia * 100
        Call CompilaDecine()

    End Sub

    ''' <summary>
    ''' Spells the tens when Numero is 10 to 99. Teens are whole words; for 20 to 99 the units 0, 1
    ''' and 8 are joined to the tens word here and set Numero to 0, while other units are left for
    ''' CompilaUnita. It always ends by calling CompilaUnita.
    ''' </summary>
    Private Sub CompilaDecine()
        If Int(Numero / 10) > 0 Then
            ' Tens digit; it stays 0 from Btn_Nuovo_Click when Numero is under 10, so CompilaUnita
            ' then subtracts nothing.
            Decine = Int(Numero / 10)
            Select Case Decine
                Case Is = 1
                    ' Units digit of a teen: 17 - 10 = 7 gives DICIASSETTE.
                    Decina = Numero - 10
                    Select Case Decina
                        Case Is = 0
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DIECI"
                        Case Is = 1
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "UNDICI"
                        Case Is = 2
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DODICI"
                        Case Is = 3
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TREDICI"
                        Case Is = 4
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTORDICI"
                        Case Is = 5
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUINDICI"
                        Case Is = 6
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEDICI"
                        Case Is = 7
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DICIASSETTE"
                        Case Is = 8
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DICIOTTO"
                        Case Is = 9
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DICIANNOVE"
                    End Select
                    ' With Numero at 0, CompilaUnita writes no units after a teen.
                    Numero = 0
                Case Is = 2
                    ' For 21 and 28 the tens word drops its last vowel, giving VENTUNO and
                    ' VENTOTTO, and Numero becomes 0.
                    Decina = Numero - 20
                    Select Case Decina
                        Case Is = 0
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "VENTI"
                            Numero = 0
                        Case Is = 1
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "VENTUNO"
                            Numero = 0
                        Case Is = 8
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "VENTOTTO"
                            Numero = 0
                        ' Numero is left as it is, so 23 reaches CompilaUnita as 23, which takes
                        ' off 20 and writes TRE.
                        Case Else
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "VENTI"
                    End Select

                Case Is = 3
                    Decina = Numero - 30
                    Select Case Decina
                        Case Is = 0
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRENTA"
                            Numero = 0
                        Case Is = 1
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRENTUNO"
                            Numero = 0
                        Case Is = 8
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRENTOTTO"
                            Numero = 0
                        Case Else
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRENTA"
                    End Select
                Case Is = 4
                    Decina = Numero - 40
                    Select Case Decina
                        Case Is = 0
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUARANTA"
                            Numero = 0
                        Case Is = 1
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUARANTUNO"
                            Numero = 0
                        Case Is = 8
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUARANTOTTO"
                            Numero = 0
                        ' Example: 47 gives QUARANTA here and SETTE in CompilaUnita.
                        Case Else
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUARANTA"
                    End Select
                Case Is = 5
                    Decina = Numero - 50
                    Select Case Decina
                        Case Is = 0
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUANTA"
                            Numero = 0
                        Case Is = 1
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUANTUNO"
                            Numero = 0
                        Case Is = 8
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUANTOTTO"
                            Numero = 0
                        Case Else
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUANTA"
                    End Select
                Case Is = 6
                    Decina = Numero - 60
                    Select Case Decina
                        Case Is = 0
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SESSANTA"
                            Numero = 0
                        Case Is = 1
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SESSANTUNO"
                            Numero = 0
                        Case Is = 8
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SESSANTOTTO"
                            Numero = 0
                        Case Else
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SESSANTA"
                    End Select
                Case Is = 7
                    Decina = Numero - 70
                    Select Case Decina
                        Case Is = 0
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTANTA"
                            Numero = 0
                        Case Is = 1
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTANTUNO"
                            Numero = 0
                        Case Is = 8
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTANTOTTO"
                            Numero = 0
                        Case Else
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTANTA"
                    End Select
                Case Is = 8
                    Decina = Numero - 80
                    Select Case Decina
                        Case Is = 0
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTANTA"
                            Numero = 0
                        Case Is = 1
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTANTUNO"
                            Numero = 0
                        Case Is = 8
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTANTOTTO"
                            Numero = 0
                        Case Else
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTANTA"
                    End Select
                Case Is = 9
                    Decina = Numero - 90
                    Select Case Decina
                        Case Is = 0
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVANTA"
                            Numero = 0
                        Case Is = 1
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVANTUNO"
                            Numero = 0
                        Case Is = 8
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVANTOTTO"
                            Numero = 0
                        Case Else
                            Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVANTA"
                    End Select
            End Select
        End If
        ' Called whether or not a tens word was written, so every range's chain ends in
        ' CompilaUnita.
        Call CompilaUnita()
    End Sub

    ''' <summary>
    ''' Writes the units digit and ends the chain: it sets Numero to 0 and moves focus to the answer
    ''' box. It is also called directly for the 1 to 9 range, where Decina and Decine are 0 from
    ''' Btn_Nuovo_Click.
    ''' </summary>
    Private Sub CompilaUnita()
        ' Skipped when the tens word already ended in UNO or was UNDICI; Numero is 0 then anyway.
        If Decina <> 1 Then
            ' Takes off the tens left by CompilaDecine: 47 - 40 = 7. When a tens word has set
            ' Numero to 0 the result is negative, e.g. 0 - 30 = -30, and matches no case; with no
            ' tens it is Numero itself.
            Numero = Numero - Decine * 10
            Select Case Numero
                Case Is = 1
                    Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "UNO"
                Case Is = 2
                    Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "DUE"
                Case Is = 3
                    Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "TRE"
                Case Is = 4
                    Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "QUATTRO"
                Case Is = 5
                    Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "CINQUE"
                Case Is = 6
                    Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SEI"
                Case Is = 7
                    Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "SETTE"
                Case Is = 8
                    Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "OTTO"
                Case Is = 9
                    Me.Lbl_Traduzione.Text = Me.Lbl_Traduzione.Text & "NOVE"
            End Select
        End If
        ' Leaves Numero at 0 for every range.
        Numero = 0
        ' Puts the cursor in the answer box once the words are ready.
        Txt_Lettere.Focus()
    End Sub
End Class
