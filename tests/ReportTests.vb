Imports System.IO
Imports AlvoTra

' 001_AlvoTra: the nine report forms that FormAvvio's Report menu opens, computing their scores
' from DatiElaborati over the institute or one school.
Public Class ReportTests

    ' The prepared institute with answered questionnaires (item: maximum, answers, points):
    ' institute rows (CodiceScuola 0): item 1 (AD, D ef, factor 1: 4, 2, 6) and item 2 (AD, O ez,
    ' factor 10: 3, 1, 3); school rows: item 16 (QAPC1, D eq, factor 7: 4) with 1 answer of 2 at
    ' school 1 and 1 of 4 at school 2, item 24 (ISDis, C fz, factor 18: 4) with 2 answers of 4 in
    ' all at school 1.
    Private Shared Function Indagine() As Database
        Dim db As New Database()
        db.PreparaIstituto()
        db.Execute("INSERT INTO CompilazioniGenerale (CodiceScuola, CodiceStrumento, Data) VALUES (0, 'AD', @p0)", New Date(2026, 3, 25))
        db.Execute("UPDATE Destinatari SET Compilati = 2, NonCompletati = 1 WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD'")
        db.Execute("UPDATE Destinatari SET Compilati = 1 WHERE CodiceStrumento = 'QAPC1'")
        For Each risposta In {({0, 1, 2, 6}), ({0, 2, 1, 3}), ({1, 16, 1, 2}), ({2, 16, 1, 4}), ({1, 24, 2, 4})}
            db.Execute("UPDATE DatiElaborati SET NumeroRisposte = @p2, PunteggioRaggiunto = @p3 WHERE CodiceScuola = @p0 AND NumProgItem = @p1", risposta(0), risposta(1), risposta(2), risposta(3))
        Next
        Return db
    End Function

    ' FormAvvio opens the report from its Report menu and closes; the report is then shown.
    Private Shared Function Apri(ByVal voce As Func(Of FormAvvio, ToolStripMenuItem)) As Form
        voce(AvviaAlvoTra()).PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.Cast(Of Form).Single(Function(f) f.Name.StartsWith("FormReport"))
    End Function

    ' A column of the sheet that the last export opened, without its header.
    Private Shared Function Esportati(ByVal colonna As Integer) As String()
        Dim foglio = CalcDocumento.Aperti.Last().Foglio
        Return foglio.Posizioni().Where(Function(p) p.X = colonna AndAlso p.Y > 0).Select(Function(p) foglio.Testo(p)).ToArray()
    End Function

    ' The cells of a grid row as the screen shows them.
    Private Shared Function Celle(ByVal griglia As DataGridView, ByVal riga As Integer, ByVal ParamArray colonne() As Integer) As String()
        Return colonne.Select(Function(c) CStr(griglia.Rows(riga).Cells(c).FormattedValue)).ToArray()
    End Function

    ' The rows that the screen paints gold.
    Private Shared Function Dorate(ByVal griglia As DataGridView) As Integer()
        Return griglia.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Cells(0).InheritedStyle.BackColor = Drawing.Color.Gold).Select(Function(r) r.Index).ToArray()
    End Function

    <Fact>
    Public Sub DatiCompilazioneCountsEachInstrument()
        Using db = Indagine()
            Apri(Function(a) a.DatiCompilazioneToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportDatiCompilazione
            ' AD: 3 recipients, 2 filled in, 1 not completed.
            Assert.Equal({"AD", "3", "2", "1", "67"}, Celle(form.DataGridDatiCompilazione, 0, 0, 1, 2, 3, 4))
            ' QAPC1 over both schools: 6 recipients, 2 filled in.
            Assert.Equal({"QAPC1", "6", "2", "0", "33"}, Celle(form.DataGridDatiCompilazione, 7, 0, 1, 2, 3, 4))
            ' The comparison: the institute, then each school (QAPC1: 1 of 3 at each).
            Dim confronto = form.ZGC_PercentualeConfronto.GraphPane.CurveList
            Assert.Equal(3, confronto.Count)
            Assert.Equal({67.0, 33.0, 33.0}, confronto.Select(Function(c) Math.Round(c.Points(If(c Is confronto(0), 0, 7)).Y)).ToArray())
        End Using
    End Sub

    ' Item 1 scores 7 in its 2 answers here: its average 3,5 is added as it is, as the Ambiti
    ' report adds it; each row is tall enough for its two-line label.
    <Fact>
    Public Sub DatiGeneraliSumsEachAmbito()
        Using db = Indagine()
            db.Execute("UPDATE DatiElaborati SET PunteggioRaggiunto = 7 WHERE CodiceScuola = 0 AND NumProgItem = 1")
            Apri(Function(a) a.DatiGeneraliToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportDatiGenerali
            Assert.Equal({"8", "6,5", "81,25"}, Celle(form.DataGridViewAmbiti, 0, 1, 2, 3))
            Assert.Equal({"15", "11,5", "76,67"}, Celle(form.DataGridViewAmbiti, 3, 1, 2, 3))
            ' The cell draws its text 4 pixels inside the row (border and padding).
            Assert.All(form.DataGridViewAmbiti.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.InRange(TextRenderer.MeasureText(CStr(r.Cells(0).Value), r.Cells(0).InheritedStyle.Font).Height, 1, r.Height - 4))
        End Using
    End Sub

    <Fact>
    Public Sub AmbitiSumsEachCriterionAndGroupByAmbito()
        Using db = Indagine()
            Apri(Function(a) a.AmbitiToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportAmbiti
            ' Didattico: efficacia-equita 1 and 16 (3 + 3 of 8).
            Assert.Equal({"8", "6", "75"}, Celle(form.DataGridCriteri, 1, 1, 2, 3))
            ' Totale ambiti: all four answered items, 11 of 15.
            Assert.Equal({"15", "11", "73"}, Celle(form.DataGridCriteri, 19, 1, 2, 3))
            ' Dichiarato / percepito, didattico: AD's item 1 as Dichiarato, QAPC1's item 16 as
            ' Percezione utenti.
            Assert.Equal({"4", "3", "75"}, Celle(form.DataGridDichiaratoPercepito, 1, 1, 2, 3))
            Assert.Equal({"4", "3", "75"}, Celle(form.DataGridDichiaratoPercepito, 2, 1, 2, 3))
            ' Only each block's header row is gold.
            Assert.Equal({0, 5, 10, 15}, Dorate(form.DataGridCriteri))
            Assert.Equal({0, 5, 10, 15}, Dorate(form.DataGridDichiaratoPercepito))
        End Using
    End Sub

    <Fact>
    Public Sub CriteriSumsEachCriterionByAmbito()
        Using db = Indagine()
            Apri(Function(a) a.CriteriToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportCriteri
            ' Efficacia-equita, didattico: items 1 and 16.
            Assert.Equal({"8", "6", "75"}, Celle(form.DataGridAmbiti, 1, 1, 2, 3))
            ' Efficienza-funzionalita: organizzativo item 2, culturale item 24.
            Assert.Equal({"3", "3", "100"}, Celle(form.DataGridAmbiti, 7, 1, 2, 3))
            Assert.Equal({"4", "2", "50"}, Celle(form.DataGridAmbiti, 8, 1, 2, 3))
            Assert.Equal({0, 5, 10, 15}, Dorate(form.DataGridAmbiti))
            Assert.Equal({0, 5, 10, 15}, Dorate(form.DataGridDichiaratoPercepito))

            ' An export of the organizzativo row leaves the totals whole.
            PremiCella(form.DataGridAmbiti, 4, 7)
            form.ButtonReimposta.PerformClick()
            Assert.Equal({"8", "6", "75"}, Celle(form.DataGridAmbiti, 1, 1, 2, 3))
        End Using
    End Sub

    <Fact>
    Public Sub DichiaratoPercepitoSumsEachGroupByAmbito()
        Using db = Indagine()
            Apri(Function(a) a.DichiaratoPercepitoToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportDichiaratoPercepito
            ' Dichiarato (AD): didattico item 1, organizzativo item 2, total 6 of 7.
            Assert.Equal({"4", "3", "75"}, Celle(form.DataGridAmbiti, 1, 1, 2, 3))
            Assert.Equal({"3", "3", "100"}, Celle(form.DataGridAmbiti, 2, 1, 2, 3))
            Assert.Equal({"7", "6", "86"}, Celle(form.DataGridAmbiti, 4, 1, 2, 3))
            ' Percezione utenti (QAPC1, ISDis): didattico item 16.
            Assert.Equal({"4", "3", "75"}, Celle(form.DataGridAmbiti, 6, 1, 2, 3))
            Assert.Equal({0, 5, 10, 15}, Dorate(form.DataGridAmbiti))
            Assert.Equal({0, 5, 10, 15}, Dorate(form.DataGridCriteri))
        End Using
    End Sub

    ' The didactic factors are 1 to 9: item 1 scores factor 1, item 16 factor 7 (Percezione
    ' utenti in the Dichiarato / percepito grid). Without AD, factor 1 has no answered item and
    ' shows 0, in its cells and its bar.
    <Fact>
    Public Sub QualitaDidatticoScoresFactorsOneToNine()
        Using db = Indagine()
            Apri(Function(a) a.FattoriDiQualitàAmbitoDidatticoToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportQualitaDidattico
            Assert.Equal(9, form.DataGridGenerale.Rows.Count)
            Assert.Equal({"1", "4", "3", "75"}, Celle(form.DataGridGenerale, 0, 0, 2, 3, 4))
            Assert.Equal({"7", "4", "3", "75"}, Celle(form.DataGridGenerale, 6, 0, 2, 3, 4))
            Assert.Equal({"0", "0", "0", "4", "3", "75"}, Celle(form.DataGridDichiaratoPercepito, 6, 2, 3, 4, 5, 6, 7))

            form.CheckedListBoxStrumenti.SetItemChecked(form.CheckedListBoxStrumenti.Items.IndexOf("AD"), False)
            form.ButtonReimposta.PerformClick()

            Assert.Equal({"1", "0", "0", "0"}, Celle(form.DataGridGenerale, 0, 0, 2, 3, 4))
            Assert.Equal({"0", "0", "0"}, Celle(form.DataGridDichiaratoPercepito, 0, 2, 3, 4))
            Assert.Equal(0.0, form.ZGC_Generale.GraphPane.CurveList(0).Points(0).Y)
        End Using
    End Sub

    <Fact>
    Public Sub QualitaOrganizzativoScoresFactorsTenToSeventeen()
        Using db = Indagine()
            Apri(Function(a) a.FattoriDiQualitàAmbitoOrganizzativoToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportQualitaOrganizzativo
            Assert.Equal(8, form.DataGridGenerale.Rows.Count)
            Assert.Equal({"10", "3", "3", "100"}, Celle(form.DataGridGenerale, 0, 0, 2, 3, 4))

            form.CheckedListBoxStrumenti.SetItemChecked(form.CheckedListBoxStrumenti.Items.IndexOf("AD"), False)
            form.ButtonReimposta.PerformClick()

            Assert.Equal({"10", "0", "0", "0"}, Celle(form.DataGridGenerale, 0, 0, 2, 3, 4))
        End Using
    End Sub

    <Fact>
    Public Sub QualitaCulturaleScoresFactorsFromEighteen()
        Using db = Indagine()
            Apri(Function(a) a.FattoriDiQualitàAmbitoCulturaleProfessionaleToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportQualitaCulturale
            Assert.Equal(7, form.DataGridGenerale.Rows.Count)
            Assert.Equal({"18", "4", "2", "50"}, Celle(form.DataGridGenerale, 0, 0, 2, 3, 4))

            ' School 2 has no answer to item 24.
            form.RadioButtonScuole.PerformClick()
            form.ScuoleDataGridView.CurrentCell = form.ScuoleDataGridView.Rows(1).Cells(1)

            Assert.Equal({"18", "0", "0", "0"}, Celle(form.DataGridGenerale, 0, 0, 2, 3, 4))
            Assert.Equal({"0", "0", "0"}, Celle(form.DataGridDichiaratoPercepito, 0, 5, 6, 7))
        End Using
    End Sub

    <Fact>
    Public Sub QualitaTotaleScoresEveryFactor()
        Using db = Indagine()
            Apri(Function(a) a.FattoriDiQualitàToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportQualitaTotale
            Assert.Equal(24, form.DataGridGenerale.Rows.Count)
            Assert.Equal({"1", "4", "3", "75"}, Celle(form.DataGridGenerale, 0, 0, 2, 3, 4))
            Assert.Equal({"10", "3", "3", "100"}, Celle(form.DataGridGenerale, 9, 0, 2, 3, 4))
            Assert.Equal({"18", "4", "2", "50"}, Celle(form.DataGridGenerale, 17, 0, 2, 3, 4))
            ' An export of factor 1 leaves the totals whole.
            PremiCella(form.DataGridGenerale, 5, 0)
            form.ButtonReimposta.PerformClick()
            Assert.Equal({"10", "3", "3", "100"}, Celle(form.DataGridGenerale, 9, 0, 2, 3, 4))

            form.RadioButtonScuole.PerformClick()
            form.ScuoleDataGridView.CurrentCell = form.ScuoleDataGridView.Rows(1).Cells(1)

            Assert.Equal({"18", "0", "0", "0"}, Celle(form.DataGridGenerale, 17, 0, 2, 3, 4))
        End Using
    End Sub

    ' A school's view counts its own rows and the institute's (CodiceScuola 0): didactic
    ' efficacia-equita is item 1 (3) plus item 16 (2 at school 1, 4 at school 2).
    <Fact>
    Public Sub SchoolViewCountsTheInstituteRows()
        Using db = Indagine()
            Apri(Function(a) a.AmbitiToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportAmbiti

            form.RadioButtonScuole.PerformClick()
            Assert.True(form.ScuoleDataGridView.Visible)
            Assert.Equal({"8", "5"}, Celle(form.DataGridCriteri, 1, 1, 2))
            form.ScuoleDataGridView.CurrentCell = form.ScuoleDataGridView.Rows(1).Cells(1)
            Assert.Equal({"8", "7"}, Celle(form.DataGridCriteri, 1, 1, 2))
            form.RadioButtonIstituto.PerformClick()
            Assert.Equal({"8", "6"}, Celle(form.DataGridCriteri, 1, 1, 2))
        End Using
    End Sub

    <Fact>
    Public Sub ReimpostaLeavesOutUncheckedInstruments()
        Using db = Indagine()
            Apri(Function(a) a.AmbitiToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportAmbiti

            form.CheckedListBoxStrumenti.SetItemChecked(form.CheckedListBoxStrumenti.Items.IndexOf("AD"), False)
            form.ButtonReimposta.PerformClick()

            Assert.Equal({"4", "3", "75"}, Celle(form.DataGridCriteri, 1, 1, 2, 3))
            Assert.Equal({"8", "5"}, Celle(form.DataGridCriteri, 19, 1, 2))
        End Using
    End Sub

    ' The group exports list IDSGA with Dichiarato and QPSegr with Percezione operatori, as
    ' the totals do; after an export the totals still cover every item.
    <Fact>
    Public Sub GroupExportsMatchTheTotalsAndLeaveThemWhole()
        Using db = Indagine()
            Apri(Function(a) a.AmbitiToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportAmbiti

            PremiCella(form.DataGridDichiaratoPercepito, 4, 1)
            Assert.Equal({"AD", "AD", "IDS", "IFS", "IDSGA"}, Esportati(4))
            PremiCella(form.DataGridDichiaratoPercepito, 4, 3)
            Assert.Contains("QPSegr", Esportati(4))
            form.ButtonReimposta.PerformClick()

            Assert.Equal({"15", "11", "73"}, Celle(form.DataGridCriteri, 19, 1, 2, 3))
        End Using
    End Sub

    ' Factor 18's button exports factor 18's items; the form's range is put back.
    <Fact>
    Public Sub CulturaleExportListsTheRowsFactor()
        Using db = Indagine()
            Apri(Function(a) a.FattoriDiQualitàAmbitoCulturaleProfessionaleToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportQualitaCulturale

            PremiCella(form.DataGridGenerale, 5, 0)

            Assert.Equal({"3 - 1", "24", "52"}, Esportati(0))
            Assert.Equal({"2"}, Esportati(6))
            Assert.Equal("FattoreQualita > 17", form.ElencoCompletoItemBindingSource.Filter)
        End Using
    End Sub

    ' The Totale block's culturale and rilevanza rows export their items only; an unanswered
    ' item leaves its Punteggio empty and the export goes on; the totals stay whole.
    <Fact>
    Public Sub DichiaratoPercepitoExportsEachRowsItems()
        Using db = Indagine()
            Apri(Function(a) a.DichiaratoPercepitoToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportDichiaratoPercepito

            PremiCella(form.DataGridAmbiti, 4, 18)
            Assert.Equal(Enumerable.Repeat("C", CInt(db.Scalar("SELECT COUNT(*) FROM ElencoCompletoItem WHERE Ambito = 'C'"))), Esportati(1))
            form.ButtonReimposta.PerformClick()
            Assert.Equal({"7", "6", "86"}, Celle(form.DataGridAmbiti, 4, 1, 2, 3))
            PremiCella(form.DataGridCriteri, 4, 16)
            Assert.Equal(db.Scalar("SELECT COUNT(*) FROM ElencoCompletoItem WHERE Criterio IN ('ef', 'eq')"), CLng(Esportati(0).Length))
            Assert.Equal({"3", "3"}, Esportati(6))
            form.ButtonReimposta.PerformClick()
            Assert.Equal({"7", "6", "86"}, Celle(form.DataGridAmbiti, 4, 1, 2, 3))
            PremiCella(form.DataGridCriteri, 4, 18)
            Assert.Equal(db.Scalar("SELECT COUNT(*) FROM ElencoCompletoItem WHERE Criterio IN ('rl', 'sg')"), CLng(Esportati(0).Length))
        End Using
    End Sub

    ' The quality factors' Dichiarato / percepito chart shows its value labels; Chiudi brings
    ' FormAvvio back.
    <Fact>
    Public Sub QualityChartsLabelTheirBars()
        Using db = Indagine()
            Dim voci As Func(Of FormAvvio, ToolStripMenuItem)() = {
                Function(a) a.FattoriDiQualitàAmbitoDidatticoToolStripMenuItem, Function(a) a.FattoriDiQualitàAmbitoOrganizzativoToolStripMenuItem,
                Function(a) a.FattoriDiQualitàAmbitoCulturaleProfessionaleToolStripMenuItem, Function(a) a.FattoriDiQualitàToolStripMenuItem}
            For Each voce In voci
                Dim form = Apri(voce)
                Dim grafico As ZedGraph.ZedGraphControl = form.Controls.Find("ZGC_DichiaratoPercepito", True).Single()
                Assert.NotEmpty(grafico.GraphPane.GraphObjList.OfType(Of ZedGraph.TextObj)())
                form.Controls.OfType(Of MenuStrip)().Single().Items.Cast(Of ToolStripItem).Single(Function(i) i.Text = "Chiudi").PerformClick()
                Application.DoEvents()
                Assert.True(AlvoTra.My.MyProject.Forms.FormAvvio.Visible)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub StampaGraficoSavesTheChart()
        Using db = Indagine(), utente As New Utente(Path.Combine(db.Folder, "grafico.png"))
            Apri(Function(a) a.CriteriToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportCriteri
            form.TabControl1.SelectedTab = form.TabPageDichiaratoPercepito

            form.GraficoToolStripMenuItem.PerformClick()

            Assert.True(New FileInfo(Path.Combine(db.Folder, "grafico.png")).Length > 0)
        End Using
    End Sub

    <Fact>
    Public Sub StampaDatiPrintsTheGrid()
        Dim cartella = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(cartella)
        Dim prima = Directory.GetFiles(cartella)
        Using db = Indagine()
            ' A name long enough that the title runs past a line, begun by a mark of this test's own:
            ' digits only, since letters such as "ff" print as one glyph that pdftotext reads as a
            ' space.
            Dim segno = Date.Now.Ticks.ToString()
            db.Execute("UPDATE Istituto SET NomeIstituto = @p0", "IC " & segno & " con un nome lungo quanto l'archivio ne tiene, di Lampedusa")
            Apri(Function(a) a.DatiGeneraliToolStripMenuItem)
            Dim form = AlvoTra.My.MyProject.Forms.FormReportDatiGenerali
            form.TabControl1.SelectedTab = form.TabPageAmbiti

            form.DatiToolStripMenuItem.PerformClick()

            Dim limite = Date.Now.AddSeconds(15)
            Do While Directory.GetFiles(cartella).Length = prima.Length AndAlso Date.Now < limite
                Threading.Thread.Sleep(200)
            Loop
            Assert.True(Directory.GetFiles(cartella).Length > prima.Length)

            ' The items' grid, seven columns, prints landscape over pages (its PDF found by the mark among
            ' other jobs): each page with the right-hand columns (Totale, Risposte, Risposta) and the whole title.
            form.TabControl1.SelectedTab = form.TabPagePunteggiItem
            form.DatiToolStripMenuItem.PerformClick()
            Dim testo = Path.Combine(db.Folder, "stampa.txt"), pagine As String() = {}
            limite = Date.Now.AddSeconds(30)
            Do While pagine.Length = 0 AndAlso Date.Now < limite
                Threading.Thread.Sleep(500)
                For Each pdf In Directory.GetFiles(cartella).Except(prima)
                    Shell("pdftotext """ & pdf & """ """ & testo & """", AppWinStyle.Hide, True)
                    Dim letto = If(File.Exists(testo), File.ReadAllText(testo), "")
                    If letto.Contains(segno) AndAlso letto.Contains("Variabile Operativa") Then pagine = letto.Split(vbFormFeed).Where(Function(p) p.Trim() <> "").ToArray()
                Next
            Loop
            Assert.True(pagine.Length > 1)
            For Each pagina In pagine
                Assert.All({"Totale", "Risposte", "Risposta", "Lampedusa"}, Sub(t) Assert.Contains(t, pagina))
            Next
        End Using
    End Sub

End Class
