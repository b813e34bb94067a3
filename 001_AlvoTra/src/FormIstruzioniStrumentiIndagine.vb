''' <summary>
''' Fills a grid from the Strumenti table, opens a row's PDF instructions from the application
''' folder on a document-cell click, and re-shows the start form on close.
''' </summary>
Public Class FormIstruzioniStrumentiIndagine


    Private Sub FormInformazioni_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Every close, including through the Chiudi menu item, returns to the start form.
        FormAvvio.Show()
    End Sub

    Private Sub FormInformazioni_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.StrumentiTableAdapter.Fill(Me.InformazioniDataSet.Strumenti)
 
    End Sub

    Private Sub ChiudiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChiudiToolStripMenuItem.Click
        Me.Close()

    End Sub

    Private Sub StrumentiBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit commit pending edits into the data set first, else UpdateAll misses
        ' them.
        Me.Validate()
        Me.StrumentiBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.InformazioniDataSet)

    End Sub

    Private Sub StrumentiDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles StrumentiDataGridView.CellContentClick

        ' Only column 2 opens a document, and RowIndex -1 is the header row.
        If e.ColumnIndex = 2 AndAlso e.RowIndex >= 0 Then
            Try
                ' Opens <app folder>\istruzioni\istruzionistrumenti\<NomeDocumento>.pdf for the
                ' current row, and any failure shows a message instead.
                Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\istruzioni\istruzionistrumenti\" & StrumentiBindingSource(StrumentiBindingSource.Position)("NomeDocumento") & ".pdf")
            Catch ex As Exception
                MsgBox("Impossibile aprire il documento: " & ex.Message, MsgBoxStyle.Exclamation, "Documento non disponibile")
            End Try
        End If


    End Sub
End Class
