' Builds a quality report: it loads quality factors, items, processed answer data, institute,
' schools and instruments into a dataset, totals each quality factor's maximum and achieved scores
' into two grids, and draws those totals as bar charts. Every recalculation goes through
' ReimpostaDati. It first sums each item's related DatiElaborati rows into temporary columns, then
' ImpostaPunteggiTotali accumulates them per factor and per source of information, skipping
' unchecked instruments, and finally CreaGrafici reads the grids' percentage columns. The
' instrument checkboxes, the institute/school choice and the selected school all lead to this same
' recalculation; the school choice works by filtering the processed data. The excluded instruments
' are kept in a field so that the per-factor spreadsheet export skips the same instruments as the
' totals.
Imports ZedGraph                   'gestione grafici

Public Class FormReportQualitaTotale

    ''' <summary>
    ''' Filled by ImpostaPunteggiTotali on each recalculation and read again by the spreadsheet
    ''' export, so both use the same exclusions; it stays Nothing until the first recalculation has
    ''' run.
    ''' </summary>
    Dim StrumentiDaEliminare As String()   'variabile che conterrà gli strumenti da eliminare dalle tabelle

    Private Sub ChiudiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChiudiToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing this form only brings the start form back; it does not reopen or reset the report
    ''' data.
    ''' </summary>
    Private Sub FormReport_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'ritorno a FormAvvio
        FormAvvio.Show()
    End Sub

    Private Sub FormReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.DatiElaboratiBindingSource.DataMember = "ElencoCompletoItem_DatiElaborati" ' Mono drops a relation DataMember set during InitializeComponent
        Me.ZGC_Generale.Parent = Nothing : Me.ZGC_Generale.Parent = Me.Panel2 ' Mono leaves the window of a chart hidden by the designer off the form: re-parenting shows it
        ' FattoriQualita is filled first because the grid rows and chart labels are later built
        ' from its count and order.
        Me.FattoriQualitaTableAdapter.Fill(Me.ReportDataSet.FattoriQualita)
        'carico i dati da elaborare
        Me.Cursor = Cursors.WaitCursor
        Me.DatiElaboratiTableAdapter.Fill(Me.ReportDataSet.DatiElaborati)
        Me.ElencoCompletoItemTableAdapter.Fill(Me.ReportDataSet.ElencoCompletoItem)
        Me.IstitutoTableAdapter.Fill(Me.ReportDataSet.Istituto)
        Me.StrumentiTableAdapter.Fill(Me.ReportDataSet.Strumenti)
        Me.ScuoleTableAdapter.Fill(Me.ReportDataSet.Scuole)
    End Sub

    Private Sub FormReport_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim i As Integer
        Dim ItemState As CheckState

        'imposto lo stato iniziale del check-box
        For i = 0 To CheckedListBoxStrumenti.Items.Count - 1
            ' The state that is read is overwritten at once, so every instrument starts checked
            ' and the first totals include all of them.
            ItemState = CheckedListBoxStrumenti.GetItemCheckState(i)
            ItemState = CheckState.Checked
            CheckedListBoxStrumenti.SetItemCheckState(i, ItemState)
        Next

        'inserisco le definizioni nella prima colonna delle due tabelle
        InserisciDefinizioniGriglie()

        ' Runs after the grids have their factor rows, because ReimpostaDati exits when the
        ' general grid has no rows.
        ReimpostaDati()

    End Sub

    Private Sub ReimpostaDati()
        ' With no quality factors there is nothing to total, so the form is neither disabled nor
        ' recalculated.
        If Me.DataGridGenerale.Rows.Count < 1 Then Exit Sub

        'prima di calcolare aggiungo le colonne temporanee al DataSet ElencoCompletoItem
        Me.Cursor = Cursors.WaitCursor
        ' ImpostaColonneTmp calls DoEvents, which lets queued UI events run; disabling the form
        ' keeps user input from starting another recalculation halfway through, and
        ' ImpostaPunteggiTotali enables it again.
        Me.Enabled = False
        ImpostaColonneTmp()
        ImpostaPunteggiTotali()
    End Sub

    Private Sub InserisciDefinizioniGriglie()
        'inserisco i campi sulla griglia Generale e su quella del Dichiarato/Percepito
        Dim i As Integer

        ' Both grids get one row per quality factor in the same order, so a row index means the
        ' same factor in both grids and in the charts.
        For i = 0 To FattoriQualitaBindingSource.Count - 1
            'Generale
            Me.DataGridGenerale.Rows.Add()
            ' The 1-based number in cell 0 is the key that ImpostaPunteggiTotali matches against
            ' FattoreQualita codes, and that the export rebuilds as RowIndex + 1.
            Me.DataGridGenerale.Rows(i).Cells(0).Value = i + 1
            Me.DataGridGenerale.Rows(i).Cells(1).Value = FattoriQualitaBindingSource(i)("FattoreQualita")
            'Dichiarato/Percepito
            Me.DataGridDichiaratoPercepito.Rows.Add()
            Me.DataGridDichiaratoPercepito.Rows(i).Cells(0).Value = i + 1
            Me.DataGridDichiaratoPercepito.Rows(i).Cells(1).Value = FattoriQualitaBindingSource(i)("FattoreQualita")
        Next

    End Sub

    Private Sub ImpostaColonneTmp()
        'creo le colonne contatore temporanee sul DataSet ElencoCompletoItem
        Dim i As Integer, K As Integer
        'riempio le colonne temporanee
        If ElencoCompletoItemBindingSource.Count < 1 Then Exit Sub

        'azzero le colonne temporanee
        For i = 0 To ElencoCompletoItemBindingSource.Count - 1 Step 1
            ' Moving the item position makes the DatiElaborati source, bound through the relation
            ' set at load, list only the rows related to item i, so the inner loop sums just this
            ' item's data.
            ElencoCompletoItemBindingSource.Position = i
            ' The temporary columns are reset before summing, so repeated recalculations do not
            ' add on top of earlier totals.
            ElencoCompletoItemBindingSource(i)("PunteggioTotaleRaggiuntoDep") = 0
            ElencoCompletoItemBindingSource(i)("NumeroRisposteDep") = 0
            ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep") = 0

            'uso la tabella di appoggio DatiElaborati per caricarmi i dati
            'e  sommo le colonne temporanee
            For K = 0 To Me.DatiElaboratiBindingSource.Count - 1 Step 1
                ' A null answer count is stored as 0, so the comparison below works and such rows
                ' add nothing.
                If IsDBNull(Me.DatiElaboratiBindingSource(K)("NumeroRisposte")) Then _
                    Me.DatiElaboratiBindingSource(K)("NumeroRisposte") = 0
                ' Rows with no answers are skipped entirely and do not count towards the item's
                ' average.
                If Me.DatiElaboratiBindingSource(K)("NumeroRisposte") > 0 Then
                    'correggo eventuali medie non presenti (pezzo aggiunto ulteriore svilippo VELROTIA)
                    'aggiungo i dati nella tabella principale ElencoCompletoItem
                    If IsDBNull(Me.DatiElaboratiBindingSource(K)("MediaRisposte")) Then _
                        Me.DatiElaboratiBindingSource(K)("MediaRisposte") = 0

                    ' The answer counts and achieved scores of all related rows are accumulated
                    ' separately; the average is taken only after all items are done.
                    Me.ElencoCompletoItemBindingSource(i)("NumeroRisposteDep") = _
                        Me.ElencoCompletoItemBindingSource(i)("NumeroRisposteDep") + _
                            Me.DatiElaboratiBindingSource(K)("NumeroRisposte")
                    Me.ElencoCompletoItemBindingSource(i)("PunteggioTotaleRaggiuntoDep") = _
                        Me.ElencoCompletoItemBindingSource(i)("PunteggioTotaleRaggiuntoDep") + _
                        Me.DatiElaboratiBindingSource(K)("PunteggioRaggiunto")
                End If
            Next
            ' Keeps the window painting during long loops; user input is blocked only because the
            ' form was disabled beforehand.
            My.Application.DoEvents()
        Next
        'faccio la media per le colonne temporanee
        For i = 0 To Me.ElencoCompletoItemBindingSource.Count - 1 Step 1
            ' An item with no answers gets a null score rather than 0, and ImpostaPunteggiTotali
            ' leaves such items out of the factor totals.
            If Me.ElencoCompletoItemBindingSource(i)("NumeroRisposteDep") = 0 Then
                Me.ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep") = DBNull.Value
            Else
                ' Average achieved score per answer. Example: two related rows with 3 and 5
                ' answers and achieved scores 12 and 20 give 32 / 8 = 4.
                Me.ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep") = _
                    Me.ElencoCompletoItemBindingSource(i)("PunteggioTotaleRaggiuntoDep") / _
                    Me.ElencoCompletoItemBindingSource(i)("NumeroRisposteDep")
            End If
        Next

    End Sub

    ''' <summary>
    ''' Filling the grids relies on ImpostaColonneTmp having just set PunteggioRisposteDep for every
    ''' item. The charts are rebuilt at the end from what was written into the grids.
    ''' </summary>
    Private Sub ImpostaPunteggiTotali()
        'il calcolo dei punteggi e delle medie è stato eseguito
        'in tempo reale mano a mano che venivano immessi i dati.
        'Non restra che accumulare il punteggio di tutte le
        'domande che vertono sullo stesso fattore di qualità

        Dim IndiceAmbito As Integer, FonteInformazioni As Integer, IndiceCriterio As Integer, CodiceStrumento As Integer
        Dim EstraiDati As Boolean
        Dim CheckState As CheckState
        Dim G As Integer, F As Integer, FQ As Integer, CH As Integer, Num As Integer
        Dim FattoriQualita() As Double, FattoriQualitaDep() As Double
        Dim FonteInfo(,) As Double, FonteInfoDep(,) As Double

        'carico dati
        Dim CSParziale As Integer = 0  'variabile che conta gli strumenti scartati

        ' The first pass only counts unchecked instruments, so the array can be sized exactly
        ' before it is filled by the second pass.
        For i = 0 To CheckedListBoxStrumenti.Items.Count - 1 Step 1
            CheckState = CheckedListBoxStrumenti.GetItemCheckState(i)
            If CheckState = CheckState.Unchecked Then
                CSParziale = CSParziale + 1
            End If
        Next

        'popolo l'array
        ReDim StrumentiDaEliminare(CSParziale - 1)
        ' The counter is reused as the write index into the array just sized.
        CSParziale = 0
        For i = 0 To CheckedListBoxStrumenti.Items.Count - 1 Step 1
            CheckState = CheckedListBoxStrumenti.GetItemCheckState(i)
            If CheckState = CheckState.Unchecked Then
                ' The instrument's display text is stored, and it is compared later with the
                ' item's Strumento value, so the list text must match that column.
                StrumentiDaEliminare(CSParziale) = _
                   CheckedListBoxStrumenti.GetItemText(CheckedListBoxStrumenti.Items(i))
                CSParziale = CSParziale + 1
            End If
        Next

        EstraiDati = True
        ' Quality factor codes index these arrays directly, so they must lie between 0 and 100.
        ' The second dimension of FonteInfo holds sources 0 to 2 and, at index 3, their combined
        ' total. The arrays are new on every call, so totals start at zero.
        ReDim FattoriQualita(100)

        ReDim FattoriQualitaDep(100)
        ReDim FonteInfo(100, 3)
        ReDim FonteInfoDep(100, 3)
        'ciclo su tutte le righe
        For i = 0 To Me.ElencoCompletoItemBindingSource.Count - 1
            ' An item is excluded if its instrument matches any unchecked instrument name.
            EstraiDati = True
            'cerco se lo strumento va considerato o meno
            For F = 0 To StrumentiDaEliminare.Count - 1 Step 1
                If Me.ElencoCompletoItemBindingSource(i)("Strumento") = StrumentiDaEliminare(F) Then
                    EstraiDati = False
                End If
            Next

            If EstraiDati Then
                'non è considerata destinatario
                'recupero il codice del fattore di qualità e dello strumento
                Select Case Me.ElencoCompletoItemBindingSource(i)("Ambito").ToString.ToUpper
                    Case "D" : IndiceAmbito = 0
                    Case "O" : IndiceAmbito = 1
                    Case "C" : IndiceAmbito = 2
                End Select

                'la colonna "Criterio" non dà i criteri correttamente in uno dei casi
                Select Case Me.ElencoCompletoItemBindingSource(i)("Criterio").ToString.ToLower
                    Case "ef" : IndiceCriterio = 0
                    Case "rl" : IndiceCriterio = 2
                    Case "ez" : IndiceCriterio = 1
                    Case "fz" : IndiceCriterio = 1
                    Case "sg" : IndiceCriterio = 2
                    Case "eq" : IndiceCriterio = 0
                End Select

                ' Groups the instrument into one of three sources of information. An instrument
                ' not listed here leaves FonteInformazioni at the value it had for the previous
                ' counted item, or 0 if there was none.
                Select Case Me.ElencoCompletoItemBindingSource(i)("Strumento").ToString
                    Case "AD", "IDS", "IFS", "IDSGA"
                        FonteInformazioni = 0
                    Case "FgS", "ISDis", "QAPC1", "QAPC2", "TAPC", "QGDis", "QG"
                        FonteInformazioni = 1
                    Case "FgD", "QPSegr", "QDC", "QDSost", "QAE", "QCS"
                        FonteInformazioni = 2
                End Select

                'aggiungo il punteggio
                If Not IsDBNull(Me.ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep")) Then
                    'qui aggiungo sommo i punteggi
                    'punteggio del dichiarato
                    FQ = Me.ElencoCompletoItemBindingSource(i)("FattoreQualita")

                    ' PunteggioDomanda accumulates the maximum score and PunteggioRisposteDep the
                    ' achieved average, for the factor as a whole and for its source column.
                    FattoriQualita(FQ) += Me.ElencoCompletoItemBindingSource(i)("PunteggioDomanda")
                    FattoriQualitaDep(FQ) += Me.ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep")

                    FonteInfo(FQ, FonteInformazioni) += Me.ElencoCompletoItemBindingSource(i)("PunteggioDomanda")
                    FonteInfoDep(FQ, FonteInformazioni) += Me.ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep")
                    'punteggio del Fattori raggruppati
                    FonteInfo(FQ, 3) += Me.ElencoCompletoItemBindingSource(i)("PunteggioDomanda")
                    FonteInfoDep(FQ, 3) += Me.ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep")
                End If
            End If
        Next

        'ho estratto i punteggi totali
        'li reinserisco nelle tabelle
        For F = 0 To 100
                'generale
                For CH = 0 To Me.DataGridGenerale.Rows.Count - 1
                    ' Matches the factor code with the 1-based number in cell 0, so code 0 finds
                    ' no row, and a factor without counted items is written as 0.
                    If Me.DataGridGenerale.Rows(CH).Cells(0).Value = F Then
                        Me.DataGridGenerale.Rows(CH).Cells(2).Value = FattoriQualita(F)
                        Me.DataGridGenerale.Rows(CH).Cells(3).Value = FattoriQualitaDep(F)
                        If FattoriQualita(F) > 0 Then
                            ' Percentage reached. Example: a factor with maximum total 40 and
                            ' achieved 30 gets 100 * 30 / 40 = 75; a zero maximum gives 0 instead
                            ' of dividing.
                            Me.DataGridGenerale.Rows(CH).Cells(4).Value = 100 * FattoriQualitaDep(F) / FattoriQualita(F)
                        Else
                            Me.DataGridGenerale.Rows(CH).Cells(4).Value = 0
                        End If
                        'dichiarati percepiti
                        For Num = 0 To 2
                            ' Each source uses three adjacent cells, maximum, achieved and
                            ' percentage: source 0 uses cells 2 to 4, source 1 cells 5 to 7,
                            ' source 2 cells 8 to 10. The row index CH is valid here because both
                            ' grids were built in the same order.
                            Me.DataGridDichiaratoPercepito.Rows(CH).Cells(Num * 3 + 2).Value = FonteInfo(F, Num)
                            Me.DataGridDichiaratoPercepito.Rows(CH).Cells(Num * 3 + 3).Value = FonteInfoDep(F, Num)
                            If FonteInfo(F, Num) > 0 Then
                                Me.DataGridDichiaratoPercepito.Rows(CH).Cells(Num * 3 + 4).Value = 100 * FonteInfoDep(F, Num) / FonteInfo(F, Num)
                            Else
                                Me.DataGridDichiaratoPercepito.Rows(CH).Cells(Num * 3 + 4).Value = 0
                            End If
                        Next
                    End If
                Next
        Next

        Me.Enabled = True
        Me.Cursor = Cursors.Default

        ' The charts are built only after both grids are filled, because they read the percentage
        ' cells.
        CreaGrafici()
    End Sub

    Private Sub RadioButtonIstituto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonIstituto.CheckedChanged
        ' The schools grid is shown only when the report is not for the whole institute.
        Me.ScuoleDataGridView.Visible = Not Me.RadioButtonIstituto.Checked
        'mostro le scuole se non è presente l'etichetta


        If Me.RadioButtonIstituto.Checked Then
            ' With no filter, every school's processed data counts towards the totals.
            Me.DatiElaboratiBindingSource.RemoveFilter()
            ReimpostaDati()
        End If

    End Sub

    Private Sub RadioButtonScuole_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonScuole.CheckedChanged
        'se cambio scuola carico tutti dati della scuola selezionata
        If Not Me.RadioButtonScuole.Checked Then Exit Sub

        Try
            Me.DatiElaboratiBindingSource.RemoveFilter()
            ' The filter names the selected school's ID together with code 0, so the item sums in
            ' ImpostaColonneTmp see only those DatiElaborati rows.
            Me.DatiElaboratiBindingSource.Filter = "CodiceScuola = " & _
            Me.ScuoleBindingSource(Me.ScuoleBindingSource.Position)("ID") & "OR CodiceScuola = " & 0
        Catch ex As Exception
            'si verifica un errore in caricamento in WinFormResizer e genera erroore incrreggiblile
        End Try

        ' Runs even if building the filter failed, because the exception is swallowed and the
        ' previous filter has already been removed.
        ReimpostaDati()

    End Sub

    Private Sub ScuoleBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles ScuoleBindingSource.PositionChanged
        'se cambio scuola carico tutti dati della scuola selezionata
        If Not Me.RadioButtonScuole.Checked Then Exit Sub

        Try
            Me.DatiElaboratiBindingSource.RemoveFilter()
            ' Same filter as in the school radio handler, rebuilt each time the selected school
            ' changes, while in school mode only.
            Me.DatiElaboratiBindingSource.Filter = "CodiceScuola = " & _
            Me.ScuoleBindingSource(Me.ScuoleBindingSource.Position)("ID") & "OR CodiceScuola = " & 0
        Catch ex As Exception
            'si verifica un errore in caricamento in WinFormResizer e genera erroore incrreggiblile
        End Try

        ReimpostaDati()

    End Sub

    Private Sub CreaGrafici()
        Dim ColoriBarra As Color() = New Color() {Color.Yellow, Color.ForestGreen, _
        Color.Red, Color.SkyBlue, Color.Orchid, Color.Plum, _
        Color.Gold, Color.Chocolate, Color.Goldenrod, Color.GreenYellow, _
        Color.Brown}

        Dim Titolo As String = ""

        ' The chart title follows the report scope: the first institute row, or the school
        ' currently selected.
        If Me.RadioButtonIstituto.Checked Then
            Titolo = Me.IstitutoBindingSource(0)("TipologiaIstituto") & vbNewLine & _
            Me.IstitutoBindingSource(0)("NomeIstituto")
        Else
            Titolo = Me.ScuoleBindingSource(Me.ScuoleBindingSource.Position)("LivelloScolastico") & vbNewLine & _
                Me.ScuoleBindingSource(Me.ScuoleBindingSource.Position)("NomeScuole")
        End If

        ' A fresh pane each time drops the bars of the previous recalculation, which AddBar would
        ' otherwise keep adding to.
        Me.ZGC_Generale.GraphPane = New GraphPane
        Dim Grafico As GraphPane = Me.ZGC_Generale.GraphPane
        Grafico.Title.Text = Titolo
        Grafico.Title.FontSpec.FontColor = Color.Blue

        ' The Y axis is capped at 100 because every bar plots a percentage.
        Grafico.YAxis.Scale.Max = 100
        Grafico.XAxis.Title.IsVisible = False
        Grafico.YAxis.Title.IsVisible = False

        Call AggiungiBarre1()

        'definisco le labels
        ZedGraph.BarItem.CreateBarLabels(Grafico, True, "f0", "Arial", 6, Color.Black, False, False, False)

        My.Application.DoEvents()
        ' The chart controls are shown only after their first drawing.
        Me.ZGC_Generale.Visible = True

        'griglia dei dichiarati e percepiti
        Me.ZGC_DichiaratoPercepito.GraphPane = New GraphPane
        Dim Grafico2 As GraphPane = Me.ZGC_DichiaratoPercepito.GraphPane
        Grafico2.Title.Text = Titolo
        Grafico2.Title.FontSpec.FontColor = Color.Blue

        Grafico2.YAxis.Scale.Max = 100
        Grafico2.XAxis.Title.IsVisible = False
        Grafico2.YAxis.Title.IsVisible = False

        ' Four separate bar series give four bars per factor. Series 1 to 3 read the per-source
        ' percentages and series 4 reads the general percentage; the colours are Orchid,
        ' Goldenrod, GreenYellow and Red.
        Call AggiungiBarre2(ColoriBarra(4), "Dichiarato", 1)
        Call AggiungiBarre2(ColoriBarra(8), "Percepito utenti", 2)
        Call AggiungiBarre2(ColoriBarra(9), "Percepito operatori", 3)
        Call AggiungiBarre2(ColoriBarra(2), "Totale", 4)
        'definisco le labels
        ZedGraph.BarItem.CreateBarLabels(Grafico2, True, "f0", "Arial", 6, Color.Black, False, False, False)

        Me.ZGC_DichiaratoPercepito.Visible = True

    End Sub

    ''' <summary>
    ''' QualiDati selects the grid column that gives the bar height: 1, 2 and 3 read columns 4, 7
    ''' and 10 of the Dichiarato/Percepito grid, and 4 reads column 4 of the general grid. Any other
    ''' value plots zeros.
    ''' </summary>
    Private Sub AggiungiBarre2(ColoreBarre As Color, LegendaBarra As String, QualiDati As Integer)
        Dim Grafico As GraphPane = Me.ZGC_DichiaratoPercepito.GraphPane
        Dim MiaLista As New PointPairList()
        Dim LabelDes(Me.FattoriQualitaBindingSource.Count - 1) As String
        Dim i As Integer
        Dim X As Double, Y As Double
        Dim Barra As BarItem
        For i = 0 To Me.FattoriQualitaBindingSource.Count - 1
            ' The X labels are the factor numbers 1 to n, matching cell 0 of the grids, so a bar
            ' can be traced back to its grid row.
            LabelDes(i) = (i + 1).ToString
        Next
        For i = 0 To Me.FattoriQualitaBindingSource.Count - 1
            X = i
            Y = 0
            Select Case QualiDati
                Case 1 : 'dichiarato
                    ' Reads the grid by row index i, assuming the grid has a row for every factor
                    ' in FattoriQualita order, as InserisciDefinizioniGriglie builds it.
                    Y = Me.DataGridDichiaratoPercepito(4, i).Value()
                Case 2 : 'percepito utenti
                    Y = Me.DataGridDichiaratoPercepito(7, i).Value()
                Case 3 : 'percepito operatori
                    Y = Me.DataGridDichiaratoPercepito(10, i).Value()
                Case 4 : 'totale
                    Y = Me.DataGridGenerale(4, i).Value()
            End Select
            MiaLista.Add(X, Y)

        Next
        'aggiungiamo la legenda a destra

        Grafico.Legend.Position = LegendPos.Right
        Grafico.Legend.FontSpec.Size = 7
        'aggiungiamo la barre
        Barra = Grafico.AddBar(LegendaBarra, MiaLista, ColoreBarre)

        'stile del grafico
        Grafico.Chart.Fill = New Fill(Color.White, Color.LightGoldenrodYellow, 45.0F)
        'modifico l'asse X
        Grafico.XAxis.Scale.TextLabels = LabelDes
        Grafico.XAxis.Scale.FontSpec.IsBold = False
        Grafico.XAxis.Scale.FontSpec.Size = 8
        Grafico.XAxis.Scale.FontSpec.Angle = 85
        Grafico.XAxis.Type = AxisType.Text

        Grafico.YAxis.Scale.FontSpec.IsBold = False
        Grafico.YAxis.Scale.FontSpec.Size = 6

        ' AxisChange recalculates the scales after the data and axis settings have changed, so the
        ' new bars are fitted before drawing.
        Me.ZGC_DichiaratoPercepito.AxisChange()
        ' The chart is sized to the form's client area minus 20 pixels at the time of
        ' recalculation.
        Me.ZGC_DichiaratoPercepito.Size = New Drawing.Size(Me.ClientRectangle.Width - 20, Me.ClientRectangle.Height - 20)

    End Sub

    ''' <summary>
    ''' Like AggiungiBarre2, but with a single unnamed series taken from the general percentage
    ''' column.
    ''' </summary>
    Private Sub AggiungiBarre1()
        Dim Grafico As GraphPane = Me.ZGC_Generale.GraphPane
        Dim MiaLista As New PointPairList()
        Dim LabelDes(Me.FattoriQualitaBindingSource.Count - 1) As String
        Dim i As Integer
        Dim X As Double, Y As Double
        Dim Barra As BarItem
        For i = 0 To Me.FattoriQualitaBindingSource.Count - 1
            LabelDes(i) = (i + 1).ToString
        Next
        For i = 0 To Me.FattoriQualitaBindingSource.Count - 1
            X = i
            Y = Me.DataGridGenerale(4, i).Value()
            MiaLista.Add(X, Y)

        Next
        'aggiungiamo la barre
        Barra = Grafico.AddBar("", MiaLista, Color.ForestGreen)

        'stile del grafico
        Grafico.Chart.Fill = New Fill(Color.White, Color.LightGoldenrodYellow, 45.0F)
        'modifico l'asse X
        Grafico.XAxis.Scale.TextLabels = LabelDes
        Grafico.XAxis.Scale.FontSpec.IsBold = False
        Grafico.XAxis.Scale.FontSpec.Size = 8
        Grafico.XAxis.Scale.FontSpec.Angle = 85
        Grafico.XAxis.Type = AxisType.Text

        Grafico.YAxis.Scale.FontSpec.IsBold = False
        Grafico.YAxis.Scale.FontSpec.Size = 6

        Me.ZGC_Generale.AxisChange()
        Me.ZGC_Generale.Size = New Drawing.Size(Me.ClientRectangle.Width - 20, Me.ClientRectangle.Height - 20)

    End Sub

    Private Sub DataGridCriteri_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridGenerale.CellContentClick
        ' Only clicks in column 5 of the general grid export anything.
        If e.ColumnIndex <> 5 Then Exit Sub
        'stampo la classe dato il fattore di qualità
        'e lo strumento
        Dim Filtro As String = "FattoreQualita = " & e.RowIndex + 1
        Dim EstraiDati As Boolean

        ControllaPresenzaOpenOffice()
        ' Without OpenOffice the export stops before any spreadsheet is created.
        If Not OpenOfficeInstallato Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", MsgBoxStyle.Critical, "Azione annullata")
            Exit Sub
        End If
        NuovoFoglioCalcolo()
        ' Sets the shared background colour value for the spreadsheet writer, after the new sheet
        ' has been created.
        ColoreSfondoColorato = "&HFFCC00"
        'ridimensiono le colonne in alcuni casi
        ImpostaLarghezzaColonna(3, 15000)

        EstraiDati = True

        Dim RigaCorrente As Integer = 0


        'intestazione
        ScriviCellaCentro(0, RigaCorrente, "Num")
        ScriviCellaCentro(1, RigaCorrente, "Ambito")
        ScriviCellaCentro(2, RigaCorrente, "Criterio")
        ScriviCellaSinistra(3, RigaCorrente, "Variabile Operativa")
        ScriviCellaCentro(4, RigaCorrente, "Strumento")
        ScriviCellaCentro(5, RigaCorrente, "Punteggio Massimo")
        ScriviCellaCentro(6, RigaCorrente, "Punteggio")
        RigaCorrente += 1

        Me.ElencoCompletoItemBindingSource.RemoveFilter()
        ' Filtering the items source also changes what ImpostaPunteggiTotali iterates, so the
        ' filter is removed again at the end.
        Me.ElencoCompletoItemBindingSource.Filter = Filtro

        Dim Numero As String
        Dim x As Integer
        For i = 0 To Me.ElencoCompletoItemBindingSource.Count - 1
            EstraiDati = True
            'cerco se lo strumento va considerato o meno
            For x = 0 To StrumentiDaEliminare.Count - 1 Step 1
                If Me.ElencoCompletoItemBindingSource(i)("Strumento") = StrumentiDaEliminare(x) Then
                    EstraiDati = False
                End If
            Next
            If EstraiDati Then
                ' The item number joins NumProg and the sub-item order when there is one, for
                ' example 12 and 3 give "12 - 3".
                Numero = Me.ElencoCompletoItemBindingSource(i)("NumProg")
                If Not IsDBNull(Me.ElencoCompletoItemBindingSource(i)("OrdineSubitem")) Then
                    Numero &= " - " & Me.ElencoCompletoItemBindingSource(i)("OrdineSubitem")
                End If
                ' Each cell write has its own Try, so a value that cannot be written leaves that
                ' cell empty and the row is still written.
                Try
                    ScriviCellaCentro(0, RigaCorrente, Numero)
                Catch ex As Exception
                End Try

                Try
                    ScriviCellaCentro(1, RigaCorrente, Me.ElencoCompletoItemBindingSource(i)("Ambito") & "")
                Catch ex As Exception
                End Try

                Try
                    ScriviCellaCentro(2, RigaCorrente, Me.ElencoCompletoItemBindingSource(i)("Criterio"))
                Catch ex As Exception
                End Try

                Try
                    ' Concatenating with "" turns a null field into an empty string before it is
                    ' written.
                    ScriviCellaSinistra(3, RigaCorrente, Me.ElencoCompletoItemBindingSource(i)("VariabileOperativa") & "")
                Catch ex As Exception
                End Try

                Try
                    ScriviCellaCentro(4, RigaCorrente, Me.ElencoCompletoItemBindingSource(i)("Strumento") & "")
                Catch ex As Exception
                End Try

                Try
                    ScriviCellaNumero(5, RigaCorrente, Me.ElencoCompletoItemBindingSource(i)("PunteggioDomanda") & "")
                Catch ex As Exception
                End Try

                Try
                    ' Writes the average achieved score computed by ImpostaColonneTmp, which is
                    ' empty for items with no answers.
                    ScriviCellaNumero(6, RigaCorrente, Me.ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep") & "")
                Catch ex As Exception
                End Try

                RigaCorrente += 1
            End If
        Next
        Me.ElencoCompletoItemBindingSource.RemoveFilter() ' Puts back the form's own list: the totals iterate it too

    End Sub

    Private Sub DatiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatiToolStripMenuItem.Click
        Dim Titolo As String = ""

        If Me.RadioButtonIstituto.Checked Then
            ' Same scope rule as the chart title, but with a space instead of a line break, for
            ' the printed grid.
            Titolo = Me.IstitutoBindingSource(0)("TipologiaIstituto") & " " & _
            Me.IstitutoBindingSource(0)("NomeIstituto")
        Else
            Titolo = Me.ScuoleBindingSource(Me.ScuoleBindingSource.Position)("LivelloScolastico") & " " & _
                Me.ScuoleBindingSource(Me.ScuoleBindingSource.Position)("NomeScuole")
        End If

        ' Any tab other than TabPageGenerale prints the Dichiarato/Percepito grid.
        Select Case Me.TabControl1.SelectedTab.Name
            Case "TabPageGenerale" : StampaGriglia(DataGridGenerale, Titolo)
            Case Else : StampaGriglia(DataGridDichiaratoPercepito, Titolo)

        End Select

    End Sub

    Private Sub GraficoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraficoToolStripMenuItem.Click
        Select Case Me.TabControl1.SelectedTab.Name
            ' Saves the chart of the selected tab, following the same tab rule as printing.
            Case "TabPageGenerale" : Me.ZGC_Generale.SaveAsBitmap()
            Case Else : Me.ZGC_DichiaratoPercepito.SaveAsBitmap()
        End Select
    End Sub

    Private Sub ButtonReimposta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReimposta.Click
        ' Checkbox changes take effect only on a recalculation, which this button starts.
        ReimpostaDati()
    End Sub

End Class
