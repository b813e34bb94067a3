Public Class FormRicalcola

    Private Sub CompilazioniDatiBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.CompilazioniDatiBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RicalcolaDataSet)

    End Sub

    Private Sub FormRicalcola_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DatiElaboratiTableAdapter.Fill(Me.RicalcolaDataSet.DatiElaborati)
        Me.CompilazioniDatiTableAdapter.Fill(Me.RicalcolaDataSet.CompilazioniDati)

    End Sub

    ''' <summary>
    ''' Runs in Shown rather than Load so the window is already on screen; DoEvents in the loops
    ''' keeps Label2 repainting during the long recount.
    ''' </summary>
    Private Sub FormRicalcola_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        '''''''''''
        'Siccome alcune scuole che hanno aperto le import si sono poi resi conto di aver sbagliato modelli e importazioni ora devono 
        'eliminare le importazioni ed andare a reimportare velocemnte tutte le cose che servono
        'ma non serve tornare indietro e cancellare i punteggi aggiunti alla tabella dei datielaborati (QUESTA TABELLA NON SI PUO CANCELLARE)
        'ciò implica che conterb\erà la somma dei singoli punteggi doppi e duplicati e un aumento superiore del numero sottinteso delle risposte
        'quindi se una cosa viene copiata 3 volte inserendo un punteggio ogni volta 8 e anche la risposta si scontratano numero di risposte processate e il punteggio che non risulta più esatto se moltiplicato per questo fattore
        'tenere conto di queste cose anchhe se capitassero
        ''''''''''''''
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim bKeyiscorrect As Boolean
        Dim messaggioerrore As Exception

        ' Every total is zeroed before recounting, otherwise the recount would add on top of the
        ' previous totals.
        For i = 0 To DatiElaboratiBindingSource.Count - 1
            DatiElaboratiBindingSource.Item(i)("PunteggioRaggiunto") = 0
            DatiElaboratiBindingSource.Item(i)("NumeroRisposte") = 0
            DatiElaboratiBindingSource.Item(i)("NumeroRisposteVuote") = 0
            DatiElaboratiBindingSource.Item(i)("MediaRisposte") = 0
            DatiElaboratiBindingSource.EndEdit()
            Label2.Text = "Elimino i calcoli alla riga " & i.ToString
            My.Application.DoEvents()
        Next
        Label2.Text = "eliminati dati di calcolo precedenti"
        My.Application.DoEvents()

        ' Each submission is checked against every processed row, so the work grows with
        ' submissions times processed rows.
        For j = 0 To CompilazioniDatiBindingSource.Count - 1
            For k = 0 To DatiElaboratiBindingSource.Count - 1
                If CompilazioniDatiBindingSource.Item(j)("CodiceScuola") = DatiElaboratiBindingSource.Item(k)("CodiceScuola") Then
                    If CompilazioniDatiBindingSource.Item(j)("CodiceStrumento") = DatiElaboratiBindingSource.Item(k)("CodiceStrumento") Then
                        If CompilazioniDatiBindingSource.Item(j)("NumProgItem") = DatiElaboratiBindingSource.Item(k)("NumProgItem") Then
                            bKeyiscorrect = False
                            ' A submission without OrdineSubitem matches every subitem row of its
                            ' item and is counted in each of them.
                            If IsDBNull(CompilazioniDatiBindingSource.Item(j)("OrdineSubitem")) Then
                                bKeyiscorrect = True
                            Else
                                ' If the subitem comparison throws, the pair is treated as not
                                ' matching and the submission is skipped for that row.
                                Try
                                    If CompilazioniDatiBindingSource.Item(j)("OrdineSubitem") = DatiElaboratiBindingSource.Item(k)("OrdineSubitem") Then
                                        bKeyiscorrect = True
                                    End If
                                Catch ex As Exception
                                    messaggioerrore = ex
                                End Try
                            End If

                            If bKeyiscorrect = True Then

                                ' A negative score marks a blank answer; it counts as blank and
                                ' stays out of the sum and the average.
                                If CompilazioniDatiBindingSource.Item(j)("Punteggio") < 0 Then
                                    DatiElaboratiBindingSource.Item(k)("NumeroRisposteVuote") += 1
                                Else
                                    DatiElaboratiBindingSource.Item(k)("NumeroRisposte") += 1
                                    DatiElaboratiBindingSource.Item(k)("PunteggioRaggiunto") += CompilazioniDatiBindingSource.Item(j)("Punteggio")
                                    ' The average is recomputed after each answer, e.g. scores 3
                                    ' and 5 give 8 / 2 = 4; NumeroRisposte is at least 1 here.
                                    DatiElaboratiBindingSource.Item(k)("MediaRisposte") = DatiElaboratiBindingSource.Item(k)("PunteggioRaggiunto") / DatiElaboratiBindingSource.Item(k)("NumeroRisposte")
                                End If
                                DatiElaboratiBindingSource.EndEdit()
                                Label2.Text = "processato record n." & j.ToString
                                My.Application.DoEvents()
                            End If
                        End If
                    End If
                End If
            Next
        Next

        ' Only the processed totals are written back; submissions are not changed.
        DatiElaboratiTableAdapter.Update(RicalcolaDataSet.DatiElaborati)

        Me.Close()
    End Sub
End Class
