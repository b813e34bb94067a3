' Imports a questionnaire database file chosen by the user into the form's typed dataset and
' writes the result back through its table adapters. On load the six tables are filled from the
' local database, and on show, whether Istituto row 0 has a value in column 2 decides which of the
' two import buttons is active. The first import copies the chosen file's Istituto, Scuole,
' Destinatari, CompilazioniGenerale, CompilazioniDati and DatiElaborati rows in as they are. Later
' imports first check that the file describes the same institute, schools, recipients and
' processed rows, then sum counters, append compilations under new IDs and recompute averages.
Imports System.Data.OleDb


Public Class Form1

    ''' <summary>
    ''' Validate commits the value in the control being edited and EndEdit commits the current
    ''' Istituto row, so UpdateAll includes the last typed change when it writes every table of
    ''' VelrotiaDataSet.
    ''' </summary>
    Private Sub IstitutoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.IstitutoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.VelrotiaDataSet)

    End Sub

    ''' <summary>
    ''' Fills each table of VelrotiaDataSet from the local database so the binding sources used by
    ''' both imports start from the stored rows; TabPage3 is then taken off the tab control.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DatiElaboratiTableAdapter.Fill(Me.VelrotiaDataSet.DatiElaborati)
        Me.CompilazioniDatiTableAdapter.Fill(Me.VelrotiaDataSet.CompilazioniDati)
        Me.CompilazioniGeneraleTableAdapter.Fill(Me.VelrotiaDataSet.CompilazioniGenerale)
        Me.DestinatariTableAdapter.Fill(Me.VelrotiaDataSet.Destinatari)
        Me.ScuoleTableAdapter.Fill(Me.VelrotiaDataSet.Scuole)
        Me.IstitutoTableAdapter.Fill(Me.VelrotiaDataSet.Istituto)
        Me.TabControl1.TabPages.Remove(Me.TabPage3)

    End Sub

    ''' <summary>
    ''' First import: copies every table of the chosen file into the local data, overwriting
    ''' Istituto and, by position, any existing Destinatari and DatiElaborati rows, and appending
    ''' Scuole and the compilation rows. After saving it swaps the two buttons so the next file goes
    ''' through the checked merge.
    ''' </summary>
    Private Sub ButtonPrimoDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrimoDatabase.Click
        ' Disabling the whole form blocks further clicks while the import runs; the cancel path
        ' and the end of the method turn it back on.
        Me.Enabled = False
        Dim ds As New DataSet
        Dim DAIstituto As New OleDbDataAdapter
        Dim DAScuole As New OleDbDataAdapter
        Dim DADestinatari As New OleDbDataAdapter
        Dim DACompilazioniDati As New OleDbDataAdapter
        Dim DACompilazioniGenerale As New OleDbDataAdapter
        Dim DADatiElaborati As New OleDbDataAdapter
        Dim dc As OleDbConnection
        Dim ofd As OpenFileDialog
        ofd = New OpenFileDialog
        ofd.Multiselect = False
        ' The filter accepts only files named exactly velrotia.mdb.
        ofd.Filter = "velrotia.mdb|velrotia.mdb"
        ' Cancelling the dialog restores the form and leaves the data untouched.
        If ofd.ShowDialog <> Windows.Forms.DialogResult.OK Then
            Me.Enabled = True
            Return
        End If
        ' The JET 4.0 OLE DB provider reads the .mdb directly from the chosen path.
        Dim connstring As String = "Provider=Microsoft.JET.OLEDB.4.0;Data Source=" & ofd.FileName
        dc = New OleDbConnection(connstring)

        dc.Open()

        ' Each SELECT * adapter fills a table of the same name in the untyped DataSet ds; the
        ' column positions used below rely on both databases having the same column order.
        DAIstituto = New OleDbDataAdapter("SELECT * FROM Istituto", dc)
        DAIstituto.Fill(ds, "Istituto")

        DAScuole = New OleDbDataAdapter("SELECT * FROM Scuole", dc)
        DAScuole.Fill(ds, "Scuole")

        DADestinatari = New OleDbDataAdapter("SELECT * FROM Destinatari", dc)
        DADestinatari.Fill(ds, "Destinatari")

        DACompilazioniDati = New OleDbDataAdapter("SELECT * FROM CompilazioniDati", dc)
        DACompilazioniDati.Fill(ds, "CompilazioniDati")

        DACompilazioniGenerale = New OleDbDataAdapter("SELECT * FROM CompilazioniGenerale", dc)
        DACompilazioniGenerale.Fill(ds, "CompilazioniGenerale")

        DADatiElaborati = New OleDbDataAdapter("SELECT * FROM DatiElaborati", dc)
        DADatiElaborati.Fill(ds, "DatiElaborati")

        ' Columns 0 to 10 of the file's first Istituto row are written over local row 0, so the
        ' local table must already hold a row and the file at least one; any further file rows are
        ' ignored.
        For colonna = 0 To 10
            Me.IstitutoBindingSource(0)(colonna) = ds.Tables("Istituto").Rows(0)(colonna)
        Next
        Me.IstitutoBindingSource.EndEdit()
        Me.IstitutoBindingSource.ResetBindings(False) ' Mono's bound text boxes miss this change until the bindings are reset

        ' Every incoming school becomes a new row, but writes target index riga, so the copy lands
        ' on the added rows only when the local Scuole list starts empty.
        For riga = 0 To ds.Tables("Scuole").Rows.Count - 1
            Me.ScuoleBindingSource.AddNew()
            Me.ScuoleBindingSource.Position = Me.ScuoleBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
            For colonna = 0 To 9
                Me.ScuoleBindingSource(riga)(colonna) = ds.Tables("Scuole").Rows(riga)(colonna)
            Next
        Next
        Me.ScuoleBindingSource.EndEdit()
        Me.ScuoleBindingSource.ResetBindings(False) ' Mono's grid keeps a blank row for each added school until the bindings are reset

        ' Existing rows are overwritten in place and a row is added only when the local list is
        ' too short; a file with 3 recipients over a local list of 5 rewrites rows 0 to 2 and
        ' keeps rows 3 and 4.
        For riga = 0 To ds.Tables("Destinatari").Rows.Count - 1
            If Me.DestinatariBindingSource.Count - 1 < riga Then Me.DestinatariBindingSource.AddNew() : Me.DestinatariBindingSource.Position = Me.DestinatariBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
            For colonna = 0 To 6
                Me.DestinatariBindingSource(riga)(colonna) = ds.Tables("Destinatari").Rows(riga)(colonna)
            Next
            ' Committing each row inside the loop closes it before the next AddNew opens another.
            Me.DestinatariBindingSource.EndEdit()
        Next

        'ID, 	CodiceScuola, 	CodiceStrumento, 	Data
        For riga = 0 To ds.Tables("CompilazioniGenerale").Rows.Count - 1
            ' Headers are appended with all four columns, ID included, so the file's IDs are kept
            ' and the CompilazioniDati rows copied next still point at them through IDGenerale;
            ' like Scuole, the riga index assumes the list starts empty.
            Me.CompilazioniGeneraleBindingSource.AddNew()
            Me.CompilazioniGeneraleBindingSource.Position = Me.CompilazioniGeneraleBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
            For colonna = 0 To 3
                Me.CompilazioniGeneraleBindingSource(riga)(colonna) = ds.Tables("CompilazioniGenerale").Rows(riga)(colonna)
            Next
        Next
        Me.CompilazioniGeneraleBindingSource.EndEdit()


        'ID, 	IDGenerale, 	CodiceScuola, 	CodiceStrumento, 	NumProgItem, OrdineSubitem,	 Punteggio
        For riga = 0 To ds.Tables("CompilazioniDati").Rows.Count - 1
            Me.CompilazioniDatiBindingSource.AddNew()
            Me.CompilazioniDatiBindingSource.Position = Me.CompilazioniDatiBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
            For colonna = 0 To 6
                Me.CompilazioniDatiBindingSource(riga)(colonna) = ds.Tables("CompilazioniDati").Rows(riga)(colonna)
            Next
        Next
        Me.CompilazioniDatiBindingSource.EndEdit()


        ' Processed rows follow the same overwrite-or-add rule as Destinatari, over all 14
        ' columns.
        For riga = 0 To ds.Tables("DatiElaborati").Rows.Count - 1
            If Me.DatiElaboratiBindingSource.Count - 1 < riga Then Me.DatiElaboratiBindingSource.AddNew() : Me.DatiElaboratiBindingSource.Position = Me.DatiElaboratiBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
            For colonna = 0 To 13
                Me.DatiElaboratiBindingSource(riga)(colonna) = ds.Tables("DatiElaborati").Rows(riga)(colonna)
            Next
        Next
        Me.DatiElaboratiBindingSource.EndEdit()


        ' Only the read copy is cleared; the values already assigned into VelrotiaDataSet stay in
        ' place for the saves below.
        ds.Clear()
        dc.Close()

        ' Each table adapter writes the added and changed rows of its table to the local database,
        ' in order from DatiElaborati up to Istituto.
        Me.DatiElaboratiTableAdapter.Update(Me.VelrotiaDataSet.DatiElaborati)

        Me.CompilazioniDatiTableAdapter.Update(Me.VelrotiaDataSet.CompilazioniDati)

        Me.CompilazioniGeneraleTableAdapter.Update(Me.VelrotiaDataSet.CompilazioniGenerale)

        Me.DestinatariTableAdapter.Update(Me.VelrotiaDataSet.Destinatari)

        Me.ScuoleTableAdapter.Update(Me.VelrotiaDataSet.Scuole)

        Me.IstitutoTableAdapter.Update(Me.VelrotiaDataSet.Istituto)
        MsgBox("Dati importati")
        Me.Enabled = True
        ' With data imported the first-import path is turned off, matching what Form1_Shown
        ' chooses once Istituto column 2 holds a value.
        Me.ButtonPrimoDatabase.Enabled = False
        Me.ButtonDatabaseSuccessivi.Enabled = True

    End Sub


    ''' <summary>
    ''' A null or empty Istituto column 2 means no database has been imported yet; appending ""
    ''' turns DBNull or Nothing into an empty string so IsNullOrEmpty catches both. Istituto must
    ''' already hold a row at index 0.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If String.IsNullOrEmpty(Me.IstitutoBindingSource(0)(2) & "") Then
            Me.ButtonPrimoDatabase.Enabled = True
            Me.ButtonDatabaseSuccessivi.Enabled = False
        Else
            Me.ButtonPrimoDatabase.Enabled = False
            Me.ButtonDatabaseSuccessivi.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Later imports: read the chosen file, reject it unless it matches the local institute,
    ''' schools, recipients and processed rows, then merge it by summing counters and totals and
    ''' appending the file's compilations under new local IDs. No local row is changed until every
    ''' check has passed.
    ''' </summary>
    Private Sub ButtonDatabaseSuccessivi_Click(sender As Object, e As EventArgs) Handles ButtonDatabaseSuccessivi.Click
        Me.Enabled = False
        Dim ds As New DataSet
        Dim DAIstituto As New OleDbDataAdapter
        Dim DAScuole As New OleDbDataAdapter
        Dim DADestinatari As New OleDbDataAdapter
        Dim DACompilazioniDati As New OleDbDataAdapter
        Dim DACompilazioniGenerale As New OleDbDataAdapter
        Dim DADatiElaborati As New OleDbDataAdapter
        Dim dc As OleDbConnection
        Dim ofd As OpenFileDialog
        ofd = New OpenFileDialog
        ofd.Multiselect = False
        ofd.Filter = "velrotia.mdb|velrotia.mdb"
        If ofd.ShowDialog <> Windows.Forms.DialogResult.OK Then
            Me.Enabled = True
            Return

        End If
        ' DoEvents lets the form repaint where the dialog was before the blocking reads start.
        My.Application.DoEvents()
        Dim connstring As String = "Provider=Microsoft.JET.OLEDB.4.0;Data Source=" & ofd.FileName
        dc = New OleDbConnection(connstring)

        dc.Open()

        DAIstituto = New OleDbDataAdapter("SELECT * FROM Istituto", dc)
        DAIstituto.Fill(ds, "Istituto")

        DAScuole = New OleDbDataAdapter("SELECT * FROM Scuole", dc)
        DAScuole.Fill(ds, "Scuole")

        DADestinatari = New OleDbDataAdapter("SELECT * FROM Destinatari", dc)
        DADestinatari.Fill(ds, "Destinatari")

        DACompilazioniDati = New OleDbDataAdapter("SELECT * FROM CompilazioniDati", dc)
        DACompilazioniDati.Fill(ds, "CompilazioniDati")

        DACompilazioniGenerale = New OleDbDataAdapter("SELECT * FROM CompilazioniGenerale", dc)
        DACompilazioniGenerale.Fill(ds, "CompilazioniGenerale")

        DADatiElaborati = New OleDbDataAdapter("SELECT * FROM DatiElaborati", dc)
        DADatiElaborati.Fill(ds, "DatiElaborati")
        ' The connection is closed as soon as the six tables are read, before any check can return
        ' early.
        dc.Close()
        ' Institute fields are compared as lower-case text: & "" maps DBNull to "", so a null on
        ' both sides matches, and the first differing column aborts with both values shown.
        For colonna = 0 To 10
            If (Me.IstitutoBindingSource(0)(colonna) & "").ToLower <> (ds.Tables("Istituto").Rows(0)(colonna) & "").ToLower Then
                MsgBox("I due database non corrispondono allo stesso Istituto. I dati non verranno importati.", MsgBoxStyle.Critical, "Azione annullata")
                MsgBox("Dati non congruenti:" & vbCrLf & (Me.IstitutoBindingSource(0)(colonna) & "").ToLower & "  -  " & (ds.Tables("Istituto").Rows(0)(colonna) & "").ToLower)
                Me.Enabled = True
                Return
            End If
        Next
        ' The file may list fewer schools than the local table but not more, and each of its
        ' schools must match the local one at the same position in all ten columns.
        If Me.ScuoleBindingSource.Count < ds.Tables("Scuole").Rows.Count Then
            MsgBox("Nei due database non sono presenti le stesse scuole. I dati non verranno importati.", MsgBoxStyle.Critical, "Azione annullata")
            Me.Enabled = True
            Return
        End If
        For riga = 0 To ds.Tables("Scuole").Rows.Count - 1
            For colonna = 0 To 9
                If (Me.ScuoleBindingSource(riga)(colonna) & "").ToLower <> (ds.Tables("Scuole").Rows(riga)(colonna) & "").ToLower Then
                    MsgBox("Nei due database non sono presenti le stesse scuole. I dati non verranno importati.", MsgBoxStyle.Critical, "Azione annullata")
                    MsgBox("Dati non congruenti:" & vbCrLf & (Me.ScuoleBindingSource(riga)(colonna) & "").ToLower & "  -  " & (ds.Tables("Scuole").Rows(riga)(colonna) & "").ToLower)
                    Me.Enabled = True
                    Return
                End If

            Next
        Next

        ' Recipients must match in count and, row by row, in column 4, because columns 5 and 6 are
        ' summed by position below.
        If Me.DestinatariBindingSource.Count <> ds.Tables("Destinatari").Rows.Count Then
            MsgBox("Il numero dei destinatari non corrisponde. I dati non verranno importati.", MsgBoxStyle.Critical, "Azione annullata")
            Me.Enabled = True
            Return
        End If
        For riga = 0 To ds.Tables("Destinatari").Rows.Count - 1
            If Me.DestinatariBindingSource(riga)(4) <> ds.Tables("Destinatari").Rows(riga)(4) Then
                MsgBox("Il numero dei destinatari non corrisponde. I dati non verranno importati.", MsgBoxStyle.Critical, "Azione annullata")
                Me.Enabled = True
                Return
            End If
        Next

        ' Processed rows must match in count and in CodiceScuola at each index, since their totals
        ' are also added by position.
        If ds.Tables("DatiElaborati").Rows.Count <> Me.DatiElaboratiBindingSource.Count Then
            MsgBox("Il numero dei record nei dati elaborati non corrisponde. I dati non verranno importati.", MsgBoxStyle.Critical, "Azione annullata")
            Me.Enabled = True
            Return
        End If

        For riga = 0 To ds.Tables("DatiElaborati").Rows.Count - 1
            If Me.DatiElaboratiBindingSource(riga)("CodiceScuola") <> ds.Tables("DatiElaborati").Rows(riga)("CodiceScuola") Then
                MsgBox("Il database dei dati elaborati non corrisponde. I dati non verranno importati.", MsgBoxStyle.Critical, "Azione annullata")
                Me.Enabled = True
                Return
            End If
        Next

        ' Example: a local row holding 12 and 4 in columns 5 and 6 merged with a file row holding
        ' 8 and 3 ends with 20 and 7.
        For riga = 0 To ds.Tables("Destinatari").Rows.Count - 1
            Me.DestinatariBindingSource(riga)(5) = Me.DestinatariBindingSource(riga)(5) + ds.Tables("Destinatari").Rows(riga)(5)
            Me.DestinatariBindingSource(riga)(6) = Me.DestinatariBindingSource(riga)(6) + ds.Tables("Destinatari").Rows(riga)(6)
        Next
        ' Mono's CurrencyManager keeps the current row in edit: EndEdit commits it, as the first import does.
        Me.DestinatariBindingSource.EndEdit()

        'ID, 	CodiceScuola, 	CodiceStrumento, 	Data
        For riga = 0 To ds.Tables("CompilazioniGenerale").Rows.Count - 1
            ' Columns 1 to 3 are copied but column 0 is left to the local table, so the header
            ' does not take the file's ID.
            Me.CompilazioniGeneraleBindingSource.AddNew()
            Me.CompilazioniGeneraleBindingSource.Position = Me.CompilazioniGeneraleBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
            For colonna = 1 To 3
                Me.CompilazioniGeneraleBindingSource(Me.CompilazioniGeneraleBindingSource.Position)(colonna) = ds.Tables("CompilazioniGenerale").Rows(riga)(colonna)

            Next
            ' The header is committed before its details are added, and they read its ID from the
            ' current position.
            Me.CompilazioniGeneraleBindingSource.EndEdit()

            'ID, 	IDGenerale, 	CodiceScuola, 	CodiceStrumento, 	NumProgItem, OrdineSubitem,	 Punteggio
            For riga2 = 0 To ds.Tables("CompilazioniDati").Rows.Count - 1
                If ds.Tables("CompilazioniDati").Rows(riga2)(1) = ds.Tables("CompilazioniGenerale").Rows(riga)(0) Then
                    Me.CompilazioniDatiBindingSource.AddNew()
                    Me.CompilazioniDatiBindingSource.Position = Me.CompilazioniDatiBindingSource.Count - 1 ' Mono's AddNew leaves Position where it was
                    Me.CompilazioniDatiBindingSource(Me.CompilazioniDatiBindingSource.Position)(1) = Me.CompilazioniGeneraleBindingSource(Me.CompilazioniGeneraleBindingSource.Position)(0)
                    For colonna = 2 To 6
                        Me.CompilazioniDatiBindingSource(Me.CompilazioniDatiBindingSource.Position)(colonna) = ds.Tables("CompilazioniDati").Rows(riga2)(colonna)
                    Next
                    Me.CompilazioniDatiBindingSource.EndEdit()
                End If
            Next

        Next

        ' Each of the three totals changes only when the file has a value, and a local null is
        ' replaced rather than added to. Example: local 30 points and 10 answers plus file 18 and
        ' 6 give 48 and 16, so MediaRisposte becomes 48 / 16 = 3.
        For riga = 0 To ds.Tables("DatiElaborati").Rows.Count - 1
            If IsDBNull(ds.Tables("DatiElaborati").Rows(riga)("PunteggioRaggiunto")) = False Then
                If IsDBNull(Me.DatiElaboratiBindingSource(riga)("PunteggioRaggiunto")) Then
                    Me.DatiElaboratiBindingSource(riga)("PunteggioRaggiunto") = ds.Tables("DatiElaborati").Rows(riga)("PunteggioRaggiunto")
                Else
                    Me.DatiElaboratiBindingSource(riga)("PunteggioRaggiunto") = Me.DatiElaboratiBindingSource(riga)("PunteggioRaggiunto") + ds.Tables("DatiElaborati").Rows(riga)("PunteggioRaggiunto")
                End If
            End If

            If IsDBNull(ds.Tables("DatiElaborati").Rows(riga)("NumeroRisposte")) = False Then
                If IsDBNull(Me.DatiElaboratiBindingSource(riga)("NumeroRisposte")) Then

                    Me.DatiElaboratiBindingSource(riga)("NumeroRisposte") = ds.Tables("DatiElaborati").Rows(riga)("NumeroRisposte")
                Else
                    Me.DatiElaboratiBindingSource(riga)("NumeroRisposte") = Me.DatiElaboratiBindingSource(riga)("NumeroRisposte") + ds.Tables("DatiElaborati").Rows(riga)("NumeroRisposte")
                End If
            End If
            If IsDBNull(ds.Tables("DatiElaborati").Rows(riga)("NumeroRisposteVuote")) = False Then
                If IsDBNull(Me.DatiElaboratiBindingSource(riga)("NumeroRisposteVuote")) Then

                    Me.DatiElaboratiBindingSource(riga)("NumeroRisposteVuote") = ds.Tables("DatiElaborati").Rows(riga)("NumeroRisposteVuote")
                Else
                    Me.DatiElaboratiBindingSource(riga)("NumeroRisposteVuote") = Me.DatiElaboratiBindingSource(riga)("NumeroRisposteVuote") + ds.Tables("DatiElaborati").Rows(riga)("NumeroRisposteVuote")
                End If


            End If
            ' The average is recomputed from the merged totals only when the points are a positive
            ' number; otherwise MediaRisposte keeps its stored value.
            If IsDBNull(Me.DatiElaboratiBindingSource(riga)("PunteggioRaggiunto")) = False AndAlso Me.DatiElaboratiBindingSource(riga)("PunteggioRaggiunto") > 0 Then
                Me.DatiElaboratiBindingSource(riga)("MediaRisposte") = Me.DatiElaboratiBindingSource(riga)("PunteggioRaggiunto") / Me.DatiElaboratiBindingSource(riga)("NumeroRisposte")
            End If
        Next
        Me.DatiElaboratiBindingSource.EndEdit()
        ' Only the read copy is cleared; the merged rows live in VelrotiaDataSet and are saved
        ' below in the same table order as the first import.
        ds.Clear()

        Me.DatiElaboratiTableAdapter.Update(Me.VelrotiaDataSet.DatiElaborati)

        Me.CompilazioniDatiTableAdapter.Update(Me.VelrotiaDataSet.CompilazioniDati)

        Me.CompilazioniGeneraleTableAdapter.Update(Me.VelrotiaDataSet.CompilazioniGenerale)

        Me.DestinatariTableAdapter.Update(Me.VelrotiaDataSet.Destinatari)

        Me.ScuoleTableAdapter.Update(Me.VelrotiaDataSet.Scuole)

        Me.IstitutoTableAdapter.Update(Me.VelrotiaDataSet.Istituto)
        MsgBox("Dati importati")
        ' The buttons are left as they are, so further files can be merged one after another.
        Me.Enabled = True

    End Sub

End Class
