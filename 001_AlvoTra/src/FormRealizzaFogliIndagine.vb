''' <summary>
''' Builds a survey spreadsheet for the instrument selected in StrumentiBindingSource and saves it
''' to an .xls path the user picks. The print button checks for OpenOffice, asks for the file name,
''' calls NuovoFoglioCalcolo, runs one layout routine chosen by CodiceStrumento and ends with
''' SalvaFoglioIndagine. Each layout routine walks ElencoCompletoItemPerFogliBindingSource item by
''' item, moving its Position so that the related answers in RisposteBindingSource and the NumProg
''' it reads belong to the current item. Every routine writes at the row held in the shared Riga
''' cursor, and the school grid is shown or hidden to match the selected instrument.
''' </summary>
Public Class FormRealizzaFogliIndagine

    ''' <summary>
    ''' Row cursor shared by the layout routines and PreparaRisposta. Each new row first advances
    ''' it, then writes cells at it. The print button sets it to 0 before a layout runs, so each
    ''' sheet starts at row 0.
    ''' </summary>
    Private Riga As Int32 = 0

    Private Sub ChiudiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChiudiToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FormFoglioEsportazione_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, including the Chiudi menu item, so the start form always comes
        ' back.
        FormAvvio.Show()
    End Sub

    Private Sub FormFoglioEsportazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tables are filled before the two relation DataMembers are set below, so the child
        ' binding sources attach to relations that already hold rows.
        Me.ScuoleTableAdapter.Fill(Me.EsportazioneFoglioDataSet.Scuole)
        Me.RisposteTableAdapter.Fill(Me.EsportazioneFoglioDataSet.Risposte)
        Me.ElencoCompletoItemPerFogliTableAdapter.Fill(Me.EsportazioneFoglioDataSet.ElencoCompletoItemPerFogli)
        Me.StrumentiTableAdapter.Fill(Me.EsportazioneFoglioDataSet.Strumenti)
        Me.ElencoCompletoItemPerFogliBindingSource.DataMember = "Strumenti_ElencoCompletoItemPerFogli" ' Mono drops a relation DataMember set during InitializeComponent
        Me.RisposteBindingSource.DataMember = "ElencoCompletoItemPerFogli_Risposte" ' Mono drops a relation DataMember set during InitializeComponent
    End Sub

    Private Sub ButtonStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStampa.Click

        ' OpenOfficeInstallato is read only after this call, so it must run first.
        ControllaPresenzaOpenOffice()

        If OpenOfficeInstallato = False Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", MsgBoxStyle.Critical, "Azione annullata")
            Exit Sub
        End If

        Dim FileName As String = ""
        Dim dlgSalva As New SaveFileDialog
        ' The filter offers only .xls, and the chosen path is passed unchanged to
        ' SalvaFoglioIndagine.
        dlgSalva.Filter = "*.xls|*.xls"
        If dlgSalva.ShowDialog = Windows.Forms.DialogResult.OK Then
            FileName = dlgSalva.FileName
        Else
            MsgBox("Azione annullata")
            Exit Sub
        End If

        NuovoFoglioCalcolo()

        ' Modulo5 and ModuloStandard do not reset Riga themselves and rely on this 0. The other
        ' three routines reset it again.
        Riga = 0
        ' The colour is changed only around the layout call, so coloured answer cells written by
        ' any routine get this value. It is put back below once the layout is done.
        ColoreSfondoColorato = "&HFFCC00"
        ' Instruments with their own layout are listed here. Any other code, including AD, IDS and
        ' IFS, goes to ModuloStandard.
        Select Case StrumentiBindingSource(StrumentiBindingSource.Position)("CodiceStrumento")
            Case "FgS" : ModuloFgS()
            Case "FgD" : ModuloFgD()
            Case "TAPC" : ModuloTAPC()
            Case "ISDis" : Modulo5()
            Case "QGDis" : Modulo5()
            Case "QG" : Modulo5()
            Case "QCS" : Modulo5()
            Case "QDC" : Modulo5()
            Case "QDSost" : Modulo5()

            Case Else : ModuloStandard()
        End Select
        ElencoCompletoItemPerFogliBindingSource.Position = 0 ' Mono's CurrencyManager throws if the instrument changes while this list stands past the next list's end
        ColoreSfondoColorato = "&HEFEFEF"

        SalvaFoglioIndagine(FileName)

    End Sub
    ''' <summary>
    ''' in questo Modulo il numero delle risposte dipende dallo strumento
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Modulo5()

        ' Layout: row 0 holds the code and title, row 1 the explanations, row 2 the school, and
        ' the items start on row 3. Each item takes one text row, one row per non-blank answer and
        ' a final "Non saprei" row. For example, an item with three filled answers uses 1 + 3 + 1
        ' = 5 rows.
        ImpostaLarghezzaColonna(0, 1500)
        ScriviCellaCentro(0, Riga, StrumentiBindingSource(StrumentiBindingSource.Position)("CodiceStrumento"))
        ImpostaLarghezzaColonna(1, 15000)
        CellaIntestazioneStrumentoIndagine(1, Riga, StrumentiBindingSource(StrumentiBindingSource.Position)("Strumento"))

        '' sintesi scuola-referente
        ScriviCellaSinistra(3, Riga, "scuola#" & ScuoleBindingSource(ScuoleBindingSource.Position)("Id"))

        Riga += 1
        ImpostaAltezzaRiga(Riga, 1500)
        ScriviSpiegazioni()

        Riga += 1
        ImpostaAltezzaRiga(Riga, 1200)

        '' tipo scuola del referente
        ScriviCellaCentro(1, Riga, ScuoleBindingSource(ScuoleBindingSource.Position)("LivelloScolastico") & " " & ScuoleBindingSource(ScuoleBindingSource.Position)("NomeScuole"))

        For ind = 0 To ElencoCompletoItemPerFogliBindingSource.Count - 1
            Try
                ' Moving Position first makes this item current, so RisposteBindingSource, which
                ' follows the item-to-answers relation, exposes this item's answers at index 0 for
                ' PreparaRisposta.
                ElencoCompletoItemPerFogliBindingSource.Position = ind
                Riga += 1
                AltezzaRigaAutomatica(Riga)
                ScriviCellaSinistraGrassettoPerFoglioIndagine(1, Riga, vbCr & ElencoCompletoItemPerFogliBindingSource(ind)("VariabileOperativa") & vbCr)
                ' An item without IdRisposte gets only its text row: no answer rows and no "Non
                ' saprei" row.
                If ElencoCompletoItemPerFogliBindingSource(ind)("IdRisposte") Is DBNull.Value Then
                    Continue For
                End If
                PreparaRisposta("Risposta1")
                PreparaRisposta("Risposta2")
                PreparaRisposta("Risposta3")
                PreparaRisposta("Risposta4")
                Riga += 1
                ' The "Non saprei" row gets a coloured cell in column 0 but no code in column 3,
                ' unlike the answer rows written by PreparaRisposta.
                ColoraCella(0, Riga, "")
                ScriviCellaSinistraPerFoglioIndagine(1, Riga, "Non saprei")
            Catch ex As Exception

            End Try
        Next

        RendiInvisibileColonnaCodice(3)

    End Sub
    ''' <summary>
    ''' Layout: row 0 is the title, row 1 the explanations and row 2 the scale, each merged across
    ''' columns 1–7. Each item then takes three rows: text, the numbers 6 to 0, and seven coloured
    ''' answer cells. Item k (from 0) therefore starts at row 3 + 3k, so the second item starts at
    ''' row 6.
    ''' </summary>
    Private Sub ModuloFgS()

        Riga = 0
        ImpostaLarghezzaColonna(0, 1500)
        ScriviCellaCentro(0, Riga, StrumentiBindingSource(StrumentiBindingSource.Position)("CodiceStrumento"))
        For ind = 1 To 7 '' alcune colonne per gli item
            ImpostaLarghezzaColonna(ind, 2000)
        Next

        UnisciCelle(1, Riga, 7, Riga)
        CellaIntestazioneStrumentoIndagine(1, Riga, StrumentiBindingSource(StrumentiBindingSource.Position)("Strumento"))
        ImpostaAltezzaRiga(Riga, 1500)

        Riga += 1
        UnisciCelle(1, Riga, 7, Riga)
        ImpostaAltezzaRiga(Riga, 1500)
        ScriviSpiegazioni()
        ' Written at the fixed row 2, which is one past Riga here. The next step merges that row
        ' across columns 1–7.
        ScriviCellaCentro(1, 2, "Da 6  (molto positivo)  a  0 (molto negativo)")

        Riga += 1
        UnisciCelle(1, Riga, 7, Riga)
        For ind = 0 To ElencoCompletoItemPerFogliBindingSource.Count - 1
            Try
                ElencoCompletoItemPerFogliBindingSource.Position = ind
                Riga += 1
                UnisciCelle(1, Riga, 7, Riga)
                ImpostaAltezzaRiga(Riga, 2500)
                ScriviCellaSinistraGrassettoPerFoglioIndagine(1, Riga, vbCr & ElencoCompletoItemPerFogliBindingSource(ind)("VariabileOperativa") & vbCr)

                Riga += 1
                For num As Int32 = 0 To 6
                    ' Column num+1 shows 6 - num: column 1 gets 6 and column 7 gets 0.
                    ScriviCellaCentro(num + 1, Riga, 6 - num)
                    ImpostaAltezzaRiga(Riga, 1000)
                Next

                Riga += 1
                For num As Int32 = 0 To 6
                    ColoraCella(num + 1, Riga, "")
                    ImpostaAltezzaRiga(Riga, 1000)
                Next
                ' NumProg goes in column 15 on the answer row, the column later passed to
                ' RendiInvisibileColonnaCodice, so each answer row carries the code of its own
                ' item.
                ScriviCellaSinistraPerFoglioIndagine(15, Riga, ElencoCompletoItemPerFogliBindingSource(ElencoCompletoItemPerFogliBindingSource.Position)("NumProg"))
            Catch ex As Exception

            End Try
        Next

        RendiInvisibileColonnaCodice(15)

    End Sub
    ''' <summary>
    ''' Same row pattern as ModuloFgS (title, explanations, scale on row 2, then three rows per item
    ''' starting at row 3), but item text rows are 3000 tall instead of 2500.
    ''' </summary>
    Private Sub ModuloFgD()
        ' simile fgS e TAPC

        Riga = 0
        ImpostaLarghezzaColonna(0, 1500)
        ScriviCellaCentro(0, Riga, StrumentiBindingSource(StrumentiBindingSource.Position)("CodiceStrumento"))
        For ind = 1 To 7 '' alcune colonne per gli item
            ImpostaLarghezzaColonna(ind, 2000)
        Next

        ImpostaAltezzaRiga(Riga, 1500)
        UnisciCelle(1, Riga, 7, Riga)
        CellaIntestazioneStrumentoIndagine(1, Riga, StrumentiBindingSource(StrumentiBindingSource.Position)("Strumento"))

        Riga += 1
        UnisciCelle(1, Riga, 7, Riga)
        ImpostaAltezzaRiga(Riga, 1500)
        ScriviSpiegazioni()
        ScriviCellaCentro(1, 2, "Da 6  (molto positivo)  a  0 (molto negativo)")

        Riga += 1
        UnisciCelle(1, Riga, 7, Riga)
        For ind = 0 To ElencoCompletoItemPerFogliBindingSource.Count - 1
            Try
                ElencoCompletoItemPerFogliBindingSource.Position = ind
                Riga += 1
                UnisciCelle(1, Riga, 7, Riga)
                ImpostaAltezzaRiga(Riga, 3000)
                ScriviCellaSinistraGrassettoPerFoglioIndagine(1, Riga, vbCr & ElencoCompletoItemPerFogliBindingSource(ind)("VariabileOperativa") & vbCr)

                Riga += 1
                For num As Int32 = 0 To 6
                    ScriviCellaCentro(num + 1, Riga, 6 - num)
                    ImpostaAltezzaRiga(Riga, 1000)
                Next

                Riga += 1
                For num As Int32 = 0 To 6
                    ColoraCella(num + 1, Riga, "")
                    ImpostaAltezzaRiga(Riga, 1000)
                Next
                ScriviCellaSinistraPerFoglioIndagine(15, Riga, ElencoCompletoItemPerFogliBindingSource(ElencoCompletoItemPerFogliBindingSource.Position)("NumProg"))
            Catch ex As Exception

            End Try
        Next

        RendiInvisibileColonnaCodice(15)

    End Sub
    ''' <summary>
    ''' Ten columns carry a 9-to-0 scale. The school name and the scale share row 2. Each item takes
    ''' three rows (text, numbers 9 to 0, ten coloured cells), so item k starts at row 3 + 3k.
    ''' </summary>
    Private Sub ModuloTAPC()

        '' prima parte 
        Riga = 0
        ImpostaLarghezzaColonna(0, 1500)
        ScriviCellaCentro(0, Riga, StrumentiBindingSource(StrumentiBindingSource.Position)("CodiceStrumento"))
        For ind = 1 To 10
            ImpostaLarghezzaColonna(ind, 1600)
        Next

        UnisciCelle(1, Riga, 10, Riga)
        CellaIntestazioneStrumentoIndagine(1, Riga, StrumentiBindingSource(StrumentiBindingSource.Position)("Strumento"))

        '' sintesi scuola-referente
        ScriviCellaSinistra(15, Riga, "scuola#" & ScuoleBindingSource(ScuoleBindingSource.Position)("Id"))

        ImpostaAltezzaRiga(Riga, 1500)
        Riga += 1
        UnisciCelle(1, Riga, 10, Riga)

        ImpostaAltezzaRiga(Riga, 1500)
        ScriviSpiegazioni()
        Riga += 1
        UnisciCelle(1, Riga, 10, Riga)
        ImpostaAltezzaRiga(Riga, 1200)

        '' tipo scuola del referente
        ' Row 2 holds the school and, under it, the scale: the items start on row 3, where the
        ' import reads them.
        ScriviCellaCentro(1, Riga, ScuoleBindingSource(ScuoleBindingSource.Position)("LivelloScolastico") & " " & ScuoleBindingSource(ScuoleBindingSource.Position)("NomeScuole") & vbCr & "Da 9  (molto positivo)  a  0 (molto negativo)")

        For ind = 0 To ElencoCompletoItemPerFogliBindingSource.Count - 1
            Try
                ElencoCompletoItemPerFogliBindingSource.Position = ind
                Riga += 1
                UnisciCelle(1, Riga, 10, Riga)
                ImpostaAltezzaRiga(Riga, 2500)
                ScriviCellaSinistraGrassettoPerFoglioIndagine(1, Riga, vbCr & ElencoCompletoItemPerFogliBindingSource(ind)("VariabileOperativa") & vbCr)

                Riga += 1
                For num As Int32 = 0 To 9
                    ' Column num + 1 shows 9 - num: column 1 gets 9 and column 10 gets 0.
                    ScriviCellaCentro(num + 1, Riga, 9 - num)
                    ImpostaAltezzaRiga(Riga, 1000)
                Next

                Riga += 1
                For num As Int32 = 0 To 9
                    ColoraCella(num + 1, Riga, "")
                    ImpostaAltezzaRiga(Riga, 1000)
                Next
                ScriviCellaSinistraPerFoglioIndagine(15, Riga, ElencoCompletoItemPerFogliBindingSource(ElencoCompletoItemPerFogliBindingSource.Position)("NumProg"))
            Catch ex As Exception

            End Try
        Next

        RendiInvisibileColonnaCodice(15)

    End Sub
    ''' <summary>
    ''' Follows the Modulo5 layout without the "Non saprei" row. For AD, IDS and IFS, and also FgS
    ''' and FgD, the school tag and school row are skipped.
    ''' </summary>
    Private Sub ModuloStandard()


        ImpostaLarghezzaColonna(0, 1500)
        ScriviCellaCentro(0, Riga, StrumentiBindingSource(StrumentiBindingSource.Position)("CodiceStrumento"))
        ImpostaLarghezzaColonna(1, 15000)
        CellaIntestazioneStrumentoIndagine(1, Riga, StrumentiBindingSource(StrumentiBindingSource.Position)("Strumento"))

        '' sintesi scuola-referente
        Select Case StrumentiBindingSource(StrumentiBindingSource.Position)("CodiceStrumento")
            Case "AD"
            Case "IDS"
            Case "IFS"
            Case "FgS"
            Case "FgD"
            Case Else
                ScriviCellaSinistra(3, Riga, "scuola#" & ScuoleBindingSource(ScuoleBindingSource.Position)("Id"))
        End Select

        Riga += 1
        ImpostaAltezzaRiga(Riga, 1500)
        ScriviSpiegazioni()

        ' Riga advances even when the school row stays empty, so the items start on row 3 for
        ' every instrument.
        Riga += 1
        Select Case StrumentiBindingSource(StrumentiBindingSource.Position)("CodiceStrumento")
            Case "AD"
            Case "IDS"
            Case "IFS"
            Case "FgS"
            Case "FgD"
            Case Else
                ImpostaAltezzaRiga(Riga, 1200)
                '' tipo scuola del referente
                ScriviCellaCentro(1, Riga, ScuoleBindingSource(ScuoleBindingSource.Position)("LivelloScolastico") & " " & ScuoleBindingSource(ScuoleBindingSource.Position)("NomeScuole"))
        End Select

        For ind = 0 To ElencoCompletoItemPerFogliBindingSource.Count - 1
            Try
                ElencoCompletoItemPerFogliBindingSource.Position = ind
                Riga += 1
                AltezzaRigaAutomatica(Riga)
                ScriviCellaSinistraGrassettoPerFoglioIndagine(1, Riga, vbCr & ElencoCompletoItemPerFogliBindingSource(ind)("VariabileOperativa") & vbCr)
                ' An item without IdRisposte gets only its text row and no answer rows.
                If ElencoCompletoItemPerFogliBindingSource(ind)("IdRisposte") Is DBNull.Value Then
                    Continue For
                End If
                PreparaRisposta("Risposta1")
                PreparaRisposta("Risposta2")
                PreparaRisposta("Risposta3")
                PreparaRisposta("Risposta4")
            Catch ex As Exception

            End Try
        Next

        RendiInvisibileColonnaCodice(3)

    End Sub
    ''' <summary>
    ''' Writes at most one row for the named answer of the current item, read from row 0 of
    ''' RisposteBindingSource. The answer text goes in column 1 and NumProg#value goes in column 3.
    ''' For example, NumProg 12 with Valore2 "3" gives "12#3". Riga advances only when a row is
    ''' written.
    ''' </summary>
    Private Sub PreparaRisposta(ByVal QualeRisposta As String)


        Try

            ' A null answer is skipped before the concatenation below is reached.
            If RisposteBindingSource(0)(QualeRisposta) Is DBNull.Value Then
                Exit Sub
            End If

            ' Appending "" and trimming makes blank or space-only answers compare as not greater
            ' than "", so they produce no row.
            If (RisposteBindingSource(0)(QualeRisposta) & "").trim > "" Then
                Riga += 1
                ColoraCella(0, Riga, "")
                ScriviCellaSinistraPerFoglioIndagine(1, Riga, RisposteBindingSource(0)(QualeRisposta))
                Dim ilValore As String = ""
                ' Each RispostaN is paired with ValoreN. Any other name leaves the value empty,
                ' giving "NumProg#".
                Select Case QualeRisposta
                    Case "Risposta1" : ilValore = RisposteBindingSource(0)("Valore1")
                    Case "Risposta2" : ilValore = RisposteBindingSource(0)("Valore2")
                    Case "Risposta3" : ilValore = RisposteBindingSource(0)("Valore3")
                    Case "Risposta4" : ilValore = RisposteBindingSource(0)("Valore4")
                End Select
                ScriviCellaSinistraPerFoglioIndagine(3, Riga, ElencoCompletoItemPerFogliBindingSource(ElencoCompletoItemPerFogliBindingSource.Position)("NumProg") & "#" & ilValore)
            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub StrumentiBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StrumentiBindingSource.PositionChanged
        If StrumentiBindingSource.Position < 0 Then Return ' Mono raises PositionChanged at -1 while the form is built
        '' nascondo il datagridview delle scuole per gli strumenti AD, IDS, IFS, FgS e FgD
        '' in questi strumenti posso essere non di una scuola, quindi non devo sapere il livello scolastico
        Select Case StrumentiBindingSource(StrumentiBindingSource.Position)("CodiceStrumento")
            Case "AD" : ScuoleDataGridView.Visible = False
            Case "IDS" : ScuoleDataGridView.Visible = False
            Case "IFS" : ScuoleDataGridView.Visible = False
            Case "FgS" : ScuoleDataGridView.Visible = False
            Case "FgD" : ScuoleDataGridView.Visible = False

            Case Else : ScuoleDataGridView.Visible = True
        End Select
    End Sub
End Class
