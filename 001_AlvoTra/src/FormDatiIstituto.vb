Public Class FormDatiIstituto
    ''' <summary>
    ''' 0 is the CodiceScuola of the institute. Otherwise this holds the ID of the school being
    ''' processed.
    ''' </summary>
    Private CodiceScuolaInUso As Integer = 0

    ''' <summary>
    ''' Closing from the menu goes through FormClosing, which does all the saving.
    ''' </summary>
    Private Sub ChiudiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiToolStripMenuItem.Click
        ' Chiude il form corrente
        Me.Close()
    End Sub
    ''' <summary>
    ''' Puts the combo boxes back to the Simple style they have in the designer before saving. The
    ''' saves run in the order Destinatari, Istituto, DatiElaborati, and FormAvvio is shown last.
    ''' </summary>
    Private Sub FormDatiIstituto_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Evento: In fase di chiusura del form
        ComboBoxTipologiaIstituto.DropDownStyle = ComboBoxStyle.Simple
        ComboBoxProvincia.DropDownStyle = ComboBoxStyle.Simple
        ComboBoxComune.DropDownStyle = ComboBoxStyle.Simple
        ComboBoxLivelloScolastico.DropDownStyle = ComboBoxStyle.Simple
        ComboBoxComuneScuola.DropDownStyle = ComboBoxStyle.Simple
        ComboBoxProvinciaScuola.DropDownStyle = ComboBoxStyle.Simple
        ' Salva i dati
        Validate()
        DestinatariBindingSource.EndEdit()
        ' The Destinatari rows created in Shown and in ButtonConfermaPlessi are sent to the
        ' database only here. Update uses the whole table, so the filter left by
        ' InserisciDatiScuole does not limit it.
        DestinatariTableAdapter.Update(DatiIStitutoScuoleDataSet.Destinatari)
        IstitutoBindingSource.EndEdit()
        IstitutoTableAdapter.Update(DatiIStitutoScuoleDataSet.Istituto)
        ' Disabilita lo schermo
        Me.Enabled = False
        ' Salva i dati soggetti ad elaborazione
        SalvaDatiElaborati()
        ' Apre Form Avvio prima di chiudere
        FormAvvio.Show()
    End Sub
    ''' <summary>
    ''' Builds the empty evaluation rows in DatiElaborati for the institute and for each school that
    ''' has none, then saves the table.
    ''' </summary>
    Private Sub SalvaDatiElaborati()
        ' Reimposta la variabile globale CodiceScuolaInUso
        CodiceScuolaInUso = 0
        ' Salva i dati relativi all'Istituto
        ' -1- Cerca se è già stata inserita la riga contenente gli stumenti da compilare per l'Istituto
        DatiElaboratiBindingSource.RemoveFilter()
        DatiElaboratiBindingSource.Filter = "CodiceScuola = " & CodiceScuolaInUso
        ' Rows are created only when none exist for this code at all, so a tool added to the list
        ' later is never added to an institute that already has rows. CodiceScuola 0 is the code
        ' used for the institute here and in CompilaRecordIstituto.
        If (DatiElaboratiBindingSource.Count < 1) Then
            ' Se non è stata inserita nessuna riga la crea riprendendo le strutture degli strumenti utilizzati per compilare i dati (StrumentiPerDatiElaboratiBindingSource)
            For cont = 0 To StrumentiPerDatiElaboratiBindingSource.Count - 1
                If StrumentiPerDatiElaboratiBindingSource(cont)("CodiceStrumento") = "AD" Then
                    ' Moving the position makes this tool the current parent row.
                    ' ElencoCompletoItemBindingSource is bound through the
                    ' StrumentiPerDatiElaborati_ElencoCompletoItem relation, so it then lists only
                    ' this tool's items, and InserisciDatiElaborati reads that child list.
                    StrumentiPerDatiElaboratiBindingSource.Position = cont
                    InserisciDatiElaborati()
                End If
                If StrumentiPerDatiElaboratiBindingSource(cont)("CodiceStrumento") = "IDS" Then
                    StrumentiPerDatiElaboratiBindingSource.Position = cont
                    InserisciDatiElaborati()
                End If
                If StrumentiPerDatiElaboratiBindingSource(cont)("CodiceStrumento") = "IFS" Then
                    StrumentiPerDatiElaboratiBindingSource.Position = cont
                    InserisciDatiElaborati()
                End If
                If StrumentiPerDatiElaboratiBindingSource(cont)("CodiceStrumento") = "IDSGA" Then
                    StrumentiPerDatiElaboratiBindingSource.Position = cont
                    InserisciDatiElaborati()
                End If
                If StrumentiPerDatiElaboratiBindingSource(cont)("CodiceStrumento") = "QPSegr" Then
                    StrumentiPerDatiElaboratiBindingSource.Position = cont
                    InserisciDatiElaborati()
                End If
                If StrumentiPerDatiElaboratiBindingSource(cont)("CodiceStrumento") = "FgS" Then
                    StrumentiPerDatiElaboratiBindingSource.Position = cont
                    InserisciDatiElaborati()
                End If
                If StrumentiPerDatiElaboratiBindingSource(cont)("CodiceStrumento") = "FgD" Then
                    StrumentiPerDatiElaboratiBindingSource.Position = cont
                    InserisciDatiElaborati()
                End If
            Next
        End If
        ' Salva i dati relativi ad ogni Scuola
        ' -1- Ciclo: per ogni scuola
        For cont = 0 To ScuoleBindingSource.Count - 1
            ' Imposta la posizione corrente del BindingSource
            ScuoleBindingSource.Position = cont
            ' Imposta la variabile CodiceScuolaInUso
            CodiceScuolaInUso = ScuoleBindingSource(ScuoleBindingSource.Position)("ID")
            ' -2- Cerca se è già stata inserita la riga contenente gli stumenti da compilare per la Scuola selezionata
            DatiElaboratiBindingSource.RemoveFilter()
            ' The filter is built from the integer, for example "CodiceScuola = 12".
            DatiElaboratiBindingSource.Filter = "CodiceScuola = " & CodiceScuolaInUso
            ' The same rule applies per school: any existing row for the school ID skips its whole
            ' set of ten tools.
            If (DatiElaboratiBindingSource.Count < 1) Then
                ' Se non è stata inserita nessuna riga la crea riprendendo le strutture degli strumenti utilizzati per compilare i dati (StrumentiPerDatiElaboratiBindingSource)
                For cont1 = 0 To StrumentiPerDatiElaboratiBindingSource.Count - 1
                    If StrumentiPerDatiElaboratiBindingSource(cont1)("CodiceStrumento") = "QAPC1" Then
                        StrumentiPerDatiElaboratiBindingSource.Position = cont1
                        InserisciDatiElaborati()
                    End If
                    If StrumentiPerDatiElaboratiBindingSource(cont1)("CodiceStrumento") = "QAPC2" Then
                        StrumentiPerDatiElaboratiBindingSource.Position = cont1
                        InserisciDatiElaborati()
                    End If
                    If StrumentiPerDatiElaboratiBindingSource(cont1)("CodiceStrumento") = "TAPC" Then
                        StrumentiPerDatiElaboratiBindingSource.Position = cont1
                        InserisciDatiElaborati()
                    End If
                    If StrumentiPerDatiElaboratiBindingSource(cont1)("CodiceStrumento") = "ISDis" Then
                        StrumentiPerDatiElaboratiBindingSource.Position = cont1
                        InserisciDatiElaborati()
                    End If
                    If StrumentiPerDatiElaboratiBindingSource(cont1)("CodiceStrumento") = "QGDis" Then
                        StrumentiPerDatiElaboratiBindingSource.Position = cont1
                        InserisciDatiElaborati()
                    End If
                    If StrumentiPerDatiElaboratiBindingSource(cont1)("CodiceStrumento") = "QG" Then
                        StrumentiPerDatiElaboratiBindingSource.Position = cont1
                        InserisciDatiElaborati()
                    End If
                    If StrumentiPerDatiElaboratiBindingSource(cont1)("CodiceStrumento") = "QAE" Then
                        StrumentiPerDatiElaboratiBindingSource.Position = cont1
                        InserisciDatiElaborati()
                    End If
                    If StrumentiPerDatiElaboratiBindingSource(cont1)("CodiceStrumento") = "QCS" Then
                        StrumentiPerDatiElaboratiBindingSource.Position = cont1
                        InserisciDatiElaborati()
                    End If
                    If StrumentiPerDatiElaboratiBindingSource(cont1)("CodiceStrumento") = "QDC" Then
                        StrumentiPerDatiElaboratiBindingSource.Position = cont1
                        InserisciDatiElaborati()
                    End If
                    If StrumentiPerDatiElaboratiBindingSource(cont1)("CodiceStrumento") = "QDSost" Then
                        StrumentiPerDatiElaboratiBindingSource.Position = cont1
                        InserisciDatiElaborati()
                    End If
                Next
            End If
        Next
        ' Salva i dati sul Database
        Validate()
        ' Update works on the whole DatiElaborati table, not on the filtered view, so the rows for
        ' the institute and for every school are saved together.
        DatiElaboratiTableAdapter.Update(DatiIStitutoScuoleDataSet.DatiElaborati)
    End Sub
    Private Sub InserisciDatiElaborati()
        ' Esegue un ciclo per ogni riga della query
        For cont5 = 0 To ElencoCompletoItemBindingSource.Count - 1
            ' Inserisce i dati relativi ad una riga nel relativo bindingsorce
            DatiElaboratiBindingSource.AddNew()
            DatiElaboratiBindingSource.Position = DatiElaboratiBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
            ' Compila i campi con i valori relativi alla query
            DatiElaboratiBindingSource(DatiElaboratiBindingSource.Position)("CodiceScuola") = CodiceScuolaInUso
            ' Source and target names differ: NumProg goes to NumProgItem, Strumento to
            ' CodiceStrumento, PunteggioDomanda to PunteggioMassimo.
            DatiElaboratiBindingSource(DatiElaboratiBindingSource.Position)("NumProgItem") = ElencoCompletoItemBindingSource(cont5)("NumProg")
            DatiElaboratiBindingSource(DatiElaboratiBindingSource.Position)("OrdineSubItem") = ElencoCompletoItemBindingSource(cont5)("OrdineSubItem")
            DatiElaboratiBindingSource(DatiElaboratiBindingSource.Position)("Ambito") = ElencoCompletoItemBindingSource(cont5)("Ambito")
            DatiElaboratiBindingSource(DatiElaboratiBindingSource.Position)("Criterio") = ElencoCompletoItemBindingSource(cont5)("Criterio")
            DatiElaboratiBindingSource(DatiElaboratiBindingSource.Position)("CodiceStrumento") = ElencoCompletoItemBindingSource(cont5)("Strumento")
            DatiElaboratiBindingSource(DatiElaboratiBindingSource.Position)("FattoreQualita") = ElencoCompletoItemBindingSource(cont5)("FattoreQualita")
            DatiElaboratiBindingSource(DatiElaboratiBindingSource.Position)("Indicatore") = ElencoCompletoItemBindingSource(cont5)("Indicatore")
            DatiElaboratiBindingSource(DatiElaboratiBindingSource.Position)("PunteggioMassimo") = ElencoCompletoItemBindingSource(cont5)("PunteggioDomanda")
            ' Impostazione dei valori di default a 0
            DatiElaboratiBindingSource(DatiElaboratiBindingSource.Position)("MediaRisposte") = 0
            DatiElaboratiBindingSource(DatiElaboratiBindingSource.Position)("NumeroRisposte") = 0
            DatiElaboratiBindingSource(DatiElaboratiBindingSource.Position)("PunteggioRaggiunto") = 0
            DatiElaboratiBindingSource.EndEdit()
        Next
    End Sub
    Private Sub FormDatiIstituto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Evento: In fase di caricamento del form
        ' Mono drops a relation DataMember set during InitializeComponent
        ComuniBindingSource.DataMember = "Province_Comuni"
        ProvincePerScuolaComuniPerScuoleBindingSource.DataMember = "ProvincePerScuola_ComuniPerScuole"
        ElencoCompletoItemBindingSource.DataMember = "StrumentiPerDatiElaborati_ElencoCompletoItem"
        ' Mono keeps the designer's ReadOnly on the referents' columns when the grid is made
        ' ReadOnly (.NET clears it there), so the grid could never be edited.
        DataGridViewTextBoxColumn11.ReadOnly = False
        DataGridViewTextBoxColumn12.ReadOnly = False
        ' Carica i dati nel DataSet dal database
        ElencoCompletoItemTableAdapter.Fill(DatiIStitutoScuoleDataSet.ElencoCompletoItem)
        StrumentiPerDatiElaboratiTableAdapter.Fill(DatiIStitutoScuoleDataSet.StrumentiPerDatiElaborati)
        DatiElaboratiTableAdapter.Fill(DatiIStitutoScuoleDataSet.DatiElaborati)
        StrumentiTableAdapter.Fill(DatiIStitutoScuoleDataSet.Strumenti)
        DestinatariTableAdapter.Fill(DatiIStitutoScuoleDataSet.Destinatari)
        ComuniPerScuoleTableAdapter.Fill(DatiIStitutoScuoleDataSet.ComuniPerScuole)
        ProvincePerScuolaTableAdapter.Fill(DatiIStitutoScuoleDataSet.ProvincePerScuola)
        ReferentiTableAdapter.Fill(DatiIStitutoScuoleDataSet.Referenti)
        ScuoleTableAdapter.Fill(DatiIStitutoScuoleDataSet.Scuole)
        TipologiaScuolaTableAdapter.Fill(DatiIStitutoScuoleDataSet.TipologiaScuola)
        ComuniTableAdapter.Fill(DatiIStitutoScuoleDataSet.Comuni)
        ProvinceTableAdapter.Fill(DatiIStitutoScuoleDataSet.Province)
        IstitutoTableAdapter.Fill(DatiIStitutoScuoleDataSet.Istituto)
        TipologiaIstitutoTableAdapter.Fill(DatiIStitutoScuoleDataSet.TipologiaIstituto)
        ' Nasconde la tabpage che permette di aggiungere Plessi
        If TabControl1.TabPages.Contains(TabPageNuovaScuola) Then
            ' The new-school page is shown only while a school is being added or edited.
            TabControl1.TabPages.Remove(TabPageNuovaScuola)
        End If
        ' Controlla se è già stato inserito i dati sull'Istituto, in caso negativo crea una nuova riga
        If (IstitutoBindingSource.Count < 1) Then
            ' A single Istituto row is expected, because the form always reads the row at
            ' IstitutoBindingSource.Position. A blank row is added when the table is empty.
            IstitutoBindingSource.AddNew()
        End If
        ' Under Mono the institute's type combo, filled after the institute, shows no value (and
        ' so would save none) until the bindings are set again.
        IstitutoBindingSource.ResetBindings(False)
    End Sub
    Private Sub InserisciDatiIstituto()
        ' -1- Result conta i valori nel bindingsource oggetto
        If DestinatariBindingSource.Count = 0 Then
            ' "StrumentiBindingSource" contiene gli strumenti con cui compilare le schede di autovalutazione e miglioramento (Q.P.Segreteria, Q.P.Presidenza, Istituto e Questionario famiglie)
            CompilaRecordIstituto(0)
            ' CompilaRecordIstituto leaves Position on the row it just added, so this marks that
            ' row. Only the rows from positions 0, 1 and 3 get Destinatari = 1; the others stay at
            ' 0.
            DestinatariBindingSource(DestinatariBindingSource.Position)("Destinatari") = 1
            DestinatariBindingSource.EndEdit()
            CompilaRecordIstituto(1)
            DestinatariBindingSource(DestinatariBindingSource.Position)("Destinatari") = 1
            DestinatariBindingSource.EndEdit()
            CompilaRecordIstituto(2)
            CompilaRecordIstituto(3)
            DestinatariBindingSource(DestinatariBindingSource.Position)("Destinatari") = 1
            DestinatariBindingSource.EndEdit()
            CompilaRecordIstituto(4)
            CompilaRecordIstituto(5)
            CompilaRecordIstituto(6)
        End If
    End Sub
    ''' <summary>
    ''' PosizioneStrumento is a position in StrumentiBindingSource, not a tool code.
    ''' </summary>
    Private Sub CompilaRecordIstituto(PosizioneStrumento As Integer)
        ' Compila il BindingSource "DestinatariBindingSource" partendo dal BindingSource "StrumentiBindingSource"
        DestinatariBindingSource.AddNew()
        DestinatariBindingSource.Position = DestinatariBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
        DestinatariBindingSource(DestinatariBindingSource.Position)("CodiceScuola") = 0
        DestinatariBindingSource(DestinatariBindingSource.Position)("CodiceStrumento") = StrumentiBindingSource(PosizioneStrumento)("CodiceStrumento")
        DestinatariBindingSource(DestinatariBindingSource.Position)("Strumento") = StrumentiBindingSource(PosizioneStrumento)("Strumento")
        DestinatariBindingSource(DestinatariBindingSource.Position)("Destinatari") = 0
        DestinatariBindingSource(DestinatariBindingSource.Position)("Compilati") = 0
        DestinatariBindingSource(DestinatariBindingSource.Position)("NonCompletati") = 0
        DestinatariBindingSource.EndEdit()
    End Sub
    Private Sub FormDatiIstituto_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' The combo boxes switch to DropDownList only after Load has filled the tables.
        ' FormClosing switches them back.
        ComboBoxTipologiaIstituto.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBoxProvincia.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBoxComune.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBoxLivelloScolastico.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBoxProvinciaScuola.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBoxComuneScuola.DropDownStyle = ComboBoxStyle.DropDownList
        ' Creates the institute's Destinatari rows once the tables are filled.
        InserisciDatiIstituto()
    End Sub
    Private Sub LabelCAPIstituto_TextChanged(sender As Object, e As EventArgs) Handles LabelCAPIstituto.TextChanged
        ' Forza la modifica del CAP, questo valore è legato al DatiIstitutoScuolaDatset che contiene le tabelle "Istituto", "Province", "Comuni" "Scuole", "ProvincePerScuola" e "ComuniPerScuola"
        ' NOTA: Il codice postale non può essere letto dalla tabella "Comuni", altrimenti il risultato che si otterrebbe in caso di modifica del comune sarebbe inesatto, in questo caso il valore associato al codice postale sarebbe solo il primo che soddisfa la query che si esegue nella tabella Comuni.
        'Esegue un controllo all'inizializzazione del form quando ancora non possono essere indentificate le posizioni del bindingSource
        Try
            ' Each change of the selected comune moves the current Comuni row, changes this label
            ' and so rewrites the institute's CAP.
            IstitutoBindingSource(IstitutoBindingSource.Position)("CAP") = LabelCAPIstituto.Text
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ButtonNuovaScuola_Click(sender As Object, e As EventArgs) Handles ButtonNuovaScuola.Click
        ScuoleBindingSource.AddNew()
        ScuoleBindingSource.Position = ScuoleBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
        ' A new school starts with the institute's province, comune and CAP.
        ScuoleBindingSource(ScuoleBindingSource.Position)("Provincia") = IstitutoBindingSource(IstitutoBindingSource.Position)("Provincia")
        ScuoleBindingSource(ScuoleBindingSource.Position)("Comune") = IstitutoBindingSource(IstitutoBindingSource.Position)("Comune")
        ScuoleBindingSource(ScuoleBindingSource.Position)("Cap") = IstitutoBindingSource(IstitutoBindingSource.Position)("Cap")
        ' EndEdit commits the new school to the table at once. For that reason ButtonAnnullaScuola
        ' drops it by refilling Scuole from the database rather than by cancelling the edit.
        ScuoleBindingSource.EndEdit()
        If (TabControl1.TabPages.Contains(TabPageScuole)) Then
            TabControl1.TabPages.Remove(TabPageScuole)
        End If
        If (TabControl1.TabPages.Contains(TabPageReferenti)) Then
            TabControl1.TabPages.Remove(TabPageReferenti)
        End If
        TabControl1.TabPages.Add(TabPageNuovaScuola)
        ' The institute panel stays disabled while a new school is edited, and Conferma or Annulla
        ' enables it again.
        PanelEditIstituto.Enabled = False
    End Sub
    Private Sub ButtonAnnullaScuola_Click(sender As Object, e As EventArgs) Handles ButtonAnnullaScuola.Click
        ' Refilling discards both a new unsaved school and unsaved edits to an existing one.
        ScuoleTableAdapter.Fill(DatiIStitutoScuoleDataSet.Scuole)
        PanelEditIstituto.Enabled = True
        ' The focus leaves the page first: Mono's TabControl throws when the page holding the
        ' focus is removed as its last one.
        TabControl1.Focus()
        If TabControl1.TabPages.Contains(TabPageNuovaScuola) Then
            TabControl1.TabPages.Remove(TabPageNuovaScuola)
        End If
        TabControl1.TabPages.Add(TabPageScuole)
        TabControl1.TabPages.Add(TabPageReferenti)
    End Sub
    ''' <summary>
    ''' ToString of DBNull is an empty string, so the checks below catch a missing name or level as
    ''' well as blanks.
    ''' </summary>
    Private Sub ButtonConfermaPlessi_Click(sender As Object, e As EventArgs) Handles ButtonConfermaPlessi.Click
        ' Controlla se, soprattutto quando si enntra dentro al form SubOPMigl che il campo "NomeScuole" non sia vuoto
        If ScuoleBindingSource(ScuoleBindingSource.Position)("NomeScuole").ToString.Trim = "" Then
            MsgBox("Inserire il nome della Scuola", vbCritical, "Azione annullata")
            Exit Sub
        End If
        If ScuoleBindingSource(ScuoleBindingSource.Position)("LivelloScolastico").ToString.Trim = "" Then
            MsgBox("Inserire la tipologia della Scuola", vbCritical, "Azione annullata")
            Exit Sub
        End If
        ' The CAP label follows the current ComuniPerScuole row, so the school's CAP is taken from
        ' it here, as LabelCAPIstituto_TextChanged does for the institute.
        ScuoleBindingSource(ScuoleBindingSource.Position)("CAP") = LabelCAPScuola.Text
        Validate()
        ScuoleBindingSource.EndEdit()
        ' The Destinatari rows take the school's ID as it stands before the Update below.
        InserisciDatiScuole()
        ScuoleTableAdapter.Update(DatiIStitutoScuoleDataSet.Scuole)
        ScuoleBindingSource.ResetBindings(False) ' Mono's grid keeps a stray row for each confirmed school: its rows are rebuilt from the list
        TabControl1.Focus()
        If TabControl1.TabPages.Contains(TabPageNuovaScuola) Then
            TabControl1.TabPages.Remove(TabPageNuovaScuola)
        End If
        TabControl1.TabPages.Add(TabPageScuole)
        TabControl1.TabPages.Add(TabPageReferenti)
        PanelEditIstituto.Enabled = True
    End Sub
    Private Sub ButtonModificaPlesso_Click(sender As Object, e As EventArgs) Handles ButtonModificaPlesso.Click
        ' Nasconde la tabpage Scuole e mostra la tabpage "Nuova scuola"
        If (ScuoleBindingSource.Count < 1) Then
            Exit Sub
        End If
        ' Under Mono the school's Comune combo is set before its province's list: set it again.
        ScuoleBindingSource.ResetBindings(False)
        TabControl1.Focus()
        If TabControl1.TabPages.Contains(TabPageReferenti) Then
            TabControl1.TabPages.Remove(TabPageReferenti)
        End If
        If TabControl1.TabPages.Contains(TabPageScuole) Then
            TabControl1.TabPages.Remove(TabPageScuole)
        End If
        TabControl1.TabPages.Add(TabPageNuovaScuola)
    End Sub
    Private Sub ButtonCopiaDati_Click(sender As Object, e As EventArgs) Handles ButtonCopiaDati.Click
        ' Copia i dati della Scuola dai dati dell'Istituto
        ScuoleBindingSource(ScuoleBindingSource.Position)("NomeScuole") = IstitutoBindingSource(IstitutoBindingSource.Position)("NomeIstituto")
        ' Together with the line above, this overwrites the current school's fields with the
        ' institute's, name included.
        ScuoleBindingSource(ScuoleBindingSource.Position)("Indirizzo") = IstitutoBindingSource(IstitutoBindingSource.Position)("Indirizzo")
        ScuoleBindingSource(ScuoleBindingSource.Position)("Comune") = IstitutoBindingSource(IstitutoBindingSource.Position)("Comune")
        ScuoleBindingSource(ScuoleBindingSource.Position)("Provincia") = IstitutoBindingSource(IstitutoBindingSource.Position)("Provincia")
        ScuoleBindingSource(ScuoleBindingSource.Position)("CAP") = IstitutoBindingSource(IstitutoBindingSource.Position)("CAP")
        ScuoleBindingSource(ScuoleBindingSource.Position)("Telefono") = IstitutoBindingSource(IstitutoBindingSource.Position)("Telefono")
        ScuoleBindingSource(ScuoleBindingSource.Position)("Fax") = IstitutoBindingSource(IstitutoBindingSource.Position)("Fax")
        ScuoleBindingSource(ScuoleBindingSource.Position)("e-mail") = IstitutoBindingSource(IstitutoBindingSource.Position)("e-mail")
        ScuoleBindingSource.EndEdit()
        ' Mono's bound controls miss this change of the current row until the bindings are reset.
        ScuoleBindingSource.ResetBindings(False)
    End Sub
    Private Sub ButtonNuovoReferente_Click(sender As Object, e As EventArgs) Handles ButtonNuovoReferente.Click
        ' Inserisce un nuovo referente
        ReferentiBindingSource.AddNew()
        ImpostaPulsantiReferenti(True)
    End Sub
    Private Sub ImpostaPulsantiReferenti(ByVal Stato As Boolean)
        ' Modifica lo stato dei pulsanti a seconda se stà svolgendo un inserimento o solo la visualizzazione
        ReferentiDataGridView.ReadOnly = Not (Stato)
        ' Nuovo and Conferma sit at the same place on the page, as do Modifica and Annulla, so
        ' only one of each pair may be visible.
        ButtonNuovoReferente.Visible = Not (Stato)
        ButtonConfermaReferente.Visible = Stato
        ButtonAnnullaReferenti.Visible = Stato
        ButtonModificaReferenti.Visible = Not (Stato)
        PanelEditIstituto.Enabled = Not (Stato)
    End Sub
    Private Sub ButtonModificaReferenti_Click(sender As Object, e As EventArgs) Handles ButtonModificaReferenti.Click
        ' Modificai i dati per il referente corrente
        ImpostaPulsantiReferenti(True)
        ' Deleting a row with the delete key only marks it. The deletion reaches the database on
        ' Conferma, and Annulla's refill restores the row.
        ReferentiDataGridView.AllowUserToDeleteRows = True
    End Sub
    Private Sub ButtonConfermaReferente_Click(sender As Object, e As EventArgs) Handles ButtonConfermaReferente.Click
        ' Conferma la modifica o l'inserimento del referente e salva i dati sul database
        Validate()
        ReferentiBindingSource.EndEdit()
        ReferentiTableAdapter.Update(DatiIStitutoScuoleDataSet.Referenti)
        ' Mono's grid keeps a stray row after the Update: its rows are rebuilt from the list.
        ReferentiBindingSource.ResetBindings(False)
        ImpostaPulsantiReferenti(False)
        ReferentiDataGridView.AllowUserToDeleteRows = False
    End Sub
    Private Sub ButtonAnnullaReferenti_Click(sender As Object, e As EventArgs) Handles ButtonAnnullaReferenti.Click
        ' Annulla la modifica o l'inserimento di un referente
        ReferentiTableAdapter.Fill(DatiIStitutoScuoleDataSet.Referenti)
        ReferentiDataGridView.AllowUserToDeleteRows = False
        ImpostaPulsantiReferenti(False)
    End Sub
    Private Sub ReferentiDataGridView_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles ReferentiDataGridView.UserDeletingRow
        ' Any answer but Yes cancels the deletion.
        Dim Conferma As MsgBoxResult = MsgBox("Confermi l'eliminazione di questo record?", vbCritical + vbYesNo, "Conferma eliminazine record")
        If Conferma <> MsgBoxResult.Yes Then
            e.Cancel = True
        End If
    End Sub
    ' Mono's grid deletes on the Delete key without raising UserDeletingRow: the key is taken
    ' here, before the grid, and the row is removed only if that handler does not cancel.
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        If keyData <> Keys.Delete OrElse Not ReferentiDataGridView.Focused OrElse Not ReferentiDataGridView.AllowUserToDeleteRows OrElse ReferentiDataGridView.SelectedRows.Count = 0 Then Return MyBase.ProcessCmdKey(msg, keyData)
        Dim e As New DataGridViewRowCancelEventArgs(ReferentiDataGridView.SelectedRows(0))
        ReferentiDataGridView_UserDeletingRow(ReferentiDataGridView, e)
        If Not e.Cancel Then ReferentiBindingSource.RemoveAt(e.Row.Index)
        Return True
    End Function
    Private Sub InserisciDatiScuole()
        ' La query DestinatariScuola è legata a DestinatariBindingSource
        DestinatariBindingSource.RemoveFilter()
        DestinatariBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource(ScuoleBindingSource.Position)("ID")
        ' Inserisce i primi record utilizzando il bindingsource "StrumentiBindingSource" leggendolo dalla posizione 7 alla posizione 16
        If DestinatariBindingSource.Count = 0 Then
            ' Positions 7 to 16 give the ten school tools, and positions 0 to 6 are taken by
            ' InserisciDatiIstituto. StrumentiBindingSource must therefore hold at least 17 rows
            ' in this order, or the indexer fails.
            For t = 7 To 16
                CompilaRecordScuole(t)
            Next
        End If
    End Sub
    Private Sub CompilaRecordScuole(PosizioneStrumento As Integer)
        ' Compila il BindingSource "DestinatariBindingSource" partendo dal BindingSource "StrumentiBindingSource"
        DestinatariBindingSource.AddNew()
        DestinatariBindingSource.Position = DestinatariBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
        ' CodiceScuola equals the filter set in InserisciDatiScuoles caller, so the committed row
        ' stays in the filtered view.
        DestinatariBindingSource(DestinatariBindingSource.Position)("CodiceScuola") = ScuoleBindingSource(ScuoleBindingSource.Position)("ID")
        DestinatariBindingSource(DestinatariBindingSource.Position)("CodiceStrumento") = StrumentiBindingSource(PosizioneStrumento)("CodiceStrumento")
        DestinatariBindingSource(DestinatariBindingSource.Position)("Strumento") = StrumentiBindingSource(PosizioneStrumento)("Strumento")
        DestinatariBindingSource(DestinatariBindingSource.Position)("Destinatari") = 0
        DestinatariBindingSource(DestinatariBindingSource.Position)("Compilati") = 0
        DestinatariBindingSource(DestinatariBindingSource.Position)("NonCompletati") = 0
        DestinatariBindingSource.EndEdit()
    End Sub
End Class
