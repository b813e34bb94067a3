''' <summary>
''' Walks a user through the questionnaire items of instrument StrumentoInUso for school
''' CodiceScuolaInUso, one item at a time, and saves the answers. On Shown the instrument is
''' selected, so the item list follows it, and through the item-to-answers relation so do the option
''' texts. CaricaDomanda redraws the current item from ContaDomande and the Risposte array, while
''' the radio button handlers write each choice back into Risposte. The next and previous buttons
''' move ContaDomande. The finish button writes a header row, one detail row per item and running
''' totals per item, and counts the compilation in Destinatari. Closing after leaving the first item
''' without finishing counts an incomplete compilation instead, and every close shows FormAvvio
''' again.
''' </summary>
Public Class FormDati
    ''' <summary>
    ''' One row per item of the selected instrument. Column 0 holds the chosen option (1 to 4, or 5
    ''' for RadioButtonNonSo). Column 1 holds the score saved for it, taken from Valore1 to Valore4,
    ''' or -1 for RadioButtonNonSo. A value of -100 in both columns marks an item not answered yet.
    ''' </summary>
    Private Risposte(,) As Integer
    ''' <summary>
    ''' Zero-based index of the item on screen, used both as the position in the item list and as
    ''' the row of Risposte.
    ''' </summary>
    Private ContaDomande As Integer = 0
    ''' <summary>
    ''' Becomes True on the first move forward and False again once the data is saved; FormClosing
    ''' uses it to decide whether to count an incomplete compilation.
    ''' </summary>
    Private QuestionarioIniziato As Boolean = False

    Private Sub ChiudiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every close, including the one at the end of ButtonHoTerminato_Click, which is why
    ''' that method clears QuestionarioIniziato before closing.
    ''' </summary>
    Private Sub FormDati_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        'cambia stato "non compilato" e segna nei destinatari che non è stato completato
        If QuestionarioIniziato Then
            ' The view is already filtered by school in FormDati_Shown, so only that school's rows
            ' for the current instrument are counted, and each change is saved right away.
            For i = 0 To DestinatariBindingSource.Count - 1
                If DestinatariBindingSource.Item(i).Item("CodiceStrumento") = StrumentoInUso Then
                    DestinatariBindingSource.Item(i).Item("NonCompletati") += 1
                    DestinatariBindingSource.EndEdit()
                    DestinatariTableAdapter.Update(InserimentoDatiDataSet.Destinatari)
                End If

            Next


        End If


        ' Shown whether or not the questionnaire was finished.
        FormAvvio.Show()

    End Sub

    Private Sub StrumentiBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' Pushes pending control edits into the bound rows before UpdateAll writes every table of
        ' the DataSet.
        Me.Validate()
        Me.StrumentiBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.InserimentoDatiDataSet)

    End Sub

    Private Sub FormDati_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' All seven tables are loaded up front; later steps only filter and navigate these
        ' in-memory copies and write them back through the table adapters.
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


    End Sub

    ''' <summary>
    ''' Runs once the form is visible. It narrows Destinatari to the current school, comparing
    ''' CodiceScuolaInUso unquoted as a number, then selects the instrument and prepares the answer
    ''' array before showing the first item.
    ''' </summary>
    Private Sub FormDati_Shown(sender As Object, e As EventArgs) Handles Me.Shown


        'filtra tabella Destinatari per CodiceScuola
        DestinatariBindingSource.Filter = "CodiceScuola = " & CodiceScuolaInUso


        'seleziona strumento
        For i = 0 To StrumentiBindingSource.Count - 1
            ' Moving the Strumenti position makes ElencoCompletoItemBindingSource list only that
            ' instrument's items through the Strumenti_ElencoCompletoItem relation; the first
            ' match wins, and with no match the position stays where it was.
            If StrumentiBindingSource.Item(i).Item("CodiceStrumento") = StrumentoInUso Then
                StrumentiBindingSource.Position = i
                Exit For
            End If
        Next

        'getsisce l'array
        ReDim Risposte(ElencoCompletoItemBindingSource.Count - 1, 1)

        ' Risposte was just sized to one row per item with two columns, e.g. 12 items give
        ' Risposte(11, 1); every cell starts at -100 so CaricaDomanda treats each item as
        ' unanswered.
        For i = 0 To ElencoCompletoItemBindingSource.Count - 1
            Risposte(i, 0) = -100
            Risposte(i, 1) = -100
        Next

        'setup progress bar
        ProgressBar1.Maximum = ElencoCompletoItemBindingSource.Count

        'carica prima domanda
        CaricaDomanda()

    End Sub
    ''' <summary>
    ''' Redraws the screen for item ContaDomande. Setting the item position also moves
    ''' RisposteBindingSource to that item's answer rows, so Item(0) below is the option row of the
    ''' current item.
    ''' </summary>
    Private Sub CaricaDomanda()
        ElencoCompletoItemBindingSource.Position = ContaDomande
        LabelDomanda.Text = ElencoCompletoItemBindingSource.Item(ContaDomande).Item("VariabileOperativa")

        'setup dei pulsanti


        If ContaDomande = 0 Then
            ButtonDomandaPrecedente.Visible = False

        Else
            ButtonDomandaPrecedente.Visible = True

        End If

        ' Next appears only once the current item has an answer, so no item can be reached without
        ' answering every earlier one; on the last item Finish takes its place.
        If ContaDomande < ElencoCompletoItemBindingSource.Count - 1 Then
            ButtonHoTerminato.Visible = False

            If Not Risposte(ContaDomande, 0) = -100 Then
                ButtonDomandaSeguente.Visible = True

            Else
                ButtonDomandaSeguente.Visible = False

            End If

        Else
            ButtonDomandaSeguente.Visible = False
            If Not Risposte(ContaDomande, 0) = -100 Then
                ButtonHoTerminato.Visible = True
            End If

        End If


        'carica le risposte
        If Not RisposteBindingSource.Item(0).Item("Risposta1") & "" = "" Then
            ' The test above appends an empty string so that a null RisposteN column counts as
            ' empty. A blank option keeps its button hidden, so an item can offer fewer than four
            ' choices.
            RadioButton1.Text = RisposteBindingSource.Item(0).Item("Risposta1")
            RadioButton1.Visible = True

        Else

            RadioButton1.Visible = False

        End If


        If Not RisposteBindingSource.Item(0).Item("Risposta2") & "" = "" Then
            RadioButton2.Text = RisposteBindingSource.Item(0).Item("Risposta2")
            RadioButton2.Visible = True

        Else
            RadioButton2.Visible = False

        End If


        If Not RisposteBindingSource.Item(0).Item("Risposta3") & "" = "" Then
            RadioButton3.Text = RisposteBindingSource.Item(0).Item("Risposta3")
            RadioButton3.Visible = True

        Else
            RadioButton3.Visible = False

        End If


        If Not RisposteBindingSource.Item(0).Item("Risposta4") & "" = "" Then
            RadioButton4.Text = RisposteBindingSource.Item(0).Item("Risposta4")
            RadioButton4.Visible = True

        Else
            RadioButton4.Visible = False

        End If


        'setta eventuali bottoni in base alla risposta precedente data
        Select Case Risposte(ContaDomande, 0)
            ' Restores the earlier choice when coming back to an answered item. Setting Checked
            ' fires the matching CheckedChanged handler, which writes the same values into
            ' Risposte again. For -100 every button is cleared so the previous item's choice does
            ' not carry over.
            Case 1
                RadioButton1.Checked = True
            Case 2
                RadioButton2.Checked = True
            Case 3
                RadioButton3.Checked = True
            Case 4
                RadioButton4.Checked = True
            Case 5
                RadioButtonNonSo.Checked = True
            Case -100
                RadioButton1.Checked = False
                RadioButton2.Checked = False
                RadioButton3.Checked = False
                RadioButton4.Checked = False
                RadioButtonNonSo.Checked = False
        End Select


        'setta le cose dei bottoni

        ProgressBar1.Value = ContaDomande + 1

        ' ProgressBar1.Value above is ContaDomande + 1 against a maximum equal to the item count,
        ' so with 10 items the last one (index 9) fills the bar.
        RadioButton1.Enabled = True
        RadioButton2.Enabled = True
        RadioButton3.Enabled = True
        RadioButton4.Enabled = True
        RadioButtonNonSo.Enabled = True
    End Sub

    ''' <summary>
    ''' Called after each choice: it shows Finish on the last item and Next on any other, without
    ''' hiding the other button.
    ''' </summary>
    Private Sub ControllaSeUltimo()
        If ContaDomande = ElencoCompletoItemBindingSource.Count - 1 Then
            ButtonHoTerminato.Visible = True

        Else
            ButtonDomandaSeguente.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when a button is unchecked, so only the newly checked button
    ''' records its option number and its ValoreN score.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            Risposte(ContaDomande, 0) = 1
            Risposte(ContaDomande, 1) = RisposteBindingSource.Item(0).Item("Valore1")
            ControllaSeUltimo()
        End If

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            Risposte(ContaDomande, 0) = 2
            Risposte(ContaDomande, 1) = RisposteBindingSource.Item(0).Item("Valore2")
            ControllaSeUltimo()
        End If

    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then
            Risposte(ContaDomande, 0) = 3
            Risposte(ContaDomande, 1) = RisposteBindingSource.Item(0).Item("Valore3")
            ControllaSeUltimo()
        End If

    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked Then
            Risposte(ContaDomande, 0) = 4
            Risposte(ContaDomande, 1) = RisposteBindingSource.Item(0).Item("Valore4")
            ControllaSeUltimo()
        End If

    End Sub

    Private Sub RadioButtonNonSo_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNonSo.CheckedChanged
        If RadioButtonNonSo.Checked Then
            Risposte(ContaDomande, 0) = 5
            ' -1 marks a "non so" answer; being below zero, it is later counted in
            ' NumeroRisposteVuote instead of in the score totals.
            Risposte(ContaDomande, 1) = -1
            ControllaSeUltimo()
        End If

    End Sub

    Private Sub ButtonDomandaSeguente_Click(sender As Object, e As EventArgs) Handles ButtonDomandaSeguente.Click
        ContaDomande += 1
        CaricaDomanda()
        ' The compilation counts as started only after leaving the first item, so closing on the
        ' first item records no incomplete compilation.
        QuestionarioIniziato = True

    End Sub

    Private Sub ButtonDomandaPrecedente_Click(sender As Object, e As EventArgs) Handles ButtonDomandaPrecedente.Click
        ' Previous is hidden on item 0, so the index never goes below zero here.
        ContaDomande -= 1
        CaricaDomanda()

    End Sub

    Private Sub ButtonHoTerminato_Click(sender As Object, e As EventArgs) Handles ButtonHoTerminato.Click
        'disattiva il bottone
        ButtonHoTerminato.Enabled = False

        ' Finish was disabled just above so that a second click cannot write the same compilation
        ' twice.
        Dim l_IDGenerale As Integer = 0


        'segna il questionario come compilato
        For i = 0 To DestinatariBindingSource.Count - 1
            ' Counts the finished compilation on the current school's Destinatari rows for this
            ' instrument, saving after each change.
            If DestinatariBindingSource.Item(i).Item("CodiceStrumento") = StrumentoInUso Then
                DestinatariBindingSource.Item(i).Item("Compilati") += 1
                DestinatariBindingSource.EndEdit()
                DestinatariTableAdapter.Update(InserimentoDatiDataSet.Destinatari)
            End If

        Next


        CompilazioniGeneraleBindingSource.AddNew()
        CompilazioniGeneraleBindingSource.Position = CompilazioniGeneraleBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
        CompilazioniGeneraleBindingSource.Item(CompilazioniGeneraleBindingSource.Position).Item("CodiceScuola") = CodiceScuolaInUso
        CompilazioniGeneraleBindingSource.Item(CompilazioniGeneraleBindingSource.Position).Item("CodiceStrumento") = StrumentoInUso
        ' The date is stored as an unpadded day/month/year string built from Now, so a
        ' single-digit day or month keeps one digit.
        CompilazioniGeneraleBindingSource.Item(CompilazioniGeneraleBindingSource.Position).Item("Data") = Now.Day & "/" & Now.Month & "/" & Now.Year

        CompilazioniGeneraleBindingSource.EndEdit()

        ' The ID of the new header row is read before Update and copied into every detail row as
        ' IDGenerale.
        l_IDGenerale = CompilazioniGeneraleBindingSource.Item(CompilazioniGeneraleBindingSource.Position).Item("ID")
        CompilazioniGeneraleTableAdapter.Update(InserimentoDatiDataSet.CompilazioniGenerale)

        'aggiorna dati elaborato
        DatiElaboratiBindingSource.RemoveFilter()
        ' CodiceStrumento is quoted as text while CodiceScuola is compared as a number. The loop
        ' below takes row i of this filtered view as the totals for item i, so both lists must
        ' hold the same items in the same order.
        DatiElaboratiBindingSource.Filter = "CodiceStrumento = '" & StrumentoInUso & "' and CodiceScuola = " & CodiceScuolaInUso

        ' Every item has a score by now, since Finish can only be reached after answering each
        ' item in turn.
        For i = 0 To ElencoCompletoItemBindingSource.Count - 1
            'aggiunge record dati


            CompilazioniDatiBindingSource.AddNew()
            CompilazioniDatiBindingSource.Position = CompilazioniDatiBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
            CompilazioniDatiBindingSource.Item(CompilazioniDatiBindingSource.Position).Item("IDGenerale") = l_IDGenerale
            CompilazioniDatiBindingSource.Item(CompilazioniDatiBindingSource.Position).Item("CodiceScuola") = CodiceScuolaInUso
            CompilazioniDatiBindingSource.Item(CompilazioniDatiBindingSource.Position).Item("CodiceStrumento") = StrumentoInUso
            CompilazioniDatiBindingSource.Item(CompilazioniDatiBindingSource.Position).Item("NumProgItem") = ElencoCompletoItemBindingSource.Item(i).Item("NumProg")
            CompilazioniDatiBindingSource.Item(CompilazioniDatiBindingSource.Position).Item("OrdineSubitem") = ElencoCompletoItemBindingSource.Item(i).Item("OrdineSubitem")
            ' Column 1 of Risposte is saved as it stands, so a "non so" answer is stored with
            ' Punteggio -1.
            CompilazioniDatiBindingSource.Item(CompilazioniDatiBindingSource.Position).Item("Punteggio") = Risposte(i, 1)

            CompilazioniDatiBindingSource.EndEdit()

            'aggiorna dati elaborati

            If Risposte(i, 1) >= 0 Then
                ' These are running totals per item: a null PunteggioRaggiunto or NumeroRisposte
                ' is started at this answer instead of being added to.
                If IsDBNull(DatiElaboratiBindingSource.Item(i).Item("PunteggioRaggiunto")) Then
                    DatiElaboratiBindingSource.Item(i).Item("PunteggioRaggiunto") = Risposte(i, 1)
                Else
                    DatiElaboratiBindingSource.Item(i).Item("PunteggioRaggiunto") += Risposte(i, 1)
                End If


                If IsDBNull(DatiElaboratiBindingSource.Item(i).Item("NumeroRisposte")) Then
                    DatiElaboratiBindingSource.Item(i).Item("NumeroRisposte") = 1
                Else
                    DatiElaboratiBindingSource.Item(i).Item("NumeroRisposte") += 1
                End If


                If DatiElaboratiBindingSource.Item(i).Item("NumeroRisposte") > 0 Then
                    ' The average is recomputed from the totals: with 7 points from 2 earlier
                    ' answers, a new score of 3 gives 10 / 3, about 3.33.
                    DatiElaboratiBindingSource.Item(i).Item("MediaRisposte") = DatiElaboratiBindingSource.Item(i).Item("PunteggioRaggiunto") / DatiElaboratiBindingSource.Item(i).Item("NumeroRisposte")
                End If

            Else
                ' Negative scores, i.e. "non so", only raise the empty-answer count and leave the
                ' average unchanged.
                If IsDBNull(DatiElaboratiBindingSource.Item(i).Item("NumeroRisposteVuote")) Then
                    DatiElaboratiBindingSource.Item(i).Item("NumeroRisposteVuote") = 1
                Else
                    DatiElaboratiBindingSource.Item(i).Item("NumeroRisposteVuote") += 1
                End If

            End If

            DatiElaboratiBindingSource.EndEdit()

        Next

        ' Detail rows and totals are written only after the loop, in a single Update each.
        CompilazioniDatiTableAdapter.Update(InserimentoDatiDataSet.CompilazioniDati)
        DatiElaboratiTableAdapter.Update(InserimentoDatiDataSet.DatiElaborati)

        ' Cleared before Close so FormClosing does not also count this compilation as incomplete.
        QuestionarioIniziato = False

        MsgBox("Dati salvati correttamente. Grazie della collaborazione.", MsgBoxStyle.OkOnly, "Procedura completata")

        Me.Close()
    End Sub

End Class
