''' <summary>
''' Builds a general-data report that sums the loaded answer data per item and per area, shows the
''' totals in a grid and draws the area percentages as a bar chart. On load it fills the dataset
''' tables and adds four labelled rows to the ambiti grid. Once the form is shown, ReimpostaDati
''' runs ImpostaDatabasePunteggiItem, then ImpostaDatiAmbito, then CreaGraficoAmbiti.
''' ImpostaDatabasePunteggiItem writes scratch "Dep" columns on each ElencoCompletoItem row,
''' ImpostaDatiAmbito sums those columns by area into the grid, and the chart plots the grid's
''' percentage column. The two radio buttons and the school navigator change the DatiElaborati
''' filter and rerun that chain, so the report covers either the whole institute or one school.
''' </summary>
Public Class FormReportDatiGenerali
    ''' <summary>
    ''' Row labels for the ambiti grid: indices 0 to 2 are the rows that ImpostaDatiAmbito fills for
    ''' areas D, O and C, and index 3 is the grand-total row.
    ''' </summary>
    Private ListaPrimaria(3) As String

    Private Sub ChiudiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChiudiToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FormReport_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Shows the start form again whenever this report closes, whether through the menu or the
        ' window's close box.
        FormAvvio.Show()
    End Sub

    Private Sub FormReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DatiElaboratiBindingSource.DataMember = "ElencoCompletoItem_DatiElaborati" ' Mono drops a relation DataMember set during InitializeComponent
        'mappo il cursore
        Cursor = Cursors.WaitCursor

        ' DatiElaborati and ElencoCompletoItem must both be filled before the first recalculation,
        ' because the item loop reads DatiElaborati through the relation set as DataMember above.
        Me.DatiElaboratiTableAdapter.Fill(Me.ReportDataSet.DatiElaborati)
        Me.ElencoCompletoItemTableAdapter.Fill(Me.ReportDataSet.ElencoCompletoItem)
        Me.IstitutoTableAdapter.Fill(Me.ReportDataSet.Istituto)
        Me.StrumentiTableAdapter.Fill(Me.ReportDataSet.Strumenti)
        Me.ScuoleTableAdapter.Fill(Me.ReportDataSet.Scuole)
        Me.DataGridViewAmbiti.RowTemplate.Height = 35 ' Mono draws a label's line break, so a one-line row hides the second line: rows as tall as the other reports' show both
        ' Runs after the fills, so the ambiti grid already has its four rows when Shown triggers
        ' the first recalculation.
        CaricaListe()

    End Sub
    Private Sub CaricaListe()
        'ambito didattico pedagogico lista primaria
        ListaPrimaria(0) = "Ambito" & vbCrLf & "didattico - educativo"
        ListaPrimaria(1) = "Ambito" & vbCrLf & "organizzativo"
        ListaPrimaria(2) = "Ambito" & vbCrLf & "culturale - professionale"
        ListaPrimaria(3) = "Totale ambiti"

        For a As Integer = 0 To 3
            DataGridViewAmbiti.Rows.Add()
            DataGridViewAmbiti.Rows(a).Cells(0).Value = ListaPrimaria(a)
        Next
    End Sub


    Private Sub FormReport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The recalculation runs on Shown rather than Load, so the form is already visible while
        ' the loops below execute.
        ReimpostaDati()
    End Sub
    Private Sub ReimpostaDati()
        If DataGridViewPunteggiGenerali.Rows.Count < 1 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ' The form stays disabled until the end of ImpostaDatiAmbito, which restores Enabled and
        ' the cursor; the chart is drawn after that.
        Me.Enabled = False
        ImpostaDatabasePunteggiItem()
        ImpostaDatiAmbito()
        'crea grafici TERMINATA LA COSA 
        CreaGrafici()

    End Sub
    Private Sub ImpostaDatabasePunteggiItem()
        ' With no items, the Dep columns are left untouched and ImpostaDatiAmbito then writes zero
        ' totals.
        If ElencoCompletoItemBindingSource.Count < 1 Then Exit Sub


        ' First pass: for each item, the three scratch columns are reset, then the answer count
        ' and points are summed over its DatiElaborati rows.
        For i As Integer = 0 To ElencoCompletoItemBindingSource.Count - 1
            ' imposto i campi a zero 
            ElencoCompletoItemBindingSource.Position = i
            ElencoCompletoItemBindingSource(i)("PunteggioTotaleRaggiuntoDep") = 0
            ElencoCompletoItemBindingSource(i)("NumeroRisposteDep") = 0
            ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep") = 0
            For t As Integer = 0 To DatiElaboratiBindingSource.Count - 1


                'imposto numero risposte a zero se è nano 
                If IsDBNull(DatiElaboratiBindingSource(t)("NumeroRisposte")) Then
                    ' Null counts are written back as 0 into the data row, so the > 0 test below
                    ' compares a number.
                    DatiElaboratiBindingSource(t)("NumeroRisposte") = 0

                End If
                'imposto media risposte a zero se è nano 
                If DatiElaboratiBindingSource(t)("NumeroRisposte") > 0 Then

                    If IsDBNull(DatiElaboratiBindingSource(t)("MediaRisposte")) Then
                        DatiElaboratiBindingSource(t)("MediaRisposte") = 0
                    End If
                    ' Example: two rows with NumeroRisposte 3 and 2 and PunteggioRaggiunto 12 and
                    ' 6 leave NumeroRisposteDep at 5 and PunteggioTotaleRaggiuntoDep at 18.
                    ElencoCompletoItemBindingSource(i)("NumeroRisposteDep") = ElencoCompletoItemBindingSource(i)("NumeroRisposteDep") + DatiElaboratiBindingSource(t)("NumeroRisposte")

                    ElencoCompletoItemBindingSource(i)("PunteggioTotaleRaggiuntoDep") = ElencoCompletoItemBindingSource(i)("PunteggioTotaleRaggiuntoDep") + DatiElaboratiBindingSource(t)("PunteggioRaggiunto")

                End If
            Next

            ' Processes pending window messages after each item, so the disabled form keeps
            ' repainting during a long loop.
            My.Application.DoEvents()

        Next

        ' ora imposto i totali item di item usanto la media.. 
        For i As Integer = 0 To ElencoCompletoItemBindingSource.Count - 1
            ' Second pass turns the sums into a score per answer, so 18 over 5 gives 3.6. An item
            ' with no answers gets DBNull, and ImpostaDatiAmbito's > 0 test then skips it.
            If ElencoCompletoItemBindingSource(i)("NumeroRisposteDep") = 0 Then
                ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep") = DBNull.Value
            Else
                ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep") = ElencoCompletoItemBindingSource(i)("PunteggioTotaleRaggiuntoDep") / ElencoCompletoItemBindingSource(i)("NumeroRisposteDep")
            End If
        Next



    End Sub

    Private Sub ImpostaDatiAmbito()
        ' Integer totals of the question scores and Double totals of the per-answer scores, one
        ' pair per area plus one pair for all areas.
        Dim totaleD As Integer = 0
        Dim totaleRisposteD As Double = 0
        Dim totaleO As Integer = 0
        Dim totaleRisposteO As Double = 0
        Dim totaleC As Integer = 0
        Dim totaleRisposteC As Double = 0

        Dim totaletutti As Integer = 0
        Dim totaletuttiRisposte As Double = 0

        For i As Integer = 0 To ElencoCompletoItemBindingSource.Count - 1

            ' Items without answers are left out of both the area totals and the grand totals, so
            ' an unanswered question does not lower the percentage.
            If ElencoCompletoItemBindingSource(i)("NumeroRisposteDep") > 0 Then

                ' An Ambito other than D, O or C still counts in the grand total, so row 3 can
                ' exceed the sum of rows 0 to 2.
                Select Case ElencoCompletoItemBindingSource(i)("Ambito")
                    Case "D"
                        totaleD = totaleD + ElencoCompletoItemBindingSource(i)("PunteggioDomanda")
                        totaleRisposteD = totaleRisposteD + ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep")
                    Case "O"
                        totaleO = totaleO + ElencoCompletoItemBindingSource(i)("PunteggioDomanda")
                        totaleRisposteO = totaleRisposteO + ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep")
                    Case "C"
                        totaleC = totaleC + ElencoCompletoItemBindingSource(i)("PunteggioDomanda")
                        totaleRisposteC = totaleRisposteC + ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep")
                End Select

                totaletutti = totaletutti + ElencoCompletoItemBindingSource(i)("PunteggioDomanda")
                totaletuttiRisposte = totaletuttiRisposte + ElencoCompletoItemBindingSource(i)("PunteggioRisposteDep")
            End If

        Next

        ' Column 1 holds the question-score total and column 2 the per-answer score total, with
        ' rows in ListaPrimaria order.
        DataGridViewAmbiti.Rows(0).Cells(1).Value = totaleD
        DataGridViewAmbiti.Rows(1).Cells(1).Value = totaleO
        DataGridViewAmbiti.Rows(2).Cells(1).Value = totaleC
        DataGridViewAmbiti.Rows(3).Cells(1).Value = totaletutti


        DataGridViewAmbiti.Rows(0).Cells(2).Value = totaleRisposteD
        DataGridViewAmbiti.Rows(1).Cells(2).Value = totaleRisposteO
        DataGridViewAmbiti.Rows(2).Cells(2).Value = totaleRisposteC
        DataGridViewAmbiti.Rows(3).Cells(2).Value = totaletuttiRisposte


        ' Column 3 is column 2 as a percentage of column 1, so 3.6 out of 5 gives 72. The Double
        ' numerator makes this a floating-point division.
        DataGridViewAmbiti.Rows(0).Cells(3).Value = totaleRisposteD * 100 / totaleD
        DataGridViewAmbiti.Rows(1).Cells(3).Value = totaleRisposteO * 100 / totaleO
        DataGridViewAmbiti.Rows(2).Cells(3).Value = totaleRisposteC * 100 / totaleC
        DataGridViewAmbiti.Rows(3).Cells(3).Value = totaletuttiRisposte * 100 / totaletutti


        ' Re-enabling happens here, not in ReimpostaDati, so the busy state ends before the chart
        ' is drawn.
        Me.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub RadioButtonIstituto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonIstituto.CheckedChanged
        ' This handler runs both when the option is checked and when it is unchecked, and the
        ' school grid's visibility follows it either way. Only the checked case clears the filter
        ' and recalculates.
        ScuoleDataGridView.Visible = Not RadioButtonIstituto.Checked
        If Not RadioButtonIstituto.Checked Then Exit Sub
        ' With no filter, the rows of every school are summed.
        DatiElaboratiBindingSource.RemoveFilter()
        ReimpostaDati()

    End Sub

    Private Sub RadioButtonScuole_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonScuole.CheckedChanged
        ' Each handler acts only on its checked side, so a single switch between the two options
        ' triggers one recalculation, not two.
        If Not RadioButtonScuole.Checked Then Exit Sub


        Try

            DatiElaboratiBindingSource.RemoveFilter()
            ' Keeps the rows of the school at the navigator's position plus rows with CodiceScuola
            ' 0, so ID 4 gives "CodiceScuola = 4 OR CodiceScuola = 0".
            DatiElaboratiBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("ID") & " OR CodiceScuola = " & 0

        Catch ex As Exception

        End Try
        ReimpostaDati()

    End Sub


    Private Sub ScuoleBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScuoleBindingSource.PositionChanged
        ' Moving through the schools matters only in the per-school view, because the institute
        ' view applies no filter.
        If Not RadioButtonScuole.Checked Then Exit Sub

        Try
            DatiElaboratiBindingSource.RemoveFilter()
            DatiElaboratiBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("ID") & " OR CodiceScuola = " & 0
        Catch ex As Exception

        End Try

        ReimpostaDati()

    End Sub
