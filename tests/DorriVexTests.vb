Imports DorriVex

' 003_DorriVex: a station's data entry, from FormAvvio through the institute's and the schools'
' windows to the questionnaire forms, on the prepared institute (AD has four items: choices
' Mai..Sempre scoring 1-4, Per niente..Del tutto 1-3, No/Sì 1-2, Mai..Sempre; FgS six items on
' the elenco6 scale; TAPC two on elenco9).
Public Class DorriVexTests

    ''' <summary>
    ''' Returns the program's default FormAvvio, shown and with its pending events run. The default
    ''' instance is made anew after Database.Dispose has disposed the earlier one, so each test
    ''' starts from a fresh start window.
    ''' </summary>
    Private Shared Function Avvia() As FormAvvio
        Dim avvio = DorriVex.My.MyProject.Forms.FormAvvio
        avvio.Show()
        Application.DoEvents()
        Return avvio
    End Function

    ' The one open window of that kind once the events have run, or Nothing.
    Private Shared Function Aperta(Of T As Form)() As T
        ' Pending events are run first, so forms opened or closed by a just-clicked button are
        ' already in or out of OpenForms. SingleOrDefault throws if two windows of the same type
        ' are open, so each lookup also checks that a click did not open a duplicate.
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    ''' <summary>
    ''' Opens the institute window as a user would, from the start window's menu, and returns it. It
    ''' returns Nothing if the click did not leave exactly one such window open.
    ''' </summary>
    Private Shared Function Istituto() As FormInserisciDatiIstituto
        Avvia().IstitutoToolStripMenuItem.PerformClick()
        Return Aperta(Of FormInserisciDatiIstituto)()
    End Function

    ''' <summary>
    ''' Opens the schools window from the start window's menu, with the first school of the binding
    ''' source selected.
    ''' </summary>
    Private Shared Function Scuole() As FormInserimentoDatiScuola
        Avvia().ScuoleToolStripMenuItem.PerformClick()
        Return Aperta(Of FormInserimentoDatiScuola)()
    End Function

    ' Answers FormDati's questions in turn, each by its choice (1 to 4, 5 for "Non saprei"),
    ' going on with Next after all but the last.
    Private Shared Sub Rispondi(ByVal dati As FormDati, ByVal ParamArray scelte() As Integer)
        ' Choice n clicks button n - 1, so 5 reaches RadioButtonNonSo; a choice of 0 or above 5
        ' throws IndexOutOfRangeException. Next is not clicked after the last answer, so the
        ' caller can still go back, close, or press Finish on that question.
        For i = 0 To scelte.Length - 1
            ' The array is rebuilt for each question from the form's current controls.
            Dim bottoni = {dati.RadioButton1, dati.RadioButton2, dati.RadioButton3, dati.RadioButton4, dati.RadioButtonNonSo}
            bottoni(scelte(i) - 1).PerformClick()
            ' Next is pressed only after the radio button is clicked, because the form hides Next
            ' until the current question has an answer.
            If i < scelte.Length - 1 Then dati.ButtonDomandaSeguente.PerformClick()
        Next
    End Sub

    ' The button of a score on FormDatiSoloNumerici: RadioButton13 is 0, RadioButton1 is 12.
    Private Shared Function Punteggio(ByVal numerici As FormDatiSoloNumerici, ByVal valore As Integer) As RadioButton
        ' The name is found from the score. For example, a score of 9 gives RadioButton13 - 9 =
        ' RadioButton4. Find with True also searches nested containers, and Single throws if no
        ' button or more than one has that name.
        Return numerici.Controls.Find("RadioButton" & (13 - valore), True).Single()
    End Function

    ' The query's first column, a NULL as "-"; and its first row, its values joined by spaces.
    Private Shared Function Colonna(ByVal db As Database, ByVal sql As String) As String()
        ' Each value is read as Double and printed with the invariant culture. Integer and real
        ' columns therefore compare as the same text, so 4 and 4.0 both give "4" and a mean of 3.5
        ' gives "3.5" on any machine. A non-numeric value would make CDbl throw.
        Return db.Rows(sql).Rows.Cast(Of DataRow).Select(Function(r) If(IsDBNull(r(0)), "-", CDbl(r(0)).ToString(Globalization.CultureInfo.InvariantCulture))).ToArray()
    End Function

    Private Shared Function Riga(ByVal db As Database, ByVal sql As String) As String
        ' Throws if the query returns no rows. Values use their default text, so it is used here
        ' only for integers and codes.
        Return String.Join(" ", db.Rows(sql).Rows(0).ItemArray)
    End Function

    ' The start window's three entries; Esci ends the program.
    <Fact>
    Public Sub StartShowsItsEntriesAndEsciEnds()
        Using db As New Database()
            db.PreparaIstituto()
            Dim avvio = Avvia()
            ' The menu's items are compared in order with their texts, so a reordered or extra
            ' entry fails.
            Assert.Equal({"Strumenti dell'Istituto", "Strumenti delle Scuole", "Esci"}, avvio.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))

            avvio.EsciToolStripMenuItem.PerformClick()

            ' After Esci no form at all is left open, not even a hidden one.
            Assert.Empty(Application.OpenForms.Cast(Of Form))
        End Using
    End Sub

    ' Chiudi returns to FormAvvio; a button opens the entry form on its instrument.
    <Fact>
    Public Sub InstituteWindowOpensItsInstruments()
        Using db As New Database()
            db.PreparaIstituto()
            Dim finestra = Istituto()
            Assert.Equal("IC Prova", finestra.NomeIstitutoLabel1.Text)
            ' While the institute window is open, the start window must not be among the open
            ' forms.
            Assert.Null(Aperta(Of FormAvvio)())

            finestra.ChiudiToolStripMenuItem.PerformClick()

            ' Avvia is not called here, so FormAvvio must have been shown again by the institute
            ' window's Chiudi.
            Assert.True(Aperta(Of FormAvvio)().Visible)
            ' A second Istituto() shows the start window again and opens a new institute window,
            ' since Chiudi closed the first one.
            Istituto().ButtonIntervistaDirigenteScolastico.PerformClick()

            Dim dati = Aperta(Of FormDati)()
            Assert.Null(Aperta(Of FormInserisciDatiIstituto)())
            Assert.Equal("Intervista Dirigente Scolastico", dati.StrumentoLabel1.Text)
            ' The first question shown is compared with the stored text of ElencoCompletoItem row
            ' 5, read from the fresh database rather than written out.
            Assert.Equal(db.Scalar("SELECT VariabileOperativa FROM ElencoCompletoItem WHERE ID = 5"), dati.LabelDomanda.Text)
            ' PreparaIstituto gives the institute's instruments CodiceScuola 0, and the form
            ' records that same code as the one in use.
            Assert.Equal(0, CodiceScuolaInUso)
        End Using
    End Sub

    ' The schools listed, the level's QAPC code, the entry form for that school.
    <Fact>
    Public Sub SchoolWindowOpensTheSchoolsInstruments()
        Using db As New Database()
            db.PreparaIstituto()
            Dim finestra = Scuole()
            ' The two schools inserted by PreparaIstituto are the only rows of the binding source.
            Assert.Equal(2, finestra.ScuoleBindingSource.Count)
            Assert.Equal("Primaria Prova", finestra.NomeScuoleLabel1.Text)

            ' Moving to the secondary school relabels the pupils' questionnaire button, and its
            ' click picks the level's code QAPC2 and that school's ID.
            finestra.ScuoleBindingSource.MoveNext()
            Assert.Equal("Questionario Alunni Primo Ciclo Scuola Secondaria", finestra.ButtonQuestionarioAlunniPrimoCiclo.Text)
            finestra.ButtonQuestionarioAlunniPrimoCiclo.PerformClick()

            Dim dati = Aperta(Of FormDati)()
            Assert.Equal("QAPC2", StrumentoInUso)
            Assert.Equal(2, CodiceScuolaInUso)
            Assert.Equal(db.Scalar("SELECT VariabileOperativa FROM ElencoCompletoItem WHERE ID = 20"), dati.LabelDomanda.Text)
        End Using
    End Sub

    ' Next only after an answer, back to an earlier answer, Finish saves everything.
    <Fact>
    Public Sub QuestionnaireWithChoicesIsSaved()
        Using db As New Database(), utente As New Utente()
            db.PreparaIstituto()
            Istituto().ButtonAnalisiDocumentale.PerformClick()
            Dim dati = Aperta(Of FormDati)()
            ' No choice is preselected on a new questionnaire.
            Assert.False(dati.RadioButton1.Checked)
            ' Next stays hidden until the first question has an answer.
            Assert.False(dati.ButtonDomandaSeguente.Visible)
            Assert.Equal({"Mai", "Raramente", "Spesso", "Sempre"}, {dati.RadioButton1.Text, dati.RadioButton2.Text, dati.RadioButton3.Text, dati.RadioButton4.Text})

            ' Item 1 is answered Sempre and item 2 takes its second choice, leaving the form on
            ' item 2.
            Rispondi(dati, 4, 2)
            dati.ButtonDomandaPrecedente.PerformClick()
            ' Going back shows the earlier answer still checked.
            Assert.True(dati.RadioButton4.Checked)
            dati.ButtonDomandaSeguente.PerformClick()
            Assert.True(dati.RadioButton2.Checked)
            ' Item 2 uses a three-choice scale, so the fourth button is hidden.
            Assert.False(dati.RadioButton4.Visible)
            ' This moves on to item 3 because Rispondi leaves the form on the question it last
            ' answered. Item 3 then gets Non saprei and item 4 its third choice.
            dati.ButtonDomandaSeguente.PerformClick()
            Rispondi(dati, 5, 3)
            dati.ButtonHoTerminato.PerformClick()

            ' Exactly one message is shown, the save confirmation.
            Assert.Equal({"Dati salvati correttamente. Grazie della collaborazione."}, utente.Messaggi)
            Assert.True(Aperta(Of FormAvvio)().Visible)
            Assert.Null(Aperta(Of FormDati)())
            Assert.Equal("1 0", Riga(db, "SELECT Compilati, NonCompletati FROM Destinatari WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD'"))
            Assert.Equal(1L, db.Scalar("SELECT COUNT(*) FROM CompilazioniGenerale"))
            Assert.Equal("1 0 AD", Riga(db, "SELECT ID, CodiceScuola, CodiceStrumento FROM CompilazioniGenerale"))
            ' Non saprei is stored as -1 in CompilazioniDati, so the answers are kept in order as
            ' 4, 2, -1, 3.
            Assert.Equal({"4", "2", "-1", "3"}, Colonna(db, "SELECT Punteggio FROM CompilazioniDati WHERE IDGenerale = 1 AND CodiceScuola = 0 AND CodiceStrumento = 'AD' ORDER BY NumProgItem, OrdineSubitem"))
            ' In the totals a Non saprei adds 0 to the score and 0 to NumeroRisposte, and 1 to
            ' NumeroRisposteVuote. Items with a real answer leave NumeroRisposteVuote NULL, shown
            ' as "-", and their mean equals their single score.
            Assert.Equal({"4", "2", "0", "3"}, Colonna(db, "SELECT PunteggioRaggiunto FROM DatiElaborati WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD' ORDER BY ID"))
            Assert.Equal({"1", "1", "0", "1"}, Colonna(db, "SELECT NumeroRisposte FROM DatiElaborati WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD' ORDER BY ID"))
            Assert.Equal({"-", "-", "1", "-"}, Colonna(db, "SELECT NumeroRisposteVuote FROM DatiElaborati WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD' ORDER BY ID"))
            Assert.Equal({"4", "2", "0", "3"}, Colonna(db, "SELECT MediaRisposte FROM DatiElaborati WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD' ORDER BY ID"))
        End Using
    End Sub

    ' FgS shows the scores 0 to 6 that "elenco6" names and saves them the same way.
    <Fact>
    Public Sub NumericQuestionnaireIsSaved()
        Using db As New Database(), utente As New Utente()
            db.PreparaIstituto()
            Istituto().ButtonFocusGroupStudenti.PerformClick()
            Dim numerici = Aperta(Of FormDatiSoloNumerici)()
            ' The thirteen buttons are compared in order with Visible being true for scores 0 to 6
            ' and false for 7 to 12.
            Assert.Equal(Enumerable.Range(0, 13).Select(Function(v) v <= 6), Enumerable.Range(0, 13).Select(Function(v) Punteggio(numerici, v).Visible))
            Assert.False(Enumerable.Range(0, 13).Any(Function(v) Punteggio(numerici, v).Checked))
            Assert.False(numerici.ButtonDomandaSeguente.Visible)

            ' Here -1 stands for Non saprei. Next is clicked only when it is visible, so the loop
            ' never tries to move past the sixth item.
            For Each valore In {6, 0, -1, 5, 3, 2}
                If valore < 0 Then numerici.RadioButtonNonSo.PerformClick() Else Punteggio(numerici, valore).PerformClick()
                If numerici.ButtonDomandaSeguente.Visible Then numerici.ButtonDomandaSeguente.PerformClick()
            Next
            numerici.ButtonHoTerminato.PerformClick()

            Assert.Single(utente.Messaggi)
            Assert.True(Aperta(Of FormAvvio)().Visible)
            Assert.Equal(1L, db.Scalar("SELECT Compilati FROM Destinatari WHERE CodiceScuola = 0 AND CodiceStrumento = 'FgS'"))
            Assert.Equal({"6", "0", "-1", "5", "3", "2"}, Colonna(db, "SELECT Punteggio FROM CompilazioniDati WHERE IDGenerale = (SELECT ID FROM CompilazioniGenerale WHERE CodiceStrumento = 'FgS') ORDER BY NumProgItem"))
            ' Score 0 on item 2 and the blank on item 3 both give a mean of 0. Only
            ' NumeroRisposteVuote, checked next, tells them apart.
            Assert.Equal({"6", "0", "0", "5", "3", "2"}, Colonna(db, "SELECT MediaRisposte FROM DatiElaborati WHERE CodiceScuola = 0 AND CodiceStrumento = 'FgS' ORDER BY ID"))
            Assert.Equal({"-", "-", "1", "-", "-", "-"}, Colonna(db, "SELECT NumeroRisposteVuote FROM DatiElaborati WHERE CodiceScuola = 0 AND CodiceStrumento = 'FgS' ORDER BY ID"))
        End Using
    End Sub

    ' Closing after the first Next counts the questionnaire as not completed, nothing else.
    <Fact>
    Public Sub AbandonedQuestionnaireCountsNotCompleted()
        Using db As New Database()
            db.PreparaIstituto()
            Istituto().ButtonAnalisiDocumentale.PerformClick()
            Dim dati = Aperta(Of FormDati)()
            ' Rispondi presses Next after the first answer, so the form has moved past the first
            ' question before Chiudi.
            Rispondi(dati, 4, 3)

            dati.ChiudiToolStripMenuItem.PerformClick()

            Assert.True(Aperta(Of FormAvvio)().Visible)
            Assert.Equal("0 1", Riga(db, "SELECT Compilati, NonCompletati FROM Destinatari WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD'"))
            ' The sum over all Destinatari rows shows that the AD row is the only one that was
            ' changed.
            Assert.Equal(1L, db.Scalar("SELECT SUM(NonCompletati) FROM Destinatari"))
            Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM CompilazioniGenerale"))
            Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM CompilazioniDati"))
            ' None of the answers given before closing reaches CompilazioniGenerale,
            ' CompilazioniDati or DatiElaborati.
            Assert.Equal(0L, db.Scalar("SELECT SUM(NumeroRisposte) FROM DatiElaborati"))
        End Using
    End Sub

    ' Closing while still on the first question, answered or not, writes nothing.
    <Fact>
    Public Sub ClosingOnTheFirstQuestionWritesNothing()
        Using db As New Database()
            db.PreparaIstituto()
            ' The first school, the primary one, is selected, so its parents' questionnaire opens.
            Scuole().ButtonQuestionarioGenitori.PerformClick()
            Dim dati = Aperta(Of FormDati)()
            ' A single answer leaves the form on the first question, because Rispondi presses Next
            ' only between answers.
            Rispondi(dati, 2)

            dati.ChiudiToolStripMenuItem.PerformClick()

            Assert.True(Aperta(Of FormAvvio)().Visible)
            ' Both counts stay 0 on every Destinatari row.
            Assert.Equal(0L, db.Scalar("SELECT SUM(Compilati + NonCompletati) FROM Destinatari"))
            Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM CompilazioniGenerale"))
        End Using
    End Sub

    ' An instrument is open while its Destinatari exceed its Compilati.
    <Fact>
    Public Sub InstituteButtonsFollowTheCounts()
        Using db As New Database()
            db.PreparaIstituto()
            ' Each instrument has three recipients. AD is now fully compiled (3 of 3), IDS still
            ' has room (2 of 3), and FgS exceeds its recipients (4 of 3); FgD stays at 0.
            db.Execute("UPDATE Destinatari SET Compilati = 3 WHERE CodiceStrumento = 'AD'")
            db.Execute("UPDATE Destinatari SET Compilati = 2 WHERE CodiceStrumento = 'IDS'")
            db.Execute("UPDATE Destinatari SET Compilati = 4 WHERE CodiceStrumento = 'FgS'")

            Dim finestra = Istituto()

            Assert.False(finestra.ButtonAnalisiDocumentale.Enabled)
            Assert.True(finestra.ButtonIntervistaDirigenteScolastico.Enabled)
            ' A count above Destinatari also disables the button, not just an equal count.
            Assert.False(finestra.ButtonFocusGroupStudenti.Enabled)
            Assert.True(finestra.ButtonFocusGroupDocenti.Enabled)
        End Using
    End Sub

    ' Each school's own counts decide; a school of another level hides QAPC and TAPC.
    <Fact>
    Public Sub SchoolButtonsFollowTheSchoolsCountsAndLevel()
        Using db As New Database()
            db.PreparaIstituto()
            ' School 1 is now full for QG and QAPC1, and school 2 is full for TAPC. School 1's
            ' TAPC stays at 0 of 3.
            db.Execute("UPDATE Destinatari SET Compilati = 3 WHERE CodiceScuola = 1 AND CodiceStrumento IN ('QG', 'QAPC1')")
            db.Execute("UPDATE Destinatari SET Compilati = 3 WHERE CodiceScuola = 2 AND CodiceStrumento = 'TAPC'")
            ' The infant school added here has no Destinatari rows. It becomes the third row of
            ' the binding source.
            db.Execute("INSERT INTO Scuole (LivelloScolastico, NomeScuole) VALUES (@p0, @p1)", "Scuola dell'Infanzia", "Infanzia Prova")
            Dim finestra = Scuole()
            Assert.Equal("Questionario Alunni Primo Ciclo Scuola Primaria", finestra.ButtonQuestionarioAlunniPrimoCiclo.Text)
            ' The four buttons are listed in a fixed order: QG, QAPC, TAPC, then the assistants'
            ' questionnaire.
            Assert.Equal({False, False, True, True}, {finestra.ButtonQuestionarioGenitori.Enabled, finestra.ButtonQuestionarioAlunniPrimoCiclo.Enabled, finestra.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.Enabled, finestra.ButtonQuestionarioAssistentiEducatori.Enabled})

            finestra.ScuoleBindingSource.MoveNext()
            ' On school 2 the QAPC button is enabled for its own code, because only school 1's
            ' QAPC1 was filled. TAPC is disabled by school 2's own count.
            Assert.Equal({True, True, False, True}, {finestra.ButtonQuestionarioGenitori.Enabled, finestra.ButtonQuestionarioAlunniPrimoCiclo.Enabled, finestra.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.Enabled, finestra.ButtonQuestionarioAssistentiEducatori.Enabled})
            Assert.True(finestra.ButtonQuestionarioAlunniPrimoCiclo.Visible)

            finestra.ScuoleBindingSource.MoveNext()
            ' On the infant school the pupils' questionnaire and the text grid are hidden, while
            ' the parents' questionnaire stays visible.
            Assert.False(finestra.ButtonQuestionarioAlunniPrimoCiclo.Visible)
            Assert.False(finestra.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.Visible)
            Assert.True(finestra.ButtonQuestionarioGenitori.Visible)
        End Using
    End Sub

    ' TAPC shows the scores 0 to 9 that "elenco9" names and writes the school's own rows.
    <Fact>
    Public Sub TextGridUsesTheNineScaleOfTheSchool()
        Using db As New Database(), utente As New Utente()
            db.PreparaIstituto()
            Dim finestra = Scuole()
            finestra.ScuoleBindingSource.MoveNext()
            finestra.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.PerformClick()
            Dim numerici = Aperta(Of FormDatiSoloNumerici)()
            ' With the nine scale, the buttons for scores 0 to 9 are visible and those for 10 to
            ' 12 are hidden.
            Assert.Equal(Enumerable.Range(0, 13).Select(Function(v) v <= 9), Enumerable.Range(0, 13).Select(Function(v) Punteggio(numerici, v).Visible))

            ' TAPC has two items, answered 9 and then 7. Finish is pressed on the second item.
            Punteggio(numerici, 9).PerformClick()
            numerici.ButtonDomandaSeguente.PerformClick()
            Punteggio(numerici, 7).PerformClick()
            numerici.ButtonHoTerminato.PerformClick()

            Assert.Equal("2 TAPC", Riga(db, "SELECT CodiceScuola, CodiceStrumento FROM CompilazioniGenerale"))
            Assert.Equal(1L, db.Scalar("SELECT Compilati FROM Destinatari WHERE CodiceScuola = 2 AND CodiceStrumento = 'TAPC'"))
            Assert.Equal(0L, db.Scalar("SELECT Compilati FROM Destinatari WHERE CodiceScuola = 1 AND CodiceStrumento = 'TAPC'"))
            Assert.Equal({"9", "7"}, Colonna(db, "SELECT PunteggioRaggiunto FROM DatiElaborati WHERE CodiceScuola = 2 AND CodiceStrumento = 'TAPC' ORDER BY ID"))
            ' School 1's TAPC totals get nothing, so the rows are chosen by the school in use as
            ' well as by the instrument.
            Assert.Equal(0L, db.Scalar("SELECT SUM(PunteggioRaggiunto) FROM DatiElaborati WHERE CodiceScuola = 1"))
        End Using
    End Sub

    ' Finish adds to the totals already there and recomputes the mean from them; a blank adds to
    ' the blanks already counted.
    <Fact>
    Public Sub FinishAddsToEarlierTotals()
        Using db As New Database(), utente As New Utente()
            db.PreparaIstituto()
            ' Each AD item starts with a score total of 3 from one answer, a mean of 3 and two
            ' blanks.
            db.Execute("UPDATE DatiElaborati SET PunteggioRaggiunto = 3, NumeroRisposte = 1, MediaRisposte = 3, NumeroRisposteVuote = 2 WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD'")
            Istituto().ButtonAnalisiDocumentale.PerformClick()
            ' The answers are Sempre, Non saprei, then the first and second choices, which add 4,
            ' 0, 1 and 2.
            Rispondi(Aperta(Of FormDati)(), 4, 5, 1, 2)
            Aperta(Of FormDati)().ButtonHoTerminato.PerformClick()

            ' Item 1 becomes 3 + 4 = 7 over two answers, so its mean is 3.5. Item 2, the blank,
            ' keeps 3 over one answer, and its blanks go from 2 to 3. Item 3 becomes 4 / 2 = 2 and
            ' item 4 becomes 5 / 2 = 2.5.
            Assert.Equal({"7", "3", "4", "5"}, Colonna(db, "SELECT PunteggioRaggiunto FROM DatiElaborati WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD' ORDER BY ID"))
            Assert.Equal({"2", "1", "2", "2"}, Colonna(db, "SELECT NumeroRisposte FROM DatiElaborati WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD' ORDER BY ID"))
            Assert.Equal({"2", "3", "2", "2"}, Colonna(db, "SELECT NumeroRisposteVuote FROM DatiElaborati WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD' ORDER BY ID"))
            Assert.Equal({"3.5", "3", "2", "2.5"}, Colonna(db, "SELECT MediaRisposte FROM DatiElaborati WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD' ORDER BY ID"))
        End Using
    End Sub

    ' After a questionnaire already in the file, and then after one saved in this run, each new
    ' CompilazioniDati row links to its own new CompilazioniGenerale row.
    <Fact>
    Public Sub AnswersLinkToTheNewQuestionnaire()
        Using db As New Database(), utente As New Utente()
            db.PreparaIstituto()
            ' An earlier IDS questionnaire with ID 1 and one answer is already in the file before
            ' the program runs.
            db.Execute("INSERT INTO CompilazioniGenerale (CodiceScuola, CodiceStrumento, Data) VALUES (0, 'IDS', @p0)", New Date(2026, 3, 25))
            db.Execute("INSERT INTO CompilazioniDati (IDGenerale, CodiceScuola, CodiceStrumento, NumProgItem, Punteggio) VALUES (1, 0, 'IDS', 4, 2)")
            ' The parentheses make each inner array one element of the outer array. Each is then
            ' handed whole to the ParamArray, giving two AD questionnaires answered all first
            ' choices and then all second choices.
            For Each scelte In {({1, 1, 1, 1}), ({2, 2, 2, 2})}
                ' After each Finish the start window is visible again, so Istituto() can reopen
                ' the institute window.
                Istituto().ButtonAnalisiDocumentale.PerformClick()
                Rispondi(Aperta(Of FormDati)(), scelte)
                Aperta(Of FormDati)().ButtonHoTerminato.PerformClick()
            Next

            Dim compilazioni = db.Rows("SELECT g.ID, g.CodiceStrumento, COUNT(d.ID), SUM(d.Punteggio) FROM CompilazioniGenerale g LEFT JOIN CompilazioniDati d ON d.IDGenerale = g.ID GROUP BY g.ID ORDER BY g.ID")
            ' Each row reads ID, instrument, number of answers and sum of scores. The new
            ' questionnaires get IDs 2 and 3, each with four answers summing 4 and 8, and the
            ' earlier row keeps its single answer.
            Assert.Equal({"1 IDS 1 2", "2 AD 4 4", "3 AD 4 8"}, compilazioni.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
        End Using
    End Sub

    ' IDSGA and QPSegr open FormDati and title it, not FormDatiSoloNumerici.
    <Theory>
    <InlineData("ButtonIntervistaDSGA", "VELROTIA - Inserimento Dati - Intervista DSGA")>
    <InlineData("ButtonQuestionarioPersonaleSegreteria", "VELROTIA - Inserimento Dati - Questionario Personale Segreteria")>
    Public Sub InstituteInterviewsTitleTheFormTheyOpen(ByVal bottone As String, ByVal titolo As String)
        Using db As New Database()
            db.PreparaIstituto()
            ' The button is looked up by name through nested containers, so one test body serves
            ' each instrument.
            CType(Istituto().Controls.Find(bottone, True).Single(), Button).PerformClick()

            Assert.Equal(titolo, Aperta(Of FormDati)().Text)
            ' These two instruments open only the choice form.
            Assert.Null(Aperta(Of FormDatiSoloNumerici)())
        End Using
    End Sub

    ' Every school instrument closes the school window, so it is loaded again with fresh counts
    ' and its Chiudi returns to FormAvvio.
    <Theory>
    <InlineData("ButtonQuestionarioDocentiCurricolari")>
    <InlineData("ButtonQuestionarioDocentiSostegno")>
    <InlineData("ButtonQuestionarioAlunniPrimoCiclo")>
    <InlineData("ButtonGrigliaValutazioneTestoAlunniPrimoCiclo")>
    Public Sub SchoolInstrumentsCloseTheSchoolWindow(ByVal bottone As String)
        Using db As New Database()
            db.PreparaIstituto()
            ' School 1's Compilati is 2 of 3, so the button is enabled when the window opens.
            db.Execute("UPDATE Destinatari SET Compilati = 2 WHERE CodiceScuola = 1")
            CType(Scuole().Controls.Find(bottone, True).Single(), Button).PerformClick()
            ' The instrument's click has already closed the school window.
            Assert.Null(Aperta(Of FormInserimentoDatiScuola)())
            ' The count changes while the entry form is open, so the reopened window must read it
            ' anew.
            db.Execute("UPDATE Destinatari SET Compilati = 3 WHERE CodiceScuola = 1")
            ' Single also asserts that the entry form is the only open form, with no start window
            ' or school window left open.
            Application.OpenForms.Cast(Of Form).Single().Close()

            Dim finestra = Scuole()
            ' With 3 of 3 compiled, the reopened window disables the same instrument.
            Assert.False(CType(finestra.Controls.Find(bottone, True).Single(), Button).Enabled)
            finestra.ChiudiToolStripMenuItem.PerformClick()
            Assert.True(Aperta(Of FormAvvio)().Visible)
        End Using
    End Sub

End Class
