' Stand-in for OpenOffice Calc reached through COM: CreateObject("com.sun.star.ServiceManager") in
' 001's ModuloOpenOffice.vb finds CalcServiceManager by its ProgId. Only the members that module
' calls (late-bound) are here: service manager, desktop, document, sheets, sheet, cell, cell
' range, columns and rows, property value. Each cell keeps its text and its background colour;
' the formatting members are accepted and do nothing.
' A document is saved (storeToURL, store) as plain text, one line per cell:
'   column <TAB> row <TAB> background <TAB> text
' column as letters (A, B, ..., AA), row from 1, background as RRGGBB hex or "-" for none, and in
' the text \r \n \t \\ for carriage return, line feed, tab and backslash. Lines starting with #
' are comments. A document not loaded Hidden is shown, while it stays open, in a window with a
' grid of the sheet's texts (as Calc shows it in its own window); close closes it.
Imports System.Drawing
Imports System.IO
Imports System.Text
Imports System.Windows.Forms

<System.Runtime.InteropServices.ProgId("com.sun.star.ServiceManager")>
Public Class CalcServiceManager

    Public Function createInstance(ByVal serviceName As String) As Object
        If serviceName = "com.sun.star.frame.Desktop" Then Return New CalcDesktop()
        Throw New ArgumentException("Servizio non disponibile: " & serviceName)
    End Function

    Public Function Bridge_GetStruct(ByVal structName As String) As Object
        If structName = "com.sun.star.beans.PropertyValue" Then Return New CalcPropertyValue()
        Throw New ArgumentException("Struttura non disponibile: " & structName)
    End Function

End Class

Public Class CalcPropertyValue
    Public Property Name As Object
    Public Property Value As Object
End Class

Public Class CalcDesktop

    ' "private:factory/scalc" makes a new document with one empty sheet; a file:/// URL loads the
    ' file saved by store or storeToURL. A Hidden property value set to true keeps the window shut.
    Public Function loadComponentFromURL(ByVal url As String, ByVal targetFrameName As String, ByVal searchFlags As Integer, ByVal arguments As Object) As Object
        Dim Documento As New CalcDocumento()
        Dim Nascosto As Boolean = False

        If IsArray(arguments) Then
            For Each Argomento As Object In arguments
                If TypeOf Argomento Is CalcPropertyValue AndAlso CStr(Argomento.Name) = "Hidden" Then Nascosto = CBool(Argomento.Value)
            Next
        End If

        If url <> "private:factory/scalc" Then
            Documento.Percorso = CalcDocumento.PercorsoDaUrl(url)
            Documento.Foglio.Leggi(Documento.Percorso)
        End If

        CalcDocumento.Aperti.Add(Documento)
        Try
            If Not Nascosto Then AddHandler Application.Idle, AddressOf Documento.Mostra
        Catch ex As TypeInitializationException
            ' No display (Windows Forms cannot start): the document is kept, not shown.
        End Try
        Return Documento
    End Function

End Class