#Region "ZEDGRAPH"

    Private Sub CreaGrafici()

        CreaGraficoAmbiti()
    End Sub




    Private Sub CreaGraficoAmbiti()


        ' A new pane on each run discards the previous bars, so repeated recalculations do not
        ' stack curves on the chart.
        ZGC_Ambiti.GraphPane = New ZedGraph.GraphPane


        Dim Pannello As ZedGraph.GraphPane = ZGC_Ambiti.GraphPane

        Pannello.Title.Text = "Ambiti"
        Pannello.Title.FontSpec.FontColor = Color.Blue

        ' The Y axis tops out at 100 because the bars plot the column-3 percentages.
        Pannello.YAxis.Scale.Max = 100

        Pannello.XAxis.Title.IsVisible = False
        Pannello.YAxis.Title.IsVisible = False
        Pannello.YAxis.MajorGrid.PenWidth = 1
        Pannello.YAxis.MajorGrid.Color = Color.LightGray
        Pannello.YAxis.MajorGrid.IsVisible = True


        'Create The XY Data Points
        Dim myPointsB As New ZedGraph.PointPairList



        ' One label per grid row, used below as the text categories of the X axis.
        Dim listavoci(DataGridViewAmbiti.RowCount - 1) As String

        For i As Integer = 0 To DataGridViewAmbiti.RowCount - 1

            Dim y As Double = 0

            Dim x = i
            ' DBNull cells are plotted as 0.
            If IsDBNull(DataGridViewAmbiti.Item(3, i).Value) Then
                y = 0
            Else
                y = DataGridViewAmbiti.Item(3, i).Value
            End If


            listavoci(i) = DataGridViewAmbiti.Item(0, i).Value.ToString
            myPointsB.Add(x, y)
        Next

        Pannello.Legend.Position = ZedGraph.LegendPos.Top
        Pannello.Legend.FontSpec.Size = 7

        Dim titolo As String = ""
        If RadioButtonIstituto.Checked Then
            ' In the institute view the legend names the bar after the first Istituto row;
            ' otherwise it uses the school at the navigator's position, with a line break between
            ' type and name.
            titolo = IstitutoBindingSource.Item(0)("TipologiaIstituto") & vbCrLf & IstitutoBindingSource.Item(0)("NomeIstituto")
        Else
            titolo = ScuoleBindingSource.Item(ScuoleBindingSource.Position)("LivelloScolastico") & vbCrLf & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("NomeScuole")
        End If

        Dim myBar As ZedGraph.BarItem = Pannello.AddBar(titolo, myPointsB, Color.Blue)

        Pannello.Chart.Fill = New ZedGraph.Fill(Color.White, Color.LightGoldenrodYellow, 45.0F)

        Pannello.XAxis.Scale.TextLabels = listavoci
        Pannello.XAxis.Scale.FontSpec.IsBold = False

        Pannello.XAxis.Scale.FontSpec.Size = 8
        Pannello.XAxis.Scale.FontSpec.Angle = 85
        Pannello.XAxis.Type = ZedGraph.AxisType.Text


        Pannello.YAxis.Scale.FontSpec.IsBold = False
        Pannello.YAxis.Scale.FontSpec.Size = 6

        ' Writes each bar's value on it without decimals ("f0"), so 72.4 shows as 72.
        ZedGraph.BarItem.CreateBarLabels(Pannello, True, "f0", "Arial", 6, Color.Black, False, False, False)


        ' AxisChange recomputes the scales after the data and labels are set. The control is then
        ' sized to the form's client area less 20 pixels on each dimension.
        ZGC_Ambiti.AxisChange()
        ZGC_Ambiti.Size = New System.Drawing.Size(Me.ClientRectangle.Width - 20, Me.ClientRectangle.Height - 20)
        ZGC_Ambiti.Visible = True

    End Sub
