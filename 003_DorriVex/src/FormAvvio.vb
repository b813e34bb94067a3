''' <summary>
''' Start window. Each entry shows another form and then closes this one; the forms show it again
''' when they close.
''' </summary>
Public Class FormAvvio

    Private Sub IstitutoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IstitutoToolStripMenuItem.Click

        FormInserisciDatiIstituto.Show()

        Me.Close()
    End Sub

    Private Sub ScuoleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScuoleToolStripMenuItem.Click

        FormInserimentoDatiScuola.Show()

        Me.Close()
    End Sub

    Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click

        Application.Exit()

    End Sub

End Class