Public Class CalcDocumento

    ' The documents loaded and not yet closed, newest last.
    Public Shared ReadOnly Aperti As New List(Of CalcDocumento)

    Public Percorso As String = ""
    Public ReadOnly Foglio As New CalcFoglio()
    Public Chiuso As Boolean = False
    Private Finestra As Form
    Private Griglia As DataGridView
    Private VersioneMostrata As Integer = -1

    ' Undoes ModuloOpenOffice's ConvertToUrl: "file:///" & path, with \ -> /, : -> |, space -> %20.
    Public Shared Function PercorsoDaUrl(ByVal url As String) As String
        If Not url.StartsWith("file:///") Then Throw New ArgumentException("URL non valido: " & url)
        Return url.Substring(8).Replace("%20", " ").Replace("|", ":")
    End Function

    Public Function getSheets() As Object
        Return New CalcFogli(Foglio)
    End Function

    Public Sub storeToURL(ByVal url As String, ByVal arguments As Object)
        Foglio.Scrivi(PercorsoDaUrl(url))
    End Sub

    Public Sub store()
        If Percorso = "" Then Throw New IOException("Il documento non ha ancora un file")
        Foglio.Scrivi(Percorso)
    End Sub

    Public Sub close(ByVal deliverOwnership As Object)
        Chiuso = True
        Aperti.Remove(Me)
        RemoveHandler Application.Idle, AddressOf Mostra
        If Finestra IsNot Nothing AndAlso Not Finestra.IsDisposed Then Finestra.Close()
    End Sub

    ' Runs when the program waits for input: shows the window the first time, then keeps its grid
    ' up to date with the sheet. A window the user closed stays closed; the document stays open.
    Public Sub Mostra(ByVal sender As Object, ByVal e As EventArgs)
        If Chiuso OrElse (Finestra IsNot Nothing AndAlso Finestra.IsDisposed) Then
            RemoveHandler Application.Idle, AddressOf Mostra
            Exit Sub
        End If
        If Finestra Is Nothing Then
            Finestra = New Form()
            Finestra.Text = IIf(Percorso = "", "Senza nome", Path.GetFileName(Percorso)) & " - OpenOffice Calc"
            Finestra.Size = New Size(900, 600)
            Griglia = New DataGridView()
            Griglia.Dock = DockStyle.Fill
            Griglia.ReadOnly = True
            Griglia.AllowUserToAddRows = False
            Griglia.RowHeadersWidth = 60
            Griglia.DefaultCellStyle.WrapMode = DataGridViewTriState.True
            Finestra.Controls.Add(Griglia)
            Finestra.Show()
        End If
        If VersioneMostrata <> Foglio.Versione Then Riempi()
    End Sub

    Private Sub Riempi()
        Dim Colonne As Integer = 0
        Dim Righe As Integer = 0

        VersioneMostrata = Foglio.Versione
        For Each Posizione As Point In Foglio.Posizioni()
            Colonne = Math.Max(Colonne, Posizione.X + 1)
            Righe = Math.Max(Righe, Posizione.Y + 1)
        Next
        Griglia.Rows.Clear()
        Griglia.Columns.Clear()
        For Colonna As Integer = 0 To Colonne - 1
            Griglia.Columns.Add("C" & Colonna, CalcFoglio.NomeColonna(Colonna))
            Griglia.Columns(Colonna).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        If Righe > 0 Then Griglia.Rows.Add(Righe)
        For Riga As Integer = 0 To Righe - 1
            Griglia.Rows(Riga).HeaderCell.Value = CStr(Riga + 1)
        Next
        For Each Posizione As Point In Foglio.Posizioni()
            Dim Cella As DataGridViewCell = Griglia.Rows(Posizione.Y).Cells(Posizione.X)
            Cella.Value = Foglio.Testo(Posizione).Replace(vbCr, vbLf).Trim(vbLf.ToCharArray())
            Dim Sfondo As Integer = Foglio.Sfondo(Posizione)
            If Sfondo >= 0 Then Cella.Style.BackColor = Color.FromArgb(255, Color.FromArgb(Sfondo))
        Next
        Griglia.ClearSelection()
        Griglia.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
        Griglia.AutoResizeRows(DataGridViewAutoSizeRowsMode.DisplayedCells)
    End Sub

End Class

Public Class CalcFogli

    Private ReadOnly Foglio As CalcFoglio

    Public Sub New(ByVal unicoFoglio As CalcFoglio)
        Foglio = unicoFoglio
    End Sub

    Public Function getByIndex(ByVal index As Integer) As Object
        If index <> 0 Then Throw New IndexOutOfRangeException("Il documento ha un solo foglio")
        Return Foglio
    End Function

End Class

