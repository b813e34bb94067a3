''' <summary>
''' Builds a report that totals the scores of questionnaire items into two 20-row grids and two bar
''' charts, for the whole institute or for one school. Load fills the dataset tables. Shown checks
''' every instrument, lays out the grid rows and calls ReimpostaDati, which first averages each
''' item's answered scores (ImpostaColonneTmp) and then sums maxima and averages per criterion group
''' (ImpostaPunteggiTotali). That second step sums against scope area in one grid and instrument
''' group in the other, and ends by redrawing the charts. The radio buttons, the school grid
''' position and the reset button re-run the same chain after changing the filter on the processed
''' data or the instrument checks. Clicking column 4 of a grid row lists the items behind that row
''' in a new spreadsheet, reusing the exclusions and averages left by the last recomputation, and
''' menu items print a grid or save a chart.
''' </summary>
Public Class FormReportCriteri


    ''' <summary>
    ''' Closing goes through FormClosing, so this menu item also brings the start form back.
    ''' </summary>
    Private Sub ChiudiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ChiudiToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every way of closing this form, the Chiudi menu item included, ends by showing FormAvvio
    ''' again.
    ''' </summary>
    Private Sub FormReport_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call FormAvvio.Show()
    End Sub

    ''' <summary>
    ''' Only loads data and labels: the grids have no rows yet, so a radio or position event that
    ''' fires before Shown stops at the row check in ReimpostaDati. The wait cursor set here is put
    ''' back at the end of ImpostaPunteggiTotali during the first recomputation from Shown.
    ''' </summary>
    Private Sub FormReport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.DatiElaboratiBindingSource.DataMember = "ElencoCompletoItem_DatiElaborati" ' Mono drops a relation DataMember set during InitializeComponent
        Me.ZGC_Ambiti.Parent = Nothing : Me.ZGC_Ambiti.Parent = Me.Panel2 ' Mono leaves the window of a chart hidden by the designer off the form: re-parenting shows it
        Me.Cursor = Cursors.WaitCursor

        ' DatiElaborati holds the answer rows that ImpostaColonneTmp reads for each item; Istituto
        ' and Scuole give the titles used by the charts and the print command.
        DatiElaboratiTableAdapter.Fill(Me.ReportDataSet.DatiElaborati)
        ElencoCompletoItemTableAdapter.Fill(Me.ReportDataSet.ElencoCompletoItem)
        IstitutoTableAdapter.Fill(Me.ReportDataSet.Istituto)

        Call StrumentiTableAdapter.Fill(Me.ReportDataSet.Strumenti)

        Call ScuoleTableAdapter.Fill(Me.ReportDataSet.Scuole)

        ' The label arrays must be filled before Shown builds the grid rows, because the row
        ' labels are copied from them.
        Call CaricaListe()

    End Sub
    ''' <summary>
    ''' Labels of the four row blocks: three criterion groups, then Totale. The index matches the
    ''' first index of the score tables, and the array also labels the X axis of both charts.
    ''' </summary>
    Private ListaPrimaria(3) As String
    ''' <summary>
    ''' Labels of the three sub rows in each DataGridAmbiti block and legend entries of its chart;
    ''' index 0, 1, 2 matches Ambito D, O, C, and index 3 is the total.
    ''' </summary>
    Private RigheRipetute1(3) As String
    ''' <summary>
    ''' Labels of the three sub rows in each DataGridDichiaratoPercepito block and legend entries of
    ''' its chart; index 0, 1, 2 matches the instrument groups of ImpostaPunteggiTotali, and index 3
    ''' is the total.
    ''' </summary>
    Private RigheRipetute2(3) As String
    ''' <summary>
    ''' Fills the three label arrays; vbCrLf puts a line break inside a label, so it shows on two
    ''' lines where the control renders it.
    ''' </summary>
    Private Sub CaricaListe()

        ListaPrimaria(0) = "Efficacia" & vbCrLf & "equità"
        ListaPrimaria(1) = "Efficienza" & vbCrLf & "funzionalità"
        ListaPrimaria(2) = "Rilevanza" & vbCrLf & "significatività"
        ListaPrimaria(3) = "Totale"

        RigheRipetute1(0) = "Ambito" & vbCrLf & "didattico - educativo"
        RigheRipetute1(1) = "Ambito" & vbCrLf & "organizzativo"
        RigheRipetute1(2) = "Ambito" & vbCrLf & "culturale - professionale"
        RigheRipetute1(3) = "Totale"

        RigheRipetute2(0) = "Dichiarato"
        RigheRipetute2(1) = "Percezione utenti"
        RigheRipetute2(2) = "Percezione operatori"
        ' Index 3 of each array is the legend of the fourth bar series, the one built from the
        ' block total rows.
        RigheRipetute2(3) = "Totale"

    End Sub

    ''' <summary>
    ''' Runs once the form is first displayed. It checks every instrument so the first totals
    ''' include all of them, then builds the rows and computes.
    ''' </summary>
    Private Sub FormReport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Dim Ind As Integer
        Dim Stato As System.Windows.Forms.CheckState
        'Seleziono tutti i criteri
        For Ind = 0 To Me.CheckedListBoxStrumenti.Items.Count - 1
            Stato = Me.CheckedListBoxStrumenti.GetItemCheckState(Ind)
            Stato = System.Windows.Forms.CheckState.Checked
            Me.CheckedListBoxStrumenti.SetItemCheckState(Ind, Stato)
        Next

        ' Rows must exist before ReimpostaDati, which quits on an empty grid and writes to fixed
        ' row indexes.
        Call InserisciDefinizioniGriglie()

        Call ReimpostaDati()

    End Sub
    ''' <summary>
    ''' Recomputes everything from the current DatiElaborati filter and the instrument checks. The
    ''' form is disabled and the wait cursor shown here, and only the end of ImpostaPunteggiTotali
    ''' restores them, so the two steps must stay in this order and the second must always be
    ''' reached.
    ''' </summary>
    Private Sub ReimpostaDati()
        ' The grid stays empty until Shown calls InserisciDefinizioniGriglie, so recomputations
        ' asked for earlier are ignored.
        If Me.DataGridAmbiti.Rows.Count < 1 Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Me.Enabled = False


        ' Produces the PunteggioRisposteDep average of each item, which ImpostaPunteggiTotali then
        ' sums; it has to run first.
        Call ImpostaColonneTmp()

        Call ImpostaPunteggiTotali()

    End Sub

    ''' <summary>
    ''' Adds the 20 fixed rows to both grids as four blocks of five: a gold header row at cont*5,
    ''' rows +1 to +3 for the three sub groups and row +4 for the block total. For example, block 1
    ''' uses rows 5 to 9, and row 7 is its second sub row. Calling it a second time would append
    ''' another 20 rows after these.
    ''' </summary>
    Private Sub InserisciDefinizioniGriglie()
        Dim ind As Integer
        Dim ListaTotali(3) As String

        ListaTotali(0) = "Totale efficacia - equità"
        ListaTotali(1) = "Totale efficienza - funzionalità"
        ListaTotali(2) = "Totale rilevanza - significatività"
        ListaTotali(3) = "Totale generale"

        ' Both grids get the same layout, which the fixed row indexes in ImpostaPunteggiTotali,
        ' AggiungiBarre1, AggiungiBarre2 and the click handlers rely on.
        For ind = 0 To 19
            Me.DataGridAmbiti.Rows.Add()
            Me.DataGridDichiaratoPercepito.Rows.Add()
        Next

        For cont = 0 To 3
            Me.DataGridAmbiti.Rows(cont * 5).Cells(0).Value = ListaPrimaria(cont)
            Me.DataGridAmbiti.Rows(cont * 5).DefaultCellStyle = New DataGridViewCellStyle(Me.DataGridAmbiti.Rows(cont * 5).DefaultCellStyle) ' Mono shares one style among the rows that Rows.Add() makes: the header row takes a copy of its own
            Me.DataGridAmbiti.Rows(cont * 5).DefaultCellStyle.BackColor = Color.Gold

            ' The total row of each block takes the longer ListaTotali text, not the ListaPrimaria
            ' label.
            Me.DataGridAmbiti.Rows(cont * 5 + 4).Cells(0).Value = ListaTotali(cont)

            For contr = 0 To 2
                ' Sub row labels differ between the grids: scope areas here, instrument groups in
                ' the second grid.
                Me.DataGridAmbiti.Rows(cont * 5 + 1 + contr).Cells(0).Value = RigheRipetute1(contr)
            Next

            Me.DataGridDichiaratoPercepito.Rows(cont * 5).Cells(0).Value = ListaPrimaria(cont)
            Me.DataGridDichiaratoPercepito.Rows(cont * 5).DefaultCellStyle = New DataGridViewCellStyle(Me.DataGridDichiaratoPercepito.Rows(cont * 5).DefaultCellStyle) ' Mono shares one style among the rows that Rows.Add() makes: the header row takes a copy of its own
            Me.DataGridDichiaratoPercepito.Rows(cont * 5).DefaultCellStyle.BackColor = Color.Gold

            Me.DataGridDichiaratoPercepito.Rows(cont * 5 + 4).Cells(0).Value = ListaTotali(cont)

            For contr = 0 To 2
                Me.DataGridDichiaratoPercepito.Rows(cont * 5 + 1 + contr).Cells(0).Value = RigheRipetute2(contr)
            Next


        Next

    End Sub

    ''' <summary>
    ''' For each item, adds up PunteggioRaggiunto and NumeroRisposte over its processed-data rows
    ''' that have at least one answer, then stores the score per answer in PunteggioRisposteDep.
    ''' Which rows are seen depends on the current filter of DatiElaboratiBindingSource, so choosing
    ''' the institute or a school changes these averages.
    ''' </summary>
    Private Sub ImpostaColonneTmp()
        'Questa procedura inserisce delle colonne temporanee in cui inserirò
        'punteggi delle varie righe non solo per come vengono compilati dagli utenti
        'ma per come io posso domani considerarli
        Dim IndElencoItem As Integer
        Dim IndDatiElaborati As Integer
        ' With no items there is nothing to average; ImpostaPunteggiTotali still runs afterwards.
        If Me.ElencoCompletoItemBindingSource.Count < 1 Then Exit Sub
        For IndElencoItem = 0 To Me.ElencoCompletoItemBindingSource.Count - 1
            ' Moving Position selects this parent row, so the inner loop over
            ' DatiElaboratiBindingSource, bound through the relation set in Load, reads this
            ' item's rows.
            Me.ElencoCompletoItemBindingSource.Position = IndElencoItem
            ' The three working columns are reset so a recomputation never adds onto the values
            ' from the previous run.
            Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioTotaleRaggiuntoDep") = 0
            Me.ElencoCompletoItemBindingSource(IndElencoItem)("NumeroRisposteDep") = 0
            Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioRisposteDep") = 0

            'Questa scansione si può cambiare ovunque
            'viene messo un nuovo punteggio in Dati Elaborati
            For IndDatiElaborati = 0 To Me.DatiElaboratiBindingSource.Count - 1
                ' A DBNull answer count is written back as 0 in the data, so the > 0 test that
                ' follows can compare it.
                If IsDBNull(Me.DatiElaboratiBindingSource(IndDatiElaborati)("NumeroRisposte")) Then Me.DatiElaboratiBindingSource(IndDatiElaborati)("NumeroRisposte") = 0
                ' Rows with no answers add neither count nor score. Example: child rows with
                ' NumeroRisposte 3 and PunteggioRaggiunto 12, plus one with NumeroRisposte 0, give
                ' NumeroRisposteDep 3 and PunteggioTotaleRaggiuntoDep 12.
                If Me.DatiElaboratiBindingSource(IndDatiElaborati)("NumeroRisposte") > 0 Then
                    If IsDBNull(Me.DatiElaboratiBindingSource(IndDatiElaborati)("MediaRisposte")) Then Me.DatiElaboratiBindingSource(IndDatiElaborati)("MediaRisposte") = 0
                    Me.ElencoCompletoItemBindingSource(IndElencoItem)("NumeroRisposteDep") = Me.ElencoCompletoItemBindingSource(IndElencoItem)("NumeroRisposteDep") + Me.DatiElaboratiBindingSource(IndDatiElaborati)("NumeroRisposte")
                    Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioTotaleRaggiuntoDep") = Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioTotaleRaggiuntoDep") + Me.DatiElaboratiBindingSource(IndDatiElaborati)("PunteggioRaggiunto")

                End If
            Next
            ' Processes pending window messages between items while the form is disabled.
            My.Application.DoEvents()
        Next

        ' Second pass: score per answer. Continuing the example, 12 / 3 gives 4. Items with no
        ' counted answer get DBNull, which ImpostaPunteggiTotali leaves out of every total.
        For IndElencoItem = 0 To Me.ElencoCompletoItemBindingSource.Count - 1
            If Me.ElencoCompletoItemBindingSource(IndElencoItem)("NumeroRisposteDep") = 0 Then
                Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioRisposteDep") = System.DBNull.Value
            Else
                Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioRisposteDep") = Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioTotaleRaggiuntoDep") / Me.ElencoCompletoItemBindingSource(IndElencoItem)("NumeroRisposteDep")
            End If
        Next
    End Sub
    ''' <summary>
    ''' Display texts of the instruments left unchecked at the last recomputation, compared with the
    ''' Strumento column, so the list texts must equal those codes. The export handlers reuse it, so
    ''' they follow the checks as of the last recomputation, not the current ones.
    ''' </summary>
    Private StrumentiDaEliminare() As String
    ''' <summary>
    ''' Sums the maximum score PunteggioDomanda and the average PunteggioRisposteDep over items of
    ''' checked instruments that have an average. Each total goes into 4x4 tables: the first index
    ''' is the criterion group (0 to 2, with 3 for all), the second is the scope area or the
    ''' instrument group (0 to 2, with 3 for all). Each table cell goes to grid row first*5 + second
    ''' + 1, with the maximum in column 1, the achieved sum in column 2 and the percentage in column
    ''' 3.
    ''' </summary>
    Private Sub ImpostaPunteggiTotali()
        Dim IndElencoItem As Integer
        Dim IndStrumento As Integer
        Dim PunteggiMaxSommati(,) As Object
        Dim PunteggiMaxSommatiDep(,) As Object
        Dim PunteggiSommati(,) As Object
        Dim PunteggiSommatiDep(,) As Object
        Dim Presente As Boolean
        Dim GruppoStrumento As Integer
        Dim GruppoCriterio As Integer
        Dim Contatore As Integer
        Dim NumeroStrumentiDaEliminare As Integer = 0
        Dim Stato As CheckState
        Dim ind As Integer
        Dim IndRiga As Integer
        Dim IndColonna As Integer


        ' Two passes over the list: the first counts the unchecked items to size the array, the
        ' second fills it.
        For ind = 0 To Me.CheckedListBoxStrumenti.Items.Count - 1
            Stato = Me.CheckedListBoxStrumenti.GetItemCheckState(ind)
            If Stato = CheckState.Unchecked Then
                NumeroStrumentiDaEliminare = NumeroStrumentiDaEliminare + 1
            End If
        Next

        ' With nothing unchecked this makes a zero-length array, so the exclusion loops below run
        ' no iterations.
        ReDim StrumentiDaEliminare(NumeroStrumentiDaEliminare - 1)
        NumeroStrumentiDaEliminare = 0
        For ind = 0 To Me.CheckedListBoxStrumenti.Items.Count - 1
            Stato = Me.CheckedListBoxStrumenti.GetItemCheckState(ind)
            If Stato = CheckState.Unchecked Then
                StrumentiDaEliminare(NumeroStrumentiDaEliminare) = Me.CheckedListBoxStrumenti.GetItemText(Me.CheckedListBoxStrumenti.Items(ind))
                NumeroStrumentiDaEliminare = NumeroStrumentiDaEliminare + 1
            End If
        Next

        ' Zeroes column 1 of rows +1 to +4 of every block, the sub rows and the total, before the
        ' new values are written.
        For IndRiga = 0 To 3
            For IndColonna = 1 To 4
                Me.DataGridAmbiti.Rows(IndRiga * 5 + IndColonna).Cells(1).Value = 0
                Me.DataGridDichiaratoPercepito.Rows(IndRiga * 5 + IndColonna).Cells(1).Value = 0
            Next
        Next

        Presente = True
        ' ReDim gives fresh arrays of Nothing on every run; adding a number to Nothing through
        ' late binding treats Nothing as 0, so each sum starts at the first value added.
        ReDim PunteggiMaxSommati(3, 3)
        ReDim PunteggiMaxSommatiDep(3, 3)
        ReDim PunteggiSommati(3, 3)
        ReDim PunteggiSommatiDep(3, 3)
        For IndElencoItem = 0 To Me.ElencoCompletoItemBindingSource.Count - 1
            Presente = True
            ' Presente stays True only when the item's Strumento is not among the
            ' unchecked instruments, and only then does the item count.
            For IndStrumento = 0 To StrumentiDaEliminare.Count - 1
                If Me.ElencoCompletoItemBindingSource(IndElencoItem)("Strumento") = StrumentiDaEliminare(IndStrumento) Then Presente = False
            Next

            If Presente Then
                ' Ambito D, O, C give indexes 0, 1, 2, ignoring case. A value matching no case
                ' leaves Contatore as it was set for an earlier item.
                Select Case Me.ElencoCompletoItemBindingSource(IndElencoItem)("Ambito").ToString.ToUpper
                    Case "D"
                        Contatore = 0
                    Case "O"
                        Contatore = 1
                    Case "C"
                        Contatore = 2
                End Select

                ' Criterion pairs ef/eq, ez/fz and rl/sg give groups 0, 1, 2, the same pairs the
                ' export filters use for each block.
                Select Case Me.ElencoCompletoItemBindingSource(IndElencoItem)("Criterio").ToString.ToLower
                    Case "ef"
                        GruppoCriterio = 0
                    Case "rl"
                        GruppoCriterio = 2
                    Case "ez"
                        GruppoCriterio = 1
                    Case "fz"
                        GruppoCriterio = 1
                    Case "sg"
                        GruppoCriterio = 2
                    Case "eq"
                        GruppoCriterio = 0
                End Select

                ' Instrument codes are split into three groups, compared case-sensitively. These
                ' lists must stay equal to the Strumento filters in
                ' DataGridDichiaratoPercepito_CellContentClick, or the exported rows will not
                ' match the totals.
                Select Case Me.ElencoCompletoItemBindingSource(IndElencoItem)("Strumento").ToString
                    Case "AD", "IDS", "IFS", "IDSGA"
                        GruppoStrumento = 0
                    Case "FgS", "ISDis", "QAPC1", "QAPC2", "TAPC", "QGDis", "QG"
                        GruppoStrumento = 1
                    Case "FgD", "QPSegr", "QDC", "QDSost", "QAE", "QCS"
                        GruppoStrumento = 2
                End Select

                ' An item whose average is DBNull (no answers) adds nothing, not even its maximum,
                ' so the percentages compare achieved scores with the maxima of answered items
                ' only.
                If Not IsDBNull(Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioRisposteDep")) Then
                    ' Each item feeds four cells: its own (criterion, area), the criterion total
                    ' (criterion, 3), the area total (3, area) and the grand total (3, 3).
                    ' Example: criterion fz with area O adds to (1,1), (1,3), (3,1) and (3,3),
                    ' shown in DataGridAmbiti rows 7, 9, 17 and 19.
                    PunteggiMaxSommati(GruppoCriterio, Contatore) = PunteggiMaxSommati(GruppoCriterio, Contatore) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioDomanda")
                    PunteggiMaxSommatiDep(GruppoCriterio, Contatore) = PunteggiMaxSommatiDep(GruppoCriterio, Contatore) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioRisposteDep")
                    PunteggiMaxSommati(GruppoCriterio, 3) = PunteggiMaxSommati(GruppoCriterio, 3) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioDomanda")
                    PunteggiMaxSommatiDep(GruppoCriterio, 3) = PunteggiMaxSommatiDep(GruppoCriterio, 3) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioRisposteDep")
                    PunteggiMaxSommati(3, Contatore) = PunteggiMaxSommati(3, Contatore) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioDomanda")
                    PunteggiMaxSommatiDep(3, Contatore) = PunteggiMaxSommatiDep(3, Contatore) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioRisposteDep")
                    PunteggiMaxSommati(3, 3) = PunteggiMaxSommati(3, 3) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioDomanda")
                    PunteggiMaxSommatiDep(3, 3) = PunteggiMaxSommatiDep(3, 3) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioRisposteDep")

                    'Faccio la stessa cosa ma per dimensione
                    PunteggiSommati(GruppoCriterio, GruppoStrumento) = PunteggiSommati(GruppoCriterio, GruppoStrumento) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioDomanda")
                    ' Same four-cell pattern with the instrument group as the second index; for
                    ' example, criterion group 0 with instrument group 2 adds to (0,2), (0,3),
                    ' (3,2) and (3,3).
                    PunteggiSommatiDep(GruppoCriterio, GruppoStrumento) = PunteggiSommatiDep(GruppoCriterio, GruppoStrumento) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioRisposteDep")
                    PunteggiSommati(GruppoCriterio, 3) = PunteggiSommati(GruppoCriterio, 3) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioDomanda")
                    PunteggiSommatiDep(GruppoCriterio, 3) = PunteggiSommatiDep(GruppoCriterio, 3) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioRisposteDep")
                    PunteggiSommati(3, GruppoStrumento) = PunteggiSommati(3, GruppoStrumento) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioDomanda")
                    PunteggiSommatiDep(3, GruppoStrumento) = PunteggiSommatiDep(3, GruppoStrumento) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioRisposteDep")
                    PunteggiSommati(3, 3) = PunteggiSommati(3, 3) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioDomanda")
                    PunteggiSommatiDep(3, 3) = PunteggiSommatiDep(3, 3) + Me.ElencoCompletoItemBindingSource(IndElencoItem)("PunteggioRisposteDep")
                End If
            End If
        Next


        ' Row = first index * 5 + second index + 1, so the header rows 0, 5, 10 and 15 get no
        ' values.
        Me.DataGridAmbiti.Rows(1).Cells(1).Value = PunteggiMaxSommati(0, 0)
        Me.DataGridAmbiti.Rows(2).Cells(1).Value = PunteggiMaxSommati(0, 1)
        Me.DataGridAmbiti.Rows(3).Cells(1).Value = PunteggiMaxSommati(0, 2)
        Me.DataGridAmbiti.Rows(4).Cells(1).Value = PunteggiMaxSommati(0, 3)

        Me.DataGridAmbiti.Rows(6).Cells(1).Value = PunteggiMaxSommati(1, 0)
        Me.DataGridAmbiti.Rows(7).Cells(1).Value = PunteggiMaxSommati(1, 1)
        Me.DataGridAmbiti.Rows(8).Cells(1).Value = PunteggiMaxSommati(1, 2)
        Me.DataGridAmbiti.Rows(9).Cells(1).Value = PunteggiMaxSommati(1, 3)

        Me.DataGridAmbiti.Rows(11).Cells(1).Value = PunteggiMaxSommati(2, 0)
        Me.DataGridAmbiti.Rows(12).Cells(1).Value = PunteggiMaxSommati(2, 1)
        Me.DataGridAmbiti.Rows(13).Cells(1).Value = PunteggiMaxSommati(2, 2)
        Me.DataGridAmbiti.Rows(14).Cells(1).Value = PunteggiMaxSommati(2, 3)

        Me.DataGridAmbiti.Rows(16).Cells(1).Value = PunteggiMaxSommati(3, 0)
        Me.DataGridAmbiti.Rows(17).Cells(1).Value = PunteggiMaxSommati(3, 1)
        Me.DataGridAmbiti.Rows(18).Cells(1).Value = PunteggiMaxSommati(3, 2)
        Me.DataGridAmbiti.Rows(19).Cells(1).Value = PunteggiMaxSommati(3, 3)


        ' Column 2 holds the sum of the per-answer averages, laid out the same way as the maxima.
        Me.DataGridAmbiti.Rows(1).Cells(2).Value = PunteggiMaxSommatiDep(0, 0)
        Me.DataGridAmbiti.Rows(2).Cells(2).Value = PunteggiMaxSommatiDep(0, 1)
        Me.DataGridAmbiti.Rows(3).Cells(2).Value = PunteggiMaxSommatiDep(0, 2)
        Me.DataGridAmbiti.Rows(4).Cells(2).Value = PunteggiMaxSommatiDep(0, 3)

        Me.DataGridAmbiti.Rows(6).Cells(2).Value = PunteggiMaxSommatiDep(1, 0)   '6
        Me.DataGridAmbiti.Rows(7).Cells(2).Value = PunteggiMaxSommatiDep(1, 1)   '7
        Me.DataGridAmbiti.Rows(8).Cells(2).Value = PunteggiMaxSommatiDep(1, 2)   '8
        Me.DataGridAmbiti.Rows(9).Cells(2).Value = PunteggiMaxSommatiDep(1, 3)   '9

        Me.DataGridAmbiti.Rows(11).Cells(2).Value = PunteggiMaxSommatiDep(2, 0)   '11
        Me.DataGridAmbiti.Rows(12).Cells(2).Value = PunteggiMaxSommatiDep(2, 1)   '12
        Me.DataGridAmbiti.Rows(13).Cells(2).Value = PunteggiMaxSommatiDep(2, 2)   '13
        Me.DataGridAmbiti.Rows(14).Cells(2).Value = PunteggiMaxSommatiDep(2, 3)   '14

        Me.DataGridAmbiti.Rows(16).Cells(2).Value = PunteggiMaxSommatiDep(3, 0)   '16
        Me.DataGridAmbiti.Rows(17).Cells(2).Value = PunteggiMaxSommatiDep(3, 1)   '17
        Me.DataGridAmbiti.Rows(18).Cells(2).Value = PunteggiMaxSommatiDep(3, 2)   '18
        Me.DataGridAmbiti.Rows(19).Cells(2).Value = PunteggiMaxSommatiDep(3, 3)   '19

        ' Column 3 is the percentage of achieved over maximum. Example: maxima 10 and 20 (sum 30)
        ' with averages 6 and 15 (sum 21) give 21 * 100 / 30 = 70. These are the values the charts
        ' plot.
        For Contatore = 0 To 3
            Me.DataGridAmbiti.Rows(Contatore + 1).Cells(3).Value = PunteggiMaxSommatiDep(0, Contatore) * 100 / PunteggiMaxSommati(0, Contatore)
            Me.DataGridAmbiti.Rows(Contatore + 6).Cells(3).Value = PunteggiMaxSommatiDep(1, Contatore) * 100 / PunteggiMaxSommati(1, Contatore)
            Me.DataGridAmbiti.Rows(Contatore + 11).Cells(3).Value = PunteggiMaxSommatiDep(2, Contatore) * 100 / PunteggiMaxSommati(2, Contatore)
            Me.DataGridAmbiti.Rows(Contatore + 16).Cells(3).Value = PunteggiMaxSommatiDep(3, Contatore) * 100 / PunteggiMaxSommati(3, Contatore)
        Next


        ' Same layout for the instrument-group tables in the second grid.
        Me.DataGridDichiaratoPercepito.Rows(1).Cells(1).Value = PunteggiSommati(0, 0)
        Me.DataGridDichiaratoPercepito.Rows(2).Cells(1).Value = PunteggiSommati(0, 1)
        Me.DataGridDichiaratoPercepito.Rows(3).Cells(1).Value = PunteggiSommati(0, 2)
        Me.DataGridDichiaratoPercepito.Rows(4).Cells(1).Value = PunteggiSommati(0, 3)

        Me.DataGridDichiaratoPercepito.Rows(6).Cells(1).Value = PunteggiSommati(1, 0)
        Me.DataGridDichiaratoPercepito.Rows(7).Cells(1).Value = PunteggiSommati(1, 1)
        Me.DataGridDichiaratoPercepito.Rows(8).Cells(1).Value = PunteggiSommati(1, 2)
        Me.DataGridDichiaratoPercepito.Rows(9).Cells(1).Value = PunteggiSommati(1, 3)

        Me.DataGridDichiaratoPercepito.Rows(11).Cells(1).Value = PunteggiSommati(2, 0)
        Me.DataGridDichiaratoPercepito.Rows(12).Cells(1).Value = PunteggiSommati(2, 1)
        Me.DataGridDichiaratoPercepito.Rows(13).Cells(1).Value = PunteggiSommati(2, 2)
        Me.DataGridDichiaratoPercepito.Rows(14).Cells(1).Value = PunteggiSommati(2, 3)

        Me.DataGridDichiaratoPercepito.Rows(16).Cells(1).Value = PunteggiSommati(3, 0)
        Me.DataGridDichiaratoPercepito.Rows(17).Cells(1).Value = PunteggiSommati(3, 1)
        Me.DataGridDichiaratoPercepito.Rows(18).Cells(1).Value = PunteggiSommati(3, 2)
        Me.DataGridDichiaratoPercepito.Rows(19).Cells(1).Value = PunteggiSommati(3, 3)

        Me.DataGridDichiaratoPercepito.Rows(1).Cells(2).Value = PunteggiSommatiDep(0, 0)
        Me.DataGridDichiaratoPercepito.Rows(2).Cells(2).Value = PunteggiSommatiDep(0, 1)
        Me.DataGridDichiaratoPercepito.Rows(3).Cells(2).Value = PunteggiSommatiDep(0, 2)
        Me.DataGridDichiaratoPercepito.Rows(4).Cells(2).Value = PunteggiSommatiDep(0, 3)

        Me.DataGridDichiaratoPercepito.Rows(6).Cells(2).Value = PunteggiSommatiDep(1, 0)
        Me.DataGridDichiaratoPercepito.Rows(7).Cells(2).Value = PunteggiSommatiDep(1, 1)
        Me.DataGridDichiaratoPercepito.Rows(8).Cells(2).Value = PunteggiSommatiDep(1, 2)
        Me.DataGridDichiaratoPercepito.Rows(9).Cells(2).Value = PunteggiSommatiDep(1, 3)

        Me.DataGridDichiaratoPercepito.Rows(11).Cells(2).Value = PunteggiSommatiDep(2, 0)
        Me.DataGridDichiaratoPercepito.Rows(12).Cells(2).Value = PunteggiSommatiDep(2, 1)
        Me.DataGridDichiaratoPercepito.Rows(13).Cells(2).Value = PunteggiSommatiDep(2, 2)
        Me.DataGridDichiaratoPercepito.Rows(14).Cells(2).Value = PunteggiSommatiDep(2, 3)

        Me.DataGridDichiaratoPercepito.Rows(16).Cells(2).Value = PunteggiSommatiDep(3, 0)
        Me.DataGridDichiaratoPercepito.Rows(17).Cells(2).Value = PunteggiSommatiDep(3, 1)
        Me.DataGridDichiaratoPercepito.Rows(18).Cells(2).Value = PunteggiSommatiDep(3, 2)
        Me.DataGridDichiaratoPercepito.Rows(19).Cells(2).Value = PunteggiSommatiDep(3, 3)

        ' Percentages for the second grid, computed the same way as for the first.
        For Contatore = 0 To 3
            Me.DataGridDichiaratoPercepito.Rows(Contatore + 1).Cells(3).Value = PunteggiSommatiDep(0, Contatore) * 100 / PunteggiSommati(0, Contatore)
            Me.DataGridDichiaratoPercepito.Rows(Contatore + 6).Cells(3).Value = PunteggiSommatiDep(1, Contatore) * 100 / PunteggiSommati(1, Contatore)
            Me.DataGridDichiaratoPercepito.Rows(Contatore + 11).Cells(3).Value = PunteggiSommatiDep(2, Contatore) * 100 / PunteggiSommati(2, Contatore)
            Me.DataGridDichiaratoPercepito.Rows(Contatore + 16).Cells(3).Value = PunteggiSommatiDep(3, Contatore) * 100 / PunteggiSommati(3, Contatore)
        Next

        ' Restores what ReimpostaDati and Load changed. CreaGrafici reads the column 3 values just
        ' written, so it has to come after them.
        Me.Enabled = True
        Me.Cursor = Cursors.Default

        Me.CreaGrafici()

    End Sub

    ''' <summary>
    ''' Fires on both check and uncheck; only when it is checked does it drop the school filter and
    ''' recompute. The school grid is visible only while the institute option is off.
    ''' </summary>
    Private Sub RadioButtonIstituto_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonIstituto.CheckedChanged
        Me.ScuoleDataGridView.Visible = Not Me.RadioButtonIstituto.Checked
        If Not Me.RadioButtonIstituto.Checked Then Exit Sub
        Me.DatiElaboratiBindingSource.RemoveFilter()
        Call ReimpostaDati()
    End Sub

    ''' <summary>
    ''' Restricts the processed data to rows of the current school's ID plus rows whose CodiceScuola
    ''' is 0, which therefore count for every school.
    ''' </summary>
    Private Sub RadioButtonScuole_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonScuole.CheckedChanged
        If Not Me.RadioButtonScuole.Checked Then Exit Sub
        ' If reading the current school throws, the empty Catch leaves the filter just removed,
        ' and the recomputation that follows covers all rows.
        Try
            Me.DatiElaboratiBindingSource.RemoveFilter()
            Me.DatiElaboratiBindingSource.Filter = "CodiceScuola = " & Me.ScuoleBindingSource(Me.ScuoleBindingSource.Position)("ID") & "OR CodiceScuola = " & 0
        Catch
        End Try
        Call ReimpostaDati()
    End Sub

    ''' <summary>
    ''' Moving to another school recomputes only while the school option is checked; the filter is
    ''' built the same way as in RadioButtonScuole_CheckedChanged.
    ''' </summary>
    Private Sub ScuoleBindingSource_PositionChanged(sender As Object, e As System.EventArgs) Handles ScuoleBindingSource.PositionChanged
        If Not Me.RadioButtonScuole.Checked Then Exit Sub
        Try
            Me.DatiElaboratiBindingSource.RemoveFilter()
            Me.DatiElaboratiBindingSource.Filter = "CodiceScuola = " & Me.ScuoleBindingSource(Me.ScuoleBindingSource.Position)("ID") & "OR CodiceScuola = " & 0
        Catch
        End Try

        Call ReimpostaDati()

    End Sub
    ''' <summary>
    ''' Rebuilds both charts from column 3 of the grids, with four bar series each: the three sub
    ''' rows and the block total, placed at the four criterion-group positions on the X axis.
    ''' Assigning new GraphPane objects discards the bars of the previous run.
    ''' </summary>
    Private Sub CreaGrafici()
        Dim Colori(10) As System.Drawing.Color   'Dichiarazione Array passo 1
        Dim MyPaneGen As ZedGraph.GraphPane
        Dim MyPane As ZedGraph.GraphPane
        Dim Indice As Integer
        Dim TitoloComune As String = ""

        Colori(0) = System.Drawing.Color.Yellow
        Colori(1) = System.Drawing.Color.ForestGreen
        Colori(2) = System.Drawing.Color.Red
        Colori(3) = System.Drawing.Color.SkyBlue
        Colori(4) = System.Drawing.Color.Orchid
        Colori(5) = System.Drawing.Color.Plum
        Colori(6) = System.Drawing.Color.Gold
        Colori(7) = System.Drawing.Color.Chocolate
        Colori(8) = System.Drawing.Color.Goldenrod
        Colori(9) = System.Drawing.Color.GreenYellow
        Colori(10) = System.Drawing.Color.Brown

        ' The title follows the same institute or school choice as the data filter; the institute
        ' case reads the first Istituto row.
        If Me.RadioButtonIstituto.Checked Then
            TitoloComune = Me.IstitutoBindingSource(0)("TipologiaIstituto") & vbCrLf & Me.IstitutoBindingSource(0)("NomeIstituto")
        Else
            TitoloComune = Me.ScuoleBindingSource(Me.ScuoleBindingSource.Position)("LivelloScolastico") & vbCrLf & Me.ScuoleBindingSource(Me.ScuoleBindingSource.Position)("NomeScuole")
        End If


        Me.ZGC_Ambiti.GraphPane = New ZedGraph.GraphPane

        MyPane = Me.ZGC_Ambiti.GraphPane

        MyPane.Title.Text = TitoloComune
        MyPane.Title.FontSpec.FontColor = Drawing.Color.Blue
        MyPane.YAxis.Scale.Max = 100
        MyPane.XAxis.Title.IsVisible = False
        MyPane.YAxis.Title.IsVisible = False
        ' Indice 0 to 3 becomes Partenza 1 to 4, the offset of the sub row or total inside each
        ' block; Colori(Indice) gives each series its own color.
        For Indice = 0 To 3
            AggiungiBarre1(Colori(Indice), Indice + 1, RigheRipetute1(Indice))
        Next

        ' Labels are created after every bar exists so each bar gets one; "f0" shows the value
        ' with no decimals.
        ZedGraph.BarItem.CreateBarLabels(MyPane, True, "f0", "Arial", 6, Color.Black, False, False, False)
        My.Application.DoEvents()
        Me.ZGC_Ambiti.Visible = True

        ' The second chart is built the same way, from DataGridDichiaratoPercepito and the
        ' instrument-group labels.
        Me.ZGC_DichiaratoPercepito.GraphPane = New ZedGraph.GraphPane

        MyPaneGen = Me.ZGC_DichiaratoPercepito.GraphPane

        MyPaneGen.Title.Text = TitoloComune
        MyPaneGen.Title.FontSpec.FontColor = Drawing.Color.Blue
        MyPaneGen.YAxis.Scale.Max = 100
        MyPaneGen.XAxis.Title.IsVisible = False
        MyPaneGen.YAxis.Title.IsVisible = False
        For Indice = 0 To 3
            AggiungiBarre2(Colori(Indice), Indice + 1, RigheRipetute2(Indice))
        Next

        ZedGraph.BarItem.CreateBarLabels(MyPaneGen, True, "f0", "Arial", 6, Color.Black, False, False, False)
        Me.ZGC_DichiaratoPercepito.Visible = True

    End Sub

    ''' <summary>
    ''' Adds one bar series to the second chart. For block Ind 0 to 3 it reads column 3 at row Ind*5
    ''' + Partenza. Example: Partenza 2 reads rows 2, 7, 12 and 17, the second instrument group's
    ''' percentage in each criterion group and overall. Axis, legend and fill settings are applied
    ''' again on every call with the same values.
    ''' </summary>
    Private Sub AggiungiBarre2(ByVal ColoreBarre As System.Drawing.Color, ByVal Partenza As Integer, ByVal LegendaBarra As String)
        Dim newCurve As ZedGraph.BarItem
        Dim Ind As Integer
        Dim Datax As Double
        Dim myPane As ZedGraph.GraphPane
        Dim list As ZedGraph.PointPairList
        Dim DatoY As Double

        myPane = Me.ZGC_DichiaratoPercepito.GraphPane

        list = New ZedGraph.PointPairList 'Inizializzo la lista

        For Ind = 0 To 3
            Datax = Ind
            ' Assigning the cell's Object value to a Double converts it, and a cell holding
            ' Nothing becomes 0.
            DatoY = Me.DataGridDichiaratoPercepito.Item(3, Ind * 5 + Partenza).Value
            list.Add(Datax, DatoY)     'Aggiungiamo i punti
        Next

        myPane.Legend.Position = ZedGraph.LegendPos.Top
        myPane.Legend.FontSpec.Size = 7

        newCurve = myPane.AddBar(LegendaBarra, list, ColoreBarre) 'Inserisco il grafico

        myPane.Chart.Fill = New ZedGraph.Fill(Color.White, Color.LightGoldenrodYellow, 45.0F)
        ' Because the axis is of text type, X positions 0 to 3 show the ListaPrimaria labels.
        myPane.XAxis.Scale.TextLabels = Me.ListaPrimaria
        myPane.XAxis.Scale.FontSpec.IsBold = False
        myPane.XAxis.Scale.FontSpec.Size = 8

        myPane.XAxis.Scale.FontSpec.Angle = 85
        myPane.XAxis.Type = ZedGraph.AxisType.Text

        myPane.YAxis.Scale.FontSpec.IsBold = False
        myPane.YAxis.Scale.FontSpec.Size = 6

        ' AxisChange recomputes the scales after the bars change; the chart is then sized to the
        ' form's client area less 20 pixels each way.
        Me.ZGC_DichiaratoPercepito.AxisChange()
        Me.ZGC_DichiaratoPercepito.Size = New System.Drawing.Size(Me.ClientRectangle.Width - 20, Me.ClientRectangle.Height - 20)

    End Sub

    ''' <summary>
    ''' Same as AggiungiBarre2 for the first chart: Partenza 1 reads rows 1, 6, 11 and 16, the
    ''' didattico-educativo percentage in each criterion group and overall.
    ''' </summary>
    Private Sub AggiungiBarre1(ByVal ColoreBarre As System.Drawing.Color, ByVal Partenza As Integer, ByVal LegendaBarra As String)
        Dim newCurve As ZedGraph.BarItem
        Dim Ind As Integer
        Dim Datax As Double
        Dim myPane As ZedGraph.GraphPane
        Dim list As ZedGraph.PointPairList
        Dim DatoY As Double

        myPane = Me.ZGC_Ambiti.GraphPane

        list = New ZedGraph.PointPairList 'Inizializzo la lista

        For Ind = 0 To 3
            Datax = Ind
            DatoY = Me.DataGridAmbiti.Item(3, Ind * 5 + Partenza).Value

            list.Add(Datax, DatoY)     'Aggiungiamo i punti
        Next

        myPane.Legend.Position = ZedGraph.LegendPos.Top
        myPane.Legend.FontSpec.Size = 7

        newCurve = myPane.AddBar(LegendaBarra, list, ColoreBarre) 'Inserisco il grafico

        myPane.Chart.Fill = New ZedGraph.Fill(Color.White, Color.LightGoldenrodYellow, 45.0F)
        myPane.XAxis.Scale.TextLabels = Me.ListaPrimaria
        myPane.XAxis.Scale.FontSpec.IsBold = False
        myPane.XAxis.Scale.FontSpec.Size = 8

        myPane.XAxis.Scale.FontSpec.Angle = 85
        myPane.XAxis.Type = ZedGraph.AxisType.Text

        myPane.YAxis.Scale.FontSpec.IsBold = False
        myPane.YAxis.Scale.FontSpec.Size = 6

        Me.ZGC_Ambiti.AxisChange()
        Me.ZGC_Ambiti.Size = New System.Drawing.Size(Me.ClientRectangle.Width - 20, Me.ClientRectangle.Height - 20)

    End Sub

    ''' <summary>
    ''' A click in column 4 exports to a new spreadsheet the items behind the clicked row: a header
    ''' line, then one line per item of an instrument that was checked. The filter is built in two
    ''' steps, the criterion pair from the block and the area from the row inside it. Example: row 7
    ''' gives "(Criterio = 'ez' or Criterio = 'fz') and (Ambito = 'O')", row 9 gives the pair only,
    ''' and rows 15 and 19 give no filter, so every item is listed.
    ''' </summary>
    Private Sub DataGridAmbiti_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridAmbiti.CellContentClick
        Dim FiltroSQL_Righe As String
        Dim FiltroSQL_Colonne As String
        Dim Presente As Boolean
        Dim Riga As Integer
        Dim Stringa As String
        If e.ColumnIndex <> 4 Then Exit Sub
        FiltroSQL_Righe = ""
        FiltroSQL_Colonne = ""

        Select Case e.RowIndex
            Case 0, 1, 2, 3, 4
                FiltroSQL_Righe = "(Criterio = 'ef' or Criterio = 'eq')"
            Case 5, 6, 7, 8, 9
                FiltroSQL_Righe = " (Criterio = 'ez' or Criterio = 'fz')"
            Case 10, 11, 12, 13, 14
                FiltroSQL_Righe = "(Criterio = 'rl' or Criterio = 'sg')"
            Case 15, 16, 17, 18, 19
                FiltroSQL_Righe = ""
        End Select

        ' Header and total rows of the first three blocks keep only the criterion filter; rows 16
        ' to 18 of the last block filter by area alone.
        Select Case e.RowIndex
            Case 0, 4, 5, 9, 10, 14
                FiltroSQL_Colonne = FiltroSQL_Righe
            Case 1, 6, 11
                FiltroSQL_Colonne = FiltroSQL_Righe & " and (Ambito = 'D')"
            Case 2, 7, 12
                FiltroSQL_Colonne = FiltroSQL_Righe & " and (Ambito = 'O')"
            Case 3, 8, 13
                FiltroSQL_Colonne = FiltroSQL_Righe & " and (Ambito = 'C')"
            Case 15, 19
                FiltroSQL_Colonne = ""
            Case 16
                FiltroSQL_Colonne = "Ambito = 'D'"
            Case 17
                FiltroSQL_Colonne = "Ambito = 'O'"
            Case 18
                FiltroSQL_Colonne = "Ambito = 'C'"
        End Select

        ' Stops with a message when OpenOfficeInstallato is still False after the check, before
        ' any sheet is created.
        ControllaPresenzaOpenOffice()
        If Not OpenOfficeInstallato Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", MsgBoxStyle.Critical, "Azione annullata")
            Exit Sub
        End If
        ' Rows are written to the new sheet in order: Riga 0 is the header line and items start at
        ' row 1; column 3 is widened for the long text.
        NuovoFoglioCalcolo()
        ColoreSfondoColorato = "&HFFCC00"
        ImpostaLarghezzaColonna(3, 15000)
        Presente = True
        Riga = 0
        ScriviCellaCentro(0, Riga, "Num")
        ScriviCellaCentro(1, Riga, "Ambito")
        ScriviCellaCentro(2, Riga, "Criterio")
        ScriviCellaSinistra(3, Riga, "Variabile Operativa")
        ScriviCellaCentro(4, Riga, "Strumento")
        ScriviCellaCentro(5, Riga, "Punteggio Massimo")
        ScriviCellaCentro(6, Riga, "Punteggio")
        Riga = Riga + 1

        ' The filter is set on the same binding source that the totals iterate, so it has to be
        ' cleared again at the end.
        Me.ElencoCompletoItemBindingSource.RemoveFilter()
        Me.ElencoCompletoItemBindingSource.Filter = FiltroSQL_Colonne
        For ind = 0 To Me.ElencoCompletoItemBindingSource.Count - 1


            ' Skips items of instruments that were unchecked at the last recomputation, matching
            ' the totals. Items with no answers are still listed here, although the totals leave
            ' them out.
            Presente = True
            For IndStrumento = 0 To Linq.Enumerable.Count(StrumentiDaEliminare) - 1
                If Me.ElencoCompletoItemBindingSource(ind)("Strumento") = StrumentiDaEliminare(IndStrumento) Then Presente = False
            Next
            If Presente Then
                ' The Num column shows NumProg, followed by " - " and OrdineSubitem when that is
                ' present.
                Stringa = Me.ElencoCompletoItemBindingSource(ind)("NumProg")
                If Not IsDBNull(Me.ElencoCompletoItemBindingSource(ind)("OrdineSubitem")) Then Stringa = Stringa & " - " & Me.ElencoCompletoItemBindingSource(ind)("OrdineSubitem")
                ' Each cell write has its own empty Catch, so a failing field does not stop the
                ' other fields of the row, and Riga still advances.
                Try
                    ScriviCellaCentro(0, Riga, Stringa)
                Catch
                End Try

                Try
                    ScriviCellaCentro(1, Riga, Me.ElencoCompletoItemBindingSource(ind)("Ambito") & "")
                Catch
                End Try

                Try
                    ScriviCellaCentro(2, Riga, Me.ElencoCompletoItemBindingSource(ind)("Criterio"))
                Catch
                End Try

                Try
                    ScriviCellaSinistra(3, Riga, Me.ElencoCompletoItemBindingSource(ind)("VariabileOperativa") & "")
                Catch
                End Try

                Try
                    ScriviCellaCentro(4, Riga, Me.ElencoCompletoItemBindingSource(ind)("Strumento") & "")
                Catch
                End Try

                Try
                    ' Numbers are passed as text; & "" turns a DBNull into an empty string.
                    ScriviCellaNumero(5, Riga, Me.ElencoCompletoItemBindingSource(ind)("PunteggioDomanda") & "")
                Catch
                End Try

                Try
                    ScriviCellaNumero(6, Riga, Me.ElencoCompletoItemBindingSource(ind)("PunteggioRisposteDep") & "")
                Catch
                End Try

                Riga = Riga + 1
                Try
                Catch
                End Try
            End If
        Next
        Me.ElencoCompletoItemBindingSource.RemoveFilter() ' Puts back the form's own list: the totals iterate it too
    End Sub
    ''' <summary>
    ''' The same export for the second grid, whose sub rows are instrument groups, so the row
    ''' filters list each group's instrument codes instead of an area. Example: row 12 gives the
    ''' rl/sg pair joined with the second instrument group's codes. Here the writes have no Try, and
    ''' the score cell is written only when the average is not DBNull.
    ''' </summary>
    Private Sub DataGridDichiaratoPercepito_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridDichiaratoPercepito.CellContentClick
        Dim FiltroSQL_Righe As String
        Dim FiltroSQL_Colonne As String
        Dim Presente As Boolean
        Dim Riga As Integer
        Dim Stringa As String
        If e.ColumnIndex <> 4 Then Exit Sub
        FiltroSQL_Righe = ""
        FiltroSQL_Colonne = ""

        Select Case e.RowIndex
            Case 0, 1, 2, 3, 4
                FiltroSQL_Righe = "(Criterio = 'ef' or Criterio = 'eq')"
            Case 5, 6, 7, 8, 9
                FiltroSQL_Righe = " (Criterio = 'ez' or Criterio = 'fz')"
            Case 10, 11, 12, 13, 14
                FiltroSQL_Righe = "(Criterio = 'rl' or Criterio = 'sg')"
            Case 15, 16, 17, 18, 19
                FiltroSQL_Righe = ""
        End Select

        Select Case e.RowIndex
            Case 0, 4, 5, 9, 10, 14
                FiltroSQL_Colonne = FiltroSQL_Righe
            Case 1, 6, 11
                ' These code lists must stay equal to the GruppoStrumento cases in
                ' ImpostaPunteggiTotali.
                FiltroSQL_Colonne = FiltroSQL_Righe & " and (Strumento = 'AD' or Strumento = 'IDS' or Strumento = 'IFS' or Strumento = 'IDSGA')"
            Case 2, 7, 12
                FiltroSQL_Colonne = FiltroSQL_Righe & " and (Strumento = 'FgS' or Strumento = 'QAPC1' or Strumento = 'QAPC2' or Strumento = 'TAPC' or Strumento = 'ISDis' or Strumento = 'QGDis' or Strumento = 'QG')"
            Case 3, 8, 13
                FiltroSQL_Colonne = FiltroSQL_Righe & " and (Strumento = 'FgD' or Strumento = 'QPSegr' or Strumento = 'QAE' or Strumento = 'QCS' or Strumento = 'QDC' or Strumento = 'QDSost')"
            Case 15, 19
                FiltroSQL_Colonne = ""
            Case 16
                ' Rows 16 to 18 use an instrument list alone; nothing is joined to it, so it needs
                ' no brackets.
                FiltroSQL_Colonne = "Strumento = 'AD' or Strumento = 'IDS' or Strumento = 'IFS' or Strumento = 'IDSGA'"
            Case 17
                FiltroSQL_Colonne = "Strumento = 'FgS' or Strumento = 'QAPC1' or Strumento = 'QAPC2' or Strumento = 'TAPC' or Strumento = 'ISDis' or Strumento = 'QGDis' or Strumento = 'QG'"
            Case 18
                FiltroSQL_Colonne = "Strumento = 'FgD' or Strumento = 'QPSegr' or Strumento = 'QAE' or Strumento = 'QCS' or Strumento = 'QDC' or Strumento = 'QDSost'"
        End Select

        ControllaPresenzaOpenOffice()
        If Not OpenOfficeInstallato Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", MsgBoxStyle.Critical, "Azione annullata")
            Exit Sub
        End If
        NuovoFoglioCalcolo()
        ColoreSfondoColorato = "&HFFCC00"
        ImpostaLarghezzaColonna(3, 15000)
        Presente = True
        Riga = 0
        ScriviCellaCentro(0, Riga, "Num")
        ScriviCellaCentro(1, Riga, "Ambito")
        ScriviCellaCentro(2, Riga, "Criterio")
        ScriviCellaSinistra(3, Riga, "Variabile Operativa")
        ScriviCellaCentro(4, Riga, "Strumento")
        ScriviCellaCentro(5, Riga, "Punteggio Massimo")
        ScriviCellaCentro(6, Riga, "Punteggio")
        Riga = Riga + 1

        Me.ElencoCompletoItemBindingSource.RemoveFilter()
        Me.ElencoCompletoItemBindingSource.Filter = FiltroSQL_Colonne
        For ind = 0 To Me.ElencoCompletoItemBindingSource.Count - 1


            Presente = True
            For IndStrumento = 0 To Linq.Enumerable.Count(StrumentiDaEliminare) - 1
                If Me.ElencoCompletoItemBindingSource(ind)("Strumento") = StrumentiDaEliminare(IndStrumento) Then Presente = False
            Next
            If Presente Then
                Stringa = Me.ElencoCompletoItemBindingSource(ind)("NumProg")
                If Not IsDBNull(Me.ElencoCompletoItemBindingSource(ind)("OrdineSubitem")) Then Stringa = Stringa & " - " & Me.ElencoCompletoItemBindingSource(ind)("OrdineSubitem")

                ScriviCellaCentro(0, Riga, Stringa)

                ScriviCellaCentro(1, Riga, Me.ElencoCompletoItemBindingSource(ind)("Ambito") & "")
                ScriviCellaCentro(2, Riga, Me.ElencoCompletoItemBindingSource(ind)("Criterio"))

                ScriviCellaSinistra(3, Riga, Me.ElencoCompletoItemBindingSource(ind)("VariabileOperativa") & "")

                ScriviCellaCentro(4, Riga, Me.ElencoCompletoItemBindingSource(ind)("Strumento") & "")

                ScriviCellaNumero(5, Riga, Me.ElencoCompletoItemBindingSource(ind)("PunteggioDomanda") & "")
                If Not IsDBNull(Me.ElencoCompletoItemBindingSource(ind)("PunteggioRisposteDep")) Then ScriviCellaNumero(6, Riga, Me.ElencoCompletoItemBindingSource(ind)("PunteggioRisposteDep") & "")

                Riga = Riga + 1

                Try
                Catch
                End Try
            End If
        Next
        Me.ElencoCompletoItemBindingSource.RemoveFilter() ' Puts back the form's own list: the totals iterate it too
    End Sub

    ''' <summary>
    ''' Prints the grid of the selected tab through ModuloStampaGriglia.StampaGriglia, with a
    ''' one-line title from the same institute or school choice. Tab names are compared as strings,
    ''' so a renamed tab page matches no case and nothing is printed.
    ''' </summary>
    Private Sub DatiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatiToolStripMenuItem.Click
        Dim Titolo As String = ""

        If Me.RadioButtonIstituto.Checked Then
            Titolo = Me.IstitutoBindingSource(0)("TipologiaIstituto") & " " & Me.IstitutoBindingSource(0)("NomeIstituto")
        Else
            Titolo = Me.ScuoleBindingSource(Me.ScuoleBindingSource.Position)("LivelloScolastico") & " " & Me.ScuoleBindingSource(Me.ScuoleBindingSource.Position)("NomeScuole")
        End If

        Select Case Me.TabControl1.SelectedTab.Name
            Case "TabPageCriteri"
                Call ModuloStampaGriglia.StampaGriglia(Me.DataGridAmbiti, Titolo)
            Case "TabPageDichiaratoPercepito"
                Call ModuloStampaGriglia.StampaGriglia(Me.DataGridDichiaratoPercepito, Titolo)
        End Select
    End Sub
    ''' <summary>
    ''' Calls SaveAsBitmap on the chart of the selected tab; any other tab does nothing.
    ''' </summary>
    Private Sub GraficoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraficoToolStripMenuItem.Click

        Select Case Me.TabControl1.SelectedTab.Name
            Case "TabPageCriteri"
                Call Me.ZGC_Ambiti.SaveAsBitmap()
            Case "TabPageDichiaratoPercepito"
                Call Me.ZGC_DichiaratoPercepito.SaveAsBitmap()
        End Select

    End Sub

    ''' <summary>
    ''' The instrument checks are read only during a recomputation, so changes to them take effect
    ''' through this button or a change of scope.
    ''' </summary>
    Private Sub ButtonReimposta_Click(sender As System.Object, e As System.EventArgs) Handles ButtonReimposta.Click
        Call Me.ReimpostaDati()
    End Sub

    Private Sub StampaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StampaToolStripMenuItem.Click

    End Sub
End Class
