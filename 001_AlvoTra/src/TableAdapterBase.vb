Imports System.Data.OleDb

' The work that every generated TableAdapter of the three programs shares: each adapter gives its
' SELECT, the base fills the DataTable from velrotia.mdb and writes its changes back.
Public MustInherit Class TableAdapterBase
    Inherits System.ComponentModel.Component

    Public Const ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\velrotia.mdb"

    Private ReadOnly SelectCommandText As String

    ' True for the tables whose new IDs the code writes into other rows before saving (a new
    ' school's, a new compilation's): such a row is saved under the ID it has.
    Private ReadOnly InsertsID As Boolean

    Protected Sub New(ByVal selectCommandText As String, Optional ByVal insertsID As Boolean = False)
        Me.SelectCommandText = selectCommandText
        Me.InsertsID = insertsID
    End Sub

    Public Property ClearBeforeFill As Boolean = True

    Public Function Fill(ByVal dataTable As DataTable) As Integer
        If ClearBeforeFill Then dataTable.Clear()
        Using connection As New OleDbConnection(ConnectionString)
            Return New OleDbDataAdapter(SelectCommandText, connection).Fill(dataTable)
        End Using
    End Function

    Public Function Update(ByVal dataTable As DataTable) As Integer
        Using connection As New OleDbConnection(ConnectionString)
            Return New OleDbDataAdapter(SelectCommandText, connection).Update(dataTable, InsertsID)
        End Using
    End Function

End Class

' The generated TableAdapterManager: UpdateAll saves, table by table, the DataSet's tables whose
' adapters are set (an adapter's DataTable is the one named like the adapter).
Public MustInherit Class TableAdapterManagerBase
    Inherits System.ComponentModel.Component

    Public Enum UpdateOrderOption
        InsertUpdateDelete = 0
        UpdateInsertDelete = 1
    End Enum

    Public Property BackupDataSetBeforeUpdate As Boolean

    Public Property UpdateOrder As UpdateOrderOption

    Public Function UpdateAll(ByVal dataSet As DataSet) As Integer
        Dim result As Integer = 0
        For Each adapterProperty In Me.GetType().GetProperties()
            Dim adapter As TableAdapterBase = TryCast(adapterProperty.GetValue(Me, Nothing), TableAdapterBase)
            If adapter IsNot Nothing Then
                result += adapter.Update(dataSet.Tables(adapterProperty.Name.Replace("TableAdapter", "")))
            End If
        Next
        Return result
    End Function

End Class

' The column helper of the typed DataSets: the ID column of a table (the key; a table whose new IDs
' the code reads before saving counts them from 1, as the database does), then the others by name
' and type.
Friend Module TypedDataSetColumns

    Friend Sub AddColumns(ByVal table As DataTable, ByVal seed As Integer, ByVal ParamArray columns() As Object)
        Dim columnID As New DataColumn("ID", GetType(Integer))
        columnID.AutoIncrement = True
        columnID.AutoIncrementSeed = seed
        columnID.AutoIncrementStep = If(seed = 1, 1, -1)
        columnID.AllowDBNull = False
        columnID.Unique = True
        table.Columns.Add(columnID)
        table.PrimaryKey = New DataColumn() {columnID}
        For i = 0 To columns.Length - 1 Step 2
            table.Columns.Add(CStr(columns(i)), CType(columns(i + 1), Type))
        Next
    End Sub

End Module
