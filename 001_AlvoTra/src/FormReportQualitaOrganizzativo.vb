' Builds a quality report per quality factor for the ten-to-seventeen factor range, for either the
' whole institute or one selected school. On load the dataset tables are filled and the item and
' factor lists are filtered to that range. ReimpostaDati then runs two passes: ImpostaColonneTmp
' writes each item's average answer score into the item rows, and ImpostaPunteggiTotali sums those
' scores by factor and instrument group into two grids. CreaGrafici then draws both grids as
' ZedGraph bar charts. The field StrumentiDaEliminare links the totals pass and the spreadsheet
' export, so that both skip the same unchecked instruments.
Imports ZedGraph

Public Class FormReportQualitaOrganizzativo

    ''' <summary>
    ''' Display texts of the instruments that were unchecked at the last recompute.
    ''' ImpostaPunteggiTotali rebuilds it and the spreadsheet export reads it, so the export follows
    ''' the selection from the last recompute, not the boxes as they are now.
    ''' </summary>
    Private StrumentiDaEliminare() As String

    Private Sub ChiudiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChiudiToolStripMenuItem.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Closing this report shows the start form again, whether the form is closed from the menu or
    ''' from the window frame.
    ''' </summary>
    Private Sub FormReport_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        FormAvvio.Show()

    End Sub

    Private Sub FormReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DatiElaboratiBindingSource.DataMember = "ElencoCompletoItem_DatiElaborati" ' Mono drops a relation DataMember set during InitializeComponent
        Me.ZGC_Generale.Parent = Nothing : Me.ZGC_Generale.Parent = Me.Panel2 ' Mono leaves the window of a chart hidden by the designer off the form: re-parenting shows it

        ' The factor table is filled first because FattoriQualitaBindingSource defines the grid
        ' rows and chart labels built later in Shown.
        FattoriQualitaTableAdapter.Fill(ReportDataSet.FattoriQualita)

        Me.Cursor = Cursors.WaitCursor

        DatiElaboratiTableAdapter.Fill(Me.ReportDataSet.DatiElaborati)
        ElencoCompletoItemTableAdapter.Fill(Me.ReportDataSet.ElencoCompletoItem)
        IstitutoTableAdapter.Fill(Me.ReportDataSet.Istituto)
        StrumentiTableAdapter.Fill(Me.ReportDataSet.Strumenti)
        ScuoleTableAdapter.Fill(Me.ReportDataSet.Scuole)

        ' The same ten-to-seventeen range is applied to items and factors, so every item counted
        ' later has a matching grid row.
        ElencoCompletoItemBindingSource.Filter = "FattoreQualita > " & 9 & "and FattoreQualita < " & 18
        FattoriQualitaBindingSource.Filter = "ID > " & 9 & "and ID < " & 18

    End Sub

    ''' <summary>
    ''' Runs once the form is visible: it selects every instrument, builds the grid rows and does
    ''' the first computation, in that order.
    ''' </summary>
    Private Sub FormReport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        Dim i As Integer
        Dim SelState As CheckState

        ' Every instrument ends up checked, so the first computation excludes nothing.
        For i = 0 To CheckedListBoxStrumenti.Items.Count - 1
            SelState = CheckedListBoxStrumenti.GetItemCheckState(i)
            SelState = CheckState.Checked
            CheckedListBoxStrumenti.SetItemCheckState(i, SelState)
        Next

        ' Rows must exist before ReimpostaDati, which exits when the general grid is empty.
        InserisciDefinizioniGriglie()
        ReimpostaDati()

    End Sub

    ''' <summary>
    ''' Recomputes everything from the current school filter and instrument selection. The form is
    ''' disabled here and re-enabled at the end of ImpostaPunteggiTotali.
    ''' </summary>
    Private Sub ReimpostaDati()

        ' With no grid rows there is nothing to write results into.
        If Me.DataGridGenerale.Rows.Count < 1 Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        Me.Enabled = False

        ' Order matters: the totals read PunteggioRisposteDep, which ImpostaColonneTmp has just
        ' written.
        ImpostaColonneTmp()
        ImpostaPunteggiTotali()

    End Sub


    ''' <summary>
    ''' Adds one row per quality factor to both grids, in the binding-source order. Later code
    ''' relies on row i of each grid and item i of FattoriQualitaBindingSource being the same
    ''' factor.
    ''' </summary>
    Private Sub InserisciDefinizioniGriglie()

        For i As Integer = 0 To FattoriQualitaBindingSource.Count - 1
            Me.DataGridGenerale.Rows.Add()

            ' The first cell holds the factor number: row 0 gets 10, row 7 gets 17.
            ' ImpostaPunteggiTotali matches rows by this value.
            Me.DataGridGenerale.Rows(i).Cells(0).Value = i + 1 + 9
            Me.DataGridGenerale.Rows(i).Cells(1).Value = FattoriQualitaBindingSource(i).Item("FattoreQualita")

            Me.DataGridDichiaratoPercepito.Rows.Add()

            Me.DataGridDichiaratoPercepito.Rows(i).Cells(0).Value = i + 1 + 9
            Me.DataGridDichiaratoPercepito.Rows(i).Cells(1).Value = FattoriQualitaBindingSource(i).Item("FattoreQualita")

        Next

    End Sub

    ''' <summary>
    ''' For each item, adds up the answer counts and scores of its processed-data rows and stores
    ''' the average answer score in PunteggioRisposteDep.
    ''' </summary>
    Private Sub ImpostaColonneTmp()
        Dim I3 As Integer
        Dim I1 As Integer

        If ElencoCompletoItemBindingSource.Count < 1 Then Exit Sub

        For I3 = 0 To ElencoCompletoItemBindingSource.Count - 1

            ' Moving Position selects the parent item. DatiElaboratiBindingSource is bound through
            ' the relation set in Load, so the inner loop then sees only this item's rows, further
            ' limited by any school filter.
            ElencoCompletoItemBindingSource.Position = I3
            ElencoCompletoItemBindingSource(I3).Item("PunteggioTotaleRaggiuntoDep") = 0
            ElencoCompletoItemBindingSource(I3).Item("NumeroRisposteDep") = 0
            ElencoCompletoItemBindingSource(I3).Item("PunteggioRisposteDep") = 0

            For I1 = 0 To DatiElaboratiBindingSource.Count - 1

                ' A null answer count is written back as 0, so the comparison below works. Rows
                ' with no answers add nothing.
                If IsDBNull(DatiElaboratiBindingSource(I1).Item("NumeroRisposte")) Then DatiElaboratiBindingSource(I1).Item("NumeroRisposte") = 0

                If DatiElaboratiBindingSource(I1).Item("NumeroRisposte") > 0 Then

                    If IsDBNull(DatiElaboratiBindingSource(I1).Item("MediaRisposte")) Then DatiElaboratiBindingSource(I1).Item("MediaRisposte") = 0

                    ElencoCompletoItemBindingSource(I3).Item("NumeroRisposteDep") = ElencoCompletoItemBindingSource(I3).Item("NumeroRisposteDep") + DatiElaboratiBindingSource(I1).Item("NumeroRisposte")

                    ElencoCompletoItemBindingSource(I3).Item("PunteggioTotaleRaggiuntoDep") = ElencoCompletoItemBindingSource(I3).Item("PunteggioTotaleRaggiuntoDep") + DatiElaboratiBindingSource(I1).Item("PunteggioRaggiunto")

                End If

            Next


            ' Lets the UI process pending messages between items, because the loop can be long.
            My.Application.DoEvents()

        Next   ' Gira tutti gli elementi tabella

        ' Second pass: average = total / count. Example: child rows with 3 and 2 answers and
        ' scores 12 and 8 give 20 / 5 = 4.
        For I3 = 0 To ElencoCompletoItemBindingSource.Count - 1

            ' Items with no answers get DBNull rather than 0, and ImpostaPunteggiTotali skips
            ' DBNull, so unanswered items do not lower a factor's percentage.
            If ElencoCompletoItemBindingSource(I3).Item("NumeroRisposteDep") = 0 Then
                ElencoCompletoItemBindingSource(I3).Item("PunteggioRisposteDep") = DBNull.Value
            Else
                ElencoCompletoItemBindingSource(I3).Item("PunteggioRisposteDep") = ElencoCompletoItemBindingSource(I3).Item("PunteggioTotaleRaggiuntoDep") / ElencoCompletoItemBindingSource(I3).Item("NumeroRisposteDep")
            End If

        Next

    End Sub

    ''' <summary>
    ''' Sums each counted item's maximum score and average answer score per factor, overall and per
    ''' instrument group. It writes sums and percentages into both grids, restores the form and
    ''' redraws the charts.
    ''' </summary>
    Private Sub ImpostaPunteggiTotali()

        Dim ControllaStrumento As Boolean

        Dim TotalePuntDep(,) As Double, TotaleRispDep(,) As Double
        Dim PuntDep() As Double, RispDep() As Double
        Dim IndiceCriterio As Integer, IFatt As Integer, IStrum As Integer
        Dim IndiceAmbito As Integer, GruppoStrumenti As Integer  ' ambito e gruppo di strumenti
        Dim SelState As CheckState
        Dim CodiceAmbito As String, Codice As String

        IndiceAmbito = 0
        GruppoStrumenti = 0
        IndiceCriterio = 0

        IStrum = 0

        ' First count the unchecked instruments so the array can be sized exactly.
        For I3 = 0 To CheckedListBoxStrumenti.Items.Count - 1

            SelState = CheckedListBoxStrumenti.GetItemCheckState(I3)
            If SelState = CheckState.Unchecked Then
                IStrum = IStrum + 1
            End If

        Next

        ' With nothing unchecked this becomes an empty array (0 To -1), so the exclusion loops
        ' below do nothing.
        ReDim StrumentiDaEliminare(0 To (IStrum - 1))

        IStrum = 0

        For I3 = 0 To CheckedListBoxStrumenti.Items.Count - 1

            SelState = CheckedListBoxStrumenti.GetItemCheckState(I3)
            If SelState = CheckState.Unchecked Then
                StrumentiDaEliminare(IStrum) = CheckedListBoxStrumenti.GetItemText(CheckedListBoxStrumenti.Items(I3))
                IStrum = IStrum + 1
            End If

        Next

        ControllaStrumento = True

        ' Indexed directly by the FattoreQualita value, so factor numbers must stay within 0 to
        ' 100.
        ReDim PuntDep(0 To 100)
        ReDim RispDep(0 To 100)

        ReDim TotalePuntDep(0 To 100, 0 To 3)
        ReDim TotaleRispDep(0 To 100, 0 To 3)

        For I1 = 0 To ElencoCompletoItemBindingSource.Count - 1 ' Gira sulla tabella per vedere se ci sono domande non selezionate

            ControllaStrumento = True

            ' An item is skipped when its Strumento equals the display text of any unchecked
            ' instrument.
            For I3 = 0 To StrumentiDaEliminare.Count - 1
                If ElencoCompletoItemBindingSource(I1).Item("Strumento") = StrumentiDaEliminare(I3) Then
                    ControllaStrumento = False
                End If
            Next

            If ControllaStrumento Then

                CodiceAmbito = ElencoCompletoItemBindingSource(I1).Item("Ambito").ToString.ToUpper

                Select Case CodiceAmbito

                    Case "D"
                        IndiceAmbito = 0
                    Case "O"
                        IndiceAmbito = 1
                    Case "C"
                        IndiceAmbito = 2

                End Select

                Codice = ElencoCompletoItemBindingSource(I1).Item("Criterio").ToString.ToLower

                Select Case Codice

                    Case "ef"
                        IndiceCriterio = 0
                    Case "rl"
                        IndiceCriterio = 2
                    Case "ez"
                        IndiceCriterio = 1
                    Case "fz"
                        IndiceCriterio = 1
                    Case "sg"
                        IndiceCriterio = 2
                    Case "eq"
                        IndiceCriterio = 0

                End Select

                Codice = ElencoCompletoItemBindingSource(I1).Item("Strumento").ToString



                ' Maps the instrument code to group column 0, 1 or 2 of the per-group totals.
                Select Case Codice

                    Case "AD", "IDS", "IFS", "IDSGA"
                        GruppoStrumenti = 0

                    Case "FgS", "ISDis", "QAPC1", "QAPC2", "TAPC", "QGDis", "QG"
                        GruppoStrumenti = 1

                    Case "FgD", "QPSegr", "QDC", "QDSost", "QAE", "QCS"
                        GruppoStrumenti = 2

                End Select

                ' Only items whose Ambito is exactly "O" and that have an average score are
                ' counted. This comparison is case-sensitive, unlike the upper-casing above.
                If ElencoCompletoItemBindingSource(I1).Item("Ambito") = "O" Then

                    If Not (IsDBNull(ElencoCompletoItemBindingSource(I1).Item("PunteggioRisposteDep"))) Then

                        IFatt = ElencoCompletoItemBindingSource(I1).Item("FattoreQualita")
                        ' PunteggioDomanda is the item's maximum score and PunteggioRisposteDep
                        ' its average answer score. The ratio of their sums gives the factor
                        ' percentage.
                        PuntDep(IFatt) = PuntDep(IFatt) + ElencoCompletoItemBindingSource(I1).Item("PunteggioDomanda")
                        RispDep(IFatt) = RispDep(IFatt) + ElencoCompletoItemBindingSource(I1).Item("PunteggioRisposteDep")

                        TotalePuntDep(IFatt, GruppoStrumenti) = TotalePuntDep(IFatt, GruppoStrumenti) + ElencoCompletoItemBindingSource(I1).Item("PunteggioDomanda")
                        ' GruppoStrumenti picks the group column: 0 feeds the Dichiarato cells, 1
                        ' Percepito utenti and 2 Percepito operatori. Column 3 collects all three.
                        TotaleRispDep(IFatt, GruppoStrumenti) = TotaleRispDep(IFatt, GruppoStrumenti) + ElencoCompletoItemBindingSource(I1).Item("PunteggioRisposteDep")

                        TotalePuntDep(IFatt, 3) = TotalePuntDep(IFatt, 3) + ElencoCompletoItemBindingSource(I1).Item("PunteggioDomanda")
                        TotaleRispDep(IFatt, 3) = TotaleRispDep(IFatt, 3) + ElencoCompletoItemBindingSource(I1).Item("PunteggioRisposteDep")

                    End If

                End If

            End If

        Next

        ' Writes results back by matching each factor number to the row whose first cell holds it.
        ' Factors with no row are ignored.
        For IFatt = 0 To 100

                For INGR As Integer = 0 To Me.DataGridGenerale.Rows.Count - 1

                    ' Row INGR is also used for the second grid, which is valid because both grids
                    ' were filled in the same order.
                    If Me.DataGridGenerale.Rows(INGR).Cells(0).Value = IFatt Then

                        Me.DataGridGenerale.Rows(INGR).Cells(2).Value = PuntDep(IFatt)
                        Me.DataGridGenerale.Rows(INGR).Cells(3).Value = RispDep(IFatt)

                        If PuntDep(IFatt) > 0 Then
                            ' Percentage of the maximum achieved. Example: maximum 20, answered 15
                            ' gives 15 * 100 / 20 = 75. A zero maximum shows 0 instead of
                            ' dividing.
                            Me.DataGridGenerale.Rows(INGR).Cells(4).Value = RispDep(IFatt) * 100 / PuntDep(IFatt)
                        Else
                            Me.DataGridGenerale.Rows(INGR).Cells(4).Value = 0
                        End If

                        For IRIS As Integer = 0 To 2 '  0-2 sono i valori di dichiarato, percepito utenti e operatori

                            ' Group IRIS uses three cells starting at IRIS*3+2: group 0 uses cells
                            ' 2 to 4, group 1 cells 5 to 7 and group 2 cells 8 to 10.
                            ' AggiungiBarre2 reads the percentage cells 4, 7 and 10.
                            Me.DataGridDichiaratoPercepito.Rows(INGR).Cells(IRIS * 3 + 2).Value = TotalePuntDep(IFatt, IRIS)
                            Me.DataGridDichiaratoPercepito.Rows(INGR).Cells(IRIS * 3 + 3).Value = TotaleRispDep(IFatt, IRIS)

                            If TotalePuntDep(IFatt, IRIS) > 0 Then
                                Me.DataGridDichiaratoPercepito.Rows(INGR).Cells(IRIS * 3 + 4).Value = TotaleRispDep(IFatt, IRIS) * 100 / TotalePuntDep(IFatt, IRIS)
                            Else
                                Me.DataGridDichiaratoPercepito.Rows(INGR).Cells(IRIS * 3 + 4).Value = 0
                            End If

                        Next

                    End If

                Next INGR

        Next IFatt


        ' Undoes the disabling and wait cursor set in ReimpostaDati.
        Me.Enabled = True
        Me.Cursor = Cursors.Default

        ' Charts are drawn last because they read the percentages just written into the grids.
        CreaGrafici()
    End Sub

    ''' <summary>
    ''' In institute mode the school list is hidden and the processed data is unfiltered.
    ''' </summary>
    Private Sub RadioButtonIstituto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonIstituto.CheckedChanged
        ScuoleDataGridView.Visible = Not (RadioButtonIstituto.Checked)

        ' CheckedChanged also fires on the button being cleared, and that case is left to the
        ' other button's handler.
        If RadioButtonIstituto.Checked = False Then Exit Sub

        DatiElaboratiBindingSource.RemoveFilter()
        ReimpostaDati()

    End Sub

    ''' <summary>
    ''' In school mode the processed data is limited to the selected school's rows plus the rows
    ''' with school code 0.
    ''' </summary>
    Private Sub RadioButtonScuole_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonScuole.CheckedChanged

        If RadioButtonScuole.Checked = False Then Exit Sub

        ' Any error while building the filter, such as having no current school, is ignored, and
        ' the recompute still runs.
        Try
            DatiElaboratiBindingSource.RemoveFilter()
            DatiElaboratiBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource(ScuoleBindingSource.Position)("ID") & "OR CodiceScuola = " & 0
        Catch ex As Exception

        End Try

        ReimpostaDati()

    End Sub

    ''' <summary>
    ''' Changing the selected school reapplies the school filter and recomputes, but only in school
    ''' mode.
    ''' </summary>
    Private Sub ScuoleBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScuoleBindingSource.PositionChanged

        If RadioButtonScuole.Checked = False Then Exit Sub

        Try
            DatiElaboratiBindingSource.RemoveFilter()
            DatiElaboratiBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource(ScuoleBindingSource.Position)("ID") & "OR CodiceScuola = " & 0
        Catch ex As Exception
        End Try

        ReimpostaDati()

    End Sub

    ''' <summary>
    ''' Rebuilds both charts from the current grid values, with a title naming the institute or the
    ''' selected school.
    ''' </summary>
    Private Sub CreaGrafici()

        Dim coloritab(10) As Color
        Dim TitoloProvvisorio As String

        coloritab(0) = Color.Yellow
        coloritab(1) = Color.ForestGreen
        coloritab(2) = Color.Red
        coloritab(3) = Color.SkyBlue
        coloritab(4) = Color.Orchid
        coloritab(5) = Color.Plum
        coloritab(6) = Color.Gold
        coloritab(7) = Color.Chocolate
        coloritab(8) = Color.Goldenrod
        coloritab(9) = Color.GreenYellow
        coloritab(10) = Color.Brown

        TitoloProvvisorio = ""

        ' Institute mode uses the first institute row. School mode uses the current school row.
        If RadioButtonIstituto.Checked Then
            TitoloProvvisorio = IstitutoBindingSource(0).Item("TipologiaIstituto") & vbNewLine & IstitutoBindingSource(0).Item("NomeIstituto")
        Else
            TitoloProvvisorio = ScuoleBindingSource(ScuoleBindingSource.Position).Item("LivelloScolastico") & vbNewLine & ScuoleBindingSource(ScuoleBindingSource.Position).Item("NomeScuole")
        End If


        Dim myPane As ZedGraph.GraphPane = Nothing

        ' A fresh pane replaces the old one, so repeated recomputes do not pile bars onto earlier
        ' ones.
        ZGC_Generale.GraphPane = New ZedGraph.GraphPane()
        myPane = ZGC_Generale.GraphPane
        myPane.Title.Text = TitoloProvvisorio
        myPane.Title.FontSpec.FontColor = Color.Blue

        myPane.YAxis.Scale.Max = 100
        myPane.XAxis.Title.IsVisible = False
        myPane.YAxis.Title.IsVisible = False
        AggiungiBarre1()
        ' Adds the value above each bar, formatted with no decimals.
        BarItem.CreateBarLabels(myPane, True, "f0", "Arial", 6, Color.Black, False, False, False)

        My.Application.DoEvents()

        ZGC_Generale.Visible = True
        '  Percepito dichiarato

        ZGC_DichiaratoPercepito.GraphPane = New ZedGraph.GraphPane()
        myPane = ZGC_DichiaratoPercepito.GraphPane
        myPane.Title.Text = TitoloProvvisorio
        myPane.Title.FontSpec.FontColor = Color.Blue

        myPane.YAxis.Scale.Max = 100
        myPane.XAxis.Title.IsVisible = False
        myPane.YAxis.Title.IsVisible = False

        ' Four series per factor: three group percentages and the overall percentage from the
        ' general grid.
        AggiungiBarre2(coloritab(4), "Dichiarato", 1)
        AggiungiBarre2(coloritab(8), "Percepito utenti", 2)
        AggiungiBarre2(coloritab(9), "Percepito operatori", 3)
        AggiungiBarre2(coloritab(2), "Totale", 4)
        BarItem.CreateBarLabels(myPane, True, "f0", "Arial", 6, Color.Black, False, False, False)


        ZGC_DichiaratoPercepito.Visible = True

    End Sub

    ''' <summary>
    ''' Adds one bar series to the second chart. QualiDati picks the source percentage column: 1, 2
    ''' and 3 for the groups and 4 for the overall value.
    ''' </summary>
    Private Sub AggiungiBarre2(ByVal ColoreBarre As System.Drawing.Color, ByVal LegendaBarra As String, ByVal QualiDati As Integer)

        Dim myPane As GraphPane = ZGC_DichiaratoPercepito.GraphPane


        Dim list As New PointPairList()

        Dim labels() As String

        ReDim labels(0 To FattoriQualitaBindingSource.Count - 1)

        ' The axis labels count from 1 in factor order, so factor 10 shows as 1.
        For I1 As Integer = 0 To FattoriQualitaBindingSource.Count - 1
            labels(I1) = (I1 + 1).ToString
        Next

        For i As Integer = 0 To FattoriQualitaBindingSource.Count - 1

            Dim x As Double = i
            Dim y As Double = 0
            ' Row i is read from the grids, which works because grid rows follow the
            ' FattoriQualitaBindingSource order.
            Select Case QualiDati
                Case 1
                    y = DataGridDichiaratoPercepito(4, i).Value
                Case 2
                    y = DataGridDichiaratoPercepito(7, i).Value
                Case 3
                    y = DataGridDichiaratoPercepito(10, i).Value
                Case 4
                    y = DataGridGenerale(4, i).Value
            End Select
            list.Add(x, y)

        Next

        myPane.Legend.Position = LegendPos.Right
        myPane.Legend.FontSpec.Size = 7

        ' Each call adds a series with its own legend entry. The pane settings below are simply
        ' reapplied on every call.
        Dim myBarItem As BarItem = myPane.AddBar(LegendaBarra, list, ColoreBarre)

        myPane.Chart.Fill = New Fill(Color.White, Color.LightGoldenrodYellow, 45.0F)

        myPane.XAxis.Scale.TextLabels = labels
        myPane.XAxis.Scale.FontSpec.IsBold = False
        myPane.XAxis.Scale.FontSpec.Size = 8
        myPane.XAxis.Scale.FontSpec.Angle = 0

        myPane.XAxis.Type = AxisType.Text
        myPane.YAxis.Scale.FontSpec.IsBold = False
        myPane.YAxis.Scale.FontSpec.Size = 6

        ' Recomputes the axis ranges after data and text labels have changed.
        ZGC_DichiaratoPercepito.AxisChange()

        ZGC_DichiaratoPercepito.Size = New Size((Me.ClientRectangle.Width - 20), (Me.ClientRectangle.Height - 20))


    End Sub

    ''' <summary>
    ''' Adds the single series of overall percentages (general grid, cell 4) to the first chart. Its
    ''' empty label leaves no legend text.
    ''' </summary>
    Private Sub AggiungiBarre1()

        Dim myPane As GraphPane = ZGC_Generale.GraphPane


        Dim list As New PointPairList()

        Dim labels() As String

        ReDim labels(0 To FattoriQualitaBindingSource.Count - 1)

        For I1 As Integer = 0 To FattoriQualitaBindingSource.Count - 1
            labels(I1) = (I1 + 1).ToString
        Next

        For i As Integer = 0 To FattoriQualitaBindingSource.Count - 1

            Dim x As Double = i
            ' One bar per factor at x = i. On a text axis, i selects the i-th label.
            Dim y As Double = DataGridGenerale(4, i).Value
            list.Add(x, y)

        Next
        Dim myBarItem As BarItem = myPane.AddBar("", list, Color.ForestGreen)

        myPane.Chart.Fill = New Fill(Color.White, Color.LightGoldenrodYellow, 45.0F)

        myPane.XAxis.Scale.TextLabels = labels
        myPane.XAxis.Scale.FontSpec.IsBold = False
        myPane.XAxis.Scale.FontSpec.Size = 8
        myPane.XAxis.Scale.FontSpec.Angle = 0

        myPane.XAxis.Type = AxisType.Text
        myPane.YAxis.Scale.FontSpec.IsBold = False
        myPane.YAxis.Scale.FontSpec.Size = 6

        ZGC_Generale.AxisChange()

        ZGC_Generale.Size = New Size((Me.ClientRectangle.Width - 20), (Me.ClientRectangle.Height - 20))

    End Sub

    ''' <summary>
    ''' Clicking column 5 of the general grid exports that factor's counted items to a new
    ''' OpenOffice spreadsheet: one header row, then one row per item.
    ''' </summary>
    Private Sub DataGridCriteri_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridGenerale.CellContentClick

        ' Only column 5 triggers the export. Clicks in other cells do nothing.
        If e.ColumnIndex <> 5 Then Exit Sub

        ' Grid row 0 is factor 10, matching the numbering set in InserisciDefinizioniGriglie.
        Dim Filtro As String = "FattoreQualita = " & e.RowIndex + 10

        Dim ControllaStrumento As Boolean


        ' The export is cancelled with a message when OpenOffice is not found.
        ControllaPresenzaOpenOffice()
        If OpenOfficeInstallato = False Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", MsgBoxStyle.Critical, "Azione annullata")
            Exit Sub
        End If

        NuovoFoglioCalcolo()
        ColoreSfondoColorato = "&HFFCC00"
        ImpostaLarghezzaColonna(3, 15000)

        ControllaStrumento = True
        Dim indiceFoglio As Integer = 0
        ' The first argument is the column and indiceFoglio the row. The header fills row 0, and
        ' items start at row 1.
        ScriviCellaCentro(0, indiceFoglio, "Num")
        ScriviCellaCentro(1, indiceFoglio, "Ambito")
        ScriviCellaCentro(2, indiceFoglio, "Criterio")
        ScriviCellaSinistra(3, indiceFoglio, "Variabile Operativa")
        ScriviCellaCentro(4, indiceFoglio, "Strumento")
        ScriviCellaCentro(5, indiceFoglio, "Punteggio Massimo")
        ScriviCellaCentro(6, indiceFoglio, "Punteggio")

        indiceFoglio = indiceFoglio + 1

        ' The item list is switched to this single factor for the export. Its usual range filter
        ' is restored at the end.
        ElencoCompletoItemBindingSource.RemoveFilter()
        ElencoCompletoItemBindingSource.Filter = Filtro
        Dim NumProg As String

        For i1 As Integer = 0 To ElencoCompletoItemBindingSource.Count - 1

            ControllaStrumento = True

            ' Uses the exclusion list from the last recompute, so exported items match the counted
            ' ones.
            For i3 As Integer = 0 To StrumentiDaEliminare.Count - 1
                If ElencoCompletoItemBindingSource(i1).Item("Strumento") = StrumentiDaEliminare(i3) Then
                    ControllaStrumento = False
                End If
            Next

            If ControllaStrumento Then
                NumProg = ElencoCompletoItemBindingSource(i1).Item("NumProg")

                ' A sub-item order, when present, is appended: item 12 with sub-item 3 becomes "12
                ' - 3".
                If Not (IsDBNull((ElencoCompletoItemBindingSource(i1).Item("OrdineSubitem")))) Then
                    NumProg = NumProg & " - " & ElencoCompletoItemBindingSource(i1).Item("OrdineSubitem")
                End If

                ' Each cell is written in its own Try, so one failing field leaves only that cell
                ' empty and the row is still written.
                Try
                    ScriviCellaCentro(0, indiceFoglio, NumProg)
                Catch ex1 As Exception
                End Try
                Try
                    ScriviCellaCentro(1, indiceFoglio, ElencoCompletoItemBindingSource(i1).Item("Ambito") & "")
                Catch ex1 As Exception
                End Try
                Try
                    ScriviCellaCentro(2, indiceFoglio, ElencoCompletoItemBindingSource(i1).Item("Criterio"))
                Catch ex1 As Exception
                End Try
                Try
                    ScriviCellaSinistra(3, indiceFoglio, ElencoCompletoItemBindingSource(i1).Item("VariabileOperativa") & "")
                Catch ex1 As Exception
                End Try
                Try
                    ScriviCellaCentro(4, indiceFoglio, ElencoCompletoItemBindingSource(i1).Item("Strumento") & "")
                Catch ex1 As Exception
                End Try
                Try
                    ScriviCellaNumero(5, indiceFoglio, ElencoCompletoItemBindingSource(i1).Item("PunteggioDomanda") & "")
                Catch ex1 As Exception
                End Try
                Try
                    ScriviCellaNumero(6, indiceFoglio, ElencoCompletoItemBindingSource(i1).Item("PunteggioRisposteDep") & "")
                Catch ex1 As Exception
                End Try

                indiceFoglio = indiceFoglio + 1

            End If

        Next i1

        ' Restores the range filter that ImpostaColonneTmp and ImpostaPunteggiTotali iterate over.
        ElencoCompletoItemBindingSource.Filter = "FattoreQualita > " & 9 & "and FattoreQualita < " & 18

    End Sub


    ''' <summary>
    ''' Prints the grid of the selected tab, titled with the institute or school name on one line.
    ''' </summary>
    Private Sub DatiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatiToolStripMenuItem.Click

        Dim TitoloProvvisorio As String

        TitoloProvvisorio = ""

        If RadioButtonIstituto.Checked Then
            TitoloProvvisorio = IstitutoBindingSource(0).Item("TipologiaIstituto") & " " & IstitutoBindingSource(0).Item("NomeIstituto")
        Else
            TitoloProvvisorio = ScuoleBindingSource(ScuoleBindingSource.Position).Item("LivelloScolastico") & " " & ScuoleBindingSource(ScuoleBindingSource.Position).Item("NomeScuole")
        End If

        ' Any tab other than the general one prints the declared/perceived grid.
        Select Case TabControl1.SelectedTab.Name

            Case "TabPageGenerale"

                StampaGriglia(DataGridGenerale, TitoloProvvisorio)

            Case Else

                StampaGriglia(DataGridDichiaratoPercepito, TitoloProvvisorio)

        End Select

    End Sub

    ''' <summary>
    ''' Saves the chart of the selected tab as an image through ZedGraph. Non-general tabs use the
    ''' declared/perceived chart.
    ''' </summary>
    Private Sub GraficoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraficoToolStripMenuItem.Click
        Select Case TabControl1.SelectedTab.Name

            Case "TabPageGenerale"
                ZGC_Generale.SaveAsBitmap()

            Case Else
                ZGC_DichiaratoPercepito.SaveAsBitmap()

        End Select
    End Sub

    ''' <summary>
    ''' Recomputes with the current instrument checkboxes. Exclusions are rebuilt only when
    ''' ImpostaPunteggiTotali runs.
    ''' </summary>
    Private Sub ButtonReimposta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReimposta.Click

        ReimpostaDati()
    End Sub
End Class
