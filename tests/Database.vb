Imports System.IO
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' A fresh velrotia.mdb made from the shipped script, in a folder of its own that the programs
' reach as |DataDirectory|; and the queries with which the tests read and prepare it.
Public Class Database
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "velrotia-" & Guid.NewGuid().ToString("N"))

    ' The programs' own database, unless it is another station's file (dataDirectory False).
    Public Sub New(Optional ByVal dataDirectory As Boolean = True)
        Directory.CreateDirectory(Folder)
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "velrotia.sql")))
        If dataDirectory Then AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
    End Sub

    ' The institute as the referent's program prepares it: its data, a primary and a lower
    ' secondary school, three recipients for each instrument (the first seven Strumenti are the
    ' institute's, the other ten each school's) and one DatiElaborati row per item.
    Public Sub PreparaIstituto()
        Execute("UPDATE Istituto SET TipologiaIstituto = @p0, NomeIstituto = @p1, CodiceIstituto = @p2, Comune = @p3, Provincia = @p4", "Istituto Comprensivo", "IC Prova", "MIIC00001", "Milano", "MI")
        Execute("INSERT INTO Scuole (LivelloScolastico, NomeScuole) VALUES (@p0, @p1), (@p2, @p3)", "Scuola Primaria", "Primaria Prova", "Scuola Secondaria di I^ grado", "Secondaria Prova")
        Execute("INSERT INTO Destinatari (CodiceScuola, CodiceStrumento, Strumento, Destinatari, Compilati, NonCompletati) SELECT 0, CodiceStrumento, Strumento, @p0, 0, 0 FROM Strumenti WHERE Id <= 7 ORDER BY Id", 3)
        Execute("INSERT INTO Destinatari (CodiceScuola, CodiceStrumento, Strumento, Destinatari, Compilati, NonCompletati) SELECT Scuole.ID, CodiceStrumento, Strumento, @p0, 0, 0 FROM Scuole, Strumenti WHERE Strumenti.Id > 7 ORDER BY Scuole.ID, Strumenti.Id", 3)
        Execute("INSERT INTO DatiElaborati (CodiceScuola, CodiceStrumento, NumProgItem, OrdineSubitem, Ambito, Criterio, FattoreQualita, Indicatore, PunteggioMassimo, PunteggioRaggiunto, NumeroRisposte, MediaRisposte) SELECT d.CodiceScuola, e.Strumento, e.NumProg, e.OrdineSubitem, e.Ambito, e.Criterio, e.FattoreQualita, e.Indicatore, e.PunteggioDomanda, 0, 0, 0 FROM Destinatari d JOIN ElencoCompletoItem e ON e.Strumento = d.CodiceStrumento ORDER BY d.ID, e.ID")
    End Sub

    Public ReadOnly Property FileName As String
        Get
            Return Path.Combine(Folder, "velrotia.mdb")
        End Get
    End Property

    ' Values are handed as @p0, @p1, ...
    Private Function Command(ByVal connection As SqliteConnection, ByVal sql As String, ByVal values() As Object) As SqliteCommand
        Dim cmd As New SqliteCommand(sql, connection)
        For i = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return cmd
    End Function

    Public Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using connection As New SqliteConnection("Data Source=" & FileName & ";Version=3")
            connection.Open()
            Command(connection, sql, values).ExecuteNonQuery()
        End Using
    End Sub

    Public Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using connection As New SqliteConnection("Data Source=" & FileName & ";Version=3")
            connection.Open()
            Return Command(connection, sql, values).ExecuteScalar()
        End Using
    End Function

    Public Function Rows(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using connection As New SqliteConnection("Data Source=" & FileName & ";Version=3")
            connection.Open()
            Dim table As New DataTable()
            table.Load(Command(connection, sql, values).ExecuteReader())
            Return table
        End Using
    End Function

    ' Every window the test left open is closed, so the next test starts with new default forms.
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
    End Sub

End Class
