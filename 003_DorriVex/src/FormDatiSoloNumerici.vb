''' <summary>
''' Runs a numeric-scale questionnaire one item at a time for the instrument in StrumentoInUso and
''' the school in CodiceScuolaInUso, then saves the answers. Load fills the dataset tables and
''' labels the thirteen score buttons 0 to 12. Shown then selects the instrument, whose related item
''' list sets the size of Risposte, and CaricaDomanda displays the item at ContaDomande. The
''' checked-change handlers write each answer into Risposte and reveal either the next button or the
''' finish button. Finishing adds one header row and one detail row per item, and updates running
''' totals in DatiElaborati; closing after moving forward without finishing adds one to
''' NonCompletati instead.
''' </summary>
Public Class FormDatiSoloNumerici
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds two columns per item, and the answer handlers always set both to the same value: 0 to
    ''' 12 is the score, -1 is the don't-know choice and -100 means not yet answered. Column 1 is
    ''' the one that gets saved.
    ''' </summary>
    Dim Risposte(,) As Integer
    ''' <summary>
    ''' Zero-based index of the item on screen; it is also the row index into Risposte and into the
    ''' item binding source.
    ''' </summary>
    Dim ContaDomande As Integer = 0
    ''' <summary>
    ''' Set only when moving to a following item and cleared after a completed save;
    ''' FormDati_FormClosing uses it to count an abandoned run.
    ''' </summary>
    Dim QuestionarioIniziato As Boolean = False
    ''' <summary>
    ''' The index of each button equals the score it shows, because Load sets each Text to its own
    ''' index.
    ''' </summary>
    Dim MieiRadioButton(12) As RadioButton

    Private Sub ChiudiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FormDati_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If QuestionarioIniziato Then
            'riportiamo il pulsante del questionario alla situazione in cui non era stato completato
            For i As Integer = 0 To DestinatariBindingSource.Count - 1
                ' Only Destinatari rows for the current instrument are changed, and FormDati_Shown
                ' has already filtered the view to the current school.
                If DestinatariBindingSource(i)("CodiceStrumento") = StrumentoInUso Then
                    DestinatariBindingSource(i)("NonCompletati") = DestinatariBindingSource(i)("NonCompletati") + 1
                    DestinatariBindingSource.EndEdit()
                    DestinatariTableAdapter.Update(InserimentoDatiDataSet.Destinatari)
                End If
            Next
        End If
        FormAvvio.Show()
    End Sub

    Private Sub StrumentiBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.StrumentiBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.InserimentoDatiDataSet)
    End Sub

    Private Sub FormDati_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DatiElaboratiTableAdapter.Fill(Me.InserimentoDatiDataSet.DatiElaborati)
        Me.CompilazioniDatiTableAdapter.Fill(Me.InserimentoDatiDataSet.CompilazioniDati)
        Me.CompilazioniGeneraleTableAdapter.Fill(Me.InserimentoDatiDataSet.CompilazioniGenerale)
        Me.DestinatariTableAdapter.Fill(Me.InserimentoDatiDataSet.Destinatari)
        Me.RisposteTableAdapter.Fill(Me.InserimentoDatiDataSet.Risposte)
        Me.ElencoCompletoItemTableAdapter.Fill(Me.InserimentoDatiDataSet.ElencoCompletoItem)
        Me.StrumentiTableAdapter.Fill(Me.InserimentoDatiDataSet.Strumenti)
        Me.ElencoCompletoItemBindingSource.DataMember = "Strumenti_ElencoCompletoItem" ' Mono drops a relation DataMember set during InitializeComponent
        Me.RisposteBindingSource.DataMember = "ElencoCompletoItem_Risposte" ' Mono drops a relation DataMember set during InitializeComponent
        Me.ActiveControl = Me.LabelDomanda ' Mono checks a RadioButton that gets the focus when none is checked

        'carichiamo i radiobutton
        MieiRadioButton(0) = RadioButton13
        MieiRadioButton(1) = RadioButton12
        MieiRadioButton(2) = RadioButton11
        MieiRadioButton(3) = RadioButton10
        MieiRadioButton(4) = RadioButton9
        MieiRadioButton(5) = RadioButton8
        MieiRadioButton(6) = RadioButton7
        MieiRadioButton(7) = RadioButton6
        MieiRadioButton(8) = RadioButton5
        MieiRadioButton(9) = RadioButton4
        MieiRadioButton(10) = RadioButton3
        MieiRadioButton(11) = RadioButton2
        MieiRadioButton(12) = RadioButton1


        ' The button text doubles as the stored score, since MieiRadioButton_CheckedChanged
        ' converts sender.text back to an integer; so RadioButton13 gives 0 and RadioButton1 gives
        ' 12.
        For i = 0 To 12
            MieiRadioButton(i).Text = i.ToString
        Next

    End Sub

    Private Sub FormDati_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Restricts the recipients view to the current school; the closing and finishing handlers
        ' both rely on this, because they match rows by instrument only.
        DestinatariBindingSource.Filter = "CodiceScuola = " & CodiceScuolaInUso

        'posizioniamoci sullo strumento giusto
        For i As Integer = 0 To StrumentiBindingSource.Count - 1
            ' Moving the Strumenti position drives the related item list, so this must happen
            ' before Risposte is sized; if no row matches, the position stays where it was.
            If StrumentiBindingSource(i)("CodiceStrumento") = StrumentoInUso Then
                StrumentiBindingSource.Position = i
                Exit For
            End If
        Next

        'carichiamo il vettore delle risposte vuote
        ReDim Risposte(ElencoCompletoItemBindingSource.Count - 1, 1)
        ' The array is sized from the selected instrument's item count, so 8 items give
        ' Risposte(7, 1); every cell starts at the -100 unanswered marker.
        For i = 0 To ElencoCompletoItemBindingSource.Count - 1
            Risposte(i, 0) = -100
            Risposte(i, 1) = -100
        Next

        ' With Maximum equal to the item count and Value set to ContaDomande + 1, the bar reads 3
        ' of 8 on the third item and is full on the last.
        ProgressBar1.Maximum = ElencoCompletoItemBindingSource.Count

        CaricaDomanda()
    End Sub

    Private Sub CaricaDomanda()
        ' Setting Position first also moves the related Risposte view, which the answer-type
        ' checks below read through its row 0.
        ElencoCompletoItemBindingSource.Position = ContaDomande
        LabelDomanda.Text = ElencoCompletoItemBindingSource(ContaDomande)("VariabileOperativa")

        'gestiamo i pulsanti
        If ContaDomande = 0 Then
            'prima domanda
            ButtonDomandaPrecedente.Visible = False
        Else
            ButtonDomandaPrecedente.Visible = True
        End If

        If ContaDomande < ElencoCompletoItemBindingSource.Count - 1 Then
            'le risposte vuote NON vengono considerate: si può andare avanti solo se si è già risposto
            ButtonHoTerminato.Visible = False
            ' Next appears only once the current item has an answer, and the don't-know value -1
            ' counts as an answer.
            If Risposte(ContaDomande, 0) <> -100 Then
                ButtonDomandaSeguente.Visible = True
            Else
                ButtonDomandaSeguente.Visible = False
            End If
        Else
            ButtonDomandaSeguente.Visible = False
            If Risposte(ContaDomande, 0) <> -100 Then
                ButtonHoTerminato.Visible = True
            End If
        End If

        'controlliamo qual è la tipologia di risposte per decidere quanti radiobutton visibili 
        If RisposteBindingSource(0)("Risposta1") = "elenco3" Then
            For i = 0 To 3
                MieiRadioButton(i).Visible = True
            Next
            For i = 4 To 12
                MieiRadioButton(i).Visible = False
            Next
        End If

        If RisposteBindingSource(0)("Risposta1") = "elenco6" Then
            For i = 0 To 6
                MieiRadioButton(i).Visible = True
            Next
            For i = 7 To 12
                MieiRadioButton(i).Visible = False
            Next
        End If

        If RisposteBindingSource(0)("Risposta1") = "elenco9" Then
            For i = 0 To 9
                MieiRadioButton(i).Visible = True
            Next
            For i = 10 To 12
                MieiRadioButton(i).Visible = False
            Next
        End If

        If RisposteBindingSource(0)("Risposta1") = "elenco12" Then
            For i = 0 To 12
                MieiRadioButton(i).Visible = True
            Next
        End If

        ' Every choice is cleared before the stored answer is restored below. Checking it again
        ' then fires its CheckedChanged handler, which rewrites the same value and shows Next or
        ' the finish button. Clearing also fires the handlers, but they act only on a checked
        ' button.
        For i = 0 To 12
            MieiRadioButton(i).Checked = False
            MieiRadioButton(i).Enabled = True
        Next
        RadioButtonNonSo.Checked = False
        RadioButtonNonSo.Enabled = True

        ' The value -100 matches neither case, so an unanswered item shows nothing checked.
        Select Case Risposte(ContaDomande, 0)
            Case -1
                RadioButtonNonSo.Checked = True
            Case 0 To 12
                MieiRadioButton(Risposte(ContaDomande, 0)).Checked = True
        End Select

        ProgressBar1.Value = ContaDomande + 1

    End Sub

    ''' <summary>
    ''' Called by both answer handlers once a choice is checked; it shows the finish button on the
    ''' last item and Next on any other.
    ''' </summary>
    Private Sub ControllaSeUltimo()
        'è stata data la risposta: se è l'ultima domanda compare il pulsante di fine
        If ContaDomande = ElencoCompletoItemBindingSource.Count - 1 Then
            ButtonHoTerminato.Visible = True
        Else
            'altrimenti vado avanti
            ButtonDomandaSeguente.Visible = True
        End If
    End Sub

    Private Sub MieiRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton13.CheckedChanged, RadioButton12.CheckedChanged, RadioButton11.CheckedChanged, RadioButton10.CheckedChanged, RadioButton9.CheckedChanged, RadioButton8.CheckedChanged, RadioButton7.CheckedChanged, RadioButton6.CheckedChanged, RadioButton5.CheckedChanged, RadioButton4.CheckedChanged, RadioButton3.CheckedChanged, RadioButton2.CheckedChanged
        ' Clearing a button also raises CheckedChanged, so only the newly checked button is
        ' recorded; its text, 0 to 12, is converted to Integer on assignment.
        If sender.checked = True Then
            Risposte(ContaDomande, 0) = sender.text
            Risposte(ContaDomande, 1) = sender.text
            ControllaSeUltimo()
        End If
    End Sub

    Private Sub RadioButtonNonSo_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNonSo.CheckedChanged
        If RadioButtonNonSo.Checked Then
            'non so
            Risposte(ContaDomande, 0) = -1
            Risposte(ContaDomande, 1) = -1
            ControllaSeUltimo()
        End If
    End Sub


    Private Sub ButtonDomandaSeguente_Click(sender As Object, e As EventArgs) Handles ButtonDomandaSeguente.Click
        ' QuestionarioIniziato is set only here, so a run closed before ever moving forward leaves
        ' NonCompletati unchanged.
        ContaDomande += 1
        CaricaDomanda()
        QuestionarioIniziato = True
    End Sub

    Private Sub ButtonDomandaPrecedente_Click(sender As Object, e As EventArgs) Handles ButtonDomandaPrecedente.Click
        ContaDomande -= 1
        CaricaDomanda()
    End Sub

    Private Sub ButtonHoTerminato_Click(sender As Object, e As EventArgs) Handles ButtonHoTerminato.Click
        ' Disabled first so that a second click cannot start a second save.
        ButtonHoTerminato.Enabled = False

        Dim IDCompilazione As Integer = 0

        'aggiorniamo l'elenco compilazioni
        For i As Integer = 0 To DestinatariBindingSource.Count - 1
            If DestinatariBindingSource(i)("CodiceStrumento") = StrumentoInUso Then
                ' Uses the same school-filtered matching as the closing handler, but increments
                ' Compilati.
                DestinatariBindingSource(i)("Compilati") = DestinatariBindingSource(i)("Compilati") + 1
                DestinatariBindingSource.EndEdit()
                DestinatariTableAdapter.Update(InserimentoDatiDataSet.Destinatari)
            End If
        Next

        'inseriamo la compilazione nella tabella di testata
        CompilazioniGeneraleBindingSource.AddNew()
        CompilazioniGeneraleBindingSource.Position = CompilazioniGeneraleBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
        CompilazioniGeneraleBindingSource(CompilazioniGeneraleBindingSource.Position)("CodiceScuola") = CodiceScuolaInUso
        CompilazioniGeneraleBindingSource(CompilazioniGeneraleBindingSource.Position)("CodiceStrumento") = StrumentoInUso
        ' The date is stored as day/month/year text without leading zeros.
        CompilazioniGeneraleBindingSource(CompilazioniGeneraleBindingSource.Position)("Data") = Now.Day & "/" & Now.Month & "/" & Now.Year
        CompilazioniGeneraleBindingSource.EndEdit()

        'recuperiamo il numero di compilazione per usarlo come chiave esterna nel secondo salvataggio
        IDCompilazione = CompilazioniGeneraleBindingSource(CompilazioniGeneraleBindingSource.Position)("ID")
        ' The ID was read from the in-memory row before this Update, and every detail row below
        ' stores it as IDGenerale.
        CompilazioniGeneraleTableAdapter.Update(InserimentoDatiDataSet.CompilazioniGenerale)

        'ora scandiamo le risposte
        DatiElaboratiBindingSource.RemoveFilter()
        ' CodiceStrumento is compared as quoted text and CodiceScuola as a number. Index n below
        ' is used both on this view and on the item list, so the two must list the instrument's
        ' items in the same order.
        DatiElaboratiBindingSource.Filter = "CodiceStrumento = '" & StrumentoInUso & "' and CodiceScuola = " & CodiceScuolaInUso

        ' Adds one CompilazioniDati row per item, storing Risposte(n, 1) as Punteggio, including
        ' the values -1 and -100.
        For n As Integer = 0 To ElencoCompletoItemBindingSource.Count - 1
            CompilazioniDatiBindingSource.AddNew()
            CompilazioniDatiBindingSource.Position = CompilazioniDatiBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
            CompilazioniDatiBindingSource(CompilazioniDatiBindingSource.Position)("IDGenerale") = IDCompilazione
            CompilazioniDatiBindingSource(CompilazioniDatiBindingSource.Position)("CodiceScuola") = CodiceScuolaInUso
            CompilazioniDatiBindingSource(CompilazioniDatiBindingSource.Position)("CodiceStrumento") = StrumentoInUso
            CompilazioniDatiBindingSource(CompilazioniDatiBindingSource.Position)("NumProgItem") = ElencoCompletoItemBindingSource(n)("NumProg")
            CompilazioniDatiBindingSource(CompilazioniDatiBindingSource.Position)("OrdineSubitem") = ElencoCompletoItemBindingSource(n)("OrdineSubitem")
            CompilazioniDatiBindingSource(CompilazioniDatiBindingSource.Position)("Punteggio") = Risposte(n, 1)
            CompilazioniDatiBindingSource.EndEdit()

            ' Scores 0 to 12 add to the running totals, while -1 and -100 both count as an empty
            ' answer.
            If Risposte(n, 1) >= 0 Then
                'la risposta è stata data, è un numero positivo o nullo
                'aggiorniamo la tabella dei dati elaborati
                If IsDBNull(DatiElaboratiBindingSource(n)("PunteggioRaggiunto")) Then
                    'non ancora assegnato il punteggio
                    DatiElaboratiBindingSource(n)("PunteggioRaggiunto") = Risposte(n, 1)
                Else
                    DatiElaboratiBindingSource(n)("PunteggioRaggiunto") = DatiElaboratiBindingSource(n)("PunteggioRaggiunto") + Risposte(n, 1)
                End If

                If IsDBNull(DatiElaboratiBindingSource(n)("NumeroRisposte")) Then
                    'non ancora alcuna risposta
                    DatiElaboratiBindingSource(n)("NumeroRisposte") = 1
                Else
                    DatiElaboratiBindingSource(n)("NumeroRisposte") = DatiElaboratiBindingSource(n)("NumeroRisposte") + 1
                End If

                'aggiorniamo la media
                If DatiElaboratiBindingSource(n)("NumeroRisposte") > 0 Then
                    ' Averages over answered runs only, so PunteggioRaggiunto 15 with
                    ' NumeroRisposte 3 gives 5; after the increment above, the count is at least 1
                    ' here.
                    DatiElaboratiBindingSource(n)("MediaRisposte") = DatiElaboratiBindingSource(n)("PunteggioRaggiunto") / DatiElaboratiBindingSource(n)("NumeroRisposte")
                End If
            Else
                'incrementa il numero di risposte vuote
                If IsDBNull(DatiElaboratiBindingSource(n)("NumeroRisposteVuote")) Then
                    'non ancora alcuna risposta vuota
                    DatiElaboratiBindingSource(n)("NumeroRisposteVuote") = 1
                Else
                    DatiElaboratiBindingSource(n)("NumeroRisposteVuote") = DatiElaboratiBindingSource(n)("NumeroRisposteVuote") + 1
                End If
            End If

            DatiElaboratiBindingSource.EndEdit()

        Next

        ' The detail rows and the aggregate rows are written only after the loop, each table in a
        ' single adapter call.
        CompilazioniDatiTableAdapter.Update(InserimentoDatiDataSet.CompilazioniDati)
        DatiElaboratiTableAdapter.Update(InserimentoDatiDataSet.DatiElaborati)

        ' Cleared before Close so that FormDati_FormClosing does not also add to NonCompletati.
        QuestionarioIniziato = False
        MsgBox("Dati salvati correttamente. Grazie della collaborazione.", MsgBoxStyle.OkOnly, "Procedura completata")
        Me.Close()

    End Sub

End Class
