Imports System.IO
Imports AlvoTra

' 001_AlvoTra: the survey sheets made (Utilità > Realizzazione Fogli), filled in by hand and
' imported (Utilità > Importazione dati da Fogli), and the structure's export to a sheet (Struttura
' VELROTIA > Stampa). The sheets are OpenOffice Calc's stand-in's text files: one line a cell,
' column, row, background and text.
Public Class FogliTests

    ' Utilità > Realizzazione Fogli: for each instrument in turn, the instrument and the school
    ' chosen in their grids, Stampa; the file dialog takes the user's next answer.
    Private Shared Sub Realizza(ByVal scuola As Integer, ByVal ParamArray codici() As String)
        AvviaAlvoTra().FogliCompilazioneToolStripMenuItem.PerformClick()
        Dim form = AlvoTra.My.MyProject.Forms.FormRealizzaFogliIndagine
        Application.DoEvents()
        For Each codice In codici
            form.StrumentiBindingSource.Position = form.StrumentiBindingSource.Find("CodiceStrumento", codice)
            form.ScuoleBindingSource.Position = form.ScuoleBindingSource.Find("ID", scuola)
            form.ButtonStampa.PerformClick()
        Next
        form.Close()
    End Sub

    ' The saved sheet's cells by name ("A1"): background and text, as the file shows them.
    Private Shared Function LeggiCelle(ByVal foglio As String) As Dictionary(Of String, String)
        Return File.ReadAllLines(foglio).Where(Function(r) Not r.StartsWith("#")).Select(Function(r) r.Split(vbTab)).ToDictionary(Function(c) c(0) & c(1), Function(c) c(2) & " " & c(3))
    End Function

    ' A person fills the saved sheet: each named cell gets the text that follows it, its
    ' background left as it is, by editing the file's lines.
    Private Shared Sub Compila(ByVal foglio As String, ByVal ParamArray modifiche() As String)
        Dim righe = File.ReadAllLines(foglio)
        For i = 0 To modifiche.Length - 1 Step 2
            Dim colonna = modifiche(i).TrimEnd("0123456789".ToCharArray())
            Dim prefisso = colonna & vbTab & modifiche(i).Substring(colonna.Length) & vbTab
            Dim riga = Array.FindIndex(righe, Function(r) r.StartsWith(prefisso))
            righe(riga) = righe(riga).Substring(0, righe(riga).LastIndexOf(vbTab) + 1) & modifiche(i + 1)
        Next
        File.WriteAllLines(foglio, righe)
    End Sub

    ' Utilità > Importazione dati da Fogli, Apri foglio: the file dialog takes the next answer.
    Private Shared Function Importa() As FormImportazioneFogliIndagine
        AvviaAlvoTra().ImportazioneDatiDaFoglioToolStripMenuItem.PerformClick()
        Dim form = AlvoTra.My.MyProject.Forms.FormImportazioneFogliIndagine
        Application.DoEvents()
        form.ButtonApriFoglio.PerformClick()
        Return form
    End Function

    ' What an import writes: the counters, the compilations and the scores.
    Private Shared Function Scritto(ByVal db As Database) As String
        Return String.Join("|", db.Scalar("SELECT SUM(Compilati) || '/' || SUM(NonCompletati) FROM Destinatari"), db.Scalar("SELECT COUNT(*) FROM CompilazioniGenerale"), db.Scalar("SELECT COUNT(*) FROM CompilazioniDati"),
                           db.Scalar("SELECT SUM(PunteggioRaggiunto) || '/' || SUM(NumeroRisposte) || '/' || COUNT(NumeroRisposteVuote) FROM DatiElaborati"))
    End Function

    ' The questionnaire of a school's parents: a question with its choices and "Non saprei" for each
    ' item, the school in D1 and B3, the value of each choice in the hidden column D.
    <Fact>
    Public Sub SheetIsMadeForTheSchool()
        Using db As New Database()
            db.PreparaIstituto()
            Dim foglio = Path.Combine(db.Folder, "QG.xls")
            Using utente As New Utente(foglio)
                Realizza(2, "QG")
            End Using

            Dim celle = LeggiCelle(foglio)
            Assert.Equal({"QG", "scuola#2", "Scuola Secondaria di I^ grado Secondaria Prova"}, {celle("A1"), celle("D1"), celle("B3")}.Select(Function(c) c.Substring(c.IndexOf(" ") + 1)))
            Assert.Equal("- \rDomanda 1 dello strumento QG\r", celle("B4"))
            Assert.Equal({"FFCC00 ", "FFCC00 ", "FFCC00 ", "FFCC00 ", "FFCC00 "}, {celle("A5"), celle("A6"), celle("A7"), celle("A8"), celle("A9")})
            Assert.Equal({"- Mai", "- 28#1", "- Sempre", "- 28#4", "- Non saprei"}, {celle("B5"), celle("D5"), celle("B8"), celle("D8"), celle("B9")})
            Assert.False(celle.ContainsKey("D9"))
            Assert.Equal({"- 29#1", "- 30#4", "FFCC00 "}, {celle("D11"), celle("D20"), celle("A21")})
        End Using
    End Sub

    ' The other layouts, made in one visit: an institute's instrument with no school; the 6-to-0
    ' scale of a focus group; the 9-to-0 scale of TAPC with its school in P1, and in B3 above the
    ' scale's legend; the item codes in the hidden column P. A shorter instrument's sheet made after
    ' a longer one's is whole.
    <Fact>
    Public Sub OtherLayoutsAreMade()
        Using db As New Database()
            db.PreparaIstituto()
            Dim fogli = {"AD", "QAPC1", "FgS", "TAPC", "FgD", "QAPC1"}.Select(Function(c, i) Path.Combine(db.Folder, i & c & ".xls")).ToArray()
            Using utente As New Utente(fogli)
                Realizza(1, "AD", "QAPC1", "FgS", "TAPC", "FgD", "QAPC1")
            End Using

            Dim ad = LeggiCelle(fogli(0))
            Assert.Equal({"- 1#1", "FFCC00 ", "- 2#1"}, {ad("D5"), ad("A10"), ad("D10")})
            Assert.EndsWith(" AD", ad("A1"))
            Assert.False(ad.ContainsKey("D1") OrElse ad.ContainsKey("B3"))
            Dim fgs = LeggiCelle(fogli(2))
            Assert.EndsWith(" FgS", fgs("A1"))
            Assert.Equal({"6", "5", "4", "3", "2", "1", "0"}, "BCDEFGH".Select(Function(c) fgs(c & "5").Split(" "c)(1)))
            Assert.All("BCDEFGH".Select(Function(c) fgs(c & "6")), Sub(c) Assert.Equal("FFCC00 ", c))
            Assert.Equal({"- 60", "- 65"}, {fgs("P6"), fgs("P21")})
            Assert.False(fgs.ContainsKey("D1") OrElse fgs.ContainsKey("P1"))
            Dim tapc = LeggiCelle(fogli(3))
            Assert.Equal({"TAPC", "scuola#1", "Scuola Primaria Primaria Prova\rDa 9  (molto positivo)  a  0 (molto negativo)"}, {tapc("A1"), tapc("P1"), tapc("B3")}.Select(Function(c) c.Substring(c.IndexOf(" ") + 1)))
            Assert.Equal({"9", "8", "7", "6", "5", "4", "3", "2", "1", "0"}, "BCDEFGHIJK".Select(Function(c) tapc(c & "5").Split(" "c)(1)))
            Assert.All("BCDEFGHIJK".Select(Function(c) tapc(c & "9")), Sub(c) Assert.Equal("FFCC00 ", c))
            Assert.Equal({"- 399", "- 400"}, {tapc("P6"), tapc("P9")})
            Dim qapc1 = LeggiCelle(fogli(1))
            Assert.EndsWith(" scuola#1", qapc1("D1"))
            Assert.Equal({"- 16#1", "- \rDomanda 3 dello strumento QAPC1\r", "FFCC00 ", "- 18#2"}, {qapc1("D5"), qapc1("B13"), qapc1("A15"), qapc1("D15")})
            Assert.Equal(File.ReadAllText(fogli(1)), File.ReadAllText(fogli(5)))
        End Using
    End Sub

    ' Filled with one choice for the first and last question and two for the second (no valid
    ' answer): two of three valid, enough. The database already holds an earlier compilation.
    <Fact>
    Public Sub FilledSheetIsImported()
        Using db As New Database()
            db.PreparaIstituto()
            db.Execute("INSERT INTO CompilazioniGenerale (CodiceScuola, CodiceStrumento, Data) VALUES (1, 'AD', @p0)", New Date(2026, 3, 25))
            Dim foglio = Path.Combine(db.Folder, "QG.xls")
            Using utente As New Utente(foglio, foglio)
                Realizza(2, "QG")
                Compila(foglio, "A6", "X", "A13", "X", "A14", "X", "A17", " x ")

                Dim form = Importa()

                Assert.Equal({"Questionario Genitori", "Totale item = 3", "Risposte valide = 2", "Risposte non valide o non attribuite = 1"}, {form.LabelTipologiaStrumento.Text, form.LabelNumeroItemTotali.Text, form.LabelRisposteValide.Text, form.LabelRisposteNonValide.Text})
                Assert.True(form.PanelFoglioImportato.Visible)

                form.ButtonConfermaImportazione.PerformClick()

                Assert.Equal({"Dati salvati correttamente."}, utente.Messaggi)
            End Using
            Assert.Equal(1L, db.Scalar("SELECT Compilati FROM Destinatari WHERE CodiceScuola = 2 AND CodiceStrumento = 'QG'"))
            Assert.Equal(1L, db.Scalar("SELECT SUM(Compilati) FROM Destinatari"))
            Dim generale = db.Rows("SELECT ID, CodiceScuola, CodiceStrumento, Data FROM CompilazioniGenerale WHERE ID = 2").Rows(0)
            Assert.Equal({"2", "QG", Today.ToString()}, {generale("CodiceScuola").ToString(), generale("CodiceStrumento"), generale("Data").ToString()})
            Dim dati = db.Rows("SELECT IDGenerale, CodiceScuola, CodiceStrumento, NumProgItem, Punteggio FROM CompilazioniDati ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray))
            Assert.Equal({"2 2 QG 28 2", "2 2 QG 29 -1", "2 2 QG 30 1"}, dati)
            Dim elaborati = db.Rows("SELECT PunteggioRaggiunto, NumeroRisposte, NumeroRisposteVuote, MediaRisposte FROM DatiElaborati WHERE CodiceScuola = 2 AND CodiceStrumento = 'QG' ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray))
            Assert.Equal({"2 1  2", "0 0 1 0", "1 1  1"}, elaborati)
            Assert.Equal("0/0/0", db.Scalar("SELECT SUM(PunteggioRaggiunto) || '/' || SUM(NumeroRisposte) || '/' || COUNT(NumeroRisposteVuote) FROM DatiElaborati WHERE NOT (CodiceScuola = 2 AND CodiceStrumento = 'QG')"))
            Assert.EndsWith(" dati importati", LeggiCelle(foglio)("B2"))
            Assert.Equal("FFCC00 X", LeggiCelle(foglio)("A6"))
        End Using
    End Sub

    ' The 9-to-0 scale, read by its column: C is 8, K is 0; the school comes from P1.
    <Fact>
    Public Sub ScaleSheetIsImported()
        Using db As New Database()
            db.PreparaIstituto()
            Dim foglio = Path.Combine(db.Folder, "TAPC.xls")
            Using utente As New Utente(foglio, foglio)
                Realizza(1, "TAPC")
                Compila(foglio, "C6", "X", "K9", "X")

                Dim form = Importa()
                Assert.Equal({"Totale item = 2", "Risposte valide = 2"}, {form.LabelNumeroItemTotali.Text, form.LabelRisposteValide.Text})
                form.ButtonConfermaImportazione.PerformClick()
            End Using
            Assert.Equal(1L, db.Scalar("SELECT Compilati FROM Destinatari WHERE CodiceScuola = 1 AND CodiceStrumento = 'TAPC'"))
            Dim dati = db.Rows("SELECT CodiceScuola, NumProgItem, Punteggio FROM CompilazioniDati ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray))
            Assert.Equal({"1 399 8", "1 400 0"}, dati)
            Assert.Equal({8.0, 0.0}, db.Rows("SELECT PunteggioRaggiunto FROM DatiElaborati WHERE CodiceScuola = 1 AND CodiceStrumento = 'TAPC' ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(0))))
        End Using
    End Sub

    ' One valid answer of three is under two thirds: the sheet counts only as not completed.
    <Fact>
    Public Sub SheetUnderTwoThirdsCountsAsNotCompleted()
        Using db As New Database()
            db.PreparaIstituto()
            Dim foglio = Path.Combine(db.Folder, "QG.xls")
            Using utente As New Utente(foglio, foglio)
                Realizza(2, "QG")
                Compila(foglio, "A6", "X")

                Dim form = Importa()
                Assert.Equal("Risposte valide = 1", form.LabelRisposteValide.Text)
                Assert.StartsWith("Il numero delle risposte valide non raggiunge il 66%", form.LabelComunicazioni.Text)
                form.ButtonConfermaImportazione.PerformClick()

                Assert.Equal({"Dati salvati correttamente."}, utente.Messaggi)
            End Using
            Assert.Equal(1L, db.Scalar("SELECT NonCompletati FROM Destinatari WHERE CodiceScuola = 2 AND CodiceStrumento = 'QG'"))
            Assert.Equal("0/1|0|0|0/0/0", Scritto(db))
            Assert.EndsWith(" dati importati", LeggiCelle(foglio)("B2"))
        End Using
    End Sub

    <Fact>
    Public Sub CancelledImportWritesNothing()
        Using db As New Database()
            db.PreparaIstituto()
            Dim foglio = Path.Combine(db.Folder, "QG.xls")
            Using utente As New Utente(foglio, foglio)
                Realizza(2, "QG")
                Compila(foglio, "A6", "X", "A14", "X", "A17", "X")
                Dim compilato = File.ReadAllText(foglio)

                Dim form = Importa()
                form.ButtonAnnullaImportazione.PerformClick()

                Assert.Empty(utente.Messaggi)
                Assert.False(form.PanelFoglioImportato.Visible)
                Assert.True(form.ButtonApriFoglio.Enabled)
                Assert.Equal(compilato, File.ReadAllText(foglio))
            End Using
            Assert.Equal("0/0|0|0|0/0/0", Scritto(db))
        End Using
    End Sub

    ' Each refusal: a sheet already imported, an unknown instrument, a school code that is not
    ' "scuola#N", names no school or has no number, an instrument whose recipients have all
    ' answered. The sheet is closed, the form ready for another, and nothing written.
    <Theory>
    <InlineData("B2", "dati importati", "", "Questi dati sono già stati importati nel database")>
    <InlineData("A1", "QX", "", "Il foglio non corrisponde a nessuno strumento d'indagine conosciuto. Non è possibile importare i dati.")>
    <InlineData("D1", "classe#2", "", "Il codice della scuola non è valido. Non è possibile importare i dati.")>
    <InlineData("D1", "scuola#3", "", "Il codice della scuola non è valido. Non è possibile importare i dati.")>
    <InlineData("D1", "scuola#due", "", "Il foglio contiene dati non leggibili. Non è possibile importare i dati.")>
    <InlineData("A6", "X", "UPDATE Destinatari SET Compilati = 3 WHERE CodiceScuola = 2 AND CodiceStrumento = 'QG'", "Il numero dei questionari compilati ha raggiunto quello dei destinatari. Non è possibile importare altri questionari.")>
    Public Sub RefusedSheetWritesNothing(ByVal cella As String, ByVal testo As String, ByVal destinatari As String, ByVal messaggio As String)
        Using db As New Database()
            db.PreparaIstituto()
            If destinatari <> "" Then db.Execute(destinatari)
            Dim prima = Scritto(db)
            Dim foglio = Path.Combine(db.Folder, "QG.xls")
            Using utente As New Utente(foglio, foglio)
                Realizza(2, "QG")
                Compila(foglio, "A6", "X", "A14", "X", "A17", "X", cella, testo)

                Dim form = Importa()

                Assert.Equal({messaggio}, utente.Messaggi)
                Assert.True(form.Enabled)
                Assert.True(form.ButtonApriFoglio.Enabled)
                Assert.False(form.PanelFoglioImportato.Visible)
                Assert.DoesNotContain(CalcDocumento.Aperti, Function(d) d.Percorso = foglio)
            End Using
            Assert.Equal(prima, Scritto(db))
        End Using
    End Sub

    ' Each tab's Stampa writes its own layout to a new sheet left open: the headers, and every
    ' item's number in the number column.
    <Theory>
    <InlineData("TabPageDatiCompleti", "Amb|Crit|Fattore qualità|Indicatore|Variabile operativa|Strumento|N.|PM", 6)>
    <InlineData("TabPageAmbiti", "Amb|Ambito|Descrizione|Num|Variabile operativa|Strumento", 3)>
    <InlineData("TabPageCriteri", "Criterio|Num|Variabile operativa|Strumento", 1)>
    <InlineData("TabPageFattoriQualita", " |Fattore Qualità|Num|Indicatore Qualità|Num|Variabile operativa|Strumento", 4)>
    Public Sub StructureIsExportedToAShownSheet(ByVal scheda As String, ByVal intestazioni As String, ByVal colonnaNum As Integer)
        Using db As New Database()
            AvviaAlvoTra().StrutturaVELROTIAToolStripMenuItem.PerformClick()
            Dim form = AlvoTra.My.MyProject.Forms.FormStrutturaVelrotia
            Application.DoEvents()
            form.TabControl1.SelectedTab = form.TabControl1.TabPages(scheda)
            Dim aperti = CalcDocumento.Aperti.Count

            form.StampaToolStripMenuItem.PerformClick()

            Assert.Equal(aperti + 1, CalcDocumento.Aperti.Count)
            Dim documento = CalcDocumento.Aperti.Last()
            Dim foglio = documento.Foglio
            Dim celle = foglio.Posizioni()
            Assert.Equal(intestazioni, String.Join("|", celle.Where(Function(p) p.Y = 0).Select(Function(p) foglio.Testo(p))))
            Dim numeri = celle.Where(Function(p) p.Y > 0 AndAlso p.X = colonnaNum).Select(Function(p) foglio.Testo(p)).Distinct()
            Dim items = db.Rows("SELECT DISTINCT NumProg FROM ElencoCompletoItem").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString())
            Assert.Equal(items.OrderBy(Function(n) n), numeri.OrderBy(Function(n) n))
            Application.RaiseIdle(EventArgs.Empty)
            Assert.Contains(Application.OpenForms.Cast(Of Form), Function(f) f.Text = "Senza nome - OpenOffice Calc" AndAlso f.Visible)
            documento.close(True)
        End Using
    End Sub

End Class
