''' <summary>
''' Builds two 20-row score tables and matching bar charts that total item scores by ambito and
''' criterion (DataGridCriteri) and by ambito and instrument group (DataGridDichiaratoPercepito),
''' for the whole institute or for one selected school. On load the report dataset tables and the
''' label arrays are filled. When the form is shown every instrument is checked and the grid rows
''' are laid out. ReimpostaDati then runs ImpostaColonneTmp, which writes per-item averages from the
''' visible DatiElaborati rows, and ImpostaPunteggiTotali, which sums, computes percentages and
''' redraws the charts. The radio buttons, the school selection and the reset button change the
''' DatiElaborati filter or the instrument choice and rerun that same pipeline.
''' StrumentiDaEliminare, rebuilt by the totals, is read by the cell-click exports, which
''' temporarily filter the item list the totals iterate and clear that filter when they finish.
''' </summary>
Public Class FormReportAmbiti

    ''' <summary>
    ''' Labels for the header row of each ambito block (indexes 0–2) and of the grand-total block
    ''' (3). The same array is the text x-axis of both charts, so its order must match the grid
    ''' blocks and the bar x values 0–3.
    ''' </summary>
    Dim ListaPrimaria(3) As String
    ''' <summary>
    ''' Labels for the three criterion rows inside each block of DataGridCriteri (indexes 0–2) and
    ''' legend names of the four ZGC_Criteri series; index 3 names the series read from the block
    ''' total rows.
    ''' </summary>
    Dim RigheRipetute1(3) As String
    ''' <summary>
    ''' Same role as RigheRipetute1, for the three instrument-group rows of
    ''' DataGridDichiaratoPercepito and the legend of ZGC_DichiaratoPercepito.
    ''' </summary>
    Dim RigheRipetute2(3) As String

    ''' <summary>
    ''' Display texts of the unchecked instruments, rebuilt on every ImpostaPunteggiTotali run;
    ''' items whose Strumento equals any entry are left out of the totals and of both exports. It is
    ''' an empty array when every instrument is checked.
    ''' </summary>
    Private StrumentiDaEliminare As String()

    Private Sub ChiudiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChiudiToolStripMenuItem.Click
        ' Closing raises FormClosing below, which brings FormAvvio back.
        Me.Close()
    End Sub

    Private Sub FormReport_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every way the form closes, including the Chiudi menu item, so FormAvvio always
        ' reappears.
        FormAvvio.Show()
    End Sub

    ''' <summary>
    ''' Leaves the wait cursor set; ImpostaPunteggiTotali restores the default after the first
    ''' computation started from Shown.
    ''' </summary>
    Private Sub FormReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DatiElaboratiBindingSource.DataMember = "ElencoCompletoItem_DatiElaborati" ' Mono drops a relation DataMember set during InitializeComponent
        Me.ZGC_Criteri.Parent = Nothing : Me.ZGC_Criteri.Parent = Me.Panel2 ' Mono leaves the window of a chart hidden by the designer off the form: re-parenting shows it
        Me.Cursor = Cursors.WaitCursor
        ' DatiElaboratiBindingSource follows the ElencoCompletoItem_DatiElaborati relation, so it
        ' lists only the child rows of the current ElencoCompletoItem row; ImpostaColonneTmp
        ' relies on this by moving the parent position.
        DatiElaboratiTableAdapter.Fill(Me.ReportDataSet.DatiElaborati)
        ElencoCompletoItemTableAdapter.Fill(Me.ReportDataSet.ElencoCompletoItem)
        IstitutoTableAdapter.Fill(Me.ReportDataSet.Istituto)
        StrumentiTableAdapter.Fill(Me.ReportDataSet.Strumenti)
        ScuoleTableAdapter.Fill(Me.ReportDataSet.Scuole)

        ' The label arrays must be filled before Shown, because the grid layout and the chart
        ' legends and axes read them.
        CaricaListe()
    End Sub

    ''' <summary>
    ''' Fills the three fixed label arrays used by the grid layout and the charts; called once from
    ''' Load.
    ''' </summary>
    Private Sub CaricaListe()

        ListaPrimaria(0) = "Ambito" & vbCrLf & "didattico - educativo"
        ListaPrimaria(1) = "Ambito" & vbCrLf & "organizzativo"
        ListaPrimaria(2) = "Ambito" & vbCrLf & "culturale - professionale"
        ListaPrimaria(3) = "Totale ambiti"

        RigheRipetute1(0) = "Efficacia - equità"
        RigheRipetute1(1) = "Efficienza - funzionalità"
        RigheRipetute1(2) = "Rilevanza - significatività"
        RigheRipetute1(3) = "Totale Ambito"

        RigheRipetute2(0) = "Dichiarato"
        RigheRipetute2(1) = "Percezione utenti"
        RigheRipetute2(2) = "Percezione operatori"
        RigheRipetute2(3) = "Totale Ambito"

    End Sub

    ''' <summary>
    ''' Starts every report with all instruments included. The rows are laid out before
    ''' ReimpostaDati, which exits when DataGridCriteri has no rows.
    ''' </summary>
    Private Sub FormReport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim i As Integer
        Dim ck As CheckState

        ' Sets each instrument item to Checked, whatever its current state.
        For i = 0 To CheckedListBoxStrumenti.Items.Count - 1
            ck = CheckedListBoxStrumenti.GetItemCheckState(i)
            ck = CheckState.Checked
            CheckedListBoxStrumenti.SetItemCheckState(i, ck)
        Next

        ' Row layout must come first, because the totals write into fixed row indexes 0–19.
        InserisciDefinizioniGriglie()
        ReimpostaDati()
    End Sub

    ''' <summary>
    ''' Recomputes everything from the current filter and checkbox state. The guard stops the
    ''' fixed-index writes when the grid has no rows. ImpostaColonneTmp must run first, because the
    ''' totals read the PunteggioRisposteDep values it writes.
    ''' </summary>
    Private Sub ReimpostaDati()
        If DataGridCriteri.Rows.Count < 1 Then
            Exit Sub
        End If

        ' The form stays disabled with the wait cursor until the end of ImpostaPunteggiTotali,
        ' which re-enables it.
        Me.Cursor = Cursors.WaitCursor
        Me.Enabled = False

        ImpostaColonneTmp()
        ImpostaPunteggiTotali()
    End Sub

    ''' <summary>
    ''' Lays out four blocks of five rows in both grids: row i*5 is the gold header, rows i*5+1 to
    ''' i*5+3 are the three criterion or instrument-group rows, and row i*5+4 is the block total.
    ''' For example, for i = 2 the header is row 10, the criteria are rows 11–13 and the total is
    ''' row 14. It adds rows on every call, so it runs only once, from Shown.
    ''' </summary>
    Private Sub InserisciDefinizioniGriglie()

        ' Labels for the total row of each block; the last one is the grand total in row 19.
        Dim ListaSecondaria(3) As String

        ListaSecondaria(0) = "Totale ambito didattico - educativo"
        ListaSecondaria(1) = "Totale ambito organizzativo"
        ListaSecondaria(2) = "Totale ambito culturale - professionale"
        ListaSecondaria(3) = "Totale generale"

        Dim i As Integer
        Dim j As Integer

        ' Both grids get exactly 20 rows, and every other method here addresses them by these
        ' fixed indexes.
        For i = 0 To 19
            DataGridCriteri.Rows.Add()
            DataGridDichiaratoPercepito.Rows.Add()
        Next

        For i = 0 To 3
            DataGridCriteri.Rows(i * 5).Cells(0).Value = ListaPrimaria(i)
            DataGridCriteri.Rows(i * 5).DefaultCellStyle = New DataGridViewCellStyle(DataGridCriteri.Rows(i * 5).DefaultCellStyle) ' Mono shares one style among the rows that Rows.Add() makes: the header row takes a copy of its own
            DataGridCriteri.Rows(i * 5).DefaultCellStyle.BackColor = Color.Gold

            DataGridCriteri.Rows(i * 5 + 4).Cells(0).Value = ListaSecondaria(i)

            ' Only the three criterion labels are placed here; RigheRipetute1(3) is used only as a
            ' chart legend.
            For j = 0 To 2
                DataGridCriteri.Rows(i * 5 + 1 + j).Cells(0).Value = RigheRipetute1(j)
            Next


            DataGridDichiaratoPercepito.Rows(i * 5).Cells(0).Value = ListaPrimaria(i)
            DataGridDichiaratoPercepito.Rows(i * 5).DefaultCellStyle = New DataGridViewCellStyle(DataGridDichiaratoPercepito.Rows(i * 5).DefaultCellStyle) ' Mono shares one style among the rows that Rows.Add() makes: the header row takes a copy of its own
            DataGridDichiaratoPercepito.Rows(i * 5).DefaultCellStyle.BackColor = Color.Gold

            DataGridDichiaratoPercepito.Rows(i * 5 + 4).Cells(0).Value = ListaSecondaria(i)

            ' Fills the three instrument-group labels of the same block in the second grid.
            For j = 0 To 2
                DataGridDichiaratoPercepito.Rows(i * 5 + 1 + j).Cells(0).Value = RigheRipetute2(j)
            Next


        Next

    End Sub

    ''' <summary>
    ''' For each item, sums NumeroRisposte and PunteggioRaggiunto over the DatiElaborati child rows
    ''' that pass the current school filter, stores them in the Dep columns, then averages them. For
    ''' example, child rows with 3 and 2 answers and 12 and 6 points give NumeroRisposteDep 5,
    ''' PunteggioTotaleRaggiuntoDep 18 and PunteggioRisposteDep 18 / 5 = 3.6.
    ''' </summary>
    Private Sub ImpostaColonneTmp()

        'carica i dati elaborati sulla tabella temporanea

        Dim i As Integer
        Dim j As Integer

        ' With no items the Dep columns keep whatever values they held before.
        If ElencoCompletoItemBindingSource.Count < 1 Then
            Exit Sub
        End If

        For i = 0 To ElencoCompletoItemBindingSource.Count - 1

            ' Moving the parent position makes DatiElaboratiBindingSource list the child rows of
            ' item i; without it, every item would read the same children.
            ElencoCompletoItemBindingSource.Position = i

            ' The Dep columns are accumulators, so they are zeroed on each run; otherwise a second
            ' run would add onto the first.
            ElencoCompletoItemBindingSource(i)("PunteggioTotaleRaggiuntoDep") = 0
            ElencoCompletoItemBindingSource(i)("NumeroRisposteDep") = 0
            ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep") = 0

            For j = 0 To DatiElaboratiBindingSource.Count - 1
                ' A null count is written back to the dataset row as 0, so the comparison below
                ' works and the row is skipped.
                If IsDBNull(DatiElaboratiBindingSource(j)("NumeroRisposte")) Then
                    DatiElaboratiBindingSource(j)("NumeroRisposte") = 0
                End If

                If DatiElaboratiBindingSource(j)("NumeroRisposte") > 0 Then

                    ' MediaRisposte is only normalised to 0 here; the sums below do not use it.
                    If IsDBNull(DatiElaboratiBindingSource(j)("MediaRisposte")) Then
                        DatiElaboratiBindingSource(j)("MediaRisposte") = 0
                    End If

                    ' Child rows with zero answers add nothing to either total.
                    ElencoCompletoItemBindingSource(i)("NumeroRisposteDep") = ElencoCompletoItemBindingSource(i)("NumeroRisposteDep") + DatiElaboratiBindingSource(j)("NumeroRisposte")
                    ElencoCompletoItemBindingSource(i)("PunteggioTotaleRaggiuntoDep") = ElencoCompletoItemBindingSource(i)("PunteggioTotaleRaggiuntoDep") + DatiElaboratiBindingSource(j)("PunteggioRaggiunto")
                End If
            Next

            ' Lets the window repaint during the long loop while the form is disabled.
            My.Application.DoEvents()
        Next

        'calcola punteggio dipendenza
        For i = 0 To ElencoCompletoItemBindingSource.Count - 1
            ' An item with no answers gets DBNull rather than 0. The totals skip it through their
            ' IsDBNull check, and the second export leaves its score cell empty.
            If ElencoCompletoItemBindingSource(i)("NumeroRisposteDep") = 0 Then
                ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep") = DBNull.Value
            Else
                ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep") = ElencoCompletoItemBindingSource(i)("PunteggioTotaleRaggiuntoDep") / ElencoCompletoItemBindingSource(i)("NumeroRisposteDep")
            End If
        Next

    End Sub

    ''' <summary>
    ''' Builds the list of unchecked instruments, then adds PunteggioDomanda (maximum) and
    ''' PunteggioRisposteDep (achieved) of each remaining answered item into two pairs of 4×4
    ''' matrices. It copies them to columns 1 and 2 of both grids, puts achieved as a percentage of
    ''' maximum in column 3, and then redraws the charts from that column.
    ''' </summary>
    Private Sub ImpostaPunteggiTotali()

        'calcola il punteggio rete e il punteggio ottenuto per tutti gli item

        Dim PunteggioRete(3, 3) As Object 'ambiti; criteri
        Dim PunteggioRispDep(3, 3) As Object
        ' Same layout, but the second index is the instrument group from the Strumento code
        ' instead of the criterion.
        Dim PunteggioRete_T(3, 3) As Object 'ambiti; strumenti
        Dim PunteggioRispDep_T(3, 3) As Object

        '--------------------------------------------------

        Dim AmbitoSubitem As Integer
        Dim CriterioSubitem As Integer
        Dim StrumentoSubitem As Integer

        Dim Presente As Boolean

        Dim ck As CheckState
        Dim ck2 As CheckState
        Dim j As Integer

        Dim c As Integer

        Dim m As Integer

        Dim k As Integer

        Dim AmbitoRiga As Integer
        Dim CriterioRiga As Integer

        ' First pass only counts the unchecked items, to size the array.
        For k = 0 To CheckedListBoxStrumenti.Items.Count - 1
            ck = CheckedListBoxStrumenti.GetItemCheckState(k)
            If ck = CheckState.Unchecked Then
                c = c + 1
            End If
        Next

        ' With no unchecked items c is 0, so the array is empty and the exclusion loops do
        ' nothing.
        ReDim StrumentiDaEliminare(c - 1)
        c = 0

        For j = 0 To CheckedListBoxStrumenti.Items.Count - 1

            ck2 = CheckedListBoxStrumenti.GetItemCheckState(j)
            If ck2 = CheckState.Unchecked Then
                ' The item's display text is stored, and it is compared with the Strumento field,
                ' so list texts must equal the instrument codes exactly.
                StrumentiDaEliminare(c) = CheckedListBoxStrumenti.GetItemText(CheckedListBoxStrumenti.Items(j))
                c = c + 1
            End If
        Next

        ' Clears column 1 of rows 1–4 of each block in both grids; columns 2 and 3 are overwritten
        ' below, and header rows are never written.
        For AmbitoRiga = 0 To 3
            For CriterioRiga = 1 To 4
                DataGridCriteri.Rows(AmbitoRiga * 5 + CriterioRiga).Cells(1).Value = 0
                DataGridDichiaratoPercepito.Rows(AmbitoRiga * 5 + CriterioRiga).Cells(1).Value = 0
            Next
        Next

        Presente = True

        Dim h As Integer

        For h = 0 To ElencoCompletoItemBindingSource.Count - 1 'scorre tutti gli item
            ' Each item starts as included, and any match in the unchecked list drops it.
            Presente = True
            For k = 0 To StrumentiDaEliminare.Count - 1
                If ElencoCompletoItemBindingSource(h)("Strumento") = StrumentiDaEliminare(k) Then
                    Presente = False
                End If
            Next

            If Presente = True Then
                ' Upper-cased, so "d" and "D" both map to 0. A value outside D, O and C keeps the
                ' index of the previous item, or 0 for the first.
                Select Case ElencoCompletoItemBindingSource(h)("Ambito").ToString.ToUpper
                    Case "D"
                        AmbitoSubitem = 0
                    Case "O"
                        AmbitoSubitem = 1
                    Case "C"
                        AmbitoSubitem = 2
                End Select

                ' Each pair of criterion codes shares one row; the comparison is lower-cased.
                Select Case ElencoCompletoItemBindingSource(h)("Criterio").ToString.ToLower
                    Case "ef" 'efficacia
                        CriterioSubitem = 0
                    Case "eq"
                        CriterioSubitem = 0
                    Case "ez" 'efficienza
                        CriterioSubitem = 1
                    Case "fz"
                        CriterioSubitem = 1
                    Case "rl" 'rilevanza
                        CriterioSubitem = 2
                    Case "sg"
                        CriterioSubitem = 2
                End Select

                ' Compared case-sensitively, unlike ambito and criterion. The code lists are the
                ' same three groups the second export filters on.
                Select Case ElencoCompletoItemBindingSource(h)("Strumento").ToString
                    Case "AD", "IDS", "IFS", "IDSGA" 'dichiarato
                        StrumentoSubitem = 0
                    Case "FgS", "ISDis", "QAPC1", "QAPC2", "TAPC", "QGDis", "QG" 'beneficiario
                        StrumentoSubitem = 1
                    Case "FgD", "QPSegr", "QDC", "QDSost", "QAE", "QCS" 'operatore
                        StrumentoSubitem = 2
                End Select

                ' Only answered items count, so an unanswered item adds neither its maximum nor a
                ' score, and its maximum does not lower the percentage.
                If Not IsDBNull(ElencoCompletoItemBindingSource(h)("PunteggioRisposteDep")) Then
                    'somma il punteggio di domanda e il punteggio ottenuto per ambito e criterio

                    PunteggioRete(AmbitoSubitem, CriterioSubitem) = PunteggioRete(AmbitoSubitem, CriterioSubitem) + ElencoCompletoItemBindingSource(h)("PunteggioDomanda")
                    PunteggioRispDep(AmbitoSubitem, CriterioSubitem) = PunteggioRispDep(AmbitoSubitem, CriterioSubitem) + ElencoCompletoItemBindingSource(h)("PunteggioRisposteDep")

                    'riga di totale dell'ambito
                    PunteggioRete(AmbitoSubitem, 3) = PunteggioRete(AmbitoSubitem, 3) + ElencoCompletoItemBindingSource(h)("PunteggioDomanda")
                    PunteggioRispDep(AmbitoSubitem, 3) = PunteggioRispDep(AmbitoSubitem, 3) + ElencoCompletoItemBindingSource(h)("PunteggioRisposteDep")


                    'totale ambiti per criterio

                    PunteggioRete(3, CriterioSubitem) = PunteggioRete(3, CriterioSubitem) + ElencoCompletoItemBindingSource(h)("PunteggioDomanda")
                    PunteggioRispDep(3, CriterioSubitem) = PunteggioRispDep(3, CriterioSubitem) + ElencoCompletoItemBindingSource(h)("PunteggioRisposteDep")

                    'riga di totale generale in ambiti
                    PunteggioRete(3, 3) = PunteggioRete(3, 3) + ElencoCompletoItemBindingSource(h)("PunteggioDomanda")
                    PunteggioRispDep(3, 3) = PunteggioRispDep(3, 3) + ElencoCompletoItemBindingSource(h)("PunteggioRisposteDep")

                    'stessi totali per ambito e strumento (dichiarato, beneficiario, operatore)

                    PunteggioRete_T(AmbitoSubitem, StrumentoSubitem) = PunteggioRete_T(AmbitoSubitem, StrumentoSubitem) + ElencoCompletoItemBindingSource(h)("PunteggioDomanda")
                    PunteggioRispDep_T(AmbitoSubitem, StrumentoSubitem) = PunteggioRispDep_T(AmbitoSubitem, StrumentoSubitem) + ElencoCompletoItemBindingSource(h)("PunteggioRisposteDep")

                    PunteggioRete_T(AmbitoSubitem, 3) = PunteggioRete_T(AmbitoSubitem, 3) + ElencoCompletoItemBindingSource(h)("PunteggioDomanda")
                    PunteggioRispDep_T(AmbitoSubitem, 3) = PunteggioRispDep_T(AmbitoSubitem, 3) + ElencoCompletoItemBindingSource(h)("PunteggioRisposteDep")

                    PunteggioRete_T(3, StrumentoSubitem) = PunteggioRete_T(3, StrumentoSubitem) + ElencoCompletoItemBindingSource(h)("PunteggioDomanda")
                    PunteggioRispDep_T(3, StrumentoSubitem) = PunteggioRispDep_T(3, StrumentoSubitem) + ElencoCompletoItemBindingSource(h)("PunteggioRisposteDep")

                    PunteggioRete_T(3, 3) = PunteggioRete_T(3, 3) + ElencoCompletoItemBindingSource(h)("PunteggioDomanda")
                    PunteggioRispDep_T(3, 3) = PunteggioRispDep_T(3, 3) + ElencoCompletoItemBindingSource(h)("PunteggioRisposteDep")

                End If
            End If
        Next

        ' Grid row is ambito*5 + index + 1, so PunteggioRete(1, 2) goes to row 8 and the ambito
        ' total (1, 3) to row 9.
        DataGridCriteri.Rows(1).Cells(1).Value = PunteggioRete(0, 0)
        DataGridCriteri.Rows(2).Cells(1).Value = PunteggioRete(0, 1)
        DataGridCriteri.Rows(3).Cells(1).Value = PunteggioRete(0, 2)
        DataGridCriteri.Rows(4).Cells(1).Value = PunteggioRete(0, 3)

        DataGridCriteri.Rows(6).Cells(1).Value = PunteggioRete(1, 0)
        DataGridCriteri.Rows(7).Cells(1).Value = PunteggioRete(1, 1)
        DataGridCriteri.Rows(8).Cells(1).Value = PunteggioRete(1, 2)
        DataGridCriteri.Rows(9).Cells(1).Value = PunteggioRete(1, 3)

        DataGridCriteri.Rows(11).Cells(1).Value = PunteggioRete(2, 0)
        DataGridCriteri.Rows(12).Cells(1).Value = PunteggioRete(2, 1)
        DataGridCriteri.Rows(13).Cells(1).Value = PunteggioRete(2, 2)
        DataGridCriteri.Rows(14).Cells(1).Value = PunteggioRete(2, 3)

        DataGridCriteri.Rows(16).Cells(1).Value = PunteggioRete(3, 0)
        DataGridCriteri.Rows(17).Cells(1).Value = PunteggioRete(3, 1)
        DataGridCriteri.Rows(18).Cells(1).Value = PunteggioRete(3, 2)
        DataGridCriteri.Rows(19).Cells(1).Value = PunteggioRete(3, 3)


        ' Column 2 gets the achieved sums using the same row mapping as column 1.
        DataGridCriteri.Rows(1).Cells(2).Value = PunteggioRispDep(0, 0)
        DataGridCriteri.Rows(2).Cells(2).Value = PunteggioRispDep(0, 1)
        DataGridCriteri.Rows(3).Cells(2).Value = PunteggioRispDep(0, 2)
        DataGridCriteri.Rows(4).Cells(2).Value = PunteggioRispDep(0, 3)

        DataGridCriteri.Rows(6).Cells(2).Value = PunteggioRispDep(1, 0)
        DataGridCriteri.Rows(7).Cells(2).Value = PunteggioRispDep(1, 1)
        DataGridCriteri.Rows(8).Cells(2).Value = PunteggioRispDep(1, 2)
        DataGridCriteri.Rows(9).Cells(2).Value = PunteggioRispDep(1, 3)

        DataGridCriteri.Rows(11).Cells(2).Value = PunteggioRispDep(2, 0)
        DataGridCriteri.Rows(12).Cells(2).Value = PunteggioRispDep(2, 1)
        DataGridCriteri.Rows(13).Cells(2).Value = PunteggioRispDep(2, 2)
        DataGridCriteri.Rows(14).Cells(2).Value = PunteggioRispDep(2, 3)

        DataGridCriteri.Rows(16).Cells(2).Value = PunteggioRispDep(3, 0)
        DataGridCriteri.Rows(17).Cells(2).Value = PunteggioRispDep(3, 1)
        DataGridCriteri.Rows(18).Cells(2).Value = PunteggioRispDep(3, 2)
        DataGridCriteri.Rows(19).Cells(2).Value = PunteggioRispDep(3, 3)


        ' Column 3 is achieved × 100 / maximum per row; for example 18 achieved out of 24 gives
        ' 75. The charts read these values.
        For m = 0 To 3
            'percentuale
            DataGridCriteri.Rows(m + 1).Cells(3).Value = PunteggioRispDep(0, m) * 100 / PunteggioRete(0, m)
            DataGridCriteri.Rows(m + 6).Cells(3).Value = PunteggioRispDep(1, m) * 100 / PunteggioRete(1, m)
            DataGridCriteri.Rows(m + 11).Cells(3).Value = PunteggioRispDep(2, m) * 100 / PunteggioRete(2, m)
            DataGridCriteri.Rows(m + 16).Cells(3).Value = PunteggioRispDep(3, m) * 100 / PunteggioRete(3, m)
        Next

        '----------------------------------

        'percepito
        DataGridDichiaratoPercepito.Rows(1).Cells(1).Value = PunteggioRete_T(0, 0)
        DataGridDichiaratoPercepito.Rows(2).Cells(1).Value = PunteggioRete_T(0, 1)
        DataGridDichiaratoPercepito.Rows(3).Cells(1).Value = PunteggioRete_T(0, 2)
        DataGridDichiaratoPercepito.Rows(4).Cells(1).Value = PunteggioRete_T(0, 3)

        DataGridDichiaratoPercepito.Rows(6).Cells(1).Value = PunteggioRete_T(1, 0)
        DataGridDichiaratoPercepito.Rows(7).Cells(1).Value = PunteggioRete_T(1, 1)
        DataGridDichiaratoPercepito.Rows(8).Cells(1).Value = PunteggioRete_T(1, 2)
        DataGridDichiaratoPercepito.Rows(9).Cells(1).Value = PunteggioRete_T(1, 3)

        DataGridDichiaratoPercepito.Rows(11).Cells(1).Value = PunteggioRete_T(2, 0)
        DataGridDichiaratoPercepito.Rows(12).Cells(1).Value = PunteggioRete_T(2, 1)
        DataGridDichiaratoPercepito.Rows(13).Cells(1).Value = PunteggioRete_T(2, 2)
        DataGridDichiaratoPercepito.Rows(14).Cells(1).Value = PunteggioRete_T(2, 3)

        DataGridDichiaratoPercepito.Rows(16).Cells(1).Value = PunteggioRete_T(3, 0)
        DataGridDichiaratoPercepito.Rows(17).Cells(1).Value = PunteggioRete_T(3, 1)
        DataGridDichiaratoPercepito.Rows(18).Cells(1).Value = PunteggioRete_T(3, 2)
        DataGridDichiaratoPercepito.Rows(19).Cells(1).Value = PunteggioRete_T(3, 3)


        DataGridDichiaratoPercepito.Rows(1).Cells(2).Value = PunteggioRispDep_T(0, 0)
        DataGridDichiaratoPercepito.Rows(2).Cells(2).Value = PunteggioRispDep_T(0, 1)
        DataGridDichiaratoPercepito.Rows(3).Cells(2).Value = PunteggioRispDep_T(0, 2)
        DataGridDichiaratoPercepito.Rows(4).Cells(2).Value = PunteggioRispDep_T(0, 3)

        DataGridDichiaratoPercepito.Rows(6).Cells(2).Value = PunteggioRispDep_T(1, 0)
        DataGridDichiaratoPercepito.Rows(7).Cells(2).Value = PunteggioRispDep_T(1, 1)
        DataGridDichiaratoPercepito.Rows(8).Cells(2).Value = PunteggioRispDep_T(1, 2)
        DataGridDichiaratoPercepito.Rows(9).Cells(2).Value = PunteggioRispDep_T(1, 3)

        DataGridDichiaratoPercepito.Rows(11).Cells(2).Value = PunteggioRispDep_T(2, 0)
        DataGridDichiaratoPercepito.Rows(12).Cells(2).Value = PunteggioRispDep_T(2, 1)
        DataGridDichiaratoPercepito.Rows(13).Cells(2).Value = PunteggioRispDep_T(2, 2)
        DataGridDichiaratoPercepito.Rows(14).Cells(2).Value = PunteggioRispDep_T(2, 3)

        DataGridDichiaratoPercepito.Rows(16).Cells(2).Value = PunteggioRispDep_T(3, 0)
        DataGridDichiaratoPercepito.Rows(17).Cells(2).Value = PunteggioRispDep_T(3, 1)
        DataGridDichiaratoPercepito.Rows(18).Cells(2).Value = PunteggioRispDep_T(3, 2)
        DataGridDichiaratoPercepito.Rows(19).Cells(2).Value = PunteggioRispDep_T(3, 3)

        ' Same percentage formula for the instrument-group grid, from the _T matrices.
        For m = 0 To 3
            'percentuale
            DataGridDichiaratoPercepito.Rows(m + 1).Cells(3).Value = PunteggioRispDep_T(0, m) * 100 / PunteggioRete_T(0, m)
            DataGridDichiaratoPercepito.Rows(m + 6).Cells(3).Value = PunteggioRispDep_T(1, m) * 100 / PunteggioRete_T(1, m)
            DataGridDichiaratoPercepito.Rows(m + 11).Cells(3).Value = PunteggioRispDep_T(2, m) * 100 / PunteggioRete_T(2, m)
            DataGridDichiaratoPercepito.Rows(m + 16).Cells(3).Value = PunteggioRispDep_T(3, m) * 100 / PunteggioRete_T(3, m)
        Next


        ' Ends the disabled state set in ReimpostaDati.
        Me.Enabled = True
        Me.Cursor = Cursors.Default

        ' The charts read column 3, so they must be drawn after the percentages are written.
        CreaGrafici()
    End Sub

    ''' <summary>
    ''' Also fires when this button becomes unchecked; then only the school grid visibility changes.
    ''' When checked, it clears the school filter so every DatiElaborati row counts.
    ''' </summary>
    Private Sub RadioButtonIstituto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonIstituto.CheckedChanged
        ScuoleDataGridView.Visible = Not RadioButtonIstituto.Checked
        If RadioButtonIstituto.Checked Then
            DatiElaboratiBindingSource.RemoveFilter()
            ReimpostaDati()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the DatiElaborati rows of the selected school plus those with CodiceScuola 0. Any
    ''' exception is swallowed after RemoveFilter, and the recompute still runs.
    ''' </summary>
    Private Sub RadioButtonScuole_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonScuole.CheckedChanged
        If RadioButtonScuole.Checked Then
            Try
                DatiElaboratiBindingSource.RemoveFilter()
                DatiElaboratiBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource(ScuoleBindingSource.Position)("ID") & "OR CodiceScuola = " & 0
            Catch ex As Exception

            End Try
            ReimpostaDati()
        End If
    End Sub

    ''' <summary>
    ''' Selecting another school recomputes only in school mode; in institute mode the selection is
    ''' ignored.
    ''' </summary>
    Private Sub ScuoleBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScuoleBindingSource.PositionChanged
        If RadioButtonScuole.Checked Then
            Try
                DatiElaboratiBindingSource.RemoveFilter()
                DatiElaboratiBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource(ScuoleBindingSource.Position)("ID") & "OR CodiceScuola = " & 0
            Catch ex As Exception

            End Try
            ReimpostaDati()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds both chart panes from scratch on each call, so the series of earlier runs do not
    ''' pile up. The title comes from the first Istituto row or from the selected school.
    ''' </summary>
    Private Sub CreaGrafici()

        ' Eleven colours are defined; the two loops below use only the first four.
        Dim ColoreBarre(10) As Color

        ColoreBarre(0) = Color.Yellow
        ColoreBarre(1) = Color.ForestGreen
        ColoreBarre(2) = Color.Red
        ColoreBarre(3) = Color.SkyBlue
        ColoreBarre(4) = Color.Orchid
        ColoreBarre(5) = Color.Plum
        ColoreBarre(6) = Color.Gold
        ColoreBarre(7) = Color.Chocolate
        ColoreBarre(8) = Color.Goldenrod
        ColoreBarre(9) = Color.GreenYellow
        ColoreBarre(10) = Color.Brown

        Dim TitoloGrafico As String
        TitoloGrafico = ""
        If RadioButtonIstituto.Checked Then
            TitoloGrafico = IstitutoBindingSource(0)("TipologiaIstituto") & vbCrLf & IstitutoBindingSource(0)("NomeIstituto")
        Else
            TitoloGrafico = ScuoleBindingSource(ScuoleBindingSource.Position)("LivelloScolastico") & vbCrLf & ScuoleBindingSource(ScuoleBindingSource.Position)("NomeScuole")
        End If

        ' Replacing the pane discards the previous curves, titles and scale settings.
        ZGC_Criteri.GraphPane = New ZedGraph.GraphPane
        Dim myPane_Criteri As ZedGraph.GraphPane = ZGC_Criteri.GraphPane

        myPane_Criteri.Title.Text = TitoloGrafico
        myPane_Criteri.Title.FontSpec.FontColor = Color.Blue

        ' The Y scale tops out at 100 because the bars are percentages.
        myPane_Criteri.YAxis.Scale.Max = 100
        myPane_Criteri.XAxis.Title.IsVisible = False
        myPane_Criteri.YAxis.Title.IsVisible = False

        Dim i As Integer

        ' Series i reads grid rows offset by i+1; the last series (i = 3) reads the block total
        ' rows 4, 9, 14 and 19.
        For i = 0 To 3
            AggiungiBarre1(ColoreBarre(i), i + 1, RigheRipetute1(i))
        Next

        ' Writes each bar's value above it with no decimals (format f0).
        ZedGraph.BarItem.CreateBarLabels(myPane_Criteri, True, "f0", "Arial", 6, Color.Black, False, False, False)

        My.Application.DoEvents()

        ZGC_Criteri.Visible = True


        '--------------------------------

        ZGC_DichiaratoPercepito.GraphPane = New ZedGraph.GraphPane
        Dim myPane_DichiaratoPercepito As ZedGraph.GraphPane = ZGC_DichiaratoPercepito.GraphPane

        myPane_DichiaratoPercepito.Title.Text = TitoloGrafico
        myPane_DichiaratoPercepito.Title.FontSpec.FontColor = Color.Blue

        myPane_DichiaratoPercepito.YAxis.Scale.Max = 100

        myPane_DichiaratoPercepito.XAxis.Title.IsVisible = False
        myPane_DichiaratoPercepito.YAxis.Title.IsVisible = False

        Dim j As Integer

        For j = 0 To 3
            AggiungiBarre2(ColoreBarre(j), j + 1, RigheRipetute2(j))
        Next

        ZedGraph.BarItem.CreateBarLabels(myPane_DichiaratoPercepito, True, "f0", "Arial", 6, Color.Black, False, False, False)

        ZGC_DichiaratoPercepito.Visible = True

    End Sub

    ''' <summary>
    ''' Adds one bar series to the instrument-group chart. Point x is the block index 0–3 and y is
    ''' column 3 of row block*5 + Partenza; for example, Partenza 2 reads rows 2, 7, 12 and 17. An
    ''' empty cell converts to 0.
    ''' </summary>
    Private Sub AggiungiBarre2(ByVal ColoreBarre As Color, ByVal Partenza As Integer, ByVal LegendaBarra As String)

        Dim myPane As ZedGraph.GraphPane = ZGC_DichiaratoPercepito.GraphPane

        Dim list As New ZedGraph.PointPairList
        Dim _i As Integer
        Dim _x As Double
        Dim _y As Double

        For _i = 0 To 3
            _x = _i
            _y = CDbl(DataGridDichiaratoPercepito.Item(3, _i * 5 + Partenza).Value)
            list.Add(_x, _y)
        Next

        ' Legend and axis settings are applied again on every series; repeating them leaves the
        ' same result.
        myPane.Legend.Position = ZedGraph.LegendPos.Right
        myPane.Legend.FontSpec.Size = 7
        Dim curve As ZedGraph.BarItem = myPane.AddBar(LegendaBarra, list, ColoreBarre)

        myPane.Chart.Fill = New ZedGraph.Fill(System.Drawing.Color.White, System.Drawing.Color.LightGoldenrodYellow, 45.0F)

        myPane.XAxis.Scale.TextLabels = ListaPrimaria
        myPane.XAxis.Scale.FontSpec.IsBold = False
        myPane.XAxis.Scale.FontSpec.Size = 8
        myPane.XAxis.Scale.FontSpec.Angle = 85
        myPane.XAxis.Type = ZedGraph.AxisType.Text

        myPane.YAxis.Scale.FontSpec.IsBold = False
        myPane.YAxis.Scale.FontSpec.Size = 6

        ' AxisChange recomputes the scales after the new data. The chart is then sized to the
        ' client area minus 20 pixels each way.
        ZGC_DichiaratoPercepito.AxisChange()
        ZGC_DichiaratoPercepito.Size = New Size(Me.ClientRectangle.Width - 20, Me.ClientRectangle.Height - 20)
    End Sub


    ''' <summary>
    ''' Same as AggiungiBarre2, for the criteria chart and DataGridCriteri.
    ''' </summary>
    Private Sub AggiungiBarre1(ByVal ColoreBarre As Color, ByVal Partenza As Integer, ByVal LegendaBarra As String)

        Dim myPane As ZedGraph.GraphPane = ZGC_Criteri.GraphPane

        Dim list As New ZedGraph.PointPairList
        Dim _i As Integer
        Dim _x As Double
        Dim _y As Double

        ' One point per block: block 0–2 are the ambiti, block 3 is the all-ambiti block.
        For _i = 0 To 3
            _x = _i
            _y = CDbl(DataGridCriteri.Item(3, _i * 5 + Partenza).Value)
            list.Add(_x, _y)
        Next

        myPane.Legend.Position = ZedGraph.LegendPos.Right
        myPane.Legend.FontSpec.Size = 7

        Dim curve As ZedGraph.BarItem = myPane.AddBar(LegendaBarra, list, ColoreBarre)

        myPane.Chart.Fill = New ZedGraph.Fill(System.Drawing.Color.White, System.Drawing.Color.LightGoldenrodYellow, 45.0F)

        myPane.XAxis.Scale.TextLabels = ListaPrimaria
        myPane.XAxis.Scale.FontSpec.IsBold = False
        myPane.XAxis.Scale.FontSpec.Size = 8
        myPane.XAxis.Scale.FontSpec.Angle = 85
        myPane.XAxis.Type = ZedGraph.AxisType.Text

        myPane.YAxis.Scale.FontSpec.IsBold = False
        myPane.YAxis.Scale.FontSpec.Size = 6

        ZGC_Criteri.AxisChange()
        ZGC_Criteri.Size = New Size(Me.ClientRectangle.Width - 20, Me.ClientRectangle.Height - 20)
    End Sub

    ''' <summary>
    ''' Exports to a spreadsheet the items behind a DataGridCriteri row when column 4 is clicked.
    ''' The block gives the ambito clause and the row inside it gives the criterion clause. For
    ''' example, row 7 gives "Ambito = 'O' and (Criterio = 'ez' or Criterio = 'fz')". Header and
    ''' total rows keep only the ambito, rows 15 and 19 export every item, and rows 16–18 filter by
    ''' criterion alone.
    ''' </summary>
    Private Sub DataGridCriteri_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridCriteri.CellContentClick
        If e.ColumnIndex <> 4 Then Exit Sub

        Dim Filtro As String
        Dim FiltroStrumenti As String
        Filtro = ""
        FiltroStrumenti = ""

        Select Case e.RowIndex
            Case 0, 1, 2, 3, 4
                Filtro = "Ambito = 'D'"
            Case 5, 6, 7, 8, 9
                Filtro = "Ambito = 'O'"
            Case 10, 11, 12, 13, 14
                Filtro = "Ambito = 'C'"
            Case 15, 16, 17, 18, 19
                FiltroStrumenti = ""
        End Select
        Select Case e.RowIndex
            Case 0, 4, 5, 9, 10, 14
                Filtro = Filtro
            Case 1, 6, 11
                Filtro = Filtro & " and (Criterio = 'ef' or Criterio = 'eq')"
            Case 2, 7, 12
                Filtro = Filtro & " and (Criterio = 'ez' or Criterio = 'fz')"
            Case 3, 8, 13
                Filtro = Filtro & " and (Criterio = 'rl' or Criterio = 'sg')"
            Case 15, 19
                Filtro = ""
            Case 16
                Filtro = "Criterio = 'ef' or Criterio = 'eq'"
            Case 17
                Filtro = "Criterio = 'ez' or Criterio = 'fz'"
            Case 18
                Filtro = "Criterio = 'rl' or Criterio = 'sg'"
        End Select
        ' The flag read next decides whether the export goes on; without OpenOffice it stops
        ' before touching the item list.
        ControllaPresenzaOpenOffice()

        If Not OpenOfficeInstallato Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Azione annullata")
            Exit Sub
        End If

        ' Column 3 is widened because it holds the long Variabile Operativa text.
        NuovoFoglioCalcolo()
        ColoreSfondoColorato = "&HFFCC00"

        ImpostaLarghezzaColonna(3, 15000)

        Dim Presente As Boolean = True
        Dim ii As Integer = 0

        ' The header goes in sheet row 0. ii is the next sheet row and advances only for written
        ' items, so excluded instruments leave no gaps.
        ScriviCellaCentro(0, ii, "Num")
        ScriviCellaCentro(1, ii, "Ambito")
        ScriviCellaCentro(2, ii, "Criterio")
        ScriviCellaSinistra(3, ii, "Variabile Operativa")
        ScriviCellaCentro(4, ii, "Strumento")
        ScriviCellaCentro(5, ii, "Punteggio Massimo")
        ScriviCellaCentro(6, ii, "Punteggio")

        ii = ii + 1

        ' This filters the same binding source the totals iterate, which is why it is removed
        ' again at the end.
        ElencoCompletoItemBindingSource.RemoveFilter()
        ElencoCompletoItemBindingSource.Filter = Filtro

        Dim i As Integer
        Dim j As Integer
        For i = 0 To ElencoCompletoItemBindingSource.Count - 1
            Presente = True

            ' Uses the unchecked list from the last recompute, so checkbox changes affect the
            ' export only after ReimpostaDati has run again.
            For j = 0 To StrumentiDaEliminare.Count - 1
                If ElencoCompletoItemBindingSource(i)("Strumento") = StrumentiDaEliminare(j) Then
                    Presente = False
                End If
            Next

            If Presente = True Then
                Dim NumRiga As String

                ' The row number is NumProg, with " - " and OrdineSubitem appended when present,
                ' for example "12 - 3".
                NumRiga = ElencoCompletoItemBindingSource(i)("NumProg")
                If Not IsDBNull(ElencoCompletoItemBindingSource(i)("OrdineSubitem")) Then
                    NumRiga = NumRiga & " - " & ElencoCompletoItemBindingSource(i)("OrdineSubitem")
                End If

                ' Each cell is written in its own Try, so a failing field leaves that cell empty
                ' and the rest of the row is still written.
                Try
                    ScriviCellaCentro(0, ii, NumRiga)

                Catch ex As Exception

                End Try

                Try
                    ScriviCellaCentro(1, ii, ElencoCompletoItemBindingSource(i)("Ambito") & "")
                Catch ex As Exception

                End Try
                Try
                    ScriviCellaCentro(2, ii, ElencoCompletoItemBindingSource(i)("Criterio"))
                Catch ex As Exception

                End Try
                Try
                    ScriviCellaSinistra(3, ii, ElencoCompletoItemBindingSource(i)("VariabileOperativa") & "")
                Catch ex As Exception

                End Try
                Try
                    ScriviCellaCentro(4, ii, ElencoCompletoItemBindingSource(i)("Strumento") & "")
                Catch ex As Exception

                End Try
                Try
                    ' Appending "" turns a DBNull score into an empty string before it is written.
                    ScriviCellaNumero(5, ii, ElencoCompletoItemBindingSource(i)("PunteggioDomanda") & "")
                Catch ex As Exception

                End Try
                Try
                    ScriviCellaNumero(6, ii, ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep") & "")
                Catch ex As Exception

                End Try

                ii = ii + 1
            End If
        Next
        ElencoCompletoItemBindingSource.RemoveFilter() ' Puts back the form's own list: the totals iterate it too
    End Sub

    ''' <summary>
    ''' Same export as DataGridCriteri_CellContentClick, but the sub-row filter is by instrument
    ''' group, with the same code lists the totals use. For example, row 12 gives Ambito C with the
    ''' second group's codes, and rows 16–18 filter by group alone.
    ''' </summary>
    Private Sub DataGridDichiaratoPercepito_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridDichiaratoPercepito.CellContentClick
        If e.ColumnIndex <> 4 Then Exit Sub

        Dim Filtro As String
        Dim FiltroStrumenti As String
        Filtro = ""
        FiltroStrumenti = ""


        Select Case e.RowIndex
            Case 0, 1, 2, 3, 4
                Filtro = "Ambito = 'D'"
            Case 5, 6, 7, 8, 9
                Filtro = "Ambito = 'O'"
            Case 10, 11, 12, 13, 14
                Filtro = "Ambito = 'C'"
            Case 15, 16, 17, 18, 19
                FiltroStrumenti = ""
        End Select
        Select Case e.RowIndex
            Case 0, 4, 5, 9, 10, 14
                Filtro = Filtro
            Case 1, 6, 11
                Filtro = Filtro & " and (Strumento = 'AD' or Strumento = 'IDS' or Strumento = 'IFS' or Strumento = 'IDSGA')"
            Case 2, 7, 12
                Filtro = Filtro & " and (Strumento = 'FgS' or Strumento = 'QAPC1' or Strumento = 'QAPC2' or Strumento = 'TAPC' or Strumento = 'ISDis' or Strumento = 'QGDis' or Strumento = 'QG')"
            Case 3, 8, 13
                Filtro = Filtro & " and (Strumento = 'FgD' or Strumento = 'QPSegr' or Strumento = 'QAE' or Strumento = 'QCS' or Strumento = 'QDC' or Strumento = 'QDSost')"
            Case 15, 19
                Filtro = ""
            Case 16
                Filtro = "Strumento = 'AD' or Strumento = 'IDS' or Strumento = 'IFS' or Strumento = 'IDSGA'"
            Case 17
                Filtro = "Strumento = 'FgS' or Strumento = 'QAPC1' or Strumento = 'QAPC2' or Strumento = 'TAPC' or Strumento = 'ISDis' or Strumento = 'QGDis' or Strumento = 'QG'"
            Case 18
                Filtro = "Strumento = 'FgD' or Strumento = 'QPSegr' or Strumento = 'QAE' or Strumento = 'QCS' or Strumento = 'QDC' or Strumento = 'QDSost'"
        End Select

        ControllaPresenzaOpenOffice()

        If Not OpenOfficeInstallato Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Azione annullata")
            Exit Sub
        End If

        NuovoFoglioCalcolo()
        ColoreSfondoColorato = "&HFFCC00"

        ImpostaLarghezzaColonna(3, 15000)

        Dim Presente As Boolean = True
        Dim ii As Integer = 0

        ScriviCellaCentro(0, ii, "Num")
        ScriviCellaCentro(1, ii, "Ambito")
        ScriviCellaCentro(2, ii, "Criterio")
        ScriviCellaSinistra(3, ii, "Variabile Operativa")
        ScriviCellaCentro(4, ii, "Strumento")
        ScriviCellaCentro(5, ii, "Punteggio Massimo")
        ScriviCellaCentro(6, ii, "Punteggio")

        ii = ii + 1

        ElencoCompletoItemBindingSource.RemoveFilter()
        ElencoCompletoItemBindingSource.Filter = Filtro

        Dim i As Integer
        Dim j As Integer
        For i = 0 To ElencoCompletoItemBindingSource.Count - 1
            Presente = True
            For j = 0 To StrumentiDaEliminare.Count - 1
                If ElencoCompletoItemBindingSource(i)("Strumento") = StrumentiDaEliminare(j) Then
                    Presente = False
                End If
            Next

            If Presente = True Then

                Dim NumRiga As String

                NumRiga = ElencoCompletoItemBindingSource(i)("NumProg")
                If Not IsDBNull(ElencoCompletoItemBindingSource(i)("OrdineSubitem")) Then
                    NumRiga = NumRiga & " - " & ElencoCompletoItemBindingSource(i)("OrdineSubitem")
                End If

                ' Unlike the other export, these writes are not wrapped in Try.
                ScriviCellaCentro(0, ii, NumRiga)
                ScriviCellaCentro(1, ii, ElencoCompletoItemBindingSource(i)("Ambito") & "")
                ScriviCellaCentro(2, ii, ElencoCompletoItemBindingSource(i)("Criterio"))
                ScriviCellaSinistra(3, ii, ElencoCompletoItemBindingSource(i)("VariabileOperativa") & "")
                ScriviCellaCentro(4, ii, ElencoCompletoItemBindingSource(i)("Strumento") & "")
                ScriviCellaNumero(5, ii, ElencoCompletoItemBindingSource(i)("PunteggioDomanda") & "")
                ' An item with no average gets no score cell, matching the DBNull set by
                ' ImpostaColonneTmp.
                If Not IsDBNull(ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep")) Then
                    ScriviCellaNumero(6, ii, ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep") & "")
                End If

                ii = ii + 1


            End If
        Next
        ElencoCompletoItemBindingSource.RemoveFilter() ' Puts back the form's own list: the totals iterate it too


    End Sub

    ''' <summary>
    ''' Prints the grid of the visible tab, titled with the institute or the selected school. The
    ''' tab names must match the designer names, or nothing is printed.
    ''' </summary>
    Private Sub DatiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatiToolStripMenuItem.Click
        Dim TitoloStampa As String

        TitoloStampa = ""

        If RadioButtonIstituto.Checked Then
            TitoloStampa = IstitutoBindingSource(0)("TipologiaIstituto") & " " & IstitutoBindingSource(0)("NomeIstituto")
        Else
            TitoloStampa = ScuoleBindingSource(ScuoleBindingSource.Position)("LivelloScolastico") & " " & ScuoleBindingSource(ScuoleBindingSource.Position)("NomeScuole")
        End If

        ' Any other tab falls through and prints nothing.
        Select Case TabControl1.SelectedTab.Name
            Case "TabPageAmbiti"
                StampaGriglia(DataGridCriteri, TitoloStampa)
            Case "TabPageDichiaratoPercepito"
                StampaGriglia(DataGridDichiaratoPercepito, TitoloStampa)
        End Select

    End Sub

    ''' <summary>
    ''' Saves the chart of the visible tab as an image; other tabs do nothing.
    ''' </summary>
    Private Sub GraficoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraficoToolStripMenuItem.Click
        Select Case TabControl1.SelectedTab.Name
            Case "TabPageAmbiti"
                ZGC_Criteri.SaveAsBitmap()
            Case "TabPageDichiaratoPercepito"
                ZGC_DichiaratoPercepito.SaveAsBitmap()
        End Select
    End Sub

    ''' <summary>
    ''' Applies changes made in the instrument checklist, which the form does not pick up on its
    ''' own.
    ''' </summary>
    Private Sub ButtonReimposta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReimposta.Click
        ReimpostaDati()
    End Sub
End Class
