''' <summary>
''' Form for editing recipient counts ("Destinatari") per instrument, either for the institute as a
''' whole or for one school. Load fills the three tables of the shared dataset. Shown enables
''' school-change handling and shows the institute rows. The radio button and the school grid's
''' position then choose which rows the recipients grid filters to. Closing commits pending edits,
''' writes the recipients table back through its adapter and shows FormAvvio again.
''' </summary>
Public Class FormDestinatari

    ''' <summary>
    ''' Stays False until Shown, so school position changes raised while the tables are filled don't
    ''' rebuild the filter.
    ''' </summary>
    Private DatiCaricati As Boolean = False

    Private Sub ChiudiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FormDestinatari_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Validate and EndEdit push the cell still being edited into the table first; without them
        ' Update would miss the last change.
        Me.Validate()
        DestinatariBindingSource.EndEdit()
        DestinatariTableAdapter.Update(DestinatariDataSet.Destinatari)
        FormAvvio.Show()
    End Sub

    Private Sub FormDestinatari_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.StrumentiTableAdapter.Fill(Me.DestinatariDataSet.Strumenti)
        Me.DestinatariTableAdapter.Fill(Me.DestinatariDataSet.Destinatari)
        Me.ScuoleTableAdapter.Fill(Me.DestinatariDataSet.Scuole)
    End Sub

    Private Sub RadioButtonIstituto_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonIstituto.CheckedChanged
        DestinatariDataGridView.CancelEdit() ' Mono lets a click through while a refused entry is still being edited: drop it before the filter changes the rows
        DestinatariBindingSource.RemoveFilter()
        If RadioButtonIstituto.Checked Then
            ' Rows with CodiceScuola 0 are the institute-level ones, the same set Shown starts
            ' with.
            DestinatariBindingSource.Filter = "CodiceScuola = " & 0
        Else
            ' Uses the ID of the school currently selected, e.g. ID 5 gives "CodiceScuola = 5".
            DestinatariBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource(ScuoleBindingSource.Position)("ID")
        End If
        ScuoleDataGridView.Visible = Not RadioButtonIstituto.Checked
    End Sub

    Private Sub DestinatariDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DestinatariDataGridView.CellEndEdit
        ' AD, IDS and IDSGA always get exactly 1 recipient; any other instrument has Destinatari
        ' raised to Compilati when it is lower, e.g. Compilati 12 and Destinatari 10 sets 12.
        If DestinatariBindingSource(DestinatariBindingSource.Position)("CodiceStrumento") = "AD" Then
            DestinatariBindingSource(DestinatariBindingSource.Position)("Destinatari") = 1
        ElseIf DestinatariBindingSource(DestinatariBindingSource.Position)("CodiceStrumento") = "IDS" Then
            DestinatariBindingSource(DestinatariBindingSource.Position)("Destinatari") = 1
        ElseIf DestinatariBindingSource(DestinatariBindingSource.Position)("CodiceStrumento") = "IDSGA" Then
            DestinatariBindingSource(DestinatariBindingSource.Position)("Destinatari") = 1
        ElseIf DestinatariBindingSource(DestinatariBindingSource.Position)("Compilati") > DestinatariBindingSource(DestinatariBindingSource.Position)("Destinatari") Then
            DestinatariBindingSource(DestinatariBindingSource.Position)("Destinatari") = DestinatariBindingSource(DestinatariBindingSource.Position)("Compilati")
        End If
    End Sub

    Private Sub FormDestinatari_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        DatiCaricati = True
        DestinatariBindingSource.Filter = "CodiceScuola = " & 0
    End Sub

    Private Sub ScuoleBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles ScuoleBindingSource.PositionChanged
        If Not DatiCaricati Then Return
        ' While the school grid is hidden the institute filter must stay, so school moves are
        ' ignored.
        If ScuoleDataGridView.Visible Then
            DestinatariDataGridView.CancelEdit() ' Mono lets a click through while a refused entry is still being edited: drop it before the filter changes the rows
            DestinatariBindingSource.RemoveFilter()
            DestinatariBindingSource.Filter = "CodiceScuola = " & ScuoleBindingSource(ScuoleBindingSource.Position)("ID")
        End If
    End Sub

End Class
