' Prints a report grid straight to the default printer: on each page the title (institute or school) and
' the headers, then the rows; visible non-button columns only, with the values as the screen shows them.
Module ModuloStampaGriglia

    Private GrigliaInStampa As DataGridView
    Private TitoloInStampa As String
    Private ColonneInStampa As New List(Of DataGridViewColumn)
    Private LarghezzaColonne As Single
    Private RigaInStampa As Integer

    Public Sub StampaGriglia(ByVal Griglia As DataGridView, ByVal Titolo As String)
        GrigliaInStampa = Griglia
        TitoloInStampa = Titolo
        RigaInStampa = 0
        LarghezzaColonne = 0
        ColonneInStampa.Clear()
        For Each colonna As DataGridViewColumn In Griglia.Columns
            If colonna.Visible AndAlso Not TypeOf colonna Is DataGridViewButtonColumn Then
                ColonneInStampa.Add(colonna)
                LarghezzaColonne += colonna.Width
            End If
        Next
        ColonneInStampa.Sort(Function(a, b) a.DisplayIndex.CompareTo(b.DisplayIndex))
        Using documento As New System.Drawing.Printing.PrintDocument()
            documento.DocumentName = Titolo
            documento.DefaultPageSettings.Landscape = ColonneInStampa.Count > 6
            AddHandler documento.PrintPage, AddressOf StampaPagina
            ' Mono lays the pages out landscape and then also hands CUPS landscape=True, which turns every page after the first and cuts its right-hand columns: the job goes without it.
            AddHandler documento.EndPrint, Sub() documento.DefaultPageSettings.Landscape = False
            Try
                documento.Print()
            Catch ex As Exception
                ' No printer, or the printer refused the job: nothing is printed, the grid is untouched.
                MsgBox("Impossibile stampare: " & ex.Message, MsgBoxStyle.Exclamation, "Stampa annullata")
            End Try
        End Using
    End Sub

    Private Sub StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Drawn in points: Mono places printed text in points whatever the page unit.
        e.Graphics.PageUnit = GraphicsUnit.Point
        Dim area As New RectangleF(e.MarginBounds.X * 0.72F, e.MarginBounds.Y * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
        Dim carattere As New Font(GrigliaInStampa.Font.FontFamily, 8)
        Dim titolo As New Font(carattere.FontFamily, 12, FontStyle.Bold)
        Dim altezzaTitolo As Single = e.Graphics.MeasureString(TitoloInStampa, titolo, CInt(area.Width)).Height
        e.Graphics.DrawString(TitoloInStampa, titolo, Brushes.Black, New RectangleF(area.Left, area.Top, area.Width, altezzaTitolo))
        Dim y As Single = area.Top + altezzaTitolo + titolo.GetHeight(e.Graphics) * 0.5F
        y += StampaRiga(e.Graphics, area, ColonneInStampa.ConvertAll(Function(c) c.HeaderText), New Font(carattere, FontStyle.Bold), Color.LightGray, y)
        Dim righeNellaPagina As Integer = 0
        Do While RigaInStampa < GrigliaInStampa.Rows.Count
            Dim riga As DataGridViewRow = GrigliaInStampa.Rows(RigaInStampa)
            If riga.Visible AndAlso Not riga.IsNewRow Then
                Dim testi As List(Of String) = ColonneInStampa.ConvertAll(Function(c) Convert.ToString(riga.Cells(c.Index).FormattedValue))
                ' A row that does not fit goes to the next page, unless it would be the page's first.
                If righeNellaPagina > 0 AndAlso y + StampaRiga(e.Graphics, area, testi, carattere, Color.Empty, -1) > area.Bottom Then
                    e.HasMorePages = True
                    Exit Sub
                End If
                y += StampaRiga(e.Graphics, area, testi, carattere, riga.DefaultCellStyle.BackColor, y)
                righeNellaPagina += 1
            End If
            RigaInStampa += 1
        Loop
    End Sub

    ' Draws a row at y (only measures it if y < 0), columns as on screen scaled to the page; returns its height.
    Private Function StampaRiga(ByVal g As Graphics, ByVal area As RectangleF, ByVal testi As List(Of String), ByVal carattere As Font, ByVal sfondo As Color, ByVal y As Single) As Single
        Dim altezza As Single = 0
        For i As Integer = 0 To testi.Count - 1
            altezza = Math.Max(altezza, g.MeasureString(testi(i), carattere, CInt(ColonneInStampa(i).Width * area.Width / LarghezzaColonne - 4)).Height + 4)
        Next
        If y < 0 Then Return altezza
        Dim x As Single = area.Left
        For i As Integer = 0 To testi.Count - 1
            Dim larghezza As Single = ColonneInStampa(i).Width * area.Width / LarghezzaColonne
            If Not sfondo.IsEmpty Then g.FillRectangle(New SolidBrush(sfondo), x, y, larghezza, altezza)
            g.DrawRectangle(Pens.Gray, x, y, larghezza, altezza)
            g.DrawString(testi(i), carattere, Brushes.Black, New RectangleF(x + 2, y + 2, larghezza - 4, altezza - 4))
            x += larghezza
        Next
        Return altezza
    End Function

End Module
