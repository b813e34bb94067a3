''' <summary>
''' Builds a report of questionnaire completion per instrument, for the whole institute or one
''' school, as a grid, a single bar chart and a multi-series comparison chart. On load the table
''' adapters fill the dataset; on Shown the grid gets one row per instrument and the comparison
''' chart is drawn. AggiornaDatiCompilazione sums the Destinatari rows that pass the current filter
''' into the grid and then redraws the single chart. The radio buttons and the school position set
''' that filter and trigger the recalculation, and both charts read their values from the grid, so
''' the grid must be filled before either chart is built.
''' </summary>
Public Class FormReportDatiCompilazione


    Private Sub ChiudiToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChiudiToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FormReport_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the report brings the start form back into view.
        FormAvvio.Show()
    End Sub


    Private Sub FormReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tables are filled here, before Shown, because every later step reads them through
        ' the binding sources.
        Me.IstitutoTableAdapter.Fill(Me.ReportDataSet.Istituto)
        Me.IstitutoTableAdapter.Fill(Me.ReportDataSet.Istituto)
        Me.DestinatariTableAdapter.Fill(Me.ReportDataSet.Destinatari)
        Me.StrumentiTableAdapter.Fill(Me.ReportDataSet.Strumenti)
        Me.ScuoleTableAdapter.Fill(Me.ReportDataSet.Scuole)

    End Sub


    Private Sub FormReport_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown

        ' The grid rows must exist first, because ImpostaDati builds its chart series from the
        ' grid's values.
        ImpostaDataGridDatiCompilazione()
        ImpostaDati()
    End Sub

    Private Sub ImpostaDati()

        ' Eleven colours, indexed by school position 0 to 10, match the cap on NumScuole below.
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

        RadioButtonScuole.Checked = True
        ' Leaving the institute option checked makes the first, blue series of the comparison
        ' chart show the unfiltered institute totals.
        RadioButtonIstituto.Checked = True

        CreaGraficoMultiplo()

        'inserisco nel grafico multiplo i dati delle scuole
        Dim NumScuole As Integer
        ' This is the last school index, not a count: 15 schools give 14, capped to 10, so
        ' positions 0 to 10 are plotted.
        NumScuole = ScuoleBindingSource.Count - 1 'dimensione array

        If NumScuole > 10 Then
            NumScuole = 10
        End If

        ' Checking this option filters Destinatari for the current school and recalculates.
        ' Assigning Position 0 when it is already 0 raises no PositionChanged, so this keeps the
        ' first school's data correct.
        RadioButtonScuole.Checked = True


        For i As Integer = 0 To NumScuole
            ' Moving the position fires ScuoleBindingSource_PositionChanged, which refilters and
            ' recomputes the grid before the next line reads it as a new series.
            ScuoleBindingSource.Position = i
            AggiungiBarreGraficoMultiplo(ColoreBarre(i))
        Next
        ' Returning to institute mode removes the filter, so the grid and the single chart end up
        ' showing the institute totals.
        RadioButtonIstituto.Checked = True


    End Sub
    ''' <summary>
    ''' Replaces the comparison pane, which discards earlier series, then adds the first series in
    ''' blue from the grid as it stands.
    ''' </summary>
    Private Sub CreaGraficoMultiplo()
        Dim GraphPane As New ZedGraph.GraphPane

        'inizializzo il grafico
        With GraphPane
            .Title.Text = "Percentuale Questionari Compilati"
            .Title.FontSpec.FontColor = Color.Blue
            .YAxis.Scale.Max = 100

            .XAxis.Title.IsVisible = False
            .YAxis.Title.IsVisible = False
        End With

        ZGC_PercentualeConfronto.GraphPane = GraphPane

        AggiungiBarreGraficoMultiplo(Color.Blue)


    End Sub

    ''' <summary>
    ''' Appends one bar series to the existing comparison pane on each call. It reads columns 0 to 2
    ''' of the grid, so the caller must recompute the grid before each call.
    ''' </summary>
    Private Sub AggiungiBarreGraficoMultiplo(ByVal ColoreBarre As Color)

        Dim GraphPane As ZedGraph.GraphPane = ZGC_PercentualeConfronto.GraphPane
        Dim PointPairList As New ZedGraph.PointPairList

        Dim TestoAsseX(DataGridDatiCompilazione.RowCount - 1) As String

        For i As Integer = 0 To DataGridDatiCompilazione.RowCount - 1 'ciclo per strumento
            Dim x As Double = i
            Dim y As Double = 0

            ' Instruments with no recipients plot at 0 rather than dividing by zero.
            If IsDBNull(DataGridDatiCompilazione(1, i).Value) Or DataGridDatiCompilazione(1, i).Value = 0 Then
                y = 0
            Else
                ' Percentage completed: 30 completed out of 40 recipients gives 30 * 100 / 40 =
                ' 75.
                y = (DataGridDatiCompilazione(2, i).Value * 100) / DataGridDatiCompilazione(1, i).Value
            End If

            'e aggiungo il dato

            TestoAsseX(i) = DataGridDatiCompilazione(0, i).Value.ToString
            PointPairList.Add(x, y)
        Next i

        With GraphPane
            .Legend.Position = ZedGraph.LegendPos.Right
            .Legend.FontSpec.Size = 7
        End With

        Dim TitoloSerie As String
        TitoloSerie = ""
        If RadioButtonIstituto.Checked Then
            ' In institute mode the series is named after the first Istituto row; otherwise it
            ' uses the current school's row.
            TitoloSerie = IstitutoBindingSource.Item(0)("TipologiaIstituto") & vbNewLine & IstitutoBindingSource.Item(0)("NomeIstituto")
        Else
            TitoloSerie = ScuoleBindingSource.Item(ScuoleBindingSource.Position)("LivelloScolastico") & vbNewLine & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("NomeScuole")
        End If

        ' Each added bar series sits beside the earlier ones at the same text label, giving one
        ' group of bars per instrument.
        Dim Bar = GraphPane.AddBar(TitoloSerie, PointPairList, ColoreBarre)

        GraphPane.Chart.Fill = New ZedGraph.Fill(Color.White, Color.LightGoldenrodYellow, 45.0F)

        GraphPane.XAxis.Scale.TextLabels = TestoAsseX
        GraphPane.XAxis.Scale.FontSpec.IsBold = False
        GraphPane.XAxis.Scale.FontSpec.Size = 8
        ' The instrument codes are drawn almost vertically so that long labels do not overlap.
        GraphPane.XAxis.Scale.FontSpec.Angle = 85
        GraphPane.XAxis.Type = ZedGraph.AxisType.Text

        'scala y
        GraphPane.YAxis.Scale.FontSpec.IsBold = False
        GraphPane.YAxis.Scale.FontSpec.Size = 6

        ' The axis scales are recalculated after the data changes, before the control is resized
        ' to the form's client area less a 20-pixel margin.
        ZGC_PercentualeConfronto.AxisChange()

        ZGC_PercentualeConfronto.Size = New Size(ClientRectangle.Width - 20, ClientRectangle.Height - 20)

    End Sub


    ''' <summary>
    ''' Adds one row per instrument with its code in column 0. It runs once from Shown; calling it
    ''' again would append a second set of rows.
    ''' </summary>
    Private Sub ImpostaDataGridDatiCompilazione()
        'aggiungo le righe
        For i As Integer = 0 To StrumentiBindingSource.Count - 1 'ciclo per strumento
            DataGridDatiCompilazione.Rows.Add()
            'imposto i valori delle celle
            DataGridDatiCompilazione.Rows(i).Cells(0).Value = StrumentiBindingSource.Item(i)("CodiceStrumento")
        Next

        'ora aggiorno i valori
        AggiornaDatiCompilazione()

    End Sub

    ''' <summary>
    ''' Fills column 1 with recipients, column 2 with completed, column 3 with not completed and
    ''' column 4 with the percentage, summed over the Destinatari rows that pass the current filter.
    ''' </summary>
    Private Sub AggiornaDatiCompilazione()
        Dim CodiceStrumento As String

        ' An empty grid returns here, before the single chart is redrawn.
        If DataGridDatiCompilazione.Rows.Count < 1 Then
            Exit Sub
        End If


        'ciclo per strumento
        For i As Integer = 0 To StrumentiBindingSource.Count - 1
            'inizializzo tutti a 0
            DataGridDatiCompilazione.Rows(i).Cells(1).Value = 0
            ' The totals are reset to 0 before summing, so repeated recalculations do not pile up.
            DataGridDatiCompilazione.Rows(i).Cells(2).Value = 0
            DataGridDatiCompilazione.Rows(i).Cells(3).Value = 0

        Next


        ' Each Destinatari row is added to the grid row with the same instrument code: two rows
        ' for one code with 10 and 30 recipients give 40.
        For j As Integer = 0 To DestinatariBindingSource.Count - 1
            '   ciclo per strumento
            CodiceStrumento = DestinatariBindingSource.Item(j)("CodiceStrumento")
            For i As Integer = 0 To DataGridDatiCompilazione.Rows.Count - 1 'ciclo strumento datagrid

                'aggiorno quando trovato lo strumento
                If DataGridDatiCompilazione.Rows(i).Cells(0).Value = CodiceStrumento Then


                    DataGridDatiCompilazione.Rows(i).Cells(1).Value = DataGridDatiCompilazione.Rows(i).Cells(1).Value + DestinatariBindingSource.Item(j)("Destinatari")
                    DataGridDatiCompilazione.Rows(i).Cells(2).Value = DataGridDatiCompilazione.Rows(i).Cells(2).Value + DestinatariBindingSource.Item(j)("Compilati")
                    DataGridDatiCompilazione.Rows(i).Cells(3).Value = DataGridDatiCompilazione.Rows(i).Cells(3).Value + DestinatariBindingSource.Item(j)("NonCompletati")

                End If
            Next
        Next


        'ora aggiorno la colonna delle percentuali
        For i As Integer = 0 To StrumentiBindingSource.Count - 1
            'ciclo per strumento
            Try
                ' Two completed out of 3 gives 66.67, and CInt rounds it to 67. With 0 recipients
                ' the division yields NaN or infinity, CInt throws, and the cell is left empty.
                DataGridDatiCompilazione.Rows(i).Cells(4).Value = CInt((DataGridDatiCompilazione.Rows(i).Cells(2).Value * 100) / DataGridDatiCompilazione.Rows(i).Cells(1).Value)
            Catch ex As Exception
                'NO DATI
                DataGridDatiCompilazione.Rows(i).Cells(4).Value = ""
            End Try

        Next

        ' The single chart is rebuilt after every recalculation, so it follows radio-button and
        ' school changes.
        CreaGraficoSingolo()

    End Sub

    ''' <summary>
    ''' This handler also runs when the option is unchecked, so the school grid's visibility is
    ''' updated before the early exit.
    ''' </summary>
    Private Sub RadioButtonIstituto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonIstituto.CheckedChanged

        ScuoleDataGridView.Visible = Not RadioButtonIstituto.Checked

        If Not RadioButtonIstituto.Checked Then Exit Sub
        'Aggiorno DataSet Destinatari
        Try
            ' Removing the filter makes the sums cover every school in the institute.
            DestinatariBindingSource.RemoveFilter()
        Catch ex As Exception

        End Try


        AggiornaDatiCompilazione()

    End Sub

    ''' <summary>
    ''' Runs whenever the current school changes, but only refilters in per-school mode. During
    ''' ImpostaDati this is what supplies each school's data.
    ''' </summary>
    Private Sub ScuoleBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScuoleBindingSource.PositionChanged

        If Not RadioButtonScuole.Checked Then Exit Sub

        'aggiorno per la scuola
        'Aggiorno DataSet Destinatari
        Try
            DestinatariBindingSource.RemoveFilter()
            ' The filter keeps the current school's rows plus the rows whose CodiceScuola is 0, so
            ' those rows count for every school.
            DestinatariBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("ID") & "OR CodiceScuola = " & 0

        Catch ex As Exception

        End Try


        AggiornaDatiCompilazione()


    End Sub

    Private Sub RadioButtonScuole_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonScuole.CheckedChanged
        If Not RadioButtonScuole.Checked Then Exit Sub
        'Aggiorno DataSet Destinatari
        Try
            DestinatariBindingSource.RemoveFilter()
            ' On entering per-school mode, the filter uses whatever school is current at that
            ' moment.
            DestinatariBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("ID") & "OR CodiceScuola = " & 0
        Catch ex As Exception

        End Try

        AggiornaDatiCompilazione()
    End Sub

    ''' <summary>
    ''' A new pane is created on each call, so this chart only ever holds the one series for the
    ''' current selection, unlike the comparison chart.
    ''' </summary>
    Private Sub CreaGraficoSingolo()

        Dim GraphPane As ZedGraph.GraphPane

        ZGC_PercentualePerScuola.GraphPane = New ZedGraph.GraphPane
        GraphPane = ZGC_PercentualePerScuola.GraphPane

        'inizializzo il grafico
        With GraphPane
            .Title.Text = "Percentuale Questionari Compilati"
            .Title.FontSpec.FontColor = Color.Blue
            .YAxis.Scale.Max = 100

            .XAxis.Title.IsVisible = False
            .YAxis.Title.IsVisible = False

            .YAxis.MajorGrid.PenWidth = 1.0F
            .YAxis.MajorGrid.Color = Color.LightGray
            .YAxis.MajorGrid.IsVisible = True
        End With

        'inizializzo i dati da plottare
        Dim PointPairList As New ZedGraph.PointPairList

        Dim TestoAsseX(DataGridDatiCompilazione.RowCount - 1) As String

        For i As Integer = 0 To DataGridDatiCompilazione.RowCount - 1 'ciclo per strumento

            Dim x As Double = i
            Dim y As Double = 0

            If IsDBNull(DataGridDatiCompilazione(1, i).Value) Or DataGridDatiCompilazione(1, i).Value = 0 Then
                y = 0
            Else
                y = (DataGridDatiCompilazione(2, i).Value * 100) / DataGridDatiCompilazione(1, i).Value
            End If

            'e aggiungo il dato

            TestoAsseX(i) = DataGridDatiCompilazione(0, i).Value.ToString
            PointPairList.Add(x, y)
        Next i

        With GraphPane
            .Legend.Position = ZedGraph.LegendPos.Right
            .Legend.FontSpec.Size = 7
        End With

        Dim TitoloSerie As String
        TitoloSerie = ""
        If RadioButtonIstituto.Checked Then
            TitoloSerie = IstitutoBindingSource.Item(0)("TipologiaIstituto") & vbNewLine & IstitutoBindingSource.Item(0)("NomeIstituto")
        Else
            TitoloSerie = ScuoleBindingSource.Item(ScuoleBindingSource.Position)("LivelloScolastico") & vbNewLine & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("NomeScuole")
        End If

        Dim Bar = GraphPane.AddBar(TitoloSerie, PointPairList, Color.Blue)

        GraphPane.Chart.Fill = New ZedGraph.Fill(Color.White, Color.LightGoldenrodYellow, 45.0F)

        GraphPane.XAxis.Scale.TextLabels = TestoAsseX
        GraphPane.XAxis.Scale.FontSpec.IsBold = False
        GraphPane.XAxis.Scale.FontSpec.Size = 8
        GraphPane.XAxis.Scale.FontSpec.Angle = 85
        GraphPane.XAxis.Type = ZedGraph.AxisType.Text

        'scala y
        GraphPane.YAxis.Scale.FontSpec.IsBold = False
        GraphPane.YAxis.Scale.FontSpec.Size = 6


        ' Each bar is labelled with its value in "f0" format, so 66.67 appears as 67.
        ZedGraph.BarItem.CreateBarLabels(GraphPane, True, "f0", "Arial", 6, Color.Black, False, False, False)

        ZGC_PercentualePerScuola.AxisChange()

        ZGC_PercentualePerScuola.Size = New Size(ClientRectangle.Width - 20, ClientRectangle.Height - 20)

    End Sub

    Private Sub DatiToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DatiToolStripMenuItem.Click

        'verifico qual'è il tab selezionato
        ' Tabs are identified by Name, so renaming a tab page changes which branch runs.
        Select Case TabControl1.SelectedTab.Name
            Case "TabPageDatiCompilazione"
                Dim titolo As String
                titolo = ""
                If RadioButtonIstituto.Checked Then
                    ' The print title joins type and name with a space, whereas the chart titles
                    ' use a line break.
                    titolo = IstitutoBindingSource.Item(0)("TipologiaIstituto") & " " & IstitutoBindingSource.Item(0)("NomeIstituto")
                Else
                    titolo = ScuoleBindingSource.Item(ScuoleBindingSource.Position)("LivelloScolastico") & " " & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("NomeScuole")
                End If
                StampaGriglia(Me.DataGridDatiCompilazione, titolo)

            Case Else

        End Select

    End Sub

    Private Sub GraficoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GraficoToolStripMenuItem.Click
        'verifico qual'è il tab selezionato
        Select Case TabControl1.SelectedTab.Name
            Case "TabPageDatiCompilazione"
                ' Each tab exports its own chart; other tabs do nothing.
                ZGC_PercentualePerScuola.SaveAsBitmap()
            Case "TabPageConfronto"
                ZGC_PercentualeConfronto.SaveAsBitmap()
            Case Else

        End Select
    End Sub

    Private Sub StampaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StampaToolStripMenuItem.Click
        ' Opening the print menu shows the grid-printing item only on the data tab, the one case
        ' DatiToolStripMenuItem_Click handles.
        If TabControl1.SelectedTab.Name = "TabPageDatiCompilazione" Then
            DatiToolStripMenuItem.Visible = True
        Else
            DatiToolStripMenuItem.Visible = False
        End If
    End Sub

    Private Sub DataGridDatiCompilazione_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridDatiCompilazione.CellContentClick

        ' Column 5 opens the document; RowIndex -1 is the header row, so header clicks are
        ' ignored.
        If e.ColumnIndex = 5 AndAlso e.RowIndex >= 0 Then
            'mando in stampa lo strumento
            For i As Integer = 0 To StrumentiBindingSource.Count - 1
                ' The instrument is matched by the code in column 0, and its NomeDocumento gives
                ' the PDF file name.
                If StrumentiBindingSource.Item(i)("CodiceStrumento") = DataGridDatiCompilazione(0, e.RowIndex).Value Then
                    ' The PDF is looked up in the strumenti folder beside the executable and
                    ' opened with its associated program; if the file is missing, Process.Start
                    ' throws and its message is shown.
                    Try
                        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\strumenti\" & StrumentiBindingSource.Item(i)("NomeDocumento") & ".pdf")
                    Catch ex As Exception
                        MsgBox("Impossibile aprire il documento: " & ex.Message, MsgBoxStyle.Exclamation, "Documento non disponibile")
                    End Try
                End If
            Next
        End If
    End Sub
End Class
