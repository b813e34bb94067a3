''' <summary>
''' Imports one questionnaire spreadsheet into the survey database through a WinForms screen. The
''' user opens a sheet, then one of five reader routines parses its answers into two parallel arrays
''' and counts valid and invalid answers. A confirm button writes those answers to the data set
''' tables. ButtonApriFoglio_Click picks the reader from the instrument code in cell (0,0). Each
''' reader sets CodiceScuolaInUso, leaves DestinatariBindingSource filtered on that school and sets
''' FoglioDaImportareValido from a two-thirds threshold, which the confirm handler and the two
''' importers rely on. Both importers write StringaFoglioGiaImportato into the sheet, so the same
''' file is refused the next time it is opened.
''' </summary>
Public Class FormImportazioneFogliIndagine
    'Variabili a livello di Form
    Dim NomeFileXlsTmp As String = ""
    ''' <summary>
    ''' Trimmed text of cell (0,0). It chooses the reader, filters the item list and the recipient
    ''' lookup, and is stored in every row the importers write.
    ''' </summary>
    Dim CodiceStrumentoInUso As String = ""
    ''' <summary>
    ''' Each reader resets both counters to zero. They are raised either by the group scan loops or
    ''' by RecuperaDatoLineare, and the valid count is compared with the two-thirds threshold.
    ''' </summary>
    Dim RisposteValide As Integer = 0
    Dim RisposteNonValide As Integer = 0
    ''' <summary>
    ''' Runs parallel to ValoreRispostaQuestionario: slot k holds the question code, the text before
    ''' '#', of the k-th answer group. Both arrays are resized to the item count plus one slot,
    ''' because ReDim takes the upper bound.
    ''' </summary>
    Dim RisposteQuestionari_NumeroDomanda() As String
    ''' <summary>
    ''' Holds one score per item slot: the integer after '#' when exactly one cell is marked, -1 for
    ''' none or several, and -100 or -200 from RecuperaDatoLineare. At import, any negative value
    ''' only raises the empty-answer counter.
    ''' </summary>
    Dim ValoreRispostaQuestionario() As Integer
    ''' <summary>
    ''' Each reader sets this just before re-enabling the form. ButtonConfermaImportazione_Click
    ''' uses it to choose between the full import and the incomplete-only path.
    ''' </summary>
    Dim FoglioDaImportareValido As Boolean = False
    ''' <summary>
    ''' Written into cell (1,1) by both importers and compared with that cell lowercased on open. It
    ''' must stay lowercase or the re-import check never matches.
    ''' </summary>
    Dim StringaFoglioGiaImportato As String = "dati importati"
    ''' <summary>
    ''' Stays -1 until a reader runs. The institute-level readers set 0, so only recipient rows
    ''' recorded under school 0 match. The school readers take the number after '#' in the sheet's
    ''' school cell.
    ''' </summary>
    Dim CodiceScuolaInUso As Integer = -1

    Private Sub ChiudiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' When a sheet is still shown, the form tries to release it and ignores any failure. FormAvvio
    ''' is shown in every case.
    ''' </summary>
    Private Sub FormImportazioneFogliIndagine_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If PanelFoglioImportato.Visible = True Then
            Try
                ChiudiFoglio()
            Catch ex As Exception

            End Try
        End If
        FormAvvio.Show()
    End Sub

    ''' <summary>
    ''' Validate and EndEdit commit the value still being edited in the bound controls before
    ''' UpdateAll writes the pending changes of the whole data set.
    ''' </summary>
    Private Sub DestinatariBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.DestinatariBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ImportazioneDatiDataSet)

    End Sub

    ''' <summary>
    ''' Loads the six tables the import reads and changes. The binding sources filtered later work
    ''' on these in-memory rows, and the importers write back through the same adapters.
    ''' </summary>
    Private Sub FormImportazioneFogliIndagine_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DatiElaboratiTableAdapter.Fill(Me.ImportazioneDatiDataSet.DatiElaborati)
        Me.ScuoleTableAdapter.Fill(Me.ImportazioneDatiDataSet.Scuole)
        Me.CompilazioniDatiTableAdapter.Fill(Me.ImportazioneDatiDataSet.CompilazioniDati)
        Me.CompilazioniGeneraleTableAdapter.Fill(Me.ImportazioneDatiDataSet.CompilazioniGenerale)
        Me.ElencoCompletoItemTableAdapter.Fill(Me.ImportazioneDatiDataSet.ElencoCompletoItem)
        Me.DestinatariTableAdapter.Fill(Me.ImportazioneDatiDataSet.Destinatari)


    End Sub

    Private Sub ButtonApriFoglio_Click(sender As Object, e As EventArgs) Handles ButtonApriFoglio.Click
        Dim DlgApriFoglio As OpenFileDialog = New OpenFileDialog()

        'Controlla se OpenOffice è installato e comunica le risorse di OO in ModuloOpenOffice
        ControllaPresenzaOpenOffice()

        ' OpenOfficeInstallato is set by ControllaPresenzaOpenOffice just above, so that call must
        ' come first.
        If OpenOfficeInstallato = False Then
            MsgBox("Non trovo OpenOffice installato su questo computer.", MsgBoxStyle.Critical, "Azione annullata")
            Exit Sub
        End If

        DlgApriFoglio.Multiselect = False
        DlgApriFoglio.Filter = "*.xls;*.xlsx;*.ods|*.xls;*.xlsx;*.ods"

        ' Cancelling the dialog leaves the panel hidden and changes nothing else.
        If DlgApriFoglio.ShowDialog() = DialogResult.OK Then
            NomeFileXlsTmp = DlgApriFoglio.FileName
            Try
                ' A file that fails to open shows a message, hides the panel and ends. The form has
                ' not been disabled yet at this point.
                ApriFoglioCalcolo(NomeFileXlsTmp)
            Catch ex As Exception
                MessageBox.Show(Me, "Impossibile aprire il foglio selezionato: " & ex.Message, "Azione annullata")
                PanelFoglioImportato.Visible = False
                Exit Sub
            End Try
        Else
            PanelFoglioImportato.Visible = False
            Exit Sub
        End If

        ' A sheet marked by an earlier import carries the marker in cell (1,1). It is closed
        ' without touching the database.
        If StringaCella(1, 1).ToLower = StringaFoglioGiaImportato Then
            MessageBox.Show(Me, "Questi dati sono già stati importati nel database", "Azione annullata")
            ChiudiFoglio()
            Exit Sub
        End If

        ' The form is disabled from here on. Every exit of each reader routine re-enables it, and
        ' so do the Case Else and Catch branches below.
        Me.Enabled = False

        'Inizializzazioni
        CodiceStrumentoInUso = StringaCella(0, 0).Trim
        PanelFoglioImportato.Visible = True
        LabelScuola.Text = ""
        LabelTipologiaStrumento.Text = ""
        LabelNumeroItemTotali.Text = ""
        LabelRisposteValide.Text = ""
        LabelRisposteNonValide.Text = ""
        LabelComunicazioni.Text = ""
        ButtonApriFoglio.Enabled = False

        'Chiamare la correta funzione di recupero dati in base al questionario fornito
        Try
        ' Dispatches on the exact trimmed code. AD, IDS, IFS, IDSGA and QPSegr go to the
        ' non-linear institute reader; FgS and FgD to the linear institute reader; QAPC1, QAPC2
        ' and QAE to the non-linear school reader; TAPC to the linear school reader; the six
        ' remaining codes to RecuperaDati5.
        Select Case CodiceStrumentoInUso
            Case "AD"
                RecuperaDatiIstitutoNonLineari()
            Case "IDS"
                RecuperaDatiIstitutoNonLineari()
            Case "IFS"
                RecuperaDatiIstitutoNonLineari()
            Case "IDSGA"
                RecuperaDatiIstitutoNonLineari()
            Case "QPSegr"
                RecuperaDatiIstitutoNonLineari()

            Case "FgS"
                RecuperaDatiIstitutoLineari()
            Case "FgD"
                RecuperaDatiIstitutoLineari()

            Case "QAPC1"
                RecuperaDatiScuolaNonLineari()
            Case "QAPC2"
                RecuperaDatiScuolaNonLineari()
            Case "TAPC"
                RecuperaDatiScuolaLineari()

            Case "ISDis"
                RecuperaDati5()
            Case "QGDis"
                RecuperaDati5()
            Case "QG"
                RecuperaDati5()
            Case "QAE"
                RecuperaDatiScuolaNonLineari()
            Case "QCS"
                RecuperaDati5()
            Case "QDC"
                RecuperaDati5()
            Case "QDSost"
                RecuperaDati5()
            Case Else
                'Strumento non riconosciuto
                MessageBox.Show(Me, "Il foglio non corrisponde a nessuno strumento d'indagine conosciuto. Non è possibile importare i dati.", "Azione annullata")
                ' An unknown code leaves the database untouched. The sheet is closed and the form
                ' returns to its idle state.
                ChiudiFoglio()
                PanelFoglioImportato.Visible = False
                Me.Enabled = True
                ButtonApriFoglio.Enabled = True
        End Select
        Catch ex As Exception
            ' Any exception in a reader lands here, for example a cell without '#', non-numeric
            ' text passed to CInt, or more answer groups than array slots.
            MessageBox.Show(Me, "Il foglio contiene dati non leggibili. Non è possibile importare i dati.", "Azione annullata")
            ' A reader may fail after filtering the recipients on a school, so the filter is
            ' cleared before returning to idle. A failure while closing the sheet is ignored.
            DestinatariBindingSource.RemoveFilter()
            Try
                ChiudiFoglio()
            Catch exChiudi As Exception

            End Try
            PanelFoglioImportato.Visible = False
            Me.Enabled = True
            ButtonApriFoglio.Enabled = True
        End Try


    End Sub

    ''' <summary>
    ''' Reads a school sheet laid out in answer groups. It checks the school cell and the recipient
    ''' quota, then walks the second index from 4 to 300 and stores one score per group. Any parse
    ''' failure is raised to the Catch in ButtonApriFoglio_Click.
    ''' </summary>
    Private Sub RecuperaDati5()
        Dim ParteInteraCella As String = StringaCella(3, 0)
        ' Cell (3,0) must hold text shaped "scuola#n". Element 0 is compared trimmed and
        ' lowercased, and element 1 is the school number.
        Dim PrimoVettore() As String = ParteInteraCella.Split("#")
        Dim NumeroRow As Integer
        Dim Controllo As Integer
        Dim Celle0() As String
        Dim CelleErrore0() As String
        Dim Celle1() As String
        Dim Celle2() As String
        Dim Celle3() As String

        Dim Controlla As Integer


        'Controllo congruità con il questionario in uso
        If PrimoVettore(0).Trim.ToLower <> "scuola" Then
            'Foglio non appropriato
            MessageBox.Show(Me, "Il codice della scuola non è valido. Non è possibile importare i dati.", "Azione annullata")
            ChiudiFoglio()
            PanelFoglioImportato.Visible = False
            Me.Enabled = True
            ButtonApriFoglio.Enabled = True
            Exit Sub
        End If
        ' The school number is only checked against the school count. With 5 schools loaded, 5
        ' passes and 6 is refused. Zero and negative numbers are not refused here.
        CodiceScuolaInUso = CInt(PrimoVettore(1))

        'Controllare che qui stia operando su una scuola valida
        'Che esista il codice scuola
        If CodiceScuolaInUso > ScuoleBindingSource.Count Then
            'Foglio non appropriato
            MessageBox.Show(Me, "Il codice della scuola non è valido. Non è possibile importare i dati.", "Azione annullata")
            ChiudiFoglio()
            PanelFoglioImportato.Visible = False
            Me.Enabled = True
            ButtonApriFoglio.Enabled = True
            Exit Sub
        End If

        'Controllare che non venga superato il numero dei destinatari
        'Controllare se il numero dei compilati raggiunge il numero dei destinatari; se vero, uscire
        DestinatariBindingSource.RemoveFilter()
        ' Only the first recipient row of this school with the same instrument code is checked.
        ' Compilati at or above Destinatari refuses the sheet; otherwise the scan stops. If no row
        ' matches, the sheet goes ahead. The filter is kept because the importers update the rows
        ' of this filtered view.
        DestinatariBindingSource.Filter = "CodiceScuola = " & CodiceScuolaInUso
        For Controlla = 0 To DestinatariBindingSource.Count - 1 Step 1
            If DestinatariBindingSource.Item(Controlla).Item("CodiceStrumento") = CodiceStrumentoInUso Then
                DestinatariBindingSource.Position = Controlla
                If DestinatariBindingSource.Item(Controlla).Item("Compilati") >= DestinatariBindingSource.Item(Controlla).Item("Destinatari") Then
                    'Foglio non appropriato
                    MessageBox.Show(Me, "Il numero dei questionari compilati ha raggiunto quello dei destinatari. Non è possibile importare altri questionari.", "Azione annullata")
                    ChiudiFoglio()
                    PanelFoglioImportato.Visible = False
                    Me.Enabled = True
                    ButtonApriFoglio.Enabled = True
                    Exit Sub
                Else
                    Exit For
                End If
            End If
        Next

        'A questo livello il foglio dovrebbe essere attribuito ad una scuola esistente e non è stato raggiunto il numero dei destinatari
        LabelScuola.Text = "Dati Istituto"

        LabelTipologiaStrumento.Text = StringaCella(1, 0)
        ElencoCompletoItemBindingSource.RemoveFilter()
        ' The instrument filter fixes the item count. That count sets the array sizes, the label
        ' and the threshold below.
        ElencoCompletoItemBindingSource.Filter = "Strumento = '" & CodiceStrumentoInUso & "'"
        LabelNumeroItemTotali.Text = "Totale item = " & ElencoCompletoItemBindingSource.Count.ToString
        ReDim RisposteQuestionari_NumeroDomanda(ElencoCompletoItemBindingSource.Count)
        ReDim ValoreRispostaQuestionario(ElencoCompletoItemBindingSource.Count)
        Controllo = 0
        RisposteNonValide = 0
        RisposteValide = 0

        ' Each colored cell at first index 0 opens a group of up to four consecutive colored
        ' cells: itself plus at most three more. The loop index is advanced inside the body to
        ' skip the cells already used, and each group fills slot Controllo in sheet order.
        For NumeroRow = 4 To 300 Step 1
            Dim ControlloRisposte As Integer = 0
            'Controllo che la cella cui faccio riferimento sia presente sul foglio
            If ControllaSeCellaColorata(0, NumeroRow) = True Then
                If StringaCella(0, NumeroRow).Trim.ToUpper = "X" Then
                    ControlloRisposte += 1
                    ParteInteraCella = StringaCella(3, NumeroRow)
                    Celle0 = ParteInteraCella.Split("#")
                    ' If several cells in a group are marked, each one overwrites this slot, and
                    ' the count below then replaces the score with -1.
                    RisposteQuestionari_NumeroDomanda(Controllo) = Celle0(0)
                    ValoreRispostaQuestionario(Controllo) = CInt(Celle0(1))
                End If
                If ControllaSeCellaColorata(0, NumeroRow + 1) = True Then
                    NumeroRow += 1
                    If StringaCella(0, NumeroRow).Trim.ToUpper = "X" Then
                        ControlloRisposte += 1
                        ParteInteraCella = StringaCella(3, NumeroRow)
                        Celle1 = ParteInteraCella.Split("#")
                        RisposteQuestionari_NumeroDomanda(Controllo) = Celle1(0)
                        ValoreRispostaQuestionario(Controllo) = CInt(Celle1(1))

                    End If
                End If
                If ControllaSeCellaColorata(0, NumeroRow + 1) = True Then
                    NumeroRow += 1
                    If StringaCella(0, NumeroRow).Trim.ToUpper = "X" Then
                        ControlloRisposte += 1
                        ParteInteraCella = StringaCella(3, NumeroRow)
                        Celle2 = ParteInteraCella.Split("#")
                        RisposteQuestionari_NumeroDomanda(Controllo) = Celle2(0)
                        ValoreRispostaQuestionario(Controllo) = CInt(Celle2(1))
                    End If
                End If
                If ControllaSeCellaColorata(0, NumeroRow + 1) = True Then
                    NumeroRow += 1
                    If StringaCella(0, NumeroRow).Trim.ToUpper = "X" Then
                        ControlloRisposte += 1
                        ParteInteraCella = StringaCella(3, NumeroRow)
                        Celle3 = ParteInteraCella.Split("#")
                        RisposteQuestionari_NumeroDomanda(Controllo) = Celle3(0)
                        ValoreRispostaQuestionario(Controllo) = CInt(Celle3(1))
                    End If
                End If
                ' Moves one position past the group before the count. With the loop's own step,
                ' scanning resumes two positions after the group's last colored cell. An invalid
                ' group takes its question code from cell 3 at that next position.
                NumeroRow += 1
                ' Exactly one mark makes the answer valid. Zero or several marks store -1 under
                ' the group's question code.
                If ControlloRisposte = 1 Then
                    RisposteValide += 1
                Else
                    ParteInteraCella = StringaCella(3, NumeroRow)
                    CelleErrore0 = ParteInteraCella.Split("#")
                    RisposteQuestionari_NumeroDomanda(Controllo) = CelleErrore0(0)
                    ValoreRispostaQuestionario(Controllo) = -1
                    RisposteNonValide += 1
                End If
                Controllo += 1
            End If
        Next

        LabelRisposteValide.Text = "Risposte valide = " & RisposteValide.ToString
        LabelRisposteNonValide.Text = "Risposte non valide o non attribuite = " & RisposteNonValide.ToString

        ' The threshold is a third of the item count, rounded by CInt, then doubled. 10 items give
        ' CInt(3.33) = 3, so 6 valid answers are needed; 11 items give CInt(3.67) = 4, so 8 are
        ' needed. With no items the threshold is 0 and the sheet counts as valid.
        Dim METAQUESTA = ElencoCompletoItemBindingSource.Count
        METAQUESTA = CInt(METAQUESTA / 3)
        METAQUESTA = METAQUESTA * 2
        If RisposteValide < METAQUESTA Then
            LabelComunicazioni.Text = "Il numero delle risposte valide non raggiunge il 66%. Importando il questionario, questo verrà aggiunto ai Questionari non completati e le risposte non saranno calcolate."
            FoglioDaImportareValido = False
        Else
            LabelComunicazioni.Text = "Il numero delle risposte valide supera il 66%. E' possibile importare il questionario."
            FoglioDaImportareValido = True
        End If

        ' Nothing has been written yet. The panel shows the totals until the user confirms or
        ' cancels.
        Me.Enabled = True
    End Sub


    ''' <summary>
    ''' Linear school reader. The school number comes from cell (15,0) rather than (3,0), and scores
    ''' are read one answer row at a time through RecuperaDatoLineare instead of by scanning groups.
    ''' This reader does not check the number against the school count.
    ''' </summary>
    Private Sub RecuperaDatiScuolaLineari()
        Dim ParteInteraCella As String = StringaCella(15, 0)
        Dim PrimoVettore() As String = ParteInteraCella.Split("#")
        Dim ControllaNumeroQuestionariCompilati As Integer


        'Controllo congruità con il questionario in uso
        If PrimoVettore(0).Trim.ToLower <> "scuola" Then
            'Foglio non appropriato
            MessageBox.Show(Me, "Il codice della scuola non è valido. Non è possibile importare i dati.", "Azione annullata")
            ChiudiFoglio()
            PanelFoglioImportato.Visible = False
            Me.Enabled = True
            ButtonApriFoglio.Enabled = True
            Exit Sub
        End If
        CodiceScuolaInUso = CInt(PrimoVettore(1))

        'Controllo che non venga superato il numero dei questionari compilabili
        'Controllare se il numero dei compilati raggiunge il numero dei destinatari; se vero, uscire
        DestinatariBindingSource.RemoveFilter()
        ' Same quota check as the other school readers. The filter stays on this school for the
        ' importers.
        DestinatariBindingSource.Filter = "CodiceScuola = " & CodiceScuolaInUso
        For ControllaNumeroQuestionariCompilati = 0 To DestinatariBindingSource.Count - 1 Step 1
            If DestinatariBindingSource.Item(ControllaNumeroQuestionariCompilati).Item("CodiceStrumento") = CodiceStrumentoInUso Then
                DestinatariBindingSource.Position = ControllaNumeroQuestionariCompilati
                If DestinatariBindingSource.Item(ControllaNumeroQuestionariCompilati).Item("Compilati") >= DestinatariBindingSource.Item(ControllaNumeroQuestionariCompilati).Item("Destinatari") Then
                    'Foglio non appropriato
                    MessageBox.Show(Me, "Il numero dei questionari compilati ha raggiunto quello dei destinatari. Non è possibile importare altri questionari.", "Azione annullata")
                    ChiudiFoglio()
                    PanelFoglioImportato.Visible = False
                    Me.Enabled = True
                    ButtonApriFoglio.Enabled = True
                    Exit Sub
                Else
                    'Procedere
                    Exit For
                End If
            End If
        Next

        'A questo livello il foglio dovrebbe essere attribuito ad una scuola esistente e non è stato raggiunto il numero dei destinatari
        LabelScuola.Text = "Dati Istituto"
        LabelTipologiaStrumento.Text = StringaCella(1, 0)
        ElencoCompletoItemBindingSource.RemoveFilter()
        ElencoCompletoItemBindingSource.Filter = "Strumento = '" & CodiceStrumentoInUso & "'"
        LabelNumeroItemTotali.Text = "Totale item = " & ElencoCompletoItemBindingSource.Count.ToString
        ReDim RisposteQuestionari_NumeroDomanda(ElencoCompletoItemBindingSource.Count)
        ReDim ValoreRispostaQuestionario(ElencoCompletoItemBindingSource.Count)

        RisposteNonValide = 0
        RisposteValide = 0

        ' Only TAPC has a layout here: two items of ten answer cells each, at second index 5 and
        ' 8, whose control cells must hold 399 and 400. Array slots not assigned keep the 0 from
        ' ReDim.
        Select Case CodiceStrumentoInUso
            Case "TAPC"
                ValoreRispostaQuestionario(0) = RecuperaDatoLineare(9, 5, 399)
                ValoreRispostaQuestionario(1) = RecuperaDatoLineare(9, 8, 400)
        End Select
        LabelRisposteValide.Text = "Risposte valide = " & RisposteValide.ToString
        LabelRisposteNonValide.Text = "Risposte non valide o non attribuite = " & RisposteNonValide.ToString

        ' Same two-thirds rule, counted against every item of the instrument, even though only the
        ' two items read here can raise RisposteValide.
        Dim META = ElencoCompletoItemBindingSource.Count
        META = CInt(META / 3)
        META = META * 2
        If RisposteValide < META Then
            LabelComunicazioni.Text = "Il numero delle risposte valide non raggiunge il 66%. Importando il questionario, questo verrà aggiunto ai Questionari non completati e le risposte non saranno calcolate."
            FoglioDaImportareValido = False
        Else
            LabelComunicazioni.Text = "Il numero delle risposte valide supera il 66%. E' possibile importare il questionario."
            FoglioDaImportareValido = True
        End If

        Me.Enabled = True

    End Sub

    ''' <summary>
    ''' Linear institute reader. It works on school 0, checks the quota on recipient rows stored
    ''' under school 0, and reads six items of seven answer cells each.
    ''' </summary>
    Private Sub RecuperaDatiIstitutoLineari()
        'Fissare la scuola = 0; così si recupereranno solo i destinatari di livello provinciale
        CodiceScuolaInUso = 0
        Dim ControllaNumeroQuestionariCompilati As Integer

        DestinatariBindingSource.RemoveFilter()
        DestinatariBindingSource.Filter = "CodiceScuola = " & CodiceScuolaInUso
        ' Checks only the first matching recipient row. Refusal closes the sheet, and the filter
        ' stays set to school 0.
        For ControllaNumeroQuestionariCompilati = 0 To DestinatariBindingSource.Count - 1 Step 1
            If DestinatariBindingSource.Item(ControllaNumeroQuestionariCompilati).Item("CodiceStrumento") = CodiceStrumentoInUso Then
                DestinatariBindingSource.Position = ControllaNumeroQuestionariCompilati
                If DestinatariBindingSource.Item(ControllaNumeroQuestionariCompilati).Item("Compilati") >= DestinatariBindingSource.Item(ControllaNumeroQuestionariCompilati).Item("Destinatari") Then
                    'Foglio non appropriato
                    MessageBox.Show(Me, "Il numero dei questionari compilati ha raggiunto quello dei destinatari. Non è possibile importare altri questionari.", "Azione annullata")
                    ChiudiFoglio()
                    PanelFoglioImportato.Visible = False
                    Me.Enabled = True
                    ButtonApriFoglio.Enabled = True
                    Exit Sub
                Else
                    'Procedere
                    Exit For
                End If
            End If
        Next

        'A questo livello il sistema può registrare il dato
        LabelScuola.Text = "Dati Istituto"
        LabelTipologiaStrumento.Text = StringaCella(1, 0)
        ElencoCompletoItemBindingSource.RemoveFilter()
        ElencoCompletoItemBindingSource.Filter = "Strumento = '" & CodiceStrumentoInUso & "'"
        LabelNumeroItemTotali.Text = "Totale item = " & ElencoCompletoItemBindingSource.Count.ToString
        ReDim RisposteQuestionari_NumeroDomanda(ElencoCompletoItemBindingSource.Count)
        ReDim ValoreRispostaQuestionario(ElencoCompletoItemBindingSource.Count)
        RisposteNonValide = 0
        RisposteValide = 0

        ' Items sit every three positions from 5 to 20. Their control cells must hold consecutive
        ' codes: 60 to 65 for FgS and 50 to 55 for FgD. A sheet whose control codes do not match
        ' its instrument gets -200 for each item.
        Select Case CodiceStrumentoInUso
            Case "FgS"
                ValoreRispostaQuestionario(0) = RecuperaDatoLineare(6, 5, 60)
                ValoreRispostaQuestionario(1) = RecuperaDatoLineare(6, 8, 61)
                ValoreRispostaQuestionario(2) = RecuperaDatoLineare(6, 11, 62)
                ValoreRispostaQuestionario(3) = RecuperaDatoLineare(6, 14, 63)
                ValoreRispostaQuestionario(4) = RecuperaDatoLineare(6, 17, 64)
                ValoreRispostaQuestionario(5) = RecuperaDatoLineare(6, 20, 65)
            Case "FgD"
                ValoreRispostaQuestionario(0) = RecuperaDatoLineare(6, 5, 50)
                ValoreRispostaQuestionario(1) = RecuperaDatoLineare(6, 8, 51)
                ValoreRispostaQuestionario(2) = RecuperaDatoLineare(6, 11, 52)
                ValoreRispostaQuestionario(3) = RecuperaDatoLineare(6, 14, 53)
                ValoreRispostaQuestionario(4) = RecuperaDatoLineare(6, 17, 54)
                ValoreRispostaQuestionario(5) = RecuperaDatoLineare(6, 20, 55)
        End Select
        LabelRisposteValide.Text = "Risposte valide = " & RisposteValide.ToString
        LabelRisposteNonValide.Text = "Risposte non valide o non attribuite = " & RisposteNonValide.ToString

        ' Example: 6 items give CInt(2) × 2 = 4, so at least four of the six answers need exactly
        ' one mark.
        Dim META = ElencoCompletoItemBindingSource.Count
        META = CInt(META / 3)
        META = META * 2
        If RisposteValide < META Then
            LabelComunicazioni.Text = "Il numero delle risposte valide non raggiunge il 66%. Importando il questionario, questo verrà aggiunto ai Questionari non completati e le risposte non saranno calcolate."
            FoglioDaImportareValido = False
        Else
            LabelComunicazioni.Text = "Il numero delle risposte valide supera il 66%. E' possibile importare il questionario."
            FoglioDaImportareValido = True
        End If

        Me.Enabled = True
    End Sub


    'Richiede la riga di riferimento e il codice del Quesito
    Private Function RecuperaDatoLineare(QuantiItem As Integer, QualeRiga As Integer, CodiceControllo As Integer) As Integer
        'Funzione per recuperare le risposte dai fogli di calcolo per questionari formuti con metodo LINEARE
        Dim RispostaOttenuta = 0

        ' The row is accepted only if cell (15, QualeRiga) converts to CodiceControllo; otherwise
        ' the function returns -200. Non-numeric text in that cell makes CInt throw, which ends
        ' the whole read in the caller's Catch.
        If CInt(StringaCella(15, QualeRiga)) = CodiceControllo Then
            Dim RisposteTrovate As Integer
            RisposteTrovate = 0
            Dim QuantaRisp As Integer
            ' Checks QuantiItem + 1 cells at first index 1 to QuantiItem + 1. A mark at index
            ' QuantaRisp + 1 scores QuantiItem − QuantaRisp, so with QuantiItem = 6 the first cell
            ' scores 6 and the seventh scores 0.
            For QuantaRisp = 0 To QuantiItem Step 1
                If ControllaSeCellaColorataInFoglioLineare(QuantaRisp + 1, QualeRiga) = True Then
                    If StringaCella(QuantaRisp + 1, QualeRiga).Trim.ToUpper = "X" Then
                        RisposteTrovate += 1
                        RispostaOttenuta = QuantiItem - QuantaRisp
                    End If
                Else
                    ' An uncolored cell inside the range stops the scan with a message and returns
                    ' -100, even if marks were found before it.
                    MessageBox.Show("Foglio non corretto per l'importazione", "Azione annullata")
                    RisposteNonValide += 1
                    Return -100
                End If
            Next
            ' Exactly one mark returns its score and counts as valid; none or several return -1.
            ' Every path of this function raises exactly one of the two shared counters.
            If RisposteTrovate = 1 Then
                RisposteValide += 1
                Return RispostaOttenuta
            Else
                RisposteNonValide += 1
                Return -1
            End If
        Else
            'Questionario non corretto
            RisposteNonValide += 1
            Return -200
        End If
    End Function

    ''' <summary>
    ''' Non-linear institute reader. It fixes the school at 0, runs the same quota check as the
    ''' linear institute reader, then runs the group scan.
    ''' </summary>
    Private Sub RecuperaDatiIstitutoNonLineari()
        'Fissare la scuola = 0; così si recupereranno solo i destinatari di livello provinciale
        CodiceScuolaInUso = 0

        'Controllare che non venga superato il numero dei destinatari
        Dim ControllaNumeroQuestionariCompilati As Integer
        DestinatariBindingSource.RemoveFilter()
        DestinatariBindingSource.Filter = "CodiceScuola = " & CodiceScuolaInUso
        ' Only the recipient rows stored under school 0 are looked at, and the first row with this
        ' instrument decides whether the quota is already reached.
        For ControllaNumeroQuestionariCompilati = 0 To DestinatariBindingSource.Count - 1 Step 1

            If DestinatariBindingSource.Item(ControllaNumeroQuestionariCompilati).Item("CodiceStrumento") = CodiceStrumentoInUso Then
                'Controllare se il numero dei compilati raggiunge il numero dei destinatari; se vero, uscire
                DestinatariBindingSource.Position = ControllaNumeroQuestionariCompilati
                If DestinatariBindingSource.Item(ControllaNumeroQuestionariCompilati).Item("Compilati") >= DestinatariBindingSource.Item(ControllaNumeroQuestionariCompilati).Item("Destinatari") Then
                    'Foglio non appropriato
                    MessageBox.Show(Me, "Il numero dei questionari compilati ha raggiunto quello dei destinatari. Non è possibile importare altri questionari.", "Azione annullata")
                    ChiudiFoglio()
                    PanelFoglioImportato.Visible = False
                    Me.Enabled = True
                    ButtonApriFoglio.Enabled = True
                    Exit Sub
                Else
                    'Procedere
                    Exit For
                End If
            End If
        Next

        'A questo livello il sistema può registrare il dato
        LabelScuola.Text = "Dati Istituto"
        LabelTipologiaStrumento.Text = StringaCella(1, 0)
        ElencoCompletoItemBindingSource.RemoveFilter()
        ElencoCompletoItemBindingSource.Filter = "Strumento = '" & CodiceStrumentoInUso & "'"
        LabelNumeroItemTotali.Text = "Totale item = " & ElencoCompletoItemBindingSource.Count.ToString
        ReDim RisposteQuestionari_NumeroDomanda(ElencoCompletoItemBindingSource.Count)
        ReDim ValoreRispostaQuestionario(ElencoCompletoItemBindingSource.Count)


        Dim ParteInteraCella As String
        Dim Controllo As Integer
        Dim Celle0() As String
        Dim CelleErrore0() As String
        Dim Celle1() As String
        Dim Celle2() As String
        Dim Celle3() As String
        Dim R As Integer

        Controllo = 0
        RisposteNonValide = 0
        RisposteValide = 0

        ' Same group scan as RecuperaDati5, but with no extra step after a group. The next scan
        ' starts just after the group's last colored cell, and an invalid group takes its question
        ' code from that last cell.
        For R = 4 To 300 Step 1
            Dim ControlloRisposte As Integer = 0
            'Controllo che la cella cui faccio riferimento sia presente sul foglio
            If ControllaSeCellaColorata(0, R) = True Then
                If StringaCella(0, R).Trim.ToUpper = "X" Then
                    ControlloRisposte += 1
                    ParteInteraCella = StringaCella(3, R)
                    Celle0 = ParteInteraCella.Split("#")
                    RisposteQuestionari_NumeroDomanda(Controllo) = Celle0(0)
                    ValoreRispostaQuestionario(Controllo) = CInt(Celle0(1))
                End If
                If ControllaSeCellaColorata(0, R + 1) = True Then
                    R += 1
                    If StringaCella(0, R).Trim.ToUpper = "X" Then
                        ControlloRisposte += 1
                        ParteInteraCella = StringaCella(3, R)
                        Celle1 = ParteInteraCella.Split("#")
                        RisposteQuestionari_NumeroDomanda(Controllo) = Celle1(0)
                        ValoreRispostaQuestionario(Controllo) = CInt(Celle1(1))

                    End If
                End If
                If ControllaSeCellaColorata(0, R + 1) = True Then
                    R += 1
                    If StringaCella(0, R).Trim.ToUpper = "X" Then
                        ControlloRisposte += 1
                        ParteInteraCella = StringaCella(3, R)
                        Celle2 = ParteInteraCella.Split("#")
                        RisposteQuestionari_NumeroDomanda(Controllo) = Celle2(0)
                        ValoreRispostaQuestionario(Controllo) = CInt(Celle2(1))
                    End If
                End If
                If ControllaSeCellaColorata(0, R + 1) = True Then
                    R += 1
                    If StringaCella(0, R).Trim.ToUpper = "X" Then
                        ControlloRisposte += 1
                        ParteInteraCella = StringaCella(3, R)
                        Celle3 = ParteInteraCella.Split("#")
                        RisposteQuestionari_NumeroDomanda(Controllo) = Celle3(0)
                        ValoreRispostaQuestionario(Controllo) = CInt(Celle3(1))
                    End If
                End If
                If ControlloRisposte = 1 Then
                    RisposteValide += 1
                Else
                    ParteInteraCella = StringaCella(3, R)
                    CelleErrore0 = ParteInteraCella.Split("#")
                    RisposteQuestionari_NumeroDomanda(Controllo) = CelleErrore0(0)
                    ValoreRispostaQuestionario(Controllo) = -1
                    RisposteNonValide += 1
                End If
                Controllo += 1
            End If
        Next

        LabelRisposteValide.Text = "Risposte valide = " & RisposteValide.ToString
        LabelRisposteNonValide.Text = "Risposte non valide o non attribuite = " & RisposteNonValide.ToString

        ' Same threshold as the other readers: for example, 9 items give 3 × 2 = 6 valid answers
        ' needed.
        Dim MetaStima = ElencoCompletoItemBindingSource.Count
        MetaStima = CInt(MetaStima / 3)
        MetaStima = MetaStima * 2
        If RisposteValide < MetaStima Then
            LabelComunicazioni.Text = "Il numero delle risposte valide non raggiunge il 66%. Importando il questionario, questo verrà aggiunto ai Questionari non completati e le risposte non saranno calcolate."
            FoglioDaImportareValido = False
        Else
            LabelComunicazioni.Text = "Il numero delle risposte valide supera il 66%. E' possibile importare il questionario."
            FoglioDaImportareValido = True
        End If

        Me.Enabled = True
    End Sub

    Private Sub RecuperaDatiScuolaNonLineari()
        'Recuperare Codice della Scuola della cella A4, quella sovrascritta
        'Controllare congruità della scuola immessa
        Dim ParteInteraCella As String = StringaCella(3, 0)
        ' Trimming and lowercasing let "Scuola" or text padded with spaces pass the keyword check.
        ' A missing '#' makes PrimoVettore(1) raise an exception below.
        Dim PrimoVettore() As String = ParteInteraCella.Split("#")
        Dim NumeroRow As Integer
        Dim Controllo As Integer
        Dim Celle0() As String
        Dim CelleErrore0() As String
        Dim Celle1() As String
        Dim Celle2() As String
        Dim Celle3() As String

        Dim Controlla As Integer


        'Controllo congruità con il questionario in uso
        If PrimoVettore(0).Trim.ToLower <> "scuola" Then
            'Foglio non appropriato
            MessageBox.Show(Me, "Il codice della scuola non è valido. Non è possibile importare i dati.", "Azione annullata")
            ChiudiFoglio()
            PanelFoglioImportato.Visible = False
            Me.Enabled = True
            ButtonApriFoglio.Enabled = True
            Exit Sub
        End If
        ' Same range rule as RecuperaDati5: refused only when above the school count.
        CodiceScuolaInUso = CInt(PrimoVettore(1))

        'Controllare che qui stia operando su una scuola valida
        'Che esista il codice scuola
        If CodiceScuolaInUso > ScuoleBindingSource.Count Then
            'Foglio non appropriato
            MessageBox.Show(Me, "Il codice della scuola non è valido. Non è possibile importare i dati.", "Azione annullata")
            ChiudiFoglio()
            PanelFoglioImportato.Visible = False
            Me.Enabled = True
            ButtonApriFoglio.Enabled = True
            Exit Sub
        End If

        'Controllare che non venga superato il numero dei destinatari
        'Controllare se il numero dei compilati raggiunge il numero dei destinatari; se vero, uscire
        DestinatariBindingSource.RemoveFilter()
        ' Only the first recipient row of this school with this instrument is checked. The filter
        ' is kept for the importers.
        DestinatariBindingSource.Filter = "CodiceScuola = " & CodiceScuolaInUso
        For Controlla = 0 To DestinatariBindingSource.Count - 1 Step 1
            If DestinatariBindingSource.Item(Controlla).Item("CodiceStrumento") = CodiceStrumentoInUso Then
                DestinatariBindingSource.Position = Controlla
                If DestinatariBindingSource.Item(Controlla).Item("Compilati") >= DestinatariBindingSource.Item(Controlla).Item("Destinatari") Then
                    'Foglio non appropriato
                    MessageBox.Show(Me, "Il numero dei questionari compilati ha raggiunto quello dei destinatari. Non è possibile importare altri questionari.", "Azione annullata")
                    ChiudiFoglio()
                    PanelFoglioImportato.Visible = False
                    Me.Enabled = True
                    ButtonApriFoglio.Enabled = True
                    Exit Sub
                Else
                    Exit For
                End If
            End If
        Next

        'A questo livello il foglio dovrebbe essere attribuito ad una scuola esistente e non è stato raggiunto il numero dei destinatari
        LabelScuola.Text = "Dati Istituto"

        LabelTipologiaStrumento.Text = StringaCella(1, 0)
        ElencoCompletoItemBindingSource.RemoveFilter()
        ElencoCompletoItemBindingSource.Filter = "Strumento = '" & CodiceStrumentoInUso & "'"
        LabelNumeroItemTotali.Text = "Totale item = " & ElencoCompletoItemBindingSource.Count.ToString
        ReDim RisposteQuestionari_NumeroDomanda(ElencoCompletoItemBindingSource.Count)
        ReDim ValoreRispostaQuestionario(ElencoCompletoItemBindingSource.Count)
        Controllo = 0
        RisposteNonValide = 0
        RisposteValide = 0

        ' Group scan identical to the institute reader's. After each group the loop moves straight
        ' to the next position.
        For NumeroRow = 4 To 300 Step 1
            Dim ControllaNumeroRisposte As Integer = 0
            'Controllo che la cella cui faccio riferimento sia presente sul foglio
            If ControllaSeCellaColorata(0, NumeroRow) = True Then
                If StringaCella(0, NumeroRow).Trim.ToUpper = "X" Then
                    ControllaNumeroRisposte += 1
                    ParteInteraCella = StringaCella(3, NumeroRow)
                    Celle0 = ParteInteraCella.Split("#")
                    RisposteQuestionari_NumeroDomanda(Controllo) = Celle0(0)
                    ValoreRispostaQuestionario(Controllo) = CInt(Celle0(1))
                End If
                If ControllaSeCellaColorata(0, NumeroRow + 1) = True Then
                    NumeroRow += 1
                    If StringaCella(0, NumeroRow).Trim.ToUpper = "X" Then
                        ControllaNumeroRisposte += 1
                        ParteInteraCella = StringaCella(3, NumeroRow)
                        Celle1 = ParteInteraCella.Split("#")
                        RisposteQuestionari_NumeroDomanda(Controllo) = Celle1(0)
                        ValoreRispostaQuestionario(Controllo) = CInt(Celle1(1))

                    End If
                End If
                If ControllaSeCellaColorata(0, NumeroRow + 1) = True Then
                    NumeroRow += 1
                    If StringaCella(0, NumeroRow).Trim.ToUpper = "X" Then
                        ControllaNumeroRisposte += 1
                        ParteInteraCella = StringaCella(3, NumeroRow)
                        Celle2 = ParteInteraCella.Split("#")
                        RisposteQuestionari_NumeroDomanda(Controllo) = Celle2(0)
                        ValoreRispostaQuestionario(Controllo) = CInt(Celle2(1))
                    End If
                End If
                If ControllaSeCellaColorata(0, NumeroRow + 1) = True Then
                    NumeroRow += 1
                    If StringaCella(0, NumeroRow).Trim.ToUpper = "X" Then
                        ControllaNumeroRisposte += 1
                        ParteInteraCella = StringaCella(3, NumeroRow)
                        Celle3 = ParteInteraCella.Split("#")
                        RisposteQuestionari_NumeroDomanda(Controllo) = Celle3(0)
                        ValoreRispostaQuestionario(Controllo) = CInt(Celle3(1))
                    End If
                End If
                If ControllaNumeroRisposte = 1 Then
                    RisposteValide += 1
                Else
                    ParteInteraCella = StringaCella(3, NumeroRow)
                    CelleErrore0 = ParteInteraCella.Split("#")
                    RisposteQuestionari_NumeroDomanda(Controllo) = CelleErrore0(0)
                    ValoreRispostaQuestionario(Controllo) = -1
                    RisposteNonValide += 1
                End If
                Controllo += 1
            End If
        Next

        LabelRisposteValide.Text = "Risposte valide = " & RisposteValide.ToString
        LabelRisposteNonValide.Text = "Risposte non valide o non attribuite = " & RisposteNonValide.ToString

        ' The same rounded two-thirds threshold, set against the full item count of the
        ' instrument.
        Dim MetaStima = ElencoCompletoItemBindingSource.Count
        MetaStima = CInt(MetaStima / 3)
        MetaStima = MetaStima * 2
        If RisposteValide < MetaStima Then
            LabelComunicazioni.Text = "Il numero delle risposte valide non raggiunge il 66%. Importando il questionario, questo verrà aggiunto ai Questionari non completati e le risposte non saranno calcolate."
            FoglioDaImportareValido = False
        Else
            LabelComunicazioni.Text = "Il numero delle risposte valide supera il 66%. E' possibile importare il questionario."
            FoglioDaImportareValido = True
        End If

        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Cancelling hides the panel and clears the recipient filter a reader left in place, so the
    ''' next sheet starts from the full table. A failure while closing the sheet is ignored.
    ''' </summary>
    Private Sub ButtonAnnullaImportazione_Click(sender As Object, e As EventArgs) Handles ButtonAnnullaImportazione.Click
        PanelFoglioImportato.Visible = False
        DestinatariBindingSource.RemoveFilter()
        ButtonApriFoglio.Enabled = True
        Try
            ChiudiFoglio()
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' The reader's threshold test already fixed which importer runs. Both importers re-enable the
    ''' form themselves; the open button is re-enabled here afterwards.
    ''' </summary>
    Private Sub ButtonConfermaImportazione_Click(sender As Object, e As EventArgs) Handles ButtonConfermaImportazione.Click
        'importare e poi dare il comando di chiudere il foglio
        Me.Enabled = False
        If FoglioDaImportareValido = True Then
            ImportaFoglioValido()
        Else
            ImportaFoglioNonValido()
        End If
        ButtonApriFoglio.Enabled = True
    End Sub

    ''' <summary>
    ''' Full import. It raises Compilati, writes one general record and one detail row per item,
    ''' adds each score to the running totals, then marks the sheet and saves it. It depends on the
    ''' reader having left DestinatariBindingSource filtered on CodiceScuolaInUso and
    ''' ElencoCompletoItemBindingSource filtered on the instrument.
    ''' </summary>
    Private Sub ImportaFoglioValido()

        Dim NumeroQuestionario As Integer

        'Aggiungere 1 al Numero compilati
        Dim PreparaAggiornamentoDestinatari As Integer
        ' Every row of the filtered recipient view with this instrument gets one more completed
        ' questionnaire, and each change is sent to the database straight away.
        For PreparaAggiornamentoDestinatari = 0 To DestinatariBindingSource.Count - 1 Step 1
            If DestinatariBindingSource.Item(PreparaAggiornamentoDestinatari).Item("CodiceStrumento") = CodiceStrumentoInUso Then
                With DestinatariBindingSource(PreparaAggiornamentoDestinatari)
                    .Item("Compilati") += 1
                End With
                DestinatariBindingSource.EndEdit()
                DestinatariTableAdapter.Update(ImportazioneDatiDataSet.Destinatari)
            End If
        Next

        'Importazione dei dati sulla compilazione generale, prima di passare agli item del questionario
        'Popolare la tabella con i dati generali; in particolare la Scuola, lo strumento e la data
        CompilazioniGeneraleBindingSource.AddNew()
        CompilazioniGeneraleBindingSource.Position = CompilazioniGeneraleBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
        ' The new general record holds the school, the instrument and the current date as
        ' day/month/year text, with no zero padding.
        CompilazioniGeneraleBindingSource.Item(CompilazioniGeneraleBindingSource.Position).Item("CodiceScuola") = CodiceScuolaInUso
        CompilazioniGeneraleBindingSource.Item(CompilazioniGeneraleBindingSource.Position).Item("CodiceStrumento") = CodiceStrumentoInUso
        CompilazioniGeneraleBindingSource.Item(CompilazioniGeneraleBindingSource.Position).Item("Data") = Now.Day & "/" & Now.Month & "/" & Now.Year
        CompilazioniGeneraleBindingSource.EndEdit()
        ' The ID is read after EndEdit but before the adapter update, so it is the value the
        ' in-memory row holds at that moment. Every detail row below links to it through
        ' IDGenerale.
        NumeroQuestionario = CInt(CompilazioniGeneraleBindingSource.Item(CompilazioniGeneraleBindingSource.Position).Item("ID"))
        CompilazioniGeneraleTableAdapter.Update(ImportazioneDatiDataSet.CompilazioniGenerale)

        'Prima di inserire i singoli item, possiamo preparare il record dei risultati
        DatiElaboratiBindingSource.RemoveFilter()
        ' The totals rows are filtered on the same instrument and school. Subitem indexes both
        ' this view and the item list, so they must hold matching rows in the same order for each
        ' total to land on the right item.
        DatiElaboratiBindingSource.Filter = "CodiceStrumento = '" & CodiceStrumentoInUso & "' and CodiceScuola = " & CodiceScuolaInUso

        Dim Subitem As Integer
        ' Writes one detail row per item of the instrument. Slot k of ValoreRispostaQuestionario
        ' belongs to item k of the filtered list.
        For Subitem = 0 To ElencoCompletoItemBindingSource.Count - 1 Step 1
            'Inserimento dei dati relativi alle sole risposte post compilazione
            'Inserire una riga vuota
            'Controllo riportato sulla sola tabella dei dati elaborati; qui controllerò solo che il valore di Punteggio > 0
            CompilazioniDatiBindingSource.AddNew()
            CompilazioniDatiBindingSource.Position = CompilazioniDatiBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
            CompilazioniDatiBindingSource.Item(CompilazioniDatiBindingSource.Position).Item("IDGenerale") = NumeroQuestionario
            CompilazioniDatiBindingSource.Item(CompilazioniDatiBindingSource.Position).Item("CodiceScuola") = CodiceScuolaInUso
            CompilazioniDatiBindingSource.Item(CompilazioniDatiBindingSource.Position).Item("CodiceStrumento") = CodiceStrumentoInUso
            CompilazioniDatiBindingSource.Item(CompilazioniDatiBindingSource.Position).Item("NumProgItem") = ElencoCompletoItemBindingSource.Item(Subitem).Item("NumProg")
            CompilazioniDatiBindingSource.Item(CompilazioniDatiBindingSource.Position).Item("OrdineSubitem") = ElencoCompletoItemBindingSource.Item(Subitem).Item("OrdineSubitem")
            ' Negative scores are stored unchanged in Punteggio. Only the totals below treat them
            ' differently.
            CompilazioniDatiBindingSource.Item(CompilazioniDatiBindingSource.Position).Item("Punteggio") = ValoreRispostaQuestionario(Subitem)
            CompilazioniDatiBindingSource.EndEdit()
            'Aggiornamento dei dati elaborati

            If ValoreRispostaQuestionario(Subitem) >= 0 Then
                'Distinzione tra caso: - il punteggio ha un valore e deve essere cumulato al precedente
                'Distinzione tra caso: - il punteggio ha un valore e deve iniziare a cumulare

                'Risposta valida e controllata

                If IsDBNull(DatiElaboratiBindingSource.Item(Subitem).Item("PunteggioRaggiunto")) = True Then
                    ' A valid score starts or extends the running sum and count, and the mean is
                    ' recomputed from them. A sum of 12 over 3 answers plus a new 4 gives 16 over
                    ' 4, mean 4.
                    DatiElaboratiBindingSource.Item(Subitem).Item("PunteggioRaggiunto") = ValoreRispostaQuestionario(Subitem)
                Else
                    DatiElaboratiBindingSource.Item(Subitem).Item("PunteggioRaggiunto") += ValoreRispostaQuestionario(Subitem)
                End If
                If IsDBNull(DatiElaboratiBindingSource.Item(Subitem).Item("NumeroRisposte")) = True Then
                    DatiElaboratiBindingSource.Item(Subitem).Item("NumeroRisposte") = 1
                Else
                    DatiElaboratiBindingSource.Item(Subitem).Item("NumeroRisposte") += 1
                End If
                If DatiElaboratiBindingSource.Item(Subitem).Item("NumeroRisposte") > 0 Then
                    DatiElaboratiBindingSource.Item(Subitem).Item("MediaRisposte") = DatiElaboratiBindingSource.Item(Subitem).Item("PunteggioRaggiunto") / DatiElaboratiBindingSource.Item(Subitem).Item("NumeroRisposte")
                End If
            Else
                'Risposta non controllata
                'Devo solo incrementare il valore NumeroRisposteVuote
                If IsDBNull(DatiElaboratiBindingSource.Item(Subitem).Item("NumeroRisposteVuote")) = True Then
                    ' A negative score (-1, -100 or -200) only raises the empty-answer counter.
                    ' Sum, count and mean stay as they were.
                    DatiElaboratiBindingSource.Item(Subitem).Item("NumeroRisposteVuote") = 1
                Else
                    DatiElaboratiBindingSource.Item(Subitem).Item("NumeroRisposteVuote") += 1
                End If
            End If
            DatiElaboratiBindingSource.EndEdit()
        Next

        'Effettuare l'update sulla Compilazione Dati
        CompilazioniDatiTableAdapter.Update(ImportazioneDatiDataSet.CompilazioniDati)
        'Effettuare l'update sulla Compilazione Dati Elaborati
        DatiElaboratiTableAdapter.Update(ImportazioneDatiDataSet.DatiElaborati)

        ' Detail rows and totals are each written in a single update after the loop. The form is
        ' re-enabled before the sheet is marked and the message is shown.
        Me.Enabled = True

        'Marcare il file sulla prima cella per indicare che il file corrispondente è già stato importato
        ScriviCellaCentro(1, 1, StringaFoglioGiaImportato)

        MsgBox("Dati salvati correttamente.", MsgBoxStyle.OkOnly, "Procedura completata")

        ' Runs after the marker is written to cell (1,1), the cell ButtonApriFoglio_Click checks
        ' on the next open.
        SalvaSenzaParametri()

        PanelFoglioImportato.Visible = False
    End Sub

    ''' <summary>
    ''' Incomplete import. Only NonCompletati rises on the matching recipient rows; no general,
    ''' detail or totals rows are written, and Compilati stays as it was. The sheet is still marked,
    ''' so it is refused if opened again.
    ''' </summary>
    Private Sub ImportaFoglioNonValido()
        'aggiornamento della tabella dei destinatari
        Dim PreparaAggiornamentoDestinatari As Integer
        ' Uses the same filtered recipient view the reader left, so only rows of CodiceScuolaInUso
        ' with this instrument change.
        For PreparaAggiornamentoDestinatari = 0 To DestinatariBindingSource.Count - 1 Step 1
            If DestinatariBindingSource.Item(PreparaAggiornamentoDestinatari).Item("CodiceStrumento") = CodiceStrumentoInUso Then
                With DestinatariBindingSource(PreparaAggiornamentoDestinatari)
                    .Item("NonCompletati") += 1
                End With
                DestinatariBindingSource.EndEdit()
                DestinatariTableAdapter.Update(ImportazioneDatiDataSet.Destinatari)
            End If
        Next

        'Marcare il file sulla prima cella per indicare che il file corrispondente è già stato importato
        ScriviCellaCentro(1, 1, StringaFoglioGiaImportato)

        MsgBox("Dati salvati correttamente.", MsgBoxStyle.OkOnly, "Procedura completata")

        SalvaSenzaParametri()
        Me.Enabled = True
        PanelFoglioImportato.Visible = False
    End Sub

End Class