Public Class CalcFoglio

    ' Only cells with text or a background are kept; any other cell reads "" and -1.
    Private ReadOnly Testi As New Dictionary(Of Point, String)
    Private ReadOnly Sfondi As New Dictionary(Of Point, Integer)
    Public Versione As Integer = 0

    Public Function getCellByPosition(ByVal column As Integer, ByVal row As Integer) As Object
        If column < 0 OrElse row < 0 Then Throw New IndexOutOfRangeException("Cella fuori dal foglio")
        Return New CalcCella(Me, New Point(column, row))
    End Function

    Public Function getCellRangeByPosition(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer) As Object
        Return New CalcIntervallo()
    End Function

    Public Function getColumns() As Object
        Return New CalcColonneRighe()
    End Function

    Public Function getRows() As Object
        Return New CalcColonneRighe()
    End Function

    Public Function Testo(ByVal posizione As Point) As String
        If Testi.ContainsKey(posizione) Then Return Testi(posizione)
        Return ""
    End Function

    Public Function Sfondo(ByVal posizione As Point) As Integer
        If Sfondi.ContainsKey(posizione) Then Return Sfondi(posizione)
        Return -1
    End Function

    Public Sub ImpostaTesto(ByVal posizione As Point, ByVal valore As String)
        If valore = "" Then Testi.Remove(posizione) Else Testi(posizione) = valore
        Versione += 1
    End Sub

    Public Sub ImpostaSfondo(ByVal posizione As Point, ByVal valore As Integer)
        If valore = -1 Then Sfondi.Remove(posizione) Else Sfondi(posizione) = valore
        Versione += 1
    End Sub

    ' The cells holding text or a background, row by row.
    Public Function Posizioni() As List(Of Point)
        Dim Elenco As New List(Of Point)(Testi.Keys)
        For Each Posizione As Point In Sfondi.Keys
            If Not Testi.ContainsKey(Posizione) Then Elenco.Add(Posizione)
        Next
        Elenco.Sort(Function(a, b) If(a.Y <> b.Y, a.Y.CompareTo(b.Y), a.X.CompareTo(b.X)))
        Return Elenco
    End Function

    Public Shared Function NomeColonna(ByVal colonna As Integer) As String
        Dim Nome As String = ""
        colonna += 1
        Do While colonna > 0
            Nome = Chr(Asc("A") + (colonna - 1) Mod 26) & Nome
            colonna = (colonna - 1) \ 26
        Loop
        Return Nome
    End Function

    Public Sub Scrivi(ByVal percorso As String)
        Dim Contenuto As New StringBuilder()

        Contenuto.Append("# OpenOffice Calc stand-in: column <TAB> row <TAB> background RRGGBB or - <TAB> text (\r \n \t \\)" & vbLf)
        For Each Posizione As Point In Posizioni()
            Dim Colore As Integer = Sfondo(Posizione)
            Dim Valore As String = Testo(Posizione).Replace("\", "\\").Replace(vbCr, "\r").Replace(vbLf, "\n").Replace(vbTab, "\t")
            Contenuto.Append(NomeColonna(Posizione.X) & vbTab & (Posizione.Y + 1) & vbTab & IIf(Colore = -1, "-", Colore.ToString("X6")) & vbTab & Valore & vbLf)
        Next
        File.WriteAllText(percorso, Contenuto.ToString(), New UTF8Encoding(False))
    End Sub

    Public Sub Leggi(ByVal percorso As String)
        Dim Numero As Integer = 0

        For Each Linea As String In File.ReadAllLines(percorso, Encoding.UTF8)
            Numero += 1
            If Linea.Trim() = "" OrElse Linea.StartsWith("#") Then Continue For
            Dim Campi() As String = Linea.Split(New Char() {CChar(vbTab)}, 4)
            If Campi.Length < 3 Then Throw New InvalidDataException(percorso & ", riga " & Numero & ": servono colonna, riga, sfondo e testo")
            Dim Colonna As Integer = -1
            For Each Lettera As Char In Campi(0).Trim().ToUpper()
                If Lettera < "A"c OrElse Lettera > "Z"c Then Throw New InvalidDataException(percorso & ", riga " & Numero & ": colonna non valida")
                Colonna = (Colonna + 1) * 26 + (Asc(Lettera) - Asc("A"))
            Next
            Dim Posizione As New Point(Colonna, CInt(Campi(1).Trim()) - 1)
            If Colonna < 0 OrElse Posizione.Y < 0 Then Throw New InvalidDataException(percorso & ", riga " & Numero & ": cella non valida")
            Dim Colore As String = Campi(2).Trim()
            If Colore <> "" AndAlso Colore <> "-" Then ImpostaSfondo(Posizione, Convert.ToInt32(Colore.Replace("&H", "").Replace("#", ""), 16))
            If Campi.Length = 4 Then ImpostaTesto(Posizione, SenzaEscape(Campi(3)))
        Next
    End Sub

    Private Shared Function SenzaEscape(ByVal testo As String) As String
        Dim Risultato As New StringBuilder()
        Dim Indice As Integer = 0

        Do While Indice < testo.Length
            If testo(Indice) = "\"c AndAlso Indice + 1 < testo.Length AndAlso "\rnt".IndexOf(testo(Indice + 1)) >= 0 Then
                Risultato.Append(Choose("\rnt".IndexOf(testo(Indice + 1)) + 1, "\", vbCr, vbLf, vbTab))
                Indice += 2
            Else
                Risultato.Append(testo(Indice))
                Indice += 1
            End If
        Loop
        Return Risultato.ToString()
    End Function

End Class

' A handle on one cell: every handle on the same position reads and writes the same cell.
Public Class CalcCella

    Private ReadOnly Foglio As CalcFoglio
    Private ReadOnly Posizione As Point

    Public Sub New(ByVal foglioDellaCella As CalcFoglio, ByVal posizioneDellaCella As Point)
        Foglio = foglioDellaCella
        Posizione = posizioneDellaCella
    End Sub

    Public ReadOnly Property [String] As String
        Get
            Return Foglio.Testo(Posizione)
        End Get
    End Property

    Public Sub setString(ByVal text As String)
        Foglio.ImpostaTesto(Posizione, text & "")
    End Sub

    Public Sub setValue(ByVal value As Double)
        Foglio.ImpostaTesto(Posizione, CStr(value))
    End Sub

    ' Set as an Integer or as an "&H..." string; read back as an Integer (-1: no background).
    Public Property CellBackColor As Object
        Get
            Return Foglio.Sfondo(Posizione)
        End Get
        Set(ByVal value As Object)
            Dim Testo As String = CStr(value).Trim()
            If Testo.StartsWith("&H", StringComparison.OrdinalIgnoreCase) Then
                Foglio.ImpostaSfondo(Posizione, Convert.ToInt32(Testo.Substring(2), 16))
            Else
                Foglio.ImpostaSfondo(Posizione, CInt(value))
            End If
        End Set
    End Property

    ' Formatting: accepted, without effect.
    Public Property CharFontName As Object
    Public Property CharColor As Object
    Public Property CharHeight As Object
    Public Property CharWeight As Object
    Public Property HoriJustify As Object
    Public Property VertJustify As Object
    Public Property isTextWrapped As Object

End Class

' Formatting only: merging and justifying a range have no effect.
Public Class CalcIntervallo

    Public Sub merge(ByVal bMerge As Boolean)
    End Sub

    Public Property HoriJustify As Object
    Public Property VertJustify As Object

End Class

' The columns or the rows of the sheet; their widths, heights and visibility have no effect.
Public Class CalcColonneRighe

    Public Function getByIndex(ByVal index As Integer) As Object
        If index < 0 Then Throw New IndexOutOfRangeException("Indice non valido")
        Return New CalcColonnaRiga()
    End Function

End Class

Public Class CalcColonnaRiga
    Public Property Width As Object
    Public Property Height As Object
    Public Property IsVisible As Object
    Public Property OptimalHeight As Object
End Class
