''' <summary>
''' Lets the user pick which survey instrument to fill in, enabling only the instruments whose
''' number of recipients still exceeds the number already completed. On load it fills the
''' Destinatari and Istituto tables of a typed dataset and limits the recipients view to school code
''' 0. Once the form is shown, AbilitaPulsanti reads that view to set each button. Each button
''' stores its instrument code and school code 0 in the shared StrumentoInUso and CodiceScuolaInUso
''' variables, opens FormDati or FormDatiSoloNumerici, and closes this form, while HoAvviatoIndagine
''' tells the closing handler whether FormAvvio must come back.
''' </summary>
Public Class FormInserisciDatiIstituto

    ''' <summary>
    ''' Set to True only in the button handlers, just before they call Close, and read in
    ''' FormClosing; it stays False when the user leaves through the menu or the window's close box.
    ''' </summary>
    Private HoAvviatoIndagine As Boolean = False


    ''' <summary>
    ''' Runs on every close, including the ones the buttons trigger. Because those handlers raise
    ''' the flag first, FormAvvio is shown again only when the user leaves without choosing an
    ''' instrument.
    ''' </summary>
    Private Sub FormInserisciDatiIstituto_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If HoAvviatoIndagine = False Then

            FormAvvio.Show()

        End If


    End Sub

    ''' <summary>
    ''' Shown fires after Load, so the binding source is already filled and filtered when the
    ''' buttons are evaluated.
    ''' </summary>
    Private Sub FormInserisciDatiIstituto_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' Disabilito quelli non applicabili. 
        ' Gli altri vengono abilitati, così se qualcosa va storto meglio poter ripremere e ripovare.

        AbilitaPulsanti()

    End Sub

    Private Sub FormInserisciDatiIstituto_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Both tables must be filled before the filter is set, otherwise the binding source would
        ' expose no rows to AbilitaPulsanti.
        Me.DestinatariTableAdapter.Fill(Me.SelezioneIstitutoDataSet.Destinatari)
        Me.IstitutoTableAdapter.Fill(Me.SelezioneIstitutoDataSet.Istituto)

        ' The concatenation yields the filter text "CodiceScuola = 0", matching the school code 0
        ' that every button writes to CodiceScuolaInUso.
        Me.DestinatariBindingSource.Filter = "CodiceScuola = " & 0



    End Sub

    Private Sub ChiudiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiToolStripMenuItem.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Each loop scans all filtered rows for one instrument code and enables its button when
    ''' Destinatari is greater than Compilati. For example, 3 and 2 enable it, while 2 and 2 disable
    ''' it. If several rows share a code, the last one visited decides. If no row has the code, the
    ''' button keeps whatever Enabled state it already had.
    ''' </summary>
    Private Sub AbilitaPulsanti()

        For riga As Int32 = 0 To Me.DestinatariBindingSource.Count - 1
            ' The code comparison is exact text, so "FgS" and "FgD" below are matched with their
            ' mixed case as written.
            If Me.DestinatariBindingSource.Item(riga)("CodiceStrumento") = "AD" Then
                If Me.DestinatariBindingSource.Item(riga)("Destinatari") > Me.DestinatariBindingSource.Item(riga)("Compilati") Then
                    Me.ButtonAnalisiDocumentale.Enabled = True
                Else
                    Me.ButtonAnalisiDocumentale.Enabled = False
                End If
            End If

        Next riga

        For riga As Int32 = 0 To Me.DestinatariBindingSource.Count - 1
            If Me.DestinatariBindingSource.Item(riga)("CodiceStrumento") = "IDS" Then
                If Me.DestinatariBindingSource.Item(riga)("Destinatari") > Me.DestinatariBindingSource.Item(riga)("Compilati") Then
                    Me.ButtonIntervistaDirigenteScolastico.Enabled = True
                Else
                    Me.ButtonIntervistaDirigenteScolastico.Enabled = False
                End If
            End If

        Next riga

        For riga As Int32 = 0 To Me.DestinatariBindingSource.Count - 1
            If Me.DestinatariBindingSource.Item(riga)("CodiceStrumento") = "IFS" Then
                If Me.DestinatariBindingSource.Item(riga)("Destinatari") > Me.DestinatariBindingSource.Item(riga)("Compilati") Then
                    Me.ButtonIntervistaFunzioneStrumentale.Enabled = True
                Else
                    Me.ButtonIntervistaFunzioneStrumentale.Enabled = False
                End If
            End If

        Next riga

        For riga As Int32 = 0 To Me.DestinatariBindingSource.Count - 1
            If Me.DestinatariBindingSource.Item(riga)("CodiceStrumento") = "FgS" Then
                If Me.DestinatariBindingSource.Item(riga)("Destinatari") > Me.DestinatariBindingSource.Item(riga)("Compilati") Then
                    Me.ButtonFocusGroupStudenti.Enabled = True
                Else
                    Me.ButtonFocusGroupStudenti.Enabled = False
                End If
            End If

        Next riga

        For riga As Int32 = 0 To Me.DestinatariBindingSource.Count - 1
            If Me.DestinatariBindingSource.Item(riga)("CodiceStrumento") = "FgD" Then
                If Me.DestinatariBindingSource.Item(riga)("Destinatari") > Me.DestinatariBindingSource.Item(riga)("Compilati") Then
                    Me.ButtonFocusGroupDocenti.Enabled = True
                Else
                    Me.ButtonFocusGroupDocenti.Enabled = False
                End If
            End If

        Next riga

        For riga As Int32 = 0 To Me.DestinatariBindingSource.Count - 1
            If Me.DestinatariBindingSource.Item(riga)("CodiceStrumento") = "IDSGA" Then
                If Me.DestinatariBindingSource.Item(riga)("Destinatari") > Me.DestinatariBindingSource.Item(riga)("Compilati") Then
                    Me.ButtonIntervistaDSGA.Enabled = True
                Else
                    Me.ButtonIntervistaDSGA.Enabled = False
                End If
            End If

        Next riga

        For riga As Int32 = 0 To Me.DestinatariBindingSource.Count - 1
            If Me.DestinatariBindingSource.Item(riga)("CodiceStrumento") = "QPSegr" Then
                If Me.DestinatariBindingSource.Item(riga)("Destinatari") > Me.DestinatariBindingSource.Item(riga)("Compilati") Then
                    Me.ButtonQuestionarioPersonaleSegreteria.Enabled = True
                Else
                    Me.ButtonQuestionarioPersonaleSegreteria.Enabled = False
                End If
            End If

        Next riga

    End Sub

    Private Sub ButtonAnalisiDocumentale_Click(sender As Object, e As EventArgs) Handles ButtonAnalisiDocumentale.Click

        ' Must precede Close, because Close raises FormClosing at once and reads this flag.
        HoAvviatoIndagine = True

        ' Written before the data form is shown, so it holds the chosen code when that form opens.
        StrumentoInUso = "AD"
        CodiceScuolaInUso = 0

        FormDati.Text = "VELROTIA - Inserimento Dati - Analisi Documentale"

        ' FormDati is the project's default instance, so the title set just above carries over to
        ' the window that opens.
        FormDati.Show()
        Me.Close()

    End Sub

    Private Sub ButtonIntervistaDirigenteScolastico_Click(sender As Object, e As EventArgs) Handles ButtonIntervistaDirigenteScolastico.Click

        HoAvviatoIndagine = True

        StrumentoInUso = "IDS"

        CodiceScuolaInUso = 0

        FormDati.Text = "VELROTIA - Inserimento Dati - Intervista Dirigente Scolastico"

        FormDati.Show()
        Me.Close()


    End Sub

    Private Sub ButtonIntervistaFunzioneStrumentale_Click(sender As Object, e As EventArgs) Handles ButtonIntervistaFunzioneStrumentale.Click

        HoAvviatoIndagine = True

        StrumentoInUso = "IFS"
        CodiceScuolaInUso = 0

        FormDati.Text = "VELROTIA - Inserimento Dati - Intervista Funzione Strumentale"

        FormDati.Show()
        Me.Close()

    End Sub



    ''' <summary>
    ''' The focus group instruments open FormDatiSoloNumerici instead of FormDati; otherwise the
    ''' steps are the same.
    ''' </summary>
    Private Sub ButtonFocusGroupStudenti_Click(sender As Object, e As EventArgs) Handles ButtonFocusGroupStudenti.Click

        HoAvviatoIndagine = True


        StrumentoInUso = "FgS"
        CodiceScuolaInUso = 0

        FormDatiSoloNumerici.Text = "VELROTIA - Inserimento Dati - Focus group Studenti"


        FormDatiSoloNumerici.Show()
        Me.Close()

    End Sub

    Private Sub ButtonFocusGroupDocenti_Click(sender As Object, e As EventArgs) Handles ButtonFocusGroupDocenti.Click

        HoAvviatoIndagine = True


        StrumentoInUso = "FgD"
        CodiceScuolaInUso = 0


        FormDatiSoloNumerici.Text = "VELROTIA - Inserimento Dati - Focus group Docenti"

        FormDatiSoloNumerici.Show()
        Me.Close()

    End Sub

    Private Sub ButtonIntervistaDSGA_Click(sender As Object, e As EventArgs) Handles ButtonIntervistaDSGA.Click

        HoAvviatoIndagine = True


        StrumentoInUso = "IDSGA"
        CodiceScuolaInUso = 0


        FormDati.Text = "VELROTIA - Inserimento Dati - Intervista DSGA"

        FormDati.Show()
        Me.Close()


    End Sub

    ''' <summary>
    ''' Same sequence as the other buttons, using the code QPSegr that AbilitaPulsanti checks for
    ''' this button.
    ''' </summary>
    Private Sub ButtonQuestionarioPersonaleSegreteria_Click(sender As Object, e As EventArgs) Handles ButtonQuestionarioPersonaleSegreteria.Click


        HoAvviatoIndagine = True


        StrumentoInUso = "QPSegr"
        CodiceScuolaInUso = 0


        FormDati.Text = "VELROTIA - Inserimento Dati - Questionario Personale Segreteria"

        FormDati.Show()
        Me.Close()


    End Sub
End Class
