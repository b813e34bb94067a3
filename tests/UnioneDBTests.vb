Imports Velrotia_UnioneDB

' 002_VelrotiaUnioneDB: Form1 merges the stations' velrotia.mdb files into the master beside it.
Public Class UnioneDBTests

    ' A station's file: the prepared institute with one questionnaire AD filled in, whose four
    ' items scored 4, 3, no answer and 2.
    Private Shared Function Postazione() As Database
        ' The False argument gives a station file separate from the master made by New Database();
        ' its FileName is what the tests queue as a dialog answer.
        Dim station As New Database(False)
        station.PreparaIstituto()
        station.Execute("UPDATE Destinatari SET Compilati = 1 WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD'")
        station.Execute("INSERT INTO CompilazioniGenerale (CodiceScuola, CodiceStrumento, Data) VALUES (0, 'AD', @p0)", New Date(2026, 3, 25))
        ' One data row per AD item, all under general row ID 1, scored by item ID: 1 gets 4, 2
        ' gets 3, 3 gets -1 (the no-answer marker) and any other ID gets 2.
        station.Execute("INSERT INTO CompilazioniDati (IDGenerale, CodiceScuola, CodiceStrumento, NumProgItem, OrdineSubitem, Punteggio) SELECT 1, 0, 'AD', NumProg, OrdineSubitem, CASE ID WHEN 1 THEN 4 WHEN 2 THEN 3 WHEN 3 THEN -1 ELSE 2 END FROM ElencoCompletoItem WHERE Strumento = 'AD' ORDER BY ID")
        ' IS instead of = lets a NULL OrdineSubitem match a NULL one; each AD row takes its item's
        ' score and one response.
        station.Execute("UPDATE DatiElaborati SET PunteggioRaggiunto = (SELECT Punteggio FROM CompilazioniDati c WHERE c.NumProgItem = DatiElaborati.NumProgItem AND c.OrdineSubitem IS DatiElaborati.OrdineSubitem), NumeroRisposte = 1 WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD'")
        ' Turns the -1 marker into an unanswered item (no score, no responses, one blank), so the
        ' AD scores sum to 4 + 3 + 0 + 2 = 9.
        station.Execute("UPDATE DatiElaborati SET PunteggioRaggiunto = 0, NumeroRisposte = 0, NumeroRisposteVuote = 1 WHERE PunteggioRaggiunto = -1")
        ' With a single response the mean is the score itself.
        station.Execute("UPDATE DatiElaborati SET MediaRisposte = PunteggioRaggiunto WHERE NumeroRisposte = 1")
        Return station
    End Function

    Private Shared Function Avvia() As Form1
        ' My.Forms hands back the default instance, so a form closed earlier is replaced by a
        ' fresh one on the next call.
        Dim form As Form1 = Velrotia_UnioneDB.My.MyProject.Forms.Form1
        form.Show()
        ' Lets the form finish showing and loading before the test reads its controls.
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub FirstImportCopiesTheStationIntoTheMaster()
        ' Utente's single answer is the station file, typed into the file dialog the first button
        ' opens.
        Using master As New Database(), station = Postazione(), utente As New Utente(station.FileName)
            Dim form = Avvia()
            ' With an empty master only the first import can be started.
            Assert.True(form.ButtonPrimoDatabase.Enabled)
            Assert.False(form.ButtonDatabaseSuccessivi.Enabled)

            ' PerformClick returns only after the modal dialogs close; Utente's timer answers them
            ' meanwhile.
            form.ButtonPrimoDatabase.PerformClick()

            Assert.Equal({"Dati importati"}, utente.Messaggi)
            ' Two rows, one per school of the prepared institute.
            Assert.Equal(2, form.ScuoleDataGridView.Rows.Count)
            Assert.False(form.ButtonPrimoDatabase.Enabled)
            Assert.True(form.ButtonDatabaseSuccessivi.Enabled)
            Assert.Equal("IC Prova", master.Scalar("SELECT NomeIstituto FROM Istituto"))
            Assert.Equal(2L, master.Scalar("SELECT COUNT(*) FROM Scuole"))
            Assert.Equal(27L, master.Scalar("SELECT COUNT(*) FROM Destinatari"))
            Assert.Equal(1L, master.Scalar("SELECT Compilati FROM Destinatari WHERE CodiceStrumento = 'AD'"))
            ' The four item scores all hang on the one general row, whatever ID the master gave
            ' it.
            Assert.Equal(4L, master.Scalar("SELECT COUNT(*) FROM CompilazioniDati WHERE IDGenerale = (SELECT ID FROM CompilazioniGenerale)"))
            Assert.Equal(station.Scalar("SELECT COUNT(*) FROM DatiElaborati"), master.Scalar("SELECT COUNT(*) FROM DatiElaborati"))
            ' 4 + 3 + 0 + 2, the unanswered item counting as zero.
            Assert.Equal(9L, master.Scalar("SELECT SUM(PunteggioRaggiunto) FROM DatiElaborati"))
        End Using
    End Sub

    <Fact>
    Public Sub CancellingTheDialogChangesNothing()
        ' An empty answer makes Utente press Cancel in the file dialog.
        Using master As New Database(), utente As New Utente("")
            Dim form = Avvia()
            form.ButtonPrimoDatabase.PerformClick()

            ' After the cancel the form is usable again, still offers the first import, and the
            ' master keeps its empty state.
            Assert.True(form.Enabled)
            Assert.True(form.ButtonPrimoDatabase.Enabled)
            Assert.Equal("", master.Scalar("SELECT NomeIstituto FROM Istituto"))
            Assert.Equal(0L, master.Scalar("SELECT COUNT(*) FROM Destinatari"))
        End Using
    End Sub

    ' A second station's file adds its counts, its questionnaires re-linked to the new IDs, and
    ' its scores; the mean is recomputed from the summed totals.
    <Fact>
    Public Sub LaterImportSumsTheStations()
        Using master As New Database(), first = Postazione(), second = Postazione(), utente As New Utente(first.FileName, second.FileName)
            ' The second station's item 1 scores 2 from one answer and has a NULL blank count.
            second.Execute("UPDATE DatiElaborati SET PunteggioRaggiunto = 2, NumeroRisposte = 1, NumeroRisposteVuote = NULL WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD' AND NumProgItem = 1")
            second.Execute("UPDATE DatiElaborati SET NumeroRisposteVuote = 2 WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD' AND NumProgItem = 2")
            Dim form = Avvia()
            form.ButtonPrimoDatabase.PerformClick()
            ' Reopening makes the form start from a master that already holds data, which enables
            ' the later import.
            form.Close()
            form = Avvia()
            Assert.True(form.ButtonDatabaseSuccessivi.Enabled)

            form.ButtonDatabaseSuccessivi.PerformClick()

            Assert.Equal({"Dati importati", "Dati importati"}, utente.Messaggi)
            Assert.Equal(2L, master.Scalar("SELECT Compilati FROM Destinatari WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD'"))
            ' LEFT JOIN keeps a general row that has no data, which would then show a count of 0.
            Dim compilazioni = master.Rows("SELECT g.ID, COUNT(d.ID) AS Dati FROM CompilazioniGenerale g LEFT JOIN CompilazioniDati d ON d.IDGenerale = g.ID GROUP BY g.ID ORDER BY g.ID")
            Assert.Equal(2, compilazioni.Rows.Count)
            ' Four data rows under each general row: the second station's rows follow their new
            ' general ID rather than staying on ID 1.
            Assert.Equal({4L, 4L}, compilazioni.Rows.Cast(Of DataRow).Select(Function(r) CLng(r("Dati"))))
            Dim primo = master.Rows("SELECT PunteggioRaggiunto, NumeroRisposte, NumeroRisposteVuote, MediaRisposte FROM DatiElaborati WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD' ORDER BY ID").Rows
            ' Item 1 sums 4 + 2 = 6 over 1 + 1 = 2 answers, and the mean is recomputed as 6 / 2 =
            ' 3.
            Assert.Equal({6.0, 2.0, 3.0}, {CDbl(primo(0)(0)), CDbl(primo(0)(1)), CDbl(primo(0)(3))})
            ' Item 1's blank count is still NULL after the merge.
            Assert.True(IsDBNull(primo(0)(2)))
            Assert.Equal(2L, primo(1)(2))
            ' Item 3 went unanswered at both stations: 1 + 1 = 2.
            Assert.Equal(2L, primo(2)(2))
        End Using
    End Sub

    ' A file that fails a check is refused with its message, and neither the master file nor a
    ' later accepted import carries any of its data.
    <Theory>
    <InlineData("UPDATE Istituto SET Telefono = '0200000'", "I due database non corrispondono allo stesso Istituto. I dati non verranno importati.")>
    <InlineData("UPDATE Scuole SET NomeScuole = 'Altra' WHERE ID = 2", "Nei due database non sono presenti le stesse scuole. I dati non verranno importati.")>
    <InlineData("INSERT INTO Scuole (LivelloScolastico, NomeScuole) VALUES ('Scuola Primaria', 'Terza')", "Nei due database non sono presenti le stesse scuole. I dati non verranno importati.")>
    <InlineData("UPDATE Destinatari SET Destinatari = 5 WHERE ID = 4", "Il numero dei destinatari non corrisponde. I dati non verranno importati.")>
    <InlineData("DELETE FROM DatiElaborati WHERE ID = 1", "Il numero dei record nei dati elaborati non corrisponde. I dati non verranno importati.")>
    <InlineData("UPDATE DatiElaborati SET CodiceScuola = 1 WHERE ID = 1", "Il database dei dati elaborati non corrisponde. I dati non verranno importati.")>
    Public Sub RefusedFileChangesNothing(ByVal alterazione As String, ByVal messaggio As String)
        ' Answers are used in order: the first file for the first import, the altered file for the
        ' refused import, then the intact file.
        Using master As New Database(), first = Postazione(), other = Postazione(), second = Postazione(),
              utente As New Utente(first.FileName, other.FileName, second.FileName)
            ' Only the middle file is altered, so the first import succeeds and only the later one
            ' can be refused.
            other.Execute(alterazione)
            Dim form = Avvia()
            form.ButtonPrimoDatabase.PerformClick()

            form.ButtonDatabaseSuccessivi.PerformClick()

            ' Message 0 is the first import's confirmation, so message 1 must be the refusal.
            Assert.Equal(messaggio, utente.Messaggi(1))
            Assert.True(form.Enabled)
            ' The master still shows only the first import's counts.
            Assert.Equal(1L, master.Scalar("SELECT Compilati FROM Destinatari WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD'"))
            Assert.Equal(1L, master.Scalar("SELECT COUNT(*) FROM CompilazioniGenerale"))

            ' The same button, clicked again, takes the next queued file, which passes the checks.
            form.ButtonDatabaseSuccessivi.PerformClick()

            Assert.Equal(2L, master.Scalar("SELECT Compilati FROM Destinatari WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD'"))
            Assert.Equal(2L, master.Scalar("SELECT COUNT(*) FROM CompilazioniGenerale"))
            ' Twice 9: the refused file's scores never reached the master.
            Assert.Equal(18L, master.Scalar("SELECT SUM(PunteggioRaggiunto) FROM DatiElaborati"))
        End Using
    End Sub

End Class
