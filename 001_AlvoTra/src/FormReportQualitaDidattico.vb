' Computes per-quality-factor scores from questionnaire data and shows them in two grids and two
' bar charts. On Shown every instrument is checked and one grid row per factor is added; then
' ReimpostaDati runs ImpostaColonneTmp, then ImpostaPunteggiTotali, which ends by calling
' CreaGrafici. The radio buttons, the school list and the reset button rerun that same chain.
' Per-item averages are written into the *Dep columns of the item table, where the totals and the
' single-factor spreadsheet export both read them. Grid rows are matched to factors by the number
' in column 0, which is the factor's 1-based position in the filtered factor list.
Imports ZedGraph

Public Class FormReportQualitaDidattico
    ''' <summary>
    ''' Text of the instruments that were unchecked at the last ImpostaPunteggiTotali run, and empty
    ''' when all are checked. The export handler reuses it, so it follows the selection of the last
    ''' recompute rather than the current checkboxes.
    ''' </summary>
    Dim StrumentiDaEliminare() As String

    Private Sub ChiudiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiToolStripMenuItem.Click
        Me.Close()

    End Sub

    Private Sub FormReport_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing this form brings the start form back.
        FormAvvio.Show()

    End Sub

    Private Sub FormReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DatiElaboratiBindingSource.DataMember = "ElencoCompletoItem_DatiElaborati" ' Mono drops a relation DataMember set during InitializeComponent
        Me.ZGC_Generale.Parent = Nothing : Me.ZGC_Generale.Parent = Me.Panel2 ' Mono leaves the window of a chart hidden by the designer off the form: re-parenting shows it
        FattoriQualitaTableAdapter.Fill(Me.ReportDataSet.FattoriQualita)
        ' This wait cursor is put back to the default only at the end of ImpostaPunteggiTotali.
        Me.Cursor = Cursors.WaitCursor
        DatiElaboratiTableAdapter.Fill(Me.ReportDataSet.DatiElaborati)
        ElencoCompletoItemTableAdapter.Fill(Me.ReportDataSet.ElencoCompletoItem)
        IstitutoTableAdapter.Fill(Me.ReportDataSet.Istituto)
        StrumentiTableAdapter.Fill(Me.ReportDataSet.Strumenti)
        ScuoleTableAdapter.Fill(Me.ReportDataSet.Scuole)

        ' The item list and the factor list use the same bound, so grid rows and counted items
        ' cover the same factor numbers, and every FattoreQualita used as an array index stays
        ' well inside 0 to 100.
        ElencoCompletoItemBindingSource.Filter = "FattoreQualita < " & 10
        FattoriQualitaBindingSource.Filter = "ID < " & 10

    End Sub

    Private Sub FormReport_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Every instrument starts checked, so the first computation excludes none.
        For I As Integer = 0 To CheckedListBoxStrumenti.Items.Count - 1 Step 1
            Dim S As CheckState
            S = CheckedListBoxStrumenti.GetItemCheckState(I)
            S = CheckState.Checked
            CheckedListBoxStrumenti.SetItemCheckState(I, S)
        Next

        ' The rows must exist before ReimpostaDati runs, because it does nothing while
        ' DataGridGenerale is empty.
        InserisciDefinizioniGriglie()
        ReimpostaDati()


    End Sub

    ''' <summary>
    ''' Recomputes everything from the current filters and checkboxes. The form is disabled and the
    ''' cursor set busy here, and ImpostaPunteggiTotali re-enables and resets them, so the two calls
    ''' must stay in this order.
    ''' </summary>
    Private Sub ReimpostaDati()
        If DataGridGenerale.Rows.Count < 1 Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        Me.Enabled = False

        ImpostaColonneTmp()
        ImpostaPunteggiTotali()

    End Sub

    ''' <summary>
    ''' Adds one row per quality factor to both grids in the same order, so row X of each grid
    ''' describes the same factor. Column 0 gets the 1-based position, so the first factor gets 1,
    ''' and column 1 gets its name. Calling it again would append duplicate rows.
    ''' </summary>
    Private Sub InserisciDefinizioniGriglie()
        For I As Integer = 0 To FattoriQualitaBindingSource.Count - 1 Step 1
            DataGridGenerale.Rows.Add()
            DataGridGenerale.Rows.Item(I).Cells(0).Value = I + 1
            DataGridGenerale.Rows.Item(I).Cells(1).Value = FattoriQualitaBindingSource.Item(I).Item("FattoreQualita")

            DataGridDichiaratoPercepito.Rows.Add()
            DataGridDichiaratoPercepito.Rows.Item(I).Cells(0).Value = I + 1
            DataGridDichiaratoPercepito.Rows.Item(I).Cells(1).Value = FattoriQualitaBindingSource.Item(I).Item("FattoreQualita")

        Next


    End Sub

    ''' <summary>
    ''' Fills each item's scratch columns from its related result rows. Rows with at least one
    ''' response add NumeroRisposte to NumeroRisposteDep and PunteggioRaggiunto to
    ''' PunteggioTotaleRaggiuntoDep, and PunteggioRisposteDep is their ratio. Example: related rows
    ''' with 3 and 5 responses and 12 and 20 points give 8, 32 and 4. An item with no responses gets
    ''' DBNull, which ImpostaPunteggiTotali reads as not answered.
    ''' </summary>
    Private Sub ImpostaColonneTmp()
        If ElencoCompletoItemBindingSource.Count < 1 Then Exit Sub

        For I = 0 To ElencoCompletoItemBindingSource.Count - 1
            'inizializza i valori
            ElencoCompletoItemBindingSource.Position = I
            ElencoCompletoItemBindingSource.Item(I).Item("PunteggioTotaleRaggiuntoDep") = 0
            ElencoCompletoItemBindingSource.Item(I).Item("NumeroRisposteDep") = 0
            ElencoCompletoItemBindingSource.Item(I).Item("PunteggioRisposteDep") = 0

            For K = 0 To DatiElaboratiBindingSource.Count - 1
                ' A null count is written back into the row as 0, so the > 0 test skips it.
                If IsDBNull(DatiElaboratiBindingSource.Item(K).Item("NumeroRisposte")) Then DatiElaboratiBindingSource.Item(K).Item("NumeroRisposte") = 0
                If DatiElaboratiBindingSource.Item(K).Item("NumeroRisposte") > 0 Then

                    If IsDBNull(DatiElaboratiBindingSource.Item(K).Item("MediaRisposte")) Then DatiElaboratiBindingSource.Item(K).Item("MediaRisposte") = 0
                    ElencoCompletoItemBindingSource.Item(I).Item("NumeroRisposteDep") = ElencoCompletoItemBindingSource.Item(I).Item("NumeroRisposteDep") + DatiElaboratiBindingSource.Item(K).Item("NumeroRisposte")
                    ElencoCompletoItemBindingSource.Item(I).Item("PunteggioTotaleRaggiuntoDep") = ElencoCompletoItemBindingSource.Item(I).Item("PunteggioTotaleRaggiuntoDep") + DatiElaboratiBindingSource.Item(K).Item("PunteggioRaggiunto")

                End If
            Next
            ' Lets the form repaint between items during a long pass; ReimpostaDati has disabled
            ' the form while this runs.
            My.Application.DoEvents()

        Next

        ' The ratio is taken in a second pass, after all sums are complete. A zero count gives
        ' DBNull instead of a division by zero.
        For I = 0 To ElencoCompletoItemBindingSource.Count - 1
            If ElencoCompletoItemBindingSource.Item(I).Item("NumeroRisposteDep") = 0 Then
                ElencoCompletoItemBindingSource.Item(I).Item("PunteggioRisposteDep") = DBNull.Value
            Else
                ElencoCompletoItemBindingSource.Item(I).Item("PunteggioRisposteDep") = ElencoCompletoItemBindingSource.Item(I).Item("PunteggioTotaleRaggiuntoDep") / ElencoCompletoItemBindingSource.Item(I).Item("NumeroRisposteDep")
            End If


        Next


    End Sub

    ''' <summary>
    ''' Sums two scores per quality factor over answered items in the D area, skipping unchecked
    ''' instruments: the maximum score (PunteggioDomanda) and the averaged score
    ''' (PunteggioRisposteDep). It writes totals and percentages into both grids and redraws the
    ''' charts. The sums are also split by instrument group, with index 3 of the second dimension
    ''' holding all groups. It also undoes the disabled form and busy cursor left by ReimpostaDati.
    ''' </summary>
    Private Sub ImpostaPunteggiTotali()

        Dim Strumentidaelaborare As Boolean = True
        Dim QualeAmbito As Integer = 0
        Dim QualeCriterio As Integer = 0
        Dim QualeGruppoStrumenti As Integer = 0

        Dim nStrumentiDaEliminare As Integer = 0
        ' The checkboxes are read in two passes: the first counts the unchecked items to size the
        ' array, the second fills it. With none unchecked, ReDim to -1 leaves an empty array, so
        ' the exclusion loops below never run.
        For I As Integer = 0 To CheckedListBoxStrumenti.Items.Count - 1
            If CheckedListBoxStrumenti.GetItemCheckState(I) = CheckState.Unchecked Then nStrumentiDaEliminare = nStrumentiDaEliminare + 1
        Next
        ReDim StrumentiDaEliminare(nStrumentiDaEliminare - 1)
        nStrumentiDaEliminare = 0
        For I As Integer = 0 To CheckedListBoxStrumenti.Items.Count - 1

            If CheckedListBoxStrumenti.GetItemCheckState(I) = CheckState.Unchecked Then
                StrumentiDaEliminare(nStrumentiDaEliminare) = CheckedListBoxStrumenti.GetItemText(CheckedListBoxStrumenti.Items(I))
                nStrumentiDaEliminare = nStrumentiDaEliminare + 1

            End If
        Next

        Strumentidaelaborare = True

        ' These arrays are indexed directly by FattoreQualita, so factor numbers must lie within 0
        ' to 100.
        Dim PunteggioTotale(100) As Double
        Dim PunteggioGiudizio(100) As Double
        ' The second index is the instrument group from QualeGruppoStrumenti (0, 1 or 2). Index 3
        ' holds the sum of all three groups.
        Dim PunteggioDichiaratoPercepito(100, 3) As Double
        Dim PunteggioGiudizioDichiaratoPercepito(100, 3) As Double


        For row As Integer = 0 To ElencoCompletoItemBindingSource.Count - 1

            Strumentidaelaborare = True
            ' An item is dropped when its Strumento text equals the text of any unchecked entry.
            For X = 0 To StrumentiDaEliminare.Count - 1
                If ElencoCompletoItemBindingSource.Item(row).Item("Strumento") = StrumentiDaEliminare(X) Then Strumentidaelaborare = False
            Next

            If Strumentidaelaborare Then
                Select Case ElencoCompletoItemBindingSource.Item(row).Item("Ambito").ToString.ToUpper
                    Case Is = "D"
                        QualeAmbito = 0
                    Case Is = "O"
                        QualeAmbito = 1
                    Case Is = "C"
                        QualeAmbito = 2
                End Select

                Select Case ElencoCompletoItemBindingSource.Item(row).Item("Criterio").ToString.ToLower
                    Case Is = "ef"
                        QualeCriterio = 0
                    Case Is = "rl"
                        QualeCriterio = 2
                    Case Is = "ez"
                        QualeCriterio = 1
                    Case Is = "fz"
                        QualeCriterio = 1
                    Case Is = "sg"
                        QualeCriterio = 2
                    Case Is = "eq"
                        QualeCriterio = 0
                End Select

                ' An instrument that is not listed leaves QualeGruppoStrumenti at the value from the
                ' previous counted row, because it is not reset per row.
                Select Case ElencoCompletoItemBindingSource.Item(row).Item("Strumento").ToString
                    Case Is = "AD", "IDS", "IFS", "IDSGA"
                        QualeGruppoStrumenti = 0
                    Case Is = "FgS", "ISDis", "QAPC1", "QAPC2", "TAPC", "QGDis", "QG"
                        QualeGruppoStrumenti = 1
                    Case Is = "FgD", "QPSegr", "QDC", "QDSost", "QAE", "QCS"
                        QualeGruppoStrumenti = 2

                End Select

                ' Only rows whose Ambito is exactly "D" and that have responses (a non-null
                ' PunteggioRisposteDep) are counted.
                If ElencoCompletoItemBindingSource.Item(row).Item("Ambito") = "D" Then


                    If IsDBNull(ElencoCompletoItemBindingSource.Item(row).Item("PunteggioRisposteDep")) = False Then

                        Dim FattoreQualita As Integer = ElencoCompletoItemBindingSource.Item(row).Item("FattoreQualita")
                        ' Example: two answered items of factor 2 with PunteggioDomanda 10 and 30
                        ' and averages 6 and 24 give PunteggioTotale(2) = 40 and
                        ' PunteggioGiudizio(2) = 30, shown later as 30 * 100 / 40 = 75 percent.
                        PunteggioTotale(FattoreQualita) = PunteggioTotale(FattoreQualita) + ElencoCompletoItemBindingSource.Item(row).Item("PunteggioDomanda")
                        PunteggioGiudizio(FattoreQualita) = PunteggioGiudizio(FattoreQualita) + ElencoCompletoItemBindingSource.Item(row).Item("PunteggioRisposteDep")

                        'Punteggi per evidenziare dichiarato/percepito
                        PunteggioDichiaratoPercepito(FattoreQualita, QualeGruppoStrumenti) = PunteggioDichiaratoPercepito(FattoreQualita, QualeGruppoStrumenti) + ElencoCompletoItemBindingSource.Item(row).Item("PunteggioDomanda")
                        PunteggioGiudizioDichiaratoPercepito(FattoreQualita, QualeGruppoStrumenti) = PunteggioGiudizioDichiaratoPercepito(FattoreQualita, QualeGruppoStrumenti) + ElencoCompletoItemBindingSource.Item(row).Item("PunteggioRisposteDep")

                        'Punteggi totale
                        PunteggioDichiaratoPercepito(FattoreQualita, 3) = PunteggioDichiaratoPercepito(FattoreQualita, 3) + ElencoCompletoItemBindingSource.Item(row).Item("PunteggioDomanda")
                        PunteggioGiudizioDichiaratoPercepito(FattoreQualita, 3) = PunteggioGiudizioDichiaratoPercepito(FattoreQualita, 3) + ElencoCompletoItemBindingSource.Item(row).Item("PunteggioRisposteDep")

                    End If
                End If

            End If

        Next
        ' For each possible factor number, finds the grid row whose column 0 equals it. Rows
        ' numbered 1..n thus receive the sums of FattoreQualita 1..n, and index 0 has no row.
        For i = 0 To 100
                For X = 0 To DataGridGenerale.Rows.Count - 1
                    If DataGridGenerale.Rows.Item(X).Cells(0).Value = i Then
                        DataGridGenerale.Rows.Item(X).Cells(2).Value = PunteggioTotale(i)
                        DataGridGenerale.Rows.Item(X).Cells(3).Value = PunteggioGiudizio(i)
                        ' A factor with no counted items shows 0 percent rather than dividing by
                        ' zero.
                        If PunteggioTotale(i) > 0 Then
                            DataGridGenerale.Rows.Item(X).Cells(4).Value = PunteggioGiudizio(i) * 100 / PunteggioTotale(i)
                        Else
                            DataGridGenerale.Rows.Item(X).Cells(4).Value = 0
                        End If

                        ' Group N fills columns N*3+2 to N*3+4 with maximum, achieved and percent,
                        ' so group 0 goes in 2–4, group 1 in 5–7 and group 2 in 8–10. The same row
                        ' index X works in the second grid because both grids were built in the
                        ' same order. The all-groups sum at index 3 is not written here; the
                        ' chart's total series reads DataGridGenerale, which holds the same sums.
                        For N = 0 To 2
                            DataGridDichiaratoPercepito.Rows.Item(X).Cells(N * 3 + 2).Value = PunteggioDichiaratoPercepito(i, N)
                            DataGridDichiaratoPercepito.Rows.Item(X).Cells(N * 3 + 3).Value = PunteggioGiudizioDichiaratoPercepito(i, N)
                            If PunteggioDichiaratoPercepito(i, N) > 0 Then
                                DataGridDichiaratoPercepito.Rows.Item(X).Cells(N * 3 + 4).Value = PunteggioGiudizioDichiaratoPercepito(i, N) * 100 / PunteggioDichiaratoPercepito(i, N)
                            Else
                                DataGridDichiaratoPercepito.Rows.Item(X).Cells(N * 3 + 4).Value = 0
                            End If
                        Next

                    End If
                Next

        Next

        Me.Enabled = True
        Me.Cursor = Cursors.Default

        ' The charts are drawn from the grid cells just written, so this call must come after the
        ' loop.
        CreaGrafici()


    End Sub

    Private Sub RadioButtonIstituto_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonIstituto.CheckedChanged
        ' The school list is visible only in school mode.
        ScuoleDataGridView.Visible = Not RadioButtonIstituto.Checked
        ' Switching mode raises CheckedChanged on both buttons. Each handler acts only for the
        ' button that became checked, so one recompute runs per switch.
        If RadioButtonIstituto.Checked = False Then Exit Sub
        ' Institute mode counts the related rows of every school.
        DatiElaboratiBindingSource.RemoveFilter()

        ReimpostaDati()

    End Sub

    Private Sub RadioButtonScuole_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonScuole.CheckedChanged
        If RadioButtonScuole.Checked = False Then Exit Sub
        Try
            DatiElaboratiBindingSource.RemoveFilter()
            ' Keeps the selected school's rows plus those with CodiceScuola 0. If building the
            ' filter throws, the error is swallowed and the filter stays removed, so the totals
            ' then cover all schools.
            DatiElaboratiBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource.Item(ScuoleBindingSource.Position).Item("ID") & "OR CodiceScuola = " & 0
        Catch ex As Exception
        End Try

        ReimpostaDati()

    End Sub

    ''' <summary>
    ''' Moving through the school list recomputes only in school mode; in institute mode the
    ''' selection is ignored.
    ''' </summary>
    Private Sub ScuoleBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles ScuoleBindingSource.PositionChanged
        If RadioButtonScuole.Checked = False Then Exit Sub

        Try
            DatiElaboratiBindingSource.RemoveFilter()
            DatiElaboratiBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource.Item(ScuoleBindingSource.Position).Item("ID") & "OR CodiceScuola = " & 0
        Catch ex As Exception
        End Try

        ReimpostaDati()

    End Sub

    ''' <summary>
    ''' Rebuilds both charts from the grids. Fresh GraphPane objects replace the old ones, so bars
    ''' from earlier runs don't pile up. Only entries 2, 4, 8 and 9 of this colour table are used.
    ''' </summary>
    Private Sub CreaGrafici()
        Dim Colori(10) As Color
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


        'Grafico del percepito dei vari stakeholders
        Dim Titolo As String = ""
        If RadioButtonIstituto.Checked Then
            ' The title uses the first institute row in institute mode, and the current school
            ' otherwise.
            Titolo = IstitutoBindingSource.Item(0).Item("TipologiaIstituto") & vbCrLf & IstitutoBindingSource.Item(0).Item("NomeIstituto")
        Else
            Titolo = ScuoleBindingSource.Item(ScuoleBindingSource.Position).Item("LivelloScolastico") & vbCrLf & ScuoleBindingSource.Item(ScuoleBindingSource.Position).Item("NomeScuole")

        End If
        'max punteggio 
        ZGC_Generale.GraphPane = New GraphPane()
        Dim myPane As GraphPane = ZGC_Generale.GraphPane
        myPane.Title.Text = Titolo
        myPane.Title.FontSpec.FontColor = Color.Blue
        ' The bars are percentages, so the Y axis is capped at 100.
        myPane.YAxis.Scale.Max = 100
        myPane.XAxis.Title.IsVisible = False
        myPane.YAxis.Title.IsVisible = False


        AggiungiBarre1()

        ' Labels each bar with its value to zero decimals. It must follow AddBar because it labels
        ' only bars already in the pane.
        BarItem.CreateBarLabels(myPane, True, "f0", "Arial", 6, Color.Black, False, False, False)
        My.Application.DoEvents()
        ZGC_Generale.Visible = True

        'DICHIARATO E PERCEPITO

        ZGC_DichiaratoPercepito.GraphPane = New GraphPane()
        Dim myPane1 As GraphPane = ZGC_DichiaratoPercepito.GraphPane
        myPane1.Title.Text = Titolo
        myPane1.Title.FontSpec.FontColor = Color.Blue
        myPane1.YAxis.Scale.Max = 100
        myPane1.XAxis.Title.IsVisible = False
        myPane1.YAxis.Title.IsVisible = False

        ' The series order also fixes the legend order. QualiDati 1 to 3 read the percentage
        ' columns of instrument groups 0 to 2, and 4 reads the overall percentage.
        AggiungiBarre2(Colori(4), "Dichiarato", 1)
        AggiungiBarre2(Colori(8), "Percepito utenti", 2)
        AggiungiBarre2(Colori(9), "Percepito operatori", 3)
        AggiungiBarre2(Colori(2), "Totale", 4)
        BarItem.CreateBarLabels(myPane1, True, "f0", "Arial", 6, Color.Black, False, False, False)

        ZGC_DichiaratoPercepito.Visible = True

    End Sub

    ''' <summary>
    ''' Adds one bar series to the second chart with one point per factor. X is the row index and Y
    ''' comes from the percentage column chosen by QualiDati. The X axis is text-typed, so the
    ''' points show labels 1..n. The pane layout is set again on each of the four calls, with the
    ''' same values every time.
    ''' </summary>
    Private Sub AggiungiBarre2(ByVal ColoreBarre As Color, ByVal LegendaBarra As String, ByVal QualiDati As Integer)

        Dim myPane1 As GraphPane = ZGC_DichiaratoPercepito.GraphPane
        Dim list2 As New PointPairList()

        Dim FattQ(FattoriQualitaBindingSource.Count - 1) As String
        For J As Integer = 0 To FattoriQualitaBindingSource.Count - 1
            FattQ(J) = (J + 1).ToString
        Next


        ' Row J of each grid is read, which relies on the grids having one row per factor in list
        ' order.
        For J As Integer = 0 To FattoriQualitaBindingSource.Count - 1
            Dim X As Double = J
            Dim Y As Double = 0
            Select Case QualiDati
                Case Is = 1
                    Y = DataGridDichiaratoPercepito.Item(4, J).Value
                Case Is = 2
                    Y = DataGridDichiaratoPercepito.Item(7, J).Value
                Case Is = 3
                    Y = DataGridDichiaratoPercepito.Item(10, J).Value
                Case Is = 4
                    Y = DataGridGenerale.Item(4, J).Value

            End Select


            list2.Add(X, Y)
        Next
        myPane1.Legend.Position = LegendPos.Right
        myPane1.Legend.FontSpec.Size = 7
        Dim myCurve As BarItem = myPane1.AddBar(LegendaBarra, list2, ColoreBarre)
        myPane1.Chart.Fill = New Fill(Color.White, Color.LightGoldenrodYellow, 45.0F)
        myPane1.XAxis.Scale.TextLabels = FattQ
        myPane1.XAxis.Scale.FontSpec.IsBold = False
        myPane1.XAxis.Scale.FontSpec.Size = 8
        myPane1.XAxis.Scale.FontSpec.Angle = 0
        myPane1.XAxis.Type = ZedGraph.AxisType.Text
        myPane1.YAxis.Scale.FontSpec.IsBold = False
        myPane1.YAxis.Scale.FontSpec.Size = 6

        ' AxisChange recalculates the axis ranges after the bars are added. The chart is then
        ' sized to the form's client area minus 20 pixels each way.
        ZGC_DichiaratoPercepito.AxisChange()
        ZGC_DichiaratoPercepito.Size = New System.Drawing.Size(Me.ClientRectangle.Width - 20, Me.ClientRectangle.Height - 20)

    End Sub

    ''' <summary>
    ''' Builds the single bar series of the general chart from the percentage column 4 of
    ''' DataGridGenerale, with the same axis layout as AggiungiBarre2.
    ''' </summary>
    Private Sub AggiungiBarre1()
        Dim myPane As GraphPane = ZGC_Generale.GraphPane

        Dim list1 As New PointPairList()

        Dim FattQ(FattoriQualitaBindingSource.Count - 1) As String
        For J As Integer = 0 To FattoriQualitaBindingSource.Count - 1
            FattQ(J) = (J + 1).ToString
        Next

        For J As Integer = 0 To FattoriQualitaBindingSource.Count - 1
            Dim x As Double = J
            Dim Y As Double = DataGridGenerale.Item(4, J).Value
            list1.Add(x, Y)
        Next

        Dim myCurve1 As BarItem = myPane.AddBar("", list1, Color.ForestGreen)
        myPane.Chart.Fill = New Fill(Color.White, Color.LightGoldenrodYellow, 45.0F)
        myPane.XAxis.Scale.TextLabels = FattQ

        myPane.XAxis.Scale.FontSpec.IsBold = False
        myPane.XAxis.Scale.FontSpec.Size = 8
        myPane.XAxis.Scale.FontSpec.Angle = 0
        myPane.XAxis.Type = ZedGraph.AxisType.Text

        myPane.YAxis.Scale.FontSpec.IsBold = False
        myPane.YAxis.Scale.FontSpec.Size = 6

        ZGC_Generale.AxisChange()
        ZGC_Generale.Size = New System.Drawing.Size(Me.ClientRectangle.Width - 20, Me.ClientRectangle.Height - 20)
    End Sub

    ''' <summary>
    ''' Clicking column 5 of the general grid exports that row's factor items to a new spreadsheet,
    ''' one line per item. Row index + 1 is the factor number, matching column 0. Instruments are
    ''' excluded using StrumentiDaEliminare from the last recompute. The scores written are the
    ''' PunteggioRisposteDep values left by the last ImpostaColonneTmp.
    ''' </summary>
    Private Sub DataGridCriteri_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridGenerale.CellContentClick
        If e.ColumnIndex <> 5 Then Exit Sub
        Dim Strumentidaelaborare As Boolean
        Dim Filtro As String = "FattoreQualita = " & (e.RowIndex + 1)
        ' Without OpenOffice the export stops with a message before any sheet is created.
        ControllaPresenzaOpenOffice()
        If OpenOfficeInstallato = False Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", MsgBoxStyle.Critical, "Azione annullata")
            Exit Sub
        End If
        NuovoFoglioCalcolo()
        ColoreSfondoColorato = "&HFFCC00"
        ImpostaLarghezzaColonna(3, 15000)
        Strumentidaelaborare = True
        Dim iRiga As Integer = 0
        ' Row 0 holds the headers and item lines start at row 1.
        ScriviCellaCentro(0, iRiga, "Num")
        ScriviCellaCentro(1, iRiga, "Ambito")
        ScriviCellaCentro(2, iRiga, "Criterio")
        ScriviCellaSinistra(3, iRiga, "Variabile Operativa")
        ScriviCellaCentro(4, iRiga, "Strumento")
        ScriviCellaCentro(5, iRiga, "Punteggio Massimo")
        ScriviCellaCentro(6, iRiga, "Punteggio")
        iRiga = iRiga + 1

        ' This narrows the items to the clicked factor; the filter set at load is put back at the end.
        ElencoCompletoItemBindingSource.RemoveFilter()
        ElencoCompletoItemBindingSource.Filter = Filtro

        For I As Integer = 0 To ElencoCompletoItemBindingSource.Count - 1
            Strumentidaelaborare = True
            For X = 0 To StrumentiDaEliminare.Count - 1
                If ElencoCompletoItemBindingSource.Item(I).Item("Strumento") = StrumentiDaEliminare(X) Then Strumentidaelaborare = False
            Next

            If Strumentidaelaborare Then

                Dim Riga As String = ElencoCompletoItemBindingSource.Item(I).Item("NumProg")
                ' Sub-items get their order appended, so NumProg 12 with OrdineSubitem 3 gives "12
                ' - 3".
                If IsDBNull(ElencoCompletoItemBindingSource.Item(I).Item("OrdineSubitem")) = False Then
                    Riga = Riga & " - " & ElencoCompletoItemBindingSource.Item(I).Item("OrdineSubitem")
                End If

                ' Each cell write has its own handler, so a failing cell stays blank and the rest
                ' of the line is still written.
                Try

                    ScriviCellaCentro(0, iRiga, Riga)
                Catch ex As Exception
                End Try

                Try
                    ' Concatenating with an empty string turns a DBNull field into empty text.
                    ScriviCellaCentro(1, iRiga, ElencoCompletoItemBindingSource.Item(I).Item("Ambito") & "")
                Catch ex As Exception
                End Try

                Try
                    ScriviCellaCentro(2, iRiga, ElencoCompletoItemBindingSource.Item(I).Item("Criterio"))
                Catch ex As Exception
                End Try


                Try
                    ScriviCellaSinistra(3, iRiga, ElencoCompletoItemBindingSource.Item(I).Item("VariabileOperativa") & "")
                Catch ex As Exception
                End Try

                Try
                    ScriviCellaCentro(4, iRiga, ElencoCompletoItemBindingSource.Item(I).Item("Strumento") & "")
                Catch ex As Exception
                End Try

                Try
                    ScriviCellaNumero(5, iRiga, ElencoCompletoItemBindingSource.Item(I).Item("PunteggioDomanda") & "")
                Catch ex As Exception
                End Try

                Try
                    ScriviCellaNumero(6, iRiga, ElencoCompletoItemBindingSource.Item(I).Item("PunteggioRisposteDep") & "")
                Catch ex As Exception
                End Try

                ' The row counter advances only for exported items, so skipped instruments leave
                ' no blank lines.
                iRiga = iRiga + 1
                Try
                Catch ex As Exception
                End Try

            End If
        Next
        ElencoCompletoItemBindingSource.Filter = "FattoreQualita < " & 10 ' Puts back the form's own list: the totals iterate it too

    End Sub

    Private Sub DatiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DatiToolStripMenuItem.Click
        Dim NomeScuola As String = ""
        If RadioButtonIstituto.Checked Then
            NomeScuola = IstitutoBindingSource.Item(0).Item("TipologiaIstituto") & " " & IstitutoBindingSource.Item(0).Item("NomeIstituto")
        Else
            NomeScuola = ScuoleBindingSource.Item(ScuoleBindingSource.Position).Item("LivelloScolastico") & " " & ScuoleBindingSource.Item(ScuoleBindingSource.Position).Item("NomeScuole")
        End If

        ' Prints the grid of the selected tab with the institute or school name as heading. Every
        ' tab other than TabPageGenerale maps to the second grid.
        Select Case TabControl1.SelectedTab.Name
            Case Is = "TabPageGenerale"
                ModuloStampaGriglia.StampaGriglia(DataGridGenerale, NomeScuola)
            Case Else
                ModuloStampaGriglia.StampaGriglia(DataGridDichiaratoPercepito, NomeScuola)
        End Select

    End Sub

    ''' <summary>
    ''' Saves the chart of the selected tab as an image, using the same tab rule as the print
    ''' command.
    ''' </summary>
    Private Sub GraficoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GraficoToolStripMenuItem.Click
        Select Case TabControl1.SelectedTab.Name
            Case Is = "TabPageGenerale"
                ZGC_Generale.SaveAsBitmap()
            Case Else
                ZGC_DichiaratoPercepito.SaveAsBitmap()
        End Select


    End Sub

    ''' <summary>
    ''' Recomputing is how changes to the instrument checkboxes take effect; toggling a checkbox
    ''' alone changes nothing.
    ''' </summary>
    Private Sub ButtonReimposta_Click(sender As Object, e As EventArgs) Handles ButtonReimposta.Click
        ReimpostaDati()

    End Sub
End Class
