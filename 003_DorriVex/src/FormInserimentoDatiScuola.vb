''' <summary>
''' Lets the user pick a school and then launch data entry for one survey instrument of that school.
''' The school list comes from the Scuole table, and the Destinatari rows are bound through the
''' Scuole_Destinatari relation, so they follow the school currently selected. Each time the school
''' position changes, RendiVisibiliPulsanti shows or hides the instrument buttons by school level.
''' It enables a button only while that instrument still has more recipients than completed entries.
''' A launch button stores the school Id and instrument code in the shared CodiceScuolaInUso and
''' StrumentoInUso, captions and shows FormDati or FormDatiSoloNumerici, then closes this form
''' without returning to FormAvvio.
''' </summary>
Public Class FormInserimentoDatiScuola

    ''' <summary>
    ''' Tells FormClosing whether the form is closing because a survey was launched. Every launch
    ''' handler sets it to True before Me.Close. Otherwise, whether closed via the Chiudi menu or
    ''' the window, the form goes back to FormAvvio.
    ''' </summary>
    Dim HoAvviatoIndagine As Boolean = False

    Private Sub ChiudiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FormInserimentoDatiScuola_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' When no survey was started, the user returns to the start form. When one was started,
        ' the data-entry form shown just before Close stays the only visible window.
        If HoAvviatoIndagine = False Then FormAvvio.Show()
    End Sub

    Private Sub FormInserimentoDatiScuola_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Destinatari is filled before Scuole so the child rows already exist when the school rows
        ' load and the position settles. RendiVisibiliPulsanti then reads the counts for that
        ' school instead of an empty child list.
        Me.DestinatariTableAdapter.Fill(Me.SelezioneScuolaDataSet.Destinatari)
        Me.DestinatariBindingSource.DataMember = "Scuole_Destinatari" ' Mono drops a relation DataMember set during InitializeComponent

        Me.ScuoleTableAdapter.Fill(Me.SelezioneScuolaDataSet.Scuole)

    End Sub


    Private Sub FormInserimentoDatiScuola_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Forcing the first school when the form becomes visible makes the buttons reflect a
            ' real row. Any exception while setting the position is swallowed, so the form still
            ' opens, with the buttons left as they were.
            Me.ScuoleBindingSource.Position = 0
        Catch exc As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Recomputes visibility and Enabled of every instrument button for the current school. For
    ''' each instrument it scans the Destinatari rows of that school for the matching
    ''' CodiceStrumento. The button is enabled only when Destinatari is greater than Compilati,
    ''' meaning respondents are still missing. If no row matches, the button keeps whatever Enabled
    ''' state it had before, possibly from the previously selected school. If several rows match,
    ''' the last one decides.
    ''' </summary>
    Private Sub RendiVisibiliPulsanti()
        If Me.ScuoleBindingSource.Position < 0 Then Return ' Mono raises PositionChanged at -1 while the form is built
        ' Loop index shared by all the scans below, each of which restarts it from 0.
        Dim riga As Integer

        ' The student questionnaire button serves two instruments. Primary schools map to QAPC1
        ' and lower secondary schools to QAPC2, and the button text changes to match. The level
        ' strings must match the stored values exactly.
        If Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("LivelloScolastico") = "Scuola Primaria" Then
            Me.ButtonQuestionarioAlunniPrimoCiclo.Text = "Questionario Alunni Primo Ciclo Scuola Primaria"
            Me.ButtonQuestionarioAlunniPrimoCiclo.Visible = True
            For riga = 0 To Me.DestinatariBindingSource.Count - 1
                If Me.DestinatariBindingSource.Item(riga).Item("CodiceStrumento") = "QAPC1" Then

                    ' Worked case: Destinatari 25 and Compilati 24 enables the button. At 25 and
                    ' 25 it is disabled, because no one is left to enter.
                    If Me.DestinatariBindingSource.Item(riga).Item("Destinatari") > Me.DestinatariBindingSource.Item(riga).Item("Compilati") Then
                        Me.ButtonQuestionarioAlunniPrimoCiclo.Enabled = True
                    Else
                        Me.ButtonQuestionarioAlunniPrimoCiclo.Enabled = False
                    End If
                End If
            Next
        ElseIf Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("LivelloScolastico") = "Scuola Secondaria di I^ grado" Then
            Me.ButtonQuestionarioAlunniPrimoCiclo.Text = "Questionario Alunni Primo Ciclo Scuola Secondaria"
            Me.ButtonQuestionarioAlunniPrimoCiclo.Visible = True
            For riga = 0 To Me.DestinatariBindingSource.Count - 1
                If Me.DestinatariBindingSource.Item(riga).Item("CodiceStrumento") = "QAPC2" Then
                    If Me.DestinatariBindingSource.Item(riga).Item("Destinatari") > Me.DestinatariBindingSource.Item(riga).Item("Compilati") Then
                        Me.ButtonQuestionarioAlunniPrimoCiclo.Enabled = True
                    Else
                        Me.ButtonQuestionarioAlunniPrimoCiclo.Enabled = False
                    End If
                End If
            Next
        Else
            ' Any other level hides the button but leaves its Enabled state untouched.
            Me.ButtonQuestionarioAlunniPrimoCiclo.Visible = False
        End If



        ' The text evaluation grid uses the single code TAPC for both levels, so both branches run
        ' the same scan. The level only decides visibility.
        If Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("LivelloScolastico") = "Scuola Primaria" Then
            Me.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.Visible = True
            For riga = 0 To Me.DestinatariBindingSource.Count - 1
                If Me.DestinatariBindingSource.Item(riga).Item("CodiceStrumento") = "TAPC" Then
                    If Me.DestinatariBindingSource.Item(riga).Item("Destinatari") > Me.DestinatariBindingSource.Item(riga).Item("Compilati") Then
                        Me.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.Enabled = True
                    Else
                        Me.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.Enabled = False
                    End If
                End If
            Next
        ElseIf Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("LivelloScolastico") = "Scuola Secondaria di I^ grado" Then
            Me.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.Visible = True
            For riga = 0 To Me.DestinatariBindingSource.Count - 1
                If Me.DestinatariBindingSource.Item(riga).Item("CodiceStrumento") = "TAPC" Then
                    If Me.DestinatariBindingSource.Item(riga).Item("Destinatari") > Me.DestinatariBindingSource.Item(riga).Item("Compilati") Then
                        Me.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.Enabled = True
                    Else
                        Me.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.Enabled = False
                    End If
                End If
            Next
        Else
            Me.ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.Visible = False
        End If


        ' The remaining instruments do not depend on school level. Their buttons stay visible, and
        ' only Enabled is updated, each from its own CodiceStrumento.
        For riga = 0 To Me.DestinatariBindingSource.Count - 1
            If Me.DestinatariBindingSource.Item(riga).Item("CodiceStrumento") = "ISDis" Then
                If Me.DestinatariBindingSource.Item(riga).Item("Destinatari") > Me.DestinatariBindingSource.Item(riga).Item("Compilati") Then
                    Me.ButtonIntervistaStudentiDisabilit.Enabled = True
                Else
                    Me.ButtonIntervistaStudentiDisabilit.Enabled = False
                End If
            End If
        Next

        For riga = 0 To Me.DestinatariBindingSource.Count - 1
            If Me.DestinatariBindingSource.Item(riga).Item("CodiceStrumento") = "QGDis" Then
                If Me.DestinatariBindingSource.Item(riga).Item("Destinatari") > Me.DestinatariBindingSource.Item(riga).Item("Compilati") Then
                    Me.ButtonQuestionarioGenitoriAlunniDisabilit.Enabled = True
                Else
                    Me.ButtonQuestionarioGenitoriAlunniDisabilit.Enabled = False
                End If
            End If
        Next

        For riga = 0 To Me.DestinatariBindingSource.Count - 1
            If Me.DestinatariBindingSource.Item(riga).Item("CodiceStrumento") = "QG" Then
                If Me.DestinatariBindingSource.Item(riga).Item("Destinatari") > Me.DestinatariBindingSource.Item(riga).Item("Compilati") Then
                    Me.ButtonQuestionarioGenitori.Enabled = True
                Else
                    Me.ButtonQuestionarioGenitori.Enabled = False
                End If
            End If
        Next

        For riga = 0 To Me.DestinatariBindingSource.Count - 1
            If Me.DestinatariBindingSource.Item(riga).Item("CodiceStrumento") = "QAE" Then
                If Me.DestinatariBindingSource.Item(riga).Item("Destinatari") > Me.DestinatariBindingSource.Item(riga).Item("Compilati") Then
                    Me.ButtonQuestionarioAssistentiEducatori.Enabled = True
                Else
                    Me.ButtonQuestionarioAssistentiEducatori.Enabled = False
                End If
            End If
        Next

        For riga = 0 To Me.DestinatariBindingSource.Count - 1
            If Me.DestinatariBindingSource.Item(riga).Item("CodiceStrumento") = "QCS" Then
                If Me.DestinatariBindingSource.Item(riga).Item("Destinatari") > Me.DestinatariBindingSource.Item(riga).Item("Compilati") Then
                    Me.ButtonQuestionarioCollaboratoriScolastici.Enabled = True
                Else
                    Me.ButtonQuestionarioCollaboratoriScolastici.Enabled = False
                End If
            End If
        Next

        For riga = 0 To Me.DestinatariBindingSource.Count - 1
            If Me.DestinatariBindingSource.Item(riga).Item("CodiceStrumento") = "QDC" Then
                If Me.DestinatariBindingSource.Item(riga).Item("Destinatari") > Me.DestinatariBindingSource.Item(riga).Item("Compilati") Then
                    Me.ButtonQuestionarioDocentiCurricolari.Enabled = True
                Else
                    Me.ButtonQuestionarioDocentiCurricolari.Enabled = False
                End If
            End If
        Next

        For riga = 0 To Me.DestinatariBindingSource.Count - 1
            If Me.DestinatariBindingSource.Item(riga).Item("CodiceStrumento") = "QDSost" Then
                If Me.DestinatariBindingSource.Item(riga).Item("Destinatari") > Me.DestinatariBindingSource.Item(riga).Item("Compilati") Then
                    Me.ButtonQuestionarioDocentiSostegno.Enabled = True
                Else
                    Me.ButtonQuestionarioDocentiSostegno.Enabled = False
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Every change of selected school, including the one forced in the Shown handler, re-evaluates
    ''' the buttons.
    ''' </summary>
    Private Sub ScuoleBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles ScuoleBindingSource.PositionChanged
        RendiVisibiliPulsanti()
    End Sub

    Private Sub ButtonIntervistaStudentiDisabilit_Click(sender As Object, e As EventArgs) Handles ButtonIntervistaStudentiDisabilit.Click
        ' The flag is set first because Me.Close below raises FormClosing, which checks it.
        HoAvviatoIndagine = True
        ' The Id is read from the row at the current position, the same row RendiVisibiliPulsanti
        ' used to enable this button.
        CodiceScuolaInUso = Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("Id")

        ' This code must equal the CodiceStrumento value checked in RendiVisibiliPulsanti for the
        ' same button.
        StrumentoInUso = "ISDis"
        FormDati.Text = "VELROTIA - Inserimento Dati - Intervista Studenti con Disabilità"
        ' The data form is shown before this form closes, so there is never a moment with no open
        ' form.
        FormDati.Show()
        Me.Close()
    End Sub

    Private Sub ButtonQuestionarioGenitoriAlunniDisabilit_Click(sender As Object, e As EventArgs) Handles ButtonQuestionarioGenitoriAlunniDisabilit.Click
        HoAvviatoIndagine = True
        CodiceScuolaInUso = Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("Id")

        StrumentoInUso = "QGDis"
        FormDati.Text = "VELROTIA - Inserimento Dati - Questionario Genitori Alunni con Disabilità"
        FormDati.Show()
        Me.Close()
    End Sub

    Private Sub ButtonQuestionarioGenitoriRappresentantiClasse_Click(sender As Object, e As EventArgs)
        HoAvviatoIndagine = True
        CodiceScuolaInUso = Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("Id")

        StrumentoInUso = "QGR"
        FormDati.Text = "VELROTIA - Inserimento Dati - Questionario Genitori Alunni con Disabilità"
        FormDati.Show()
        Me.Close()
    End Sub

    Private Sub ButtonQuestionarioGenitori_Click(sender As Object, e As EventArgs) Handles ButtonQuestionarioGenitori.Click
        HoAvviatoIndagine = True
        CodiceScuolaInUso = Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("Id")

        StrumentoInUso = "QG"
        FormDati.Text = "VELROTIA - Inserimento Dati - Questionario Genitori"
        FormDati.Show()
        Me.Close()
    End Sub

    Private Sub ButtonQuestionarioAssistentiEducatori_Click(sender As Object, e As EventArgs) Handles ButtonQuestionarioAssistentiEducatori.Click
        HoAvviatoIndagine = True
        CodiceScuolaInUso = Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("Id")

        StrumentoInUso = "QAE"
        FormDati.Text = "VELROTIA - Inserimento Dati - Questionario Assistenti-Educatori"
        FormDati.Show()
        Me.Close()
    End Sub

    Private Sub ButtonQuestionarioCollaboratoriScolastici_Click(sender As Object, e As EventArgs) Handles ButtonQuestionarioCollaboratoriScolastici.Click
        HoAvviatoIndagine = True
        CodiceScuolaInUso = Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("Id")

        StrumentoInUso = "QCS"
        FormDati.Text = "VELROTIA - Inserimento Dati - Questionario Collaboratori Scolastici"
        FormDati.Show()
        Me.Close()
    End Sub

    Private Sub ButtonQuestionarioDocentiCurricolari_Click(sender As Object, e As EventArgs) Handles ButtonQuestionarioDocentiCurricolari.Click
        HoAvviatoIndagine = True
        CodiceScuolaInUso = Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("Id")

        StrumentoInUso = "QDC"
        FormDati.Text = "VELROTIA - Inserimento Dati - Questionario Docenti Curricolari"
        FormDati.Show()
        Me.Close()
    End Sub

    Private Sub ButtonQuestionarioDocentiSostegno_Click(sender As Object, e As EventArgs) Handles ButtonQuestionarioDocentiSostegno.Click
        HoAvviatoIndagine = True
        CodiceScuolaInUso = Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("Id")

        StrumentoInUso = "QDSost"
        FormDati.Text = "VELROTIA - Inserimento Dati - Questionario Docenti Sostegno"
        FormDati.Show()
        Me.Close()
    End Sub

    Private Sub ButtonQuestionarioAlunniPrimoCiclo_Click(sender As Object, e As EventArgs) Handles ButtonQuestionarioAlunniPrimoCiclo.Click
        ' The level is tested again because one button launches two instruments. If the level
        ' matches neither string, nothing happens and the form stays open, though in that case
        ' RendiVisibiliPulsanti has already hidden the button.
        If Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("LivelloScolastico") = "Scuola Primaria" Then
            HoAvviatoIndagine = True
            CodiceScuolaInUso = Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("Id")

            StrumentoInUso = "QAPC1"
            FormDati.Text = "VELROTIA - Inserimento Dati - Questionario Alunni Primo Ciclo Scuola Primaria"
            FormDati.Show()
            Me.Close()
        ElseIf Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("LivelloScolastico") = "Scuola Secondaria di I^ grado" Then
            HoAvviatoIndagine = True
            CodiceScuolaInUso = Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("Id")

            StrumentoInUso = "QAPC2"
            FormDati.Text = "VELROTIA - Inserimento Dati - Questionario Alunni Primo Ciclo Scuola Secondaria"
            FormDati.Show()
            Me.Close()
        End If
    End Sub

    Private Sub ButtonGrigliaValutazioneTestoAlunniPrimoCiclo_Click(sender As Object, e As EventArgs) Handles ButtonGrigliaValutazioneTestoAlunniPrimoCiclo.Click
        HoAvviatoIndagine = True
        CodiceScuolaInUso = Me.ScuoleBindingSource.Item(Me.ScuoleBindingSource.Position).Item("Id")

        ' TAPC opens FormDatiSoloNumerici rather than FormDati, unlike every other instrument
        ' here.
        StrumentoInUso = "TAPC"
        FormDatiSoloNumerici.Text = "VELROTIA - Inserimento Dati - Griglia Valutazione Testo alunni primo ciclo"
        FormDatiSoloNumerici.Show()
        Me.Close()
    End Sub

End Class
