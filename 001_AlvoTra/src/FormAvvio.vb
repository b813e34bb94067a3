''' <summary>
''' Serves as the main menu window: on load it fills the Scuole and CompilazioniGenerale tables of
''' ForAvvioDataSet through their table adapters, then disables menu entries whose work needs rows
''' that are not there yet. Most menu handlers open another form's default instance with Show and
''' then close this window, so the menu gives way to the chosen form. Help entries instead hand a
''' PDF path under the application folder to the shell and leave this window open, while Info and
''' Ricalcola open their forms on top of it. The enabling checks run only in Load, so the menu state
''' reflects the data as it was when this window was loaded.
''' </summary>
Public Class FormAvvio

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub StrutturaVELROTIAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StrutturaVELROTIAToolStripMenuItem.Click

        ' FormStrutturaVelrotia is the Visual Basic default instance. A new one is created only if
        ' the previous instance was disposed.
        FormStrutturaVelrotia.Show()
        ' The target is shown before this window closes, so at the moment of closing the next form
        ' is already on screen.
        Me.Close()
    End Sub

    Private Sub IstruzioniGeneraliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IstruzioniGeneraliToolStripMenuItem.Click

        ' The path is built from the folder holding the executable, so the istruzioni folder must
        ' be deployed beside it. Process.Start passes the .pdf to the shell, which opens it with
        ' whatever program is associated with that extension.
        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\istruzioni\istruzioni_generali.pdf")

    End Sub

    Private Sub IstruzioniSpecificheStrumentiIndagineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IstruzioniSpecificheStrumentiIndagineToolStripMenuItem.Click

        FormIstruzioniStrumentiIndagine.Show()
        Me.Close()
    End Sub

    Private Sub InserimentoDestinatariToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click

        ' Application.Exit asks every open form to close and ends the message loops. The following
        ' Close may then act on a window already closing, so any exception it raises is caught and
        ' ignored.
        Application.Exit()
        Try
            Me.Close()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub IstitutoScuoleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IstitutoScuoleToolStripMenuItem.Click

        FormDatiIstituto.Show()

        Me.Close()
    End Sub

    Private Sub InserimentoDestinatariToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InserimentoDestinatariToolStripMenuItem1.Click


        FormDestinatari.Show()

        Me.Close()

    End Sub

    Private Sub FogliCompilazioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FogliCompilazioneToolStripMenuItem.Click

        FormRealizzaFogliIndagine.Show()

        Me.Close()

    End Sub

    Private Sub ImportazioneDatiDaFoglioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportazioneDatiDaFoglioToolStripMenuItem.Click


        FormImportazioneFogliIndagine.Show()

        Me.Close()

    End Sub

    Private Sub CompilazioniGeneraleBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate first makes the focused bound control commit its pending value, and EndEdit
        ' then moves the current edit into the row. Only after that does UpdateAll write every
        ' changed table of ForAvvioDataSet back through the adapter manager, so skipping either
        ' earlier step would leave the last typed edit out of the save.
        Me.Validate()
        Me.CompilazioniGeneraleBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ForAvvioDataSet)

    End Sub

    Private Sub FormAvvio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Both fills run before the checks below, which read row counts from the binding sources.
        ' The two fills do not depend on each other's order.
        Me.ScuoleTableAdapter.Fill(Me.ForAvvioDataSet.Scuole)
        Me.CompilazioniGeneraleTableAdapter.Fill(Me.ForAvvioDataSet.CompilazioniGenerale)

        'Controllo se esistono scuole, se non ci sono scuole, non permetto alcune attività

        If Me.ScuoleBindingSource.Count < 1 Then
            'Non permetto alcune attività

            Me.InserimentoDestinatariToolStripMenuItem1.Enabled = False
            ' With zero school rows, for example on an empty database, recipient entry, survey
            ' sheet creation and import from sheet are all disabled. Nothing in this class enables
            ' them again, so adding a school takes effect only when this window is loaded again.
            Me.FogliCompilazioneToolStripMenuItem.Enabled = False
            Me.ImportazioneDatiDaFoglioToolStripMenuItem.Enabled = False


        End If

        ' A count below 1 means no CompilazioniGenerale rows were loaded, and in that case
        ' ReportToolStripMenuItem is disabled for as long as this window stays open.
        If Me.CompilazioniGeneraleBindingSource.Count < 1 Then
            Me.ReportToolStripMenuItem.Enabled = False

        End If
    End Sub

    Private Sub InserireIDatiDIstitutoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InserireIDatiDIstitutoToolStripMenuItem.Click
        ' Each help entry follows the same pattern with a numbered file in the istruzioniuso
        ' subfolder, so the file name on disk must match the string here exactly, including
        ' spaces.
        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\istruzioni\istruzioniuso\02 - Inserimento dati Istituto.pdf")
    End Sub

    Private Sub InserimentoDestinatariToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InserimentoDestinatariToolStripMenuItem.Click

        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\istruzioni\istruzioniuso\03 - Inserimento Destinatari.pdf")

    End Sub

    Private Sub StrutturaDiVELROTIAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StrutturaDiVELROTIAToolStripMenuItem.Click
        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\istruzioni\istruzioniuso\04 - Struttura di VELROTIA.pdf")
    End Sub

    Private Sub InserimentoDatiUtilizzandoIlSoftwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InserimentoDatiUtilizzandoIlSoftwareToolStripMenuItem.Click

        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\istruzioni\istruzioniuso\05 - Inserimento dati utilizzando il software.pdf")

    End Sub

    Private Sub InserimentoDatiEsportandoFogliDiCalcoloToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InserimentoDatiEsportandoFogliDiCalcoloToolStripMenuItem.Click

        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\istruzioni\istruzioniuso\06 - Inserimento dati utilizzando fogli di calcolo.pdf")

    End Sub

    Private Sub DatiCompilazioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatiCompilazioneToolStripMenuItem.Click

        FormReportDatiCompilazione.Show()
        Me.Close()

    End Sub

    Private Sub AmbitiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmbitiToolStripMenuItem.Click


        FormReportAmbiti.Show()
        Me.Close()

    End Sub

    Private Sub DichiaratoPercepitoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DichiaratoPercepitoToolStripMenuItem.Click

        FormReportDichiaratoPercepito.Show()
        Me.Close()
    End Sub

    Private Sub CriteriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CriteriToolStripMenuItem.Click

        FormReportCriteri.Show()
        Me.Close()
    End Sub

    Private Sub FattoriDiQualitàToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FattoriDiQualitàToolStripMenuItem.Click

        FormReportQualitaTotale.Show()
        Me.Close()
    End Sub

    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        ' ShowDialog keeps the info window modal and returns only when it closes, so this menu
        ' stays open but inactive meanwhile, unlike the entries that close it.
        FormInfo.ShowDialog()
    End Sub

    Private Sub InstallazionepdfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstallazionepdfToolStripMenuItem.Click
        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\istruzioni\istruzioniuso\01 - Installazione.pdf")
    End Sub

    Private Sub IReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IReportToolStripMenuItem.Click

        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\istruzioni\istruzioniuso\07 - I report.pdf")
    End Sub

    Private Sub FattoriDiQualitàAmbitoDidatticoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FattoriDiQualitàAmbitoDidatticoToolStripMenuItem.Click

        FormReportQualitaDidattico.Show()
        Me.Close()
    End Sub

    Private Sub FattoriDiQualitàAmbitoOrganizzativoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FattoriDiQualitàAmbitoOrganizzativoToolStripMenuItem.Click

        FormReportQualitaOrganizzativo.Show()
        Me.Close()
    End Sub

    Private Sub FattoriDiQualitàAmbitoCulturaleProfessionaleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FattoriDiQualitàAmbitoCulturaleProfessionaleToolStripMenuItem.Click

        FormReportQualitaCulturale.Show()
        Me.Close()
    End Sub

    Private Sub DatiGeneraliToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatiGeneraliToolStripMenuItem.Click

        FormReportDatiGenerali.Show()
        Me.Close()
    End Sub

    Private Sub RicalcolaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RicalcolaToolStripMenuItem.Click
        ' Recalculation opens without closing this window, so the menu stays available behind it
        ' and can be used again once recalculation is done.
        FormRicalcola.Show()
    End Sub
End Class