#End Region

    Private Sub DatiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatiToolStripMenuItem.Click

        Dim titolo As String = ""
        If RadioButtonIstituto.Checked Then
            ' Same source as the chart legend, but joined with a space for the printed heading.
            titolo = IstitutoBindingSource.Item(0)("TipologiaIstituto") & " " & IstitutoBindingSource.Item(0)("NomeIstituto")
        Else
            titolo = ScuoleBindingSource.Item(ScuoleBindingSource.Position)("LivelloScolastico") & " " & ScuoleBindingSource.Item(ScuoleBindingSource.Position)("NomeScuole")
        End If


        ' Prints the grid of the selected tab; any other tab name does nothing.
        Select Case TabControl1.SelectedTab.Name
            Case "TabPagePunteggiItem"
                ModuloStampaGriglia.StampaGriglia(DataGridViewPunteggiGenerali, titolo)
            Case "TabPageAmbiti"
                ModuloStampaGriglia.StampaGriglia(DataGridViewAmbiti, titolo)
        End Select
    End Sub


    Private Sub GraficoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraficoToolStripMenuItem.Click
        ' Only the ambiti tab has a chart to save; the item-scores case does nothing.
        Select Case TabControl1.SelectedTab.Name
            Case "TabPagePunteggiItem"
            Case "TabPageAmbiti"

                ZGC_Ambiti.SaveAsBitmap()

        End Select
    End Sub

    Private Sub ButtonRicalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)



    End Sub
End Class
