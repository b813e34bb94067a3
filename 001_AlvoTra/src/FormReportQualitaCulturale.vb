''' <summary>
''' Computes per-factor score totals for quality factors numbered above 17 and shows them in two
''' grids and two ZedGraph bar charts, for the whole institute or for one selected school. On load
''' the DataSet tables are filled and the item and factor lists are filtered. On first show every
''' instrument is checked, one grid row is created per factor, and ReimpostaDati runs. ReimpostaDati
''' first averages each item's linked answer rows into temporary columns, then adds those averages
''' per factor and per source group, writes sums and percentages into the grids, and rebuilds the
''' charts from the grid cells. The school controls change the filter on the answer rows and
''' recompute. The field StrumentiDaEliminare is rebuilt at each recompute and is also used when
''' exporting one factor's items to a spreadsheet.
''' </summary>
Public Class FormReportQualitaCulturale

    ''' <summary>
    ''' Closing the form here still runs FormReport_FormClosing, which shows FormAvvio again.
    ''' </summary>
    Private Sub ChiudiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This runs on every close path, whether from the menu or the window button, so FormAvvio
    ''' reappears whenever this report is dismissed.
    ''' </summary>
    Private Sub FormReport_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' non disabilitato il comando chiudi per dare la possibilita di chiudere solo questo form senza nessun altro
        FormAvvio.Show()

    End Sub

    Private Sub FormReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DatiElaboratiBindingSource.DataMember = "ElencoCompletoItem_DatiElaborati" ' Mono drops a relation DataMember set during InitializeComponent
        Me.ZGC_Generale.Parent = Nothing : Me.ZGC_Generale.Parent = Me.Panel2 ' Mono leaves the window of a chart hidden by the designer off the form: re-parenting shows it

        ' recupera gli elenchi
        Me.FattoriQualitaTableAdapter.Fill(Me.ReportDataSet.FattoriQualita)

        ' On the normal path this wait cursor stays until ImpostaPunteggiTotali restores the
        ' default at the end of the first computation started from FormReport_Shown.
        Me.Cursor = Cursors.WaitCursor

        ' DatiElaborati and ElencoCompletoItem feed the per-item averages, while Istituto and
        ' Scuole supply the chart and print titles.
        Me.DatiElaboratiTableAdapter.Fill(Me.ReportDataSet.DatiElaborati)
        Me.ElencoCompletoItemTableAdapter.Fill(Me.ReportDataSet.ElencoCompletoItem)
        Me.IstitutoTableAdapter.Fill(Me.ReportDataSet.Istituto)
        Me.StrumentiTableAdapter.Fill(Me.ReportDataSet.Strumenti)
        Me.ScuoleTableAdapter.Fill(Me.ReportDataSet.Scuole)


        ' elimina ambiti AD IDS IDG IDSGA IFS
        ElencoCompletoItemBindingSource.Filter = "FattoreQualita > " & 17

        ' Both the item list and the factor list keep only factors above 17, so the grid rows
        ' built from the factor list and the items summed into them cover the same factors.
        FattoriQualitaBindingSource.Filter = "ID > " & 17

    End Sub

    Private Sub FormReport_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Dim i As Integer

        ' Every instrument is checked before the first computation, so none starts out in
        ' StrumentiDaEliminare.
        For i = 0 To CheckedListBoxStrumenti.Items.Count - 1

            ' ricava lo stato
            Dim stato As CheckState = CheckedListBoxStrumenti.GetItemCheckState(i)

            ' cambialo
            stato = CheckState.Checked

            ' reinseriscilo
            CheckedListBoxStrumenti.SetItemCheckState(i, stato)

        Next

        ' The grid rows must exist before ReimpostaDati, which exits without computing when
        ' DataGridGenerale is empty.
        InserisciDefinizioniGriglie()

        ReimpostaDati()

    End Sub

    ''' <summary>
    ''' Recomputes everything in two steps: per-item averages, then per-factor totals and charts.
    ''' The form disabled here is re-enabled, and the cursor restored, only at the end of
    ''' ImpostaPunteggiTotali.
    ''' </summary>
    Private Sub ReimpostaDati()

        If DataGridGenerale.Rows.Count < 1 Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Me.Enabled = False

        ' inserisce i valori sulle colonne temporanee
        ImpostaColonneTmp()

        ' recupera i punteggi
        ImpostaPunteggiTotali()

    End Sub

    ''' <summary>
    ''' Adds one row per filtered factor to each grid in the same order, so row i of both grids
    ''' describes the same factor; ImpostaPunteggiTotali and the chart builders rely on that shared
    ''' index.
    ''' </summary>
    Private Sub InserisciDefinizioniGriglie()

        Dim i As Integer

        For i = 0 To FattoriQualitaBindingSource.Count - 1

            ' griglia generale 
            DataGridGenerale.Rows.Add()
            ' The factor number is derived from the position, not read from the factor row: the
            ' first factor gets 0 + 1 + 17 = 18 and the third gets 20. Totals are matched to rows
            ' by this number, and the export handler reverses it as RowIndex + 18.
            DataGridGenerale.Rows(i).Cells(0).Value = i + 1 + 17
            DataGridGenerale.Rows(i).Cells(1).Value = FattoriQualitaBindingSource.Item(i)("FattoreQualita")

            ' griglia dichiarato / percepito
            DataGridDichiaratoPercepito.Rows.Add()
            DataGridDichiaratoPercepito.Rows(i).Cells(0).Value = i + 1 + 17
            DataGridDichiaratoPercepito.Rows(i).Cells(1).Value = FattoriQualitaBindingSource.Item(i)("FattoreQualita")

        Next

    End Sub

    ''' <summary>
    ''' For each item, totals the answer rows linked to it and stores their response count, score
    ''' sum and average in the Dep columns, which ImpostaPunteggiTotali and the export then read.
    ''' </summary>
    Private Sub ImpostaColonneTmp()

        Dim i As Integer
        Dim K As Integer

        If ElencoCompletoItemBindingSource.Count < 1 Then
            Exit Sub
        End If

        For i = 0 To ElencoCompletoItemBindingSource.Count - 1
            ' Moving the parent position makes the DatiElaborati binding source, bound through the
            ' relation DataMember, list the answer rows of item i, further narrowed by any school
            ' filter.
            ElencoCompletoItemBindingSource.Position = i

            ' The Dep columns are reset first because the loop below accumulates into them, and
            ' each recompute must start from zero.
            ElencoCompletoItemBindingSource.Item(i)("PunteggioTotaleRaggiuntoDep") = 0
            ElencoCompletoItemBindingSource.Item(i)("NumeroRisposteDep") = 0
            ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep") = 0

            For K = 0 To DatiElaboratiBindingSource.Count - 1
                ' A null response count is written back as 0 into the row itself so the comparison
                ' can run; rows with no responses add nothing to the item.
                If IsDBNull(DatiElaboratiBindingSource.Item(K)("NumeroRisposte")) = True Then
                    DatiElaboratiBindingSource.Item(K)("NumeroRisposte") = 0
                End If
                If DatiElaboratiBindingSource.Item(K)("NumeroRisposte") > 0 Then

                    If IsDBNull(DatiElaboratiBindingSource.Item(K)("MediaRisposte")) = True Then
                        DatiElaboratiBindingSource.Item(K)("MediaRisposte") = 0
                    End If

                    ' Example: two linked rows with 4 and 6 responses and achieved scores 12 and
                    ' 18 give NumeroRisposteDep 10 and PunteggioTotaleRaggiuntoDep 30.
                    ElencoCompletoItemBindingSource.Item(i)("NumeroRisposteDep") = ElencoCompletoItemBindingSource.Item(i)("NumeroRisposteDep") + DatiElaboratiBindingSource.Item(K)("NumeroRisposte")

                    ElencoCompletoItemBindingSource.Item(i)("PunteggioTotaleRaggiuntoDep") = ElencoCompletoItemBindingSource.Item(i)("PunteggioTotaleRaggiuntoDep") + DatiElaboratiBindingSource.Item(K)("PunteggioRaggiunto")

                End If
            Next
            ' This lets the window process pending messages between items while the form is
            ' disabled.
            My.Application.DoEvents()
        Next

        ' The second pass turns the totals into an average score per response: in the example
        ' above, 30 / 10 = 3. Items with no counted responses get DBNull, which
        ' ImpostaPunteggiTotali skips, and which differs from a real average of 0.
        For i = 0 To ElencoCompletoItemBindingSource.Count - 1
            If ElencoCompletoItemBindingSource.Item(i)("NumeroRisposteDep") = 0 Then
                ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep") = System.DBNull.Value
            Else
                ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep") = ElencoCompletoItemBindingSource.Item(i)("PunteggioTotaleRaggiuntoDep") / ElencoCompletoItemBindingSource.Item(i)("NumeroRisposteDep")
            End If

        Next

    End Sub

    ''' <summary>
    ''' Holds the names of instruments that were unchecked at the last ImpostaPunteggiTotali run.
    ''' Items using them are left out of the totals and the export, so the export follows the check
    ''' states of the last recompute rather than the current ones.
    ''' </summary>
    Dim StrumentiDaEliminare() As String


    ''' <summary>
    ''' Adds the per-item averages into per-factor totals, fills both grids with sums and
    ''' percentages, then rebuilds the charts. The arrays are indexed by factor number, so factor
    ''' numbers must stay within 0 to 100.
    ''' </summary>
    Private Sub ImpostaPunteggiTotali()

        ' filtro ambito dei dati
        Dim DatiFiltroAmbito As Integer = 0

        ' filtro fattore di qualita
        Dim DatifiltroFattore As Integer = 0

        Dim autorizzazione As Boolean

        ' filtro criterio se istituto scuole o entrambi
        Dim DatifiltroCriterio As Integer = 0

        Dim i As Integer
        Dim j As Integer

        Dim dati() As Double

        Dim dep() As Double
        Dim k As Integer
        Dim datingr(,) As Double
        Dim deping(,) As Double


        ' Two passes run over the check list: the first counts unchecked instruments to size the
        ' array and the second fills it. With none unchecked, ReDim to -1 gives an empty array and
        ' the exclusion loops below do nothing.
        For i = 0 To CheckedListBoxStrumenti.Items.Count - 1

            ' ricava lo stato
            Dim stato As CheckState = CheckedListBoxStrumenti.GetItemCheckState(i)

            If stato = CheckState.Unchecked Then
                j = j + 1
            End If

        Next

        ReDim StrumentiDaEliminare(j - 1)

        j = 0

        For i = 0 To CheckedListBoxStrumenti.Items.Count - 1

            ' ricava lo stato
            Dim stato As CheckState = CheckedListBoxStrumenti.GetItemCheckState(i)

            If stato = CheckState.Unchecked Then
                StrumentiDaEliminare(j) = CheckedListBoxStrumenti.GetItemText(CheckedListBoxStrumenti.Items(i))
                j = j + 1
            End If

        Next

        autorizzazione = True


        ' dati and dep hold per-factor sums of maximum and achieved scores. datingr and deping
        ' hold the same sums split by source group in columns 0 to 2, with column 3 as a total
        ' across all groups.
        ReDim dati(100)
        ReDim dep(100)

        ReDim datingr(100, 3)
        ReDim deping(100, 3)

        For i = 0 To ElencoCompletoItemBindingSource.Count - 1

            ' Each item starts as included and is excluded only if its instrument is in
            ' StrumentiDaEliminare.
            autorizzazione = True

            For j = 0 To StrumentiDaEliminare.Count - 1
                If ElencoCompletoItemBindingSource.Item(i)("Strumento") = StrumentiDaEliminare(j) Then
                    autorizzazione = False
                End If
            Next

            ' filtra ambiti
            If autorizzazione = True Then

                Select Case ElencoCompletoItemBindingSource.Item(i)("Ambito").ToString.ToUpper
                    Case "D"
                        DatiFiltroAmbito = 0
                    Case "O"
                        DatiFiltroAmbito = 1
                    Case "C"
                        DatiFiltroAmbito = 2
                End Select

                ' filtra criteri
                Select Case ElencoCompletoItemBindingSource.Item(i)("Criterio").ToString.ToLower
                    Case "ef"
                        DatifiltroCriterio = 0
                    Case "rl"
                        DatifiltroCriterio = 2
                    Case "ez"
                        DatifiltroCriterio = 1
                    Case "fz"
                        DatifiltroCriterio = 1
                    Case "sg"
                        DatifiltroCriterio = 2
                    Case "eq"
                        DatifiltroCriterio = 0
                End Select

                ' filtra istituto o scuola
                Select Case ElencoCompletoItemBindingSource.Item(i)("Strumento").ToString
                    ' Maps the instrument to a source group (0 institute, 1 school, 2 both), and
                    ' the group picks the column of datingr and deping.
                    Case "AD", "IDS", "IFS", "IDSGA"
                        ' provenienza istituto
                        k = 0
                    Case "FgS", "ISDis", "QAPC1", "QAPC2", "TAPC", "QGDis", "QG"
                        ' provenienza scuola
                        k = 1
                    Case "FgD", "QPSegr", "QDC", "QDSost", "QAE", "QCS"
                        ' provenienza entrambi
                        k = 2
                End Select

                ' Only items with ambito C and a computed average are added. Items with no counted
                ' responses contribute neither their maximum nor their score, so they do not lower
                ' the percentage.
                If ElencoCompletoItemBindingSource.Item(i)("Ambito") = "C" Then
                    If IsDBNull(ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep")) = False Then

                        ' somma fattoriQualità
                        ' le somme possibili sono solo
                        ' q per la coerenza 
                        ' f somma di d + o


                        ' passo 1 somma sulla q corretta
                        j = CInt(ElencoCompletoItemBindingSource.Item(i)("FattoreQualita"))
                        ' Example: two items of factor 20 with PunteggioDomanda 10 each and
                        ' averages 6 and 9 give dati(20) = 20 and dep(20) = 15.
                        dati(j) = dati(j) + ElencoCompletoItemBindingSource.Item(i)("PunteggioDomanda")
                        dep(j) = dep(j) + ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep")


                        ' passo 2 somma sulla q e su i tre criteri possibili
                        datingr(j, k) = datingr(j, k) + ElencoCompletoItemBindingSource.Item(i)("PunteggioDomanda")
                        deping(j, k) = deping(j, k) + ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep")

                        ' passo 3 somma su tutte le f

                        datingr(j, 3) = datingr(j, 3) + ElencoCompletoItemBindingSource.Item(i)("PunteggioDomanda")
                        deping(j, 3) = deping(j, 3) + ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep")

                    End If

                End If

            End If

        Next


        ' Each factor number from 0 to 100 is looked up among the grid rows by the number in
        ' column 0, and numbers with no row are ignored. The same row index is then used in the
        ' second grid.
        For j = 0 To 100
                For i = 0 To DataGridGenerale.Rows.Count - 1

                    If DataGridGenerale.Rows(i).Cells(0).Value = j Then

                        DataGridGenerale.Rows(i).Cells(2).Value = dati(j)
                        DataGridGenerale.Rows(i).Cells(3).Value = dep(j)
                        ' This is the percentage of the maximum reached: with the example above,
                        ' 15 * 100 / 20 = 75. A factor with no counted items shows 0 instead of
                        ' dividing by zero.
                        If dati(j) > 0 Then
                            DataGridGenerale.Rows(i).Cells(4).Value = dep(j) * 100 / dati(j)
                        Else
                            DataGridGenerale.Rows(i).Cells(4).Value = 0

                        End If


                        ' Each source group k fills three adjacent columns starting at k * 3 + 2:
                        ' group 0 uses columns 2 to 4, group 1 columns 5 to 7, and group 2 columns
                        ' 8 to 10. Column 3 of the arrays is not written to this grid.
                        For k = 0 To 2

                            DataGridDichiaratoPercepito.Rows(i).Cells(k * 3 + 2).Value = datingr(j, k)
                            DataGridDichiaratoPercepito.Rows(i).Cells(k * 3 + 3).Value = deping(j, k)
                            If datingr(j, k) > 0 Then
                                DataGridDichiaratoPercepito.Rows(i).Cells(k * 3 + 4).Value = deping(j, k) * 100 / datingr(j, k)
                            Else
                                DataGridDichiaratoPercepito.Rows(i).Cells(k * 3 + 4).Value = 0
                            End If

                        Next
                    End If
                Next
        Next

        ' The charts are built after the grids because they read their values from the grid cells.
        Me.Enabled = True
        Me.Cursor = Cursors.Default

        CreaGrafici()

    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both buttons when the choice switches, and each handler returns on
    ''' its unchecked side, so the data is recomputed once per switch.
    ''' </summary>
    Private Sub RadioButtonIstituto_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonIstituto.CheckedChanged

        ScuoleDataGridView.Visible = Not RadioButtonIstituto.Checked

        If RadioButtonIstituto.Checked = False Then
            Exit Sub
        End If

        ' Institute mode removes the school filter, so every answer row linked to an item is
        ' counted.
        DatiElaboratiBindingSource.RemoveFilter()

        ReimpostaDati()

    End Sub

    Private Sub RadioButtonScuole_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonScuole.CheckedChanged

        If RadioButtonScuole.Checked = False Then
            Exit Sub
        End If

        Try
            DatiElaboratiBindingSource.RemoveFilter()
            ' Keeps the answer rows of the selected school plus those with CodiceScuola 0. Any
            ' exception here is ignored, and the recompute still runs with whatever filter is then
            ' in place.
            DatiElaboratiBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("ID") & "OR CodiceScuola = " & 0
        Catch ex As Exception

        End Try

        ReimpostaDati()

    End Sub


    ''' <summary>
    ''' Choosing another school recomputes only in schools mode; in institute mode the position
    ''' change is ignored.
    ''' </summary>
    Private Sub ScuoleBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles ScuoleBindingSource.PositionChanged

        If RadioButtonScuole.Checked = False Then
            Exit Sub
        End If

        Try
            DatiElaboratiBindingSource.RemoveFilter()
            DatiElaboratiBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("ID") & "OR CodiceScuola = " & 0
        Catch ex As Exception

        End Try

        ReimpostaDati()

    End Sub

    ''' <summary>
    ''' Rebuilds both charts from the grid values computed just before. New GraphPane objects
    ''' replace the old ones, so bars from a previous computation do not pile up.
    ''' </summary>
    Private Sub CreaGrafici()

        Dim ColoriBarre(10) As Drawing.Color
        ColoriBarre(0) = Drawing.Color.Yellow
        ColoriBarre(1) = Drawing.Color.ForestGreen
        ColoriBarre(2) = Drawing.Color.Red
        ColoriBarre(3) = Drawing.Color.SkyBlue
        ColoriBarre(4) = Drawing.Color.Orchid
        ColoriBarre(5) = Drawing.Color.Plum
        ColoriBarre(6) = Drawing.Color.Gold
        ColoriBarre(7) = Drawing.Color.Chocolate
        ColoriBarre(8) = Drawing.Color.Goldenrod
        ColoriBarre(9) = Drawing.Color.GreenYellow
        ColoriBarre(10) = Drawing.Color.Brown

        Dim titolo As String = ""

        If RadioButtonIstituto.Checked = True Then


            titolo = IstitutoBindingSource.Item(0)("TipologiaIstituto") & vbCrLf & IstitutoBindingSource.Item(0)("NomeIstituto")

        Else
            titolo = ScuoleBindingSource.Item(ScuoleBindingSource.Position)("LivelloScolastico") & vbCrLf & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("NomeScuole")
        End If

        ZGC_Generale.GraphPane = New ZedGraph.GraphPane()
        With ZGC_Generale.GraphPane
            .Title.Text = titolo
            .Title.FontSpec.FontColor = Drawing.Color.Blue

            ' The Y scale tops out at 100 because the bars show percentages.
            .YAxis.Scale.Max = 100

            .XAxis.Title.IsVisible = False
            .YAxis.Title.IsVisible = False


            ' AggiungiBarre1 works on ZGC_Generale.GraphPane, so it must run after the pane has
            ' been replaced above.
            AggiungiBarre1()


            ' Labels each bar with its value in whole numbers, using the "f0" format.
            ZedGraph.BarItem.CreateBarLabels(ZGC_Generale.GraphPane, True, "f0", "Arial", 6, Drawing.Color.Black, False, False, False)

            My.Application.DoEvents()

        End With

        ZGC_Generale.Visible = True


        ZGC_DichiaratoPercepito.GraphPane = New ZedGraph.GraphPane()

        With ZGC_DichiaratoPercepito.GraphPane
            .Title.Text = titolo
            .Title.FontSpec.FontColor = Drawing.Color.Blue

            .YAxis.Scale.Max = 100

            .XAxis.Title.IsVisible = False
            .YAxis.Title.IsVisible = False



        End With

        ' Adds four series, one bar per factor each: the percentage columns 4, 7 and 10 of
        ' DataGridDichiaratoPercepito for source groups 0, 1 and 2, then the overall percentage
        ' from column 4 of DataGridGenerale.
        AggiungiBarre2(ColoriBarre(4), "Dichiarato", 1)
        AggiungiBarre2(ColoriBarre(8), "Percepito utenti", 2)
        AggiungiBarre2(ColoriBarre(9), "Percepito operatori", 3)
        AggiungiBarre2(ColoriBarre(2), "Totale", 4)
        ZedGraph.BarItem.CreateBarLabels(ZGC_DichiaratoPercepito.GraphPane, True, "f0", "Arial", 6, Drawing.Color.Black, False, False, False)

        ZGC_DichiaratoPercepito.Visible = True

    End Sub

    ''' <summary>
    ''' Adds one bar series to the second chart, with QualiDati picking the source column. Any value
    ''' other than 1 to 4 leaves y at 0, giving zero-height bars.
    ''' </summary>
    Private Sub AggiungiBarre2(ByVal ColoreBarre As Drawing.Color, ByVal LegendaBarra As String, ByVal QualiDati As Integer)
        Dim g As ZedGraph.GraphPane = Me.ZGC_DichiaratoPercepito.GraphPane

        Dim list As ZedGraph.PointPairList = New ZedGraph.PointPairList()

        Dim TestoAsse(FattoriQualitaBindingSource.Count - 1) As String

        Dim i As Integer
        For i = 0 To FattoriQualitaBindingSource.Count - 1
            ' The X labels are positions 1, 2, 3 and so on, not factor numbers: factor 18 is shown
            ' as 1.
            TestoAsse(i) = (i + 1).ToString
        Next

        Dim x As Double, y As Double

        For i = 0 To FattoriQualitaBindingSource.Count - 1
            x = i
            y = 0

            Select Case QualiDati
                Case 1
                    ' Grid row i is read for factor position i, which matches because the grid
                    ' rows were added in factor-list order.
                    y = DataGridDichiaratoPercepito.Item(4, i).Value
                Case 2
                    y = DataGridDichiaratoPercepito.Item(7, i).Value
                Case 3
                    y = DataGridDichiaratoPercepito.Item(10, i).Value
                Case 4
                    y = DataGridGenerale.Item(4, i).Value
            End Select

            list.Add(x, y)
        Next

        Dim curve As ZedGraph.BarItem
        g.Legend.Position = ZedGraph.LegendPos.Right
        g.Legend.FontSpec.Size = 7
        curve = g.AddBar(LegendaBarra, list, ColoreBarre)

        g.Chart.Fill = New ZedGraph.Fill(Color.White, Color.LightGoldenrodYellow, 45.0F)

        ' ScaleXAxis.
        g.XAxis.Scale.TextLabels = TestoAsse ' Return an array of strings with your x labels

        Me.ZGC_DichiaratoPercepito.GraphPane.XAxis.Scale.FontSpec.IsBold = False
        Me.ZGC_DichiaratoPercepito.GraphPane.XAxis.Scale.FontSpec.Size = 8
        Me.ZGC_DichiaratoPercepito.GraphPane.XAxis.Scale.FontSpec.Angle = 0


        ' With a text axis, the points are placed at the label positions rather than at their x
        ' values read as numbers.
        g.XAxis.Type = ZedGraph.AxisType.Text 'Make sure the curve's xaxis type is text

        Me.ZGC_DichiaratoPercepito.GraphPane.YAxis.Scale.FontSpec.IsBold = False
        Me.ZGC_DichiaratoPercepito.GraphPane.YAxis.Scale.FontSpec.Size = 6

        ' AxisChange recalculates the scale ranges for the bars just added.
        Me.ZGC_DichiaratoPercepito.AxisChange()


        Me.ZGC_DichiaratoPercepito.Size = New Drawing.Size(Me.ClientRectangle.Width - 20, Me.ClientRectangle.Height - 20)

    End Sub

    ''' <summary>
    ''' Builds the single series of the first chart from percentage column 4 of DataGridGenerale,
    ''' one bar per factor, with an empty legend entry.
    ''' </summary>
    Private Sub AggiungiBarre1()
        Dim g As ZedGraph.GraphPane = Me.ZGC_Generale.GraphPane

        Dim list As ZedGraph.PointPairList = New ZedGraph.PointPairList()

        Dim TestoAsse(FattoriQualitaBindingSource.Count - 1) As String

        Dim i As Integer
        For i = 0 To FattoriQualitaBindingSource.Count - 1
            TestoAsse(i) = (i + 1).ToString
        Next

        Dim x As Double, y As Double

        For i = 0 To FattoriQualitaBindingSource.Count - 1
            x = i
            y = DataGridGenerale.Item(4, i).Value
            list.Add(x, y)
        Next

        Dim curve As ZedGraph.BarItem

        curve = g.AddBar("", list, Color.ForestGreen)

        g.Chart.Fill = New ZedGraph.Fill(Color.White, Color.LightGoldenrodYellow, 45.0F)

        ' ScaleXAxis.
        g.XAxis.Scale.TextLabels = TestoAsse ' Return an array of strings with your x labels


        Me.ZGC_Generale.GraphPane.XAxis.Scale.FontSpec.IsBold = False
        Me.ZGC_Generale.GraphPane.XAxis.Scale.FontSpec.Size = 8
        Me.ZGC_Generale.GraphPane.XAxis.Scale.FontSpec.Angle = 0


        g.XAxis.Type = ZedGraph.AxisType.Text 'Make sure the curve's xaxis type is text
        Me.ZGC_Generale.GraphPane.YAxis.Scale.FontSpec.IsBold = False
        Me.ZGC_Generale.GraphPane.YAxis.Scale.FontSpec.Size = 6

        Me.ZGC_Generale.AxisChange()


        Me.ZGC_Generale.Size = New Drawing.Size(Me.ClientRectangle.Width - 20, Me.ClientRectangle.Height - 20)

    End Sub

    ''' <summary>
    ''' A click in column 5 of the overall grid exports that factor's items to a new spreadsheet;
    ''' clicks on other columns do nothing.
    ''' </summary>
    Private Sub DataGridCriteri_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridGenerale.CellContentClick

        If e.ColumnIndex <> 5 Then
            Exit Sub
        End If

        Dim autorizzazione As Boolean

        ' The factor number is recovered from the row index with the same offset used when the
        ' rows were created: row 0 is factor 18.
        Dim FiltroRb As String = "FattoreQualita = " & e.RowIndex + 18

        ControllaPresenzaOpenOffice()

        ' The export stops with a message when OpenOfficeInstallato is false after the check
        ' above.
        If OpenOfficeInstallato = False Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", vbCritical, "Azione annullata")
            Exit Sub
        End If

        NuovoFoglioCalcolo()

        ColoreSfondoColorato = "&HFFCC00"

        ImpostaLarghezzaColonna(3, 15000)

        Dim i As Integer
        Dim j As Integer
        autorizzazione = True


        Dim k As Integer

        k = 0

        ' Row 0 of the sheet holds the headers, and k then tracks the next free sheet row. Column
        ' 3 was widened for the long text.
        ScriviCellaCentro(0, k, "Num")
        ScriviCellaCentro(1, k, "Ambito")
        ScriviCellaCentro(2, k, "Criterio")
        ScriviCellaSinistra(3, k, "Variabile Operativa")
        ScriviCellaCentro(4, k, "Strumento")
        ScriviCellaCentro(5, k, "Punteggio Massimo")
        ScriviCellaCentro(6, k, "Punteggio")

        k = k + 1

        ' The item list is temporarily narrowed to this single factor, replacing the form's filter
        ' of factors above 17.
        ElencoCompletoItemBindingSource.RemoveFilter()

        ElencoCompletoItemBindingSource.Filter = FiltroRb

        For i = 0 To ElencoCompletoItemBindingSource.Count - 1

            autorizzazione = True

            For j = 0 To StrumentiDaEliminare.Count - 1
                If ElencoCompletoItemBindingSource.Item(i)("Strumento") = StrumentiDaEliminare(j) Then
                    autorizzazione = False
                End If
            Next

            If autorizzazione = True Then

                Dim NumProgD As String = ElencoCompletoItemBindingSource.Item(i)("NumProg")


                ' Subitems get their order appended: for example, NumProg 12 with OrdineSubitem 3
                ' is written as "12 - 3".
                If IsDBNull(ElencoCompletoItemBindingSource.Item(i)("OrdineSubitem")) = False Then
                    NumProgD = NumProgD & " - " & ElencoCompletoItemBindingSource.Item(i)("OrdineSubitem")
                End If


                ' Each cell is written in its own Try, so a failing value skips only that cell and
                ' the rest of the row is still written.
                Try
                    ScriviCellaCentro(0, k, NumProgD)
                Catch ex As Exception
                End Try

                Try
                    ScriviCellaCentro(1, k, ElencoCompletoItemBindingSource.Item(i)("Ambito") & "")
                Catch ex As Exception
                End Try

                Try
                    ScriviCellaCentro(2, k, ElencoCompletoItemBindingSource.Item(i)("Criterio"))
                Catch ex As Exception
                End Try

                Try
                    ScriviCellaSinistra(3, k, ElencoCompletoItemBindingSource.Item(i)("VariabileOperativa") & "")
                Catch ex As Exception
                End Try

                Try
                    ScriviCellaCentro(4, k, ElencoCompletoItemBindingSource.Item(i)("Strumento") & "")
                Catch ex As Exception
                End Try

                Try
                    ScriviCellaNumero(5, k, ElencoCompletoItemBindingSource.Item(i)("PunteggioDomanda") & "")
                Catch ex As Exception
                End Try

                Try
                    ' This is the average per response computed by ImpostaColonneTmp.
                    ScriviCellaNumero(6, k, ElencoCompletoItemBindingSource.Item(i)("PunteggioRisposteDep") & "")
                Catch ex As Exception
                End Try


                ' k advances only for exported items, so excluded instruments leave no blank rows
                ' in the sheet.
                k = k + 1


                Try
                Catch ex As Exception
                End Try

            End If

        Next
        ElencoCompletoItemBindingSource.Filter = "FattoreQualita > " & 17 ' Puts back the form's own list: the totals iterate it too


    End Sub

    ''' <summary>
    ''' Prints the grid of the current tab, titled with the institute or school name on one line.
    ''' Any tab other than TabPageGenerale prints DataGridDichiaratoPercepito.
    ''' </summary>
    Private Sub DatiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DatiToolStripMenuItem.Click

        Dim titolo As String = ""

        If RadioButtonIstituto.Checked = True Then
            titolo = IstitutoBindingSource.Item(0)("TipologiaIstituto") & " " & IstitutoBindingSource.Item(0)("NomeIstituto")
        Else
            titolo = ScuoleBindingSource.Item(ScuoleBindingSource.Position)("LivelloScolastico") & " " & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("NomeScuole")
        End If

        Select Case TabControl1.SelectedTab.Name
            Case "TabPageGenerale"
                StampaGriglia(DataGridGenerale, titolo)
            Case Else
                StampaGriglia(DataGridDichiaratoPercepito, titolo)
        End Select

    End Sub

    ''' <summary>
    ''' Saves the chart of the current tab, and any tab other than TabPageGenerale saves
    ''' ZGC_DichiaratoPercepito.
    ''' </summary>
    Private Sub GraficoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GraficoToolStripMenuItem.Click

        Select Case TabControl1.SelectedTab.Name
            Case "TabPageGenerale"
                ZGC_Generale.SaveAsBitmap()
            Case Else
                ZGC_DichiaratoPercepito.SaveAsBitmap()
        End Select

    End Sub

    ''' <summary>
    ''' Recomputes with the instrument check states and school filter as they are now, which also
    ''' rebuilds StrumentiDaEliminare for later exports.
    ''' </summary>
    Private Sub ButtonReimposta_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonReimposta.Click
        ReimpostaDati()
    End Sub


End Class
