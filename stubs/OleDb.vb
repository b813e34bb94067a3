' Stand-in for the Jet 4.0 OLE DB provider: the System.Data.OleDb classes that the programs call,
' over Mono.Data.Sqlite. velrotia.mdb is, on this machine, an SQLite file (see README).
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Connection As SqliteConnection

        ' The Jet connection string's Data Source is the file; |DataDirectory| is the AppDomain's
        ' DataDirectory when set, else the program's folder.
        Public Sub New(ByVal connectionString As String)
            Dim builder As New Common.DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Dim dataDirectory As String = AppDomain.CurrentDomain.GetData("DataDirectory")
            If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            Dim file As String = CStr(builder("Data Source")).Replace("|DataDirectory|", dataDirectory & "\").Replace("\", "/")
            Connection = New SqliteConnection("Data Source=" & file & ";Version=3;FailIfMissing=True")
        End Sub

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Connection.Dispose()
        End Sub

    End Class

    Public Class OleDbDataAdapter

        Private ReadOnly Adapter As SqliteDataAdapter

        Public Sub New()
            Adapter = New SqliteDataAdapter()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Adapter = New SqliteDataAdapter(selectCommandText, selectConnection.Connection)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Adapter.Fill(dataSet, srcTable)
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Adapter.Fill(dataTable)
        End Function

        ' As Jet's generated commands: INSERT leaves out the AutoNumber ID, UPDATE and DELETE
        ' find the row by its primary key. insertsID (no member of Jet's: it stands for a
        ' TableAdapter's own INSERT that names the ID) inserts every column, the ID too.
        Public Function Update(ByVal dataTable As DataTable, Optional ByVal insertsID As Boolean = False) As Integer
            Using builder As New SqliteCommandBuilder(Adapter)
                builder.ConflictOption = ConflictOption.OverwriteChanges
                If insertsID Then
                    Dim columns = (From column As DataColumn In dataTable.Columns Select "[" & column.ColumnName & "]").ToArray()
                    Adapter.InsertCommand = New SqliteCommand("INSERT INTO [" & dataTable.TableName & "] (" & String.Join(", ", columns) & ") VALUES (" & String.Join(", ", columns.Select(Function(column) "?")) & ")", Adapter.SelectCommand.Connection)
                    For Each column As DataColumn In dataTable.Columns
                        Adapter.InsertCommand.Parameters.Add(New SqliteParameter() With {.SourceColumn = column.ColumnName})
                    Next
                End If
                Return Adapter.Update(dataTable)
            End Using
        End Function

    End Class

End Namespace
