''' <summary>
''' Shows the tables of StrutturaVelrotiaDataSet in bound grids and exports the data behind the
''' selected tab to a new OpenOffice spreadsheet. Load fills every table, then ties the child
''' BindingSources to their parent-child relations, so moving a parent's Position narrows its
''' children to the related rows. Each Stampa export walks a parent list by moving its Position,
''' reads the child lists that follow it, and writes sheet rows through shared cell helpers that
''' take a zero-based (column, row) pair. Rows of an item group whose PunteggioMassimo is above 3
''' are merged into one cell. Closing the form, however it happens, shows FormAvvio again, and the
''' Strumenti grid opens one PDF per instrument.
''' </summary>
Public Class FormStrutturaVelrotia

    Private Sub FormStrutturaVelrotia_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, including the one started by the Chiudi menu item, so FormAvvio is
        ' shown again whenever this form goes away.
        Call FormAvvio.Show()

    End Sub

    Private Sub FormStrutturaVelrotia_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each Fill loads one table of the typed dataset; the relation names assigned to the
        ' DataMembers below must match the relations defined between these tables exactly.
        Me.StrumentiTableAdapter.Fill(Me.StrutturaVelrotiaDataSet.Strumenti)

        Me.ElencoCompletoItemPerFattoriQualitaTableAdapter.Fill(Me.StrutturaVelrotiaDataSet.ElencoCompletoItemPerFattoriQualita)

        Me.IndicatoriQualitaTableAdapter.Fill(Me.StrutturaVelrotiaDataSet.IndicatoriQualita)

        Me.FattoriQualitaTableAdapter.Fill(Me.StrutturaVelrotiaDataSet.FattoriQualita)

        Me.ElencoCompletoItemPerCriteriTableAdapter.Fill(Me.StrutturaVelrotiaDataSet.ElencoCompletoItemPerCriteri)

        Me.CriteriTableAdapter.Fill(Me.StrutturaVelrotiaDataSet.Criteri)

        Me.ElencoCompletoItemPerAmbitiTableAdapter.Fill(Me.StrutturaVelrotiaDataSet.ElencoCompletoItemPerAmbiti)

        Me.AmbitiTableAdapter.Fill(Me.StrutturaVelrotiaDataSet.Ambiti)

        Me.IndicatoriQualitaPerElencoCompletoTableAdapter.Fill(Me.StrutturaVelrotiaDataSet.IndicatoriQualitaPerElencoCompleto)

        Me.ElencoCompletoItemTableAdapter.Fill(Me.StrutturaVelrotiaDataSet.ElencoCompletoItem)

        ' Under Mono, InitializeComponent drops the relation DataMember of a BindingSource whose
        ' DataSource is another BindingSource: they are set again, parents first, once the tables
        ' are filled (a grandchild's relation is found only through its parent's rows).
        Me.IndicatoriQualitaPerElencoCompletoBindingSource.DataMember = "ElencoCompletoItem_IndicatoriQualitaPerElencoCompleto"
        Me.ElencoCompletoItemPerAmbitiBindingSource.DataMember = "Ambiti_ElencoCompletoItemPerAmbiti"
        Me.ElencoCompletoItemPerCriteriBindingSource.DataMember = "Criteri_ElencoCompletoItemPerCriteri"
        Me.IndicatoriQualitaBindingSource.DataMember = "FattoriQualita_IndicatoriQualita"
        Me.ElencoCompletoItemPerFattoriQualitaBindingSource.DataMember = "IndicatoriQualita_ElencoCompletoItemPerFattoriQualita"

    End Sub

    Private Sub ChiudiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiToolStripMenuItem.Click
        ' Close raises FormClosing, which brings FormAvvio back.
        Me.Close()

    End Sub

    Private Sub StampaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StampaToolStripMenuItem.Click
        ' The export is chosen by the tab page's Name, not by its Text. Renaming a page in the
        ' designer means its case no longer matches, and Stampa does nothing for it.
        ' TabPageStrumenti has no case, so Stampa on that tab does nothing.
        Select Case TabControl1.SelectedTab.Name
            Case "TabPageDatiCompleti"
                StampaDatiCompleti()

            Case "TabPageAmbiti"
                StampaDatiAmbiti()

            Case "TabPageCriteri"
                StampaDatiCriteri()

            Case "TabPageFattoriQualita"
                StampaFattoriQualita()

        End Select


    End Sub

    ''' <summary>
    ''' Exports the flat item list, one sheet row per item or per merged item group, with columns
    ''' for ambito, criterio, quality factor, indicator, operative variable, instrument, number and
    ''' maximum score.
    ''' </summary>
    Private Sub StampaDatiCompleti()
        Dim riga, colonna As Integer       ' contatoti utilizzati con OpenOffice
        Dim TestoDaScrivereInCella As String
        Dim RigheIncomplete As Boolean = False

        ' The shared alternate-background colour is set before any cell is written; every export
        ' assigns the same value here.
        ColorePerSfondoAlternato = "&HEFEFEF"
        ' ControllaPresenzaOpenOffice sets OpenOfficeInstallato, which is tested at once so that
        ' no sheet is created when OpenOffice is absent.
        Call ControllaPresenzaOpenOffice()
        If OpenOfficeInstallato = False Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", MsgBoxStyle.Critical, "Azione annullata")
            Exit Sub
        End If

        ' A fresh sheet is opened for each export; row 0 takes the headings and data starts at row
        ' 1.
        Call NuovoFoglioCalcolo()

        riga = 0

        colonna = 0
        Call ImpostaLarghezzaColonna(colonna, 1000)
        Call CellaIntestazione(colonna, riga, "Amb")

        colonna = 1
        Call ImpostaLarghezzaColonna(colonna, 1000)
        Call CellaIntestazione(colonna, riga, "Crit")

        colonna = 2
        Call ImpostaLarghezzaColonna(colonna, 1000)
        Call CellaIntestazione(colonna, riga, "Fattore qualità")

        colonna = 3
        ' Columns 3 and 4 are the widest because they hold the indicator description and the
        ' operative variable text, which can run to several lines.
        Call ImpostaLarghezzaColonna(colonna, 15000)
        Call CellaIntestazione(colonna, riga, "Indicatore")

        colonna = 4
        Call ImpostaLarghezzaColonna(colonna, 20000)
        Call CellaIntestazione(colonna, riga, "Variabile operativa")

        colonna = 5
        Call ImpostaLarghezzaColonna(colonna, 3000)
        Call CellaIntestazione(colonna, riga, "Strumento")

        colonna = 6
        Call ImpostaLarghezzaColonna(colonna, 1000)
        Call CellaIntestazione(colonna, riga, "N.")

        colonna = 7
        Call ImpostaLarghezzaColonna(colonna, 1000)
        Call CellaIntestazione(colonna, riga, "PM")

        TestoDaScrivereInCella = ""

        ' The For limit is evaluated once, so the row count is fixed when the loop starts.
        For counterRiga = 0 To ElencoCompletoItemBindingSource.Count - 1
            Try

                ' Moving Position is what makes IndicatoriQualitaPerElencoCompletoBindingSource
                ' follow the current item, and that list is read below for the indicator text.
                ElencoCompletoItemBindingSource.Position = counterRiga

                ' predispone la riga per la stampa
                riga = riga + 1

                ' colonna per Codice ambito
                colonna = 0
                ' Concatenating with an empty string writes empty text for a null field instead of
                ' failing.
                TestoDaScrivereInCella = ElencoCompletoItemBindingSource.Item(counterRiga)("Ambito") & ""
                Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                ' colonna per Codice criterio
                colonna = 1
                TestoDaScrivereInCella = ElencoCompletoItemBindingSource.Item(counterRiga)("Criterio") & ""
                Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                ' colonna per fattore di qualità
                colonna = 2
                TestoDaScrivereInCella = ElencoCompletoItemBindingSource.Item(counterRiga)("FattoreQualita").ToString
                Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                ' colonna per indicatore
                colonna = 3
                TestoDaScrivereInCella = ElencoCompletoItemBindingSource.Item(counterRiga)("FattoreQualita").ToString
                ' For FattoreQualita 2 and Indicatore 3 the text so far is "2.3 ", and the
                ' indicator description is appended after the space.
                TestoDaScrivereInCella = TestoDaScrivereInCella & "." & ElencoCompletoItemBindingSource.Item(counterRiga)("Indicatore").ToString & " "
                ' colonna indicatore di qualità
                TestoDaScrivereInCella = TestoDaScrivereInCella & IndicatoriQualitaPerElencoCompletoBindingSource.Item(0)("IndicatoreQualita")
                Call ScriviCellaSinistra(colonna, riga, TestoDaScrivereInCella)

                ' colonna per strumento
                colonna = 5
                TestoDaScrivereInCella = ElencoCompletoItemBindingSource.Item(counterRiga)("Strumento") & ""
                Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                ' Number and maximum score come from the first row of a group, since they are
                ' written before any merge below.
                colonna = 6
                TestoDaScrivereInCella = ElencoCompletoItemBindingSource.Item(counterRiga)("NumProg").ToString
                Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                colonna = 7
                TestoDaScrivereInCella = ElencoCompletoItemBindingSource.Item(counterRiga)("PunteggioMassimo").ToString
                Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                ' colonna per variabile operativa
                colonna = 4
                TestoDaScrivereInCella = ElencoCompletoItemBindingSource.Item(counterRiga)("VariabileOperativa") & ""

                ' Items scoring above 3 are grouped: consecutive rows sharing NumProg become one
                ' cell, the first variable followed by each later one on its own line prefixed
                ' with "   - ".
                If ElencoCompletoItemBindingSource.Item(counterRiga)("PunteggioMassimo") > 3 Then
                    ' verifica che sia l'ultimo elen che con quel num prog (le altre var operative senza numeri ma con indentazione)
                    If ElencoCompletoItemBindingSource.Position < ElencoCompletoItemBindingSource.Count - 1 Then
                        ' Example: NumProg values 5, 5, 5, 6 with PunteggioMassimo 4 on the first
                        ' row merge rows 0 to 2 into one cell, and the loop resumes at row 3 with
                        ' NumProg 6.
                        Do While counterRiga < ElencoCompletoItemBindingSource.Count - 1 AndAlso ElencoCompletoItemBindingSource.Item(counterRiga)("NumProg") = ElencoCompletoItemBindingSource.Item(counterRiga + 1)("NumProg")
                            ' leggi altre var operative
                            counterRiga = counterRiga + 1
                            TestoDaScrivereInCella &= vbCr & "   - " & ElencoCompletoItemBindingSource.Item(counterRiga)("VariabileOperativa")
                        Loop
                    End If
                End If
                ' Column 4 is written last because its text is complete only after the merge.
                Call ScriviCellaSinistra(colonna, riga, TestoDaScrivereInCella)

            Catch ex As Exception
                ' One failing item does not stop the export; the flag only drives the warning
                ' shown at the end.
                RigheIncomplete = True
                Continue For
            End Try
        Next
        If RigheIncomplete Then
            MsgBox("Alcune righe non sono state esportate completamente.", MsgBoxStyle.Exclamation, "Esportazione incompleta")
        End If
    End Sub

    ''' <summary>
    ''' Exports each ambito with its code, name and description on its first row, followed by the
    ''' related items one per sheet row, merged by NumProg the same way as the full list.
    ''' </summary>
    Private Sub StampaDatiAmbiti()
        Dim riga, colonna As Integer       ' contatoti utilizzati con OpenOffice
        Dim TestoDaScrivereInCella As String
        Dim AmbitiIncompleti As Boolean = False

        ColorePerSfondoAlternato = "&HEFEFEF"
        Call ControllaPresenzaOpenOffice()
        If OpenOfficeInstallato = False Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", MsgBoxStyle.Critical, "Azione annullata")
            Exit Sub
        End If

        Call NuovoFoglioCalcolo()

        riga = 0

        colonna = 0
        Call ImpostaLarghezzaColonna(colonna, 1000)
        Call CellaIntestazione(colonna, riga, "Amb")

        colonna = 1
        Call ImpostaLarghezzaColonna(colonna, 2000)
        Call CellaIntestazione(colonna, riga, "Ambito")

        colonna = 2
        Call ImpostaLarghezzaColonna(colonna, 10000)
        Call CellaIntestazione(colonna, riga, "Descrizione")

        colonna = 3
        Call ImpostaLarghezzaColonna(colonna, 1000)
        Call CellaIntestazione(colonna, riga, "Num")

        colonna = 4
        Call ImpostaLarghezzaColonna(colonna, 20000)
        Call CellaIntestazione(colonna, riga, "Variabile operativa")

        colonna = 5
        Call ImpostaLarghezzaColonna(colonna, 3000)
        Call CellaIntestazione(colonna, riga, "Strumento")

        TestoDaScrivereInCella = ""

        For counterRiga = 0 To AmbitiBindingSource.Count - 1
            Try

                ElencoCompletoItemPerAmbitiBindingSource.Position = 0 ' Mono's grid throws if the parent moves while this list stands past the next list's end
                ' Moving the ambito Position narrows ElencoCompletoItemPerAmbitiBindingSource to
                ' this ambito's items before they are counted below.
                AmbitiBindingSource.Position = counterRiga

                ' predispone la riga per la stampa
                riga = riga + 1

                ' colonna per Codice ambito
                colonna = 0
                TestoDaScrivereInCella = AmbitiBindingSource.Item(counterRiga)("Sigla") & ""
                Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                ' colonna per Descrizione ambito
                colonna = 1
                TestoDaScrivereInCella = AmbitiBindingSource.Item(counterRiga)("Ambito") & ""
                Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                ' colonna per descrizione
                colonna = 2
                TestoDaScrivereInCella = AmbitiBindingSource.Item(counterRiga)("Descrizione").ToString
                Call ScriviCellaSinistra(colonna, riga, TestoDaScrivereInCella)

                ' The limit is read once, after the parent has moved, so it is this ambito's item
                ' count; with no items only the ambito row is written.
                For counterRiga2 = 0 To ElencoCompletoItemPerAmbitiBindingSource.Count - 1

                    ' dopo la prima riga
                    If counterRiga2 > 0 Then
                        ' interruzione riga                   
                        riga = riga + 1
                        ' scrive elementi vuoti nelle celle
                        TestoDaScrivereInCella = " "
                        Call ScriviCellaCentro(0, riga, TestoDaScrivereInCella)
                        Call ScriviCellaCentro(1, riga, TestoDaScrivereInCella)
                        Call ScriviCellaCentro(2, riga, TestoDaScrivereInCella)
                    End If

                    ' legge dati nel Ds
                    ElencoCompletoItemPerAmbitiBindingSource.Position = counterRiga2

                    ' colonna per Num
                    colonna = 3
                    TestoDaScrivereInCella = ElencoCompletoItemPerAmbitiBindingSource.Item(counterRiga2)("NumProg").ToString
                    Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                    ' colonna per strumento
                    colonna = 5
                    TestoDaScrivereInCella = ElencoCompletoItemPerAmbitiBindingSource.Item(counterRiga2)("Strumento") & ""
                    Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                    ' colonna per variabile operativa
                    colonna = 4
                    TestoDaScrivereInCella = ElencoCompletoItemPerAmbitiBindingSource.Item(counterRiga2)("VariabileOperativa") & ""

                    ' Same grouping rule as the full export: above 3 points, following rows with
                    ' the same NumProg join this cell as indented lines, and counterRiga2 skips
                    ' past them.
                    If ElencoCompletoItemPerAmbitiBindingSource.Item(counterRiga2)("PunteggioMassimo") > 3 Then
                        ' verifica che sia l'ultimo elen che con quel num prog (le altre var operative senza numeri ma con indentazione)
                        If ElencoCompletoItemPerAmbitiBindingSource.Position < ElencoCompletoItemPerAmbitiBindingSource.Count - 1 Then
                            Do While counterRiga2 < ElencoCompletoItemPerAmbitiBindingSource.Count - 1 AndAlso ElencoCompletoItemPerAmbitiBindingSource.Item(counterRiga2)("NumProg") = ElencoCompletoItemPerAmbitiBindingSource.Item(counterRiga2 + 1)("NumProg")
                                ' leggi altre var operative
                                counterRiga2 = counterRiga2 + 1
                                TestoDaScrivereInCella &= vbCr & "   - " & ElencoCompletoItemPerAmbitiBindingSource.Item(counterRiga2)("VariabileOperativa")
                            Loop
                        End If
                    End If

                    Call ScriviCellaSinistra(colonna, riga, TestoDaScrivereInCella)

                Next


            Catch ex As Exception
                ' Rows already written for the failing ambito stay, and riga keeps its value, so
                ' the next ambito starts below them.
                AmbitiIncompleti = True
                Continue For
            End Try
        Next
        If AmbitiIncompleti Then
            MsgBox("Alcuni ambiti non sono stati esportati completamente.", MsgBoxStyle.Exclamation, "Esportazione incompleta")
        End If
    End Sub

    ''' <summary>
    ''' Exports each criterio name followed by its related items, one per row, with only column 0
    ''' blanked on continuation rows and the same NumProg merge for items above 3 points.
    ''' </summary>
    Private Sub StampaDatiCriteri()
        Dim riga, colonna As Integer       ' contatoti utilizzati con OpenOffice
        Dim TestoDaScrivereInCella As String
        Dim CriteriIncompleti As Boolean = False

        ColorePerSfondoAlternato = "&HEFEFEF"
        Call ControllaPresenzaOpenOffice()
        If OpenOfficeInstallato = False Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", MsgBoxStyle.Critical, "Azione annullata")
            Exit Sub
        End If

        Call NuovoFoglioCalcolo()

        riga = 0

        colonna = 0
        Call ImpostaLarghezzaColonna(colonna, 4000)
        Call CellaIntestazione(colonna, riga, "Criterio")

        colonna = 1
        Call ImpostaLarghezzaColonna(colonna, 1000)
        Call CellaIntestazione(colonna, riga, "Num")

        colonna = 2
        Call ImpostaLarghezzaColonna(colonna, 20000)
        Call CellaIntestazione(colonna, riga, "Variabile operativa")

        colonna = 3
        Call ImpostaLarghezzaColonna(colonna, 3000)
        Call CellaIntestazione(colonna, riga, "Strumento")

        TestoDaScrivereInCella = ""

        For counterRiga = 0 To CriteriBindingSource.Count - 1
            Try

                ElencoCompletoItemPerCriteriBindingSource.Position = 0 ' Mono's grid throws if the parent moves while this list stands past the next list's end
                ' The item list follows the criterio only after this move, which is why its Count
                ' is read afterwards.
                CriteriBindingSource.Position = counterRiga

                ' predispone la riga per la stampa
                riga = riga + 1

                ' colonna per criterio
                colonna = 0
                TestoDaScrivereInCella = CriteriBindingSource.Item(counterRiga)("Criterio") & ""
                Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                ' A criterio with no items produces only its own row.
                For counterRiga2 = 0 To ElencoCompletoItemPerCriteriBindingSource.Count - 1

                    ' dopo la prima riga
                    If counterRiga2 > 0 Then
                        ' interruzione riga                   
                        riga = riga + 1
                        ' scrive elementi vuoti nelle celle
                        TestoDaScrivereInCella = " "
                        Call ScriviCellaCentro(0, riga, TestoDaScrivereInCella)
                    End If

                    ' legge dati nel Ds
                    ElencoCompletoItemPerCriteriBindingSource.Position = counterRiga2

                    ' colonna per Num
                    colonna = 1
                    TestoDaScrivereInCella = ElencoCompletoItemPerCriteriBindingSource.Item(counterRiga2)("NumProg").ToString
                    Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                    ' colonna per strumento
                    colonna = 3
                    TestoDaScrivereInCella = ElencoCompletoItemPerCriteriBindingSource.Item(counterRiga2)("Strumento") & ""
                    Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                    ' colonna per variabile operativa
                    colonna = 2
                    TestoDaScrivereInCella = ElencoCompletoItemPerCriteriBindingSource.Item(counterRiga2)("VariabileOperativa") & ""

                    ' Above 3 points, later rows with the same NumProg are folded into this cell
                    ' and skipped by the loop.
                    If ElencoCompletoItemPerCriteriBindingSource.Item(counterRiga2)("PunteggioMassimo") > 3 Then
                        ' verifica che sia l'ultimo elen che con quel num prog (le altre var operative senza numeri ma con indentazione)
                        If ElencoCompletoItemPerCriteriBindingSource.Position < ElencoCompletoItemPerCriteriBindingSource.Count - 1 Then
                            Do While counterRiga2 < ElencoCompletoItemPerCriteriBindingSource.Count - 1 AndAlso ElencoCompletoItemPerCriteriBindingSource.Item(counterRiga2)("NumProg") = ElencoCompletoItemPerCriteriBindingSource.Item(counterRiga2 + 1)("NumProg")
                                ' leggi altre var operative
                                counterRiga2 = counterRiga2 + 1
                                TestoDaScrivereInCella &= vbCr & "   - " & ElencoCompletoItemPerCriteriBindingSource.Item(counterRiga2)("VariabileOperativa")
                            Loop
                        End If
                    End If

                    Call ScriviCellaSinistra(colonna, riga, TestoDaScrivereInCella)

                Next

            Catch ex As Exception
                ' Rows written before the error remain on the sheet; the loop carries on with the
                ' next criterio.
                CriteriIncompleti = True
                Continue For
            End Try
        Next
        If CriteriIncompleti Then
            MsgBox("Alcuni criteri non sono stati esportati completamente.", MsgBoxStyle.Exclamation, "Esportazione incompleta")
        End If
    End Sub

    ''' <summary>
    ''' Exports three levels: each quality factor, its indicators, and each indicator's items, with
    ''' each level's first row sharing the row of its parent.
    ''' </summary>
    Private Sub StampaFattoriQualita()
        Dim riga, colonna As Integer       ' contatoti utilizzati con OpenOffice
        Dim TestoDaScrivereInCella As String
        Dim FattoriIncompleti As Boolean = False

        ColorePerSfondoAlternato = "&HEFEFEF"
        Call ControllaPresenzaOpenOffice()
        If OpenOfficeInstallato = False Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", MsgBoxStyle.Critical, "Azione annullata")
            Exit Sub
        End If

        Call NuovoFoglioCalcolo()

        riga = 0


        colonna = 0
        Call ImpostaLarghezzaColonna(colonna, 1000)
        Call CellaIntestazione(colonna, riga, " ")
        colonna = 1
        Call ImpostaLarghezzaColonna(colonna, 10000)
        Call CellaIntestazione(colonna, riga, "Fattore Qualità")

        colonna = 2
        Call ImpostaLarghezzaColonna(colonna, 1000)
        Call CellaIntestazione(colonna, riga, "Num")

        colonna = 3
        Call ImpostaLarghezzaColonna(colonna, 10000)
        Call CellaIntestazione(colonna, riga, "Indicatore Qualità")

        colonna = 4
        Call ImpostaLarghezzaColonna(colonna, 1000)
        Call CellaIntestazione(colonna, riga, "Num")

        colonna = 5
        Call ImpostaLarghezzaColonna(colonna, 20000)
        Call CellaIntestazione(colonna, riga, "Variabile operativa")

        colonna = 6
        Call ImpostaLarghezzaColonna(colonna, 3000)
        Call CellaIntestazione(colonna, riga, "Strumento")

        TestoDaScrivereInCella = ""

        For counterRigaFattori = 0 To FattoriQualitaBindingSource.Count - 1
            Try

                IndicatoriQualitaBindingSource.Position = 0 ' Mono's grid throws if the parent moves while this list stands past the next list's end
                ElencoCompletoItemPerFattoriQualitaBindingSource.Position = 0 ' Mono's grid throws if the parent moves while this list stands past the next list's end
                ' The factor move comes after both descendants are reset, and makes
                ' IndicatoriQualitaBindingSource list only this factor's indicators.
                FattoriQualitaBindingSource.Position = counterRigaFattori

                ' predispone la riga per la stampa
                riga = riga + 1

                ' colonna per fattore di qualità
                colonna = 0
                ' The factor ID fills column 0 and is also the prefix of each indicator number in
                ' column 2.
                TestoDaScrivereInCella = FattoriQualitaBindingSource.Item(counterRigaFattori)("ID").ToString
                Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                ' colonna per descrizione fattore di qualità
                colonna = 1
                TestoDaScrivereInCella = FattoriQualitaBindingSource.Item(counterRigaFattori)("FattoreQualita") & ""
                Call ScriviCellaSinistra(colonna, riga, TestoDaScrivereInCella)

                ' With no indicators only the factor row is written.
                For counterRigaIndicatori = 0 To IndicatoriQualitaBindingSource.Count - 1

                    ' dopo la prima riga
                    If counterRigaIndicatori > 0 Then
                        ' interruzione riga                   
                        riga = riga + 1
                    End If

                    ' legge dati nel Ds
                    ElencoCompletoItemPerFattoriQualitaBindingSource.Position = 0 ' Mono's grid throws if the parent moves while this list stands past the next list's end
                    ' Moving the indicator makes ElencoCompletoItemPerFattoriQualitaBindingSource
                    ' list this indicator's items, and its Count is read by the loop below.
                    IndicatoriQualitaBindingSource.Position = counterRigaIndicatori

                    ' colonna per Num. indicatore + separatore punto
                    colonna = 2
                    ' Factor ID 2 and NumIndicatore 3 give "2.3".
                    TestoDaScrivereInCella = FattoriQualitaBindingSource.Item(counterRigaFattori)("ID").ToString & "." & IndicatoriQualitaBindingSource.Item(counterRigaIndicatori)("NumIndicatore")
                    Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                    ' colonna per descrizione indicatore di qualità
                    colonna = 3
                    TestoDaScrivereInCella = IndicatoriQualitaBindingSource.Item(counterRigaIndicatori)("IndicatoreQualita") & ""
                    Call ScriviCellaSinistra(colonna, riga, TestoDaScrivereInCella)

                    ' The first item is written on the indicator's row; an indicator with no items
                    ' leaves that row with only its number and description.
                    For counterRigaVarOperative = 0 To ElencoCompletoItemPerFattoriQualitaBindingSource.Count - 1

                        ' dopo la prima riga
                        If counterRigaVarOperative > 0 Then
                            ' interruzione riga                   
                            riga = riga + 1
                            ' scrive elementi vuoti nelle celle
                            TestoDaScrivereInCella = " "
                            Call ScriviCellaCentro(0, riga, TestoDaScrivereInCella)
                            Call ScriviCellaCentro(1, riga, TestoDaScrivereInCella)
                            Call ScriviCellaCentro(2, riga, TestoDaScrivereInCella)
                            Call ScriviCellaCentro(3, riga, TestoDaScrivereInCella)
                        End If

                        ' legge dati nel Ds
                        ElencoCompletoItemPerFattoriQualitaBindingSource.Position = counterRigaVarOperative

                        ' colonna per Num
                        colonna = 4
                        TestoDaScrivereInCella = ElencoCompletoItemPerFattoriQualitaBindingSource.Item(counterRigaVarOperative)("NumProg") & ""
                        Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                        ' colonna per strumento
                        colonna = 6
                        TestoDaScrivereInCella = ElencoCompletoItemPerFattoriQualitaBindingSource.Item(counterRigaVarOperative)("Strumento") & ""
                        Call ScriviCellaCentro(colonna, riga, TestoDaScrivereInCella)

                        ' colonna per variabile operativa
                        colonna = 5
                        TestoDaScrivereInCella = ElencoCompletoItemPerFattoriQualitaBindingSource.Item(counterRigaVarOperative)("VariabileOperativa") & ""

                        ' Items above 3 points absorb the following rows with the same NumProg as
                        ' indented lines, and counterRigaVarOperative jumps past them.
                        If ElencoCompletoItemPerFattoriQualitaBindingSource.Item(counterRigaVarOperative)("PunteggioMassimo") > 3 Then
                            ' verifica che sia l'ultimo elen che con quel num prog (le altre var operative senza numeri ma con indentazione)
                            If ElencoCompletoItemPerFattoriQualitaBindingSource.Position < ElencoCompletoItemPerFattoriQualitaBindingSource.Count - 1 Then
                                Do While counterRigaVarOperative < ElencoCompletoItemPerFattoriQualitaBindingSource.Count - 1 AndAlso ElencoCompletoItemPerFattoriQualitaBindingSource.Item(counterRigaVarOperative)("NumProg") = ElencoCompletoItemPerFattoriQualitaBindingSource.Item(counterRigaVarOperative + 1)("NumProg")
                                    ' leggi altre var operative
                                    counterRigaVarOperative = counterRigaVarOperative + 1
                                    TestoDaScrivereInCella &= vbCr & "   - " & ElencoCompletoItemPerFattoriQualitaBindingSource.Item(counterRigaVarOperative)("VariabileOperativa")
                                Loop
                            End If
                        End If

                        Call ScriviCellaSinistra(colonna, riga, TestoDaScrivereInCella)

                    Next

                Next


            Catch ex As Exception
                ' An error in any indicator or item of a factor abandons the rest of that factor;
                ' rows already written stay and the next factor starts below them.
                FattoriIncompleti = True
                Continue For
            End Try
        Next
        If FattoriIncompleti Then
            MsgBox("Alcuni fattori di qualità non sono stati esportati completamente.", MsgBoxStyle.Exclamation, "Esportazione incompleta")
        End If
    End Sub

    ''' <summary>
    ''' Opens the PDF for an instrument when the grid's third column is clicked.
    ''' </summary>
    Private Sub StrumentiDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles StrumentiDataGridView.CellContentClick
        ' al click sulla colonna strumento apre il file corrispondente
        If e.ColumnIndex = 2 AndAlso e.RowIndex >= 0 Then
            Try
                ' The file name comes from NomeDocumento of the binding source's current row,
                ' looked up in a strumenti folder under the application directory, and is opened
                ' with whatever program the shell associates with it. A missing file or a missing
                ' viewer shows the error message instead.
                Process.Start(My.Application.Info.DirectoryPath & "\strumenti\" & StrumentiBindingSource.Item(StrumentiBindingSource.Position)("NomeDocumento") & ".pdf")
            Catch ex As Exception
                MsgBox("Impossibile aprire il documento: " & ex.Message, MsgBoxStyle.Exclamation, "Documento non disponibile")
            End Try
        End If
    End Sub

End Class
