Imports System.IO
Imports System.Reflection
Imports AlvoTra

' 001_AlvoTra: the start window FormAvvio and the forms it opens (institute and schools,
' recipients, structure, instructions, information, recalculation).
Public Class AlvoTraTests

    ''' <summary>
    ''' Clicking the entry and then running DoEvents once lets the window that the click shows be
    ''' processed. Only after that is the form read from the program's My.Forms default instance,
    ''' and that instance is what the test then drives.
    ''' </summary>
    Private Shared Function DatiIstituto() As FormDatiIstituto
        AvviaAlvoTra().IstitutoScuoleToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Return AlvoTra.My.MyProject.Forms.FormDatiIstituto
    End Function

    ' What the user types or chooses in a bound control, handed on to its row as leaving the
    ' control does.
    Private Shared Sub Imposta(ByVal controllo As Control, ByVal valore As Object)
        ' A ComboBox gets SelectedValue, so valore must be one of its value-member values, not its
        ' displayed text. Any other control gets Text. WriteValue then pushes each binding's
        ' property into its data source at once, so the bound row holds the value before the next
        ' button is pressed.
        If TypeOf controllo Is ComboBox Then CType(controllo, ComboBox).SelectedValue = valore Else controllo.Text = valore
        For Each binding As Binding In controllo.DataBindings
            binding.WriteValue()
        Next
    End Sub

    ' A number typed into a grid's cell.
    Private Shared Sub Digita(ByVal grid As DataGridView, ByVal colonna As Integer, ByVal riga As Integer, ByVal testo As String)
        ' BeginEdit(True) creates the EditingControl and selects its text. EndEdit then commits
        ' through the grid's own parsing and validation, so a refused value such as "abc" takes
        ' the same path as one typed by hand. If the cell cannot be edited, BeginEdit returns
        ' False and EditingControl stays Nothing.
        grid.CurrentCell = grid.Rows(riga).Cells(colonna)
        grid.BeginEdit(True)
        grid.EditingControl.Text = testo
        grid.EndEdit()
    End Sub

    ' What the program hands to the desktop's opener while azione runs: a fake xdg-open, first in
    ' PATH, logs each argument; each runs apart from the program, so the log is awaited, and sorted.
    Private Shared Function Aperture(ByVal attese As Integer, ByVal azione As Action) As String()
        ' The Guid in "N" format gives each call its own folder, so its log holds only the
        ' openings made during this azione.
        Dim cartella = Path.Combine(Path.GetTempPath(), "xdg-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartella)
        Dim registro = Path.Combine(cartella, "log")
        ' Process.Start, as written in this program, runs xdg-open with the path in double quotes
        ' and its backslashes turned into "/". So $1 is the whole path or link, and each one
        ' becomes one line of the log.
        File.WriteAllText(Path.Combine(cartella, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & registro & "'" & vbLf)
        ' The script must be executable before it can be found in PATH. Shell waits for chmod to
        ' finish because its last argument is True.
        Shell("chmod +x """ & Path.Combine(cartella, "xdg-open") & """", AppWinStyle.Hide, True)
        Dim percorso = Environment.GetEnvironmentVariable("PATH")
        ' The folder goes first, with the Unix ":" separator, so this script is found before any
        ' real xdg-open.
        Environment.SetEnvironmentVariable("PATH", cartella & ":" & percorso)
        Try
            azione()
            ' The openings run as separate processes and may log after azione returns. The loop
            ' waits up to 10 seconds for attese lines, sleeping 50 ms and pumping messages so the
            ' forms' timers and events keep running. On timeout it returns whatever was logged,
            ' and the caller's assertions then fail.
            Dim limite = Date.Now.AddSeconds(10)
            Do While Date.Now < limite AndAlso (Not File.Exists(registro) OrElse File.ReadAllLines(registro).Length < attese)
                Threading.Thread.Sleep(50)
                Application.DoEvents()
            Loop
            ' The lines are sorted ordinally by the part after the last slash. For example, "01 -
            ' Installazione.pdf" sorts before "istruzioni_generali.pdf" because '0' comes before
            ' 'i'. A mail link has no slash, so its whole text is its key: it begins with
            ' upper-case M (77), which sorts before the web link's key, beginning with lower-case
            ' w (119).
            Return If(File.Exists(registro), File.ReadAllLines(registro), New String() {}).OrderBy(Function(a) Path.GetFileName(a), StringComparer.Ordinal).ToArray()
        Finally
            ' PATH is restored in Finally, so a failing azione does not leave the fake opener in
            ' place for later tests.
            Environment.SetEnvironmentVariable("PATH", percorso)
        End Try
    End Function

    ' With no school and no compilation, the entries that need them are disabled.
    <Fact>
    Public Sub StartDisablesWhatNeedsSchoolsOrCompilations()
        Using db As New Database()
            Dim form = AvviaAlvoTra()

            Assert.True(form.IstitutoScuoleToolStripMenuItem.Enabled)
            ' InserimentoDestinatariToolStripMenuItem1 is the Utilità entry. The entry without the
            ' suffix is an instructions entry, clicked in IstruzioniOpenTheirDocuments.
            Assert.False(form.InserimentoDestinatariToolStripMenuItem1.Enabled)
            Assert.False(form.FogliCompilazioneToolStripMenuItem.Enabled)
            Assert.False(form.ImportazioneDatiDaFoglioToolStripMenuItem.Enabled)
            Assert.False(form.ReportToolStripMenuItem.Enabled)
        End Using
    End Sub

    ' The institute's data, a school copied from it, a modified school's Annulla; closing
    ' saves and brings back FormAvvio with its entries enabled.
    <Fact>
    Public Sub IstitutoScuoleSavesInstituteAndSchools()
        Using db As New Database(), utente As New Utente()
            Dim form = DatiIstituto()
            Imposta(form.ComboBoxTipologiaIstituto, "Circolo Didattico")
            Imposta(form.NomeIstitutoTextBox, "CD Prova")
            Imposta(form.CodiceIstitutoTextBox, "RMEE00001")
            Imposta(form.IndirizzoTextBox, "Via Roma 1")
            Imposta(form.ComboBoxProvincia, "RM")
            Imposta(form.ComboBoxComune, "Fiumicino")
            Imposta(form.TelefonoTextBox, "0600000")
            Imposta(form.FaxTextBox, "0600001")
            Imposta(form.E_mailTextBox, "cd@prova.example")
            ' The CAP label follows the chosen comune, and the same "00054" is expected again in
            ' both the Istituto and the Scuole rows.
            Assert.Equal("00054", form.LabelCAPIstituto.Text)

            form.ButtonNuovaScuola.PerformClick()
            ' After the copy, the school row gets its name, address, comune, CAP and e-mail from
            ' the institute, as the Scuole assertion shows. Only the level is set by hand.
            form.ButtonCopiaDati.PerformClick()
            Imposta(form.ComboBoxLivelloScolastico, "Scuola Primaria")
            form.ButtonConfermaPlessi.PerformClick()
            ' The edit is cancelled with Annulla. The saved name is therefore still "CD Prova",
            ' not "Altro nome", and Single() shows the cancel added no second school.
            form.ButtonModificaPlesso.PerformClick()
            Imposta(form.NomeScuoleTextBox, "Altro nome")
            form.ButtonAnnullaScuola.PerformClick()
            form.ChiudiToolStripMenuItem.PerformClick()

            Dim istituto = db.Rows("SELECT * FROM Istituto").Rows(0)
            Assert.Equal({"Circolo Didattico", "CD Prova", "RMEE00001", "Via Roma 1", "RM", "Fiumicino", "00054", "0600000", "0600001", "cd@prova.example"},
                         {istituto("TipologiaIstituto"), istituto("NomeIstituto"), istituto("CodiceIstituto"), istituto("Indirizzo"), istituto("Provincia"), istituto("Comune"), istituto("CAP"), istituto("Telefono"), istituto("Fax"), istituto("e-mail")})
            Dim scuola = db.Rows("SELECT * FROM Scuole").Rows.Cast(Of DataRow).Single()
            Assert.Equal({"Scuola Primaria", "CD Prova", "Via Roma 1", "Fiumicino", "00054", "cd@prova.example"},
                         {scuola("LivelloScolastico"), scuola("NomeScuole"), scuola("Indirizzo"), scuola("Comune"), scuola("CAP"), scuola("e-mail")})
            ' 17 = the institute's 7 recipients plus 10 for the one school, the counts checked in
            ' ClosingCreatesRecipientsAndProcessedRows.
            Assert.Equal(17L, db.Scalar("SELECT COUNT(*) FROM Destinatari"))
            Dim avvio = AlvoTra.My.MyProject.Forms.FormAvvio
            ' DoEvents lets the closing of FormDatiIstituto take effect before FormAvvio's
            ' visibility and entries are read.
            Application.DoEvents()
            Assert.True(avvio.Visible)
            Assert.True(avvio.InserimentoDestinatariToolStripMenuItem1.Enabled)
            Assert.True(avvio.FogliCompilazioneToolStripMenuItem.Enabled)
        End Using
    End Sub

    ' The institute's and a school's instruments; a typed number is saved on close, a
    ' refused one left in its cell is dropped when another list is chosen.
    <Fact>
    Public Sub InserimentoDestinatariSavesTypedNumbers()
        Using db As New Database()
            db.PreparaIstituto()
            AvviaAlvoTra().InserimentoDestinatariToolStripMenuItem1.PerformClick()
            Application.DoEvents()
            Dim form = AlvoTra.My.MyProject.Forms.FormDestinatari
            ' Grid rows follow this order, so column 2 of row 5 is FgS and of row 6 is FgD.
            Assert.Equal({"AD", "IDS", "IFS", "IDSGA", "QPSegr", "FgS", "FgD"}, form.DestinatariBindingSource.Cast(Of DataRowView).Select(Function(r) r("CodiceStrumento")))

            Digita(form.DestinatariDataGridView, 2, 5, "12")
            ' "abc" is refused. The later assertions check that it neither blocks switching lists
            ' nor reaches the database.
            Digita(form.DestinatariDataGridView, 2, 6, "abc")
            form.RadioButtonScuole.Checked = True
            ' Switching to the schools shows one school's 10 instruments, not the institute's 7.
            Assert.Equal(10, form.DestinatariDataGridView.Rows.Count)
            Digita(form.DestinatariDataGridView, 2, 0, "abc")
            ' Position 1 selects the second school, whose rows all carry CodiceScuola 2. The
            ' refused "abc" left in the first school's row 0 does not keep the old list or add a
            ' row.
            form.ScuoleBindingSource.Position = 1
            Assert.Equal(10, form.DestinatariDataGridView.Rows.Count)
            Assert.Equal(10, form.DestinatariBindingSource.Count)
            Assert.All(form.DestinatariBindingSource.Cast(Of DataRowView), Sub(r) Assert.Equal(2, r("CodiceScuola")))
            Digita(form.DestinatariDataGridView, 2, 0, "20")
            form.ChiudiToolStripMenuItem.PerformClick()

            ' Scalar returns a Long, so the expected values are written as Long literals for
            ' Assert.Equal.
            Assert.Equal(12L, db.Scalar("SELECT Destinatari FROM Destinatari WHERE CodiceScuola = 0 AND CodiceStrumento = 'FgS'"))
            Assert.Equal(20L, db.Scalar("SELECT Destinatari FROM Destinatari WHERE CodiceScuola = 2 AND CodiceStrumento = 'QAPC1'"))
            ' School 1's QAPC1 is expected to hold 3, not anything derived from the "abc" typed
            ' into its row.
            Assert.Equal(3L, db.Scalar("SELECT Destinatari FROM Destinatari WHERE CodiceScuola = 1 AND CodiceStrumento = 'QAPC1'"))
        End Using
    End Sub

    ' The five tabs with their lists; an instrument's button opens its strumenti PDF.
    <Fact>
    Public Sub StrutturaShowsTheModelAndOpensAnInstrument()
        Using db As New Database()
            AvviaAlvoTra().StrutturaVELROTIAToolStripMenuItem.PerformClick()
            Application.DoEvents()
            Dim form = AlvoTra.My.MyProject.Forms.FormStrutturaVelrotia
            Assert.Equal(5, form.TabControl1.TabCount)
            ' Count is an Integer and Scalar returns a Long; CLng makes both sides one type for
            ' Assert.Equal.
            Assert.Equal(db.Scalar("SELECT COUNT(*) FROM ElencoCompletoItem"), CLng(form.ElencoCompletoItemBindingSource.Count))
            Assert.True(form.ElencoCompletoItemPerAmbitiBindingSource.Count > 0)
            Assert.True(form.ElencoCompletoItemPerCriteriBindingSource.Count > 0)
            Assert.True(form.ElencoCompletoItemPerFattoriQualitaBindingSource.Count > 0)
            ' The fifth tab is selected before the click, so its grid is shown when PremiCella
            ' acts on it.
            form.TabControl1.SelectedIndex = 4

            ' Column 2 of the fourth row is expected to open IDSGA.pdf, the only opening this
            ' action makes.
            Dim aperti = Aperture(1, Sub() PremiCella(form.StrumentiDataGridView, 2, 3))

            Assert.Equal("IDSGA.pdf", Path.GetFileName(aperti.Single()))
            ' The parent folder is read with Path.GetDirectoryName. This works because the opener
            ' received "/" separators, and File.Exists then confirms a real file was handed on.
            Assert.Equal("strumenti", Path.GetFileName(Path.GetDirectoryName(aperti.Single())))
            Assert.True(File.Exists(aperti.Single()))
        End Using
    End Sub

    ' Istruzioni generali and the seven Istruzioni d'uso open their PDFs.
    <Fact>
    Public Sub IstruzioniOpenTheirDocuments()
        Using db As New Database()
            Dim form = AvviaAlvoTra()
            Dim voci = {form.IstruzioniGeneraliToolStripMenuItem, form.InstallazionepdfToolStripMenuItem, form.InserireIDatiDIstitutoToolStripMenuItem,
                        form.InserimentoDestinatariToolStripMenuItem, form.StrutturaDiVELROTIAToolStripMenuItem, form.InserimentoDatiUtilizzandoIlSoftwareToolStripMenuItem,
                        form.InserimentoDatiEsportandoFogliDiCalcoloToolStripMenuItem, form.IReportToolStripMenuItem}

            ' All eight entries are clicked within one action, and Aperture waits for eight log
            ' lines.
            Dim aperti = Aperture(8, Sub() Array.ForEach(voci, Sub(v) v.PerformClick()))

            Assert.Equal({"01 - Installazione.pdf", "02 - Inserimento dati Istituto.pdf", "03 - Inserimento Destinatari.pdf", "04 - Struttura di VELROTIA.pdf",
                          "05 - Inserimento dati utilizzando il software.pdf", "06 - Inserimento dati utilizzando fogli di calcolo.pdf", "07 - I report.pdf", "istruzioni_generali.pdf"}, aperti.Select(AddressOf Path.GetFileName))
            Assert.All(aperti, Sub(a) Assert.True(File.Exists(a), a))
            ' Opening the documents leaves the start window shown.
            Assert.True(form.Visible)
        End Using
    End Sub

    ' Istruzioni specifiche lists the instruments and opens each one's PDF.
    <Fact>
    Public Sub IstruzioniSpecificheOpenEachInstrumentsDocument()
        Using db As New Database()
            AvviaAlvoTra().IstruzioniSpecificheStrumentiIndagineToolStripMenuItem.PerformClick()
            Application.DoEvents()
            Dim form = AlvoTra.My.MyProject.Forms.FormIstruzioniStrumentiIndagine
            ' Expected names are each instrument's NomeDocumento plus ".pdf", sorted ordinally as
            ' Aperture sorts. The comparison therefore does not depend on the order of the clicks.
            Dim codici = db.Rows("SELECT NomeDocumento FROM Strumenti ORDER BY Id").Rows.Cast(Of DataRow).Select(Function(r) r(0) & ".pdf").OrderBy(Function(n) n, StringComparer.Ordinal).ToArray()
            Assert.Equal(17, form.StrumentiDataGridView.RowCount)

            ' Column 2 of each row is clicked, one row per document name, so the grid is taken to
            ' list them in the same number.
            Dim aperti = Aperture(codici.Length, Sub() Enumerable.Range(0, codici.Length).ToList().ForEach(Sub(i) PremiCella(form.StrumentiDataGridView, 2, i)))

            Assert.Equal(codici, aperti.Select(AddressOf Path.GetFileName))
            ' The "/istruzioni/istruzionistrumenti/" check uses forward slashes because the opener
            ' receives paths with backslashes already replaced.
            Assert.All(aperti, Sub(a) Assert.True(File.Exists(a) AndAlso a.Contains("/istruzioni/istruzionistrumenti/"), a))
        End Using
    End Sub

    ' The Informazioni dialog hands its web and mail links to the desktop's opener.
    <Fact>
    Public Sub InformazioniHandsOnItsLinks()
        Using db As New Database()
            Dim form = AvviaAlvoTra()
            ' The Tick handler runs on the message loop, so it can act on FormInfo while the menu
            ' click that shows it has not yet returned.
            Dim utente As New Timer With {.Interval = 50}
            AddHandler utente.Tick,
                Sub()
                    Dim info = AlvoTra.My.MyProject.Forms.FormInfo
                    ' Ticks before the dialog is visible do nothing. Stopping the timer first
                    ' makes the checks and link clicks run only once.
                    If Not info.Visible Then Return
                    utente.Stop()
                    Assert.Contains("2.1.0", String.Join(" ", info.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                    Assert.NotNull(info.PictureBox1.Image)
                    For Each link In {info.LinkLabel1, info.LinkLabel2}
                        ' OnLinkClicked is protected and is called by reflection with each label's
                        ' first link. It raises LinkClicked as a user's click would.
                        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})
                    Next
                    ' Closing the dialog lets the menu click, and so the action given to Aperture,
                    ' return.
                    info.Close()
                End Sub

            Dim aperti = Aperture(2, Sub()
                                         ' The timer is started before the click, so it is already
                                         ' ticking while the dialog is open.
                                         utente.Start()
                                         form.InfoToolStripMenuItem.PerformClick()
                                     End Sub)

            utente.Dispose()
            Assert.Equal({"Mailto:info@azienda.example", "http://www.azienda.example"}, aperti)
        End Using
    End Sub

    ' Ricalcola recomputes the processed rows from the compilations and closes itself.
    <Fact>
    Public Sub RicalcolaRecomputesTheProcessedRows()
        Using db As New Database()
            db.PreparaIstituto()
            ' @p0 is bound to the Date argument, and the compilation inserted here is the one
            ' IDGenerale 1 refers to in the next line.
            db.Execute("INSERT INTO CompilazioniGenerale (CodiceScuola, CodiceStrumento, Data) VALUES (0, 'AD', @p0)", New Date(2026, 3, 25))
            db.Execute("INSERT INTO CompilazioniDati (IDGenerale, CodiceScuola, CodiceStrumento, NumProgItem, OrdineSubitem, Punteggio) VALUES (1, 0, 'AD', 2, NULL, 3)")
            Dim form = AvviaAlvoTra()
            ' A single compilation is enough to enable the Report menu.
            Assert.True(form.ReportToolStripMenuItem.Enabled)

            form.RicalcolaToolStripMenuItem.PerformClick()
            Application.DoEvents()

            Assert.False(AlvoTra.My.MyProject.Forms.FormRicalcola.Visible)
            ' One answer with score 3 on item 2 gives total 3, 1 answer, and mean 3 / 1 = 3.
            Assert.Equal({3.0, 1.0, 3.0}, {CDbl(db.Scalar("SELECT PunteggioRaggiunto FROM DatiElaborati WHERE CodiceScuola = 0 AND NumProgItem = 2")),
                                          CDbl(db.Scalar("SELECT NumeroRisposte FROM DatiElaborati WHERE CodiceScuola = 0 AND NumProgItem = 2")),
                                          CDbl(db.Scalar("SELECT MediaRisposte FROM DatiElaborati WHERE CodiceScuola = 0 AND NumProgItem = 2"))})
            Assert.True(form.Visible)
        End Using
    End Sub

    ' Esci closes every window of the program.
    <Fact>
    Public Sub EsciEndsTheProgram()
        Using db As New Database()
            Dim form = AvviaAlvoTra()

            form.EsciToolStripMenuItem.PerformClick()
            Application.DoEvents()

            ' Only visible forms are checked, so hidden default instances left in OpenForms do not
            ' count.
            Assert.Empty(Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible))
        End Using
    End Sub

    ' With a school the Utilità entries are enabled, and with a compilation the Report menu.
    <Fact>
    Public Sub SchoolsAndCompilationsEnableTheirEntries()
        Using db As New Database()
            db.PreparaIstituto()
            db.Execute("INSERT INTO CompilazioniGenerale (CodiceScuola, CodiceStrumento, Data) VALUES (0, 'AD', @p0)", New Date(2026, 3, 25))
            Dim form = AvviaAlvoTra()

            Assert.True(form.InserimentoDestinatariToolStripMenuItem1.Enabled)
            Assert.True(form.FogliCompilazioneToolStripMenuItem.Enabled)
            Assert.True(form.ImportazioneDatiDaFoglioToolStripMenuItem.Enabled)
            Assert.True(form.ReportToolStripMenuItem.Enabled)
        End Using
    End Sub

    ' The schools' grid shows the schools confirmed. Closing creates the institute's 7 recipients
    ' (1 at AD, IDS, IDSGA, else 0), 10 for each school, and one processed row per item of each
    ' of their instruments; a school confirmed after a cancelled one is saved under the ID that
    ' its rows carry.
    <Fact>
    Public Sub ClosingCreatesRecipientsAndProcessedRows()
        Using db As New Database(), utente As New Utente()
            Dim form = DatiIstituto()
            For Each livello In {"Scuola Primaria", "Scuola Infanzia"}
                ' In the second pass a school is started and cancelled before the real one. The
                ' school confirmed next must then get rows under its own saved ID, which the NOT
                ' IN check below verifies.
                If livello = "Scuola Infanzia" Then form.ButtonNuovaScuola.PerformClick() : form.ButtonAnnullaScuola.PerformClick()
                form.ButtonNuovaScuola.PerformClick()
                Imposta(form.NomeScuoleTextBox, livello & " Prova")
                Imposta(form.ComboBoxLivelloScolastico, livello)
                form.ButtonConfermaPlessi.PerformClick()
            Next
            ' Two rows means the cancelled school left nothing behind in the grid.
            Assert.Equal(2, form.ScuoleDataGridView.Rows.Count)
            form.ChiudiToolStripMenuItem.PerformClick()

            Dim istituto = db.Rows("SELECT CodiceStrumento, Destinatari, Compilati, NonCompletati FROM Destinatari WHERE CodiceScuola = 0 ORDER BY ID").Rows.Cast(Of DataRow)
            Assert.Equal({"AD", "IDS", "IFS", "IDSGA", "QPSegr", "FgS", "FgD"}, istituto.Select(Function(r) r(0)))
            Assert.Equal({1L, 1L, 0L, 1L, 0L, 0L, 0L}, istituto.Select(Function(r) CLng(r(1))))
            Dim scuole = db.Rows("SELECT ID FROM Scuole").Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))).ToList()
            Assert.Equal(2, scuole.Count)
            For Each scuola In scuole
                Assert.Equal({"QAPC1", "QAPC2", "TAPC", "ISDis", "QGDis", "QG", "QAE", "QCS", "QDC", "QDSost"},
                             db.Rows("SELECT CodiceStrumento FROM Destinatari WHERE CodiceScuola = @p0 ORDER BY ID", scuola).Rows.Cast(Of DataRow).Select(Function(r) r(0)))
            Next
            ' Any Destinatari row under a code other than 0 or a saved school ID would be counted
            ' here, as would a Compilati or NonCompletati that does not start at 0.
            Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM Destinatari WHERE CodiceScuola NOT IN (SELECT 0 UNION SELECT ID FROM Scuole) OR Compilati <> 0 OR NonCompletati <> 0"))
            ' The expected processed rows are one per recipient and item of its instrument, in
            ' recipient and item ID order, with PunteggioDomanda as PunteggioMassimo. Both sides
            ' are joined into "|" strings, so they compare by text whatever type each column
            ' returns.
            Dim attese = db.Rows("SELECT d.CodiceScuola, e.Strumento, e.NumProg, e.OrdineSubitem, e.PunteggioDomanda FROM Destinatari d JOIN ElencoCompletoItem e ON e.Strumento = d.CodiceStrumento ORDER BY d.CodiceScuola, d.ID, e.ID").Rows.Cast(Of DataRow)
            Dim create = db.Rows("SELECT CodiceScuola, CodiceStrumento, NumProgItem, OrdineSubitem, PunteggioMassimo FROM DatiElaborati ORDER BY CodiceScuola, ID").Rows.Cast(Of DataRow)
            Assert.Equal(attese.Select(Function(r) String.Join("|", r.ItemArray)), create.Select(Function(r) String.Join("|", r.ItemArray)))
            Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM DatiElaborati WHERE PunteggioRaggiunto <> 0 OR NumeroRisposte <> 0 OR MediaRisposte <> 0"))
        End Using
    End Sub

    ' AD, IDS and IDSGA are forced to 1; elsewhere a number below Compilati is raised to it and
    ' any other is kept.
    <Theory>
    <InlineData(0, "5", 1L)>
    <InlineData(1, "0", 1L)>
    <InlineData(3, "7", 1L)>
    <InlineData(4, "2", 4L)>
    <InlineData(4, "6", 6L)>
    Public Sub DestinatariRules(ByVal riga As Integer, ByVal digitato As String, ByVal salvato As Long)
        Using db As New Database()
            db.PreparaIstituto()
            ' With Compilati at 4 for the institute, row 4 (QPSegr) shows the lower bound. "2" is
            ' raised to 4 and "6" is kept. Rows 0, 1 and 3 (AD, IDS, IDSGA) become 1 whatever is
            ' typed.
            db.Execute("UPDATE Destinatari SET Compilati = 4 WHERE CodiceScuola = 0")
            AvviaAlvoTra().InserimentoDestinatariToolStripMenuItem1.PerformClick()
            Application.DoEvents()
            Dim form = AlvoTra.My.MyProject.Forms.FormDestinatari

            Digita(form.DestinatariDataGridView, 2, riga, digitato)
            form.ChiudiToolStripMenuItem.PerformClick()

            ' Grid row n is read back by ID n + 1, so the institute's seven rows are taken to be
            ' the first IDs of Destinatari, in grid order.
            Assert.Equal(salvato, db.Scalar("SELECT Destinatari FROM Destinatari WHERE ID = @p0", riga + 1))
        End Using
    End Sub

    ' Ricalcola zeroes every row, then adds each answer to the rows of its school, instrument and
    ' item (all subitems when it has none): negative scores count as blanks only.
    <Fact>
    Public Sub RicalcolaSumsAnswersAndBlanks()
        Using db As New Database()
            db.PreparaIstituto()
            ' Every row starts at 9, so any value Ricalcola does not rewrite would show up as 9.
            db.Execute("UPDATE DatiElaborati SET PunteggioRaggiunto = 9, NumeroRisposte = 9, NumeroRisposteVuote = 9, MediaRisposte = 9")
            db.Execute("INSERT INTO CompilazioniGenerale (CodiceScuola, CodiceStrumento, Data) VALUES (0, 'AD', @p0)", New Date(2026, 3, 25))
            ' Item 1 is answered 4 and 1, giving 5|2|0|2.5. Item 2's -1 counts only as a blank,
            ' giving 0|0|1|0. Item 3's subitem-less 2 reaches both of its rows, and subitem 2 also
            ' gets 3: 2|1|0|2, then 5|2|0|2.5. The QAPC1 item 100 answer for school 1 reaches no
            ' row, as the last assertion shows.
            db.Execute("INSERT INTO CompilazioniDati (IDGenerale, CodiceScuola, CodiceStrumento, NumProgItem, OrdineSubitem, Punteggio) VALUES " &
                       "(1, 0, 'AD', 1, NULL, 4), (2, 0, 'AD', 1, NULL, 1), (1, 0, 'AD', 2, NULL, -1), (1, 0, 'AD', 3, NULL, 2), (1, 0, 'AD', 3, 2, 3), (1, 1, 'QAPC1', 100, NULL, 2)")

            AvviaAlvoTra().RicalcolaToolStripMenuItem.PerformClick()
            Application.DoEvents()

            Dim righe = db.Rows("SELECT PunteggioRaggiunto, NumeroRisposte, NumeroRisposteVuote, MediaRisposte FROM DatiElaborati WHERE CodiceScuola = 0 AND CodiceStrumento = 'AD' ORDER BY ID").Rows.Cast(Of DataRow)
            ' CDbl with InvariantCulture formats the mean as "2.5" in any culture.
            Assert.Equal({"5|2|0|2.5", "0|0|1|0", "2|1|0|2", "5|2|0|2.5"}, righe.Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) CDbl(v).ToString(Globalization.CultureInfo.InvariantCulture)))))
            Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM DatiElaborati WHERE CodiceStrumento <> 'AD' AND (PunteggioRaggiunto <> 0 OR NumeroRisposte <> 0 OR NumeroRisposteVuote <> 0 OR MediaRisposte <> 0)"))
        End Using
    End Sub

    ' A school's CAP is the comune's chosen in its combo, not the first of its province.
    <Fact>
    Public Sub SchoolCapFollowsTheChosenComune()
        Using db As New Database(), utente As New Utente()
            Dim form = DatiIstituto()
            form.ButtonNuovaScuola.PerformClick()
            Imposta(form.NomeScuoleTextBox, "Scuola di Tivoli")
            Imposta(form.ComboBoxLivelloScolastico, "Scuola Primaria")
            Imposta(form.ComboBoxProvinciaScuola, "RM")
            ' Tivoli's CAP 00019 is expected, not the CAP of whichever comune comes first in RM.
            Imposta(form.ComboBoxComuneScuola, "Tivoli")

            form.ButtonConfermaPlessi.PerformClick()

            Assert.Equal({"RM", "Tivoli", "00019"}, db.Rows("SELECT Provincia, Comune, CAP FROM Scuole").Rows(0).ItemArray)
        End Using
    End Sub

    ' A school without a name, or without a level, is refused with its message and not saved.
    <Theory>
    <InlineData(" ", "Scuola Primaria", "Inserire il nome della Scuola")>
    <InlineData("Scuola Prova", Nothing, "Inserire la tipologia della Scuola")>
    Public Sub SchoolWithoutNameOrLevelIsRefused(ByVal nome As String, ByVal livello As String, ByVal messaggio As String)
        Using db As New Database(), utente As New Utente()
            Dim form = DatiIstituto()
            form.ButtonNuovaScuola.PerformClick()
            ' A name of one space is refused like an empty one. With livello Nothing the level
            ' combo is left untouched.
            Imposta(form.NomeScuoleTextBox, nome)
            If livello IsNot Nothing Then Imposta(form.ComboBoxLivelloScolastico, livello)

            form.ButtonConfermaPlessi.PerformClick()

            ' Exactly one message is expected. The new-school tab stays open and no Scuole row is
            ' written.
            Assert.Equal({messaggio}, utente.Messaggi)
            Assert.True(form.TabControl1.TabPages.Contains(form.TabPageNuovaScuola))
            Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM Scuole"))
        End Using
    End Sub

    ' Referents are added, modified and deleted; a deletion asks, and No keeps the referent.
    <Fact>
    Public Sub ReferentsAreEditedAndTheirDeletionAsks()
        Using db As New Database(), utente As New Utente("No", "Yes")
            Dim form = DatiIstituto()
            ' DoEvents after choosing the tab lets the referents' grid be shown before cells are
            ' typed into.
            form.TabControl1.SelectedTab = form.TabPageReferenti
            Application.DoEvents()
            For Each nome In {"Anna Rossi", "Bruno Verdi"}
                form.ButtonNuovoReferente.PerformClick()
                ' Each new referent is the last row of the binding source, and its name goes in
                ' column 0.
                Digita(form.ReferentiDataGridView, 0, form.ReferentiBindingSource.Count - 1, nome)
                form.ButtonConfermaReferente.PerformClick()
            Next
            form.ButtonModificaReferenti.PerformClick()
            Digita(form.ReferentiDataGridView, 1, 0, "anna@prova.example")
            form.ButtonConfermaReferente.PerformClick()
            ' A missing e-mail reads as DBNull, which ToString turns into "".
            Assert.Equal({"Anna Rossi|anna@prova.example", "Bruno Verdi|"}, db.Rows("SELECT Nome, ""e-mail"" FROM Referenti ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) r(0) & "|" & r(1).ToString()))

            ' risposta is passed nowhere. It names which answer from Utente each pass expects, in
            ' the order given to its constructor, and so which count should remain.
            For Each risposta In {"No", "Yes"}
                form.ButtonModificaReferenti.PerformClick()
                form.ReferentiDataGridView.Focus()
                form.ReferentiDataGridView.Rows(1).Selected = True
                Dim tasto As New Message()
                ' The form's protected ProcessCmdKey is called by reflection with Delete, as
                ' pressing the key would, while the grid has focus and row 1 is selected. An empty
                ' Message is passed since only the key is used here.
                form.GetType().GetMethod("ProcessCmdKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, New Object() {tasto, Keys.Delete})
                form.ButtonConfermaReferente.PerformClick()
                Assert.Equal(If(risposta = "No", 2L, 1L), db.Scalar("SELECT COUNT(*) FROM Referenti"))
            Next
            ' After the No pass kept both referents and the Yes pass removed the second, only the
            ' first referent remains.
            Assert.Equal("Anna Rossi", db.Scalar("SELECT Nome FROM Referenti"))
            Assert.Equal({"Confermi l'eliminazione di questo record?", "Confermi l'eliminazione di questo record?"}, utente.Messaggi)
        End Using
    End Sub

End Class
