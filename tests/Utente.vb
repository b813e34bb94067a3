Imports System.Reflection

' Plays the user's part in the program's modal dialogs while a test runs, and keeps the message
' boxes' texts. A file dialog takes the next answer, a file name (an empty answer cancels it); a
' message box takes the next answer if it is a DialogResult name, else it is answered OK.
Public Class Utente
    Implements IDisposable

    Private ReadOnly Risposte As New Queue(Of String)
    Public ReadOnly Messaggi As New List(Of String)
    Private WithEvents Orologio As New Timer With {.Interval = 20}

    Public Sub New(ByVal ParamArray risposte() As String)
        For Each risposta In risposte
            Me.Risposte.Enqueue(risposta)
        Next
        Orologio.Start()
    End Sub

    Private Shared Function Campo(ByVal oggetto As Object, ByVal tipo As Type, ByVal nome As String) As Object
        Return tipo.GetField(nome, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(oggetto)
    End Function

    Private Sub Orologio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Orologio.Tick
        For Each dialogo In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.Visible).ToList()
            If dialogo.GetType().Name = "MessageBoxForm" Then
                Messaggi.Add(Campo(dialogo, dialogo.GetType(), "msgbox_text"))
                Dim risultato As DialogResult
                If Risposte.Count > 0 AndAlso [Enum].TryParse(Risposte.Peek(), risultato) Then Risposte.Dequeue() Else risultato = DialogResult.OK
                dialogo.DialogResult = risultato
            ElseIf dialogo.GetType().Name = "DialogForm" AndAlso TypeOf Campo(dialogo, dialogo.GetType(), "owner") Is FileDialog Then
                Dim fileDialog As FileDialog = Campo(dialogo, dialogo.GetType(), "owner")
                Dim risposta As String = If(Risposte.Count > 0, Risposte.Dequeue(), "")
                If risposta = "" Then
                    CType(Campo(fileDialog, GetType(FileDialog), "cancelButton"), Button).PerformClick()
                Else
                    CType(Campo(fileDialog, GetType(FileDialog), "fileNameComboBox"), ComboBox).Text = risposta
                    CType(Campo(fileDialog, GetType(FileDialog), "openSaveButton"), Button).PerformClick()
                End If
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Orologio.Dispose()
    End Sub

End Class

' What the tests do in 001 as its user does: start it at FormAvvio, click a grid's button cell.
Friend Module AlvoTraUtente

    Friend Function AvviaAlvoTra() As AlvoTra.FormAvvio
        Dim form As AlvoTra.FormAvvio = AlvoTra.My.MyProject.Forms.FormAvvio
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Friend Sub PremiCella(ByVal grid As DataGridView, ByVal colonna As Integer, ByVal riga As Integer)
        grid.CurrentCell = grid.Rows(riga).Cells(colonna)
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, New Object() {New DataGridViewCellEventArgs(colonna, riga)})
        Application.DoEvents()
    End Sub

End Module
