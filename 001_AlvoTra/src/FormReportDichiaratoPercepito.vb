''' <summary>
''' Builds a report that compares declared scores with the scores perceived by users and by
''' operators, shown as two grids and two charts. On Shown it checks every instrument in the list,
''' lays out the fixed row labels and runs ReimpostaDati. ReimpostaDati first averages each item's
''' answer rows into temporary Dep columns. It then adds those averages into 4x4 matrices by
''' instrument group, criterion and ambito, writes maxima, scores and percentages into
''' DataGridCriteri and DataGridAmbiti, and CreaGrafici charts the percentage column. The school
''' radio button and school position changes filter the answer rows and rerun the same pipeline,
''' while StrumentiDaEliminare from the last run also drives the spreadsheet export started from
''' column 4 of either grid.
''' </summary>
Public Class FormReportDichiaratoPercepito
    '
    Dim ListaPrimaria(3) As String
    ''' <summary>
    ''' Label arrays filled once by CaricaListe: ListaPrimaria names the four grid blocks and the
    ''' four X groups of both charts, RigheRipetute1 names the ambito rows of DataGridAmbiti and the
    ''' first chart's series, and RigheRipetute2 does the same for the criteria grid and the second
    ''' chart.
    ''' </summary>
    Dim RigheRipetute1(3) As String
    ''' <summary>
    ''' Index 3 of each array labels a total: only entries 0 to 2 are written into grid rows, while
    ''' all four name chart series.
    ''' </summary>
    Dim RigheRipetute2(3) As String
    ''' <summary>
    ''' Texts of the instruments left unchecked, rebuilt by every ImpostaPunteggiTotali run. The
    ''' export handlers reuse the last copy, so an export skips what the last recomputation skipped,
    ''' not what is checked at the moment of the click.
    ''' </summary>
    Dim StrumentiDaEliminare() As String
    '
    Private Sub ChiudiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChiudiToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FormReport_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing this report brings FormAvvio back into view.
        FormAvvio.Show()
    End Sub

    Private Sub FormReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DatiElaboratiBindingSource.DataMember = "ElencoCompletoItem_DatiElaborati" ' Mono drops a relation DataMember set during InitializeComponent
        Me.ZGC_Ambiti.Parent = Nothing : Me.ZGC_Ambiti.Parent = Me.Panel2 ' Mono leaves the window of a chart hidden by the designer off the form: re-parenting shows it
        ' The wait cursor stays until the end of ImpostaPunteggiTotali, which runs from the Shown
        ' handler and resets it to the default.
        Me.Cursor = Cursors.WaitCursor
        ' All five tables are loaded once here. Later recomputations and filters work on these
        ' in-memory rows and write derived values back into them, without filling again.
        Me.DatiElaboratiTableAdapter.Fill(Me.ReportDataSet.DatiElaborati)
        Me.ElencoCompletoItemTableAdapter.Fill(Me.ReportDataSet.ElencoCompletoItem)
        Me.IstitutoTableAdapter.Fill(Me.ReportDataSet.Istituto)
        Me.StrumentiTableAdapter.Fill(Me.ReportDataSet.Strumenti)
        Me.ScuoleTableAdapter.Fill(Me.ReportDataSet.Scuole)
        ' The labels must exist before Shown builds the grids and the charts from them.
        CaricaListe()
    End Sub

    Private Sub CaricaListe()
        ListaPrimaria(0) = "Dichiarato"
        ListaPrimaria(1) = "Percezione utenti"
        ListaPrimaria(2) = "Percezione operatori"
        ListaPrimaria(3) = "Totale"
        RigheRipetute1(0) = "Ambito didattico - educativo"
        RigheRipetute1(1) = "Ambito organizzativo"
        RigheRipetute1(2) = "Ambito culturale - professionale"
        RigheRipetute1(3) = "Totale ambiti"
        RigheRipetute2(0) = "Efficacia - equità"
        RigheRipetute2(1) = "Efficienza - funzionalità"
        RigheRipetute2(2) = "Rilevanza - significatività"
        RigheRipetute2(3) = "Totale Ambito"
    End Sub

    Private Sub FormReport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Dim Selezione As CheckState
        Dim i As Integer
        '
        For i = 0 To CheckedListBoxStrumenti.Items.Count - 1
            Selezione = CheckedListBoxStrumenti.GetItemCheckState(i)
            Selezione = CheckState.Checked
            ' Every instrument starts checked, so the first totals count all instruments and
            ' StrumentiDaEliminare comes out empty.
            CheckedListBoxStrumenti.SetItemCheckState(i, Selezione)
        Next
        ' The rows must exist first: ReimpostaDati returns at once on an empty grid, and the
        ' totals write to fixed rows 1 to 19.
        InserisciDefinizioniGriglie()
        ReimpostaDati()
    End Sub

    Private Sub ReimpostaDati()
        ' Guard for calls that arrive before InserisciDefinizioniGriglie has added the rows. In
        ' that case the cursor and Enabled state are left as they are.
        If DataGridAmbiti.Rows.Count < 1 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ' The form stays disabled while computing. ImpostaPunteggiTotali re-enables it and
        ' restores the cursor at its end, so these two settings depend on that method running to
        ' completion.
        Me.Enabled = False
        '
        ImpostaColonneTmp()
        ' Order matters: the totals read PunteggioRisposteDep, which ImpostaColonneTmp has just
        ' recomputed from the currently filtered answer rows.
        ImpostaPunteggiTotali()
    End Sub

    ''' <summary>
    ''' Adds 20 rows to each grid in four blocks of five. Row i*5 is a gold header named from
    ''' ListaPrimaria, rows i*5+1 to i*5+3 take the three repeated labels, and row i*5+4 takes the
    ''' block total from sTot. For i = 2 that gives row 10 "Percezione operatori", rows 11 to 13 for
    ''' the three labels, and row 14 "Totale Percezione operatori". Rows are appended rather than
    ''' replaced, so each call adds another 20.
    ''' </summary>
    Private Sub InserisciDefinizioniGriglie()
        Dim sTot(3) As String
        Dim i As Integer, k As Integer
        '
        'Aggiunge righe
        sTot(0) = "Totale Dichiarato"
        sTot(1) = "Totale Percezione utenti"
        sTot(2) = "Totale Percezione operatori"
        sTot(3) = "Totale"
        '
        For i = 0 To 19
            DataGridAmbiti.Rows.Add()
            DataGridCriteri.Rows.Add()
        Next
        '
        For i = 0 To 3
            DataGridAmbiti.Rows(i * 5).Cells(0).Value = ListaPrimaria(i)
            DataGridAmbiti.Rows(i * 5).DefaultCellStyle = New DataGridViewCellStyle(DataGridAmbiti.Rows(i * 5).DefaultCellStyle) ' Mono shares one style among the rows that Rows.Add() makes: the header row takes a copy of its own
            DataGridAmbiti.Rows(i * 5).DefaultCellStyle.BackColor = Color.Gold
            DataGridAmbiti.Rows(i * 5 + 4).Cells(0).Value = sTot(i)
            '
            'riempie col 0 dati totali
            For k = 0 To 2
                DataGridAmbiti.Rows(i * 5 + 1 + k).Cells(0).Value = RigheRipetute1(k)
            Next
            '
            DataGridCriteri.Rows(i * 5).Cells(0).Value = ListaPrimaria(i)
            DataGridCriteri.Rows(i * 5).DefaultCellStyle = New DataGridViewCellStyle(DataGridCriteri.Rows(i * 5).DefaultCellStyle) ' Mono shares one style among the rows that Rows.Add() makes: the header row takes a copy of its own
            DataGridCriteri.Rows(i * 5).DefaultCellStyle.BackColor = Color.Gold
            DataGridCriteri.Rows(i * 5 + 4).Cells(0).Value = sTot(i)
            '
            'riempie col 0 dati totali
            For k = 0 To 2
                DataGridCriteri.Rows(i * 5 + 1 + k).Cells(0).Value = RigheRipetute2(k)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Recomputes three temporary Dep columns for each item from its answer rows. NumeroRisposteDep
    ''' sums the answer counts, PunteggioTotaleRaggiuntoDep sums the points reached, and
    ''' PunteggioRisposteDep is their ratio. Example: rows with 3 answers scoring 6 and 2 answers
    ''' scoring 4 give 5 answers, 10 points and an average of 2. When there are no items the method
    ''' returns and leaves the Dep values as they were.
    ''' </summary>
    Private Sub ImpostaColonneTmp()
        Dim i As Integer, k As Integer
        '
        If ElencoCompletoItemBindingSource.Count < 1 Then Exit Sub
        '
        'calcola PunteggioTotaleRaggiuntoDep e DeleteDep
        For i = 0 To ElencoCompletoItemBindingSource.Count - 1
            ' Moving Position to item i is what selects its answer rows.
            ' DatiElaboratiBindingSource is bound through the relation set in the Load handler, so
            ' the inner loop sees only the children of the current item, further narrowed by any
            ' school filter.
            ElencoCompletoItemBindingSource.Position = i
            ' Reset so each run starts from zero; the values are stored in the data rows and would
            ' otherwise build up across recomputations.
            ElencoCompletoItemBindingSource.Item(i)("PunteggioTotaleRaggiuntoDep") = 0
            ElencoCompletoItemBindingSource.Item(i)("NumeroRisposteDep") = 0
            ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep") = 0
            '
            For k = 0 To DatiElaboratiBindingSource.Count - 1
                'Correzione dati
                If IsDBNull(DatiElaboratiBindingSource.Item(k)("NumeroRisposte")) Then
                    ' Null counts are written back as 0 in the data itself, so the comparison
                    ' below never meets DBNull.
                    DatiElaboratiBindingSource.Item(k)("NumeroRisposte") = 0
                End If
                ' Rows with no answers add nothing. An item whose rows all have zero answers keeps
                ' NumeroRisposteDep at 0 and gets DBNull in the second pass.
                If DatiElaboratiBindingSource.Item(k)("NumeroRisposte") > 0 Then
                    If IsDBNull(DatiElaboratiBindingSource.Item(k)("MediaRisposte")) Then
                        ' MediaRisposte is only normalised here; the sums below do not read it.
                        DatiElaboratiBindingSource.Item(k)("MediaRisposte") = 0
                    End If
                    '
                    ElencoCompletoItemBindingSource.Item(i)("NumeroRisposteDep") = ElencoCompletoItemBindingSource.Item(i)("NumeroRisposteDep") + DatiElaboratiBindingSource.Item(k)("NumeroRisposte")
                    ElencoCompletoItemBindingSource.Item(i)("PunteggioTotaleRaggiuntoDep") = ElencoCompletoItemBindingSource.Item(i)("PunteggioTotaleRaggiuntoDep") + DatiElaboratiBindingSource.Item(k)("PunteggioRaggiunto")
                End If
            Next
            ' Lets the window repaint and handle queued messages between items while the form is
            ' disabled for the whole loop.
            My.Application.DoEvents()
        Next
        '
        'calcola PunteggioRisposteDep
        For i = 0 To ElencoCompletoItemBindingSource.Count - 1
            ' This second pass runs after all sums are final. Zero answers give DBNull instead of
            ' a division by zero, and ImpostaPunteggiTotali then leaves such items out of every
            ' maximum and score.
            If (ElencoCompletoItemBindingSource.Item(i)("NumeroRisposteDep") = 0) Then
                ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep") = DBNull.Value
            Else
                ' Average points per answer, for example 10 / 5 = 2, computed through late binding
                ' on the stored values.
                ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep") = ElencoCompletoItemBindingSource.Item(i)("PunteggioTotaleRaggiuntoDep") / ElencoCompletoItemBindingSource.Item(i)("NumeroRisposteDep")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Turns the per-item averages into the grid figures. Each included item adds its
    ''' PunteggioDomanda as a maximum and its PunteggioRisposteDep as a score to two pairs of 4x4
    ''' matrices. PunteggioMassimo and Punteggio are indexed by instrument group and criterion;
    ''' PunteggioMassimo2 and Punteggio2 by ambito and instrument group. Index 3 of either dimension
    ''' holds running totals. The method ends by re-enabling the form and drawing the charts.
    ''' </summary>
    Private Sub ImpostaPunteggiTotali()
        'imposta punteggi totali dichiarato, percepito utenti, percepito operatori, totale
        '
        Dim PunteggioMassimo(,) As Object
        Dim Presente As Boolean
        Dim Punteggio(,) As Object
        Dim sStrumento As String
        Dim sCriterio As String
        Dim sAmbito As String
        Dim RigaAmbito As Integer, ColonnaCriterio As Integer, ColonnaStrumento As Integer
        Dim PunteggioMassimo2(,) As Object
        Dim Punteggio2(,) As Object
        Dim RigaGriglia As Integer, ColonnaGriglia As Integer, k As Integer

        Dim i As Integer
        Dim NumeroStrumentiDaEliminare As Integer
        Dim Selezione As CheckState
        '
        NumeroStrumentiDaEliminare = 0
        ' Two passes over the checklist: the first counts the unchecked entries so the array can
        ' be sized exactly, and the second stores their display text.
        For i = 0 To CheckedListBoxStrumenti.Items.Count - 1
            Selezione = CheckedListBoxStrumenti.GetItemCheckState(i)
            If Selezione = CheckState.Unchecked Then NumeroStrumentiDaEliminare = NumeroStrumentiDaEliminare + 1
        Next
        '
        'Salva elementi da togliere in un array
        ReDim StrumentiDaEliminare(0 To (NumeroStrumentiDaEliminare - 1))
        ' With no unchecked entries the ReDim above is 0 To -1, an empty array, so every exclusion
        ' loop runs zero times. The counter is then reused as the fill index.
        NumeroStrumentiDaEliminare = 0
        For i = 0 To CheckedListBoxStrumenti.Items.Count - 1
            Selezione = CheckedListBoxStrumenti.GetItemCheckState(i)
            If Selezione = CheckState.Unchecked Then
                StrumentiDaEliminare(NumeroStrumentiDaEliminare) = CheckedListBoxStrumenti.GetItemText(CheckedListBoxStrumenti.Items(i))
                NumeroStrumentiDaEliminare = NumeroStrumentiDaEliminare + 1
            End If
        Next
        '
        'Inizializza griglie
        For RigaGriglia = 0 To 3
            ' Sets column 1 of rows block*5+1 to block*5+4 to 0; for block 3 that is rows 16 to
            ' 19. Header rows are skipped, and columns 2 and 3 are overwritten further down.
            For ColonnaGriglia = 1 To 4
                DataGridCriteri.Rows(RigaGriglia * 5 + ColonnaGriglia).Cells(1).Value = 0
                DataGridAmbiti.Rows(RigaGriglia * 5 + ColonnaGriglia).Cells(1).Value = 0
            Next
        Next
        '
        Presente = True
        ' The Object matrices start with Nothing in every cell. Under late binding Nothing adds as
        ' zero, so the first addition into a cell yields the item's own value.
        ReDim PunteggioMassimo(3, 3)
        ReDim Punteggio(3, 3)
        ReDim PunteggioMassimo2(3, 3)
        ReDim Punteggio2(3, 3)
        '
        For i = 0 To ElencoCompletoItemBindingSource.Count - 1
            ' An item is excluded when its Strumento equals any unchecked instrument's display
            ' text.
            Presente = True
            For k = 0 To Linq.Enumerable.Count(StrumentiDaEliminare) - 1
                If ElencoCompletoItemBindingSource.Item(i)("Strumento") = StrumentiDaEliminare(k) Then
                    Presente = False
                End If
            Next
            If Presente = True Then
                ' Ambito is upper-cased and Criterio lower-cased before matching. A code that
                ' matches no Case leaves RigaAmbito, and likewise ColonnaCriterio and
                ' ColonnaStrumento, at the value set for the previous included item, or at 0 for
                ' the first.
                sAmbito = (ElencoCompletoItemBindingSource.Item(i)("Ambito").ToString).ToUpper
                Select Case sAmbito
                    Case "D"
                        RigaAmbito = 0
                    Case "O"
                        RigaAmbito = 1
                    Case "C"
                        RigaAmbito = 2
                End Select
                '
                sCriterio = (ElencoCompletoItemBindingSource.Item(i)("Criterio").ToString).ToLower
                '
                Select Case sCriterio
                    ' Six criterion codes fold into three columns: ef and eq go to 0, ez and fz to
                    ' 1, and rl and sg to 2, matching the three RigheRipetute2 labels.
                    Case "ef"
                        ColonnaCriterio = 0
                    Case "rl"
                        ColonnaCriterio = 2
                    Case "ez"
                        ColonnaCriterio = 1
                    Case "fz"
                        ColonnaCriterio = 1
                    Case "sg"
                        ColonnaCriterio = 2
                    Case "eq"
                        ColonnaCriterio = 0
                End Select
                '
                sStrumento = ElencoCompletoItemBindingSource.Item(i)("Strumento").ToString
                ' Instrument codes map to the three groups used as grid blocks: 0 for declared, 1
                ' for perceived by users, 2 for perceived by operators. The export filters repeat
                ' these same lists. Strumento is matched as stored, without case folding.
                Select Case sStrumento
                    Case "AD"
                        'dichiarato
                        ColonnaStrumento = 0
                    Case "IDS"
                        ColonnaStrumento = 0
                    Case "IFS"
                        ColonnaStrumento = 0
                    Case "IDSGA"
                        ColonnaStrumento = 0
                    Case "FgS"
                        'Percepita Utenti
                        ColonnaStrumento = 1
                    Case "ISDis"
                        ColonnaStrumento = 1
                    Case "QAPC1"
                        ColonnaStrumento = 1
                    Case "QAPC2"
                        ColonnaStrumento = 1
                    Case "TAPC"
                        ColonnaStrumento = 1
                    Case "QGDis"
                        ColonnaStrumento = 1
                    Case "QG"
                        ColonnaStrumento = 1
                    Case "FgD"
                        'Percepita Operatori
                        ColonnaStrumento = 2
                    Case "QPSegr"
                        ColonnaStrumento = 2
                    Case "QDC"
                        ColonnaStrumento = 2
                    Case "QDSost"
                        ColonnaStrumento = 2
                    Case "QAE"
                        ColonnaStrumento = 2
                    Case "QCS"
                        ColonnaStrumento = 2
                End Select
                ' Items whose average is DBNull add nothing to either maximum or score, so
                ' percentages compare only answered items. Each included item touches four cells
                ' per matrix: its own, its row total at column 3, its column total at row 3, and
                ' (3,3). Example: Ambito 'o', Criterio 'fz', Strumento 'QG', PunteggioDomanda 4
                ' and average 2.5 add 4 and 2.5 at (1,1), (1,3), (3,1) and (3,3) of both pairs.
                If IsDBNull(ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep")) = False Then
                    'PunteggioMassimo (colonna1), dichiarato
                    PunteggioMassimo(ColonnaStrumento, ColonnaCriterio) = PunteggioMassimo(ColonnaStrumento, ColonnaCriterio) + ElencoCompletoItemBindingSource.Item(i)("PunteggioDomanda")
                    'Punteggio (colonna2)
                    Punteggio(ColonnaStrumento, ColonnaCriterio) = Punteggio(ColonnaStrumento, ColonnaCriterio) + ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep")
                    'PunteggioMassimo (colonna1), Percezione utenti + operatori + totale
                    PunteggioMassimo(ColonnaStrumento, 3) = PunteggioMassimo(ColonnaStrumento, 3) + ElencoCompletoItemBindingSource.Item(i)("PunteggioDomanda")
                    'Punteggio (colonna2)
                    Punteggio(ColonnaStrumento, 3) = Punteggio(ColonnaStrumento, 3) + ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep")
                    'PunteggioMassimo (colonna1), Dichiarato+percezioni + totali
                    PunteggioMassimo(3, ColonnaCriterio) = PunteggioMassimo(3, ColonnaCriterio) + ElencoCompletoItemBindingSource.Item(i)("PunteggioDomanda")
                    'Punteggio (colonna2)
                    Punteggio(3, ColonnaCriterio) = Punteggio(3, ColonnaCriterio) + ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep")
                    'PunteggioMassimo (colonna1)
                    PunteggioMassimo(3, 3) = PunteggioMassimo(3, 3) + ElencoCompletoItemBindingSource.Item(i)("PunteggioDomanda")
                    'Punteggio (colonna2)
                    Punteggio(3, 3) = Punteggio(3, 3) + ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep")
                    'PunteggioMassimo (colonna1)
                    PunteggioMassimo2(RigaAmbito, ColonnaStrumento) = PunteggioMassimo2(RigaAmbito, ColonnaStrumento) + ElencoCompletoItemBindingSource.Item(i)("PunteggioDomanda")
                    'Punteggio (colonna2)
                    Punteggio2(RigaAmbito, ColonnaStrumento) = Punteggio2(RigaAmbito, ColonnaStrumento) + ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep")
                    'colonna percezioni dati punteggi
                    'PunteggioMassimo (colonna1), dichiarato
                    PunteggioMassimo2(RigaAmbito, 3) = PunteggioMassimo2(RigaAmbito, 3) + ElencoCompletoItemBindingSource.Item(i)("PunteggioDomanda")
                    'Punteggio (colonna2)
                    Punteggio2(RigaAmbito, 3) = Punteggio2(RigaAmbito, 3) + ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep")
                    'PunteggioMassimo (colonna1), Percezione utenti + operatori + totale
                    PunteggioMassimo2(3, ColonnaStrumento) = PunteggioMassimo2(3, ColonnaStrumento) + ElencoCompletoItemBindingSource.Item(i)("PunteggioDomanda")
                    'Punteggio (colonna2)
                    Punteggio2(3, ColonnaStrumento) = Punteggio2(3, ColonnaStrumento) + ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep")
                    'PunteggioMassimo (colonna1)
                    PunteggioMassimo2(3, 3) = PunteggioMassimo2(3, 3) + ElencoCompletoItemBindingSource.Item(i)("PunteggioDomanda")
                    'Punteggio (colonna2)
                    Punteggio2(3, 3) = Punteggio2(3, 3) + ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep")
                End If
            End If
        Next
        '
        'riempie col 1 dati Ambiti
        DataGridAmbiti.Rows(1).Cells(1).Value = PunteggioMassimo2(0, 0)
        ' In the Ambiti grid each block is an instrument group (second index) and its rows are the
        ' ambiti (first index). Rows 1 to 4 therefore read column 0 of PunteggioMassimo2, and rows
        ' 16 to 19 read column 3, the totals over all instruments.
        DataGridAmbiti.Rows(2).Cells(1).Value = PunteggioMassimo2(1, 0)
        DataGridAmbiti.Rows(3).Cells(1).Value = PunteggioMassimo2(2, 0)
        DataGridAmbiti.Rows(4).Cells(1).Value = PunteggioMassimo2(3, 0)
        DataGridAmbiti.Rows(6).Cells(1).Value = PunteggioMassimo2(0, 1)
        DataGridAmbiti.Rows(7).Cells(1).Value = PunteggioMassimo2(1, 1)
        DataGridAmbiti.Rows(8).Cells(1).Value = PunteggioMassimo2(2, 1)
        DataGridAmbiti.Rows(9).Cells(1).Value = PunteggioMassimo2(3, 1)
        DataGridAmbiti.Rows(11).Cells(1).Value = PunteggioMassimo2(0, 2)
        DataGridAmbiti.Rows(12).Cells(1).Value = PunteggioMassimo2(1, 2)
        DataGridAmbiti.Rows(13).Cells(1).Value = PunteggioMassimo2(2, 2)
        DataGridAmbiti.Rows(14).Cells(1).Value = PunteggioMassimo2(3, 2)
        DataGridAmbiti.Rows(16).Cells(1).Value = PunteggioMassimo2(0, 3)
        DataGridAmbiti.Rows(17).Cells(1).Value = PunteggioMassimo2(1, 3)
        DataGridAmbiti.Rows(18).Cells(1).Value = PunteggioMassimo2(2, 3)
        DataGridAmbiti.Rows(19).Cells(1).Value = PunteggioMassimo2(3, 3)
        '
        'riempie col 2 dati Ambiti
        DataGridAmbiti.Rows(1).Cells(2).Value = Punteggio2(0, 0)
        ' The achieved scores go into column 2 with the same indexing as column 1.
        DataGridAmbiti.Rows(2).Cells(2).Value = Punteggio2(1, 0)
        DataGridAmbiti.Rows(3).Cells(2).Value = Punteggio2(2, 0)
        DataGridAmbiti.Rows(4).Cells(2).Value = Punteggio2(3, 0)
        DataGridAmbiti.Rows(6).Cells(2).Value = Punteggio2(0, 1)
        DataGridAmbiti.Rows(7).Cells(2).Value = Punteggio2(1, 1)
        DataGridAmbiti.Rows(8).Cells(2).Value = Punteggio2(2, 1)
        DataGridAmbiti.Rows(9).Cells(2).Value = Punteggio2(3, 1)
        DataGridAmbiti.Rows(11).Cells(2).Value = Punteggio2(0, 2)
        DataGridAmbiti.Rows(12).Cells(2).Value = Punteggio2(1, 2)
        DataGridAmbiti.Rows(13).Cells(2).Value = Punteggio2(2, 2)
        DataGridAmbiti.Rows(14).Cells(2).Value = Punteggio2(3, 2)
        DataGridAmbiti.Rows(16).Cells(2).Value = Punteggio2(0, 3)
        DataGridAmbiti.Rows(17).Cells(2).Value = Punteggio2(1, 3)
        DataGridAmbiti.Rows(18).Cells(2).Value = Punteggio2(2, 3)
        DataGridAmbiti.Rows(19).Cells(2).Value = Punteggio2(3, 3)
        '
        'Calcola punteggi in %
        For ColonnaCriterio = 0 To 3
            ' Column 3 is the percentage of the maximum reached, and the loop variable walks
            ' instrument blocks here despite its name. Example: Punteggio2(1, 1) = 7.5 against
            ' PunteggioMassimo2(1, 1) = 12 puts 62.5 in row 7.
            DataGridAmbiti.Rows(ColonnaCriterio * 5 + 1).Cells(3).Value = (Punteggio2(0, ColonnaCriterio) * 100 / PunteggioMassimo2(0, ColonnaCriterio))
            DataGridAmbiti.Rows(ColonnaCriterio * 5 + 2).Cells(3).Value = (Punteggio2(1, ColonnaCriterio) * 100 / PunteggioMassimo2(1, ColonnaCriterio))
            DataGridAmbiti.Rows(ColonnaCriterio * 5 + 3).Cells(3).Value = (Punteggio2(2, ColonnaCriterio) * 100 / PunteggioMassimo2(2, ColonnaCriterio))
            DataGridAmbiti.Rows(ColonnaCriterio * 5 + 4).Cells(3).Value = (Punteggio2(3, ColonnaCriterio) * 100 / PunteggioMassimo2(3, ColonnaCriterio))
        Next
        '
        'riempie col 1 dati Criteri
        DataGridCriteri.Rows(1).Cells(1).Value = PunteggioMassimo(0, 0)
        ' The Criteri grid swaps the index roles: the block comes from the first index (instrument
        ' group) and the row from the second (criterion). Row 2, for instance, shows
        ' PunteggioMassimo(0, 1), the declared maximum for ez and fz.
        DataGridCriteri.Rows(2).Cells(1).Value = PunteggioMassimo(0, 1)
        DataGridCriteri.Rows(3).Cells(1).Value = PunteggioMassimo(0, 2)
        DataGridCriteri.Rows(4).Cells(1).Value = PunteggioMassimo(0, 3)
        DataGridCriteri.Rows(6).Cells(1).Value = PunteggioMassimo(1, 0)
        DataGridCriteri.Rows(7).Cells(1).Value = PunteggioMassimo(1, 1)
        DataGridCriteri.Rows(8).Cells(1).Value = PunteggioMassimo(1, 2)
        DataGridCriteri.Rows(9).Cells(1).Value = PunteggioMassimo(1, 3)
        DataGridCriteri.Rows(11).Cells(1).Value = PunteggioMassimo(2, 0)
        DataGridCriteri.Rows(12).Cells(1).Value = PunteggioMassimo(2, 1)
        DataGridCriteri.Rows(13).Cells(1).Value = PunteggioMassimo(2, 2)
        DataGridCriteri.Rows(14).Cells(1).Value = PunteggioMassimo(2, 3)
        DataGridCriteri.Rows(16).Cells(1).Value = PunteggioMassimo(3, 0)
        DataGridCriteri.Rows(17).Cells(1).Value = PunteggioMassimo(3, 1)
        DataGridCriteri.Rows(18).Cells(1).Value = PunteggioMassimo(3, 2)
        DataGridCriteri.Rows(19).Cells(1).Value = PunteggioMassimo(3, 3)
        '
        'riempie col 2 dati Criteri
        DataGridCriteri.Rows(1).Cells(2).Value = Punteggio(0, 0)
        ' Scores in column 2, indexed like the maxima above.
        DataGridCriteri.Rows(2).Cells(2).Value = Punteggio(0, 1)
        DataGridCriteri.Rows(3).Cells(2).Value = Punteggio(0, 2)
        DataGridCriteri.Rows(4).Cells(2).Value = Punteggio(0, 3)
        DataGridCriteri.Rows(6).Cells(2).Value = Punteggio(1, 0)
        DataGridCriteri.Rows(7).Cells(2).Value = Punteggio(1, 1)
        DataGridCriteri.Rows(8).Cells(2).Value = Punteggio(1, 2)
        DataGridCriteri.Rows(9).Cells(2).Value = Punteggio(1, 3)
        DataGridCriteri.Rows(11).Cells(2).Value = Punteggio(2, 0)
        DataGridCriteri.Rows(12).Cells(2).Value = Punteggio(2, 1)
        DataGridCriteri.Rows(13).Cells(2).Value = Punteggio(2, 2)
        DataGridCriteri.Rows(14).Cells(2).Value = Punteggio(2, 3)
        DataGridCriteri.Rows(16).Cells(2).Value = Punteggio(3, 0)
        DataGridCriteri.Rows(17).Cells(2).Value = Punteggio(3, 1)
        DataGridCriteri.Rows(18).Cells(2).Value = Punteggio(3, 2)
        DataGridCriteri.Rows(19).Cells(2).Value = Punteggio(3, 3)
        '
        'Calcola punteggi in %
        For i = 0 To 3
            ' Percentages per block: rows 1+i, 6+i, 11+i and 16+i hold criterion i of groups 0 to
            ' 3, and i = 3 is the block total.
            DataGridCriteri.Rows(1 + i).Cells(3).Value = (Punteggio(0, i) * 100 / PunteggioMassimo(0, i))
            DataGridCriteri.Rows(6 + i).Cells(3).Value = (Punteggio(1, i) * 100 / PunteggioMassimo(1, i))
            DataGridCriteri.Rows(11 + i).Cells(3).Value = (Punteggio(2, i) * 100 / PunteggioMassimo(2, i))
            DataGridCriteri.Rows(16 + i).Cells(3).Value = (Punteggio(3, i) * 100 / PunteggioMassimo(3, i))
        Next
        '
        Me.Enabled = True
        Me.Cursor = Cursors.Default
        ' The charts read column 3 of both grids, so they are drawn only after the percentages are
        ' written.
        CreaGrafici()
    End Sub

    Private Sub RadioButtonIstituto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonIstituto.CheckedChanged
        ' CheckedChanged also fires for the button being cleared. The school grid's visibility
        ' follows in either case, but only the newly checked button recomputes.
        ScuoleDataGridView.Visible = Not RadioButtonIstituto.Checked
        If RadioButtonIstituto.Checked = False Then Exit Sub
        ' With no filter the answer rows of every school are included, so the averages cover the
        ' whole institute.
        DatiElaboratiBindingSource.RemoveFilter()
        ReimpostaDati()
    End Sub

    Private Sub RadioButtonScuole_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonScuole.CheckedChanged
        If RadioButtonScuole.Checked = False Then Exit Sub
        Try
            DatiElaboratiBindingSource.RemoveFilter()
            ' Keeps the answer rows whose CodiceScuola is the current school's ID, together with
            ' rows coded 0. An exception here, such as no school at Position, is swallowed after
            ' RemoveFilter, so the recomputation then runs unfiltered.
            DatiElaboratiBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("ID") & "OR CodiceScuola = " & 0
        Catch ex As Exception
        End Try
        ReimpostaDati()
    End Sub

    Private Sub ScuoleBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScuoleBindingSource.PositionChanged
        ' Moving through the schools matters only in school mode; in institute mode the filter
        ' stays cleared.
        If RadioButtonScuole.Checked = False Then Exit Sub
        Try
            DatiElaboratiBindingSource.RemoveFilter()
            DatiElaboratiBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("ID") & "OR CodiceScuola = " & 0
        Catch ex As Exception
        End Try
        ReimpostaDati()
    End Sub

    ''' <summary>
    ''' Rebuilds both charts from column 3 of the grids, titled with the institute or the current
    ''' school.
    ''' </summary>
    Private Sub CreaGrafici()
        Dim Colori(10) As Color
        Dim i As Integer, RangeI As Integer
        Dim titolo As String = ""
        '
        Colori(0) = Color.Yellow
        Colori(1) = Color.ForestGreen
        Colori(2) = Color.Red
        Colori(3) = Color.SkyBlue
        Colori(4) = Color.Orchid
        Colori(5) = Color.Plum
        Colori(6) = Color.Gold
        Colori(7) = Color.Chocolate
        Colori(8) = Color.Goldenrod
        Colori(9) = Color.GreenYellow
        Colori(10) = Color.Brown
        '
        If RadioButtonIstituto.Checked = True Then
            ' In institute mode the title always comes from the first Istituto row; otherwise it
            ' comes from the school at the current position.
            titolo = IstitutoBindingSource.Item(0)("TipologiaIstituto") & vbCrLf & IstitutoBindingSource.Item(0)("NomeIstituto")
        Else
            titolo = ScuoleBindingSource.Item(ScuoleBindingSource.Position)("LivelloScolastico") & vbCrLf & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("NomeScuole")
        End If
        '
        ZGC_Ambiti.GraphPane = New ZedGraph.GraphPane
        ' A fresh GraphPane drops the bars of earlier runs, so each recomputation shows only the
        ' current series.
        Dim GraphPane1 As ZedGraph.GraphPane = ZGC_Ambiti.GraphPane
        GraphPane1.Title.Text = titolo
        GraphPane1.Title.FontSpec.FontColor = Color.Blue
        ' Percentages are drawn on a fixed scale that tops out at 100.
        GraphPane1.YAxis.Scale.Max = 100
        GraphPane1.XAxis.Title.IsVisible = False
        GraphPane1.YAxis.Title.IsVisible = False
        For i = 0 To 3
            ' Four series, one per ambito label, with the fourth for the totals. The value i + 1
            ' passed as Partenza selects row offset 1 to 4 within each block, and the four X
            ' positions are the four blocks.
            Call AggiungiBarre1(Colori(i), i + 1, RigheRipetute1(i))
        Next
        ' Labels each bar with its value formatted without decimals.
        ZedGraph.BarItem.CreateBarLabels(GraphPane1, True, "f0", "Arial", 6.0!, Drawing.Color.Black, False, False, False)
        My.Application.DoEvents()
        ZGC_Ambiti.Visible = True
        '
        'Grafico2
        ZGC_Criteri.GraphPane = New ZedGraph.GraphPane
        Dim GraphPane2 As ZedGraph.GraphPane = ZGC_Criteri.GraphPane
        GraphPane2.Title.Text = titolo
        GraphPane2.Title.FontSpec.FontColor = Color.Blue
        GraphPane2.YAxis.Scale.Max = 100
        GraphPane2.XAxis.Title.IsVisible = False
        GraphPane2.YAxis.Title.IsVisible = False
        For i = 0 To 3
            ' The same four series for criteria, read from DataGridCriteri.
            Call AggiungiBarre2(Colori(i), i + 1, RigheRipetute2(i))
        Next
        ZedGraph.BarItem.CreateBarLabels(GraphPane2, True, "f0", "Arial", 6.0!, Drawing.Color.Black, False, False, False)
        ZGC_Criteri.Visible = True

    End Sub

    ''' <summary>
    ''' Adds one bar series to the criteria chart. Point x = i takes the percentage in column 3 at
    ''' row i*5 + Partenza, so Partenza 2 reads rows 2, 7, 12 and 17, the ez/fz row of each block.
    ''' Legend, fill and axis settings are reapplied with the same values on every call.
    ''' </summary>
    Private Sub AggiungiBarre2(ByVal ColoreBarre As System.Drawing.Color, ByVal Partenza As Integer, ByVal LegendaBarra As String)
        Dim GrafTmp1 As ZedGraph.GraphPane = ZGC_Criteri.GraphPane
        Dim Lista As New ZedGraph.PointPairList()
        Dim i As Integer
        Dim ValoreX As Double, valoreY As Double
        Dim Barra As ZedGraph.BarItem

        'Riempie Lista per inpo
        For i = 0 To 3
            ValoreX = i
            ' The cell value is converted to Double through late binding.
            valoreY = DataGridCriteri.Item(3, i * 5 + Partenza).Value
            Lista.Add(ValoreX, valoreY)
        Next
        '
        'Legenda
        GrafTmp1.Legend.Position = ZedGraph.LegendPos.Top
        GrafTmp1.Legend.FontSpec.Size = 7

        'Aggiunge le barre
        Barra = GrafTmp1.AddBar(LegendaBarra, Lista, ColoreBarre)

        'Sfondo 'secondario' del grafico
        GrafTmp1.Chart.Fill = New ZedGraph.Fill(System.Drawing.Color.White, System.Drawing.Color.LightGoldenrodYellow, 45.0F)

        'Sistema assex e scala
        GrafTmp1.XAxis.Scale.TextLabels = ListaPrimaria
        ' A text axis: x positions 0 to 3 show the four ListaPrimaria labels.
        GrafTmp1.XAxis.Scale.FontSpec.IsBold = False
        GrafTmp1.XAxis.Scale.FontSpec.Size = 8
        GrafTmp1.XAxis.Scale.FontSpec.Angle = 85
        GrafTmp1.XAxis.Type = ZedGraph.AxisType.Text

        'Fonts per assey
        GrafTmp1.YAxis.Scale.FontSpec.IsBold = False
        GrafTmp1.YAxis.Scale.FontSpec.Size = 6

        'Aggiorna ed adatta
        ZGC_Criteri.AxisChange()
        ' AxisChange recomputes the scales for the new series, and the control is then sized to
        ' the client area less 20 pixels each way.
        ZGC_Criteri.Size = New Size(Me.ClientRectangle.Width - 20, Me.ClientRectangle.Height - 20)

    End Sub

    ''' <summary>
    ''' Works like AggiungiBarre2 for the ambiti chart. Partenza 1 reads rows 1, 6, 11 and 16, the
    ''' 'Ambito didattico - educativo' row of each block.
    ''' </summary>
    Private Sub AggiungiBarre1(ByVal ColoreBarre As System.Drawing.Color, ByVal Partenza As Integer, ByVal LegendaBarra As String)
        Dim GrafTmp1 As ZedGraph.GraphPane = ZGC_Ambiti.GraphPane
        Dim Lista As New ZedGraph.PointPairList()
        Dim i As Integer
        Dim ValoreX As Double, valoreY As Double
        Dim Barra As ZedGraph.BarItem

        'Riempie Lista per inpo
        For i = 0 To 3
            ValoreX = i
            valoreY = DataGridAmbiti.Item(3, i * 5 + Partenza).Value
            Lista.Add(ValoreX, valoreY)
        Next
        '
        'Legenda
        GrafTmp1.Legend.Position = ZedGraph.LegendPos.Top
        GrafTmp1.Legend.FontSpec.Size = 7

        'Aggiunge le barre
        Barra = GrafTmp1.AddBar(LegendaBarra, Lista, ColoreBarre)

        'Sfondo 'secondario' del grafico
        GrafTmp1.Chart.Fill = New ZedGraph.Fill(System.Drawing.Color.White, System.Drawing.Color.LightGoldenrodYellow, 45.0F)
        '
        'Sistema assex e scala
        GrafTmp1.XAxis.Scale.TextLabels = ListaPrimaria
        GrafTmp1.XAxis.Scale.FontSpec.IsBold = False
        GrafTmp1.XAxis.Scale.FontSpec.Size = 8
        GrafTmp1.XAxis.Scale.FontSpec.Angle = 85
        GrafTmp1.XAxis.Type = ZedGraph.AxisType.Text

        'Fonts per assey
        GrafTmp1.YAxis.Scale.FontSpec.IsBold = False
        GrafTmp1.YAxis.Scale.FontSpec.Size = 6

        'Aggiorna ed adatta
        ZGC_Ambiti.AxisChange()
        ZGC_Ambiti.Size = New Size(Me.ClientRectangle.Width - 20, Me.ClientRectangle.Height - 20)
    End Sub

    ''' <summary>
    ''' Exports the items behind the clicked row of the ambiti grid to a new spreadsheet. The row
    ''' selects an instrument group by its block and, for detail rows, an ambito. The filter is
    ''' applied to the item list, and each item whose instrument is not excluded becomes one sheet
    ''' row.
    ''' </summary>
    Private Sub DataGridAmbiti_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridAmbiti.CellContentClick
        ' Only clicks in column 4 start an export.
        If e.ColumnIndex <> 4 Then Exit Sub
        'imposta filtro
        Dim sFiltro As String = ""
        ' Rows 0 to 14 pick the instrument group of their block, with the same code lists as
        ' ImpostaPunteggiTotali. Rows 15 to 19 start with an empty filter.
        Select Case e.RowIndex
            Case 0, 1, 2, 3, 4
                sFiltro = "(Strumento = 'AD' or Strumento = 'IDS' or Strumento = 'IFS' or Strumento = 'IDSGA')"
            Case 5, 6, 7, 8, 9
                sFiltro = "(Strumento = 'FgS' or Strumento = 'QAPC1' or Strumento = 'QAPC2' or Strumento = 'TAPC' or Strumento = 'ISDis' or Strumento = 'QGDis' or Strumento = 'QG')"
            Case 10, 11, 12, 13, 14
                sFiltro = "(Strumento = 'FgD' or Strumento = 'QPSegr' or Strumento = 'QAE' or Strumento = 'QCS' or Strumento = 'QDC' or Strumento = 'QDSost')"
        End Select
        ' A detail row narrows by ambito. Header and block total rows keep only the instrument
        ' filter. Rows 15 and 19 end with an empty filter, which lists every item.
        Select Case e.RowIndex
            Case 1, 6, 11
                ' Row 7, for instance, ends as the users' instrument list followed by (Ambito =
                ' 'O').
                sFiltro = sFiltro & "and (Ambito = 'D')"
            Case 2, 7, 12
                sFiltro = sFiltro & "and (Ambito = 'O')"
            Case 3, 8, 13
                sFiltro = sFiltro & "and (Ambito = 'C')"
            Case 15, 19
                sFiltro = ""
            Case 16
                ' Rows 16 to 18 of the total block filter by ambito alone, over all instruments.
                sFiltro = "Ambito = 'D'"
            Case 17
                sFiltro = "Ambito = 'O'"
            Case 18
                sFiltro = "Ambito = 'C'"
        End Select

        ' When the check reports OpenOffice missing, a message is shown and nothing is created.
        ModuloOpenoffice.ControllaPresenzaOpenOffice()
        If ModuloOpenoffice.OpenOfficeInstallato = False Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", MsgBoxStyle.Critical, "Azione annullata")
            Exit Sub
        End If

        ModuloOpenoffice.NuovoFoglioCalcolo()

        ModuloOpenoffice.ColoreSfondoColorato = "&HFFCC00"
        ModuloOpenoffice.ImpostaLarghezzaColonna(3, 15000)

        Dim Presente As Boolean = True
        Dim i As Integer, k As Integer, RigaExcel As Integer = 0
        Dim sNumProg As String
        ' Each click opens a new sheet: row 0 holds the headings and items start at row 1.
        ModuloOpenoffice.ScriviCellaCentro(0, RigaExcel, "Num")
        ModuloOpenoffice.ScriviCellaCentro(1, RigaExcel, "Ambito")
        ModuloOpenoffice.ScriviCellaCentro(2, RigaExcel, "Criterio")
        ModuloOpenoffice.ScriviCellaSinistra(3, RigaExcel, "Variabile Operativa")
        ModuloOpenoffice.ScriviCellaCentro(4, RigaExcel, "Strumento")
        ModuloOpenoffice.ScriviCellaCentro(5, RigaExcel, "Punteggio Massimo")
        ModuloOpenoffice.ScriviCellaCentro(6, RigaExcel, "Punteggio")
        RigaExcel = RigaExcel + 1
        '
        'filtra per filter
        ElencoCompletoItemBindingSource.RemoveFilter()
        ' The filter applies to the item list itself and is removed again after the loop.
        ElencoCompletoItemBindingSource.Filter = sFiltro
        '
        For i = 0 To ElencoCompletoItemBindingSource.Count - 1
            Presente = True
            ' Items of instruments that were unchecked at the last recomputation are skipped,
            ' matching the totals they fed.
            For k = 0 To Linq.Enumerable.Count(StrumentiDaEliminare) - 1
                If ElencoCompletoItemBindingSource.Item(i)("Strumento") = StrumentiDaEliminare(k) Then
                    Presente = False
                End If
            Next
            If Presente = True Then
                'Imposta NumProg con OrdineSubitem
                sNumProg = ElencoCompletoItemBindingSource.Item(i)("NumProg")
                ' When OrdineSubitem is present the number reads as NumProg - OrdineSubitem, for
                ' example 12 - 3.
                If IsDBNull(ElencoCompletoItemBindingSource.Item(i)("OrdineSubitem")) = False Then sNumProg = sNumProg & " - " & ElencoCompletoItemBindingSource.Item(i)("OrdineSubitem")
                '
                Try : ModuloOpenoffice.ScriviCellaCentro(0, RigaExcel, sNumProg) : Catch Exc As Exception : End Try
                ' Appending an empty string turns DBNull into empty text before it is written.
                Try : ModuloOpenoffice.ScriviCellaCentro(1, RigaExcel, ElencoCompletoItemBindingSource.Item(i)("Ambito") & "") : Catch Exc As Exception : End Try
                Try : ModuloOpenoffice.ScriviCellaCentro(2, RigaExcel, ElencoCompletoItemBindingSource.Item(i)("Criterio")) : Catch Exc As Exception : End Try
                Try : ModuloOpenoffice.ScriviCellaSinistra(3, RigaExcel, ElencoCompletoItemBindingSource.Item(i)("VariabileOperativa") & "") : Catch Exc As Exception : End Try
                Try : ModuloOpenoffice.ScriviCellaCentro(4, RigaExcel, ElencoCompletoItemBindingSource.Item(i)("Strumento") & "") : Catch Exc As Exception : End Try
                Try : ModuloOpenoffice.ScriviCellaNumero(5, RigaExcel, ElencoCompletoItemBindingSource.Item(i)("PunteggioDomanda") & "") : Catch Exc As Exception : End Try
                ' An item with no answers has DBNull here and is written as empty text.
                Try : ModuloOpenoffice.ScriviCellaNumero(6, RigaExcel, ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep") & "") : Catch Exc As Exception : End Try
                RigaExcel = RigaExcel + 1
                Try : Catch Exc As Exception : End Try
            End If
        Next
        ElencoCompletoItemBindingSource.RemoveFilter() ' Puts back the form's own list: the totals iterate it too
    End Sub

    ''' <summary>
    ''' The same export as the ambiti grid, except that detail rows and total-block rows narrow by
    ''' criterion pairs instead of ambito, and the cell writes have no per-cell guard.
    ''' </summary>
    Private Sub DataGridCriteri_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridCriteri.CellContentClick
        If e.ColumnIndex <> 4 Then Exit Sub
        'imposta filtro
        Dim sFiltro As String = ""
        Select Case e.RowIndex
            Case 0, 1, 2, 3, 4
                sFiltro = "(Strumento = 'AD' or Strumento = 'IDS' or Strumento = 'IFS' or Strumento = 'IDSGA')"
            Case 5, 6, 7, 8, 9
                sFiltro = "(Strumento = 'FgS' or Strumento = 'QAPC1' or Strumento = 'QAPC2' or Strumento = 'TAPC' or Strumento = 'ISDis' or Strumento = 'QGDis' or Strumento = 'QG')"
            Case 10, 11, 12, 13, 14
                sFiltro = "(Strumento = 'FgD' or Strumento = 'QPSegr' or Strumento = 'QAE' or Strumento = 'QCS' or Strumento = 'QDC' or Strumento = 'QDSost')"
        End Select
        Select Case e.RowIndex
            Case 1, 6, 11
                ' Each criterion row covers the two codes that ImpostaPunteggiTotali folds into
                ' one column, so rows 2, 7 and 12 take ez or fz.
                sFiltro = sFiltro & "and (Criterio = 'ef' or Criterio = 'eq')"
            Case 2, 7, 12
                sFiltro = sFiltro & "and (Criterio = 'ez' or Criterio = 'fz')"
            Case 3, 8, 13
                sFiltro = sFiltro & "and (Criterio = 'rl' or Criterio = 'sg')"
            Case 15, 19
                sFiltro = ""
            Case 16
                ' In the total block only the criterion pair is used, across all instruments.
                sFiltro = "Criterio = 'ef' or Criterio = 'eq'"
            Case 17
                sFiltro = "Criterio = 'ez' or Criterio = 'fz'"
            Case 18
                sFiltro = "Criterio = 'rl' or Criterio = 'sg'"
        End Select

        ModuloOpenoffice.ControllaPresenzaOpenOffice()
        If ModuloOpenoffice.OpenOfficeInstallato = False Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", MsgBoxStyle.Critical, "Azione annullata")
            Exit Sub
        End If

        ModuloOpenoffice.NuovoFoglioCalcolo()

        ModuloOpenoffice.ColoreSfondoColorato = "&HFFCC00"
        ModuloOpenoffice.ImpostaLarghezzaColonna(3, 15000)

        Dim Presente As Boolean = True
        Dim i As Integer, k As Integer, RigaExcel As Integer = 0
        Dim sNumProg As String
        ModuloOpenoffice.ScriviCellaCentro(0, RigaExcel, "Num")
        ModuloOpenoffice.ScriviCellaCentro(1, RigaExcel, "Ambito")
        ModuloOpenoffice.ScriviCellaCentro(2, RigaExcel, "Criterio")
        ModuloOpenoffice.ScriviCellaSinistra(3, RigaExcel, "Variabile Operativa")
        ModuloOpenoffice.ScriviCellaCentro(4, RigaExcel, "Strumento")
        ModuloOpenoffice.ScriviCellaCentro(5, RigaExcel, "Punteggio Massimo")
        ModuloOpenoffice.ScriviCellaCentro(6, RigaExcel, "Punteggio")
        RigaExcel = RigaExcel + 1
        '
        'filtra per filter
        ElencoCompletoItemBindingSource.RemoveFilter()
        ElencoCompletoItemBindingSource.Filter = sFiltro
        '
        For i = 0 To ElencoCompletoItemBindingSource.Count - 1
            Presente = True
            For k = 0 To Linq.Enumerable.Count(StrumentiDaEliminare) - 1
                If ElencoCompletoItemBindingSource.Item(i)("Strumento") = StrumentiDaEliminare(k) Then
                    Presente = False
                End If
            Next
            If Presente = True Then
                'Imposta NumProg con OrdineSubitem
                sNumProg = ElencoCompletoItemBindingSource.Item(i)("NumProg")
                If IsDBNull(ElencoCompletoItemBindingSource.Item(i)("OrdineSubitem")) = False Then sNumProg = sNumProg & " - " & ElencoCompletoItemBindingSource.Item(i)("OrdineSubitem")
                ModuloOpenoffice.ScriviCellaCentro(0, RigaExcel, sNumProg)
                ModuloOpenoffice.ScriviCellaCentro(1, RigaExcel, ElencoCompletoItemBindingSource.Item(i)("Ambito") & "")
                ModuloOpenoffice.ScriviCellaCentro(2, RigaExcel, ElencoCompletoItemBindingSource.Item(i)("Criterio"))
                ModuloOpenoffice.ScriviCellaSinistra(3, RigaExcel, ElencoCompletoItemBindingSource.Item(i)("VariabileOperativa") & "")
                ModuloOpenoffice.ScriviCellaCentro(4, RigaExcel, ElencoCompletoItemBindingSource.Item(i)("Strumento") & "")
                ModuloOpenoffice.ScriviCellaNumero(5, RigaExcel, ElencoCompletoItemBindingSource.Item(i)("PunteggioDomanda") & "")
                ' For items with no answers nothing is written, so the score cell stays empty.
                If Not IsDBNull(ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep")) Then ModuloOpenoffice.ScriviCellaNumero(6, RigaExcel, ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep") & "")
                RigaExcel = RigaExcel + 1
                Try : Catch Exc As Exception : End Try
            End If
        Next
        ElencoCompletoItemBindingSource.RemoveFilter() ' Puts back the form's own list: the totals iterate it too
    End Sub

    ''' <summary>
    ''' Prints the grid of the selected tab, titled with the institute or the current school. The
    ''' tabs are told apart by their Name.
    ''' </summary>
    Private Sub DatiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatiToolStripMenuItem.Click
        Dim Titolo As String = ""
        If RadioButtonIstituto.Checked = True Then
            Titolo = IstitutoBindingSource.Item(0)("TipologiaIstituto") & " " & IstitutoBindingSource.Item(0)("NomeIstituto")
        Else
            Titolo = ScuoleBindingSource.Item(ScuoleBindingSource.Position)("LivelloScolastico") & " " & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("NomeScuole")
        End If
        '
        Select Case TabControl1.SelectedTab.Name
            Case "TabPageAmbiti"
                ModuloStampaGriglia.StampaGriglia(DataGridAmbiti, Titolo)
            Case "TabPageCriteri"
                ModuloStampaGriglia.StampaGriglia(DataGridCriteri, Titolo)
        End Select
    End Sub

    ''' <summary>
    ''' Saves the chart of the selected tab as a bitmap.
    ''' </summary>
    Private Sub GraficoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraficoToolStripMenuItem.Click
        Select Case TabControl1.SelectedTab.Name
            Case "TabPageAmbiti"
                ZGC_Ambiti.SaveAsBitmap()
            Case "TabPageCriteri"
                ZGC_Criteri.SaveAsBitmap()
        End Select
    End Sub

    Private Sub ButtonReimposta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReimposta.Click
        ' The form is disabled at once; ReimpostaDati disables it again, and the end of
        ' ImpostaPunteggiTotali re-enables it.
        Me.Enabled = False
        ReimpostaDati()
    End Sub
End Class
